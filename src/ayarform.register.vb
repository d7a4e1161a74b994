' Keeps the form's settings in step with section OKCINGENICO of PosParametre.ini in the
' application folder. oku loads saved values into the controls, and each change or close handler
' writes its control's value back at once, so there is no separate save step. The device, bank and
' department lists are filled one item at a time through the public icc_ methods.
' icc_BankaListClear has to run before icc_BankaList, so that index 0 of every bank list is a
' blank entry, and each added bank re-applies the stored BANKn index. SimpleButton5 and
' SimpleButton6 hand control to ingenicomodul to list and pair devices.
Partial Public Class ayarform
    Inherits DevExpress.XtraEditors.XtraForm

#Region "INGENICOMODULE"
    ''' <summary>
    ''' Loads saved values from the INI into the controls. The first five settings each sit in their
    ''' own Try, so a bad value leaves only that control unchanged and the rest still load. For
    ''' example, CInt of an empty or non-numeric string throws.
    ''' </summary>
    Public Sub oku()
        Try
            ComboBox1.Text = ReadINI("OKCINGENICO", "INTERFACE", Application.StartupPath & "\PosParametre.ini")
        Catch
        End Try

        Try
            fislimittutar.Text = ReadINI("OKCINGENICO", "LIMIT", Application.StartupPath & "\PosParametre.ini")
        Catch
        End Try

        Try
            ' The stored number is cast straight back to CheckState, matching the CInt(CheckState)
            ' that onflag_CheckedChanged writes: 0 is unchecked, 1 checked and 2 indeterminate.
            onflag.CheckState = CInt(ReadINI("OKCINGENICO", "ONFLAG", Application.StartupPath & "\PosParametre.ini"))
        Catch
        End Try

        Try
            satcekmece.CheckState = CInt(ReadINI("OKCINGENICO", "CEKMECE", Application.StartupPath & "\PosParametre.ini"))
        Catch
        End Try

        Try
            barkodcek.CheckState = CInt(ReadINI("OKCINGENICO", "BARKOD", Application.StartupPath & "\PosParametre.ini"))
        Catch
        End Try

        ' All ten THSBANKNOn keys and bankdef share one Try, so an exception on any of them skips
        ' every key after it. An empty key is skipped and leaves the lookup's current value in
        ' place. Each key is read twice, once to test it and once to assign it.
        Try
            If ReadINI("OKCINGENICO", "THSBANKNO1", Application.StartupPath & "\PosParametre.ini") <> "" Then
                rposbanka1.EditValue = ReadINI("OKCINGENICO", "THSBANKNO1", Application.StartupPath & "\PosParametre.ini")
            End If

            If ReadINI("OKCINGENICO", "THSBANKNO2", Application.StartupPath & "\PosParametre.ini") <> "" Then
                rposbanka2.EditValue = ReadINI("OKCINGENICO", "THSBANKNO2", Application.StartupPath & "\PosParametre.ini")
            End If

            If ReadINI("OKCINGENICO", "THSBANKNO3", Application.StartupPath & "\PosParametre.ini") <> "" Then
                rposbanka3.EditValue = ReadINI("OKCINGENICO", "THSBANKNO3", Application.StartupPath & "\PosParametre.ini")
            End If

            If ReadINI("OKCINGENICO", "THSBANKNO4", Application.StartupPath & "\PosParametre.ini") <> "" Then
                rposbanka4.EditValue = ReadINI("OKCINGENICO", "THSBANKNO4", Application.StartupPath & "\PosParametre.ini")
            End If

            If ReadINI("OKCINGENICO", "THSBANKNO5", Application.StartupPath & "\PosParametre.ini") <> "" Then
                rposbanka5.EditValue = ReadINI("OKCINGENICO", "THSBANKNO5", Application.StartupPath & "\PosParametre.ini")
            End If

            If ReadINI("OKCINGENICO", "THSBANKNO6", Application.StartupPath & "\PosParametre.ini") <> "" Then
                rposbanka6.EditValue = ReadINI("OKCINGENICO", "THSBANKNO6", Application.StartupPath & "\PosParametre.ini")
            End If

            If ReadINI("OKCINGENICO", "THSBANKNO7", Application.StartupPath & "\PosParametre.ini") <> "" Then
                rposbanka7.EditValue = ReadINI("OKCINGENICO", "THSBANKNO7", Application.StartupPath & "\PosParametre.ini")
            End If

            If ReadINI("OKCINGENICO", "THSBANKNO8", Application.StartupPath & "\PosParametre.ini") <> "" Then
                rposbanka8.EditValue = ReadINI("OKCINGENICO", "THSBANKNO8", Application.StartupPath & "\PosParametre.ini")
            End If

            If ReadINI("OKCINGENICO", "THSBANKNO9", Application.StartupPath & "\PosParametre.ini") <> "" Then
                rposbanka9.EditValue = ReadINI("OKCINGENICO", "THSBANKNO9", Application.StartupPath & "\PosParametre.ini")
            End If

            If ReadINI("OKCINGENICO", "THSBANKNO10", Application.StartupPath & "\PosParametre.ini") <> "" Then
                rposbanka10.EditValue = ReadINI("OKCINGENICO", "THSBANKNO10", Application.StartupPath & "\PosParametre.ini")
            End If

            ' An empty bankdef falls back to "1". Any other text is assigned as stored.
            If ReadINI("OKCINGENICO", "bankdef", Application.StartupPath & "\PosParametre.ini") = "" Then
                bankdef.EditValue = "1"
            Else
                bankdef.EditValue = ReadINI("OKCINGENICO", "bankdef", Application.StartupPath & "\PosParametre.ini")
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Adds one device entry and reruns cihazsec after every add. The stored interface is then
    ''' selected as soon as its entry arrives, in whatever order the entries come.
    ''' </summary>
    Public Sub icc_Cihazlist(ByVal list As String)
        ComboBox1.Items.Add(list)

        cihazsec()
    End Sub

    ''' <summary>
    ''' Clears listBox1, which icc_Error and icc_Message fill, and listBox2, which icc_DepartmanList
    ''' fills. It is the only place in this file that empties them.
    ''' </summary>
    Public Sub icc_Esleme(ByVal Esleme As Boolean)
        listBox1.Items.Clear()
        listBox2.Items.Clear()
    End Sub

    ''' <summary>
    ''' Resets each of the ten bank lists to a single blank item. This blank at index 0 shifts every
    ''' real bank to index 1 and up, and a stored BANKn of 0 selects it. It must therefore run
    ''' before the icc_BankaList calls, or the stored indexes point one item off.
    ''' </summary>
    Public Sub icc_BankaListClear()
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

        posbanka1.Items.Add("")
        posbanka2.Items.Add("")
        posbanka3.Items.Add("")
        posbanka4.Items.Add("")
        posbanka5.Items.Add("")
        posbanka6.Items.Add("")
        posbanka7.Items.Add("")
        posbanka8.Items.Add("")
        posbanka9.Items.Add("")
        posbanka10.Items.Add("")
    End Sub

    ''' <summary>
    ''' Appends one bank to all ten lists, then re-applies every stored BANKn index. On Error Resume
    ''' Next skips each failing statement. While a list is still shorter than its stored index,
    ''' setting SelectedIndex throws and is ignored, and a later call succeeds once the list is long
    ''' enough. Example: BANK3 = "2". After the blank and the first bank the list has 2 items and
    ''' index 2 fails; after the second bank it has 3 items and the second bank is selected.
    ''' </summary>
    Public Sub icc_BankaList(ByVal value As String)
        On Error Resume Next

        posbanka1.Items.Add(value)
        posbanka2.Items.Add(value)
        posbanka3.Items.Add(value)
        posbanka4.Items.Add(value)
        posbanka5.Items.Add(value)
        posbanka6.Items.Add(value)
        posbanka7.Items.Add(value)
        posbanka8.Items.Add(value)
        posbanka9.Items.Add(value)
        posbanka10.Items.Add(value)

        ' A non-numeric BANKn makes CInt throw. The statement is skipped and that list keeps its
        ' current selection.
        If ReadINI("OKCINGENICO", "BANK1", Application.StartupPath & "\PosParametre.ini") <> "" Then
            posbanka1.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK1", Application.StartupPath & "\PosParametre.ini"))
        End If


        If ReadINI("OKCINGENICO", "BANK2", Application.StartupPath & "\PosParametre.ini") <> "" Then
            posbanka2.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK2", Application.StartupPath & "\PosParametre.ini"))
        End If

        If ReadINI("OKCINGENICO", "BANK3", Application.StartupPath & "\PosParametre.ini") <> "" Then
            posbanka3.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK3", Application.StartupPath & "\PosParametre.ini"))
        End If

        If ReadINI("OKCINGENICO", "BANK4", Application.StartupPath & "\PosParametre.ini") <> "" Then
            posbanka4.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK4", Application.StartupPath & "\PosParametre.ini"))
        End If

        If ReadINI("OKCINGENICO", "BANK5", Application.StartupPath & "\PosParametre.ini") <> "" Then
            posbanka5.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK5", Application.StartupPath & "\PosParametre.ini"))
        End If

        If ReadINI("OKCINGENICO", "BANK6", Application.StartupPath & "\PosParametre.ini") <> "" Then
            posbanka6.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK6", Application.StartupPath & "\PosParametre.ini"))
        End If

        If ReadINI("OKCINGENICO", "BANK7", Application.StartupPath & "\PosParametre.ini") <> "" Then
            posbanka7.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK7", Application.StartupPath & "\PosParametre.ini"))
        End If

        If ReadINI("OKCINGENICO", "BANK8", Application.StartupPath & "\PosParametre.ini") <> "" Then
            posbanka8.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK8", Application.StartupPath & "\PosParametre.ini"))
        End If

        If ReadINI("OKCINGENICO", "BANK9", Application.StartupPath & "\PosParametre.ini") <> "" Then
            posbanka9.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK9", Application.StartupPath & "\PosParametre.ini"))
        End If

        If ReadINI("OKCINGENICO", "BANK10", Application.StartupPath & "\PosParametre.ini") <> "" Then
            posbanka10.SelectedIndex = CInt(ReadINI("OKCINGENICO", "BANK10", Application.StartupPath & "\PosParametre.ini"))
        End If
    End Sub

    Public Sub icc_DepartmanListClear()

    End Sub

    Public Sub icc_DepartmanList(ByVal list As String)
        ' Departments only accumulate here, in arrival order.
        listBox2.Items.Add(list)
    End Sub

    Public Sub icc_Error(ByVal Err As String)
        ' Errors and messages go to the same list in the order they arrive, so both kinds appear
        ' interleaved.
        listBox1.Items.Add(Err)
    End Sub

    Public Sub icc_Message(ByVal msg As String)
        listBox1.Items.Add(msg)
    End Sub

    ''' <summary>
    ''' Selects the device whose text before the first "-" equals the stored INTERFACE, the same
    ''' prefix that ComboBox1_DropDownClosed saves. The loop does not stop at a match, so among
    ''' duplicates the last one wins. With no match, the current selection is left as it is.
    ''' Example: a stored "COM3" matches the item "COM3-X" but not "COM30-X".
    ''' </summary>
    Public Sub cihazsec()
        Dim posport = ReadINI("OKCINGENICO", "INTERFACE", Application.StartupPath & "\PosParametre.ini")

        For i As Integer = 0 To ComboBox1.Items.Count - 1
            If Split(CStr(ComboBox1.Items(i)), "-")(0) = posport Then
                ComboBox1.SelectedIndex = i
            End If
        Next
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        ' The device list is emptied before start is called, so afterwards it holds only entries
        ' added after this click.
        ComboBox1.Items.Clear()
        ingenicomodul.start()
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        ' Passes the full combo text including everything after "-", whereas the INI keeps only
        ' the part before it.
        ingenicomodul.cihaz_Esleme(ComboBox1.Text)
    End Sub

    Private Sub ComboBox1_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDownClosed
        ' Saves only the text before the first "-", which cihazsec compares against. VB Split of
        ' empty text returns one empty element, so closing with nothing shown stores "" rather
        ' than throwing.
        WriteINI("OKCINGENICO", "INTERFACE", Split(ComboBox1.Text, "-")(0), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub onflag_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onflag.CheckedChanged
        ' CheckState is stored as its integer (0, 1 or 2) so that oku can cast it straight back.
        WriteINI("OKCINGENICO", "ONFLAG", CStr(CInt(onflag.CheckState)), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub satcekmece_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles satcekmece.CheckedChanged
        WriteINI("OKCINGENICO", "CEKMECE", CStr(CInt(satcekmece.CheckState)), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub barkodcek_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles barkodcek.CheckedChanged
        WriteINI("OKCINGENICO", "BARKOD", CStr(CInt(barkodcek.CheckState)), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub fislimittutar_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles fislimittutar.EditValueChanged
        ' Runs on every edit-value change, so LIMIT is rewritten while the user types and holds
        ' the text exactly as entered.
        WriteINI("OKCINGENICO", "LIMIT", fislimittutar.Text, Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub bankdef_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bankdef.SelectedIndexChanged
        ' Written on every selection change. oku restores it and substitutes "1" when it is empty.
        WriteINI("OKCINGENICO", "bankdef", CStr(bankdef.EditValue), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub posbanka1_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles posbanka1.DropDownClosed
        If posbanka1.SelectedIndex > -1 Then
            WriteINI("OKCINGENICO", "BANK1", CStr(posbanka1.SelectedIndex), Application.StartupPath & "\PosParametre.ini")
            ' Item texts carry the id after a "#". The piece between the first and second "#" is
            ' stored as BANKBKMIDn, next to the index in BANKn; the blank first entry stores 0 and "".
            WriteINI("OKCINGENICO", "BANKBKMID1", Split(posbanka1.Text & "#", "#")(1), Application.StartupPath & "\PosParametre.ini")
        End If
    End Sub

    Private Sub posbanka2_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles posbanka2.DropDownClosed
        ' BANKn and BANKBKMIDn are written as a pair, as for list 1 only while an item is selected;
        ' after this handler both keys describe the same chosen item.
        If posbanka2.SelectedIndex > -1 Then
            WriteINI("OKCINGENICO", "BANK2", CStr(posbanka2.SelectedIndex), Application.StartupPath & "\PosParametre.ini")
            WriteINI("OKCINGENICO", "BANKBKMID2", Split(posbanka2.Text & "#", "#")(1), Application.StartupPath & "\PosParametre.ini")
        End If
    End Sub

    Private Sub posbanka3_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles posbanka3.DropDownClosed
        ' Appending "#" before splitting keeps element 1 present even when the text has no "#", so
        ' a blank or plain item yields "" instead of an index error. Example: "Bank#123" becomes
        ' "Bank#123#", which splits into "Bank", "123" and "", and "123" is stored.
        If posbanka3.SelectedIndex > -1 Then
            WriteINI("OKCINGENICO", "BANK3", CStr(posbanka3.SelectedIndex), Application.StartupPath & "\PosParametre.ini")
            WriteINI("OKCINGENICO", "BANKBKMID3", Split(posbanka3.Text & "#", "#")(1), Application.StartupPath & "\PosParametre.ini")
        End If
    End Sub

    Private Sub posbanka4_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles posbanka4.DropDownClosed
        If posbanka4.SelectedIndex > -1 Then
            WriteINI("OKCINGENICO", "BANK4", CStr(posbanka4.SelectedIndex), Application.StartupPath & "\PosParametre.ini")
            WriteINI("OKCINGENICO", "BANKBKMID4", Split(posbanka4.Text & "#", "#")(1), Application.StartupPath & "\PosParametre.ini")
        End If
    End Sub

    Private Sub posbanka5_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles posbanka5.DropDownClosed
        If posbanka5.SelectedIndex > -1 Then
            WriteINI("OKCINGENICO", "BANK5", CStr(posbanka5.SelectedIndex), Application.StartupPath & "\PosParametre.ini")
            WriteINI("OKCINGENICO", "BANKBKMID5", Split(posbanka5.Text & "#", "#")(1), Application.StartupPath & "\PosParametre.ini")
        End If
    End Sub

    Private Sub posbanka6_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles posbanka6.DropDownClosed
        If posbanka6.SelectedIndex > -1 Then
            WriteINI("OKCINGENICO", "BANK6", CStr(posbanka6.SelectedIndex), Application.StartupPath & "\PosParametre.ini")
            WriteINI("OKCINGENICO", "BANKBKMID6", Split(posbanka6.Text & "#", "#")(1), Application.StartupPath & "\PosParametre.ini")
        End If
    End Sub

    Private Sub posbanka7_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles posbanka7.DropDownClosed
        If posbanka7.SelectedIndex > -1 Then
            WriteINI("OKCINGENICO", "BANK7", CStr(posbanka7.SelectedIndex), Application.StartupPath & "\PosParametre.ini")
            WriteINI("OKCINGENICO", "BANKBKMID7", Split(posbanka7.Text & "#", "#")(1), Application.StartupPath & "\PosParametre.ini")
        End If
    End Sub

    Private Sub posbanka8_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles posbanka8.DropDownClosed
        If posbanka8.SelectedIndex > -1 Then
            WriteINI("OKCINGENICO", "BANK8", CStr(posbanka8.SelectedIndex), Application.StartupPath & "\PosParametre.ini")
            WriteINI("OKCINGENICO", "BANKBKMID8", Split(posbanka8.Text & "#", "#")(1), Application.StartupPath & "\PosParametre.ini")
        End If
    End Sub

    Private Sub posbanka9_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles posbanka9.DropDownClosed
        If posbanka9.SelectedIndex > -1 Then
            WriteINI("OKCINGENICO", "BANK9", CStr(posbanka9.SelectedIndex), Application.StartupPath & "\PosParametre.ini")
            WriteINI("OKCINGENICO", "BANKBKMID9", Split(posbanka9.Text & "#", "#")(1), Application.StartupPath & "\PosParametre.ini")
        End If
    End Sub

    ''' <summary>
    ''' With the selection check, only a real choice overwrites BANK10 and BANKBKMID10. A closed
    ''' drop-down with no selection leaves both keys as they were.
    ''' </summary>
    Private Sub posbanka10_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles posbanka10.DropDownClosed
        If posbanka10.SelectedIndex > -1 Then
            WriteINI("OKCINGENICO", "BANK10", CStr(posbanka10.SelectedIndex), Application.StartupPath & "\PosParametre.ini")
            WriteINI("OKCINGENICO", "BANKBKMID10", Split(posbanka10.Text & "#", "#")(1), Application.StartupPath & "\PosParametre.ini")
        End If
    End Sub

    ''' <summary>
    ''' THSBANKNOn is written whenever its lookup popup closes, even if the value did not change.
    ''' oku restores only non-empty values, so an empty saved value leaves the lookup as it was on
    ''' load.
    ''' </summary>
    Private Sub rposbanka1_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles rposbanka1.Closed
        WriteINI("OKCINGENICO", "THSBANKNO1", CStr(rposbanka1.EditValue), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub rposbanka2_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles rposbanka2.Closed
        WriteINI("OKCINGENICO", "THSBANKNO2", CStr(rposbanka2.EditValue), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub rposbanka3_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles rposbanka3.Closed
        WriteINI("OKCINGENICO", "THSBANKNO3", CStr(rposbanka3.EditValue), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub rposbanka4_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles rposbanka4.Closed
        WriteINI("OKCINGENICO", "THSBANKNO4", CStr(rposbanka4.EditValue), Application.StartupPath & "\PosParametre.ini")

    End Sub

    Private Sub rposbanka5_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles rposbanka5.Closed
        WriteINI("OKCINGENICO", "THSBANKNO5", CStr(rposbanka5.EditValue), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub rposbanka6_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles rposbanka6.Closed
        WriteINI("OKCINGENICO", "THSBANKNO6", CStr(rposbanka6.EditValue), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub rposbanka7_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles rposbanka7.Closed
        WriteINI("OKCINGENICO", "THSBANKNO7", CStr(rposbanka7.EditValue), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub rposbanka8_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles rposbanka8.Closed
        WriteINI("OKCINGENICO", "THSBANKNO8", CStr(rposbanka8.EditValue), Application.StartupPath & "\PosParametre.ini")
    End Sub

    Private Sub rposbanka9_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles rposbanka9.Closed
        WriteINI("OKCINGENICO", "THSBANKNO9", CStr(rposbanka9.EditValue), Application.StartupPath & "\PosParametre.ini")
    End Sub

    ''' <summary>
    ''' The ten keys written by these handlers are the same ten that oku reads inside its shared
    ''' Try.
    ''' </summary>
    Private Sub rposbanka10_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles rposbanka10.Closed
        WriteINI("OKCINGENICO", "THSBANKNO10", CStr(rposbanka10.EditValue), Application.StartupPath & "\PosParametre.ini")
    End Sub

#End Region


End Class
