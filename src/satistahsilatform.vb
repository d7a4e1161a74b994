' Takes payment for one receipt in a dialog. The receipt total and the customer's points arrive in
' the form's Tag. The cashier types an amount into one field and books it as cash, card or
' on-account credit. Each booking adds to its running total (tahsilatnakit, tahsilatbanka,
' tahsilatveresiye), recomputes the paid and remaining amounts, and refills the amount field with
' the remainder. When the three totals reach the receipt total exactly, tahsilatyapildimi is set
' to "1" and the dialog closes. Escape or the cancel button close it without setting that flag.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars


Public Class satistahsilatform


    Dim data1 As New DataTable
    Dim islemtipi As String = ""
    Dim fistipi As String = ""
    Dim fistutar As Double = 0
    Dim mustoplampuan As Double = 0
    Dim muspuantutar As Double = 0
    Dim nakitpara As Double = 0
    Dim paraustu As Double = 0
    Dim parafarki As Double = 0
    Dim nerdengeldi As String = ""
    Dim kkgelentutar As Double = 0
    Dim nktgelentutar As Double = 0
    Dim nakitalinacaktutar As Double = 0

    Dim okcflag As String = ""

    Dim cekmece As String = ""
    Dim barkodyaz As String = ""
    Dim okcislemtipi As String = "1"
    Dim kapatflag As Integer = 0
    Dim secilenkredisatistipi As String
    Dim banka1bkmid As String = "0"
    Dim banka2bkmid As String = "0"
    Dim banka3bkmid As String = "0"
    Dim toplamodeme As Double = 0

    Dim nakitvartutar As Double = 0
    Dim kredivartutar As Double = 0

    Dim okcfisno As String = ""

    Private Sub SimpleButton17_Click(sender As Object, e As EventArgs) Handles SimpleButton17.Click


        ' The keypad buttons have AllowFocus = False, so focus stays on the amount field. Each button
        ' types into it, replacing the selection as a keystroke would (SendKeys does not reach the
        ' field under Mono).
        kkkalantutar.SelectedText = ","

    End Sub

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click

        kkkalantutar.SelectedText = "0"

    End Sub

    Private Sub SimpleButton22_Click(sender As Object, e As EventArgs) Handles SimpleButton22.Click

        kkkalantutar.SelectedText = "1"

    End Sub

    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click

        kkkalantutar.SelectedText = "2"


    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click

        kkkalantutar.SelectedText = "3"

    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        kkkalantutar.SelectedText = "4"

    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        kkkalantutar.SelectedText = "5"

    End Sub

    Private Sub SimpleButton12_Click(sender As Object, e As EventArgs) Handles SimpleButton12.Click
        kkkalantutar.SelectedText = "6"

    End Sub

    Private Sub SimpleButton13_Click(sender As Object, e As EventArgs) Handles SimpleButton13.Click
        kkkalantutar.SelectedText = "7"

    End Sub

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click

        kkkalantutar.SelectedText = "8"
    End Sub

    Private Sub SimpleButton15_Click(sender As Object, e As EventArgs) Handles SimpleButton15.Click
        kkkalantutar.SelectedText = "9"


    End Sub

    ''' <summary>
    ''' Closes without touching tahsilatyapildimi or any running total, so amounts booked before
    ''' cancelling stay in those totals.
    ''' </summary>
    Private Sub kredivazgecbuton_Click(sender As Object, e As EventArgs) Handles kredivazgecbuton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' F2 books cash and F4 books card through PerformClick, so the shortcuts run the same checks
    ''' as the buttons. F6 puts the cursor back in the amount field with its text selected, ready to
    ''' be overwritten.
    ''' </summary>
    Private Sub satistahsilatform_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        Else
            If e.KeyCode = Keys.F2 Then
                SimpleButton2.PerformClick()
            Else
                If e.KeyCode = Keys.F4 Then
                    SimpleButton6.PerformClick()
                Else
                    If e.KeyCode = Keys.F6 Then
                        kkkalantutar.Select()
                        kkkalantutar.SelectAll()
                    Else
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub satistahsilatform_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckForIllegalCrossThreadCalls = False

        ' Tag must hold at least four parts separated by "<>", with parts 2 and 3 numeric;
        ' otherwise Split(...)(n) or CDbl throws while the form is loading. For example,
        ' "x<>1234<>150,50<>12" gives receipt 1234, total 150,50 and points 12.
        okcfisno = Split(CStr(Me.Tag), "<>")(1)
        fistutar = CDbl(Split(CStr(Me.Tag), "<>")(2))
        muspuantutar = CDbl(Split(CStr(Me.Tag), "<>")(3))

        netlabel2.Text = fistutar.ToString("n2")
        ' The remaining balance and the amount field both start at the full total, so pressing F2
        ' right away books the whole receipt as cash.
        kalantutar.Text = fistutar.ToString("n2")
        kkkalantutar.Text = fistutar.ToString("n2")
        muspuan.Text = muspuantutar.ToString("n2")
        ' Selecting all lets the first keypad press or keystroke replace the prefilled amount
        ' instead of appending to it.
        kkkalantutar.Select()
        kkkalantutar.SelectAll()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' An empty, non-numeric, zero or negative amount only returns focus. Nothing is booked.
        If Not IsNumeric(kkkalantutar.Text) OrElse CDbl(kkkalantutar.Text) <= 0 Then
            kkkalantutar.Select()
            kkkalantutar.SelectAll()
            Return
        End If
        ' Cash above the balance is change: only the balance is booked, the rest is handed back.
        tahsilatgirilenNakit = CDbl(kkkalantutar.Text)
        tahsilatparaustu = Math.Max(0, Math.Round(tahsilatgirilenNakit - CDbl(kalantutar.Text), 2))
        ' Worked example: the balance is 100,00 and 120,00 is entered. The change is max(0, 120 -
        ' 100) = 20, so cash grows by 120 - 20 = 100. Paid becomes 100,00, which equals the total,
        ' and the dialog closes.
        tahsilatnakit = Math.Round(tahsilatnakit + tahsilatgirilenNakit - tahsilatparaustu, 2)
        SimpleButton2.Text = "Nakit (F2)" & vbCrLf & Format(tahsilatnakit, "n2")

        ' Paid and remaining are always rebuilt from the three running totals rather than adjusted
        ' step by step. This keeps them consistent however the payments were mixed.
        odenentutar.Text = Math.Round(tahsilatnakit + tahsilatbanka + tahsilatveresiye, 2)

        ' Prefilling the remainder means the next button press settles the rest of the receipt
        ' unless the cashier types a different amount.
        kkkalantutar.Text = Math.Round(fistutar - (tahsilatnakit + tahsilatbanka + tahsilatveresiye), 2)


        kalantutar.Text = Math.Round(fistutar - (tahsilatnakit + tahsilatbanka + tahsilatveresiye), 2)

        ' The dialog closes only when paid equals the receipt total exactly. Cash above the balance
        ' has been booked as the balance with the rest as change, so it closes too.
        If CDbl(odenentutar.Text) = CDbl(netlabel2.Text) Then
            tahsilatyapildimi = "1"

            Me.Close()

        End If

        kkkalantutar.Select()
        kkkalantutar.SelectAll()
    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        If Not IsNumeric(kkkalantutar.Text) OrElse CDbl(kkkalantutar.Text) <= 0 Then
            kkkalantutar.Select()
            kkkalantutar.SelectAll()
            Return
        End If


        ' Unlike cash, the card amount is added as entered, with no change split off. Example:
        ' total 100,00, card 30,00 gives paid 30,00 and remaining 70,00. The dialog then closes
        ' only when card and the other amounts add up to the total exactly.
        tahsilatbanka = tahsilatbanka + CDbl(kkkalantutar.Text)
        SimpleButton6.Text = "Kredi Kartı (F4)" & vbCrLf & Format(tahsilatbanka, "n2")

        odenentutar.Text = Math.Round(tahsilatnakit + tahsilatbanka + tahsilatveresiye, 2)

        kkkalantutar.Text = Math.Round(fistutar - (tahsilatnakit + tahsilatbanka + tahsilatveresiye), 2)

        kalantutar.Text = Math.Round(fistutar - (tahsilatnakit + tahsilatbanka + tahsilatveresiye), 2)

        ' Both sides hold values rounded to two places: paid comes from Math.Round and the total
        ' from its "n2" text. Floating-point residue from adding the totals therefore does not
        ' block the match.
        If CDbl(odenentutar.Text) = CDbl(netlabel2.Text) Then
            tahsilatyapildimi = "1"
            Me.Close()
        End If

        kkkalantutar.Select()
        kkkalantutar.SelectAll()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If Not IsNumeric(kkkalantutar.Text) OrElse CDbl(kkkalantutar.Text) <= 0 Then
            kkkalantutar.Select()
            kkkalantutar.SelectAll()
            Return
        End If

        ' Credit is accepted only for the whole receipt total in a single entry. A partial amount
        ' shows the warning and books nothing.
        If Not CDbl(kkkalantutar.Text) = CDbl(netlabel2.Text) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Ödemenin Tamamı Veresiye Yapılabilir...", "Dikkat", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            kkkalantutar.Select()
            kkkalantutar.SelectAll()
            Exit Sub
        End If

        ' The check above ensures this adds the full total. Paid then equals the total, so the
        ' dialog closes below, provided no cash or card had been booked yet.
        tahsilatveresiye = tahsilatveresiye + CDbl(kkkalantutar.Text)
        SimpleButton1.Text = "Veresiye (F4)" & vbCrLf & Format(tahsilatveresiye, "n2")

        odenentutar.Text = Math.Round(tahsilatnakit + tahsilatbanka + tahsilatveresiye, 2)

        kkkalantutar.Text = Math.Round(fistutar - (tahsilatnakit + tahsilatbanka + tahsilatveresiye), 2)

        kalantutar.Text = Math.Round(fistutar - (tahsilatnakit + tahsilatbanka + tahsilatveresiye), 2)

        If CDbl(odenentutar.Text) = CDbl(netlabel2.Text) Then
            tahsilatyapildimi = "1"
            Me.Close()
        End If

        kkkalantutar.Select()
        kkkalantutar.SelectAll()
    End Sub

    Private Sub kkkalantutar_TextChanged(sender As Object, e As EventArgs) Handles kkkalantutar.TextChanged
        ' While the amount is being typed it may not be a number yet ("", "-").
        If IsNumeric(kkkalantutar.Text) Then paraustuhesaplama()
    End Sub

    Public Sub paraustuhesaplama()
        Dim parafark As Double = 0

        ' Change is the typed amount minus what is still owed. With no card payment, that is the
        ' whole total. After a card payment, the card amount is taken off first. Example: total
        ' 100,00, card 30,00, typed 80,00 gives 80 - 70 = 10,00 change.
        If tahsilatbanka = 0 Then
            parafark = CDbl(kkkalantutar.Text) - CDbl(netlabel2.Text)
        Else
            parafark = CDbl(kkkalantutar.Text) - (CDbl(netlabel2.Text) - tahsilatbanka)
        End If

        ' Zero or negative differences mean no change is due, so the label resets to the fixed
        ' zero text rather than showing a negative amount.
        If parafark > 0 Then
            paraustulabel.Text = Format(parafark, "n2")
        Else
            paraustulabel.Text = "0,00"
        End If
        ' "Para Üstü" shows only while there is change to give.
        Label5.Visible = parafark > 0
        paraustulabel.Visible = parafark > 0

    End Sub
End Class
