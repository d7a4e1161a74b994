' Lists the day's receipts in a grid and lets the user filter them by kind, print one, show one on
' the customer screen and set the list font. On Load, dataayarla builds data1's columns and
' restores the saved grid layout, listfontyukle applies the stored font, and yukle fills the grid.
' Closing the form saves the layout to the same XML file. yukle refills dataset1, and printing and
' the customer screen read the focused row's receipt from it, so they need yukle to have run
' first.
Imports DevExpress.XtraBars

Partial Public Class fislerform
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub BarLargeButtonItem34_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarLargeButtonItem34.ItemClick
        Me.Close()
    End Sub

    Private Sub fislerform_Closed(sender As Object, e As EventArgs) Handles Me.Closed
        ' Pairs with gridayar(1) in dataayarla, so column order and widths survive between
        ' openings.
        gridayar(2)
    End Sub
    Private Sub fislerform_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub


    Private Sub GridView1_CustomDrawRowIndicator(ByVal sender As Object,
    ByVal e As DevExpress.XtraGrid.Views.Grid.RowIndicatorCustomDrawEventArgs) _
    Handles GridView1.CustomDrawRowIndicator
        Try
            ' Clears the indicator image so the focused-row arrow does not cover the number.
            e.Info.ImageIndex = -1

            ' Negative handles belong to special rows such as group rows, so only data rows get a
            ' number. RowHandle is zero-based, so it is shown plus one.
            If e.Info.IsRowIndicator AndAlso e.RowHandle > -1 Then

                e.Info.DisplayText = CStr(e.RowHandle + 1)
                ' The text width plus 16 pixels of padding: row 1000 needs a wider indicator than
                ' row 9.
                Dim width As Integer = Convert.ToInt32(e.Graphics.MeasureString(e.Info.DisplayText, e.Appearance.Font).Width) + 16
                ' The resize is posted for after the draw event. It only ever grows the indicator,
                ' so scrolling back to short numbers never shrinks it.
                BeginInvoke(New MethodInvoker(Sub()
                                                  If GridView1.IndicatorWidth < width Then
                                                      GridView1.IndicatorWidth = width
                                                  End If
                                              End Sub))

            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' tip 1 restores the layout and tip 2 saves it. Any other value only makes sure the folder
    ''' exists. A missing file, as on a first run, is swallowed and the default layout stays.
    ''' </summary>
    Public Sub gridayar(tip As Integer)
        Try
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\liste\")
        Catch
        End Try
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
        ' Restored only after the columns exist and the grid is bound, so the saved layout finds
        ' its columns.
        gridayar(1)
    End Sub
    ''' <summary>
    ''' Applies the list font and colour kept in Setting.ini's [FISLISTFONT].
    ''' </summary>
    Sub listfontyukle()
        Try
            ' If the stored font or colour cannot be converted, the exception is caught and the
            ' grid keeps its current look.
            GridView1.Appearance.Row.Font = DirectCast(New FontConverter().ConvertFromString(ReadINI("FISLISTFONT", "Value", Application.StartupPath & "\Setting.ini")), Font)
            GridView1.Appearance.Row.ForeColor = ColorTranslator.FromHtml(ReadINI("FISLISTFONT", "Color", Application.StartupPath & "\Setting.ini"))
            ' Even rows get the same text colour, so alternating rows don't differ.
            GridView1.Appearance.EvenRow.ForeColor = GridView1.Appearance.Row.ForeColor
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Loads the day's receipts from the receipt file, only the kind chosen in "Fiş Türü" when one is.
    ''' </summary>
    Sub yukle()
        ' Replaces dataset1's contents with today's receipts on every call.
        fislerioku(dataset1, Now)
        data1.Rows.Clear()
        Dim secim As String = CStr(BarEditItem4.EditValue)
        For Each row As DataRow In dataset1.Tables(0).Rows
            ' Any choice not matched below, including an empty one, lets every row through. "Satış
            ' Fişleri" drops only "iade" rows, so cash and card sales both stay.
            If secim = "Satış Fişleri" And row("ths") = "iade" Then Continue For
            If secim = "İade Fişleri" And row("ths") <> "iade" Then Continue For
            If secim = "Nakit Satış" And row("ths") <> "nakit" Then Continue For
            If secim = "Kredi Kartı Satış" And row("ths") <> "kredi" Then Continue For
            data1.Rows.Add(row("tur"), row("fisno"), row("tarih"), row("crkod"), row("unvan"), row("efat"), row("tutar"), row("ind"), row("ths"), row("kul"), row("REF"))
        Next
    End Sub

    Private Sub RepositoryItemComboBox2_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles RepositoryItemComboBox2.Closed
        ' Reloads when the kind combo closes, so a new choice applies at once.
        yukle()
    End Sub

    ''' <summary>
    ''' Chooses the list's font and colour and keeps them in Setting.ini's [FISLISTFONT] (the colour as
    ''' a name or #rrggbb).
    ''' </summary>
    Private Sub SimpleButton23_Click(sender As Object, e As EventArgs) Handles SimpleButton23.Click
        FontDialog1.ShowColor = True
        FontDialog1.Font = GridView1.Appearance.Row.Font
        FontDialog1.Color = GridView1.Appearance.Row.ForeColor
        If FontDialog1.ShowDialog() <> DialogResult.OK Then Return
        WriteINI("FISLISTFONT", "Value", New FontConverter().ConvertToString(FontDialog1.Font), Application.StartupPath & "\Setting.ini")
        WriteINI("FISLISTFONT", "Color", ColorTranslator.ToHtml(FontDialog1.Color), Application.StartupPath & "\Setting.ini")
        listfontyukle()
    End Sub

    Private Sub BarLargeButtonItem32_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarLargeButtonItem32.ItemClick
        fisyazdir("2")
    End Sub

    Private Sub BarLargeButtonItem33_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarLargeButtonItem33.ItemClick
        fisyazdir("1")
    End Sub

    ''' <summary>
    ''' Puts out the chosen receipt with a layout of kind tip ("1" invoice, Rap1; "2" information slip,
    ''' Rap2) picked in raporformlari, on the screen or the printer as chosen there. An invoice takes
    ''' paramfatsatiradet lines a page (all on one when not set) and prints paramfatnusha copies.
    ''' </summary>
    Sub fisyazdir(tip As String)
        ' With no focused row the value is Nothing, which VB compares equal to "", so the method
        ' stops here.
        Dim ref As String = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "ref"))
        If ref = "" Then Return
        Raporacfiletip = tip
        Dim secim As New raporformlari
        secim.ShowDialog()
        secim.Dispose()
        ' An empty layout name from the dialog means nothing is put out.
        If rapordosyaadi = "" Then Return
        ' Only invoices are paged. Val of an unset or non-numeric value gives 0, which means a
        ' single pass.
        Dim satir As Integer = If(tip = "1", CInt(Val(paramfatsatiradet)), 0)
        Dim ilk As Integer = 0, adet As Integer = 0
        ' Example: with 20 lines a page and 45 detail lines, ilk goes 0, 20, 40, then reaches 60
        ' and the loop stops. That makes three pages, each printed paramfatnusha times.
        Do
            ' Each page gets a fresh report, so every chunk loads into a clean layout.
            Dim report As New RstRapor()
            report.LoadLayout(RstRapor.rapordosyasi(tip, rapordosyaadi))
            adet = report.fisyukle(dataset1, ref, ilk, satir)
            report.cikti(yazdirmasecimi, If(tip = "1", CInt(Val(paramfatnusha)), 1))
            ilk += satir
        Loop While satir > 0 AndAlso ilk < adet
    End Sub

    ''' <summary>
    ''' Shows the chosen receipt on the customer screen: writes it to Clidata.rst as the sales screen
    ''' writes the current sale (satisform.hesapla: tables 0 and 1 the sale slots, 2 the totals).
    ''' </summary>
    Private Sub BarLargeButtonItem39_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarLargeButtonItem39.ItemClick
        Dim ref As String = CStr(GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "ref"))
        If ref = "" Then Return
        Dim report As New RstRapor()
        report.fisyukle(dataset1, ref)
        Dim cli As New DataSet
        Dim satis As DataTable = cli.Tables.Add("SATIS0")
        For Each c In {"MACK", "MIKTAR", "BIRIM", "BRFIYAT", "NETTUTAR"}
            satis.Columns.Add(c)
        Next
        For Each r As DataRow In report.Rapordata1.FISDETAY.Rows
            satis.Rows.Add(r("MACK"), r("MIKTAR"), r("BIRIM"), r("BRFIYAT"), r("NETTUTAR"))
        Next
        ' The second sale slot has the same columns but no rows, so the screen shows a single
        ' sale.
        Dim bos As DataTable = satis.Clone()
        bos.TableName = "SATIS1"
        cli.Tables.Add(bos)
        Dim durum As DataTable = cli.Tables.Add("DURUM")
        For Each c In {"KONTROL", "KASA", "satvalue", "TOP", "IND", "KDV", "NET"}
            durum.Columns.Add(c)
        Next
        Dim f As DataRow = report.Rapordata1.FIS.Rows(0)
        ' KONTROL is set to "Satista" and KASA carries the receipt number, so the screen shows
        ' this receipt like an ongoing sale.
        durum.Rows.Add("Satista", "Fiş No: " & f("FISNO"), "0", f("TOPLAM"), f("INDTOPLAMI"), f("KDVTOPLAM"), f("NETTOPLAM"))
        Try
            ' The schema is written with the data, so the reader gets the table and column names
            ' back. Write errors are ignored and the screen keeps its old content.
            cli.WriteXml(Application.StartupPath & "\Clidata.rst", XmlWriteMode.WriteSchema)
        Catch
        End Try
    End Sub

End Class
