' Holds the program-wide state and helper routines of a till and receipt client. ayaroku loads the
' till, invoice, price-list and server settings from Setting.ini and Fyt.rst into public fields,
' and later calls such as fisdosyasi depend on those values, above all kasa. The four encryption
' helpers each set the algorithm, encoding and key on the one shared sifreleyici before using it,
' so they rely on running one at a time. Other helpers pack dates and times into numbers, rewrite
' decimal text, spell amounts in Turkish words, append to size-capped log files, look up countries
' of origin, compute EAN check digits, and read the day's receipt XML or query SQLite files under
' Data.
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.Net.Dns
Imports System.XML
Imports System.Net.NetworkInformation
Imports System.Reflection


''' <summary>
''' Members of a VB Module are shared, with one copy per process, and can be used anywhere in the
''' project without qualification, so every form that reads or writes these fields sees the same
''' values.
''' </summary>
Module Module1
    Public Enum logofisharaket
        fisisle = 1
        fiscikart = 2
    End Enum
    Public Enum logoislemefistur
        Fatura = 1
        Tahsilat = 2
    End Enum
    Public Enum BarTip
        Ean13 = 0
        Ean8 = 1
    End Enum
    ''' <summary>
    ''' Set the first time the module is used, from GetVersion, which gives the file version of the
    ''' running executable.
    ''' </summary>
    Public programversiyonu As String = GetVersion()
    Public okcfaturatarihi As Date
    Public lsn As New RstSystem.Lisans()
    Public okcfaturaturu As Integer = 0
    Public okcfaturafatuurano As String = ""
    Public okcfaturacaritcno As String = ""
    Public okcfaturacarivergino As String = ""
    Public beklemeyealinanfisref As String = ""
    Public beklemeyealinanfistamam As Integer = 0
    Public okcdata As New DataTable
    Public Raporfiletip As String
    Public Raporacfiletip As String
    Public Raporfarklikaydetadi As String
    Public rapordosyaadi As String
    Public rapordosyaadifilename As String
    Public secilenmalzemekodu As String
    Public tahsilatnakit As Double = 0
    Public tahsilathediyeceki As Double = 0
    Public tahsilatgirilenNakit As Double = 0
    Public tahsilatparaustu As Double = 0
    Public tahsilatindirim As Double = 0
    Public tahsilatveresiye As Double = 0
    Public tahsilatbanka As Double = 0
    Public tahsilatpuan As Double = 0
    Public gunsonu_NAKIT As Double = 0
    Public gunsonu_BANKA As Double = 0
    Public gunsonu_VISAGIRIS As Double = 0
    Public gunsonu_NAKITGIRIS As Double = 0
    Public gunsonu_BOZUKPARAGIRIS As Double = 0
    Public gunsonu_ODEMEGIRIS As Double = 0
    Public gunsonu_AVANSGIRIS As Double = 0
    Public gunsonu_IADEGIRIS As Double = 0
    Public gunsonu_Ok As Integer = 0
    ''' <summary>
    ''' An upper bound of 48 gives 49 slots, indexed 0 to 48, and each starts at 0.
    ''' </summary>
    Public bankatutarlari(48) As Double
    Public okcfisno As String = ""
    Public okcFNo As String = ""
    Public okcZNo As String = ""
    Public okcEJNo As String = ""
    Public okcdate As String = ""
    Public okctime As String = ""
    Public kisayolyuklenecek As Integer = 0
    ''' <summary>
    ''' Holds "0" only until ayaroku replaces it with the INI value, which is "" when the key is
    ''' missing. fisdosyasi passes kasa through CInt, so at that point it must hold numeric text.
    ''' </summary>
    Public kasa As String = "0"
    Public mgzno As String = ""
    Public efatcari As String = ""
    Public fatturno As String = ""
    Public fatno As String = ""
    Public efatturno As String = ""
    Public efatno As String = ""
    Public earfatturno As String = ""
    Public earfatno As String = ""
    Public parakendefiyatno As String = ""
    Public toptanfiyatno As String = ""
    Public Data_Serverip As String = ""
    Public Data_ServerPort As String = ""
    Public Data_ServerUser As String = ""
    Public Data_ServerPassword As String = ""
    Public okcbekleyenfisodemelistesi As New List(Of String())
    Public tahsilatyapildimi As String = ""
    Public girisyapankullanici As String = ""
    Public girisuser As String = ""
    Public parambilgifisi As String = ""
    Public parambilgifisiprnt As String = ""
    Public parambilgifisioto As String = ""
    Public paramfaturafisi As String = ""
    Public paramfaturafisiprnt As String = ""
    ''' <summary>
    ''' The "10" lasts only until ayaroku runs. After that, a missing FATURASATIRADET/Adet key
    ''' leaves "".
    ''' </summary>
    Public paramfatsatiradet As String = "10"
    Public paramfatnusha As String = ""
    Public paramefatrapor As String = ""
    Public paramefatraporprnt As String = ""
    Public paramearrapor As String = ""
    Public paramearraporprnt As String = ""
    Public paramefatycrapor As String = ""
    Public paramefatycraporprnt As String = ""
    Public paramiadefisrapor As String = ""
    Public paramiadefisraporprnt As String = ""
    Public paramiadesatiradet As String = ""
    Public paramiadenusha As String = ""
    Public yazdirmasecimi As String = "1"


    ''' <summary>
    ''' ayaroku overwrites it from the INI, with "" when the key is missing.
    ''' </summary>
    Public ServerGncTime As String = "0"
    ''' <summary>
    ''' yetkilisteyukle fills this list with 38 captions in the same order as the yetkiliste enum,
    ''' so the caption for a right sits at index (enum value − 1). For example, Tahsilat = 9 is at
    ''' index 8.
    ''' </summary>
    Public yetkilistelist As New List(Of String)

    ''' <summary>
    ''' FileVersionInfo reads the version resource of the file at Assembly.Location, so this returns
    ''' the file version of the executable, not the assembly version attribute.
    ''' </summary>
    Public Function GetVersion() As String
        Dim programAssembly As Assembly = Assembly.GetExecutingAssembly
        Dim fileVersion As FileVersionInfo = FileVersionInfo.GetVersionInfo(programAssembly.Location)
        Return fileVersion.FileVersion
    End Function
    ''' <summary>
    ''' The whole body sits in one Try with an empty Catch. An exception part way through silently
    ''' stops the remaining reads and leaves those fields at their previous values.
    ''' </summary>
    Public Sub ayaroku()
        Try

            ' ReadINI returns "" for a missing key or file, so any of these fields can end up
            ' empty rather than keeping its initializer.
            kasa = ReadINI("Setting", "kasa", Application.StartupPath & "\Setting.ini")
            mgzno = ReadINI("Setting", "mgzno", Application.StartupPath & "\Setting.ini")
            efatcari = ReadINI("Setting", "efatcari", Application.StartupPath & "\Setting.ini")
            fatturno = ReadINI("Setting", "fatturno", Application.StartupPath & "\Setting.ini")
            fatno = ReadINI("Setting", "fatno", Application.StartupPath & "\Setting.ini")
            efatturno = ReadINI("Setting", "efatturno", Application.StartupPath & "\Setting.ini")
            efatno = ReadINI("Setting", "efatno", Application.StartupPath & "\Setting.ini")
            earfatturno = ReadINI("Setting", "earfatturno", Application.StartupPath & "\Setting.ini")
            earfatno = ReadINI("Setting", "earfatno", Application.StartupPath & "\Setting.ini")
            ServerGncTime = ReadINI("Setting", "ServerGncTime", Application.StartupPath & "\Setting.ini")
            ' The key depends on mgzno, so mgzno must be read first. For example, mgzno "3" reads
            ' the keys Parakende3 and Toptan3 from the Fiyat section of Fyt.rst.
            parakendefiyatno = ReadINI("Fiyat", "Parakende" & mgzno, Application.StartupPath & "\Fyt.rst")
            toptanfiyatno = ReadINI("Fiyat", "Toptan" & mgzno, Application.StartupPath & "\Fyt.rst")
            Data_Serverip = ReadINI("Setting", "Serverip", Application.StartupPath & "\Setting.ini")
            Data_ServerPort = ReadINI("Setting", "ServerPort", Application.StartupPath & "\Setting.ini")
            Data_ServerUser = ReadINI("Setting", "ServerUser", Application.StartupPath & "\Setting.ini")
            Data_ServerPassword = ReadINI("Setting", "ServerPassword", Application.StartupPath & "\Setting.ini")


            ' Each of the three required keys is tested on its own, so the settings dialog is
            ' shown modally once for each check that finds its value empty.
            If kasa = "" Then
                ayarform.ShowDialog()
                ayarform.Dispose()
            End If
            If efatcari = "" Then
                ayarform.ShowDialog()
                ayarform.Dispose()
            End If
            If fatturno = "" Then
                ayarform.ShowDialog()
                ayarform.Dispose()
            End If
            ' These report, print and invoice-count parameters are read only after the
            ' required-key checks and are not validated. Each becomes "" when its key is missing.
            parambilgifisi = ReadINI("BILGIFISI", "Bilgifisi", Application.StartupPath & "\Setting.ini")
            parambilgifisiprnt = ReadINI("BILGIFISI", "Bilgifisiprnt", Application.StartupPath & "\Setting.ini")
            parambilgifisioto = ReadINI("BILGIFISIOTO", "Bilgifisioto", Application.StartupPath & "\Setting.ini")
            paramfaturafisi = ReadINI("FATURARAPOR", "Fatuarapor", Application.StartupPath & "\Setting.ini")
            paramfaturafisiprnt = ReadINI("FATURARAPOR", "Fatuaraporprnt", Application.StartupPath & "\Setting.ini")
            paramfatsatiradet = ReadINI("FATURASATIRADET", "Adet", Application.StartupPath & "\Setting.ini")
            paramfatnusha = ReadINI("FATURANUSHA", "Adet", Application.StartupPath & "\Setting.ini")
            paramefatrapor = ReadINI("FATURARAPOR", "efatrapor", Application.StartupPath & "\Setting.ini")
            paramefatraporprnt = ReadINI("FATURARAPOR", "efatraporprnt", Application.StartupPath & "\Setting.ini")
            paramearrapor = ReadINI("FATURARAPOR", "earrapor", Application.StartupPath & "\Setting.ini")
            paramearraporprnt = ReadINI("FATURARAPOR", "earraporprnt", Application.StartupPath & "\Setting.ini")
            paramefatycrapor = ReadINI("FATURARAPOR", "efatycrapor", Application.StartupPath & "\Setting.ini")
            paramefatycraporprnt = ReadINI("FATURARAPOR", "efatycraporprnt", Application.StartupPath & "\Setting.ini")
            paramiadefisrapor = ReadINI("FATURARAPOR", "iadefisrapor", Application.StartupPath & "\Setting.ini")
            paramiadefisraporprnt = ReadINI("FATURARAPOR", "iadefisraporprnt", Application.StartupPath & "\Setting.ini")

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Turns comma-decimal text with dot grouping into dot-decimal text. The result is the
    ''' rewritten text, not a parsed number, and "0" is returned when the rewritten text cannot be
    ''' converted to a Double.
    ''' </summary>
    Public Function rakamvn(rakam As String) As String
        Dim donentutar As String = "0"

        Try
            donentutar = rakam

        Catch
        End Try


        Try
            ' Order matters: the group dots are removed before commas become dots. For example,
            ' "1.234,5" becomes "1234,5" and then "1234.5". In the reverse order, every dot would
            ' be deleted.
            donentutar = Replace(donentutar, ".", "")
            donentutar = Replace(donentutar, ",", ".")

        Catch
            donentutar = "0"
        End Try
        Try
            ' Passing a String to Double.IsNaN forces a conversion to Double. Text that cannot
            ' convert throws, and the Catch turns the result into "0".
            If Double.IsNaN(donentutar) Or Double.IsInfinity(donentutar) Then donentutar = "0"
        Catch
            donentutar = "0"
        End Try

        Return donentutar
    End Function
    ''' <summary>
    ''' Parses rakam as a number, rounds it to two decimals, and returns it as dot-decimal text
    ''' without grouping. Unparsable input, NaN or infinity gives "0".
    ''' </summary>
    Public Function rakamvn1(ByVal rakam As String) As String
        Dim temp As String = "0"
        Dim tutservis As Double = 0
        Try
            tutservis = CDbl(rakam)
            ' Formatting with "n2" and parsing back rounds to two decimals. In a comma-decimal
            ' culture, 1234,567 becomes "1.234,57" and then 1234,57.
            tutservis = CDbl(tutservis.ToString("n2"))
        Catch
            tutservis = 0
        End Try

        Try
            If Double.IsNaN(tutservis) Or Double.IsInfinity(tutservis) Then tutservis = 0
        Catch
            tutservis = 0
        End Try

        Try
            temp = CStr(tutservis)
        Catch
        End Try


        Try
            ' In a comma-decimal culture, CStr(1234,57) gives "1234,57", and these replacements
            ' turn it into "1234.57". Any dot, which there would be a group separator, is dropped
            ' first.
            temp = Replace(temp, ".", "")
            temp = Replace(temp, ",", ".")
        Catch
            temp = "0"
        End Try
        Return temp
    End Function
    ''' <summary>
    ''' Packs a date into a single number as year × 65536 + month × 256 + day, so the day takes the
    ''' low byte and the month the next byte. For example, month 12 and day 31 add 3072 + 31 = 3103
    ''' on top of year × 65536. The time of day is ignored.
    ''' </summary>
    Public Function Tarihtonumeric(tarih As DateTime) As String
        Dim yil As Double = 0
        Dim ay As Double = 0
        Dim gun As Double = 0
        yil = tarih.Year
        ay = tarih.Month
        gun = tarih.Day
        yil = yil * 65536
        ay = ay * 256
        Return CStr(yil + ay + gun)
    End Function
    ''' <summary>
    ''' Packs a time into one integer as hour × 16777216 + minute × 65536 + second × 256, leaving
    ''' the low byte 0. For example, 14:05:30 gives 234881024 + 327680 + 7680 = 235216384. Hour 23
    ''' gives at most 385875968, which fits in an Integer. A value that Hour, Minute or Second
    ''' cannot read returns "0".
    ''' </summary>
    Public Function saathesaplama(ByVal saatdegeri As Object) As String
        Dim saat As Integer = 0
        Dim dakika As Integer = 0
        Dim saniye As Integer = 0
        Dim tam As Integer = 0
        Try
            saat = Hour(saatdegeri)
            dakika = Minute(saatdegeri)
            saniye = Second(saatdegeri)
            saat = saat * 16777216
            dakika = dakika * 65536
            saniye = saniye * 256
            tam = saat + dakika + saniye
            Return CStr(tam)
        Catch
            Return "0"
        End Try
    End Function
    ''' <summary>
    ''' Clears the list first, so repeated calls do not duplicate entries. The order of the Add
    ''' calls must match the yetkiliste enum, because callers map a right to its caption by
    ''' position.
    ''' </summary>
    Public Sub yetkilisteyukle()
        yetkilistelist.Clear()
        yetkilistelist.Add("Sql Bağlantı Ayarları")
        yetkilistelist.Add("Kullanıcı Hesapları")
        yetkilistelist.Add("Malzeme Kar Oranları")
        yetkilistelist.Add("Program Parametreleri")
        yetkilistelist.Add("Sayım")
        yetkilistelist.Add("Parakende Satış")
        yetkilistelist.Add("Toptan Satış")
        yetkilistelist.Add("Satınalma")
        yetkilistelist.Add("Tahsilat")
        yetkilistelist.Add("Fiyat Gör")
        yetkilistelist.Add("Fiyat Değiştirebilir")
        yetkilistelist.Add("İndirim")
        yetkilistelist.Add("Fiş İptal")
        yetkilistelist.Add("Fiş Satırı İptal")
        yetkilistelist.Add("Fatura Değiştirme")
        yetkilistelist.Add("Fatura Silme")
        yetkilistelist.Add("Sayım Değiştirme")
        yetkilistelist.Add("Sayım Silme")
        yetkilistelist.Add("Yazdırma Tasarımı")
        yetkilistelist.Add("Logo Fiş İşleme")
        yetkilistelist.Add("Logo Fiş Geri Alma")
        yetkilistelist.Add("Parakende Satış İade")
        yetkilistelist.Add("Toptan Satış İade")
        yetkilistelist.Add("Pos Ekran Geçişi Yapabilir")
        yetkilistelist.Add("Döviz Kuru Girebilir")
        yetkilistelist.Add("Ödemeleri İptal Edebilir")
        yetkilistelist.Add("Pos Ekran Cari Değiştirebilir")
        yetkilistelist.Add("Birim Seti Açabilir")
        yetkilistelist.Add("Malzeme Kartı Açabilir")
        yetkilistelist.Add("Üye Müşteri Kartı Açabilir")
        yetkilistelist.Add("Terazi Ayarları Yapabilir")
        yetkilistelist.Add("Nakit Açılış Tutarı Girebilir")
        yetkilistelist.Add("YazarKasa Ayarları Yapabilir")
        yetkilistelist.Add("Alış Fiyatı Değiştirebilir")
        yetkilistelist.Add("Satış Fiyatı Değiştirebilir")
        yetkilistelist.Add("Son Satınalma Fiyatlarını Görebilir")
        yetkilistelist.Add("Son Satış Fiyatlarını Görebilir")
        yetkilistelist.Add("Depo Transferi Yapabilir")

    End Sub
    ''' <summary>
    ''' The values run from 1 to 38 without gaps, matching the 38 captions added by yetkilisteyukle.
    ''' The list index is the value minus 1.
    ''' </summary>
    Public Enum yetkiliste
        SqlBağlantıAyarları = 1
        KullanıcıHesapları = 2
        MalzemeKarOranları = 3
        ProgramParametreleri = 4
        Sayım = 5
        ParakendeSatıs = 6
        ToptanSatıs = 7
        Satınalma = 8
        Tahsilat = 9
        Fiyatgor = 10
        FiyatDeğiştirebilir = 11
        İndirimGirebilir = 12
        FisiptalEdebilir = 13
        FisSatiriSilebilir = 14
        FaturaDegistirme = 15
        FaturaSilme = 16
        SayımDegistirme = 17
        SayımSilme = 18
        YazdırmaTasarımı = 19
        LogoFisisleme = 20
        LogoFisGeriAlma = 21
        ParakendeSatısiade = 22
        ToptanSatısiade = 23
        PosEkranGecisiYapabilir = 24
        DovizKuruGirebilir = 25
        OdemeleriiptalEdebilir = 26
        PosEkranCariDegiştirebilir = 27
        BirimSetiAcabilir = 28
        MalzemeKartiAcabilir = 29
        KartliMüşteriKartiAcabilir = 30
        TeraziAyarlariYapabilir = 31
        NakitAcilisTutariGirebilir = 32
        YazarKasaAyarlariYapabilir = 33
        Alisfiyatidegistirebilir = 34
        Satisfiyatidegistirebilir = 35
        SonSatinalmaFiyatlariniGörebilir = 36
        SonSatisFiyatlariniGörebilir = 37
        DepoTransferiYapabilir = 38

    End Enum
    ''' <summary>
    ''' Encrypts with the fixed key below and returns Base64. Only sifrecoz with the same algorithm,
    ''' encoding and key reverses it. Empty input returns "" without touching sifreleyici, and a
    ''' failed encryption also returns "".
    ''' </summary>
    Public Function sifrele(tex As String) As String
        Dim anahtar As String = String.Empty
        Dim sonsifre As String = ""
        If tex = "" Then Return ""
        anahtar = "ENCRYPTION_KEY_PLACEHOLDER"

        ' sifreleyici is configured through shared members, so every call sets algorithm, encoding
        ' and key again before use.
        sifreleyici.EncryptionAlgorithm = sifreleyici.Algorithm.Rijndael
        sifreleyici.Encoding = sifreleyici.EncodingType.BASE_64
        sifreleyici.Key = anahtar

        If sifreleyici.EncryptString(tex) = True Then
            sonsifre = sifreleyici.Content
        Else
            sonsifre = ""
        End If
        sifreleyici.Clear()
        Return sonsifre
    End Function
   
    ''' <summary>
    ''' Reverses sifrele. It takes Base64 text produced with the same algorithm and key and returns
    ''' the plain text. It returns "" for empty input or when decryption fails.
    ''' </summary>
    Public Function sifrecoz(tex As String) As String
        Dim anahtar As String = String.Empty
        Dim sonsifre As String = ""
        If tex = "" Then Return ""
        anahtar = "ENCRYPTION_KEY_PLACEHOLDER"
        sifreleyici.EncryptionAlgorithm = sifreleyici.Algorithm.Rijndael
        sifreleyici.Encoding = sifreleyici.EncodingType.BASE_64
        sifreleyici.Key = anahtar
        ' The Base64 input is loaded into Content before DecryptString, and a successful call
        ' leaves the plain text in Content.
        sifreleyici.Content = tex
        If sifreleyici.DecryptString = True Then

            sonsifre = sifreleyici.Content

        Else
            sonsifre = ""
        End If

        ' Clear runs only after the result has been copied into sonsifre, so the returned string
        ' keeps its value.
        sifreleyici.Clear()
        Return sonsifre
    End Function
    ''' <summary>
    ''' Doubles each single quote and deletes CR+LF pairs. For example, "O'Brien" becomes
    ''' "O''Brien". A lone LF or CR is left in place.
    ''' </summary>
    Public Function sqltirnak(ByVal data As String) As String
        Dim Rep1 As String = Replace(data, "'", "''")
        Dim Rep2 As String = Replace(Rep1, vbCrLf, "")
        Return Rep2
    End Function
    ''' <summary>
    ''' Wraps the Win32 GetPrivateProfileString call. A missing section, key or file yields the
    ''' default "", and so does an exception.
    ''' </summary>
    Public Function ReadINI(ByVal iSection As String, ByVal iKeyName As String, ByVal iFileName As String) As String
        Try
            Dim i As Integer
            Dim bf As New Text.StringBuilder(1024)
            ' At most bf.Capacity (1024) characters are copied into the buffer, so a longer value
            ' comes back cut short.
            i = GetPrivateProfileString(iSection, iKeyName, "", bf, bf.Capacity, iFileName)
            ReadINI = bf.ToString
        Catch
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Writes through the Win32 WritePrivateProfileString call. Its result and any exception are
    ''' ignored, so the caller cannot tell whether the write succeeded.
    ''' </summary>
    Public Sub WriteINI(ByVal iSection As String, ByVal iKeyName As String, ByVal iNewString As String, ByVal iFileName As String)
        Try
            Dim sWriteOK As String
            sWriteOK = WritePrivateProfileString(iSection, iKeyName, iNewString, iFileName)
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Encrypts with a caller-supplied key and returns hex text instead of Base64. It returns "err"
    ''' when encryption reports failure and "" when an exception is thrown, so callers must test for
    ''' both values.
    ''' </summary>
    Public Function cryptkey(tex As String, key As String) As String
        Try
            sifreleyici.EncryptionAlgorithm = sifreleyici.Algorithm.Rijndael
            sifreleyici.Encoding = sifreleyici.EncodingType.HEX
            sifreleyici.Key = key
            If sifreleyici.EncryptString(tex) = True Then
                Return sifreleyici.Content

            End If
            Return "err"
        Catch
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Counterpart of cryptkey. It takes hex text and the same key and returns the plain text,
    ''' "err" when decryption reports failure, and "" on an exception.
    ''' </summary>
    Public Function decrypkey(tex As String, key As String) As String
        Try
            sifreleyici.EncryptionAlgorithm = sifreleyici.Algorithm.Rijndael
            sifreleyici.Encoding = sifreleyici.EncodingType.HEX
            sifreleyici.Key = key
            sifreleyici.Content = tex
            If sifreleyici.DecryptString = True Then

                Return sifreleyici.Content

            End If
            Return "err"
        Catch
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Spells a non-negative amount in Turkish capital words, integer part first, then " TL ", then
    ''' the kuruş. For example, 1250,75 gives " BİNİKİYÜZELLİ TL YETMİŞBEŞ Kuruş". Words within a
    ''' group are run together without spaces.
    ''' </summary>
    Public Function yaziyaCevir(ByVal tutar As Decimal) As String
        ' "F2" always gives exactly two decimals. Replacing "." with "," makes the text use a
        ' comma in both dot- and comma-decimal cultures, which the IndexOf calls below depend on.
        Dim tutarStr As String = tutar.ToString("F2").Replace("."c, ","c)
        Dim tamKisim As String = tutarStr.Substring(0, tutarStr.IndexOf(","c))
        Dim kurusKisim As String = tutarStr.Substring(tutarStr.IndexOf(","c) + 1, 2)
        Dim sonuc As String = ""
        Dim birler() As String = New String() {"", "BİR", "İKİ", "ÜÇ", "DÖRT", "BEŞ", "ALTI", "YEDİ", "SEKİZ", "DOKUZ"}
        Dim onlar() As String = New String() {"", "ON", "YİRMİ", "OTUZ", "KIRK", "ELLİ", "ALTMIŞ", "YETMİŞ", "SEKSEN", "DOKSAN"}
        Dim binler() As String = New String() {"KATRİLYON", "TRİLYON", "MİLYAR", "MİLYON", "BİN", ""}
        Dim grupSayisi As Integer = 6
        ' Padding to 18 digits gives six groups of three, read left to right against binler. For
        ' 1250, the string becomes fourteen zeros followed by "1250", so only the last two groups,
        ' "001" and "250", produce words.
        tamKisim = tamKisim.PadLeft(grupSayisi * 3, "0"c)
        Dim oku As String
        For i As Integer = 0 To grupSayisi * 3 - 1 Step 3
            oku = ""
            ' In each group the hundreds digit gives "<unit>YÜZ" and is skipped when it is 0.
            ' Exactly one hundred is said as "YÜZ", not "BİRYÜZ".
            If tamKisim.Substring(i, 1) <> "0" Then oku &= birler(Convert.ToInt32(tamKisim.Substring(i, 1))) & "YÜZ"
            If oku = "BİRYÜZ" Then oku = "YÜZ"
            oku &= onlar(Convert.ToInt32(tamKisim.Substring(i + 1, 1)))
            oku &= birler(Convert.ToInt32(tamKisim.Substring(i + 2, 1)))
            ' The scale word is added only to a group that produced words, so empty groups add
            ' nothing. For example, 1000000 produces only "BİRMİLYON".
            If oku <> "" Then oku &= binler(i \ 3)
            ' Exactly one thousand is said as "BİN". For example, group "001" in the BİN position
            ' first builds "BİRBİN" and is replaced by " BİN".
            If oku = "BİRBİN" Then oku = " BİN"
            sonuc &= oku
        Next
        ' " TL " is added only when the integer part produced words, so 0,50 gives "ELLİ Kuruş"
        ' with no TL part.
        If sonuc <> "" Then sonuc &= " TL "
        ' Records the length before any kuruş words are added, so the check below adds " Kuruş"
        ' only if at least one digit of 1–9 added a word. For example, ",00" adds nothing.
        Dim kurusVarmi As Integer = sonuc.Length
        If kurusKisim.Substring(0, 1) <> "0" Then sonuc &= onlar(Convert.ToInt32(kurusKisim.Substring(0, 1)))
        If kurusKisim.Substring(1, 1) <> "0" Then sonuc &= birler(Convert.ToInt32(kurusKisim.Substring(1, 1)))
        If sonuc.Length > kurusVarmi Then sonuc &= " Kuruş" Else sonuc &= ""
        Return sonuc
    End Function
    ''' <summary>
    ''' Appends a line stamped with Now to ClientLog.txt in the program folder. The file is emptied
    ''' first once it reaches 5,000,000 bytes, so the log never grows much past that size. Every
    ''' failure is swallowed.
    ''' </summary>
    Public Sub ClientLog(ByVal logtex As String)
        Try
            Dim fi1 As New FileInfo(Application.StartupPath & "\ClientLog.txt")
            ' When the file does not exist yet, reading Length throws. The first Catch absorbs
            ' that, and AppendAllText below then creates the file.
            If Not fi1.Length < 5000000 Then
                File.WriteAllText(Application.StartupPath & "\ClientLog.txt", "")
            End If
        Catch

        End Try
        Try
            File.AppendAllText(Application.StartupPath & "\ClientLog.txt", Now & ": " & logtex & vbNewLine)
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same behaviour as ClientLog, but for OkcLog.txt, with the same 5,000,000-byte reset and the
    ''' same silent failures.
    ''' </summary>
    Public Sub OkcLog(ByVal logtex As String)
        Try
            Dim fi1 As New FileInfo(Application.StartupPath & "\OkcLog.txt")
            If Not fi1.Length < 5000000 Then
                File.WriteAllText(Application.StartupPath & "\OkcLog.txt", "")
            End If
        Catch

        End Try
        Try
            File.AppendAllText(Application.StartupPath & "\OkcLog.txt", Now & ": " & logtex & vbNewLine)
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Ends the message loops, then kills processes by name. Every running instance named EVMERIX
    ''' or CliScreen is ended, not only this one.
    ''' </summary>
    Public Sub programkapat()
        Try
            Application.ExitThread()

            Application.Exit()

            Dim myProcess As System.Diagnostics.Process
            ' The loop runs inside the single Try. An exception from one Kill, such as a denied
            ' access, skips every process still left in the list.
            For Each myProcess In Process.GetProcesses
                If myProcess.ProcessName = "EVMERIX" Then
                    myProcess.Kill()
                End If
                If myProcess.ProcessName = "CliScreen" Then
                    myProcess.Kill()
                End If
            Next
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Maps a three-digit origin code, compared as text with leading zeros, to a Turkish country or
    ''' region name. For example, "052" gives "Türkiye" and "400" gives "ABD". Any code not listed
    ''' returns "".
    ''' </summary>
    Public Function menseibul(kodu As Object)
        If kodu = "052" Then
            Return "Türkiye"
        ElseIf kodu = "400" Then
            Return "ABD"
        ElseIf kodu = "020" Then
            Return "Çin"
        ElseIf kodu = "004" Then
            Return "Almanya"
        ElseIf kodu = "728" Then
            Return "Güney Kore"
        ElseIf kodu = "001" Then
            Return "Fransa"
        ElseIf kodu = "002" Then
            Return "Belçika"
        ElseIf kodu = "003" Then
            Return "Hollanda"
        ElseIf kodu = "075" Then
            Return "Rusya Federasyonu"
        ElseIf kodu = "732" Then
            Return "Japonya"
        ElseIf kodu = "736" Then
            Return "Tayvan"
        ElseIf kodu = "005" Then
            Return "İtalya"
        ElseIf kodu = "006" Then
            Return "Birleşik Krallık"
        ElseIf kodu = "007" Then
            Return "İrlanda"
        ElseIf kodu = "008" Then
            Return "Danimarka"
        ElseIf kodu = "009" Then
            Return "Yunanistan"
        ElseIf kodu = "010" Then
            Return "Portekiz"
        ElseIf kodu = "011" Then
            Return "İspanya"
        ElseIf kodu = "012" Then
            Return "Lüksemburg"
        ElseIf kodu = "021" Then
            Return "Kanarya Adaları"
        ElseIf kodu = "022" Then
            Return "Ceuta Ve Melilla"
        ElseIf kodu = "024" Then
            Return "İzlanda"
        ElseIf kodu = "025" Then
            Return "Faroe Adaları"
        ElseIf kodu = "028" Then
            Return "Norveç"
        ElseIf kodu = "030" Then
            Return "İsveç"
        ElseIf kodu = "032" Then
            Return "Finlandiya"
        ElseIf kodu = "036" Then
            Return "İsviçre"
        ElseIf kodu = "038" Then
            Return "Avusturya"
        ElseIf kodu = "043" Then
            Return "Andorra"
        ElseIf kodu = "044" Then
            Return "Cebeli Tarık"
        ElseIf kodu = "045" Then
            Return "Vatikan"
        ElseIf kodu = "046" Then
            Return "Malta"
        ElseIf kodu = "048" Then
            Return "Yugoslavya"
        ElseIf kodu = "053" Then
            Return "Estonya"
        ElseIf kodu = "054" Then
            Return "Letonya"
        ElseIf kodu = "055" Then
            Return "Litvanya"
        ElseIf kodu = "060" Then
            Return "Polonya"
        ElseIf kodu = "062" Then
            Return "Çek Cumhuriyeti"
        ElseIf kodu = "063" Then
            Return "Slovakya"
        ElseIf kodu = "064" Then
            Return "Macaristan"
        ElseIf kodu = "066" Then
            Return "Romanya"
        ElseIf kodu = "068" Then
            Return "Bulgaristan"
        ElseIf kodu = "070" Then
            Return "Arnavutluk"
        ElseIf kodu = "072" Then
            Return "Ukrayna"
        ElseIf kodu = "073" Then
            Return "Beyaz Rusya"
        ElseIf kodu = "074" Then
            Return "Moldavya"
        ElseIf kodu = "076" Then
            Return "Gürcistan"
        ElseIf kodu = "077" Then
            Return "Ermenistan"
        ElseIf kodu = "078" Then
            Return "Azerbeycan Nahçıvan"
        ElseIf kodu = "079" Then
            Return "Kazakistan"
        ElseIf kodu = "080" Then
            Return "Türkmenistan"
        ElseIf kodu = "081" Then
            Return "Özbekistan"
        ElseIf kodu = "082" Then
            Return "Tacikistan"
        ElseIf kodu = "083" Then
            Return "Kırgızistan"
        ElseIf kodu = "084" Then
            Return "Çeçen Cumhuriyeti"
        ElseIf kodu = "085" Then
            Return "Dağıstan Cumhuriyeti"
        ElseIf kodu = "086" Then
            Return "Tataristan"
        ElseIf kodu = "087" Then
            Return "Yakutistan"
        ElseIf kodu = "091" Then
            Return "Slovenya"
        ElseIf kodu = "092" Then
            Return "Hırvatistan"
        ElseIf kodu = "093" Then
            Return "Bosna Hersek"
        ElseIf kodu = "094" Then
            Return "Sırbistan"
        ElseIf kodu = "096" Then
            Return "Makedonya"
        ElseIf kodu = "182" Then
            Return "Cook Adaları"
        ElseIf kodu = "204" Then
            Return "Fas"
        ElseIf kodu = "208" Then
            Return "Cezayir"
        ElseIf kodu = "212" Then
            Return "Tunus"
        ElseIf kodu = "216" Then
            Return "Libya"
        ElseIf kodu = "220" Then
            Return "Mısır"
        ElseIf kodu = "224" Then
            Return "Sudan"
        ElseIf kodu = "228" Then
            Return "Moritanya"
        ElseIf kodu = "232" Then
            Return "Mali"
        ElseIf kodu = "236" Then
            Return "Burkina Faso"
        ElseIf kodu = "240" Then
            Return "Nijer"
        ElseIf kodu = "244" Then
            Return "Çad"
        ElseIf kodu = "247" Then
            Return "Cape Verde"
        ElseIf kodu = "248" Then
            Return "Senegal"
        ElseIf kodu = "252" Then
            Return "Gambiya"
        ElseIf kodu = "257" Then
            Return "Gine Bissau"
        ElseIf kodu = "260" Then
            Return "Gine"
        ElseIf kodu = "264" Then
            Return "Sıerra Leone"
        ElseIf kodu = "268" Then
            Return "Liberya"
        ElseIf kodu = "272" Then
            Return "Fildişi Sahili"
        ElseIf kodu = "276" Then
            Return "Gana"
        ElseIf kodu = "280" Then
            Return "Togo"
        ElseIf kodu = "284" Then
            Return "Benin"
        ElseIf kodu = "288" Then
            Return "Nijerya"
        ElseIf kodu = "302" Then
            Return "Kamerun"
        ElseIf kodu = "306" Then
            Return "Merkezi Afrika Cumhuriyeti"
        ElseIf kodu = "310" Then
            Return "Ekvator Ginesi"
        ElseIf kodu = "311" Then
            Return "Sao Tome And Prıncıpe"
        ElseIf kodu = "314" Then
            Return "Gabon"
        ElseIf kodu = "318" Then
            Return "Kongo"
        ElseIf kodu = "322" Then
            Return "Zaire"
        ElseIf kodu = "324" Then
            Return "Ruanda"
        ElseIf kodu = "328" Then
            Return "Burundi"
        ElseIf kodu = "329" Then
            Return "St. Helena Ve Bağlantıları"
        ElseIf kodu = "330" Then
            Return "Angola"
        ElseIf kodu = "334" Then
            Return "Etiyopya"
        ElseIf kodu = "338" Then
            Return "Cibuti"
        ElseIf kodu = "342" Then
            Return "Somali"
        ElseIf kodu = "346" Then
            Return "Kenya"
        ElseIf kodu = "350" Then
            Return "Uganda"
        ElseIf kodu = "352" Then
            Return "Tanzanya"
        ElseIf kodu = "355" Then
            Return "Seyşel Adaları Ve Bağlantıları"
        ElseIf kodu = "357" Then
            Return "İngiliz Hint Oky.Toprakları"
        ElseIf kodu = "366" Then
            Return "Mozambik"
        ElseIf kodu = "370" Then
            Return "Madagaskar"
        ElseIf kodu = "372" Then
            Return "Reunion"
        ElseIf kodu = "373" Then
            Return "Mauritius"
        ElseIf kodu = "375" Then
            Return "Komoro Adaları"
        ElseIf kodu = "377" Then
            Return "Mayotte"
        ElseIf kodu = "378" Then
            Return "Zambia"
        ElseIf kodu = "382" Then
            Return "Zimbabve"
        ElseIf kodu = "386" Then
            Return "Malavi"
        ElseIf kodu = "389" Then
            Return "Namibya"
        ElseIf kodu = "390" Then
            Return "Güney Afrika Cumhuriyeti"
        ElseIf kodu = "391" Then
            Return "Bostvana"
        ElseIf kodu = "393" Then
            Return "Svaziland"
        ElseIf kodu = "395" Then
            Return "Lesotho"
        ElseIf kodu = "404" Then
            Return "Kanada"
        ElseIf kodu = "406" Then
            Return "Grönland"
        ElseIf kodu = "408" Then
            Return "St. Pierre Ve Miquelon"
        ElseIf kodu = "412" Then
            Return "Meksika"
        ElseIf kodu = "413" Then
            Return "Bermuda"
        ElseIf kodu = "416" Then
            Return "Guatemala"
        ElseIf kodu = "421" Then
            Return "Belize"
        ElseIf kodu = "424" Then
            Return "Honduras"
        ElseIf kodu = "428" Then
            Return "El Salvador"
        ElseIf kodu = "432" Then
            Return "Nikaragua"
        ElseIf kodu = "436" Then
            Return "Kosta Rika"
        ElseIf kodu = "442" Then
            Return "Panama"
        ElseIf kodu = "446" Then
            Return "Anguılla"
        ElseIf kodu = "448" Then
            Return "Küba"
        ElseIf kodu = "449" Then
            Return "St. Christopher Ve Nevis"
        ElseIf kodu = "452" Then
            Return "Haiti"
        ElseIf kodu = "453" Then
            Return "Bahama"
        ElseIf kodu = "454" Then
            Return "Turks Ve Caicos Adası"
        ElseIf kodu = "456" Then
            Return "Dominik Cumhuriyeti"
        ElseIf kodu = "457" Then
            Return "Abd Virjin Adaları"
        ElseIf kodu = "458" Then
            Return "Guadelup"
        ElseIf kodu = "459" Then
            Return "Antıgua Ve Bermuda"
        ElseIf kodu = "460" Then
            Return "Dominika"
        ElseIf kodu = "461" Then
            Return "İngiliz Virjin Adaları"
        ElseIf kodu = "462" Then
            Return "Martinik"
        ElseIf kodu = "463" Then
            Return "Cayman Adaları"
        ElseIf kodu = "464" Then
            Return "Jamaika"
        ElseIf kodu = "465" Then
            Return "St. Lucia"
        ElseIf kodu = "467" Then
            Return "St. Vincent"
        ElseIf kodu = "469" Then
            Return "Barbados"
        ElseIf kodu = "472" Then
            Return "Trinidad Ve Tobago"
        ElseIf kodu = "473" Then
            Return "Grenada"
        ElseIf kodu = "474" Then
            Return "Aruba"
        ElseIf kodu = "478" Then
            Return "Hollanda Antilleri"
        ElseIf kodu = "480" Then
            Return "Kolombiya"
        ElseIf kodu = "484" Then
            Return "Venezuella"
        ElseIf kodu = "488" Then
            Return "Guyana"
        ElseIf kodu = "492" Then
            Return "Surinam"
        ElseIf kodu = "493" Then
            Return "Monaco"
        ElseIf kodu = "496" Then
            Return "Fransız Guyanası"
        ElseIf kodu = "500" Then
            Return "Ekvator"
        ElseIf kodu = "504" Then
            Return "Peru"
        ElseIf kodu = "508" Then
            Return "Brezilya"
        ElseIf kodu = "512" Then
            Return "Şili"
        ElseIf kodu = "516" Then
            Return "Bolivya"
        ElseIf kodu = "520" Then
            Return "Paraguay"
        ElseIf kodu = "524" Then
            Return "Uruguay"
        ElseIf kodu = "528" Then
            Return "Arjantin"
        ElseIf kodu = "529" Then
            Return "Falkland Adaları"
        ElseIf kodu = "600" Then
            Return " Rum Kesimi"
        ElseIf kodu = "601" Then
            Return "Kuzey Kıbrıs Türk Cumhuriyeti"
        ElseIf kodu = "604" Then
            Return "Lübnan"
        ElseIf kodu = "608" Then
            Return "Suriye"
        ElseIf kodu = "612" Then
            Return "Irak"
        ElseIf kodu = "616" Then
            Return "İran"
        ElseIf kodu = "624" Then
            Return "İsrail"
        ElseIf kodu = "625" Then
            Return "Gazze"
        ElseIf kodu = "628" Then
            Return "Ürdün"
        ElseIf kodu = "632" Then
            Return "Suudi Arabistan"
        ElseIf kodu = "636" Then
            Return "Kuveyt"
        ElseIf kodu = "640" Then
            Return "Bahreyn"
        ElseIf kodu = "644" Then
            Return "Katar"
        ElseIf kodu = "647" Then
            Return "Birleşik Arap Emirlikleri"
        ElseIf kodu = "648" Then
            Return "Dubai"
        ElseIf kodu = "649" Then
            Return "Umman"
        ElseIf kodu = "652" Then
            Return "Kuzey Yemen"
        ElseIf kodu = "656" Then
            Return "Güney Yemen"
        ElseIf kodu = "660" Then
            Return "Afganistan"
        ElseIf kodu = "662" Then
            Return "Pakistan"
        ElseIf kodu = "664" Then
            Return "Hindistan"
        ElseIf kodu = "666" Then
            Return "Bangladeş"
        ElseIf kodu = "667" Then
            Return "Maldiv Adaları"
        ElseIf kodu = "669" Then
            Return "Sri Lanka"
        ElseIf kodu = "672" Then
            Return "Nepal"
        ElseIf kodu = "675" Then
            Return "Bhutan"
        ElseIf kodu = "676" Then
            Return "Burma"
        ElseIf kodu = "680" Then
            Return "Tayland"
        ElseIf kodu = "684" Then
            Return "Laos"
        ElseIf kodu = "690" Then
            Return "Vietnam"
        ElseIf kodu = "696" Then
            Return "Kamboçya"
        ElseIf kodu = "700" Then
            Return "Endonezya"
        ElseIf kodu = "701" Then
            Return "Malezya"
        ElseIf kodu = "703" Then
            Return "Brunei"
        ElseIf kodu = "706" Then
            Return "Singapur"
        ElseIf kodu = "708" Then
            Return "Filipinler"
        ElseIf kodu = "716" Then
            Return "Moğolistan"
        ElseIf kodu = "724" Then
            Return "Kuzey Kore Demokratik Halk Cum."
        ElseIf kodu = "740" Then
            Return "Hong Kong"
        ElseIf kodu = "743" Then
            Return "Makao"
        ElseIf kodu = "800" Then
            Return "Avustralya"
        ElseIf kodu = "801" Then
            Return "Papua Yeni Gine"
        ElseIf kodu = "802" Then
            Return "Avustralya Okyanusu"
        ElseIf kodu = "803" Then
            Return "Nauru"
        ElseIf kodu = "804" Then
            Return "Yeni Zelanda"
        ElseIf kodu = "806" Then
            Return "Solomon Adaları"
        ElseIf kodu = "807" Then
            Return "Tuvalu"
        ElseIf kodu = "808" Then
            Return "Amerikan Okyanusyası"
        ElseIf kodu = "809" Then
            Return "Yeni Kalodenya Ve Bağlantıları"
        ElseIf kodu = "811" Then
            Return "Wallis Ve Futuna Adaları"
        ElseIf kodu = "812" Then
            Return "Kiribati"
        ElseIf kodu = "813" Then
            Return "Pitcairn"
        ElseIf kodu = "814" Then
            Return "Yeni Zelanda Okyanusu"
        ElseIf kodu = "815" Then
            Return "Fiji"
        ElseIf kodu = "816" Then
            Return "Vanuatu"
        ElseIf kodu = "817" Then
            Return "Tonga"
        ElseIf kodu = "819" Then
            Return "Batı Samao"
        ElseIf kodu = "822" Then
            Return "Fransız Polinezyası"
        ElseIf kodu = "890" Then
            Return "Kutup Bölgeleri"
        ElseIf kodu = "901" Then
            Return "Bismark Archipelago"
        ElseIf kodu = "958" Then
            Return "Bilinemeyen Ülke Ve Topraklar"
        ElseIf kodu = "960" Then
            Return "Serbest Bölgeler"
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Computes the EAN-13 or EAN-8 check digit for the data digits only, without the check digit.
    ''' Weights 3 and 1 alternate starting from the rightmost digit. For example, "590123412345"
    ''' gives a weighted sum of 83, and 10 − 3 = 7.
    ''' </summary>
    Public Function ChecksumEAN(ByVal barcode As String) As Integer
        'EAN13 ve EAN8 için Checksum hesaplama
        Try
            Dim tmp As Integer
            Dim factor As Integer
            tmp = 0
            factor = 3
            ' Scanning from the right lets the same weighting serve both lengths. Characters that
            ' are not digits are skipped and do not flip the weight.
            For Each c As Char In barcode.Reverse
                If CStr(c) >= "0" And CStr(c) <= "9" Then
                    tmp = tmp + (Val(c) * factor)
                    If factor = 3 Then
                        factor = 1
                    Else
                        factor = 3
                    End If
                End If
            Next
            ' When the sum is a multiple of 10, 10 − 0 = 10 is above 9, so the result is 0. Any
            ' exception also returns 0.
            If (10 - (tmp Mod 10)) > 9 Then Return 0 Else Return (10 - (tmp Mod 10))
        Catch
            Return 0
        End Try
    End Function


    ''' <summary>
    ''' The day's receipt file of this till, Haraket\<year>\FIS_dd.MM.yyyy_kkk (the name the sync
    ''' uploads). It holds a DataSet written as XML with its schema: table FIS, a row a receipt, and
    ''' table FISDETAY, its lines, joined by REF; table KASA, the till's cash movements (satisform.kasahareketi).
    ''' </summary>
    Public Function fisdosyasi(tarih As Date) As String
        ' Formats kasa as three digits, so "7" becomes "007". CInt throws if kasa is not numeric.
        ' The path has no extension, and the year folder comes from tarih.
        Return Application.StartupPath & "\Haraket\" & CStr(tarih.Year) & "\FIS_" & Format(tarih, "dd.MM.yyyy") & "_" & Format(CInt(kasa), "000")
    End Function
    ''' <summary>
    ''' Reads the day's receipts into ds (tables 0 FIS and 1 FISDETAY); a missing file gives empty tables.
    ''' </summary>
    Public Sub fislerioku(ds As DataSet, tarih As Date)
        ' Clearing the rows and then removing the tables lets ReadXml rebuild the tables and
        ' columns from the schema stored in the file, rather than merging into an earlier schema.
        ds.Clear()
        ds.Tables.Clear()
        If File.Exists(fisdosyasi(tarih)) Then
            ' ReadSchema takes the column types and relations from the inline schema in the file.
            ' For this to work, the file must have been written with its schema.
            ds.ReadXml(fisdosyasi(tarih), XmlReadMode.ReadSchema)
        Else
            ' Columns added without a type are String columns, so every value in a new day's
            ' tables is held as text.
            Dim fis As DataTable = ds.Tables.Add("FIS")
            For Each c In {"REF", "tur", "fisno", "tarih", "crkod", "unvan", "efat", "tutar", "ind", "ths", "kul", "nakit", "banka", "veresiye", "puan", "okcFNo", "okcZNo", "okcEJNo"}
                fis.Columns.Add(c)
            Next
            Dim detay As DataTable = ds.Tables.Add("FISDETAY")
            For Each c In {"REF", "stokkod", "stokack", "barkod", "birim", "kdv", "fiyat", "miktar", "ind", "nettutar"}
                detay.Columns.Add(c)
            Next
        End If
        ' Table KASA: the till's cash movements of the day (tur "acilis" the opening cash, "gider" money paid out).
        If Not ds.Tables.Contains("KASA") Then
            Dim kasatablo As DataTable = ds.Tables.Add("KASA")
            For Each c In {"tur", "tarih", "tutar", "aciklama", "kul"}
                kasatablo.Columns.Add(c)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Runs sql on Data\dosya (a SQLite file of the head office; a missing file is an error, not a
    ''' new empty database), with the values as the parameters @p0, @p1 ...
    ''' </summary>
    Public Function sorgu(dosya As String, sql As String, ParamArray degerler() As Object) As DataTable
        Dim tablo As New DataTable
        ' FailIfMissing and Read Only mean a missing file throws and the query cannot write to the
        ' database. The Using block closes the connection even when the query fails.
        Using baglanti As New Data.SQLite.SQLiteConnection("Data Source=" & IO.Path.Combine(Application.StartupPath, "Data", dosya) & ";FailIfMissing=True;Read Only=True")
            Dim komut As New Data.SQLite.SQLiteCommand(sql, baglanti)
            ' The values are bound by position, so the SQL must name them @p0, @p1 and so on. For
            ' example, sorgu(f, "SELECT * FROM t WHERE kod=@p0", kod).
            For i = 0 To degerler.Length - 1
                komut.Parameters.AddWithValue("@p" & i, degerler(i))
            Next
            baglanti.Open()
            ' Load copies every row into the DataTable before the connection closes, so the
            ' returned table stays usable afterwards.
            tablo.Load(komut.ExecuteReader())
        End Using
        Return tablo
    End Function

End Module
