' iccontrol: a stand-in for the control program of the Ingenico cash register (ÖKC). The program
' (src/ingenicomodul.vb) starts it from its own folder and talks to it over a WebSocket on
' 127.0.0.1 (port given by the program, else from iccontrol.ini, default 9190). It acts as one
' register: it answers a scan, pairs, reports its banks and VAT departments, takes a sale and its
' payments and closes the receipt. Its register, banks, departments and counters are kept in
' iccontrol.ini beside the exe (a plain default is written on first start).
'
' Wire protocol, one text message per line:
'   program -> register: the commands as the program writes them, fields joined by "|"
'     ("CihazList|", "Esleme|<device>|", "satis|SatisEkle|...", "Nakit|12,50|", ...)
'   register -> program: "EVENT|arg|arg", EVENT being the name of the module's event without
'     "icc_" (Message, AlertMessage, Error, Cihazlist, Esleme, BankaListClear, BankaList,
'     DepartmanListClear, DepartmanList, OdemeListesiClear, OdemeListesi, FisBilgileri).
'
' Optional arguments: the id of the process that started it (it ends itself when that one ends)
' and the port to listen on (the program passes the port of its [ICC] Adres; it wins over Port).
Imports System.IO
Imports WebSocketSharp
Imports WebSocketSharp.Server

Module Program
    Public klasor As String = AppDomain.CurrentDomain.BaseDirectory

    Sub Main(ByVal args() As String)
        Dim port As Integer = 9190
        Try
            Ayarlar.Oku(Path.Combine(klasor, "iccontrol.ini"))
            Dim p As String = Ayarlar.Deger("Cihaz", "Port")
            If p <> "" Then port = CInt(p)
            If args.Length > 1 AndAlso IsNumeric(args(1)) Then port = CInt(args(1))
            Dim sunucu As New WebSocketServer(System.Net.IPAddress.Loopback, port)
            ' A program that ends without closing its link is reported by the library as Fatal.
            sunucu.Log.Level = LogLevel.Fatal
            sunucu.Log.Output = Sub(d, f) Logla("iccontrol: " & Split(d.Message, vbLf)(0).Trim)
            sunucu.AddWebSocketService(Of Baglanti)("/")
            sunucu.Start()
            Logla("iccontrol: ws://127.0.0.1:" & port & "/")
        Catch ex As Exception
            Logla("iccontrol: " & ex.Message)
            Environment.Exit(1)
        End Try
        If args.Length > 0 AndAlso IsNumeric(args(0)) Then
            Dim izle As New Threading.Thread(AddressOf SahibiIzle)
            izle.IsBackground = True
            izle.Start(CInt(args(0)))
        End If
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Writes to the console; a closed console must not stop the register.</summary>
    Public Sub Logla(ByVal metin As String)
        Try
            Console.WriteLine(metin)
        Catch
        End Try
    End Sub

    ''' <summary>Ends this process once the program that started it is gone.</summary>
    Sub SahibiIzle(ByVal pid As Object)
        Do
            Threading.Thread.Sleep(2000)
            Try
                Dim p As Process = Process.GetProcessById(CInt(pid))
                If p.HasExited Then Environment.Exit(0)
            Catch
                Environment.Exit(0)
            End Try
        Loop
    End Sub
End Module

''' <summary>One connection of the program. Every message is a command for the register.</summary>
Public Class Baglanti
    Inherits WebSocketBehavior

    Protected Overrides Sub OnMessage(ByVal e As MessageEventArgs)
        If Not e.IsText Then Exit Sub
        Logla("> " & e.Data)
        For Each satir As String In Yazarkasa.Isle(e.Data)
            Logla("< " & satir)
            Send(satir)
        Next
    End Sub
End Class

''' <summary>
''' The settings file, through the INI stand-in (stubs/Kernel32), so comments and order stay.
''' </summary>
Module Ayarlar
    Dim dosya As String

    Public Sub Oku(ByVal yol As String)
        dosya = yol
        If Not File.Exists(dosya) Then
            File.WriteAllText(dosya, Varsayilan(), New Text.UTF8Encoding(False))
        End If
    End Sub

    Function Varsayilan() As String
        Return "; iccontrol.ini: settings of the cash register stand-in (iccontrol.exe)." & vbNewLine &
            "; Port is used when started by hand; the program passes the port of its [ICC] Adres." & vbNewLine &
            "[Cihaz]" & vbNewLine &
            "Port=9190" & vbNewLine &
            "Kimlik=ICC1" & vbNewLine &
            "Model=Ingenico OKC" & vbNewLine &
            "SeriNo=JI20000001" & vbNewLine &
            "; the device the program paired with (set by pairing)" & vbNewLine &
            "Eslenen=" & vbNewLine &
            "; name#BKM id" & vbNewLine &
            "[Bankalar]" & vbNewLine &
            "Banka1=ZIRAAT BANKASI#10" & vbNewLine &
            "Banka2=HALKBANK#12" & vbNewLine &
            "Banka3=VAKIFBANK#15" & vbNewLine &
            "Banka4=AKBANK#46" & vbNewLine &
            "Banka5=GARANTI BBVA#62" & vbNewLine &
            "Banka6=IS BANKASI#64" & vbNewLine &
            "Banka7=YAPI KREDI#67" & vbNewLine &
            "; name#VAT rate" & vbNewLine &
            "[Departmanlar]" & vbNewLine &
            "Departman1=KDV %0#0" & vbNewLine &
            "Departman2=KDV %1#1" & vbNewLine &
            "Departman3=KDV %8#8" & vbNewLine &
            "Departman4=KDV %10#10" & vbNewLine &
            "Departman5=KDV %18#18" & vbNewLine &
            "Departman6=KDV %20#20" & vbNewLine &
            "; last receipt number, Z number, EJ number" & vbNewLine &
            "[Sayac]" & vbNewLine &
            "FisNo=0" & vbNewLine &
            "ZNo=1" & vbNewLine &
            "EJNo=1" & vbNewLine
    End Function

    ''' <summary>The value of a key, "" when the section or the key is missing.</summary>
    Public Function Deger(ByVal bolum As String, ByVal anahtar As String) As String
        Dim sb As New Text.StringBuilder(1024)
        GetPrivateProfileString(bolum, anahtar, "", sb, 1024, dosya)
        Return sb.ToString
    End Function

    ''' <summary>Numbered keys of a section in order (Banka1, Banka2, ...) up to the first gap.</summary>
    Public Function Liste(ByVal bolum As String, ByVal anahtar As String) As List(Of String)
        Dim l As New List(Of String)
        Dim i As Integer = 1
        Do
            Dim d As String = Deger(bolum, anahtar & i)
            If d = "" Then Exit Do
            l.Add(d)
            i += 1
        Loop
        Return l
    End Function

    Public Sub Yaz(ByVal bolum As String, ByVal anahtar As String, ByVal deger As String)
        If WritePrivateProfileString(bolum, anahtar, deger, dosya) = 0 Then Logla("iccontrol.ini yazılamadı: " & dosya)
    End Sub
End Module
