' The program's report: the typed Rapordata set is its data; LoadLayout picks the layout (a .Rrp file) that lays it out.
' It is filled from a saved receipt and put out for the receipts list and the sales screen.
Public Class RstRapor
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Rapordata1 As New Rapordata

    Public Sub New()
        DataSource = Rapordata1
    End Sub

    ''' <summary>
    ''' The layout file named ad (without extension) of kind tip, folder RapN beside the program; when
    ''' ad is empty or has no file, the folder's first layout by name, "" when it has none.
    ''' </summary>
    Public Shared Function rapordosyasi(tip As String, ad As String) As String
        Dim klasor As String = IO.Path.Combine(Application.StartupPath, "Rap" & tip)
        If ad <> "" AndAlso IO.File.Exists(IO.Path.Combine(klasor, ad & ".Rrp")) Then Return IO.Path.Combine(klasor, ad & ".Rrp")
        If Not IO.Directory.Exists(klasor) Then Return ""
        Dim dosyalar As String() = IO.Directory.GetFiles(klasor, "*.Rrp")
        Array.Sort(dosyalar, StringComparer.OrdinalIgnoreCase)
        Return If(dosyalar.Length > 0, dosyalar(0), "")
    End Function

    ''' <summary>
    ''' Fills FIS, FISDETAY, bilgifisi_fis and bilgifisi_detay from receipt ref of ds (the day's
    ''' receipts, Module1.fislerioku): its lines ilk to ilk + adet - 1 (all when adet is 0) and the
    ''' whole receipt's totals. Returns the receipt's line count, 0 when there is no such receipt.
    ''' </summary>
    Public Function fisyukle(ds As DataSet, ref As String, Optional ilk As Integer = 0, Optional adet As Integer = 0) As Integer
        Rapordata1.Clear()
        Dim fisler As DataRow() = ds.Tables(0).Select("REF='" & ref & "'")
        If fisler.Length = 0 Then Return 0
        Dim f As DataRow = fisler(0)
        Dim satirlar As DataRow() = ds.Tables(1).Select("REF='" & ref & "'")
        Dim top As Double = 0, ind As Double = 0, kdv As Double = 0, net As Double = 0
        For i = 0 To satirlar.Length - 1
            Dim r As DataRow = satirlar(i)
            Dim tutar As Double = sayi(r("fiyat")) * sayi(r("miktar"))
            ' The line's VAT as the sales screen works it out (satisform.hesapla): the base to two decimals, then its VAT to two decimals.
            Dim matrah As Double = sayi(para(sayi(r("nettutar")) / (1 + sayi(r("kdv")) / 100)))
            Dim kdvtutar As Double = sayi(para(matrah * sayi(r("kdv")) / 100))
            top += tutar
            ind += sayi(r("ind"))
            kdv += kdvtutar
            net += sayi(r("nettutar"))
            If i < ilk OrElse (adet > 0 AndAlso i >= ilk + adet) Then Continue For
            ekle(Rapordata1.bilgifisi_detay, "REF", ref, "stokkod", r("stokkod"), "stokack", r("stokack"), "barkod", r("barkod"), "birim", r("birim"), "kdv", r("kdv"),
                 "fiyat", para(r("fiyat")), "miktar", r("miktar"), "tutar", para(tutar), "indirim", para(r("ind")), "nettutar", para(r("nettutar")))
            ekle(Rapordata1.FISDETAY, "BARKOD", r("barkod"), "MKOD", r("stokkod"), "MACK", r("stokack"), "MIKTAR", r("miktar"), "BIRIM", r("birim"), "BRFIYAT", para(r("fiyat")),
                 "KDV", r("kdv"), "TUTAR", para(tutar), "IND", para(r("ind")), "KDVTUTAR", para(kdvtutar), "NETTUTAR", para(r("nettutar")))
        Next
        ' The payments that the receipt holds, as "Nakit 50,00  Kredi Kartı 71,00".
        Dim odeme As String = ""
        Dim odemeler As String() = {"nakit", "banka", "veresiye", "puan"}
        Dim adlar As String() = {"Nakit", "Kredi Kartı", "Veresiye", "Puan"}
        For i = 0 To odemeler.Length - 1
            If f.Table.Columns.Contains(odemeler(i)) AndAlso sayi(f(odemeler(i))) <> 0 Then odeme &= If(odeme = "", "", "  ") & adlar(i) & " " & para(f(odemeler(i)))
        Next
        Dim tarih As String() = (CStr(f("tarih")) & " ").Split(" "c)
        ekle(Rapordata1.bilgifisi_fis, "REF", ref, "evrakno", f("fisno"), "toplam", para(top), "kdvtoplam", para(kdv), "geneltoplam", para(net), "indirimtoplam", para(ind),
             "fistarihi", tarih(0), "fissaati", tarih(1), "carikod", f("crkod"), "unvan", f("unvan"), "ack1", f("tur"), "kullanici", f("kul"), "tahsilat", odeme, "efatura", f("efat"))
        Dim fis As DataRow = ekle(Rapordata1.FIS, "GUID", ref, "TURU", f("tur"), "FISNO", f("fisno"), "KASA", kasa, "TARIH", tarih(0), "SAAT", tarih(1), "CARIKOD", f("crkod"),
             "CARIUNVAN", f("unvan"), "SATISELEMANI", f("kul"), "TOPLAM", para(top), "INDTOPLAMI", para(ind), "KDVTOPLAM", para(kdv), "NETTOPLAM", para(net), "POSKASA_ACIKLAMA", odeme)
        ' The customer's address and tax numbers, from the customers file when it has them.
        Try
            Dim cari As DataTable = sorgu("cari.dbs", "SELECT ADRES, IL, VD, VNO, TEL FROM CARI WHERE KOD = @p0", CStr(f("crkod")))
            If cari.Rows.Count > 0 Then
                fis("CARIADRES") = Trim(cari.Rows(0)("ADRES") & " " & cari.Rows(0)("IL"))
                fis("VARGIDAIRESI") = cari.Rows(0)("VD")
                fis("VERGINO") = cari.Rows(0)("VNO")
                fis("CARITEL") = cari.Rows(0)("TEL")
            End If
        Catch
        End Try
        Return satirlar.Length
    End Function

    ''' <summary>
    ''' Shows the report (secim "1") or prints it nusha times (any other secim: "2" is the printer).
    ''' </summary>
    Public Sub cikti(secim As String, Optional nusha As Integer = 1)
        If secim = "1" Then
            ShowPreview()
            Return
        End If
        For i = 1 To Math.Max(nusha, 1)
            Print()
        Next
    End Sub

    ' A row of t from pairs of column name and value.
    Private Shared Function ekle(t As DataTable, ParamArray alanlar() As Object) As DataRow
        Dim r As DataRow = t.NewRow
        For i = 0 To alanlar.Length - 2 Step 2
            r(CStr(alanlar(i))) = alanlar(i + 1)
        Next
        t.Rows.Add(r)
        Return r
    End Function

    Private Shared Function sayi(deger As Object) As Double
        Try
            Return CDbl(deger)
        Catch
            Return 0
        End Try
    End Function

    Private Shared Function para(deger As Object) As String
        Return Format(sayi(deger), "#,##0.00")
    End Function
End Class
