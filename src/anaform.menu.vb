' Ribbon button handlers for the main form open info, registration, theme and settings dialogs,
' and the caption is refreshed after the settings dialog closes. Closing the form is cancelled
' while satiskapatma is 0: a notice is shown and GNC_Start2 runs. Server_Guncelleme switches the
' update timer and BarButtonItem7 through BeginInvoke, so it can be called off the UI thread.
Imports System.Data.SQLite
Imports DevExpress.XtraEditors
Partial Public Class anaform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private Sub BarButtonItem10_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick
        lsn.Hakkinda()
    End Sub
    Private Sub BarButtonItem8_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        lsn.ProgramKayit()
    End Sub
    Private Sub BarButtonItem25_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem25.ItemClick
        temalar.ShowDialog()
        temalar.Dispose()
    End Sub
    Private Sub BarButtonItem12_ItemClick_1(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem12.ItemClick
        ayarform.ShowDialog()
        ayarform.Dispose()
        ' Reloads after the modal dialog returns, so changed settings reach the header.
        ayaryukle()
    End Sub

    Sub ayaryukle()
        ayaroku()
        ' CInt rounds to even, so a kasa of 2.5 shows as "KASA 2".
        BarHeaderItem1.Caption = "KASA " & CInt(kasa)
    End Sub
    Private Sub anaform_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    Private Sub anaform_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If satiskapatma = 0 Then
            ' Setting Cancel keeps the form open.
            e.Cancel = True
            XtraMessageBox.AllowHtmlText = True
            XtraMessageBox.Show("<size=14>Satışlar Gönderilecek. Daha Sonra Program Kapatılacaktır Lütfen Bekleyiniz.!!! </size>", "<size=10>Dikkat</size>", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            GNC_Start2()
        End If
    End Sub


    Sub Server_GuncellemeOk()
        GncOkForm.ShowDialog()
        GncOkForm.Dispose()
    End Sub
    Sub Server_Guncelleme(Flag As Boolean)
        If Flag = False Then
            ' Each change is queued to the UI thread separately and runs in this order.
            Me.BeginInvoke(New MethodInvoker(Sub() timersay = 0))
            Me.BeginInvoke(New MethodInvoker(Sub() Me.BarEditItem3.EditValue = 0))
            Me.BeginInvoke(New MethodInvoker(Sub() Me.BarButtonItem7.Enabled = True))
            Me.BeginInvoke(New MethodInvoker(Sub() GncTimer.Enabled = True))
        ElseIf Flag = True Then
            ' Flag True stops the timer and disables the button.
            Me.BeginInvoke(New MethodInvoker(Sub() GncTimer.Enabled = False))
            Me.BeginInvoke(New MethodInvoker(Sub() Me.BarButtonItem7.Enabled = False))
        End If
    End Sub

End Class
