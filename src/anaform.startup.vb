' Main ribbon form startup and the periodic update countdown. On load it shows satisform as an MDI
' child, starts the ingenicomodul server, subscribes to DataModule1 events, loads settings and
' runs GNC_Start(True) at once with GncTimer disabled. While GncTimer runs, each tick adds one to
' timersay, shows the time left until ServerGncTime, and calls GNC_Start(False) when the two
' match.
Imports RstSystem
Partial Public Class anaform
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Public Sub Server_Progress(Value As Long)
        BarEditItem3.EditValue = Value
    End Sub

    Private Sub GncTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GncTimer.Tick
        ' An empty or "0" interval falls back to 300, so the countdown always has a positive
        ' target.
        If ServerGncTime = "" Or ServerGncTime = "0" Then
            ServerGncTime = "300"
        End If
        timersay += 1
        ' Example: ServerGncTime "300" and timersay 1 gives 299 seconds, shown as "04:59".
        Dim ts = TimeSpan.FromSeconds(ServerGncTime - timersay)
        gnctimernotex.Caption = Format(ts.Minutes, "00") & ":" & Format(ts.Seconds, "00")
        If timersay = ServerGncTime Then
            ' Resetting before the call restarts the count from zero for the next cycle.
            timersay = 0
            Call DataModule1.GNC_Start(False)
        End If
    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick
        ' A manual update stops the timer and clears the counter, as in the load sequence.
        GncTimer.Enabled = False
        timersay = 0
        Call DataModule1.GNC_Start(True)
    End Sub

    Private Sub anaform_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        satisform.Text = ""
        satisform.MdiParent = Me
        satisform.Show()
        Control.CheckForIllegalCrossThreadCalls = False
        DevExpress.Data.CurrencyDataController.DisableThreadingProblemsDetection = True

        ingenicomodul.iccserverStart()

        AddHandler DataModule1.Server_GuncellemeOk, AddressOf Server_GuncellemeOk
        AddHandler DataModule1.Server_Guncelleme, AddressOf Server_Guncelleme
        AddHandler DataModule1.Server_Progress, AddressOf Server_Progress
        Me.Text = "RPOS(ETA) " & programversiyonu & " " & lsn.ProgramBilgileri(Lisans.PrgBilgi.Progname)
        Call ayaryukle()
        ' BeginInvoke defers the status bar text until the current message has been handled.
        Me.BeginInvoke(New MethodInvoker(Sub() altbaryaz()))
        GncTimer.Enabled = False
        timersay = 0
        Call DataModule1.GNC_Start(True)
    End Sub

    Sub altbaryaz()
        BarStaticItem5.Caption = girisuser
        BarStaticItem6.Caption = "Son Güncelleme Zamanı=" & Module1.ReadINI("Setting", "GNCTime", Application.StartupPath & "\Setting.ini")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Application.DoEvents()
        Try
            ' Errors from BeginInvoke are swallowed, so a failed refresh is silently skipped.
            Me.BeginInvoke(New MethodInvoker(Sub() altbaryaz()))
        Catch
        End Try
        Application.DoEvents()
    End Sub

    Private Sub BarButtonItem14_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem14.ItemClick
        malzemebarkodform.Show()
    End Sub

    Private Sub RibbonControl1_Click(sender As Object, e As EventArgs) Handles RibbonControl1.Click

    End Sub
    Private Sub BarButtonItem15_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem15.ItemClick
        raportasarim.Show()
    End Sub
End Class
