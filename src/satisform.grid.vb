' Keeps the state of a grid and two split containers between runs and shows row numbers in the
' grid's indicator column. gridayar(1) loads the grid and splitter layouts from XML files in a
' "liste" folder under the startup path, and gridayar(2) writes them back. Closing the form calls
' gridayar(2), so the next restore finds the layout from the last session. listfontyukle applies a
' row font and text colour read from Setting.ini. Every load, save and conversion swallows its own
' errors, so a missing file or bad setting leaves the controls as they are.
Imports System.IO
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraEditors.Controls
Imports WebSocket4Net
Partial Public Class satisform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Puts a 1-based row number in the indicator and lets the column only grow, never shrink. The
    ''' width change is queued with BeginInvoke rather than made during the draw. Example: for row
    ''' handle 99, the text is "100"; if it measures 20 px, requiredWidth is 36.
    ''' </summary>
    Private Sub GridView1_CustomDrawRowIndicator(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) Handles GridView1.CustomDrawRowIndicator
        Try
            ' Clears the indicator glyph so it does not cover the number.
            e.Info.ImageIndex = -1
            ' Rows with a negative handle, such as group rows, get no number.
            If e.Info.IsRowIndicator AndAlso e.RowHandle > -1 Then
                e.Info.DisplayText = CStr(e.RowHandle + 1)

                Dim size As SizeF = e.Graphics.MeasureString(e.Info.DisplayText, e.Appearance.Font)
                Dim requiredWidth As Integer = Convert.ToInt32(size.Width) + 16
                BeginInvoke(New MethodInvoker(Sub() GridView1.IndicatorWidth = If((GridView1.IndicatorWidth < requiredWidth), requiredWidth, GridView1.IndicatorWidth)))
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Only 1 (restore) and 2 (save) do anything. Each file sits in its own Try, so one missing or
    ''' failing file, as on a first run, does not stop the others.
    ''' </summary>
    Public Sub gridayar(ByVal tip As Integer)
        Try
            ' Makes sure the save targets' folder exists; an existing folder is no error.
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\liste\")
        Catch ex As Exception
        End Try

        If tip = 1 Then
            Try
                GridView1.RestoreLayoutFromXml(Application.StartupPath & "\liste\PosekranFatdetayListe.xml", OptionsLayoutBase.FullLayout)
            Catch ex As Exception
            End Try
            Try
                SplitContainerControl1.RestoreLayoutFromXml(Application.StartupPath & "\liste\PosekranSplit.xml")
            Catch ex As Exception
            End Try

            Try
                SplitContainerControl2.RestoreLayoutFromXml(Application.StartupPath & "\liste\PosekranSplit2.xml")
            Catch ex As Exception
            End Try
        End If
        If tip = 2 Then
            Try
                GridView1.SaveLayoutToXml(Application.StartupPath & "\liste\PosekranFatdetayListe.xml", OptionsLayoutBase.FullLayout)
            Catch ex As Exception
            End Try
            Try
                SplitContainerControl1.SaveLayoutToXml(Application.StartupPath & "\liste\PosekranSplit.xml")
            Catch ex As Exception
            End Try
            Try
                SplitContainerControl2.SaveLayoutToXml(Application.StartupPath & "\liste\PosekranSplit2.xml")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Public Sub listfontyukle()
        Dim stokfont As String = ReadINI("SATLISTFONT", "Value", Application.StartupPath & "\Setting.ini")
        Dim stokrenk As String = ReadINI("SATLISTFONT", "Color", Application.StartupPath & "\Setting.ini")
        ' With no font kept yet the grid keeps its own (an empty colour name would be transparent).
        If stokfont = "" Then Return

        Dim fontconverter = New FontConverter()
        Try

            ' The setting must be in FontConverter's string form. A bad string throws, and neither
            ' the font nor the colour changes then.
            GridView1.Appearance.Row.Font = DirectCast(fontconverter.ConvertFromString(stokfont), Font)
            ' A missing or unrecognised colour name does not throw but gives a transparent colour,
            ' so the rows keep their colour then.
            Dim renk As Color = System.Drawing.Color.FromName(stokrenk)
            If renk.IsKnownColor Then
                GridView1.Appearance.Row.ForeColor = renk
                GridView1.Appearance.EvenRow.ForeColor = renk
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Saving here lets gridayar(1) restore this session's layout next time.
    ''' </summary>
    Private Sub satisform_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        gridayar(2)
    End Sub
End Class
