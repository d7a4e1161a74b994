' Handles the return-slip button and the form's closing. The button reads a report name from
' Setting.ini, collects the REF of every row in dataset1's first table marked "iade", copies those
' references' detail rows from the second table into the report's bilgifisi_detay table, and then
' previews or prints according to a second ini key. On closing, unless the existing check exits
' early, the form kills helper processes and then its own process.
Imports System.IO.Ports
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Partial Public Class satisform
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SimpleButton26_Click(sender As Object, e As EventArgs) Handles SimpleButton26.Click
        Dim rpr As String = ""

        rpr = ReadINI("FATURARAPOR", "iadebilgifisi", Application.StartupPath & "\Setting.ini")
        XtraMessageBox.AllowHtmlText = True
        ' An empty setting stops here with an error box asking for the report file to be chosen in
        ' settings, so no report is built.
        If rpr = "" Then
            XtraMessageBox.Show("<size=14>Ayarlardan İade Ürünler Bilgi Fişi Rapor Dosyası Seçiniz.</size>", "<size=10>Onay</size>", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ayaroku()

            Dim report As New RstRapor()
            Dim tool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
            report.Rapordata1.FIS.Rows.Clear()
            report.Rapordata1.FISDETAY.Rows.Clear()
            ' The layout file comes from the Rap2 folder under the startup path, named by the ini
            ' value plus ".Rrp".
            report.LoadLayout(Application.StartupPath & "\Rap2\" & rpr & ".Rrp")
            Dim satirno As Integer = 0

            Dim i As Integer = 1

            Dim toplamfiyat As Double = 0.0
            Dim toplamadisyon As Double = 0.0
            Dim terar As Double = 0.0
            Dim terisk As Double = 0.0
            Dim terikrom As Double = 0.0
            Dim araKdvsiz As Double = "1,18"
            Dim araKDVli As Double = 0.0
            Dim aratoplam As Double = 0.0
            Dim kdvtoplam As Double = 0.0
            Dim toplam As Double = 0.0
            Dim kdvtoplamfd As Double = 0.0
            Dim aratoplamfd As Double = 0.0
            Dim aradbl2 As Double = 0.0
            Dim aradbl As Double = 0.0

            Dim list As New List(Of String)

            For Each row As DataRow In dataset1.Tables(0).Select("")
                ' A REF that is marked "iade" on two rows is added twice, so its detail lines are
                ' copied twice under two indexes.
                If row("ths").ToString = "iade" Then


                    list.Add(row("REF"))

                End If


            Next

            For u = 0 To list.Count - 1

                For Each row As DataRow In dataset1.Tables(1).Select("REF='" & list(u) & "'")

                    Dim dtr As DataRow = report.Rapordata1.bilgifisi_detay.NewRow()

                    ' REF holds the position in list, not the source REF: the first return gets 0
                    ' and the second gets 1.
                    dtr("REF") = u
                    dtr("stokkod") = row("stokkod").ToString
                    dtr("stokack") = row("stokack").ToString
                    dtr("birim") = row("birim").ToString
                    dtr("kdv") = row("kdv").ToString
                    dtr("fiyat") = row("fiyat").ToString
                    dtr("miktar") = row("miktar").ToString
                    dtr("nettutar") = row("nettutar").ToString


                    report.Rapordata1.bilgifisi_detay.Rows.Add(dtr)


                Next

            Next

            Dim ys As String = "1"

            ys = ReadINI("FATURARAPOR", "iadeurunprnt", Application.StartupPath & "\Setting.ini")

            ' Only "1" (preview) and "2" (print) do anything; any other value builds the report
            ' but shows nothing.
            If ys = "1" Then

                report.ShowPreview()

            End If


            If ys = "2" Then
                report.Print()

            End If
        End If

    End Sub
    Private Sub barkodtex_EditValueChanged(sender As Object, e As EventArgs) Handles barkodtex.EditValueChanged

    End Sub
    Private Sub satisform_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The main window's close reaches this child first: the main window refuses it and sends the
        ' sales before the program ends.
        If e.CloseReason = CloseReason.MdiFormClosing AndAlso satiskapatma = 0 Then Exit Sub

        ' Errors from killing a process, such as one that has already exited, are skipped so the
        ' remaining loops still run.
        On Error Resume Next

        Dim pro2 As Process

        For Each pro2 In Process.GetProcesses

            ' IndexOf matches any process whose name contains the text, and the match is
            ' case-sensitive.
            If pro2.ProcessName.IndexOf("CliScreen") > -1 Then pro2.Kill()

        Next


        For Each pro2 In Process.GetProcesses

            If pro2.ProcessName.IndexOf("iccontrol") > -1 Then pro2.Kill()

        Next


        Dim id As Integer = Process.GetCurrentProcess.Id
        ' The form's own process is killed last, after the helper processes are gone.
        For Each pro2 In Process.GetProcesses

            If pro2.Id = id Then pro2.Kill()

        Next


    End Sub

End Class
