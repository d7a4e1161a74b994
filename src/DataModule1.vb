' Keeps the local Data folder in step with an FTP server for the number held in kasa, and sends
' the daily FIS_ files from the Haraket folder back to the server. GNC_Start or GNC_Start2 opens
' the single shared Ftp1 connection through FtpConnection and then hands the work to a background
' thread. guncellemeyap empties Temp, downloads and unpacks the Data.dbsz archive unless a flag
' file for kasa already exists on the server, copies Temp into Data through tumdosyaalrial and,
' when asked, uploads recent FIS_ files. guncellemeyap2 only uploads FIS_ files and then closes
' the application. filemax is shared between each transfer and the progress handlers, which turn
' byte counts into percentages. Apart from the connection failure reported by the start methods,
' all events are raised on the worker thread, so subscribers that touch forms run on that thread.
Imports System.IO

Module DataModule1

    ''' <summary>
    ''' Raised at the end of guncellemeyap only when this run downloaded and unpacked the archive
    ''' and then uploaded the flag, so Data may hold new files.
    ''' </summary>
    Public Event Server_GuncellemeOk()
    ''' <summary>
    ''' True when a worker run starts. False when the connection cannot be made and at the end of
    ''' guncellemeyap. guncellemeyap2 never raises False, since it closes the application instead.
    ''' </summary>
    Public Event Server_Guncelleme(Flag As Boolean)
    ''' <summary>
    ''' Carries a whole-number percentage worked out from filemax or from the zip progress data; 0
    ''' is sent when reading starts and on a zip error.
    ''' </summary>
    Public Event Server_Progress(Value As Long)

    ''' <summary>
    ''' One connection shared by every method here. FtpConnection closes and reopens it, so starting
    ''' a second run while a worker thread is still transferring would close the connection under
    ''' that thread.
    ''' </summary>
    Dim WithEvents Ftp1 As New EnterpriseDT.Net.Ftp.FTPConnection
    ''' <summary>
    ''' Assigned 1 only at the end of guncellemeyap2, just before the application is closed; nothing
    ''' in this module reads it.
    ''' </summary>
    Public satiskapatma As Integer = 0
    ''' <summary>
    ''' Byte total of the file being transferred, set before each download or upload and used by
    ''' Ftp1_BytesTransferred as the divisor; while it is 0, that handler drops its events.
    ''' </summary>
    Dim filemax As Long = 0

    ''' <summary>
    ''' Deleting the remote flag when simdi is True makes ftpfilebul miss it, so the worker
    ''' downloads the archive again; simdi also switches on the FIS_ uploads in guncellemeyap.
    ''' </summary>
    Sub GNC_Start(ByVal simdi As Boolean)
        ' On a failed or unconfigured connection the caller gets Server_Guncelleme(False) on its
        ' own thread, and no worker starts.
        If FtpConnection() = False Then

            RaiseEvent Server_Guncelleme(False)

        Else

            If simdi = True Then
                Try
                    ' The flag name is kasa as three digits, e.g. kasa 7 gives \Flag\007.gnc. A
                    ' missing file or any other failure is ignored, and the update goes ahead.
                    Ftp1.DeleteFile("\Flag\" & Format(CInt(kasa), "000") & ".gnc")
                Catch
                End Try
            End If

            ' The lambda carries simdi into the thread; as a background thread it does not keep
            ' the process alive once the forms have closed.
            Dim guncelle As New System.Threading.Thread(Sub() guncellemeyap(simdi))
            guncelle.IsBackground = True
            guncelle.Start()


        End If

    End Sub
    
    ''' <summary>
    ''' Same connection step as GNC_Start, but the worker only uploads FIS_ files and then closes
    ''' the application; the remote flag is left as it is.
    ''' </summary>
    Sub GNC_Start2()
        If FtpConnection() = False Then

            RaiseEvent Server_Guncelleme(False)

        Else

            Dim guncelle As New System.Threading.Thread(AddressOf guncellemeyap2)
            guncelle.IsBackground = True
            guncelle.Start()


        End If

    End Sub

    ''' <summary>
    ''' Answers whether \Flag\ plus dosyaadi exists on the server, using the Ftp1 connection that is
    ''' already open. Any error, such as a dropped connection, is logged and reads as False, which
    ''' guncellemeyap takes to mean the archive must be downloaded.
    ''' </summary>
    Function ftpfilebul(ByVal dosyaadi As String) As Boolean

        Try
            If Ftp1.Exists("\Flag\" & dosyaadi) = True Then
                Return True
            End If
        Catch
            ClientLog("ftpfilebul:  " & Err.Description)
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns True only when all four settings are non-empty and Ftp1 reports itself connected
    ''' after Connect; an error from Connect is logged and gives False.
    ''' </summary>
    Function FtpConnection() As Boolean

        If Data_Serverip = "" Then Return False
        If Data_ServerPort = "" Then Return False
        If Data_ServerUser = "" Then Return False
        If Data_ServerPassword = "" Then Return False

        ' Closing first lets a repeat call start a fresh session with the settings below instead
        ' of reusing the earlier one.
        Ftp1.Close()
        Ftp1.ConnectMode = EnterpriseDT.Net.Ftp.FTPConnectMode.PASV
        ' Binary transfer keeps the archive's bytes unchanged; passive mode has the client open
        ' the data connection.
        Ftp1.TransferType = EnterpriseDT.Net.Ftp.FTPTransferType.BINARY
        Ftp1.ServerAddress = Data_Serverip
        ' The port setting is text and must hold a whole number for CInt.
        Ftp1.ServerPort = CInt(Data_ServerPort)
        Ftp1.UserName = Data_ServerUser
        Ftp1.Password = Data_ServerPassword

        Try
            Ftp1.Connect()
        Catch
            ClientLog("FtpConnection:  " & Err.Description)
            Return False
        End Try

        ' The result comes from IsConnected, not merely from Connect returning without an error.
        If Ftp1.IsConnected = True Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Closes Ftp1 and logs any error instead of passing it on.
    ''' </summary>
    Sub FtpDisconnect()

        Try
            Ftp1.Close()
        Catch
            ClientLog("FtpDisconnect:  " & Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Every file in Temp but the label files (*.bar) is copied into Data with overwrite, including
    ''' the downloaded archive and the flag file. A file that fails to copy is skipped so the rest
    ''' still arrive.
    ''' </summary>
    Sub tumdosyaalrial()

        ' If Temp is missing or cannot be listed, the outer Catch ends the copy and nothing is
        ' logged.
        Try
            Dim dir As IO.DirectoryInfo
            dir = New DirectoryInfo(Application.StartupPath & "\Temp")
            Dim files() As FileInfo
            files = dir.GetFiles("*.*")
            For Each dosya In files
                ' Label files are left to GncOkForm, which keeps only the new ones and says so.
                If LCase(dosya.Extension) = ".bar" Then Continue For
                Try
                    ' Overwrite is on, so a file from this run replaces the one in Data. A copy
                    ' that fails, for instance because the file in Data is in use, leaves the
                    ' older file in place.
                    IO.File.Copy(Application.StartupPath & "\Temp\" & dosya.Name, Application.StartupPath & "\Data\" & dosya.Name, True)
                Catch

                End Try
            Next

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Worker for GNC_Start, with its steps in a fixed order. It empties Temp, downloads and
    ''' unpacks the archive when the server has no flag for kasa, writes and uploads that flag, and
    ''' copies Temp into Data. It then uploads the FIS_ files for today and the ten days before when
    ''' simdi is True. yarim and yenidata record how far the download got and decide whether the
    ''' copy and Server_GuncellemeOk happen.
    ''' </summary>
    Sub guncellemeyap(ByVal simdi As Boolean)
        ClientLog("Güncelleme Start")
        RaiseEvent Server_Guncelleme(True)

        Dim yenidata As Boolean = False
        Dim yarim As Boolean = False
        Dim filelist As New List(Of String)

        Dim dir As IO.DirectoryInfo
        dir = New DirectoryInfo(Application.StartupPath & "\Temp")
        Dim files() As FileInfo
        ' Temp is emptied first so the later copy into Data sees only files from this run. A file
        ' that cannot be deleted stays and is copied with the rest. When the server already holds
        ' the flag, nothing is downloaded, and the copy moves only such leftovers.
        files = dir.GetFiles("*.*")

        For Each dosya In files
            Try
                IO.File.Delete(Application.StartupPath & "\Temp\" & dosya.Name)
            Catch

            End Try
        Next

        Try
            ' The download runs only while the flag for kasa is absent. Once this run uploads it,
            ' later runs skip the archive until GNC_Start(True) deletes the flag.
            If ftpfilebul(Format(CInt(kasa), "000") & ".gnc") = False Then

                ' Until the archive is unpacked in full, Temp may hold only a part of it.
                yarim = True
                filemax = 0
                ' The archive size becomes the divisor for download progress, e.g. 2,500 of 10,000
                ' bytes received shows 25.
                filemax = Ftp1.GetSize("Data.dbsz")

                ' Each transfer in this module follows the same pattern: reset
                ' TransferCompleteMessages to the single entry "tamam", run the transfer, then
                ' call DoEvents for as long as the first entry reads empty.
                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.DownloadFile(Application.StartupPath & "\Temp\" & "Data.dbsz", "Data.dbsz")
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

                ' Using disposes the archive before yarim is cleared, so Data.dbsz is closed by
                ' the time tumdosyaalrial copies it.
                Using zip1 As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(Application.StartupPath & "\Temp\" & "Data.dbsz")
                ' These handlers feed Server_Progress while entries are extracted on this worker
                ' thread.
                AddHandler zip1.ExtractProgress, AddressOf ExtractProgress
                AddHandler zip1.ZipError, AddressOf ZipError
                Dim acilisklasor As String = Path.GetFullPath(Application.StartupPath & "\Temp")
                ' The full Temp path with exactly one trailing separator is the prefix every entry
                ' must start with. Without the separator, a path in a sibling folder such as
                ' TempOld would also match.
                Dim acilisonek As String = acilisklasor.TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar
                For Each girdi As Ionic.Zip.ZipEntry In zip1
                    ' Combining and normalising the entry name resolves any ".." segments; an
                    ' entry "..\Data\x.db" resolves to the Data folder beside Temp and fails the
                    ' check below.
                    Dim girdiyol As String = Path.GetFullPath(Path.Combine(acilisklasor, girdi.FileName))
                    ' Compared without regard to case, since Windows paths ignore case.
                    If girdiyol.StartsWith(acilisonek, StringComparison.OrdinalIgnoreCase) Then
                        girdi.Extract(acilisklasor, Ionic.Zip.ExtractExistingFileAction.OverwriteSilently)
                    Else
                        ' An entry that would land outside Temp is logged by name only and is not
                        ' written.
                        ClientLog("GetData:  " & girdi.FileName)
                    End If
                Next
                End Using
                ' Reached only after every entry has been handled, so the archive counts as
                ' complete and Temp may be copied into Data.
                yarim = False

                ' The flag's content is the current time as text; this local copy goes into Data
                ' later with the rest of Temp.
                System.IO.File.WriteAllText(Application.StartupPath & "\Temp\" & Format(CInt(kasa), "000") & ".gnc", Now)

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                ' Uploading the flag is what makes later runs skip the download. The same file
                ' also goes up with a .trh extension, which no code here reads or deletes. If
                ' either upload fails, yenidata stays False and Server_GuncellemeOk is not raised,
                ' although Data is still updated.
                Ftp1.UploadFile(Application.StartupPath & "\Temp\" & Format(CInt(kasa), "000") & ".gnc", "\Flag\" & Format(CInt(kasa), "000") & ".gnc")
                Ftp1.UploadFile(Application.StartupPath & "\Temp\" & Format(CInt(kasa), "000") & ".gnc", "\Flag\" & Format(CInt(kasa), "000") & ".trh")
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While


                ' Set only once the flag is on the server.
                yenidata = True
            End If
        Catch
            ' Any failure from the flag check to the flag upload ends here; yarim then shows
            ' whether the archive had been fully unpacked before the failure.
            ClientLog("GetData:  " & Err.Description)
        End Try

        ' A part of the archive, left by a download or extraction that failed, is not copied into
        ' Data; the next run downloads it again.
        If Not yarim Then tumdosyaalrial()

        '//Son Hareketi Gönder
        Dim objekt As Object = New Object()
        Dim hrkttarih As Date = Now
        Dim harakethedef As String = ""

        '//bir Gün önce

        Try

            If simdi = False Then
            End If 'simdi gönderme false ise kapanış yapılmıyor

            ' FIS_ files are sent only when the run was started with simdi True.
            If simdi = True Then
                hrkttarih = Now
                ' Names follow FIS_dd.MM.yyyy_kkk: day 5, month 3 and kasa 7 give FIS_05.03., then
                ' the four-digit year, then _007. The local and remote paths both use the Haraket
                ' folder named for the current year.
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.

                    SyncLock objekt

                        ' Today's receipt file is copied to .tmp and the copy is uploaded, so the
                        ' upload reads a snapshot rather than the live file. A .tmp left by a run
                        ' that failed is overwritten.
                        System.IO.File.Copy(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef & ".tmp", True)
                    End SyncLock
                    ' The snapshot's length, not the live file's, is the divisor for the upload's
                    ' progress.
                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef & ".tmp")
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    ' The snapshot is stored on the server under the live file's name, without
                    ' .tmp.
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef & ".tmp", "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                    ' If the upload throws, this delete is skipped, and the Catch below also skips
                    ' the remaining days.
                    IO.File.Delete(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef & ".tmp")
                End If

                ' Each earlier day, from one to ten days back, is checked the same way and
                ' uploaded straight from its file without a snapshot. A missing file is skipped,
                ' but an exception stops every later day because the whole sequence shares one
                ' Try.
                hrkttarih = DateAdd(DateInterval.Day, -1, Now)
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.

                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                End If

                '//2 Gün önce
                hrkttarih = DateAdd(DateInterval.Day, -2, Now)
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                End If

                '//3 Gün önce
                hrkttarih = DateAdd(DateInterval.Day, -3, Now)
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                End If

                '//4 Gün önce
                hrkttarih = DateAdd(DateInterval.Day, -4, Now)
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                End If

                '//5 Gün önce
                hrkttarih = DateAdd(DateInterval.Day, -5, Now)
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                End If

                '//6 Gün önce
                hrkttarih = DateAdd(DateInterval.Day, -6, Now)
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                End If

                '//7 Gün önce
                hrkttarih = DateAdd(DateInterval.Day, -7, Now)
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                End If

                '//8 Gün önce
                hrkttarih = DateAdd(DateInterval.Day, -8, Now)
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                End If

                '//9 Gün önce
                hrkttarih = DateAdd(DateInterval.Day, -9, Now)
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                End If

                '//10 Gün önce
                hrkttarih = DateAdd(DateInterval.Day, -10, Now)
                ' Ten days back is the last day this method sends; guncellemeyap2 stops at nine.
                harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
                If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                    Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    filemax = 0
                    filemax = Info5.Length

                    Ftp1.TransferCompleteMessages.Clear()
                    Ftp1.TransferCompleteMessages.Add("tamam")
                    Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                    While Ftp1.TransferCompleteMessages(0) = ""
                        Application.DoEvents()
                    End While

                End If

            End If  'hrktgonder=true

        Catch

            ' Errors are logged under SetData and do not stop the events below.
            ClientLog("SetData:  " & Err.Description)
        End Try

        ClientLog("Güncelleme End")
        ' Raised whether or not a step failed, so listeners learn that the run has ended.
        RaiseEvent Server_Guncelleme(False)
        If yenidata = True Then
            RaiseEvent Server_GuncellemeOk()
        End If

    End Sub

    ''' <summary>
    ''' Worker for GNC_Start2. It uploads the FIS_ files for today and the nine days before, then
    ''' closes the application. Unlike guncellemeyap, it never downloads, never touches Temp or
    ''' Data, and never raises Server_Guncelleme(False).
    ''' </summary>
    Sub guncellemeyap2()
        ClientLog("Güncelleme Start2")

        RaiseEvent Server_Guncelleme(True)

        Dim yenidata As Boolean = False

        '//Son Hareketi Gönder
        Dim hrkttarih As Date = Now
        Dim harakethedef As String = ""

        ' One Try covers all days, so the first failed upload skips the remaining older days and
        ' goes straight to the log and the shutdown.
        Try
            hrkttarih = Now
            ' Today's file is uploaded directly from the live file, without the .tmp snapshot that
            ' guncellemeyap uses.
            harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
            If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                filemax = 0
                filemax = Info5.Length

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

            End If

            ' From here, each step moves one more day back, up to nine days.
            hrkttarih = DateAdd(DateInterval.Day, -1, Now)
            harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
            If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                filemax = 0
                filemax = Info5.Length

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

            End If

            '//2 Gün önce
            hrkttarih = DateAdd(DateInterval.Day, -2, Now)
            harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
            If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                filemax = 0
                filemax = Info5.Length

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

            End If

            '//3 Gün önce
            hrkttarih = DateAdd(DateInterval.Day, -3, Now)
            harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
            If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                filemax = 0
                filemax = Info5.Length

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

            End If

            '//4 Gün önce
            hrkttarih = DateAdd(DateInterval.Day, -4, Now)
            harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
            If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                filemax = 0
                filemax = Info5.Length

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

            End If

            '//5 Gün önce
            hrkttarih = DateAdd(DateInterval.Day, -5, Now)
            harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
            If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                filemax = 0
                filemax = Info5.Length

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

            End If

            '//6 Gün önce
            hrkttarih = DateAdd(DateInterval.Day, -6, Now)
            harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
            If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                filemax = 0
                filemax = Info5.Length

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

            End If

            '//7 Gün önce
            hrkttarih = DateAdd(DateInterval.Day, -7, Now)
            harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
            If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                filemax = 0
                filemax = Info5.Length

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

            End If

            '//8 Gün önce
            hrkttarih = DateAdd(DateInterval.Day, -8, Now)
            harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
            If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                filemax = 0
                filemax = Info5.Length

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

            End If

            '//9 Gün önce
            hrkttarih = DateAdd(DateInterval.Day, -9, Now)
            harakethedef = "FIS_" & Format(hrkttarih.Day, "00") & "." & Format(hrkttarih.Month, "00") & "." & CStr(hrkttarih.Year) & "_" & Format(CInt(kasa), "000")
            If System.IO.File.Exists(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef) = True Then 'Bugünden geri doğru bir Gün deniyor.
                Dim Info5 As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                filemax = 0
                filemax = Info5.Length

                Ftp1.TransferCompleteMessages.Clear()
                Ftp1.TransferCompleteMessages.Add("tamam")
                Ftp1.UploadFile(Application.StartupPath & "\Haraket\" & CStr(Now.Year) & "\" & harakethedef, "\Haraket\" & CStr(Now.Year) & "\" & harakethedef)
                While Ftp1.TransferCompleteMessages(0) = ""
                    Application.DoEvents()
                End While

            End If

        Catch

            ClientLog("SetData2:  " & Err.Description)
        End Try

        ClientLog("Güncelleme End2")

        'satişlara izin ver
        satiskapatma = 1
        ' Reached after every run, including one whose uploads failed, because the Catch above
        ' only logs.
        Application.Exit()
        Application.ExitThread()
    End Sub

    Sub Haraketgonder()
    End Sub

    ''' <summary>
    ''' Runs for each progress report of the transfer and turns its byte count into a percentage of
    ''' filemax.
    ''' </summary>
    Private Sub Ftp1_BytesTransferred(sender As Object, e As EnterpriseDT.Net.Ftp.BytesTransferredEventArgs) Handles Ftp1.BytesTransferred

        Try
            ' Dividing two Longs with / gives a Double, and Fix truncates it: 2,500 of 10,000
            ' bytes gives 25. When filemax is 0 the quotient is infinite or not a number, CInt
            ' throws, and the Catch drops that event.
            Dim i = Fix((e.ByteCount / filemax) * 100)
            RaiseEvent Server_Progress(CInt(i))
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Attached in guncellemeyap and called by the zip library for each extraction event; DoEvents
    ''' runs first on every call, before any percentage is worked out.
    ''' </summary>
    Private Sub ExtractProgress(ByVal sender As Object, ByVal e As Ionic.Zip.ExtractProgressEventArgs)

        Application.DoEvents()

        ' Entries extracted one at a time report EntriesTotal 0, and an empty entry has no bytes
        ' to transfer; CInt then throws, and as in Ftp1_BytesTransferred the Catch drops that
        ' progress event instead of stopping the extraction.
        Try
        ' Reading_Started resets the display to 0.
        If e.EventType = Ionic.Zip.ZipProgressEventType.Reading_Started Then
            RaiseEvent Server_Progress(0)
        ElseIf e.EventType = Ionic.Zip.ZipProgressEventType.Extracting_BeforeExtractEntry Then
            Dim i = Fix(((e.EntriesTotal + 1) / e.EntriesTotal) * 100)
            RaiseEvent Server_Progress(CInt(i))
        ElseIf e.EventType = Ionic.Zip.ZipProgressEventType.Extracting_EntryBytesWritten Then
            ' Byte progress within one entry: 512 of 2,048 bytes written gives 25.
            Dim i = Fix((e.BytesTransferred / e.TotalBytesToTransfer) * 100)
            RaiseEvent Server_Progress(CInt(i))
        End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only resets progress to 0; the error itself is not logged here.
    ''' </summary>
    Private Sub ZipError(ByVal sender As Object, ByVal e As Ionic.Zip.ZipErrorEventArgs)
        RaiseEvent Server_Progress(0)
    End Sub

End Module
