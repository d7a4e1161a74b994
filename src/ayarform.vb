' Settings dialog for the till. A panel stretched over the whole form hides it until the service
' password matches; the fields are then filled from Setting.ini beside the program and written
' back on save. Load fills the rposbanka picture lists and the report layout lists before
' ayaryukle sets the stored values, and hooks this form to the events of ingenicomodul, which
' FormClosed undoes. The server fields serve a connection test, a backup of Setting.ini to the
' server's Yedek folder, a list of those copies and a restore of one over the local file. Some
' layout boxes drive their place group through raporyeri.
Imports System.IO

Partial Public Class ayarform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every handler added in Load is removed here, in the same list. The event source holds a
    ''' delegate that points at this form, so a handler added there but not removed here would still
    ''' be called after the form has closed. Opening the form again would then add a second set.
    ''' </summary>
    Private Sub ayarform_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler ingenicomodul.icc_BankaList, AddressOf icc_BankaList
        RemoveHandler ingenicomodul.icc_BankaListClear, AddressOf icc_BankaListClear
        RemoveHandler ingenicomodul.icc_Cihazlist, AddressOf icc_Cihazlist
        RemoveHandler ingenicomodul.icc_DepartmanList, AddressOf icc_DepartmanList
        RemoveHandler ingenicomodul.icc_DepartmanListClear, AddressOf icc_DepartmanListClear
        RemoveHandler ingenicomodul.icc_Error, AddressOf icc_Error
        RemoveHandler ingenicomodul.icc_Esleme, AddressOf icc_Esleme
        RemoveHandler ingenicomodul.icc_Message, AddressOf icc_Message
    End Sub

    Private Sub ayarform_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' This is a shared setting for the whole application. With it off, no control anywhere
        ' throws when it is touched from a thread other than the one that created it.
        Control.CheckForIllegalCrossThreadCalls = False
        ' Panel1 covers the whole form, so no setting can be reached until SimpleButton10 hides it
        ' on a matching service password.
        Panel1.Visible = True
        Panel1.Left = 0
        Panel1.Top = 0
        Panel1.Width = Me.Width
        Panel1.Height = Me.Height


        bankaiconlisteyukle()
        oku()

        ' Subscribed after oku, so oku runs with none of this form's icc_ handlers attached.
        AddHandler ingenicomodul.icc_BankaList, AddressOf icc_BankaList
        AddHandler ingenicomodul.icc_BankaListClear, AddressOf icc_BankaListClear
        AddHandler ingenicomodul.icc_Cihazlist, AddressOf icc_Cihazlist
        AddHandler ingenicomodul.icc_DepartmanList, AddressOf icc_DepartmanList
        AddHandler ingenicomodul.icc_DepartmanListClear, AddressOf icc_DepartmanListClear
        AddHandler ingenicomodul.icc_Error, AddressOf icc_Error
        AddHandler ingenicomodul.icc_Esleme, AddressOf icc_Esleme
        AddHandler ingenicomodul.icc_Message, AddressOf icc_Message


        ' The layout lists are filled before ayaryukle sets the stored layout names, so those
        ' names are set on boxes that already hold their choices.
        bilgifisitasarimyukle()
        ayaryukle()
    End Sub

    ''' <summary>
    ''' The service password is kept in Setting.ini as [Setting] ServisSifre, as it is typed. A new
    ''' install keeps none, so an empty field opens the settings.
    ''' </summary>
    Private Sub SimpleButton10_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton10.Click
        ' Compared as plain text, with case and spaces counted. On a mismatch the field is cleared
        ' and the panel stays over the form.
        If servissifretex.Text = ReadINI("Setting", "ServisSifre", Application.StartupPath & "\Setting.ini") Then
            Panel1.Visible = False
        Else
            MsgBox("Servis Şifresi Hatalı")
            servissifretex.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' SimpleButton1_Click writes the same sections and keys that this reads, so a setting added to
    ''' one must be added to the other under the same name. Runs from Load and again after a
    ''' restore.
    ''' </summary>
    Sub ayaryukle()

        ' A failed read jumps straight to the outer Catch, so every field after it keeps its
        ' designer default with no message. Only the CheckState reads, each in its own Try, are
        ' isolated this way.
        Try

            ayar_kasa.EditValue = ReadINI("Setting", "kasa", Application.StartupPath & "\Setting.ini")
            mgzno.EditValue = ReadINI("Setting", "mgzno", Application.StartupPath & "\Setting.ini")

            efatcari.Text = ReadINI("Setting", "efatcari", Application.StartupPath & "\Setting.ini")
            fatturno.Text = ReadINI("Setting", "fatturno", Application.StartupPath & "\Setting.ini")
            fatno.Text = ReadINI("Setting", "fatno", Application.StartupPath & "\Setting.ini")
            efatturno.Text = ReadINI("Setting", "efatturno", Application.StartupPath & "\Setting.ini")
            efatno.Text = ReadINI("Setting", "efatno", Application.StartupPath & "\Setting.ini")
            earfatturno.Text = ReadINI("Setting", "earfatturno", Application.StartupPath & "\Setting.ini")
            earfatno.Text = ReadINI("Setting", "earfatno", Application.StartupPath & "\Setting.ini")
            Serverip.Text = ReadINI("Setting", "Serverip", Application.StartupPath & "\Setting.ini")
            ServerPort.Text = ReadINI("Setting", "ServerPort", Application.StartupPath & "\Setting.ini")
            ServerUser.Text = ReadINI("Setting", "ServerUser", Application.StartupPath & "\Setting.ini")
            ServerPassword.Text = ReadINI("Setting", "ServerPassword", Application.StartupPath & "\Setting.ini")
            ' These two CheckState reads have their own Try, as the two further down: a missing
            ' value (a new install) leaves the box unticked and the fields after it still load.
            Try
                musekran.CheckState = ReadINI("Setting", "CliFuulScreen", Application.StartupPath & "\Setting.ini")
            Catch
                musekran.CheckState = CheckState.Unchecked
            End Try
            Try
                musekrancek.CheckState = ReadINI("Setting", "CliScreenFlag", Application.StartupPath & "\Setting.ini")
            Catch
                musekrancek.CheckState = CheckState.Unchecked
            End Try
            gnctime.EditValue = ReadINI("Setting", "ServerGncTime", Application.StartupPath & "\Setting.ini")
            bilgifis.Text = ReadINI("BILGIFISI", "Bilgifisi", Application.StartupPath & "\Setting.ini")
            ' Each layout name is set before its place. Setting the name can raise
            ' SelectedIndexChanged, and raporyeri may then set the place to "1" or "0". Swapping
            ' the two lines would leave that value in place of the stored one.
            bilgifisprnt.EditValue = ReadINI("BILGIFISI", "Bilgifisiprnt", Application.StartupPath & "\Setting.ini")
            Try
                ' Unlike the two reads above, a failed conversion here leaves the box as the
                ' designer set it instead of unticking it.
                bilgifisoto.CheckState = ReadINI("BILGIFISIOTO", "Bilgifisioto", Application.StartupPath & "\Setting.ini")
            Catch

            End Try
            Try
                iadecek.CheckState = ReadINI("Setting", "iadecek", Application.StartupPath & "\Setting.ini")
            Catch

            End Try

            fatfisrapor.Text = ReadINI("FATURARAPOR", "Fatuarapor", Application.StartupPath & "\Setting.ini")
            fatfisraporprnt.EditValue = ReadINI("FATURARAPOR", "Fatuaraporprnt", Application.StartupPath & "\Setting.ini")
            ' FATURASATIRADET and FATURANUSHA both use the key Adet; only the section tells them
            ' apart.
            fatsatiradet.Text = ReadINI("FATURASATIRADET", "Adet", Application.StartupPath & "\Setting.ini")
            fatnusha.Text = ReadINI("FATURANUSHA", "Adet", Application.StartupPath & "\Setting.ini")

            efatrapor.Text = ReadINI("FATURARAPOR", "efatrapor", Application.StartupPath & "\Setting.ini")
            efatraporprnt.EditValue = ReadINI("FATURARAPOR", "efatraporprnt", Application.StartupPath & "\Setting.ini")
            earrapor.Text = ReadINI("FATURARAPOR", "earrapor", Application.StartupPath & "\Setting.ini")
            earraporprnt.EditValue = ReadINI("FATURARAPOR", "earraporprnt", Application.StartupPath & "\Setting.ini")
            efatycrapor.Text = ReadINI("FATURARAPOR", "efatycrapor", Application.StartupPath & "\Setting.ini")
            efatycraporprnt.EditValue = ReadINI("FATURARAPOR", "efatycraporprnt", Application.StartupPath & "\Setting.ini")
            iadefisrapor.Text = ReadINI("FATURARAPOR", "iadefisrapor", Application.StartupPath & "\Setting.ini")
            iadefisraporprnt.EditValue = ReadINI("FATURARAPOR", "iadefisraporprnt", Application.StartupPath & "\Setting.ini")
            iadeurunprnt.EditValue = ReadINI("FATURARAPOR", "iadeurunprnt", Application.StartupPath & "\Setting.ini")
            iadebilgifisi.EditValue = ReadINI("FATURARAPOR", "iadebilgifisi", Application.StartupPath & "\Setting.ini")


        Catch

        End Try
    End Sub
    Sub bilgifisitasarimyukle()
        Try
            ' Rap2 layouts are offered in bilgifis, iadefisrapor and iadebilgifisi, and Rap1
            ' layouts below go to the four invoice report boxes. Only the name without extension
            ' is kept, so a file a.ext is listed as a, and two files that differ only in extension
            ' appear twice.
            Dim files As String() = Directory.GetFiles(Application.StartupPath & "\Rap2")
            For Each file As String In files
                Dim fi As New FileInfo(file)
                bilgifis.Properties.Items.Add(System.IO.Path.GetFileNameWithoutExtension(fi.Name))
                iadefisrapor.Properties.Items.Add(System.IO.Path.GetFileNameWithoutExtension(fi.Name))
                iadebilgifisi.Properties.Items.Add(System.IO.Path.GetFileNameWithoutExtension(fi.Name))
            Next
        Catch

        End Try

        ' A separate Try, so a missing Rap2 folder still lets the Rap1 list load, and the reverse.
        ' Items are appended, not replaced; Load calls this once per form instance.
        Try

            Dim files2 As String() = Directory.GetFiles(Application.StartupPath & "\Rap1")
            For Each file2 As String In files2
                Dim fi As New FileInfo(file2)
                efatrapor.Properties.Items.Add(System.IO.Path.GetFileNameWithoutExtension(fi.Name))
                earrapor.Properties.Items.Add(System.IO.Path.GetFileNameWithoutExtension(fi.Name))
                efatycrapor.Properties.Items.Add(System.IO.Path.GetFileNameWithoutExtension(fi.Name))
                fatfisrapor.Properties.Items.Add(System.IO.Path.GetFileNameWithoutExtension(fi.Name))
            Next
        Catch

        End Try
    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        ' Tests the server fields as typed, without saving them. A successful connection is closed
        ' again straight away.
        Dim ftp As New EnterpriseDT.Net.Ftp.FTPConnection

        ftp.Close()
        ftp.ConnectMode = EnterpriseDT.Net.Ftp.FTPConnectMode.PASV
        ftp.TransferType = EnterpriseDT.Net.Ftp.FTPTransferType.BINARY

        ftp.ServerAddress = Serverip.Text 'Sunucu Ip Adres
        Try
            If Trim(ServerPort.Text) <> "" Then
                ' A port that is not blank but is non-numeric fails in this conversion, and is
                ' reported as a failed connection.
                ftp.ServerPort = ServerPort.Text 'Boş veya Default 21 (Boş olursa default değeri alınır)
            End If
            ftp.UserName = ServerUser.Text  'UserName
            ftp.Password = ServerPassword.Text 'UserPassword
            ftp.Connect() 'Sunucuya bağlantı
        Catch
            ' Err.Description holds the message of the exception caught from the port or Connect.
            MsgBox("Bağlantı Kurulamadı" & vbCrLf & Err.Description)
            Exit Sub
        End Try

        ' The flag is checked as well, so a Connect that returns without throwing but leaves no
        ' connection is still reported as a failure.
        If ftp.IsConnected = True Then
            ftp.Close()
            MsgBox("Bağlantı Sağlandı")
        Else
            MsgBox("Bağlantı Kurulamadı")
            Exit Sub
        End If


    End Sub


    ''' <summary>
    ''' Writes each dialog field to Setting.ini with one call per key, then calls ayaroku and
    ''' closes. ayaroku comes after the last write, so it runs against the file as saved. Check
    ''' boxes are written as their CheckState, which ayaryukle assigns back from the text it reads.
    ''' The service password is not written here; it stays as it is in the file.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        WriteINI("Setting", "kasa", ayar_kasa.EditValue, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "mgzno", mgzno.EditValue, Application.StartupPath & "\Setting.ini")

        WriteINI("Setting", "efatcari", efatcari.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "fatturno", fatturno.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "fatno", fatno.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "efatturno", efatturno.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "efatno", efatno.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "earfatturno", earfatturno.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "earfatno", earfatno.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "Serverip", Serverip.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "ServerPort", ServerPort.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "ServerUser", ServerUser.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "ServerPassword", ServerPassword.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "CliFuulScreen", musekran.CheckState, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "CliScreenFlag", musekrancek.CheckState, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "ServerGncTime", gnctime.EditValue, Application.StartupPath & "\Setting.ini")
        WriteINI("BILGIFISI", "Bilgifisi", bilgifis.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("BILGIFISI", "Bilgifisiprnt", bilgifisprnt.EditValue, Application.StartupPath & "\Setting.ini")
        WriteINI("BILGIFISIOTO", "Bilgifisioto", bilgifisoto.CheckState, Application.StartupPath & "\Setting.ini")

        WriteINI("FATURARAPOR", "Fatuarapor", fatfisrapor.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURARAPOR", "Fatuaraporprnt", fatfisraporprnt.EditValue, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURASATIRADET", "Adet", fatsatiradet.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURANUSHA", "Adet", fatnusha.Text, Application.StartupPath & "\Setting.ini")

        WriteINI("FATURARAPOR", "efatrapor", efatrapor.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURARAPOR", "efatraporprnt", efatraporprnt.EditValue, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURARAPOR", "earrapor", earrapor.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURARAPOR", "earraporprnt", earraporprnt.EditValue, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURARAPOR", "efatycrapor", efatycrapor.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURARAPOR", "efatycraporprnt", efatycraporprnt.EditValue, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURARAPOR", "iadefisrapor", iadefisrapor.Text, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURARAPOR", "iadefisraporprnt", iadefisraporprnt.EditValue, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURARAPOR", "iadeurunprnt", iadeurunprnt.EditValue, Application.StartupPath & "\Setting.ini")
        WriteINI("FATURARAPOR", "iadebilgifisi", iadebilgifisi.EditValue, Application.StartupPath & "\Setting.ini")
        WriteINI("Setting", "iadecek", iadecek.CheckState, Application.StartupPath & "\Setting.ini")
        ayaroku()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without writing anything; values typed in the dialog are dropped and Setting.ini
    ''' keeps what it holds.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each of the ten rposbanka boxes first gets a blank item, with value "" and image -1 for no
    ''' picture, so a box can be left without a bank.
    ''' </summary>
    Sub bankaiconlisteyukle()
        rposbanka1.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", -1))
        rposbanka2.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", -1))
        rposbanka3.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", -1))
        rposbanka4.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", -1))
        rposbanka5.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", -1))
        rposbanka6.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", -1))
        rposbanka7.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", -1))
        rposbanka8.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", -1))
        rposbanka9.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", -1))
        rposbanka10.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", -1))
        ' One item per picture. The caption is the picture key upper-cased with .jpg removed, the
        ' value is the one-based position as text, and the image is the zero-based index. The
        ' first picture gives value "1" and image 0; the 48th gives "48" and 47. The collection
        ' needs at least 48 pictures, and any picture after the 48th is not offered.
        For i As Integer = 1 To 48
            rposbanka1.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(UCase(Replace(ımageCollection1.Images.Keys(i - 1), ".jpg", "")), i.ToString(), i - 1))
            rposbanka2.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(UCase(Replace(ımageCollection1.Images.Keys(i - 1), ".jpg", "")), i.ToString(), i - 1))
            rposbanka3.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(UCase(Replace(ımageCollection1.Images.Keys(i - 1), ".jpg", "")), i.ToString(), i - 1))
            rposbanka4.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(UCase(Replace(ımageCollection1.Images.Keys(i - 1), ".jpg", "")), i.ToString(), i - 1))
            rposbanka5.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(UCase(Replace(ımageCollection1.Images.Keys(i - 1), ".jpg", "")), i.ToString(), i - 1))
            rposbanka6.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(UCase(Replace(ımageCollection1.Images.Keys(i - 1), ".jpg", "")), i.ToString(), i - 1))
            rposbanka7.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(UCase(Replace(ımageCollection1.Images.Keys(i - 1), ".jpg", "")), i.ToString(), i - 1))
            rposbanka8.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(UCase(Replace(ımageCollection1.Images.Keys(i - 1), ".jpg", "")), i.ToString(), i - 1))
            rposbanka9.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(UCase(Replace(ımageCollection1.Images.Keys(i - 1), ".jpg", "")), i.ToString(), i - 1))
            rposbanka10.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(UCase(Replace(ımageCollection1.Images.Keys(i - 1), ".jpg", "")), i.ToString(), i - 1))
        Next
    End Sub

    ''' <summary>
    ''' A connection to the server typed in the dialog, made as the connection test makes it. A
    ''' failed connect throws.
    ''' </summary>
    Function ftpbaglan() As EnterpriseDT.Net.Ftp.FTPConnection
        ' Unlike SimpleButton2, this returns the open connection, so the caller must Close it. The
        ' backup, list and restore handlers each do so in a Finally.
        Dim ftp As New EnterpriseDT.Net.Ftp.FTPConnection
        ftp.ConnectMode = EnterpriseDT.Net.Ftp.FTPConnectMode.PASV
        ftp.TransferType = EnterpriseDT.Net.Ftp.FTPTransferType.BINARY
        ftp.ServerAddress = Serverip.Text
        If Trim(ServerPort.Text) <> "" Then
            ' A port that is not blank but is non-numeric throws here, before Connect, and reaches
            ' the caller's Catch.
            ftp.ServerPort = ServerPort.Text
        End If
        ftp.UserName = ServerUser.Text
        ftp.Password = ServerPassword.Text
        ftp.Connect()
        Return ftp
    End Function

    ''' <summary>
    ''' Keeps a copy of this till's Setting.ini on the server as \Yedek\Setting_kkk_dd.MM.yyyy_HH.mm.ini,
    ''' so that the list of copies tells the till and the time. For example, till 7 on 15 December
    ''' 2026 at 10:30 gives Setting_007_15.12.2026_10.30.ini. The Yedek folder is made when missing.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton3.Click
        Dim ayardosyasi As String = Application.StartupPath & "\Setting.ini"
        ' The till number is read from the saved file, not from ayar_kasa, and the file uploaded
        ' is the saved one. Changes not yet saved therefore appear neither in the name nor in the
        ' copy.
        Dim kasano As String = ReadINI("Setting", "kasa", ayardosyasi)
        If kasano = "" Then
            MsgBox("Yedek Alınamadı" & vbCrLf & "Önce kasayı seçip ayarları kaydediniz.")
            Exit Sub
        End If
        ' A numeric value is padded to three digits: "7" gives "007", "12" gives "012", and "1234"
        ' stays "1234". A non-numeric value is used as it is.
        If IsNumeric(kasano) Then kasano = Format(CInt(kasano), "000")
        ' The name goes down to the minute only, so two copies from one till in the same minute
        ' get the same name.
        Dim ad As String = "Setting_" & kasano & "_" & Now.ToString("dd.MM.yyyy_HH.mm") & ".ini"

        Dim ftp As EnterpriseDT.Net.Ftp.FTPConnection = Nothing
        Try
            ftp = ftpbaglan()
            If Not ftp.DirectoryExists("\Yedek") Then
                ftp.CreateDirectory("\Yedek")
            End If
            ftp.UploadFile(ayardosyasi, "\Yedek\" & ad)
        Catch
            ' Exit Sub in this Catch still runs the Finally, so the connection is closed on
            ' failure too. The success message below is reached only after the upload has
            ' returned.
            MsgBox("Yedek Alınamadı" & vbCrLf & Err.Description)
            Exit Sub
        Finally
            If ftp IsNot Nothing Then ftp.Close()
        End Try
        MsgBox("Ayarlar Yedeklendi" & vbCrLf & ad)
    End Sub

    ''' <summary>
    ''' Shows the Yedekler group with the copies kept in \Yedek on the server, as the server lists
    ''' them. The copies of every till are listed, so a new till can take over the settings of another.
    ''' </summary>
    Private Sub SimpleButton7_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton7.Click
        Dim yedekler As New List(Of String)
        Dim ftp As EnterpriseDT.Net.Ftp.FTPConnection = Nothing
        Try
            ftp = ftpbaglan()
            If ftp.DirectoryExists("\Yedek") Then
                For Each dosya As String In ftp.GetFiles("\Yedek")
                    ' Keeps the text after the last / or \, so bare names and paths both give a
                    ' bare name: a path ending in /Setting_007_a.ini gives Setting_007_a.ini. With
                    ' no separator, LastIndexOfAny gives -1, and the whole string is kept from 0.
                    Dim ad As String = dosya.Substring(dosya.LastIndexOfAny({"/"c, "\"c}) + 1)
                    ' Only names in the backup form are offered, so other files in the folder are
                    ' left out.
                    If ad Like "Setting_*.ini" Then yedekler.Add(ad)
                Next
            End If
        Catch
            MsgBox("Bağlantı Kurulamadı" & vbCrLf & Err.Description)
            Exit Sub
        Finally
            If ftp IsNot Nothing Then ftp.Close()
        End Try

        ' The list is replaced only after a successful listing. On a failure the earlier list and
        ' the group's visibility stay as they were.
        ftpliste.Items.Clear()
        For Each dosya As String In yedekler
            ftpliste.Items.Add(dosya)
        Next
        GroupControl3.Visible = True
        GroupControl3.BringToFront()
        ' An empty result still shows the group, now empty, before the message.
        If yedekler.Count = 0 Then
            MsgBox("Sunucuda Yedek Bulunamadı")
        End If
    End Sub

    ''' <summary>
    ''' Puts the chosen copy back as Setting.ini, shows it in the dialog and reads the settings
    ''' again. The copy is downloaded aside first, so a failed download leaves Setting.ini as it was.
    ''' </summary>
    Private Sub SimpleButton8_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton8.Click
        If ftpliste.SelectedItem Is Nothing Then
            MsgBox("Geri Yüklenecek Yedeği Seçiniz")
            Exit Sub
        End If
        Dim ad As String = ftpliste.SelectedItem.ToString
        ' GetTempFileName creates an empty temporary file and returns its path. The file is
        ' deleted on both the failure path and the success path.
        Dim gecici As String = Path.GetTempFileName()

        Dim ftp As EnterpriseDT.Net.Ftp.FTPConnection = Nothing
        Try
            ftp = ftpbaglan()
            ftp.DownloadFile(gecici, "\Yedek\" & ad)
        Catch
            MsgBox("Geri Yüklenemedi" & vbCrLf & Err.Description)
            File.Delete(gecici)
            Exit Sub
        Finally
            If ftp IsNot Nothing Then ftp.Close()
        End Try
        ' Setting.ini is overwritten at once, without waiting for a Save. Closing with
        ' SimpleButton4 afterwards therefore keeps the restored file.
        File.Copy(gecici, Application.StartupPath & "\Setting.ini", True)
        File.Delete(gecici)

        ' ayaryukle refills the fields from the restored file, and ayaroku then runs after it, as
        ' it does after a Save.
        ayaryukle()
        ayaroku()
        GroupControl3.Visible = False
        MsgBox("Yedek Geri Yüklendi" & vbCrLf & ad)
    End Sub

    ''' <summary>
    ''' The small button in the Yedekler group's caption closes the group.
    ''' </summary>
    Private Sub SimpleButton9_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton9.Click
        GroupControl3.Visible = False
    End Sub

    ''' <summary>
    ''' Each of these handlers ties one layout box to its place group through raporyeri. efatrapor
    ''' and iadefisrapor get no such handler here, so their places change only by hand.
    ''' </summary>
    Private Sub bilgifis_SelectedIndexChanged(sender As Object, e As EventArgs) Handles bilgifis.SelectedIndexChanged
        raporyeri(bilgifis, bilgifisprnt)
    End Sub

    Private Sub fatfisrapor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles fatfisrapor.SelectedIndexChanged
        raporyeri(fatfisrapor, fatfisraporprnt)
    End Sub

    Private Sub earrapor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles earrapor.SelectedIndexChanged
        raporyeri(earrapor, earraporprnt)
    End Sub

    Private Sub efatycrapor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles efatycrapor.SelectedIndexChanged
        raporyeri(efatycrapor, efatycraporprnt)
    End Sub

    ''' <summary>
    ''' A report layout and where it goes (Ekran "1", Yazıcı "2") belong together: a layout chosen
    ''' while its place is still unset ("0") goes to the screen, and with no layout no place is
    ''' kept. A place already chosen stays. Loading reads each layout before its place, so the stored
    ''' place is shown.
    ''' </summary>
    Sub raporyeri(rapor As DevExpress.XtraEditors.ComboBoxEdit, yer As DevExpress.XtraEditors.RadioGroup)
        If rapor.Text = "" Then
            yer.EditValue = "0"
        ElseIf CStr(yer.EditValue) <> "1" And CStr(yer.EditValue) <> "2" Then
            yer.EditValue = "1"
        End If
    End Sub

End Class
