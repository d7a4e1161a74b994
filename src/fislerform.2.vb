Imports DevExpress.XtraBars

Partial Public Class fislerform
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub BarLargeButtonItem34_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarLargeButtonItem34.ItemClick
        Me.Close()
    End Sub

    Private Sub fislerform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Saves the column layout on every close, whether from the toolbar button or Escape.
        gridayar(2)
    End Sub
    Private Sub fislerform_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub


    Private Sub GridView1_CustomDrawRowIndicator(ByVal sender As Object,
    ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) _
    Handles GridView1.CustomDrawRowIndicator
        ' Drawing errors are swallowed so one bad cell cannot break painting of the grid.
        Try
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            ' Clears the indicator's default image so it does not overlap the row number.
            e.Info.ImageIndex = -1

            If e.Info.IsRowIndicator AndAlso e.RowHandle > -1 Then

                ' RowHandle is zero-based, so handle 0 shows "1". The check above skips negative
                ' handles, such as group rows, which get no number.
                e.Info.DisplayText = CStr(CInt(e.RowHandle.ToString()) + 1)
                Dim Size As SizeF = e.Graphics.MeasureString(e.Info.DisplayText, e.Appearance.Font)
                Dim width As Integer = Convert.ToInt32(Size.Width) + 16
                ' The width change is posted to run after painting rather than set inside the draw
                ' handler. It only ever grows, so a wider number is never clipped by a narrower
                ' one drawn later. For example, text measuring 21 px gives an indicator width of
                ' 37.
                BeginInvoke(CType(Function()
                                      If GridView1.IndicatorWidth < width Then
                                          GridView1.IndicatorWidth = width
                                      End If

                                      Return True
                                  End Function, MethodInvoker))

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' tip 1 restores the saved layout and tip 2 saves it. Any other value only ensures the folder
    ''' exists. Both steps use the same file, so they stay paired.
    ''' </summary>
    Public Sub gridayar(tip As Integer)
        Try
            ' Created first so that saving does not fail for a missing folder.
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\liste\")
        Catch
        End Try
        ' A missing or unreadable layout file is ignored, and the grid keeps its designed layout.
        Try
            If tip = 1 Then GridView1.RestoreLayoutFromXml(Application.StartupPath & "\liste\FislerListe.xml", DevExpress.Utils.OptionsLayoutBase.FullLayout)
        Catch
        End Try
        Try
            If tip = 2 Then GridView1.SaveLayoutToXml(Application.StartupPath & "\liste\FislerListe.xml", DevExpress.Utils.OptionsLayoutBase.FullLayout)
        Catch
        End Try
    End Sub


    Private Sub fislerform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dataayarla()
        listfontyukle()
        yukle()
    End Sub


    ''' <summary>
    ''' Sets up data1, the list's table, with the columns that the grid shows.
    ''' </summary>
    Sub dataayarla()
        data1.Columns.Clear()
        For Each c In {"tur", "fisno", "tarih", "crkod", "unvan", "efat", "tutar", "ind", "ths", "kul", "ref"}
            data1.Columns.Add(c)
        Next
        GridControl1.DataSource = data1
        gridayar(1)
    End Sub
    ''' <summary>
    ''' Applies the list font and colour kept in Setting.ini's [FISLISTFONT].
    ''' </summary>
    Sub listfontyukle()
        Try
            GridView1.Appearance.Row.Font = DirectCast(New FontConverter().ConvertFromString(ReadINI("FISLISTFONT", "Value", Application.StartupPath & "\Setting.ini")), Font)
            GridView1.Appearance.Row.ForeColor = Color.FromName(ReadINI("FISLISTFONT", "Color", Application.StartupPath & "\Setting.ini"))
            GridView1.Appearance.EvenRow.ForeColor = GridView1.Appearance.Row.ForeColor
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the day's receipts from the receipt file, only the kind chosen in "Fiş Türü" when one is.
    ''' </summary>
    Sub yukle()
        fislerioku(dataset1, Now)
        data1.Rows.Clear()
        Dim secim As String = CStr(BarEditItem4.EditValue)
        For Each row As DataRow In dataset1.Tables(0).Rows
            If secim = "Satış Fişleri" And row("ths") = "iade" Then Continue For
            If secim = "İade Fişleri" And row("ths") <> "iade" Then Continue For
            If secim = "Nakit Satış" And row("ths") <> "nakit" Then Continue For
            If secim = "Kredi Kartı Satış" And row("ths") <> "kredi" Then Continue For
            data1.Rows.Add(row("tur"), row("fisno"), row("tarih"), row("crkod"), row("unvan"), row("efat"), row("tutar"), row("ind"), row("ths"), row("kul"), row("REF"))
        Next
    End Sub

End Class
