' The sync with the head office (DataModule1.GNC_Start, GncOkForm) against an FTP server on this
' machine: the archive fetched and unpacked, the flags and the receipt files sent; the flag present;
' a server that refuses the login.
Public Class SyncTests
    Implements IDisposable

    Private ReadOnly sunucu As Process
    Private ReadOnly sunucuKlasor As String = Path.Combine(Path.GetTempPath(), "evmerix-sync-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly port As Integer
    Private ReadOnly yil As String = CStr(Now.Year)
    ' The main windows other tests opened stay joined to the sync's events; they are set aside here.
    Private ReadOnly baglar As New Dictionary(Of Reflection.FieldInfo, Object)
    ''' <summary>
    ''' Server_Guncelleme values are kept in arrival order. They arrive from the sync's thread,
    ''' hence the lock.
    ''' </summary>
    Private ReadOnly durumlar As New List(Of Boolean)
    ''' <summary>
    ''' Each Server_Progress value is recorded; the main test expects 100 among them.
    ''' </summary>
    Private ReadOnly ilerleme As New List(Of Long)
    ''' <summary>
    ''' This is set only when Server_GuncellemeOk is raised.
    ''' </summary>
    Private yeniData As Boolean

    ''' <summary>Lays out the head office's server folder and serves it as the README's start does.</summary>
    Public Sub New()
        ' The head office layout: Flag for the flag files, Haraket\<year> for receipts, and the
        ' Data.dbsz archive copied from the stubs folder.
        Directory.CreateDirectory(Path.Combine(sunucuKlasor, "Flag"))
        Directory.CreateDirectory(Path.Combine(sunucuKlasor, "Haraket", yil))
        File.Copy(Path.Combine(Ortam.Klasor, "..", "..", "..", "stubs", "ftpserver", "Data.dbsz"), Path.Combine(sunucuKlasor, "Data.dbsz"))
        sunucu = Ortam.FtpSunucu(sunucuKlasor, port)
        For Each ad In {"Server_GuncellemeOkEvent", "Server_GuncellemeEvent", "Server_ProgressEvent"}
            ' A Shared VB event keeps its delegates in a private field named after the event plus
            ' "Event". Clearing that field leaves only the handlers added below.
            Dim alan = GetType(DataModule1).GetField(ad, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
            baglar(alan) = alan.GetValue(Nothing)
            alan.SetValue(Nothing, Nothing)
        Next
        ' xUnit builds a new instance for each test, so each test gets fresh lists and a fresh
        ' flag.
        AddHandler DataModule1.Server_GuncellemeOk, Sub() yeniData = True
        AddHandler DataModule1.Server_Guncelleme, Sub(f)
                                                      SyncLock durumlar
                                                          durumlar.Add(f)
                                                      End SyncLock
                                                  End Sub
        AddHandler DataModule1.Server_Progress, Sub(v)
                                                    SyncLock ilerleme
                                                        ilerleme.Add(v)
                                                    End SyncLock
                                                End Sub
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each b In baglar
            ' Restoring the saved delegates also drops this instance's handlers.
            b.Key.SetValue(Nothing, b.Value)
        Next
        ' The client disconnects before the server process is killed, and the folder is deleted
        ' last.
        DataModule1.FtpDisconnect()
        sunucu.Kill()
        sunucu.WaitForExit(5000)
        Directory.Delete(sunucuKlasor, True)
    End Sub

    ''' <summary>The till's settings pointed at the server, with the sample data in Data.</summary>
    Private Sub Hazirla(Optional parola As String = "sifre")
        ' kasa=7 here, while the flag and receipt names checked below use 007.
        Ortam.Hazirla("[Setting]" & vbLf & "kasa=7" & vbLf & "mgzno=1" & vbLf & "efatcari=C001" & vbLf & "fatturno=A" & vbLf &
                      "Serverip=127.0.0.1" & vbLf & "ServerPort=" & port & vbLf & "ServerUser=kasa" & vbLf & "ServerPassword=" & parola & vbLf)
        Directory.CreateDirectory(Path.Combine(Ortam.Klasor, "Haraket", yil))
        ' Removing the old log means the refused-login test reads only this run's entries.
        File.Delete(Path.Combine(Ortam.Klasor, "ClientLog.txt"))
    End Sub

    ''' <summary>A receipt file of the day gun back, where the sync looks for it (this year's folder).</summary>
    Private Function Fis(gun As Integer) As String
        ' With gun 0 the file is named after today's date, with gun 10 after ten days back, and so
        ' on, in dd.MM.yyyy form, followed by _007.
        Dim ad = "FIS_" & Format(Now.AddDays(-gun), "dd.MM.yyyy") & "_007"
        File.WriteAllText(Path.Combine(Ortam.Klasor, "Haraket", yil, ad), "<FIS gun=""" & gun & """/>")
        Return ad
    End Function

    ''' <summary>Waits, pumping messages, until the sync's thread has said it ended (bounded).</summary>
    Private Sub Bekle()
        Dim son = Now.AddSeconds(30)
        While Now < son
            SyncLock durumlar
                ' A run reports True when it starts and False when it ends. Waiting for two
                ' entries ending in False means the thread has finished. The wait is cut off after
                ' 30 seconds.
                If durumlar.Count >= 2 AndAlso Not durumlar.Last() Then Exit While
            End SyncLock
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        ' Server_GuncellemeOk follows Server_Guncelleme(False) on the same thread.
        For i = 1 To 25
            ' 25 rounds of 20 ms give about half a second of message pumping.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    Private Function Sunucuda(ParamArray yol() As String) As Boolean
        Return File.Exists(Path.Combine({sunucuKlasor}.Concat(yol).ToArray()))
    End Function

    <Fact>
    Public Sub GonderAlArsiviAlirBayraklariYazarFisleriGonderir()
        Hazirla()
        ' Data is emptied so the label file written next is its only .bar file.
        For Each f In Directory.GetFiles(Path.Combine(Ortam.Klasor, "Data"))
            File.Delete(f)
        Next
        File.WriteAllText(Path.Combine(Ortam.Klasor, "Data", "ETK_01.01.2020_1.bar"), "U001" & vbLf)
        Dim bugun = Fis(0), onGun = Fis(10), onBirGun = Fis(11)
        ' The copy that a failed run left behind.
        File.WriteAllText(Path.Combine(Ortam.Klasor, "Haraket", yil, bugun & ".tmp"), "<FIS/>")

        DataModule1.GNC_Start(True)
        Bekle()

        ' Exactly one start and one end are recorded, in that order.
        Assert.Equal({True, False}, durumlar)
        Assert.True(yeniData)
        Assert.Contains(100L, ilerleme)
        Assert.True(Sunucuda("Flag", "007.gnc"))
        Assert.True(Sunucuda("Flag", "007.trh"))
        ' Each table unpacked into Temp must match, byte for byte, the copy placed in Data.
        For Each d In {"URUN.dbs", "cari.dbs", "ozkod.dbs", "user.dbs"}
            Assert.Equal(File.ReadAllBytes(Path.Combine(Ortam.Klasor, "Temp", d)), File.ReadAllBytes(Path.Combine(Ortam.Klasor, "Data", d)))
        Next
        ' The server gets the real receipt, not the leftover .tmp copy.
        Assert.Equal("<FIS gun=""0""/>", File.ReadAllText(Path.Combine(sunucuKlasor, "Haraket", yil, bugun)))
        ' Ten days back is sent and eleven is not, which marks the edge of the window sent.
        Assert.True(Sunucuda("Haraket", yil, onGun))
        Assert.False(Sunucuda("Haraket", yil, onBirGun))

        ' What anaform.Server_GuncellemeOk shows next.
        Using f As New GncOkForm
            f.Show()
            Dim son = Now.AddSeconds(10)
            ' The wait runs until the form's timer stops itself, for at most 10 seconds.
            While f.Timer1.Enabled AndAlso Now < son
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
            Assert.Equal("Etiketi Yazdırılması Gereken Ürünler Olabilir.", f.LabelControl1.Text)
            Assert.True(f.Visible)
        End Using
        ' After the form runs, the label file is gone and GNCTime has been written to the
        ' Setting.ini under StartupPath.
        Assert.False(File.Exists(Path.Combine(Ortam.Klasor, "Data", "ETK_01.01.2020_1.bar")))
        Assert.NotEqual("", Module1.ReadINI("Setting", "GNCTime", Application.StartupPath & "\Setting.ini"))
    End Sub

    <Fact>
    Public Sub BayrakVarkenSayacArsivAlmazFisGondermez()
        Hazirla()
        ' The flag is already on the server before the run starts.
        File.WriteAllText(Path.Combine(sunucuKlasor, "Flag", "007.gnc"), "")
        Dim bugun = Fis(0)

        DataModule1.GNC_Start(False)
        Bekle()

        Assert.Equal({True, False}, durumlar)
        Assert.False(yeniData)
        ' An empty Temp shows that no archive was fetched, and the flag is left in place.
        Assert.Empty(Directory.GetFiles(Path.Combine(Ortam.Klasor, "Temp")))
        Assert.True(Sunucuda("Flag", "007.gnc"))
        Assert.False(Sunucuda("Haraket", yil, bugun))
    End Sub

    <Fact>
    Public Sub GirisReddedilinceGuncellemeBitmisSayilirLogaYazilir()
        Hazirla("yanlis")
        Fis(0)

        ' There is no Bekle here. The single False is already recorded when GNC_Start returns.
        DataModule1.GNC_Start(True)

        Assert.Equal({False}, durumlar)
        Assert.Contains("FtpConnection:", File.ReadAllText(Path.Combine(Ortam.Klasor, "ClientLog.txt")))
        Assert.Empty(Directory.GetFiles(Path.Combine(Ortam.Klasor, "Temp")))
        ' Nothing reaches the server's receipt folder after the refused login.
        Assert.Empty(Directory.GetFiles(Path.Combine(sunucuKlasor, "Haraket", yil)))
    End Sub

    <Fact>
    Public Sub GncOkFormEskiEtiketDosyasindaKendiKapanir()
        Hazirla()
        Using zip = Ionic.Zip.ZipFile.Read(Path.Combine(sunucuKlasor, "Data.dbsz"))
            ' Temp now holds the archive's tables as a finished fetch would leave them, while Data
            ' keeps what Hazirla put there.
            zip.ExtractAll(Path.Combine(Ortam.Klasor, "Temp"), Ionic.Zip.ExtractExistingFileAction.OverwriteSilently)
        End Using

        Using f As New GncOkForm
            f.Show()
            Dim son = Now.AddSeconds(10)
            ' The loop also stops if the form disposes itself, so Visible is never read on a
            ' disposed form.
            While Not f.IsDisposed AndAlso f.Visible AndAlso Now < son
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            End While
            Assert.False(f.Visible)
            Assert.NotEqual("Etiketi Yazdırılması Gereken Ürünler Olabilir.", f.LabelControl1.Text)
        End Using
        Assert.NotEqual("", Module1.ReadINI("Setting", "GNCTime", Application.StartupPath & "\Setting.ini"))
    End Sub
End Class
