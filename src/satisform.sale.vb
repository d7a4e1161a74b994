Imports DevExpress.XtraEditors

''' <summary>
''' The sale itself: the form's data, the login, ringing up products from Data\URUN.dbs, the two
''' sale slots, the price list and the keys that the screen's captions name.
''' </summary>
Partial Public Class satisform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' satdataset1: tables 0 and 1 are the two sale slots, a row a line (the grid's FieldNames and
    ''' what hesapla, tahsilatekraniac and kaydet read); table 2 is the state row that hesapla fills.
    ''' </summary>
    Private Sub satisform_Load(sender As Object, e As EventArgs) Handles Me.Load
        For t = 1 To 2
            Dim satis As DataTable = satdataset1.Tables.Add("SATIS" & t)
            For Each c In {"MKOD", "MACK", "BARKOD", "BIRIM", "KDV", "OZKOD1", "OZKOD4", "MIKTAR", "BRFIYAT", "ORJIND", "BRFIYAT_h", "ORJIND_h", "TUTAR", "IND", "NETTUTAR", "MATRAH", "KDVTUTAR", "TUTAR_h", "IND_h", "NETTUTAR_h", "MATRAH_h", "KDVTUTAR_h"}
                satis.Columns.Add(c)
            Next
        Next
        Dim durum As DataTable = satdataset1.Tables.Add("DURUM")
        For Each c In {"KONTROL", "KASA", "satvalue", "TOP", "IND", "KDV", "NET"}
            durum.Columns.Add(c)
        Next
        durum.Rows.Add()
        gridayar(1)
        listfontyukle()
        kullaniciyukle()
        kisayolyukle()
        ' The list's menu has no entry to add a shortcut: the product of the sale's focused line joins it.
        ContextMenuStrip1.Items.Insert(0, New ToolStripMenuItem("Kısayola Ekle", Nothing, AddressOf kisayolekle_Click))
        FatDate.DateTime = Now
        ' The sale stays hidden behind the login panel until a user logs in.
        Panel1.Visible = False
    End Sub

    Private Sub satisform_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        hesapla()
        sifretex.Select()
    End Sub

    ''' <summary>The users of Data\user.dbs in the login list; before the first sync there are none yet (okctimer tries again).</summary>
    Sub kullaniciyukle()
        Try
            Dim kullanicilar As DataTable = sorgu("user.dbs", "SELECT KULLANICI FROM USERS ORDER BY KULLANICI")
            For Each kul As DataRow In kullanicilar.Rows
                usercombo.Properties.Items.Add(New DevExpress.XtraEditors.Controls.ImageComboBoxItem(kul(0), kul(0), -1))
            Next
            usercombo.EditValue = kullanicilar.Rows(0).Item(0)
        Catch
        End Try
    End Sub

    Private Sub SimpleButton21_Click(sender As Object, e As EventArgs) Handles SimpleButton21.Click
        Try
            If sorgu("user.dbs", "SELECT KULLANICI FROM USERS WHERE KULLANICI = @p0 AND SIFRE = @p1", CStr(usercombo.EditValue), sifretex.Text).Rows.Count = 0 Then
                XtraMessageBox.Show("Kullanıcı adı veya parola hatalı.", "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
                sifretex.SelectAll()
                sifretex.Select()
                Return
            End If
        Catch
            XtraMessageBox.Show("Kullanıcılar okunamadı: " & Err.Description, "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        girisuser = CStr(usercombo.EditValue)
        sifretex.Text = ""
        ' The day's receipts of this till (kasa is read by anaform after this form's Load and Shown),
        ' the next receipt number and the last receipt's total.
        fislerioku(dataset1, Now)
        fisno.Text = dataset1.Tables(0).Rows.Count + 1
        If dataset1.Tables(0).Rows.Count > 0 Then sonfistutartex.Text = dataset1.Tables(0).Rows(dataset1.Tables(0).Rows.Count - 1).Item("tutar")
        Panel2.Visible = False
        Panel1.Visible = True
        hesapla()
        ' The opening cash is asked once the sale screen is up.
        kasaacilistimer.Enabled = True
        barkodtex.Select()
    End Sub

    Private Sub sifretex_KeyDown(sender As Object, e As KeyEventArgs) Handles sifretex.KeyDown
        If e.KeyCode = Keys.Enter Then SimpleButton21_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Adds the product whose barcode or stock code is kod, at the price of the chosen price list
    ''' (Fyt.rst, read again here as it arrives with the first sync), with the quantity typed in
    ''' miktartex or 1.
    ''' </summary>
    Public Sub urunekle(kod As String)
        parakendefiyatno = ReadINI("Fiyat", "Parakende" & mgzno, Application.StartupPath & "\Fyt.rst")
        toptanfiyatno = ReadINI("Fiyat", "Toptan" & mgzno, Application.StartupPath & "\Fyt.rst")
        Dim urun As DataTable
        Try
            urun = sorgu("URUN.dbs", "SELECT URUN.KOD, ACIKLAMA, BARKOD, BIRIM, KDV, OZKOD1, OZKOD4, FIYAT FROM URUN LEFT JOIN FIYAT ON FIYAT.KOD = URUN.KOD AND FIYATNO = @p1 WHERE BARKOD = @p0 OR URUN.KOD = @p0", Trim(kod), If(topcek.Checked, toptanfiyatno, parakendefiyatno))
        Catch
            XtraMessageBox.Show("Ürünler okunamadı: " & Err.Description, "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        If urun.Rows.Count = 0 Then
            XtraMessageBox.Show("Ürün bulunamadı: " & kod, "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
            barkodtex.SelectAll()
            Return
        End If
        Dim u As DataRow = urun.Rows(0)
        Dim fiyat As Double = If(IsDBNull(u("FIYAT")), 0, u("FIYAT"))
        Dim miktar As Double = If(IsNumeric(miktartex.Text) AndAlso CDbl(miktartex.Text) > 0, CDbl(miktartex.Text), 1)
        ' BRFIYAT is the price with VAT; BRFIYAT_h the same without it.
        satdataset1.Tables(satvalue).Rows.Add(u("KOD"), u("ACIKLAMA"), u("BARKOD"), u("BIRIM"), u("KDV"), u("OZKOD1"), u("OZKOD4"), miktar, fiyat, 0, Format(fiyat / (1 + u("KDV") / 100), "0.00##"), 0)
        miktartex.Text = ""
        barkodtex.Text = ""
        hesapla()
        barkodtex.Select()
    End Sub

    ''' <summary>Reprices the lines of the current sale at the price list that topcek chooses.</summary>
    Sub fiyatlistesi()
        For Each satir As DataRow In satdataset1.Tables(satvalue).Rows
            Dim fiyat As DataTable = sorgu("URUN.dbs", "SELECT FIYAT FROM FIYAT WHERE KOD = @p0 AND FIYATNO = @p1", satir("MKOD"), If(topcek.Checked, toptanfiyatno, parakendefiyatno))
            satir("BRFIYAT") = If(fiyat.Rows.Count = 0, 0, fiyat.Rows(0).Item(0))
            satir("BRFIYAT_h") = Format(satir("BRFIYAT") / (1 + satir("KDV") / 100), "0.00##")
        Next
        hesapla()
    End Sub

    Private Sub topcek_MouseUp(sender As Object, e As MouseEventArgs) Handles topcek.MouseUp
        fiyatlistesi()
    End Sub

    ''' <summary>Switches to sale slot yeni, keeping each slot's customer fields in the arrays.</summary>
    Sub satisdegis(yeni As Integer)
        ckodtex(satvalue) = ckod.Text
        yetkilitex(satvalue) = yetkili.Text
        teltex(satvalue) = tel.Text
        vnotex(satvalue) = vno.Text
        vdtex(satvalue) = vd.Text
        iltex(satvalue) = il.Text
        satvalue = yeni
        ckod.Text = ckodtex(satvalue)
        yetkili.Text = yetkilitex(satvalue)
        tel.Text = teltex(satvalue)
        vno.Text = vnotex(satvalue)
        vd.Text = vdtex(satvalue)
        il.Text = iltex(satvalue)
        unvan.Text = unvantex(satvalue)
        adres.Text = adrestex(satvalue)
        email.Text = emailtex(satvalue)
        sat1.Checked = satvalue = 0
        sat2.Checked = satvalue = 1
        hesapla()
        barkodtex.Select()
    End Sub

    Private Sub sat1_MouseUp(sender As Object, e As MouseEventArgs) Handles sat1.MouseUp
        satisdegis(0)
    End Sub

    Private Sub sat2_MouseUp(sender As Object, e As MouseEventArgs) Handles sat2.MouseUp
        satisdegis(1)
    End Sub

    Private Sub unvan_EditValueChanged(sender As Object, e As EventArgs) Handles unvan.EditValueChanged
        unvantex(satvalue) = unvan.Text
    End Sub

    Private Sub adres_EditValueChanged(sender As Object, e As EventArgs) Handles adres.EditValueChanged
        adrestex(satvalue) = adres.Text
    End Sub

    Private Sub email_EditValueChanged(sender As Object, e As EventArgs) Handles email.EditValueChanged
        emailtex(satvalue) = email.Text
    End Sub

    ''' <summary>"Miktar (F12)": the quantity keypad.</summary>
    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click
        PopupContainerEdit1.ShowPopup()
        miktartex.Select()
        miktartex.SelectAll()
    End Sub

    Private Sub miktartus_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click, SimpleButton8.Click, SimpleButton9.Click, SimpleButton10.Click, SimpleButton11.Click, SimpleButton12.Click, SimpleButton13.Click, SimpleButton14.Click, SimpleButton15.Click, SimpleButton16.Click, SimpleButton17.Click
        miktartex.Text &= sender.Text
    End Sub

    ''' <summary>The keypad's back key.</summary>
    Private Sub SimpleButton20_Click(sender As Object, e As EventArgs) Handles SimpleButton20.Click
        If miktartex.Text <> "" Then miktartex.Text = miktartex.Text.Remove(miktartex.Text.Length - 1)
    End Sub

    ''' <summary>"Enter": the quantity is kept for the next product.</summary>
    Private Sub SimpleButton19_Click(sender As Object, e As EventArgs) Handles SimpleButton19.Click
        PopupContainerEdit1.ClosePopup()
        barkodtex.Select()
    End Sub

    Private Sub miktartex_KeyDown(sender As Object, e As KeyEventArgs) Handles miktartex.KeyDown
        If e.KeyCode = Keys.Enter Then SimpleButton19_Click(sender, e)
    End Sub

    ''' <summary>"Ürün İptal (Delete)": takes the focused line off the sale.</summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If GridView1.FocusedRowHandle < 0 Or GridView1.FocusedRowHandle >= satdataset1.Tables(satvalue).Rows.Count Then Return
        satdataset1.Tables(satvalue).Rows.RemoveAt(GridView1.FocusedRowHandle)
        hesapla()
    End Sub

    ''' <summary>The keys that the screen's captions name, once a user has logged in.</summary>
    Private Sub satisform_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If girisuser = "" Then Return
        Select Case e.KeyData
            Case Keys.Enter
                If Not barkodtex.Focused Then Return
                urunekle(barkodtex.Text)
            Case Keys.F1
                satisdegis(1 - satvalue)
            Case Keys.F2
                SimpleButton6_Click(sender, e)
            Case Keys.F4
                topcek.Checked = Not topcek.Checked
                fiyatlistesi()
            Case Keys.F11
                SimpleButton38_Click(sender, e)
            Case Keys.F12
                SimpleButton18_Click(sender, e)
            Case Keys.Delete
                SimpleButton3_Click(sender, e)
            Case Else
                Return
        End Select
        e.Handled = True
        e.SuppressKeyPress = True
    End Sub
End Class
