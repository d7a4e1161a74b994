' The settings dialog (ayarform): the service password, saving and loading again, closing without
' saving, and a backup put back from an FTP server on this machine.
Public Class SettingsTests

    Private ReadOnly Property Ini As String
        Get
            ' Setting.ini in the test folder. The cancel test compares its text before and after,
            ' and the backup test edits it directly to prove the restore.
            Return Path.Combine(Ortam.Klasor, "Setting.ini")
        End Get
    End Property

    ''' <summary>Opens the dialog as the program does; its Load reads the program folder's files.</summary>
    Private Function Ac() As ayarform
        ' Show runs the form's Load, which reads the program folder's files. DoEvents then lets
        ' queued messages finish before any assertion reads a control.
        Dim f As New ayarform
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub DogruServisSifresiAyarlariAcar()
        ' ServisSifre=1453 is the password the dialog checks. kasa=007 is what ayar_kasa must show
        ' once the dialog is unlocked.
        Ortam.Hazirla("[Setting]" & vbLf & "kasa=007" & vbLf & "efatcari=C001" & vbLf & "fatturno=A" & vbLf & "ServisSifre=1453" & vbLf)
        Dim f = Ac()
        Try
            Assert.True(f.Panel1.Visible)
            f.servissifretex.Text = "1453"
            f.SimpleButton10.PerformClick()
            Assert.False(f.Panel1.Visible)
            Assert.Equal("007", f.ayar_kasa.EditValue)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub YanlisServisSifresiHataliDer()
        Ortam.Hazirla("[Setting]" & vbLf & "kasa=007" & vbLf & "efatcari=C001" & vbLf & "fatturno=A" & vbLf & "ServisSifre=1453" & vbLf)
        Dim f = Ac()
        Try
            ' This is called before the button is pressed, so the error text can afterwards be
            ' looked up in Ortam.Mesajlar.
            Ortam.MesajlariKapat(f)
            f.servissifretex.Text = "1234"
            f.SimpleButton10.PerformClick()
            Assert.True(f.Panel1.Visible)
            Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Servis Şifresi Hatalı"))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub KaydetYazarVeYenidenOkur()
        Ortam.Hazirla()
        Directory.CreateDirectory(Path.Combine(Ortam.Klasor, "Rap2"))
        File.WriteAllText(Path.Combine(Ortam.Klasor, "Rap2", "Bilgi.Rrp"), "")
        Dim f = Ac()
        f.ayar_kasa.EditValue = "003"
        f.efatcari.Text = "C002"
        f.Serverip.Text = "10.0.0.5"
        f.musekrancek.CheckState = CheckState.Checked
        f.gnctime.EditValue = "600"
        f.bilgifis.SelectedIndex = f.bilgifis.Properties.Items.IndexOf("Bilgi")
        ' SimpleButton1 saves. The Module1 globals are checked at once, and the files are checked
        ' through a second dialog.
        f.SimpleButton1.PerformClick()

        Assert.Equal("003", Module1.kasa)
        Assert.Equal("10.0.0.5", Module1.Data_Serverip)
        Assert.Equal("Bilgi", Module1.parambilgifisi)
        ' A layout chosen with no place set goes to the screen.
        Assert.Equal("1", Module1.parambilgifisiprnt)
        ' This is a new instance, so every value asserted below can only come from what the save
        ' wrote to disk.
        Dim g = Ac()
        Try
            Assert.Equal("003", g.ayar_kasa.EditValue)
            Assert.Equal("C002", g.efatcari.Text)
            Assert.Equal("10.0.0.5", g.Serverip.Text)
            Assert.Equal(CheckState.Checked, g.musekrancek.CheckState)
            Assert.Equal("600", CStr(g.gnctime.EditValue))
            Assert.Equal("Bilgi", g.bilgifis.Text)
        Finally
            g.Close()
        End Try
    End Sub

    <Fact>
    Public Sub FisLimitiAcilistaKorunur()
        Ortam.Hazirla()
        Dim posini As String = Path.Combine(Ortam.Klasor, "PosParametre.ini")
        ' The OKCINGENICO section holds the receipt limit and the second bank. Both must survive
        ' the dialog opening.
        File.WriteAllText(posini, "[OKCINGENICO]" & vbLf & "LIMIT=500" & vbLf & "BANK2=5" & vbLf)
        Dim f = Ac()
        Try
            Assert.Equal("500", f.fislimittutar.Text)
            ' The file itself is checked as well as the text box, so the dialog's Load must not
            ' rewrite LIMIT.
            Assert.Equal("500", Module1.ReadINI("OKCINGENICO", "LIMIT", posini))
            ' A bank list closed with nothing chosen (the register's banks not come yet) keeps its bank.
            Cagir(f, "posbanka2_DropDownClosed", f.posbanka2, EventArgs.Empty)
            ' Closing the list with no item selected must leave BANK2 at its earlier value.
            Assert.Equal("5", Module1.ReadINI("OKCINGENICO", "BANK2", posini))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub VazgecDosyalariOlduguGibiBirakir()
        Ortam.Hazirla()
        Dim once As String = File.ReadAllText(Ini)
        Dim f = Ac()
        f.ayar_kasa.EditValue = "003"
        f.SimpleButton4.PerformClick()
        Assert.Equal(once, File.ReadAllText(Ini))
    End Sub

    <Fact>
    Public Sub YedekSunucudanGeriYuklenir()
        Ortam.Hazirla("[Setting]" & vbLf & "kasa=007" & vbLf & "efatcari=C001" & vbLf & "fatturno=A" & vbLf)
        ' A Guid in "N" form gives each run its own server folder, so runs never share backups.
        Dim sunucu As String = Path.Combine(Path.GetTempPath(), "evmerix-yedek-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(sunucu)
        Dim port As Integer
        ' port is filled in by this call and used below for ServerPort.
        Dim ftpd = Ortam.FtpSunucu(sunucu, port)
        Dim f As ayarform = Nothing
        Try
            f = Ac()
            Ortam.MesajlariKapat(f)
            f.Serverip.Text = "127.0.0.1"
            f.ServerPort.Text = CStr(port)
            f.ServerUser.Text = "kasa"
            f.ServerPassword.Text = "sifre"
            f.ServerPort.Text = "x"
            f.SimpleButton2.PerformClick()
            Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Bağlantı Kurulamadı"))
            f.ServerPort.Text = CStr(port)

            f.SimpleButton3.PerformClick()
            ' Single also asserts that exactly one backup was uploaded into the server's Yedek
            ' folder.
            Dim kopya As String = Path.GetFileName(Directory.GetFiles(Path.Combine(sunucu, "Yedek")).Single())
            ' The name is Setting_, then the kasa value 007, then the upload time: two-digit
            ' groups with a four-digit year.
            Assert.Matches("^Setting_007_\d\d\.\d\d\.\d{4}_\d\d\.\d\d\.ini$", kopya)

            ' kasa is changed on disk to 009, so a restore can only be proven by 007 coming back.
            Module1.WriteINI("Setting", "kasa", "009", Ini)
            f.SimpleButton7.PerformClick()
            Assert.True(f.GroupControl3.Visible)
            Assert.Equal(kopya, f.ftpliste.Items(0).ToString())
            f.ftpliste.SelectedIndex = 0
            ' The selected backup is restored. The file, the control and Module1.kasa must all
            ' read 007 afterwards.
            f.SimpleButton8.PerformClick()

            Assert.Equal("007", Module1.ReadINI("Setting", "kasa", Ini))
            Assert.Equal("007", f.ayar_kasa.EditValue)
            Assert.Equal("007", Module1.kasa)
        Finally
            ' f is Nothing if Ac failed. The server is stopped before its folder is deleted,
            ' because it serves from that folder.
            If f IsNot Nothing Then f.Close()
            ftpd.Kill()
            ftpd.WaitForExit()
            Directory.Delete(sunucu, True)
        End Try
    End Sub
End Class
