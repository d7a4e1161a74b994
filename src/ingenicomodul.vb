Imports System.IO
Imports WebSocket4Net

''' <summary>
''' Link to the cash register's control program (iccontrol.exe in the program folder) over a
''' WebSocket on this machine. The address is [ICC] Adres in PosParametre.ini, by default
''' ws://127.0.0.1:9190/. Commands go out as the callers write them ("Nakit|12,50|"). Every line
''' the register program sends back is "EVENT|arg|arg" and raises the icc_EVENT of that name, on
''' the UI thread when the link was started from it. With no register program the program still
''' runs: failures are logged to OkcLog and reported through icc_Error.
''' </summary>
Module ingenicomodul
    Public Event icc_Message(ByVal msg As String)
    Public Event icc_AlertMessage(ByVal msg As String)
    Public Event icc_FisBilgileri(ByVal type As String, ByVal value As String)
    Public Event icc_OdemeListesiClear()
    Public Event icc_OdemeListesi(ByVal odemeliste As String)
    Public Event icc_BankaList(ByVal value As String)
    Public Event icc_BankaListClear()
    Public Event icc_Cihazlist(ByVal list As String)
    Public Event icc_DepartmanList(ByVal list As String)
    Public Event icc_DepartmanListClear()
    Public Event icc_Error(ByVal Err As String)
    Public Event icc_Esleme(ByVal Esleme As Boolean)

    Const iccvarsayilanadres As String = "ws://127.0.0.1:9190/"
    Dim ws As WebSocket
    Dim iccprocess As Process
    ' Commands sent while the link is down wait here and go out, in order, once it is open.
    Dim bekleyen As New List(Of String)
    Dim kilit As New Object
    ' Connection attempts left before pending commands are given up (the program needs a moment
    ' to start listening after iccserverStart).
    Dim denemekalan As Integer = 0
    Dim denemetimer As Threading.Timer
    Dim uictx As Threading.SynchronizationContext
    ' The port the register program was started for, and the address the link was opened to.
    Dim iccport As Integer = 0
    Dim wsadres As String = ""

    ''' <summary>True when the register program takes a connection on adres within ms milliseconds.</summary>
    Public Function iccdinliyor(adres As Uri, ms As Integer) As Boolean
        Using tcp As New Net.Sockets.TcpClient
            Try
                Return tcp.ConnectAsync(adres.Host, adres.Port).Wait(ms)
            Catch
                Return False
            End Try
        End Using
    End Function

    Public Function iccadres() As String
        Dim adres As String = ""
        Try
            adres = ReadINI("ICC", "Adres", Application.StartupPath & "\PosParametre.ini")
        Catch
        End Try
        If adres = "" Then adres = iccvarsayilanadres
        Return adres
    End Function

    ''' <summary>Starts the register program where it is not running yet and connects.</summary>
    Public Sub iccserverStart()
        Try
            uiyakala()
            programbaslat()
            baglan(10)
        Catch ex As Exception
            OkcLog("iccserverStart: " & ex.Message)
        End Try
    End Sub

    ''' <summary>"Server Connect": connects and asks the register program for its devices.</summary>
    Public Sub start()
        Try
            uiyakala()
            programbaslat()
            Send("CihazList|")
        Catch ex As Exception
            OkcLog("start: " & ex.Message)
        End Try
    End Sub

    Public Sub cihaz_Esleme(ByVal cihaz As String)
        Send("Esleme|" & cihaz & "|")
    End Sub

    Public Sub Send(ByVal komut As String)
        Try
            uiyakala()
            SyncLock kilit
                If ws IsNot Nothing AndAlso ws.State = WebSocketState.Open Then
                    OkcLog("ICC> " & komut)
                    ws.Send(komut)
                    Exit Sub
                End If
                bekleyen.Add(komut)
            End SyncLock
            baglan(3)
        Catch ex As Exception
            OkcLog("ICC Send: " & ex.Message)
        End Try
    End Sub

    ''' <summary>Events are raised on the thread of the first window that used the link.</summary>
    Private Sub uiyakala()
        If uictx Is Nothing AndAlso TypeOf Threading.SynchronizationContext.Current Is WindowsFormsSynchronizationContext Then
            uictx = Threading.SynchronizationContext.Current
        End If
    End Sub

    ''' <summary>
    ''' Runs iccontrol.exe from the program folder (with mono when not on Windows) unless the
    ''' address is not on this machine, something already answers on its port, or the copy started
    ''' earlier for the same port is still running (one started for another port is ended). The
    ''' program's id and the port go along, so it listens where the program looks and ends when
    ''' the program ends.
    ''' </summary>
    Private Sub programbaslat()
        Try
            Dim adres As New Uri(iccadres())
            If Not adres.IsLoopback Then Exit Sub
            If iccprocess IsNot Nothing AndAlso Not iccprocess.HasExited Then
                If iccport = adres.Port Then Exit Sub
                Try
                    iccprocess.Kill()
                    iccprocess.WaitForExit(2000)
                Catch
                End Try
            End If
            If iccdinliyor(adres, 500) Then Exit Sub
            Dim exe As String = Path.Combine(Application.StartupPath, "iccontrol.exe")
            If Not File.Exists(exe) Then
                OkcLog("iccontrol.exe bulunamadı: " & exe)
                Exit Sub
            End If
            Dim psi As New ProcessStartInfo
            If Type.GetType("Mono.Runtime") IsNot Nothing Then
                psi.FileName = "mono"
                psi.Arguments = """" & exe & """ " & Process.GetCurrentProcess.Id & " " & adres.Port
            Else
                psi.FileName = exe
                psi.Arguments = Process.GetCurrentProcess.Id & " " & adres.Port
            End If
            psi.UseShellExecute = False
            psi.CreateNoWindow = True
            psi.WorkingDirectory = Application.StartupPath
            ' Its console echoes the link line by line (OkcLog has that already); only its own
            ' notices ("iccontrol: ...", such as a port it cannot listen on) are kept.
            psi.RedirectStandardOutput = True
            iccprocess = Process.Start(psi)
            AddHandler iccprocess.OutputDataReceived, Sub(s, e)
                                                          If e.Data IsNot Nothing AndAlso e.Data.StartsWith("iccontrol:") Then OkcLog(e.Data)
                                                      End Sub
            iccprocess.BeginOutputReadLine()
            iccport = adres.Port
            OkcLog("iccontrol başlatıldı: " & exe)
        Catch ex As Exception
            OkcLog("iccontrol başlatılamadı: " & ex.Message)
        End Try
    End Sub

    ''' <summary>Opens the link unless it is open or opening; deneme = attempts allowed.</summary>
    Private Sub baglan(ByVal deneme As Integer)
        Try
            SyncLock kilit
                If deneme > denemekalan Then denemekalan = deneme
                If ws IsNot Nothing AndAlso (ws.State = WebSocketState.Open Or ws.State = WebSocketState.Connecting) Then
                    If wsadres = iccadres() Then Exit Sub
                    ' The address was changed: the link to the old one is dropped (its events are
                    ' no longer this socket's, so they are ignored).
                    Dim eski As WebSocket = ws
                    ws = Nothing
                    Try
                        eski.Close()
                    Catch
                    End Try
                End If
                wsadres = iccadres()
                ws = New WebSocket(wsadres)
                AddHandler ws.Opened, AddressOf ws_Opened
                AddHandler ws.MessageReceived, AddressOf ws_MessageReceived
                AddHandler ws.Error, AddressOf ws_Error
                AddHandler ws.Closed, AddressOf ws_Closed
                ws.Open()
            End SyncLock
        Catch ex As Exception
            ' A bad address: nothing can be sent.
            OkcLog("ICC baglan: " & ex.Message)
            SyncLock kilit
                ws = Nothing
                denemekalan = 0
                bekleyen.Clear()
            End SyncLock
            olay("Error|Yazarkasa programına bağlanılamadı (" & iccadres() & "): " & ex.Message)
        End Try
    End Sub

    Private Sub ws_Opened(ByVal sender As Object, ByVal e As EventArgs)
        Try
            SyncLock kilit
                If sender IsNot ws Then Exit Sub
                denemekalan = 0
                OkcLog("ICC bağlandı: " & iccadres())
                For Each komut As String In bekleyen
                    OkcLog("ICC> " & komut)
                    ws.Send(komut)
                Next
                bekleyen.Clear()
            End SyncLock
        Catch ex As Exception
            OkcLog("ICC Opened: " & ex.Message)
        End Try
    End Sub

    Private Sub ws_Error(ByVal sender As Object, ByVal e As EventArgs)
        Dim metin As String = ""
        Try
            metin = CObj(e).Exception.Message
        Catch
        End Try
        baglantibitti(sender, metin)
    End Sub

    Private Sub ws_Closed(ByVal sender As Object, ByVal e As EventArgs)
        baglantibitti(sender, "")
    End Sub

    ''' <summary>
    ''' A failed or closed link: tries again in a second while attempts are left, otherwise drops
    ''' the waiting commands and reports it. Only the first report of each socket counts.
    ''' </summary>
    Private Sub baglantibitti(ByVal sender As Object, ByVal metin As String)
        Dim hata As String = ""
        Dim uyari As Boolean = False
        Try
            SyncLock kilit
                If sender Is Nothing OrElse sender IsNot ws Then Exit Sub
                ws = Nothing
                RemoveHandler CType(sender, WebSocket).Opened, AddressOf ws_Opened
                RemoveHandler CType(sender, WebSocket).MessageReceived, AddressOf ws_MessageReceived
                RemoveHandler CType(sender, WebSocket).Error, AddressOf ws_Error
                RemoveHandler CType(sender, WebSocket).Closed, AddressOf ws_Closed
                OkcLog("ICC bağlantı yok: " & metin)
                If denemekalan > 0 Then
                    denemekalan -= 1
                    denemetimer = New Threading.Timer(Sub(o) baglan(0), Nothing, 1000, Threading.Timeout.Infinite)
                    Exit Sub
                End If
                hata = "Yazarkasa programına bağlanılamadı (" & iccadres() & ")"
                If metin <> "" Then hata = hata & ": " & metin
                uyari = bekleyen.Count > 0
                bekleyen.Clear()
            End SyncLock
            Try
                CType(sender, WebSocket).Dispose()
            Catch
            End Try
        Catch ex As Exception
            OkcLog("ICC: " & ex.Message)
        End Try
        If hata <> "" Then
            olay("Error|" & hata)
            If uyari Then olay("AlertMessage|" & hata)
        End If
    End Sub

    Private Sub ws_MessageReceived(ByVal sender As Object, ByVal e As MessageReceivedEventArgs)
        If sender IsNot ws Then Exit Sub
        OkcLog("ICC< " & e.Message)
        olay(e.Message)
    End Sub

    Private Sub olay(ByVal satir As String)
        Try
            If uictx IsNot Nothing Then
                uictx.Post(AddressOf olayisle, satir)
            Else
                olayisle(satir)
            End If
        Catch ex As Exception
            OkcLog("ICC olay: " & ex.Message)
        End Try
    End Sub

    ''' <summary>"EVENT|rest": rest is the whole argument; FisBilgileri's is "type|value".</summary>
    Private Sub olayisle(ByVal durum As Object)
        Dim satir As String = CStr(durum)
        Try
            Dim ad As String = satir
            Dim arg As String = ""
            If satir.IndexOf("|") > -1 Then
                ad = satir.Substring(0, satir.IndexOf("|"))
                arg = satir.Substring(satir.IndexOf("|") + 1)
            End If
            Select Case ad
                Case "Message"
                    RaiseEvent icc_Message(arg)
                Case "AlertMessage"
                    RaiseEvent icc_AlertMessage(arg)
                Case "Error"
                    RaiseEvent icc_Error(arg)
                Case "FisBilgileri"
                    If arg.IndexOf("|") > -1 Then
                        RaiseEvent icc_FisBilgileri(arg.Substring(0, arg.IndexOf("|")), arg.Substring(arg.IndexOf("|") + 1))
                    Else
                        RaiseEvent icc_FisBilgileri(arg, "")
                    End If
                Case "OdemeListesiClear"
                    RaiseEvent icc_OdemeListesiClear()
                Case "OdemeListesi"
                    RaiseEvent icc_OdemeListesi(arg)
                Case "BankaListClear"
                    RaiseEvent icc_BankaListClear()
                Case "BankaList"
                    RaiseEvent icc_BankaList(arg)
                Case "Cihazlist"
                    RaiseEvent icc_Cihazlist(arg)
                Case "DepartmanListClear"
                    RaiseEvent icc_DepartmanListClear()
                Case "DepartmanList"
                    RaiseEvent icc_DepartmanList(arg)
                Case "Esleme"
                    RaiseEvent icc_Esleme(arg = "True" Or arg = "1")
                Case Else
                    OkcLog("ICC bilinmeyen: " & satir)
            End Select
        Catch ex As Exception
            OkcLog("ICC " & satir & ": " & ex.Message)
        End Try
    End Sub
End Module
