' The receipts list (fislerform), its information slip, invoice and customer screen, the layout
' dialog (raporformlari) and the information slip printed after a sale. Print writes the page to
' the program folder's Print folder (the report stand-in's printer).
Public Class PrintTests

    ''' <summary>A clean program folder with the shipped layouts and the day's receipts: sale 1 in cash (two lines), sale 2 by card, return 3.</summary>
    Private Sub Hazirla(Optional ayarlar As String = "")
        ' The default settings of Ortam.Hazirla, with the test's extra INI sections appended after
        ' them.
        Ortam.Hazirla("[Setting]" & vbLf & "kasa=7" & vbLf & "mgzno=1" & vbLf & "efatcari=C001" & vbLf & "fatturno=A" & vbLf & ayarlar)
        ' Print is emptied so that Sayfalar sees only this test's pages. Rap1 and Rap2 get fresh
        ' copies of the shipped layouts from src/Raporlar.
        For Each d In {"Rap1", "Rap2", "Print"}
            If Directory.Exists(Path.Combine(Ortam.Klasor, d)) Then Directory.Delete(Path.Combine(Ortam.Klasor, d), True)
            Directory.CreateDirectory(Path.Combine(Ortam.Klasor, d))
            If d <> "Print" Then
                For Each f In Directory.GetFiles(Path.Combine(Ortam.Klasor, "..", "..", "..", "src", "Raporlar", d))
                    File.Copy(f, Path.Combine(Ortam.Klasor, d, Path.GetFileName(f)))
                Next
            End If
        Next
        Dim ds As New DataSet
        ' fislerioku gives the day's empty tables with their schema. The rows below are added by
        ' position, so their value order must follow those columns.
        Module1.fislerioku(ds, Now)
        ' Header rows: receipt 1's 121,00 is the sum of its two lines, 91,00 + 30,00. Lines are
        ' joined to headers by REF (r1, r2, r3).
        ds.Tables(0).Rows.Add("r1", "Satış", "1", Now.ToString("dd.MM.yyyy HH:mm:ss"), "C001", "Deneme Ltd", "0", "121,00", "0,00", "nakit", "ali", "121", "0", "0", "0")
        ds.Tables(0).Rows.Add("r2", "Satış", "2", Now.ToString("dd.MM.yyyy HH:mm:ss"), "", "", "0", "30,00", "0,00", "kredi", "ali", "0", "30", "0", "0")
        ds.Tables(0).Rows.Add("r3", "İade", "3", Now.ToString("dd.MM.yyyy HH:mm:ss"), "", "", "0", "45,50", "0,00", "iade", "ali", "45,50", "0", "0", "0")
        ds.Tables(1).Rows.Add("r1", "S1", "Çay 500 gr", "8690001", "Adet", "18", "45,50", "2", "0,00", "91,00")
        ds.Tables(1).Rows.Add("r1", "S2", "Şeker 1 kg", "8690002", "Adet", "8", "30,00", "1", "0,00", "30,00")
        ds.Tables(1).Rows.Add("r2", "S2", "Şeker 1 kg", "8690002", "Adet", "8", "30,00", "1", "0,00", "30,00")
        ds.Tables(1).Rows.Add("r3", "S1", "Çay 500 gr", "8690001", "Adet", "18", "45,50", "1", "0,00", "45,50")
        Directory.CreateDirectory(Path.GetDirectoryName(Module1.fisdosyasi(Now)))
        ' Written with its schema to the day's file, the same path the program reads, so
        ' fislerform loads these rows.
        ds.WriteXml(Module1.fisdosyasi(Now), XmlWriteMode.WriteSchema)
    End Sub

    Private Function Ac() As fislerform
        Dim f As New fislerform
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Function Satirlar(f As fislerform) As List(Of String)
        ' The grid's receipt numbers in display order, so the tests can check both filtering and
        ' order.
        Return Enumerable.Range(0, f.GridView1.RowCount).Select(Function(i) CStr(f.GridView1.GetRowCellValue(i, "fisno"))).ToList()
    End Function

    ''' <summary>The printed pages, oldest first.</summary>
    Private Function Sayfalar() As List(Of String)
        ' Pages written in the same clock tick share a write time, so the file name breaks the
        ' tie.
        Return Directory.GetFiles(Path.Combine(Ortam.Klasor, "Print")).OrderBy(Function(d) File.GetLastWriteTime(d)).ThenBy(Function(d) d).Select(Function(d) File.ReadAllText(d)).ToList()
    End Function

    ''' <summary>From now on, raporformlari takes the layout it starts on when it opens.</summary>
    Private WithEvents tamam As New Timer With {.Interval = 100}
    ''' <summary>
    ''' This tick runs from the modal dialog's own message loop. Once dosyasec accepts the layout,
    ''' the button handler waiting on the dialog continues.
    ''' </summary>
    Private Sub tamam_Tick(sender As Object, e As EventArgs) Handles tamam.Tick
        For Each f In Application.OpenForms.OfType(Of raporformlari)().ToList()
            f.dosyasec()
        Next
    End Sub

    <Fact>
    Public Sub GununFisleriListelenirVeTureGoreSuzulur()
        Hazirla()
        Dim f = Ac()
        Try
            Assert.Equal({"1", "2", "3"}, Satirlar(f))
            ' Each choice is applied in RepositoryItemComboBox2's Closed handler. "Satış Fişleri"
            ' keeps the card sale 2 next to cash sale 1, and "Kredi Kartı Satış" keeps only 2.
            For Each secim In {"İade Fişleri", "Satış Fişleri", "Kredi Kartı Satış"}
                f.BarEditItem4.EditValue = secim
                Cagir(f, "RepositoryItemComboBox2_Closed", f.RepositoryItemComboBox2, Nothing)
                Assert.Equal(If(secim = "İade Fişleri", {"3"}, If(secim = "Satış Fişleri", {"1", "2"}, {"2"})), Satirlar(f))
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BilgiFisiSatirlariVeToplamlariylaYazdirilir()
        Hazirla()
        ' The same PRINTTIP value that choosing CheckButton2 in raporformlari stores; see
        ' RaporformlariSekmeDosyaVeCiktiSecer.
        File.WriteAllText(Path.Combine(Ortam.Klasor, "PosParametre.ini"), "[PRINTTIP]" & vbLf & "Value=2" & vbLf)
        Dim f = Ac()
        Try
            ' Row 0 is receipt 1, the two-line cash sale.
            f.GridView1.FocusedRowHandle = 0
            tamam.Start()
            Cagir(f, "BarLargeButtonItem32_ItemClick", f.BarLargeButtonItem32, Nothing)
            tamam.Stop()
            Dim sayfa As String = Assert.Single(Sayfalar())
            ' The VAT is taken out of VAT-inclusive line totals. 91,00 at 18 % gives base 77,12
            ' and VAT 13,88; 30,00 at 8 % gives base 27,78 and VAT 2,22; together 16,10.
            For Each metin In {"BİLGİ FİŞİ", "Fiş No  : 1", "Deneme Ltd", "Çay 500 gr", "Şeker 1 kg", "91,00", "Toplam : 121,00", "KDV : 16,10", "GENEL TOPLAM : 121,00", "Nakit 121,00"}
                Assert.Contains(metin, sayfa)
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FaturaSayfaSatirAdediVeNushaSayisiylaYazdirilir()
        ' FATURASATIRADET Adet=1 puts one line on each page and FATURANUSHA Adet=2 prints each
        ' page twice. Two lines give 2 pages × 2 copies = 4 files.
        Hazirla("[FATURASATIRADET]" & vbLf & "Adet=1" & vbLf & "[FATURANUSHA]" & vbLf & "Adet=2" & vbLf)
        File.WriteAllText(Path.Combine(Ortam.Klasor, "PosParametre.ini"), "[PRINTTIP]" & vbLf & "Value=2" & vbLf)
        Dim f = Ac()
        Try
            f.GridView1.FocusedRowHandle = 0
            tamam.Start()
            Cagir(f, "BarLargeButtonItem33_ItemClick", f.BarLargeButtonItem33, Nothing)
            tamam.Stop()
            ' Two pages of one line each, two copies of each.
            Dim basilan As List(Of String) = Sayfalar()
            Assert.Equal(4, basilan.Count)
            ' Every page, not only the last one, carries the invoice's grand total.
            Assert.All(basilan, Sub(s) Assert.Contains("Genel Toplam : 121,00", s))
            Assert.Equal(2, basilan.Where(Function(s) s.Contains("Çay 500 gr") AndAlso Not s.Contains("Şeker")).Count)
            Assert.Equal(2, basilan.Where(Function(s) s.Contains("Şeker 1 kg") AndAlso Not s.Contains("Çay")).Count)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub RaporformlariSekmeDosyaVeCiktiSecer()
        Hazirla("[FATURARAPOR]" & vbLf & "Fatuarapor=Fatura2" & vbLf)
        ' FATURARAPOR names Fatura2, so a layout file of that name must exist for l2 to select it.
        File.Copy(Path.Combine(Ortam.Klasor, "Rap1", "Fatura.Rrp"), Path.Combine(Ortam.Klasor, "Rap1", "Fatura2.Rrp"))
        ' With file type "1", only the second tab (index 1) is shown, as the next assert checks.
        Module1.Raporacfiletip = "1"
        Dim f As New raporformlari
        f.Show()
        Application.DoEvents()
        Try
            Assert.Equal({False, True, False, False, False}, f.XtraTabControl1.TabPages.Select(Function(p) p.PageVisible).ToArray())
            Assert.Equal("Fatura2", f.l2.SelectedItem)
            f.CheckButton2.Checked = True
            ' dosyasec copies the chosen layout, file type and print choice into Module1. It also
            ' writes the print choice to PosParametre.ini.
            f.dosyasec()
            Assert.Equal("Fatura2", Module1.rapordosyaadi)
            Assert.Equal("1", Module1.Raporfiletip)
            Assert.Equal("2", Module1.yazdirmasecimi)
            Assert.Equal("2", Module1.ReadINI("PRINTTIP", "Value", Path.Combine(Ortam.Klasor, "PosParametre.ini")))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub MusteriEkranindaSecilenFisGosterilir()
        Hazirla()
        Dim f = Ac()
        Try
            f.GridView1.FocusedRowHandle = 0
            ' The customer screen's handler writes the focused receipt to Clidata.rst: its lines
            ' in table 0 (MACK) and its totals in table 2 (NET).
            Cagir(f, "BarLargeButtonItem39_ItemClick", f.BarLargeButtonItem39, Nothing)
            Dim cli As New DataSet
            cli.ReadXml(Path.Combine(Ortam.Klasor, "Clidata.rst"), XmlReadMode.ReadSchema)
            Assert.Equal({"Çay 500 gr", "Şeker 1 kg"}, cli.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("MACK"))).ToArray())
            Assert.Equal("121,00", cli.Tables(2).Rows(0)("NET"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BilgiFisiOtomatikseKayittanSonraYazdirilir()
        Hazirla("[BILGIFISIOTO]" & vbLf & "Bilgifisioto=1" & vbLf)
        ' The logged-in user is set directly, so the sale is made without going through the login
        ' panel.
        girisuser = "KASIYER"
        Using f As New satisform
            f.Show()
            Application.DoEvents()
            f.urunekle("8690504000011")
            f.urunekle("4006040000040")
            ' The slip's VAT is the screen's: each line's base and VAT to two decimals (15,24 unrounded).
            Assert.Equal("15,23", f.kdvlabel.Text)
            ' A return is saved at once, without the payment dialog.
            f.iadecek.CheckState = CheckState.Checked
            ' With Bilgifisioto=1, saving the return prints the information slip straight away, as
            ' one page.
            Cagir(f, "SimpleButton6_Click", f.SimpleButton6, Nothing)
            Dim sayfa As String = Assert.Single(Sayfalar())
            For Each metin In {"BİLGİ FİŞİ", "İade", "Süt 1 L", "Kahve 100 g", "KDV : 15,23", "GENEL TOPLAM : 115,40"}
                Assert.Contains(metin, sayfa)
            Next
        End Using
    End Sub
End Class
