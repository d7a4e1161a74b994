' Module1's settings and encryption, and the program's start (issues 3 and 4).
Public Class CoreTests
    <Fact>
    Public Sub ProgramAnaPencereIcindeSatisEkraniylaAcilir()
        Ortam.Hazirla()
        Dim ana = My.MyProject.Forms.anaform
        ana.Show()
        Assert.Contains(My.MyProject.Forms.satisform, ana.MdiChildren)
        Assert.Equal("KASA 7", ana.BarHeaderItem1.Caption)
        Assert.StartsWith("RPOS(ETA) ", ana.Text)
        ana.Hide()
    End Sub

    <Fact>
    Public Sub IniYazilanOkunurEksikAnahtarBosDegistirilenYeniDegerVerir()
        Dim dosya = Path.Combine(Ortam.Klasor, "Deneme.ini")
        File.WriteAllText(dosya, "; not" & vbCrLf & "[Setting]" & vbCrLf & "kasa=3" & vbCrLf & "[Diger]" & vbCrLf & "a=1" & vbCrLf)
        Module1.WriteINI("setting", "KASA", "12", Application.StartupPath & "\Deneme.ini")
        Module1.WriteINI("Yeni", "Adres", "Şişli Çarşı", Application.StartupPath & "\Deneme.ini")
        Assert.Equal("12", Module1.ReadINI("Setting", "kasa", Application.StartupPath & "\Deneme.ini"))
        Assert.Equal("Şişli Çarşı", Module1.ReadINI("Yeni", "Adres", Application.StartupPath & "\Deneme.ini"))
        Assert.Equal("1", Module1.ReadINI("Diger", "a", Application.StartupPath & "\Deneme.ini"))
        Assert.Equal("", Module1.ReadINI("Setting", "yok", Application.StartupPath & "\Deneme.ini"))
        Assert.Equal("", Module1.ReadINI("Setting", "kasa", Application.StartupPath & "\Yok.ini"))
        Assert.StartsWith("; not", File.ReadAllText(dosya))
    End Sub

    <Fact>
    Public Sub AyarokuSettingVeFiyatDosyasiniOkur()
        Ortam.Hazirla("[Setting]" & vbCrLf & "kasa=7" & vbCrLf & "mgzno=1" & vbCrLf & "efatcari=C001" & vbCrLf & "fatturno=A" & vbCrLf & "Serverip=127.0.0.1" & vbCrLf & "[FATURASATIRADET]" & vbCrLf & "Adet=12" & vbCrLf)
        Assert.Equal("7", Module1.kasa)
        Assert.Equal("127.0.0.1", Module1.Data_Serverip)
        Assert.Equal("12", Module1.paramfatsatiradet)
        Assert.Equal("1", Module1.parakendefiyatno)
        Assert.Equal("2", Module1.toptanfiyatno)
    End Sub

    <Fact>
    Public Sub SifrelenenMetinAyniAnahtarlaCozulurYanlisAnahtarlaCozulmez()
        Dim sifreli = Module1.sifrele("Kasa şifresi 123")
        Assert.NotEqual("Kasa şifresi 123", sifreli)
        Assert.Equal("Kasa şifresi 123", Module1.sifrecoz(sifreli))
        Assert.Equal("", Module1.sifrecoz("bozuk metin"))
        Dim hex = Module1.cryptkey("lisans", "anahtar1")
        Assert.Equal("lisans", Module1.decrypkey(hex, "anahtar1"))
        Assert.Equal("err", Module1.decrypkey(hex, "anahtar2"))
    End Sub
End Class
