' The main window's other buttons: theme, print design.
Public Class MainWindowTests
    <Fact>
    Public Sub TemaAcikPencerelereUygulanir()
        ' A form that is already open before the theme changes; the new skin must reach it too.
        Dim acik As New fislerform
        acik.Show()
        Dim tema As New temalar
        tema.temaliste.SelectedItem = "Black"
        Cagir(tema, "SimpleButton1_Click", tema, EventArgs.Empty)
        ' SimpleButton1 applies the skin selected in the list to open windows, so the open form
        ' takes the Black skin's background colour.
        Assert.Equal(DevExpress.Skins.SkinManager.Default.GetSkin("Black").BackColor.ToArgb(), acik.BackColor.ToArgb())
        ' The default look and feel is shared by the whole process, so it is put back to keep
        ' later tests from inheriting Black.
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
        acik.Close()
    End Sub

    <Fact>
    Public Sub TasarimdaKaydedilenDuzenBaskidaKullanilir()
        Ortam.Hazirla()
        Dim dosya = Path.Combine(Ortam.Klasor, "Rap2", "Deneme.Rrp")
        Directory.CreateDirectory(Path.GetDirectoryName(dosya))
        ' An existing layout with an old title and one header field bound to evrakno, so the save
        ' and the data binding can both be seen in print.
        File.WriteAllText(dosya, "<Report Title=""Eski"" DataMember=""bilgifisi_fis""><Header><Field Text=""Fiş: "" Field=""evrakno""/></Header></Report>")
        Dim t As New Timer With {.Interval = 200}
        ' raporformlari is shown modally while the designer starts. This tick picks tab 2 and the
        ' "Deneme" layout from inside that wait, then confirms with its button.
        AddHandler t.Tick, Sub()
                               Dim f = Application.OpenForms.OfType(Of raporformlari).FirstOrDefault()
                               If f Is Nothing OrElse Not f.Visible Then Return
                               f.XtraTabControl1.SelectedTabPageIndex = 2
                               f.l3.SelectedItem = "Deneme"
                               f.SimpleButton1.PerformClick()
                           End Sub
        t.Start()
        ' Other modal boxes are closed as they appear, but raporformlari is left open for the
        ' timer to answer.
        Ortam.MesajlariKapat(My.MyProject.Forms.raporformlari)
        Dim tasarim As New raportasarim
        tasarim.Show()
        t.Stop()
        tasarim.XrDesignPanel1.Report.Layout.Title = "Yeni Başlık"
        ' SimpleButton1 saves the changed layout back to dosya, which is the file loaded below.
        tasarim.SimpleButton1.PerformClick()
        tasarim.Close()

        Dim rapor As New RstRapor()
        ' One fis row with evrakno 42, so the header field prints "Fiş: 42".
        rapor.Rapordata1.bilgifisi_fis.Rows.Add(rapor.Rapordata1.bilgifisi_fis.NewRow())
        rapor.Rapordata1.bilgifisi_fis.Rows(0)("evrakno") = "42"
        rapor.LoadLayout(dosya)
        Directory.CreateDirectory(Path.Combine(Ortam.Klasor, "Print"))
        ' Print writes one page file into Print. The count before and after proves exactly one was
        ' added, and the newest file is that page.
        Dim once = Directory.GetFiles(Path.Combine(Ortam.Klasor, "Print")).Length
        rapor.Print()
        Dim sayfa = Directory.GetFiles(Path.Combine(Ortam.Klasor, "Print")).OrderBy(Function(f) File.GetLastWriteTime(f)).Last()
        Assert.Equal(once + 1, Directory.GetFiles(Path.Combine(Ortam.Klasor, "Print")).Length)
        Assert.Contains("Yeni Başlık", File.ReadAllText(sayfa))
        Assert.Contains("Fiş: 42", File.ReadAllText(sayfa))
    End Sub
End Class
