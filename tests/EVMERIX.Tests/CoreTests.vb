' Module1's encryption, and the program's start.
Public Class CoreTests
    ''' <summary>
    ''' The main window opens the sales screen inside itself as an MDI child, and its header and
    ''' title are built from the settings that Hazirla writes.
    ''' </summary>
    <Fact>
    Public Sub ProgramAnaPencereIcindeSatisEkraniylaAcilir()
        Ortam.Hazirla()
        Dim ana = My.MyProject.Forms.anaform
        ana.Show()
        Assert.Contains(My.MyProject.Forms.satisform, ana.MdiChildren)
        ' "KASA 7" comes from the kasa=7 line in the default Setting.ini that Ortam.Hazirla
        ' writes.
        Assert.Equal("KASA 7", ana.BarHeaderItem1.Caption)
        Assert.StartsWith("RPOS(ETA) ", ana.Text)
        ana.Hide()
    End Sub

    <Fact>
    Public Sub SifrelenenMetinAyniAnahtarlaCozulurYanlisAnahtarlaCozulmez()
        Dim sifreli = Module1.sifrele("Kasa şifresi 123")
        Assert.NotEqual("Kasa şifresi 123", sifreli)
        Assert.Equal("Kasa şifresi 123", Module1.sifrecoz(sifreli))
        ' Text that does not decrypt comes back as an empty string rather than an exception.
        Assert.Equal("", Module1.sifrecoz("bozuk metin"))
        Dim hex = Module1.cryptkey("lisans", "anahtar1")
        Assert.Equal("lisans", Module1.decrypkey(hex, "anahtar1"))
        ' A wrong key gives the marker "err" instead of wrong plain text.
        Assert.Equal("err", Module1.decrypkey(hex, "anahtar2"))
    End Sub
End Class
