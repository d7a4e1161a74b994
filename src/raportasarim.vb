''' <summary>
''' "Yazdırma Tasarımı": picks a report layout through raporformlari (all its tabs), opens it in the
''' report designer and saves it back where it came from, so that the next print uses it.
''' </summary>
Public Class raportasarim
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub raportasarim_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' An empty type leaves every tab of raporformlari visible.
        Raporacfiletip = ""
        raporformlari.ShowDialog()
        raporformlari.Dispose()
        If rapordosyaadi = "" Then
            Me.Close()
            Return
        End If
        Dim report As New RstRapor()
        report.LoadLayout(Application.StartupPath & "\Rap" & Raporfiletip & "\" & rapordosyaadi & ".Rrp")
        Text = "Yazdırma Tasarımı - " & rapordosyaadi
    End Sub
End Class
