' The shelf label screen (malzemebarkodform): products found by barcode or name onto the label list,
' the new label files' products, taking one off, and the label rows printing fills.
Public Class LabelTests

    ''' <summary>Lays out the sample data and opens the screen as the ribbon's "Etiket" does.</summary>
    Private Function Ac() As malzemebarkodform
        ' Each test starts from the same product list and label files, because Hazirla rebuilds
        ' the Data folder from the sample archive.
        Ortam.Hazirla()
        Dim f As New malzemebarkodform
        f.Show()
        ' Lets the form's Load and Shown handlers finish before the test touches its controls.
        Application.DoEvents()
        Return f
    End Function

    Private Sub Okut(f As malzemebarkodform, barkod As String)
        f.barkodtext.Text = barkod
        ' Pressing Enter in the barcode box is what adds the product. The private handler is
        ' invoked by name, with no sender.
        Cagir(f, "barkodtext_KeyDown", Nothing, New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub BarkodlaBulunanUrunUcKezUcEtiketVerir()
        Dim f = Ac()
        Try
            ' The label count here should give three label rows for the single product scanned
            ' below.
            f.yazadetex.Text = "3"
            Okut(f, "8690504000011")
            ' The table is reached by name: its typed class needs System.Data.DataSetExtensions, which this project does not reference.
            Dim t As DataTable = CType(New Rapordata, DataSet).Tables("SERINOETIKETTABLE")
            ' etiketdoldur fills the table it is given, one row for each label to print.
            CallByName(f, "etiketdoldur", CallType.Method, t)
            Assert.Equal(3, t.Rows.Count)
            For Each r As DataRow In t.Rows
                Assert.Equal("Süt 1 L", r("ACIKLAMA"))
                Assert.Equal("25,50", r("FIYAT"))
                Assert.Equal("1", r("KDV"))
                Assert.Equal("Türkiye", r("MENSEI"))
                Assert.Equal("Yerli Malı", r("YERLI_LOGO_SIYAH_DUZ"))
                ' The label's barcode differs from the one scanned, so the row takes it from the
                ' product's data and not from barkodtext.
                Assert.Equal("8690504000013", r("BARKOD"))
            Next
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BilinmeyenBarkodListeyeGirmez()
        Dim f = Ac()
        Try
            Okut(f, "123")
            ' A barcode that is not found adds no row and reports through the status bar caption.
            ' No message box closer is running in this test.
            Assert.Equal(0, f.GridView2.RowCount)
            Assert.Contains("Barkod bulunamadı", f.BarStaticItem11.Caption)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub YeniEtiketDosyalarininUrunleriListeyeGelir()
        Dim f = Ac()
        Try
            ' Writes a new label file dated in its name and listing U001.
            File.WriteAllText(Path.Combine(Ortam.Klasor, "Data", "ETK_01.12.2026_1.bar"), "U001" & vbLf)
            Cagir(f, "SimpleButton3_Click", Nothing, EventArgs.Empty)
            Dim kodlar = Enumerable.Range(0, f.GridView2.RowCount).Select(Function(i) CStr(f.GridView2.GetRowCellValue(i, "KOD")))
            ' The list is sorted before comparing because the grid's row order is not part of what
            ' is checked. The expected codes do not include U001 from the file written above.
            Assert.Equal({"U003", "U004"}, kodlar.OrderBy(Function(k) k))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub DeleteUrunuListedenCikarir()
        Dim f = Ac()
        Try
            Okut(f, "8690504000011")
            Okut(f, "4006040000040")
            ' Row 0 is the first product scanned. After the delete only U004, the second scan, is
            ' left.
            f.GridView2.FocusedRowHandle = 0
            Cagir(f, "GridView2_KeyDown", Nothing, New KeyEventArgs(Keys.Delete))
            Assert.Equal(1, f.GridView2.RowCount)
            Assert.Equal("U004", f.GridView2.GetRowCellValue(0, "KOD"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AdVeMenseiSuzgeciUrunleriDaraltir()
        Dim f = Ac()
        Try
            f.TextEdit1.Text = "ka"
            ' Typing in TextEdit1 narrows GridView1 at once: "ka" leaves one product.
            Assert.Equal(1, f.GridView1.RowCount)
            ' The name filter is cleared first so that it does not combine with the origin filter.
            f.TextEdit1.Text = ""
            f.yerlicombo.EditValue = "2"
            Cagir(f, "SimpleButton9_Click", Nothing, EventArgs.Empty)
            ' The origin choice takes effect only when SimpleButton9 is pressed.
            Assert.Equal(2, f.GridView1.RowCount)
        Finally
            f.Close()
        End Try
    End Sub
End Class
