''' <summary>
''' A settings form for an Ingenico cash-register link that keeps its values in the OKCINGENICO
''' section of PosParametre.ini, next to the executable. On load, oku copies the saved values onto
''' the controls, and then the form attaches handlers to ingenicomodul's events. Those handlers fill
''' ComboBox1 with devices, the ten posbanka combos with banks, listBox1 with errors and messages,
''' and listBox2 with departments. Most controls write their key to the INI as soon as they change.
''' TAKSIT and SATISTIPI are saved only by SimpleButton1. Closing the form detaches every handler
''' that Load attached.
''' </summary>
Public Class yazarkasaingenico

    ''' <summary>
    ''' Each RemoveHandler matches an AddHandler in Load. Without them, the module's events would
    ''' still call this closed form's handlers, and reopening the form would add a second set.
    ''' </summary>
    Private Sub yazarkasaingenico_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler ingenicomodul.icc_BankaList, AddressOf icc_BankaList
        RemoveHandler ingenicomodul.icc_BankaListClear, AddressOf icc_BankaListClear
        RemoveHandler ingenicomodul.icc_Cihazlist, AddressOf icc_Cihazlist
        RemoveHandler ingenicomodul.icc_DepartmanList, AddressOf icc_DepartmanList
        RemoveHandler ingenicomodul.icc_DepartmanListClear, AddressOf icc_DepartmanListClear
        RemoveHandler ingenicomodul.icc_Error, AddressOf icc_Error
        RemoveHandler ingenicomodul.icc_Esleme, AddressOf icc_Esleme
        RemoveHandler ingenicomodul.icc_Message, AddressOf icc_Message
    End Sub


    ''' <summary>
    ''' Closing here skips TAKSIT and SATISTIPI, but the other settings were already written when
    ''' they changed.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub

    Private Sub yazarkasaingenico_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' With the cross-thread check off, the icc_ handlers can update controls directly even if
        ' the module raises its events on another thread.
        Control.CheckForIllegalCrossThreadCalls = False
        ' Setting control values in oku can fire their changed handlers, which write the same
        ' values back to the INI. The module's handlers are attached only after this.
        oku()

        AddHandler ingenicomodul.icc_BankaList, AddressOf icc_BankaList
        AddHandler ingenicomodul.icc_BankaListClear, AddressOf icc_BankaListClear
        AddHandler ingenicomodul.icc_Cihazlist, AddressOf icc_Cihazlist
        AddHandler ingenicomodul.icc_DepartmanList, AddressOf icc_DepartmanList
        AddHandler ingenicomodul.icc_DepartmanListClear, AddressOf icc_DepartmanListClear
        AddHandler ingenicomodul.icc_Error, AddressOf icc_Error
        AddHandler ingenicomodul.icc_Esleme, AddressOf icc_Esleme
        AddHandler ingenicomodul.icc_Message, AddressOf icc_Message


    End Sub

    ''' <summary>
    ''' Each key has its own Try (TAKSIT, plain text, only skips an empty value), so a missing or
    ''' non-numeric value keeps the designer default (LIMIT 1200, boxes unchecked, TAKSIT 4,
    ''' SATISTIPI 1) without skipping the rest, and Tamam saves TAKSIT and SATISTIPI as shown. Check values are CheckState numbers: 0 unchecked,
    ''' 1 checked, 2 grayed.
    ''' </summary>
    Sub oku()
        Try

            fislimittutar.Text = ReadINI("OKCINGENICO", "LIMIT", Application.StartupPath & "\PosParametre.ini")
        Catch
        End Try
        Try
            onflag.CheckState = CType(CInt(ReadINI("OKCINGENICO", "ONFLAG", Application.StartupPath & "\PosParametre.ini")), CheckState)
        Catch
        End Try
        Try
            satcekmece.CheckState = CType(CInt(ReadINI("OKCINGENICO", "CEKMECE", Application.StartupPath & "\PosParametre.ini")), CheckState)
        Catch
        End Try
        Try
            barkodcek.CheckState = CType(CInt(ReadINI("OKCINGENICO", "BARKOD", Application.StartupPath & "\PosParametre.ini")), CheckState)
        Catch
        End Try
        Dim taksit As String = ReadINI("OKCINGENICO", "TAKSIT", Application.StartupPath & "\PosParametre.ini")
        If taksit <> "" Then taksittex.Text = taksit
        Try
            ' The array position is the saved number, so SATISTIPI=2 checks RadioButton3. A value
            ' outside 0–3 throws, is caught, and leaves the designer default.
            Dim satistipleri() As RadioButton = {RadioButton1, RadioButton2, RadioButton3, RadioButton4}
            satistipleri(CInt(ReadINI("OKCINGENICO", "SATISTIPI", Application.StartupPath & "\PosParametre.ini"))).Checked = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' After each device is appended, cihazsec rescans the whole list, so the saved interface is
    ''' selected as soon as its entry arrives.
    ''' </summary>
    Sub icc_Cihazlist(ByVal list As String)
        ComboBox1.Items.Add(list)
        cihazsec()
    End Sub
    ''' <summary>
    ''' The Boolean is not read, so any pairing event clears both log lists.
    ''' </summary>
    Sub icc_Esleme(ByVal Esleme As Boolean)
        listBox1.Items.Clear()
        listBox2.Items.Clear()
    End Sub
    ''' <summary>
    ''' Clearing the items sets each SelectedIndex to -1. The posbanka handlers ignore -1, so the
    ''' saved BANKn values survive a refresh.
    ''' </summary>
    Sub icc_BankaListClear()
        posbanka1.Items.Clear()
        posbanka2.Items.Clear()
        posbanka3.Items.Clear()
        posbanka4.Items.Clear()
        posbanka5.Items.Clear()
        posbanka6.Items.Clear()
        posbanka7.Items.Clear()
        posbanka8.Items.Clear()
        posbanka9.Items.Clear()
        posbanka10.Items.Clear()
    End Sub
    ''' <summary>
    ''' Every bank goes into all ten combos, so their item lists stay identical and an index means
    ''' the same bank in each.
    ''' </summary>
    Sub icc_BankaList(ByVal list As String)
        posbanka1.Items.Add(list)
        posbanka2.Items.Add(list)
        posbanka3.Items.Add(list)
        posbanka4.Items.Add(list)
        posbanka5.Items.Add(list)
        posbanka6.Items.Add(list)
        posbanka7.Items.Add(list)
        posbanka8.Items.Add(list)
        posbanka9.Items.Add(list)
        posbanka10.Items.Add(list)

        ' One Try covers all ten, so the first out-of-range index stops the rest until the next
        ' entry is added. For example, with BANK1=2, the first two adds throw at posbanka1 and
        ' restore nothing, and the third add restores posbanka1 and continues with posbanka2.
        Try
            posbanka1.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK1", Application.StartupPath & "\PosParametre.ini"))
            posbanka2.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK2", Application.StartupPath & "\PosParametre.ini"))
            posbanka3.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK3", Application.StartupPath & "\PosParametre.ini"))
            posbanka4.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK4", Application.StartupPath & "\PosParametre.ini"))
            posbanka5.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK5", Application.StartupPath & "\PosParametre.ini"))
            posbanka6.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK6", Application.StartupPath & "\PosParametre.ini"))
            posbanka7.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK7", Application.StartupPath & "\PosParametre.ini"))
            posbanka8.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK8", Application.StartupPath & "\PosParametre.ini"))
            posbanka9.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK9", Application.StartupPath & "\PosParametre.ini"))
            posbanka10.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK10", Application.StartupPath & "\PosParametre.ini"))
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' listBox2 is cleared only in icc_Esleme.
    ''' </summary>
    Sub icc_DepartmanListClear()
    End Sub
    ''' <summary>
    ''' Departments are only listed here; nothing in this form saves them.
    ''' </summary>
    Sub icc_DepartmanList(ByVal list As String)
        listBox2.Items.Add(list)
    End Sub
    ''' <summary>
    ''' Errors and messages share listBox1, in the order they arrive.
    ''' </summary>
    Sub icc_Error(ByVal Err As String)
        listBox1.Items.Add(Err)
    End Sub
    Sub icc_Message(ByVal msg As String)
        listBox1.Items.Add(msg)
    End Sub
    ''' <summary>
    ''' Only the text before the first "-" is compared with INTERFACE; for example, "COM3-device"
    ''' gives "COM3". The loop doesn't stop at a match, so the last matching entry wins, and with no
    ''' match the selection is left unchanged.
    ''' </summary>
    Sub cihazsec()
        Dim arayuz As String = ReadINI("OKCINGENICO", "INTERFACE", Application.StartupPath & "\PosParametre.ini")
        For i As Integer = 0 To ComboBox1.Items.Count - 1
            ' Setting SelectedIndex fires ComboBox1_SelectedIndexChanged, which writes the same
            ' prefix back to INTERFACE.
            If Split(CStr(ComboBox1.Items(i)), "-")(0) = arayuz Then ComboBox1.SelectedIndex = i
        Next
    End Sub

    ''' <summary>
    ''' TAKSIT is written as raw text without checking that it is a number. SATISTIPI gets the index
    ''' of the checked button in the same 0–3 order that oku reads, and nothing is written if no
    ''' button is checked.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        WriteINI("OKCINGENICO", "TAKSIT", taksittex.Text, Application.StartupPath & "\PosParametre.ini")
        If RadioButton1.Checked = True Then
            WriteINI("OKCINGENICO", "SATISTIPI", "0", Application.StartupPath & "\PosParametre.ini")

        End If
        If RadioButton2.Checked = True Then
            WriteINI("OKCINGENICO", "SATISTIPI", "1", Application.StartupPath & "\PosParametre.ini")

        End If
        If RadioButton3.Checked = True Then
            WriteINI("OKCINGENICO", "SATISTIPI", "2", Application.StartupPath & "\PosParametre.ini")

        End If
        If RadioButton4.Checked = True Then
            WriteINI("OKCINGENICO", "SATISTIPI", "3", Application.StartupPath & "\PosParametre.ini")

        End If

        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Handlers attached in Load receive whatever events the module raises after this call.
        ingenicomodul.start()


    End Sub

    Private Sub button1_Click(sender As Object, e As EventArgs) Handles button1.Click
        ' The full combo text is passed, including anything after "-", while INTERFACE stores only
        ' the prefix.
        ingenicomodul.cihaz_Esleme(ComboBox1.Text)
    End Sub

    ''' <summary>
    ''' The CheckState is stored as its number, which oku converts back with CInt.
    ''' </summary>
    Private Sub onflag_CheckedChanged(sender As Object, e As EventArgs) Handles onflag.CheckedChanged
        WriteINI("OKCINGENICO", "ONFLAG", CStr(CInt(onflag.CheckState)), Application.StartupPath & "\PosParametre.ini")

    End Sub

    Private Sub satcekmece_CheckedChanged(sender As Object, e As EventArgs) Handles satcekmece.CheckedChanged
        WriteINI("OKCINGENICO", "CEKMECE", CStr(CInt(satcekmece.CheckState)), Application.StartupPath & "\PosParametre.ini")

    End Sub

    ''' <summary>
    ''' This runs on every edit, so each change to the text is written immediately.
    ''' </summary>
    Private Sub fislimittutar_EditValueChanged(sender As Object, e As EventArgs) Handles fislimittutar.EditValueChanged
        WriteINI("OKCINGENICO", "LIMIT", fislimittutar.Text, Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Text without a "-" is saved whole.
        WriteINI("OKCINGENICO", "INTERFACE", Split(ComboBox1.Text, "-")(0), Application.StartupPath & "\PosParametre.ini")

    End Sub

    Private Sub barkodcek_CheckedChanged(sender As Object, e As EventArgs) Handles barkodcek.CheckedChanged
        WriteINI("OKCINGENICO", "BARKOD", CStr(CInt(barkodcek.CheckState)), Application.StartupPath & "\PosParametre.ini")

    End Sub

    ''' <summary>
    ''' Both writes need a real selection, so -1 from a cleared list is skipped. BANK1BKMID is the
    ''' part between the first and second "#", for example "X#123#Y" gives "123". Text without "#"
    ''' makes Split(...)(1) throw after BANK1 has already been written.
    ''' </summary>
    Private Sub posbanka1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles posbanka1.SelectedIndexChanged
        If posbanka1.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK1", CType(posbanka1.SelectedIndex, String), Application.StartupPath & "\PosParametre.ini")
        If posbanka1.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK1BKMID", Split(posbanka1.Text, "#")(1), Application.StartupPath & "\PosParametre.ini")


    End Sub

    ''' <summary>
    ''' Same pattern as posbanka1, for BANK2 and BANK2BKMID. The stored index only picks the same
    ''' bank again if the module sends banks in the same order next time.
    ''' </summary>
    Private Sub posbanka2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles posbanka2.SelectedIndexChanged
        If posbanka2.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK2", CType(posbanka2.SelectedIndex, String), Application.StartupPath & "\PosParametre.ini")
        If posbanka2.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK2BKMID", Split(posbanka2.Text, "#")(1), Application.StartupPath & "\PosParametre.ini")

    End Sub

    Private Sub posbanka3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles posbanka3.SelectedIndexChanged
        If posbanka3.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK3", CType(posbanka3.SelectedIndex, String), Application.StartupPath & "\PosParametre.ini")
        If posbanka3.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK3BKMID", Split(posbanka3.Text, "#")(1), Application.StartupPath & "\PosParametre.ini")

    End Sub

    Private Sub posbanka4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles posbanka4.SelectedIndexChanged
        If posbanka4.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK4", CType(posbanka4.SelectedIndex, String), Application.StartupPath & "\PosParametre.ini")
        If posbanka4.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK4BKMID", Split(posbanka4.Text, "#")(1), Application.StartupPath & "\PosParametre.ini")

    End Sub

    Private Sub posbanka5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles posbanka5.SelectedIndexChanged
        If posbanka5.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK5", CType(posbanka5.SelectedIndex, String), Application.StartupPath & "\PosParametre.ini")
        If posbanka5.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK5BKMID", Split(posbanka5.Text, "#")(1), Application.StartupPath & "\PosParametre.ini")

    End Sub

    Private Sub posbanka6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles posbanka6.SelectedIndexChanged
        If posbanka6.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK6", CType(posbanka6.SelectedIndex, String), Application.StartupPath & "\PosParametre.ini")
        If posbanka6.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK6BKMID", Split(posbanka6.Text, "#")(1), Application.StartupPath & "\PosParametre.ini")

    End Sub

    Private Sub posbanka7_SelectedIndexChanged(sender As Object, e As EventArgs) Handles posbanka7.SelectedIndexChanged
        If posbanka7.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK7", CType(posbanka7.SelectedIndex, String), Application.StartupPath & "\PosParametre.ini")
        If posbanka7.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK7BKMID", Split(posbanka7.Text, "#")(1), Application.StartupPath & "\PosParametre.ini")


    End Sub

    Private Sub posbanka8_SelectedIndexChanged(sender As Object, e As EventArgs) Handles posbanka8.SelectedIndexChanged
        If posbanka8.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK8", CType(posbanka8.SelectedIndex, String), Application.StartupPath & "\PosParametre.ini")
        If posbanka8.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK8BKMID", Split(posbanka8.Text, "#")(1), Application.StartupPath & "\PosParametre.ini")

    End Sub

    Private Sub posbanka9_SelectedIndexChanged(sender As Object, e As EventArgs) Handles posbanka9.SelectedIndexChanged
        If posbanka9.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK9", CType(posbanka9.SelectedIndex, String), Application.StartupPath & "\PosParametre.ini")
        If posbanka9.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK9BKMID", Split(posbanka9.Text, "#")(1), Application.StartupPath & "\PosParametre.ini")


    End Sub

    ''' <summary>
    ''' The last combo follows the same pattern, for BANK10 and BANK10BKMID. When icc_BankaList
    ''' restores a selection, this rewrites the same values.
    ''' </summary>
    Private Sub posbanka10_SelectedIndexChanged(sender As Object, e As EventArgs) Handles posbanka10.SelectedIndexChanged
        If posbanka10.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK10", CType(posbanka10.SelectedIndex, String), Application.StartupPath & "\PosParametre.ini")
        If posbanka10.SelectedIndex > -1 Then Module1.WriteINI("OKCINGENICO", "BANK10BKMID", Split(posbanka10.Text, "#")(1), Application.StartupPath & "\PosParametre.ini")

    End Sub

End Class
