''' <summary>
''' "Yazdırma Tasarımı": picks a report layout through raporformlari (all its tabs), opens it in the
''' report designer and saves it back where it came from, so that the next print uses it.
''' </summary>
Public Class raportasarim
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents XrDesignPanel1 As New DevExpress.XtraReports.UserDesigner.XRDesignPanel With {.Dock = DockStyle.Fill}
    Friend WithEvents SimpleButton1 As New DevExpress.XtraEditors.SimpleButton With {.Text = "Kaydet", .Dock = DockStyle.Bottom, .Height = 36}
    Private dosya As String = ""

    Public Sub New()
        Text = "Yazdırma Tasarımı"
        ClientSize = New Size(1000, 650)
        Controls.Add(XrDesignPanel1)
        Controls.Add(SimpleButton1)
    End Sub

    Private Sub raportasarim_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An empty type leaves the tabs as they are; all are shown, to pick any kind of layout.
        Raporacfiletip = ""
        For Each sayfa As DevExpress.XtraTab.XtraTabPage In raporformlari.XtraTabControl1.TabPages
            sayfa.PageVisible = True
        Next
        raporformlari.ShowDialog()
        raporformlari.Dispose()
        If rapordosyaadi = "" Then
            Me.Close()
            Return
        End If
        dosya = Application.StartupPath & "\Rap" & Raporfiletip & "\" & rapordosyaadi & ".Rrp"
        Dim report As New RstRapor()
        report.LoadLayout(dosya)
        XrDesignPanel1.OpenReport(report)
        Text = "Yazdırma Tasarımı - " & rapordosyaadi
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        XrDesignPanel1.SaveReport(dosya)
        DevExpress.XtraEditors.XtraMessageBox.Show(rapordosyaadi & " Kaydedildi.", "Yazdırma Tasarımı", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
