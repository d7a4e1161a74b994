' Copies a synced set of data files from the Temp folder under the application's start folder into
' its Data folder, then tells the user whether new label files arrived. On the timer's tick, every
' non-.bar file is first overwritten into Data, and then named database files are copied
' explicitly. Each .bar file is moved into Data only if Data lacks it, and .bar files in Data
' dated more than 365 days back are purged. The tick then stamps the sync time in Setting.ini and
' either closes the form or enlarges it to show a notice.
Imports System.IO

Public Class GncOkForm
    Private Sub GncOkForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Overwrites Data with every Temp file except .bar ones. A failed copy is swallowed per file,
    ''' so one locked file does not stop the rest.
    ''' </summary>
    Sub tumdosyaalrial()
        Try
            Dim Dir As New DirectoryInfo(Application.StartupPath + "\Temp")

            ' Get reference of all files in that directory
            Dim getFiles() As FileInfo = Dir.GetFiles("*.*")
            For Each filename In getFiles
                ' Label files are copied below, only when they are new.
                If LCase(filename.Extension) = ".bar" Then Continue For
                Try
                    File.Copy(Application.StartupPath + "\Temp\" + filename.Name, Application.StartupPath + "\Data\" + filename.Name, True)
                Catch

                End Try

            Next
        Catch

        End Try

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        tumdosyaalrial()
        ' Disabling the timer makes this sync sequence run only once per form.
        Timer1.Enabled = False
        Dim etl As Int32 = 0
        Try


            ' These copies share one Try, so a missing or locked file skips everything after it,
            ' including the .bar move and the INI stamp.
            File.Copy(Application.StartupPath + "\Temp\" + "URUN.dbs", Application.StartupPath + "\Data\URUN.dbs", True)
            File.Copy(Application.StartupPath + "\Temp\" + "cari.dbs", Application.StartupPath + "\Data\cari.dbs", True)
            File.Copy(Application.StartupPath + "\Temp\" + "ozkod.dbs", Application.StartupPath + "\Data\ozkod.dbs", True)
            If File.Exists(Application.StartupPath + "\Temp\cli.vid") Then
                File.Copy(Application.StartupPath + "\Temp\cli.vid", Application.StartupPath + "\Data\cli.vid", True)

            End If


            File.Copy(Application.StartupPath + "\Temp\" + "user.dbs", Application.StartupPath + "\Data\user.dbs", True)
            ' Fyt.rst goes to the application folder itself, not Data.
            File.Copy(Application.StartupPath + "\Temp\" + "Fyt.rst", Application.StartupPath + "\Fyt.rst", True)

            ' birde
            Dim Dir As New DirectoryInfo(Application.StartupPath + "\Temp")

            ' Get reference of all files in that directory
            Dim getFiles() As FileInfo = Dir.GetFiles("*.bar")

            For Each filename In getFiles

                ' Existing label files are left untouched; etl is set to 1 for any new one, even
                ' if its copy then fails.
                If Not File.Exists(Application.StartupPath + "\Data\" + filename.Name) Then
                    etl = 1
                    Try
                        File.Copy(Application.StartupPath + "\Temp\" + filename.Name, Application.StartupPath + "\Data\" + filename.Name, True)
                        File.Delete(Application.StartupPath + "\Temp\" + filename.Name)
                    Catch

                    End Try

                End If
            Next

            Dim SonGun As Date = DateAdd(DateInterval.Day, -365, Now())
            Dim di As New DirectoryInfo(Application.StartupPath + "\Data")

            ' Get reference of all files in that directory
            Dim diResults() As FileInfo = di.GetFiles("*.bar")

            For Each diResult As FileInfo In diResults

                Try
                    Dim myDats() As String = Split(diResult.Name, "_")
                    ' The second underscore-separated part of the name is converted to a Date;
                    ' names without one, or with a non-date part, throw and are skipped.
                    Dim mSon As Date = myDats(1)
                    If mSon < SonGun Then
                        File.Delete(diResult.FullName)
                    End If
                Catch

                End Try


            Next
            ' sona de

            WriteINI("Setting", "GNCTime", Now(), Application.StartupPath + "\" + "Setting.ini")

        Catch

        End Try

        ' When new labels arrived, the form stays open at height 212 with the label notice until
        ' SimpleButton6 closes it.
        If etl = 1 Then
            LabelControl1.Text = "Etiketi Yazdırılması Gereken Ürünler Olabilir."
            Me.Height = 212

        Else
            Me.Close()

        End If

    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Me.Close()
    End Sub

    Private Sub LabelControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelControl1.Click

    End Sub
End Class
