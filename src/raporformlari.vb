' A modal picker for report layout files. Load shows only the tab named by Raporacfiletip, fills
' five lists from the Rap0 to Rap4 folders under the startup path, preselects a layout in each
' list, and restores the screen or printer choice from PosParametre.ini. dosyasec is the single
' exit that commits a choice: it is reached from SimpleButton1, a double-click or Enter in any
' list. It writes rapordosyaadi, Raporfiletip and yazdirmasecimi, saves the output choice back to
' the ini file, and closes the form. Closing any other way leaves rapordosyaadi empty.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports DevExpress.LookAndFeel

Public Class raporformlari
    ''' <summary>
    ''' Escape closes without a choice, just like SimpleButton4, so rapordosyaadi stays as Load left
    ''' it.
    ''' </summary>
    Private Sub raporformlari_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub raporformlari_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Cleared on every load because only dosyasec sets it again, so an empty name after the
        ' form closes means nothing was chosen.
        rapordosyaadi = ""
        ' Each value "0" to "4" shows only the tab with that index. Any other value changes no
        ' tab's visibility and leaves the design-time state.
        If Raporacfiletip = "0" Then
            XtraTabControl1.TabPages(0).PageVisible = True
            XtraTabControl1.TabPages(1).PageVisible = False
            XtraTabControl1.TabPages(2).PageVisible = False
            XtraTabControl1.TabPages(3).PageVisible = False
            XtraTabControl1.TabPages(4).PageVisible = False
            CheckButton1.Visible = True
            CheckButton2.Visible = True
        End If
        If Raporacfiletip = "1" Then
            XtraTabControl1.TabPages(0).PageVisible = False
            XtraTabControl1.TabPages(1).PageVisible = True
            XtraTabControl1.TabPages(2).PageVisible = False
            XtraTabControl1.TabPages(3).PageVisible = False
            XtraTabControl1.TabPages(4).PageVisible = False
            CheckButton1.Visible = True
            CheckButton2.Visible = True
        End If
        If Raporacfiletip = "2" Then
            XtraTabControl1.TabPages(0).PageVisible = False
            XtraTabControl1.TabPages(1).PageVisible = False
            XtraTabControl1.TabPages(2).PageVisible = True
            XtraTabControl1.TabPages(3).PageVisible = False
            XtraTabControl1.TabPages(4).PageVisible = False
            CheckButton1.Visible = True
            CheckButton2.Visible = True
        End If

        If Raporacfiletip = "3" Then
            XtraTabControl1.TabPages(0).PageVisible = False
            XtraTabControl1.TabPages(1).PageVisible = False
            XtraTabControl1.TabPages(2).PageVisible = False
            XtraTabControl1.TabPages(3).PageVisible = True
            XtraTabControl1.TabPages(4).PageVisible = False
            CheckButton1.Visible = True
            CheckButton2.Visible = True
        End If
        If Raporacfiletip = "4" Then
            XtraTabControl1.TabPages(0).PageVisible = False
            XtraTabControl1.TabPages(1).PageVisible = False
            XtraTabControl1.TabPages(2).PageVisible = False
            XtraTabControl1.TabPages(3).PageVisible = False
            XtraTabControl1.TabPages(4).PageVisible = True
            CheckButton1.Visible = True
            CheckButton2.Visible = True
        End If

        ' A missing PRINTTIP key and any value other than "1" or "2" both fall back to
        ' CheckButton1 with Tag "1". Setting Checked here also raises the CheckedChanged handlers
        ' below, which set the same Tag and disable the checked button.
        If ReadINI("PRINTTIP", "Value", Application.StartupPath & "\PosParametre.ini") <> "" Then
            If ReadINI("PRINTTIP", "Value", Application.StartupPath & "\PosParametre.ini") = "1" Then
                CheckButton1.Checked = True
                CheckButton2.Checked = False
                CheckButton1.Tag = "1"
            ElseIf ReadINI("PRINTTIP", "Value", Application.StartupPath & "\PosParametre.ini") = "2" Then
                CheckButton1.Checked = False
                CheckButton2.Checked = True
                CheckButton1.Tag = "2"
            Else
                CheckButton1.Checked = True
                CheckButton2.Checked = False
                CheckButton1.Tag = "1"
            End If
        Else
            CheckButton1.Checked = True
            CheckButton2.Checked = False
            CheckButton1.Tag = "1"
        End If
        ' The lists must be filled before the preselection below, because IndexOf searches their
        ' items.
        dosyayukle()
        ' Each list starts on the layout that the settings name (the invoice's and the information
        ' slip's), else on its folder's first by name (RstRapor.rapordosyasi).
        Dim ayarlar As String() = {"", paramfaturafisi, parambilgifisi, "", ""}
        Dim listeler As DevExpress.XtraEditors.ListBoxControl() = {l1, l2, l3, l4, l5}
        ' If the name returned for list i is not among its items, IndexOf gives -1 and the list
        ' has no selection. dosyasec then does nothing until the user picks one.
        For i = 0 To 4
            listeler(i).SelectedIndex = listeler(i).Items.IndexOf(Path.GetFileNameWithoutExtension(RstRapor.rapordosyasi(CStr(i), ayarlar(i))))
        Next
    End Sub
    ''' <summary>
    ''' Each folder is read in its own Try, so a missing or unreadable Rap folder leaves only its
    ''' own list empty and the others still fill.
    ''' </summary>
    Sub dosyayukle()
        Dim turdosya As FileInfo
        Try
            ' Folder RapN feeds the list on tab N: Rap0 to l1, and so on up to Rap4 to l5. Names
            ' lose their extension, so two files that differ only by extension show twice.
            For Each dosya As String In IO.Directory.GetFiles(Application.StartupPath & "\Rap0")
                turdosya = New FileInfo(dosya)
                l1.Items.Add(System.IO.Path.GetFileNameWithoutExtension(turdosya.Name))
            Next
        Catch

        End Try
        Try
            For Each dosya As String In IO.Directory.GetFiles(Application.StartupPath & "\Rap1")
                turdosya = New FileInfo(dosya)
                l2.Items.Add(System.IO.Path.GetFileNameWithoutExtension(turdosya.Name))
            Next
        Catch

        End Try
        Try
            For Each dosya As String In IO.Directory.GetFiles(Application.StartupPath & "\Rap2")
                turdosya = New FileInfo(dosya)
                l3.Items.Add(System.IO.Path.GetFileNameWithoutExtension(turdosya.Name))
            Next
        Catch

        End Try
        Try
            For Each dosya As String In IO.Directory.GetFiles(Application.StartupPath & "\Rap3")
                turdosya = New FileInfo(dosya)
                l4.Items.Add(System.IO.Path.GetFileNameWithoutExtension(turdosya.Name))
            Next
        Catch

        End Try
        Try
            For Each dosya As String In IO.Directory.GetFiles(Application.StartupPath & "\Rap4")
                turdosya = New FileInfo(dosya)
                l5.Items.Add(System.IO.Path.GetFileNameWithoutExtension(turdosya.Name))
            Next
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Cancel: closes without touching rapordosyaadi, Raporfiletip or the ini file.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As System.EventArgs) Handles SimpleButton4.Click
        Me.Close()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As System.EventArgs) Handles SimpleButton1.Click
        dosyasec()
    End Sub
    ''' <summary>
    ''' The selected tab index decides which list is read and which Raporfiletip is set.
    ''' </summary>
    Sub dosyasec()
        ' With no layout chosen on the shown tab, nothing is done and the form stays open.
        If XtraTabControl1.SelectedTabPageIndex < 0 OrElse {l1, l2, l3, l4, l5}(XtraTabControl1.SelectedTabPageIndex).SelectedItem Is Nothing Then Return
        ' Raporfiletip records the tab index as text, matching the Rap folder its list came from.
        ' For example, picking "X" on tab 2 gives rapordosyaadi "X" and Raporfiletip "2" (folder
        ' Rap2).
        If XtraTabControl1.SelectedTabPageIndex = 0 Then
            rapordosyaadi = l1.SelectedItem.ToString
            Raporfiletip = "0"
        End If
        If XtraTabControl1.SelectedTabPageIndex = 1 Then
            rapordosyaadi = l2.SelectedItem.ToString
            Raporfiletip = "1"
        End If
        If XtraTabControl1.SelectedTabPageIndex = 2 Then
            rapordosyaadi = l3.SelectedItem.ToString
            Raporfiletip = "2"
        End If
        If XtraTabControl1.SelectedTabPageIndex = 3 Then
            rapordosyaadi = l4.SelectedItem.ToString
            Raporfiletip = "3"
        End If
        If XtraTabControl1.SelectedTabPageIndex = 4 Then
            rapordosyaadi = l5.SelectedItem.ToString
            Raporfiletip = "4"
        End If

        ' CheckButton1.Tag holds the choice for both buttons. Writing it to the ini file lets the
        ' next Load preselect the same button.
        yazdirmasecimi = CStr(CheckButton1.Tag)
        WriteINI("PRINTTIP", "Value", CStr(CheckButton1.Tag), Application.StartupPath & "\PosParametre.ini")

        ' Only reached after a layout was taken, so closing here always leaves a non-empty
        ' rapordosyaadi.
        Me.Close()
    End Sub


    ''' <summary>
    ''' A double-click on an empty part of the list reaches dosyasec with no selection, and its
    ''' guard then returns without closing.
    ''' </summary>
    Private Sub l1_DoubleClick1(sender As Object, e As System.EventArgs) Handles l1.DoubleClick
        dosyasec()
    End Sub

    Private Sub l2_DoubleClick(sender As Object, e As System.EventArgs) Handles l2.DoubleClick
        dosyasec()
    End Sub

    Private Sub l3_DoubleClick(sender As Object, e As System.EventArgs) Handles l3.DoubleClick
        dosyasec()
    End Sub

    Private Sub l4_DoubleClick(sender As Object, e As System.EventArgs) Handles l4.DoubleClick
        dosyasec()
    End Sub

    Private Sub l5_DoubleClick(sender As Object, e As System.EventArgs) Handles l5.DoubleClick
        dosyasec()
    End Sub

    ''' <summary>
    ''' Enter commits the highlighted item, the same as a double-click or SimpleButton1.
    ''' </summary>
    Private Sub l1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles l1.KeyDown
        If e.KeyCode = Keys.Enter Then
            dosyasec()
        End If
    End Sub

    Private Sub l2_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles l2.KeyDown
        If e.KeyCode = Keys.Enter Then
            dosyasec()
        End If
    End Sub

    Private Sub l3_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles l3.KeyDown
        If e.KeyCode = Keys.Enter Then
            dosyasec()
        End If
    End Sub

    Private Sub l4_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles l4.KeyDown
        If e.KeyCode = Keys.Enter Then
            dosyasec()
        End If
    End Sub

    Private Sub l5_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles l5.KeyDown
        If e.KeyCode = Keys.Enter Then
            dosyasec()
        End If
    End Sub

    ''' <summary>
    ''' With the handler below, the two buttons act like radio buttons. The checked one is disabled
    ''' so it can't be clicked off, and Tag keeps "1" for screen or "2" for printer. Only the button
    ''' being checked acts; the other's unchecking does nothing more.
    ''' </summary>
    Private Sub CheckButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckButton1.CheckedChanged
        If Not CheckButton1.Checked Then Return
        CheckButton1.Enabled = False
        CheckButton2.Enabled = True
        ' Unchecking CheckButton2 raises its handler, which returns at once because it is no
        ' longer checked. That early return stops the two handlers from toggling each other.
        CheckButton2.Checked = False
        CheckButton1.Tag = "1"

    End Sub

    ''' <summary>
    ''' Mirror of the handler above for the second button.
    ''' </summary>
    Private Sub CheckButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckButton2.CheckedChanged
        If Not CheckButton2.Checked Then Return
        CheckButton2.Enabled = False
        CheckButton1.Enabled = True
        CheckButton1.Checked = False
        ' The choice is written into CheckButton1.Tag, not CheckButton2.Tag, because dosyasec
        ' reads only CheckButton1.Tag.
        CheckButton1.Tag = "2"
    End Sub

End Class
