''' <summary>
''' Takes payment for a receipt on an Ingenico cash register through ingenicomodul. Load reads the
''' receipt number, total and customer points from the form's Tag, lists the banks from
''' PosParametre.ini and subscribes to the module's events. Buttons and keys send pipe-delimited
''' payment commands. The device's replies come back through the icc_ handlers, which rebuild the
''' payment grid, update the remaining amount and the shared totals (tahsilatnakit and the others,
''' changed only in odemeayarla), and close the form on PaymentOk. FormClosing blocks closing while
''' payments are listed and nothing was collected; otherwise it cancels the receipt and detaches the
''' handlers.
''' </summary>
Public Class satistahsilatform2
    ''' <summary>
    ''' Backs GridControl1 with the device's payment list. Its columns are built in dataayrla, and
    ''' its rows are replaced by the icc_OdemeListesiClear and icc_OdemeListesi pair.
    ''' </summary>
    Dim data1 As New Data.DataTable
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
    ''' <summary>
    ''' Receipt number taken from field 1 of the Tag in Load, and printed as the barcode footer line
    ''' in OKCSATIS.
    ''' </summary>
    Dim okcfisno As String = ""
    Private Sub SimpleButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton17.Click
        ' The keypad buttons have AllowFocus off, so focus stays on kkkalantutar. Each button
        ' types into the amount field, replacing the selection as a keystroke would (SendKeys
        ' does not reach the field under Mono).
        kkkalantutar.SelectedText = ","
    End Sub

    Private Sub SimpleButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton16.Click
        kkkalantutar.SelectedText = "0"
    End Sub

    Private Sub SimpleButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton22.Click
        kkkalantutar.SelectedText = "1"
    End Sub

    Private Sub SimpleButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton21.Click
        kkkalantutar.SelectedText = "2"
    End Sub

    Private Sub SimpleButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton9.Click
        kkkalantutar.SelectedText = "3"
    End Sub

    Private Sub SimpleButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton10.Click
        kkkalantutar.SelectedText = "4"
    End Sub

    Private Sub SimpleButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton11.Click
        kkkalantutar.SelectedText = "5"
    End Sub

    Private Sub SimpleButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton12.Click
        kkkalantutar.SelectedText = "6"
    End Sub

    Private Sub SimpleButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton13.Click
        kkkalantutar.SelectedText = "7"
    End Sub

    Private Sub SimpleButton14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton14.Click
        kkkalantutar.SelectedText = "8"
    End Sub

    Private Sub SimpleButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton15.Click
        kkkalantutar.SelectedText = "9"
    End Sub

    Private Sub kredivazgecbuton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kredivazgecbuton.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' An empty tahsilatyapildimi means PaymentOk never arrived. If the grid still lists payments,
    ''' the close is refused. Because that branch exits before the RemoveHandler calls, the handlers
    ''' stay attached and the form keeps getting device events.
    ''' </summary>
    Private Sub satistahsilatform2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If tahsilatyapildimi = "" Then
            If GridView1.RowCount > 0 Then
                DevExpress.XtraEditors.XtraMessageBox.Show("Daha Önce Ödemelerin İptal Edilmesi Gerekir.", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
                e.Cancel = True
                kkkalantutar.Focus()
                kkkalantutar.SelectAll()
                Exit Sub
            Else
                ' With no payments made, leaving the form cancels the open receipt on the device.
                ingenicomodul.Send("fisiptal|")
            End If
        End If
        ' These must match the AddHandler calls in Load one for one. If a handler stays attached,
        ' the module keeps calling into a form that has been closed.
        RemoveHandler ingenicomodul.icc_Message, AddressOf icc_Message
        RemoveHandler ingenicomodul.icc_AlertMessage, AddressOf icc_AlertMessage
        RemoveHandler ingenicomodul.icc_FisBilgileri, AddressOf icc_FisBilgileri
        RemoveHandler ingenicomodul.icc_OdemeListesiClear, AddressOf icc_OdemeListesiClear
        RemoveHandler ingenicomodul.icc_OdemeListesi, AddressOf icc_OdemeListesi
    End Sub

    Private Sub satistahsilatform2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    ''' <summary>
    ''' Escape goes through Close, so the FormClosing guard still applies. F2 and F4 reuse the cash
    ''' and card buttons with their validation, and F6 puts focus back on the amount field.
    ''' </summary>
    Private Sub satistahsilatform2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
            Exit Sub
        End If
        If e.KeyCode = Keys.F2 Then
            SimpleButton2.PerformClick()
            Exit Sub
        End If
        If e.KeyCode = Keys.F4 Then
            SimpleButton6.PerformClick()
            Exit Sub
        End If
        If e.KeyCode = Keys.F6 Then
            kkkalantutar.Select()
            kkkalantutar.SelectAll()
            Exit Sub
        End If
    End Sub
    Private Sub satistahsilatform2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Turns off the cross-thread check, so the icc_ handlers can set control text directly
        ' even if the module raises its events on another thread.
        CheckForIllegalCrossThreadCalls = False
        bankaiconlisteyukle()
        dataayrla()
        ' Every reply from the device reaches the form through these five handlers.
        AddHandler ingenicomodul.icc_Message, AddressOf icc_Message
        AddHandler ingenicomodul.icc_AlertMessage, AddressOf icc_AlertMessage
        AddHandler ingenicomodul.icc_FisBilgileri, AddressOf icc_FisBilgileri
        AddHandler ingenicomodul.icc_OdemeListesiClear, AddressOf icc_OdemeListesiClear
        AddHandler ingenicomodul.icc_OdemeListesi, AddressOf icc_OdemeListesi
        ' Tag fields are separated by "<>" and field 0 is not read. For example,
        ' "x<>123<>150,50<>20" gives receipt 123, total 150.5 and points 20 under a comma-decimal
        ' culture. A Tag with fewer than four fields throws here.
        okcfisno = Split(CStr(Me.Tag), "<>")(1)
        fistutar = CDbl(Split(CStr(Me.Tag), "<>")(2))
        muspuantutar = CDbl(Split(CStr(Me.Tag), "<>")(3))
        Label7.Text = "Müş.Puanı" & vbNewLine & "(" & mustoplampuan & " Puan)"
        netlabel2.Text = fistutar.ToString("n2")
        kalantutar.Text = fistutar.ToString("n2")
        ' All three amounts start at the receipt total. kkkalantutar is the editable amount for
        ' the next payment, and the device's Bakiye replies overwrite it later.
        kkkalantutar.Text = fistutar.ToString("n2")
        muspuan.Text = muspuantutar.ToString("n2")
        kkkalantutar.Focus()
        kkkalantutar.SelectAll()
    End Sub
    ''' <summary>
    ''' All four columns are strings, so TUTAR shows the device's text unchanged. NO is the value
    ''' SimpleButton5 sends back to cancel a payment.
    ''' </summary>
    Sub dataayrla()
        data1.Columns.Clear()
        data1.Clear()
        data1.Columns.Add("NO", Type.GetType("System.String")).DefaultValue = ""
        data1.Columns.Add("TUR", Type.GetType("System.String")).DefaultValue = ""
        data1.Columns.Add("TUTAR", Type.GetType("System.String")).DefaultValue = ""
        data1.Columns.Add("BANKA", Type.GetType("System.String")).DefaultValue = ""
    End Sub
    ''' <summary>
    ''' Lists up to ten bank slots. A slot appears only when both THSBANKNO&lt;n&gt; and
    ''' BANK&lt;n&gt; are set. The item value is "BANK&lt;&gt;THSBANKNO", and THSBANKNO minus 1
    ''' picks both the image and its key, which becomes the caption. For example, BANK3=12 and
    ''' THSBANKNO3=2 give the value "12&lt;&gt;2" and image index 1. A THSBANKNO outside 1 to the
    ''' image count throws.
    ''' </summary>
    Sub bankaiconlisteyukle()
        Dim bankkodu As String = "0"
        Dim bankno As String = "0"
        Dim bankalistesifi As String = ReadINI("OKCINGENICO", "bankdef", Application.StartupPath & "\PosParametre.ini")
        If bankalistesifi = "" Then
            bankalistesifi = "0"
        End If
        For jj As Integer = 1 To 10
            If ReadINI("OKCINGENICO", "THSBANKNO" & jj, Application.StartupPath & "\PosParametre.ini") <> "" And ReadINI("OKCINGENICO", "BANK" & jj, Application.StartupPath & "\PosParametre.ini") <> "" Then
                bankno = ReadINI("OKCINGENICO", "THSBANKNO" & jj, Application.StartupPath & "\PosParametre.ini")
                bankkodu = ReadINI("OKCINGENICO", "BANK" & jj, Application.StartupPath & "\PosParametre.ini")
                rposbankalist.Items.Add(New DevExpress.XtraEditors.Controls.ImageListBoxItem(bankkodu & "<>" & bankno, UCase(Replace(ımageCollection1.Images.Keys(CInt(CDbl(bankno) - 1)), ".jpg", "")), CInt(CDbl(bankno) - 1)))
                ' bankdef, the default slot, selects the item just added for that slot. An empty
                ' bankdef becomes "0", which matches no slot.
                If CDbl(bankalistesifi) = jj Then
                    rposbankalist.SelectedIndex = rposbankalist.Items.Count - 1
                End If
            End If
        Next
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer disables itself first, so each enable prints the receipt only once.
        Timer1.Enabled = False
        OKCSATIS(1)
    End Sub
    ''' <summary>
    ''' Reads LIMIT only to test it against zero. A missing or non-numeric LIMIT stays 0, shows an
    ''' error and sends nothing. With tip 1, the order is: barcode option, SatisClear to empty the
    ''' device's line list, footer lines, one SatisEkle per okcdata row, then SatisGonder last to
    ''' submit.
    ''' </summary>
    Sub OKCSATIS(ByVal tip As Integer)
        Try
            cekmece = ReadINI("OKCINGENICO", "CEKMECE", Application.StartupPath & "\PosParametre.ini")
        Catch
        End Try
        Try
            barkodyaz = ReadINI("OKCINGENICO", "BARKOD", Application.StartupPath & "\PosParametre.ini")
        Catch
        End Try
        Dim limitkontrol As Double = 0
        Try
            limitkontrol = CDbl(ReadINI("OKCINGENICO", "LIMIT", Application.StartupPath & "\PosParametre.ini"))
        Catch

        End Try
        If limitkontrol = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Yazarkasa Fiş Limiti Ayarlanmamış.", "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
            okcflag = ""
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
        Else
            kkgrup.Text = "Fiş Yazdırılıyor Lütfen Bekleyiniz."
            Try
                If tip = 1 Then
                    ingenicomodul.Send("satis|urunbarkoduyazdir|" & barkodyaz & "|")
                    ingenicomodul.Send("satis|SatisClear|")
                    ingenicomodul.Send("satis|Alt_Mesaj1Barkod|" & okcfisno & "|")
                    ingenicomodul.Send("satis|Alt_Mesaj2|Teşekkür Ederiz|")
                    ingenicomodul.Send("satis|Alt_Mesaj3|İade İşlemlerinde Bu Fişi Yanınızda Bulundurunuz.|")
                    ingenicomodul.Send("satis|Alt_Mesaj5|Kasiyer:" & girisuser & "|")
                    For i As Integer = 0 To okcdata.Rows.Count - 1
                        ' Rows with an empty urun are skipped. Each line is sent as
                        ' barcode|name|kdv|quantity|0|price|ind|indack.
                        If okcdata.Rows(i).Item("urun").ToString <> "" Then
                            ingenicomodul.Send("satis|SatisEkle|" & okcdata.Rows(i).Item("barkod").ToString & "|" & okcdata.Rows(i).Item("urun").ToString & "|" & okcdata.Rows(i).Item("kdv").ToString & "|" & okcdata.Rows(i).Item("miktar").ToString & "|0|" & okcdata.Rows(i).Item("fiyat").ToString & "|" & okcdata.Rows(i).Item("ind").ToString & "|" & okcdata.Rows(i).Item("indack").ToString & "|")
                        End If
                    Next
                    ingenicomodul.Send("satis|SatisGonder|")
                End If
            Catch
                kkgrup.Text = "Ödeme Bekleniyor"
            End Try
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
        End If
    End Sub
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' OrElse keeps CDbl from running on non-numeric text. An empty, non-numeric, zero or
        ' negative amount only puts focus back on the field.
        If Not IsNumeric(kkkalantutar.Text) OrElse CDbl(kkkalantutar.Text) <= 0 Then
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
            Exit Sub
        End If
        ' Sends the amount text as typed, for example "50,00". The totals change only when the
        ' OdemeOk reply reaches odemeayarla.
        ingenicomodul.Send("Nakit|" & kkkalantutar.Text & "|")
        kkkalantutar.Focus()
        kkkalantutar.SelectAll()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If Not IsNumeric(kkkalantutar.Text) OrElse CDbl(kkkalantutar.Text) <= 0 Then
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
            Exit Sub
        End If
        ' Credit (Veresiye) is allowed only as the sole payment, for the full total. Any earlier
        ' payment, or an amount unequal to netlabel2, is refused. For example, total 150,50 with
        ' 100 typed is refused.
        If GridView1.RowCount > 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Ödemenin Tamamı Veresiye Yapılabilir...", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
            Exit Sub
        End If
        If Not (CDbl(kkkalantutar.Text) = CDbl(netlabel2.Text)) Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Ödemenin Tamamı Veresiye Yapılabilir...", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
            Exit Sub
        End If
        ' Payment type 11 on the device, labelled Veresiye.
        ingenicomodul.Send("DigerOdeme|11|" & kkkalantutar.Text & "|Veresiye|")
        kkkalantutar.Focus()
        kkkalantutar.SelectAll()
    End Sub
    Public Sub icc_Message(ByVal msg As String)
        ListBox1.Items.Add(msg)
        ' The "-----" padding keeps Split(msg, "-") at least six elements long, so indexes 1 to 3
        ' exist even for short messages. For example, "abc" splits to "abc" followed by empty
        ' strings, which match no event.
        odemeayarla(msg & "-----")
    End Sub
    Public Sub icc_AlertMessage(ByVal msg As String)
        DevExpress.XtraEditors.XtraMessageBox.Show(msg, "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
    ''' <summary>
    ''' The module clears the list and then re-sends every entry, so the grid always mirrors the
    ''' device's current payments.
    ''' </summary>
    Public Sub icc_OdemeListesiClear()
        data1.Rows.Clear()
    End Sub
    ''' <summary>
    ''' Uses pipe fields 1, 2, 7 and 9 of the entry. An entry with fewer than ten fields throws here
    ''' without being caught.
    ''' </summary>
    Public Sub icc_OdemeListesi(ByVal odemeliste As String)
        Dim row = data1.NewRow
        row("NO") = Split(odemeliste, "|")(1)
        row("TUR") = Split(odemeliste, "|")(2)
        row("TUTAR") = Split(odemeliste, "|")(7)
        row("BANKA") = Split(odemeliste, "|")(9)
        data1.Rows.Add(row)
        GridControl1.DataSource = data1
    End Sub
    Public Sub icc_FisBilgileri(ByVal type As String, ByVal value As String)
        ' A ZNo of "0" is ignored, so okcZNo keeps its earlier value.
        If type = "ZNo" And value = "0" Then
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
            Exit Sub
        End If
        ' FNo, ZNo, EJNo, date and time are kept in variables outside the form for later use.
        If type = "FNo" Then
            okcFNo = value
        End If
        If type = "ZNo" Then
            okcZNo = value
        End If
        If type = "EJNo" Then
            okcEJNo = value
        End If
        If type = "date" Then
            okcdate = value
        End If
        If type = "time" Then
            okctime = value
        End If
        If type = "TotalReceiptAmount" Then
            ' netlabel2 feeds the credit-payment check and the change calculation.
            netlabel2.Text = value
        End If
        If type = "TotalReceiptPayment" Then
            odenentutar.Text = value
        End If
        If type = "Bakiye" Then
            ' Setting the text raises TextChanged, which recomputes the change in
            ' paraustuhesaplama.
            kkkalantutar.Text = value
            kalantutar.Text = Format(CDbl(value), "n2")
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
        End If
        If type = "PaymentOk" Then
            kkgrup.Text = "Ödeme Tamamlandı."
            ' The flag is set before Close, so FormClosing skips its guard and the receipt cancel
            ' and only detaches the handlers.
            tahsilatyapildimi = "1"
            Me.Close()
        End If
        If type = "PaymentWait" Then
            kkgrup.Text = "Ödeme Bekleniyor."
        End If
        kkkalantutar.Focus()
        kkkalantutar.SelectAll()
    End Sub
    ''' <summary>
    ''' Expects "&lt;prefix&gt;-&lt;event&gt;-&lt;type&gt;-&lt;amount&gt;". For example,
    ''' "x-OdemeOk-NAKIT-50,00-----" adds 50 to tahsilatnakit and shows "50,00" on the cash button.
    ''' OdemeiptalOk subtracts the same way. Types with empty branches change no total.
    ''' </summary>
    Sub odemeayarla(ByVal msg As String)
        Try
            If Split(msg, "-")(1) = "Odemevazgec" Then
                kkgrup.Text = "Ödeme Bekleniyor."
            End If
            If Split(msg, "-")(1) = "OdemeOk" Then
                If Split(msg, "-")(2) = "NAKIT" Then
                    tahsilatnakit = tahsilatnakit + CDbl(Split(msg, "-")(3))
                    SimpleButton2.Text = "Nakit (F2)" & vbNewLine & Format(tahsilatnakit, "n2")
                ElseIf Split(msg, "-")(2) = "BANKA KARTI" Then
                    tahsilatbanka = tahsilatbanka + CDbl(Split(msg, "-")(3))
                    SimpleButton6.Text = "Kredi Kartı (F4)" & vbNewLine & Format(tahsilatbanka, "n2")
                    ' The amount is booked to the bank selected when the reply arrives, indexed by
                    ' that item's THSBANKNO part.
                    Dim bankabkmnokeyi As String = Split(CStr(rposbankalist.SelectedValue), "<>")(1)
                    bankatutarlari(CInt(bankabkmnokeyi)) += CDbl(Split(msg, "-")(3))
                ElseIf Split(msg, "-")(2) = "YEMEK CEKI" Then
                ElseIf Split(msg, "-")(2) = "MOBIL" Then
                ElseIf Split(msg, "-")(2) = "HEDIYE CEKI" Then
                ElseIf Split(msg, "-")(2) = "IKRAM" Then
                ElseIf Split(msg, "-")(2) = "KAPORA" Then
                ElseIf Split(msg, "-")(2) = "PUAN" Then
                    tahsilatpuan = tahsilatpuan + CDbl(Split(msg, "-")(3))
                    SimpleButton4.Text = "Puan (F5)" & vbNewLine & Format(tahsilatpuan, "n2")
                ElseIf Split(msg, "-")(2) = "ACIK HESAP" Then
                    tahsilatveresiye = tahsilatveresiye + CDbl(Split(msg, "-")(3))
                    SimpleButton1.Text = "Veresiye (F4)" & vbNewLine & Format(tahsilatveresiye, "n2")
                ElseIf Split(msg, "-")(2) = "CEK" Then
                ElseIf Split(msg, "-")(2) = "GIDER PUSULASI" Then
                ElseIf Split(msg, "-")(2) = "ODEMESIZ" Then
                End If
            End If
            If Split(msg, "-")(1) = "OdemeiptalOk" Then
                If Split(msg, "-")(2) = "NAKIT" Then
                    tahsilatnakit = tahsilatnakit - CDbl(Split(msg, "-")(3))
                    SimpleButton2.Text = "Nakit (F2)" & vbNewLine & Format(tahsilatnakit, "n2")
                ElseIf Split(msg, "-")(2) = "BANKA KARTI" Then
                    tahsilatbanka = tahsilatbanka - CDbl(Split(msg, "-")(3))
                    SimpleButton6.Text = "Kredi Kartı (F4)" & vbNewLine & Format(tahsilatbanka, "n2")
                    ' Reverses the card amount against the currently selected bank, in the same
                    ' way as the OdemeOk branch.
                    Dim bankabkmnokeyi As String = Split(CStr(rposbankalist.SelectedValue), "<>")(1)
                    bankatutarlari(CInt(bankabkmnokeyi)) -= CDbl(Split(msg, "-")(3))
                ElseIf Split(msg, "-")(2) = "YEMEK CEKI" Then
                ElseIf Split(msg, "-")(2) = "MOBIL" Then
                ElseIf Split(msg, "-")(2) = "HEDIYE CEKI" Then
                ElseIf Split(msg, "-")(2) = "IKRAM" Then
                ElseIf Split(msg, "-")(2) = "KAPORA" Then
                ElseIf Split(msg, "-")(2) = "PUAN" Then
                    tahsilatpuan = tahsilatpuan - CDbl(Split(msg, "-")(3))
                    SimpleButton4.Text = "Puan (F5)" & vbNewLine & Format(tahsilatpuan, "n2")
                ElseIf Split(msg, "-")(2) = "ACIK HESAP" Then
                    tahsilatveresiye = tahsilatveresiye - CDbl(Split(msg, "-")(3))
                    SimpleButton1.Text = "Veresiye (F4)" & vbNewLine & Format(tahsilatveresiye, "n2")
                ElseIf Split(msg, "-")(2) = "CEK" Then
                ElseIf Split(msg, "-")(2) = "GIDER PUSULASI" Then
                ElseIf Split(msg, "-")(2) = "ODEMESIZ" Then
                End If
            End If
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
        Catch
            ' A parse failure is only logged, and the totals stay as they were. A card payment made
            ' with no bank selected is still counted in the card total, but in no bank's amount.
            ClientLog(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Only removes the payment on the device. The totals drop when the OdemeiptalOk reply arrives,
    ''' and the grid refreshes when the list is re-sent.
    ''' </summary>
    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        If GridView1.RowCount = 0 Then
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
            DevExpress.XtraEditors.XtraMessageBox.Show("Ödeme Bulunamadı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The focused row's NO is the payment number the device expects in Odemeiptal.
        If GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "NO") = "" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Ödeme Listesinden Seçim Yapınız.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
            Exit Sub
        End If
        ingenicomodul.Send("Odemeiptal|" & GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "NO") & "|")
        kkkalantutar.Focus()
        kkkalantutar.SelectAll()
    End Sub
    ''' <summary>
    ''' Change equals the typed amount minus the receipt total less card payments. For example,
    ''' total 100, card 40 and typed 70 give 70 - 60 = 10, shown as "10,00". A zero or negative
    ''' result shows "0,00".
    ''' </summary>
    Sub paraustuhesaplama()
        Dim pstu As Double = 0
        ' An emptied or half-typed amount leaves the change as it was.
        If Not IsNumeric(kkkalantutar.Text) OrElse Not IsNumeric(netlabel2.Text) Then Exit Sub
        If tahsilatbanka = 0 Then
            pstu = CDbl(kkkalantutar.Text) - CDbl(netlabel2.Text)
        Else
            ' Only the card total, tahsilatbanka, is subtracted here. Other payment totals do not
            ' change the result.
            pstu = CDbl(kkkalantutar.Text) - (CDbl(netlabel2.Text) - tahsilatbanka)
        End If
        If pstu > 0 Then
            paraustulabel.Text = Format(pstu, "n2")
        Else
            paraustulabel.Text = "0,00"
        End If
    End Sub
    Private Sub kkkalantutar_TextChanged(sender As Object, e As EventArgs) Handles kkkalantutar.TextChanged
        paraustuhesaplama()
    End Sub
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If Not IsNumeric(kkkalantutar.Text) OrElse CDbl(kkkalantutar.Text) <= 0 Then
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
            Exit Sub
        End If
        Try
            Dim bankano As String
            ' Part 0 of the selected item is the BANK code from the INI file, sent as the bank for
            ' the card payment.
            bankano = Split(CStr(rposbankalist.SelectedValue), "<>")(0)
            ingenicomodul.Send("Kredi|" & bankano & "|1|" & kkkalantutar.Text & "|0|")
            kkgrup.Text = "Kredi Kartı Ödemesi Bekleniyor."
        Catch
            DevExpress.XtraEditors.XtraMessageBox.Show(Err.Description, "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        kkkalantutar.Focus()
        kkkalantutar.SelectAll()
    End Sub
    ''' <summary>
    ''' Pays with points up to the remaining amount, as payment type 7. For example, 20 points
    ''' against 150,50 remaining sends 20, while 200 points sends 150,5. The Double is written with
    ''' the current culture's format. Zero or negative points send nothing.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        If muspuantutar <= 0 Then
            kkkalantutar.Focus()
            kkkalantutar.SelectAll()
            Exit Sub
        End If
        If muspuantutar > CDbl(kalantutar.Text) Then
            ingenicomodul.Send("DigerOdeme|7|" & CDbl(kalantutar.Text) & "|Puan|")
        ElseIf muspuantutar < CDbl(kalantutar.Text) Then
            ingenicomodul.Send("DigerOdeme|7|" & muspuantutar & "|Puan|")
        ElseIf muspuantutar = CDbl(kalantutar.Text) Then
            ingenicomodul.Send("DigerOdeme|7|" & (muspuantutar) & "|Puan|")
        End If
        kkkalantutar.Focus()
        kkkalantutar.SelectAll()
    End Sub
End Class
