''' <summary>
''' The sales screen's printing and customer screen: the receipts list, the automatic information
''' slip after each sale and the start of the customer screen.
''' </summary>
Partial Public Class satisform
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton32_Click(sender As Object, e As EventArgs) Handles SimpleButton32.Click
        Dim fisler As New fislerform
        fisler.ShowDialog()
        fisler.Dispose()
    End Sub

    ''' <summary>
    ''' With "Müşteri Ekranı Kullanılsın" on (Setting.ini CliScreenFlag), starts the customer screen,
    ''' CliScreen.exe beside the program, which shows Clidata.rst and ends with this process.
    ''' </summary>
    Private Sub musteriekranibaslat(sender As Object, e As EventArgs) Handles Me.Load
        If ReadINI("Setting", "CliScreenFlag", Application.StartupPath & "\Setting.ini") <> "1" Then Return
        Try
            Process.Start(IO.Path.Combine(Application.StartupPath, "CliScreen.exe"), CStr(Process.GetCurrentProcess.Id))
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' With "Bilgi Fişi Otomatik Olarak Yazdırılsın" on, puts out receipt ref that kaydet has just
    ''' saved as an information slip: the layout named in the settings (Rap2's first when none), on
    ''' the screen when "Ekran" is chosen there, else on the printer.
    ''' </summary>
    Sub bilgifisiotoyazdir(ref As String)
        If parambilgifisioto <> "1" Then Return
        Dim report As New RstRapor()
        report.LoadLayout(RstRapor.rapordosyasi("2", parambilgifisi))
        report.fisyukle(dataset1, ref)
        report.cikti(If(parambilgifisiprnt = "1", "1", "2"))
    End Sub

End Class
