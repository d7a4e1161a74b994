' Stand-in for the Ingenico cash register (a device, not rebuilt here): the register itself,
' pairing, the open receipt, its payments and counters. One command in, the lines to send back
' out (see Program.vb for the protocol). Amounts are read and written the Turkish way
' ("1.234,50"), whatever the machine's culture.
Imports System.Globalization
Imports System.IO

''' <summary>
''' Turns each "|"-separated command into reply lines under one lock, and any exception becomes an
''' "Error|" line. CihazList and Esleme work at any time; every other known command first checks
''' that the Eslenen key in iccontrol.ini matches Kimlik. Sale lines collect until SatisGonder
''' totals them and opens the receipt. From then on, payments are taken against the remaining
''' balance, and only cash may exceed it, the excess being reported as change. Durum reports the
''' payment list and totals after each change; once nothing is left to pay, it raises FisNo in the
''' ini and clears the receipt. Amounts are parsed and written with tr-TR.
''' </summary>
Module Yazarkasa
    ReadOnly tr As CultureInfo = New CultureInfo("tr-TR")
    ReadOnly kilit As New Object

    Class Satir
        Public Urun As String
        Public Kdv As Decimal
        Public Miktar As Decimal
        Public Fiyat As Decimal
        Public Indirim As Decimal
        Public Tutar As Decimal
    End Class

    Class Odeme
        Public No As Integer
        Public Tur As String        ' NAKIT, BANKA KARTI, ACIK HESAP, PUAN
        Public Tip As String        ' the program's type code: 1 cash, 3 card, or DigerOdeme's code
        Public Aciklama As String
        Public Taksit As String
        Public Tutar As Decimal
        Public BankaId As String
        Public BankaAd As String
    End Class

    ' The receipt being built (SatisClear .. SatisGonder) and, once sent, being paid.
    Dim satirlar As New List(Of Satir)
    Dim fisacik As Boolean = False
    Dim fistoplam As Decimal = 0
    Dim odemeler As New List(Of Odeme)
    Dim odemesayac As Integer = 0

    Public Function Isle(ByVal komut As String) As List(Of String)
        Dim cevap As New List(Of String)
        SyncLock kilit
            Try
                Dim p() As String = Split(komut, "|")
                Select Case p(0)
                    Case "CihazList"
                        CihazAra(cevap)
                    Case "Esleme"
                        Esle(Alan(p, 1), cevap)
                    Case "satis"
                        If Eslenmis(cevap) Then Satis(p, cevap)
                    Case "Nakit"
                        If Eslenmis(cevap) Then OdemeAl("NAKIT", "1", "", "", Alan(p, 1), "", cevap)
                    Case "Kredi"
                        ' Kredi|bank|transaction type|amount|instalments|: the bank is its position in
                        ' the list the register reported (1 = first, as the settings form stores it).
                        If Eslenmis(cevap) Then
                            Dim banka As String = BankaBul(Alan(p, 1))
                            If banka = "" Then
                                Hata("Banka bulunamadı: " & Alan(p, 1), cevap)
                            Else
                                OdemeAl("BANKA KARTI", "3", "", Alan(p, 4), Alan(p, 3), banka, cevap)
                            End If
                        End If
                    Case "DigerOdeme"
                        ' DigerOdeme|code|amount|text|: 11 on account, 7 points.
                        If Eslenmis(cevap) Then
                            Select Case Alan(p, 1)
                                Case "11"
                                    OdemeAl("ACIK HESAP", "11", Alan(p, 3), "", Alan(p, 2), "", cevap)
                                Case "7"
                                    OdemeAl("PUAN", "7", Alan(p, 3), "", Alan(p, 2), "", cevap)
                                Case Else
                                    Hata("Desteklenmeyen ödeme tipi: " & Alan(p, 1), cevap)
                            End Select
                        End If
                    Case "Odemeiptal"
                        If Eslenmis(cevap) Then OdemeIptal(Alan(p, 1), cevap)
                    Case "fisiptal"
                        If Eslenmis(cevap) Then FisIptal(cevap)
                    Case "ZRaporu"
                        If Eslenmis(cevap) Then ZRaporu(cevap)
                    Case Else
                        cevap.Add("Error|Bilinmeyen komut: " & p(0))
                End Select
            Catch ex As Exception
                cevap.Add("Error|" & ex.Message)
            End Try
        End SyncLock
        Return cevap
    End Function

    Function Alan(ByVal p() As String, ByVal i As Integer) As String
        If i < p.Length Then Return p(i).Trim
        Return ""
    End Function

    Function Tutar(ByVal s As String) As Decimal
        If s.Trim = "" Then Return 0
        Return Decimal.Parse(s.Trim, NumberStyles.Number, tr)
    End Function

    Function Yaz(ByVal d As Decimal) As String
        Return d.ToString("0.00", tr)
    End Function

    Sub Hata(ByVal metin As String, ByVal cevap As List(Of String))
        cevap.Add("Error|" & metin)
        cevap.Add("AlertMessage|" & metin)
    End Sub

    ' ---- device ----

    Function Kimlik() As String
        Dim k As String = Ayarlar.Deger("Cihaz", "Kimlik")
        If k = "" Then k = "ICC1"
        Return k
    End Function

    Sub CihazAra(ByVal cevap As List(Of String))
        cevap.Add("Message|Cihaz aranıyor")
        ' The program keeps the part before the first "-" as its INTERFACE.
        cevap.Add("Cihazlist|" & Kimlik() & "-" & Ayarlar.Deger("Cihaz", "Model") & " " & Ayarlar.Deger("Cihaz", "SeriNo"))
        cevap.Add("Message|1 cihaz bulundu")
    End Sub

    Sub Esle(ByVal cihaz As String, ByVal cevap As List(Of String))
        If Split(cihaz, "-")(0).Trim <> Kimlik() Then
            cevap.Add("Esleme|False")
            cevap.Add("Error|Cihaz bulunamadı: " & cihaz)
            Exit Sub
        End If
        Ayarlar.Yaz("Cihaz", "Eslenen", Kimlik())
        cevap.Add("Esleme|True")
        cevap.Add("Message|Eşleme tamam: " & Kimlik() & " " & Ayarlar.Deger("Cihaz", "SeriNo"))
        cevap.Add("BankaListClear")
        For Each b As String In Ayarlar.Liste("Bankalar", "Banka")
            cevap.Add("BankaList|" & b)
        Next
        cevap.Add("DepartmanListClear")
        Dim no As Integer = 1
        For Each d As String In Ayarlar.Liste("Departmanlar", "Departman")
            cevap.Add("DepartmanList|" & no & "#" & d)
            no += 1
        Next
    End Sub

    Function Eslenmis(ByVal cevap As List(Of String)) As Boolean
        If Ayarlar.Deger("Cihaz", "Eslenen") = Kimlik() Then Return True
        Hata("Yazarkasa eşlenmemiş. Ayarlardan cihazı eşleyin.", cevap)
        Return False
    End Function

    ''' <summary>"name#id" of a bank given its 1-based list position or its id, "" if none.</summary>
    Function BankaBul(ByVal anahtar As String) As String
        Dim bankalar As List(Of String) = Ayarlar.Liste("Bankalar", "Banka")
        If IsNumeric(anahtar) AndAlso CInt(anahtar) >= 1 AndAlso CInt(anahtar) <= bankalar.Count AndAlso CDbl(anahtar) = CInt(anahtar) Then
            Return bankalar(CInt(anahtar) - 1)
        End If
        Return ""
    End Function

    Function DepartmanVar(ByVal kdv As Decimal) As Boolean
        For Each d As String In Ayarlar.Liste("Departmanlar", "Departman")
            Dim o() As String = Split(d, "#")
            If o.Length > 1 AndAlso o(1).Trim <> "" AndAlso Tutar(o(1)) = kdv Then Return True
        Next
        Return False
    End Function

    ' ---- sale ----

    Sub Satis(ByVal p() As String, ByVal cevap As List(Of String))
        Dim islem As String = Alan(p, 1)
        If islem = "SatisClear" Then
            If fisacik Then
                cevap.Add("Message|Açık fiş iptal edildi")
            End If
            FisSifirla()
            Exit Sub
        End If
        If fisacik Then
            Hata("Açık fiş var. Önce ödemesini tamamlayın ya da iptal edin.", cevap)
            Exit Sub
        End If
        Select Case islem
            Case "urunbarkoduyazdir"
                ' Whether the register prints the barcodes: it changes nothing here.
            Case "SatisEkle"
                ' satis|SatisEkle|barcode|name|vat|quantity|unit|price|discount|discount text|
                Dim s As New Satir
                s.Urun = Alan(p, 3)
                s.Kdv = Tutar(Alan(p, 4))
                s.Miktar = Tutar(Alan(p, 5))
                s.Fiyat = Tutar(Alan(p, 7))
                s.Indirim = Tutar(Alan(p, 8))
                s.Tutar = Math.Round(s.Miktar * s.Fiyat - s.Indirim, 2)
                If s.Miktar <= 0 Or s.Tutar < 0 Then
                    Hata("Geçersiz satır: " & s.Urun, cevap)
                    Exit Sub
                End If
                If Not DepartmanVar(s.Kdv) Then
                    Hata("KDV %" & s.Kdv.ToString(tr) & " için departman yok: " & s.Urun, cevap)
                    Exit Sub
                End If
                satirlar.Add(s)
            Case "SatisGonder"
                If satirlar.Count = 0 Then
                    Hata("Fişte satır yok.", cevap)
                    Exit Sub
                End If
                fistoplam = 0
                For Each s As Satir In satirlar
                    fistoplam += s.Tutar
                Next
                If fistoplam <= 0 Then
                    Hata("Fiş tutarı sıfır.", cevap)
                    Exit Sub
                End If
                fisacik = True
                odemeler.Clear()
                odemesayac = 0
                cevap.Add("Message|Fiş açıldı: " & satirlar.Count & " satır, toplam " & Yaz(fistoplam))
                Durum(cevap)
            Case Else
                ' The receipt's footer lines (Alt_Mesaj...) print on the register alone.
                If Not islem.StartsWith("Alt_Mesaj") Then Hata("Bilinmeyen satış komutu: " & islem, cevap)
        End Select
    End Sub

    Sub FisSifirla()
        satirlar.Clear()
        fisacik = False
        fistoplam = 0
        odemeler.Clear()
        odemesayac = 0
    End Sub

    Function OdenenToplam() As Decimal
        Dim t As Decimal = 0
        For Each o As Odeme In odemeler
            t += o.Tutar
        Next
        Return t
    End Function

    ' ---- payments ----

    Sub OdemeAl(ByVal tur As String, ByVal tip As String, ByVal aciklama As String, ByVal taksit As String, ByVal tutarmetni As String, ByVal banka As String, ByVal cevap As List(Of String))
        If Not fisacik Then
            Hata("Ödeme alınacak açık fiş yok.", cevap)
            Exit Sub
        End If
        Dim tutar1 As Decimal = Math.Round(Tutar(tutarmetni), 2)
        Dim kalan As Decimal = fistoplam - OdenenToplam()
        If tutar1 <= 0 Then
            Hata("Ödeme tutarı geçersiz: " & tutarmetni, cevap)
            Exit Sub
        End If
        Dim paraustu As Decimal = 0
        If tutar1 > kalan Then
            ' Only cash may exceed the balance; the rest is change.
            If tur <> "NAKIT" Then
                Hata("Ödeme tutarı kalan tutardan büyük: " & Yaz(tutar1) & " > " & Yaz(kalan), cevap)
                Exit Sub
            End If
            paraustu = tutar1 - kalan
            tutar1 = kalan
        End If
        odemesayac += 1
        Dim o As New Odeme
        o.No = odemesayac
        o.Tur = tur
        o.Tip = tip
        o.Aciklama = aciklama
        o.Taksit = taksit
        o.Tutar = tutar1
        o.BankaAd = ""
        o.BankaId = ""
        If banka <> "" Then
            o.BankaAd = Split(banka, "#")(0)
            If Split(banka, "#").Length > 1 Then o.BankaId = Split(banka, "#")(1)
        End If
        odemeler.Add(o)
        ' "<text>-<event>-<type>-<amount>": the payment form reads fields 1 to 3.
        cevap.Add("Message|Odeme" & o.No & "-OdemeOk-" & tur & "-" & Yaz(tutar1))
        If paraustu > 0 Then cevap.Add("Message|Para Üstü: " & Yaz(paraustu))
        Durum(cevap)
    End Sub

    Sub OdemeIptal(ByVal no As String, ByVal cevap As List(Of String))
        If Not fisacik Then
            Hata("Açık fiş yok.", cevap)
            Exit Sub
        End If
        Dim bulunan As Odeme = Nothing
        For Each o As Odeme In odemeler
            If CStr(o.No) = no Then bulunan = o
        Next
        If bulunan Is Nothing Then
            Hata("Ödeme bulunamadı: " & no, cevap)
            Exit Sub
        End If
        odemeler.Remove(bulunan)
        cevap.Add("Message|Odeme" & bulunan.No & "-OdemeiptalOk-" & bulunan.Tur & "-" & Yaz(bulunan.Tutar))
        Durum(cevap)
    End Sub

    Sub FisIptal(ByVal cevap As List(Of String))
        If Not fisacik And satirlar.Count = 0 Then
            cevap.Add("Error|İptal edilecek açık fiş yok.")
            Exit Sub
        End If
        FisSifirla()
        cevap.Add("Message|Fiş iptal edildi")
        cevap.Add("OdemeListesiClear")
    End Sub

    ''' <summary>
    ''' The payment list, the totals and, when nothing is left to pay, the closing of the receipt.
    ''' List lines: ODEME|no|type|type code|text|instalments|currency|amount|bank id|bank name.
    ''' </summary>
    Sub Durum(ByVal cevap As List(Of String))
        cevap.Add("OdemeListesiClear")
        For Each o As Odeme In odemeler
            cevap.Add("OdemeListesi|ODEME|" & o.No & "|" & o.Tur & "|" & o.Tip & "|" & o.Aciklama & "|" & o.Taksit & "|TL|" & Yaz(o.Tutar) & "|" & o.BankaId & "|" & o.BankaAd)
        Next
        Dim odenen As Decimal = OdenenToplam()
        Dim kalan As Decimal = fistoplam - odenen
        cevap.Add("FisBilgileri|TotalReceiptAmount|" & fistoplam.ToString("N2", tr))
        cevap.Add("FisBilgileri|TotalReceiptPayment|" & odenen.ToString("N2", tr))
        cevap.Add("FisBilgileri|Bakiye|" & kalan.ToString("N2", tr))
        If kalan > 0 Then
            cevap.Add("FisBilgileri|PaymentWait|")
            Exit Sub
        End If
        Dim fno As Integer = 0
        Integer.TryParse(Ayarlar.Deger("Sayac", "FisNo"), fno)
        fno += 1
        Ayarlar.Yaz("Sayac", "FisNo", CStr(fno))
        Dim zno As String = Ayarlar.Deger("Sayac", "ZNo")
        If zno = "" Then zno = "1"
        Dim ejno As String = Ayarlar.Deger("Sayac", "EJNo")
        If ejno = "" Then ejno = "1"
        Dim simdi As DateTime = DateTime.Now
        FisSifirla()
        cevap.Add("FisBilgileri|FNo|" & fno)
        cevap.Add("FisBilgileri|ZNo|" & zno)
        cevap.Add("FisBilgileri|EJNo|" & ejno)
        cevap.Add("FisBilgileri|date|" & simdi.ToString("dd.MM.yyyy", tr))
        cevap.Add("FisBilgileri|time|" & simdi.ToString("HH:mm", tr))
        cevap.Add("FisBilgileri|PaymentOk|")
    End Sub

    ''' <summary>The end of the day: the Z report closes the day's receipts and starts the next Z number.</summary>
    Sub ZRaporu(ByVal cevap As List(Of String))
        Dim zno As Integer = 1
        Integer.TryParse(Ayarlar.Deger("Sayac", "ZNo"), zno)
        Ayarlar.Yaz("Sayac", "ZNo", CStr(zno + 1))
        Ayarlar.Yaz("Sayac", "FisNo", "0")
        cevap.Add("Message|Z Raporu alındı: Z NO " & zno)
    End Sub
End Module
