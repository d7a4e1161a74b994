Imports System.IO
Imports DevExpress.XtraEditors

''' <summary>
''' The sales screen's other tools: the shortcut list, the calculator, the list font, the till's
''' cash (opening, expenses, end of day) and the register's watch.
''' </summary>
Partial Public Class satisform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>The shortcuts, liste\Kisayol.xml: KOD, ACIKLAMA and RESIM (the picture as PNG, empty for the default one).</summary>
    Dim kisayollar As New DataTable("KISAYOL")

    Sub kisayolyukle()
        kisayolyuklenecek = 0
        kisayollar = New DataTable("KISAYOL")
        If File.Exists(Application.StartupPath & "\liste\Kisayol.xml") Then
            kisayollar.ReadXml(Application.StartupPath & "\liste\Kisayol.xml")
        Else
            kisayollar.Columns.Add("KOD")
            kisayollar.Columns.Add("ACIKLAMA")
            kisayollar.Columns.Add("RESIM", GetType(Byte()))
        End If
        Hlist.LargeImageList = ımageList1
        Hlist.View = View.LargeIcon
        Hlist.Items.Clear()
        ımageList1.Images.Clear()
        For Each k As DataRow In kisayollar.Rows
            Dim resim As Image = If(IsDBNull(k("RESIM")), defpic.Image, Image.FromStream(New MemoryStream(CType(k("RESIM"), Byte()))))
            If resim IsNot Nothing Then ımageList1.Images.Add(CStr(k("KOD")), resim)
            Hlist.Items.Add(CStr(k("KOD")), CStr(k("ACIKLAMA")), CStr(k("KOD")))
        Next
    End Sub

    ''' <summary>Saves the shortcuts and shows them again.</summary>
    Sub kisayolkaydet()
        Directory.CreateDirectory(Application.StartupPath & "\liste")
        kisayollar.WriteXml(Application.StartupPath & "\liste\Kisayol.xml", XmlWriteMode.WriteSchema)
        kisayolyukle()
    End Sub

    ''' <summary>The shortcut chosen in the list, or Nothing.</summary>
    Function kisayolsatiri() As DataRow
        If Hlist.SelectedItems.Count = 0 Then Return Nothing
        Return kisayollar.Rows(Hlist.SelectedItems(0).Index)
    End Function

    ''' <summary>"Kısayola Ekle": the product of the sale's focused line joins the list.</summary>
    Private Sub kisayolekle_Click(sender As Object, e As EventArgs)
        If GridView1.FocusedRowHandle < 0 Or GridView1.FocusedRowHandle >= satdataset1.Tables(satvalue).Rows.Count Then Return
        Dim satir As DataRow = satdataset1.Tables(satvalue).Rows(GridView1.FocusedRowHandle)
        If kisayollar.Select("KOD = '" & sqltirnak(satir("MKOD")) & "'").Length = 0 Then kisayollar.Rows.Add(satir("MKOD"), satir("MACK"))
        kisayolkaydet()
    End Sub

    Private Sub Hlist_DoubleClick(sender As Object, e As EventArgs) Handles Hlist.DoubleClick
        If kisayolsatiri() IsNot Nothing Then urunekle(kisayolsatiri()("KOD"))
    End Sub

    Private Sub Hlist_KeyDown(sender As Object, e As KeyEventArgs) Handles Hlist.KeyDown
        If e.KeyCode = Keys.Enter Then Hlist_DoubleClick(sender, e)
    End Sub

    Private Sub resimeklemenu_Click(sender As Object, e As EventArgs) Handles resimeklemenu.Click
        If kisayolsatiri() Is Nothing Then Return
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Resimler|*.png;*.jpg;*.jpeg;*.bmp;*.gif"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return
        ' Kept at the list's picture size, so the file stays small.
        Dim resim As New MemoryStream
        Using secilen As Image = Image.FromFile(OpenFileDialog1.FileName), kucuk As New Bitmap(secilen, ımageList1.ImageSize)
            kucuk.Save(resim, Imaging.ImageFormat.Png)
        End Using
        kisayolsatiri()("RESIM") = resim.ToArray
        kisayolkaydet()
    End Sub

    Private Sub resimsilmenu_Click(sender As Object, e As EventArgs) Handles resimsilmenu.Click
        If kisayolsatiri() Is Nothing Then Return
        kisayolsatiri()("RESIM") = DBNull.Value
        kisayolkaydet()
    End Sub

    Private Sub kisayolsil_Click(sender As Object, e As EventArgs) Handles kisayolsil.Click
        If kisayolsatiri() Is Nothing Then Return
        kisayolsatiri().Delete()
        kisayolkaydet()
    End Sub

    ''' <summary>"Hesap Mak. (F11)": the calculator.</summary>
    Private Sub SimpleButton38_Click(sender As Object, e As EventArgs) Handles SimpleButton38.Click
        Hmcontrol.ShowPopup()
        HmMainText.Select()
    End Sub

    Private Sub Hmtus_Click(sender As Object, e As EventArgs) Handles Hmbutton0.Click, Hmbutton1.Click, Hmbutton2.Click, Hmbutton3.Click, Hmbutton4.Click, Hmbutton5.Click, Hmbutton6.Click, Hmbutton7.Click, Hmbutton8.Click, Hmbutton9.Click, Hmbuttonvirgul.Click
        HmMainText.Text &= sender.Text
    End Sub

    Private Sub Hmislem_Click(sender As Object, e As EventArgs) Handles Hmbuttonarti.Click, Hmbuttoneksi.Click, Hmbuttoncarpi.Click, Hmbuttonbolu.Click, Hmbuttonyuzde.Click, Hmbuttonesit.Click
        hmislem(sender.Text)
    End Sub

    Private Sub Hmbuttonsil_Click(sender As Object, e As EventArgs) Handles Hmbuttonsil.Click
        HmMainText.Text = ""
        HmLastValue = 0
        HmLastText.Text = "0"
    End Sub

    ''' <summary>
    ''' Applies the operator waiting in HmLastText ("12 +") to HmLastValue and the number typed, then
    ''' waits with islem ("=" waits with none). "%" takes the number as a percent: of the running
    ''' value after + and -, of 1 after x and ÷ (200 + 10 % = 220, 200 x 10 % = 20).
    ''' </summary>
    Sub hmislem(islem As String)
        Dim bekleyen As String = HmLastText.Text.Substring(HmLastText.Text.LastIndexOf(" ") + 1)
        Dim sayi As Double
        If Double.TryParse(HmMainText.Text, sayi) Then
            If islem = "%" Then sayi = If(bekleyen = "+" Or bekleyen = "-", HmLastValue, 1) * sayi / 100
            Select Case bekleyen
                Case "+" : HmLastValue += sayi
                Case "-" : HmLastValue -= sayi
                Case "x" : HmLastValue *= sayi
                Case "÷"
                    If sayi = 0 Then
                        HmMainText.Text = ""
                        HmLastValue = 0
                        HmLastText.Text = "Sıfıra bölünemez"
                        Return
                    End If
                    HmLastValue /= sayi
                Case Else : HmLastValue = sayi
            End Select
        End If
        HmMainText.Text = ""
        HmLastText.Text = Format(HmLastValue, "#,##0.##########") & If(islem = "=" Or islem = "%", "", " " & islem)
    End Sub

    Private Sub HmMainText_KeyDown(sender As Object, e As KeyEventArgs) Handles HmMainText.KeyDown
        Select Case e.KeyData
            Case Keys.Add, Keys.Oemplus Or Keys.Shift : hmislem("+")
            Case Keys.Subtract, Keys.OemMinus : hmislem("-")
            Case Keys.Multiply : hmislem("x")
            Case Keys.Divide, Keys.OemQuestion : hmislem("÷")
            Case Keys.D5 Or Keys.Shift : hmislem("%")
            Case Keys.Enter, Keys.Oemplus : hmislem("=")
            Case Keys.Escape : Hmcontrol.ClosePopup()
            Case Else : Return
        End Select
        e.SuppressKeyPress = True
    End Sub

    ''' <summary>The result stays shown for the next time and goes to the clipboard; the cashier goes back to the barcode.</summary>
    Private Sub Hmcontrol_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles Hmcontrol.Closed
        Try
            Clipboard.SetText(Format(HmLastValue, "0.##########"))
        Catch
        End Try
        barkodtex.Select()
    End Sub

    ''' <summary>The list font: kept in Setting.ini's [SATLISTFONT] Value and Color, which listfontyukle reads.</summary>
    Private Sub SimpleButton23_Click(sender As Object, e As EventArgs) Handles SimpleButton23.Click
        FontDialog1.ShowColor = True
        FontDialog1.Font = GridView1.Appearance.Row.Font
        FontDialog1.Color = GridView1.Appearance.Row.ForeColor
        If FontDialog1.ShowDialog() <> DialogResult.OK Then Return
        WriteINI("SATLISTFONT", "Value", New FontConverter().ConvertToString(FontDialog1.Font), Application.StartupPath & "\Setting.ini")
        WriteINI("SATLISTFONT", "Color", FontDialog1.Color.Name, Application.StartupPath & "\Setting.ini")
        listfontyukle()
    End Sub

    ''' <summary>
    ''' Writes a movement of the till's cash (tur "acilis": the opening cash, "gider": money paid out)
    ''' into the day's receipt file, table KASA.
    ''' </summary>
    Sub kasahareketi(tur As String, tutar As Double, aciklama As String)
        fislerioku(dataset1, Now)
        dataset1.Tables("KASA").Rows.Add(tur, Now.ToString("dd.MM.yyyy HH:mm:ss"), tutar, aciklama, girisuser)
        Directory.CreateDirectory(Path.GetDirectoryName(fisdosyasi(Now)))
        dataset1.WriteXml(fisdosyasi(Now), XmlWriteMode.WriteSchema)
    End Sub

    ''' <summary>After the login: the opening cash, asked once a day.</summary>
    Private Sub kasaacilistimer_Tick(sender As Object, e As EventArgs) Handles kasaacilistimer.Tick
        kasaacilistimer.Enabled = False
        fislerioku(dataset1, Now)
        If dataset1.Tables("KASA").Select("tur = 'acilis'").Length > 0 Then Return
        Dim tutar As String = XtraInputBox.Show("Günün kasa açılış tutarı (kasadaki nakit):", "Kasa Açılış", "0")
        If Not IsNumeric(tutar) Then Return
        kasaacilis = CDbl(tutar)
        kasahareketi("acilis", kasaacilis, "Kasa Açılış")
    End Sub

    ''' <summary>"Kasa Giderleri": money paid out of the till, with what it was for.</summary>
    Private Sub SimpleButton24_Click(sender As Object, e As EventArgs) Handles SimpleButton24.Click
        Dim tutar As String = XtraInputBox.Show("Kasadan ödenen tutar:", "Kasa Giderleri", "")
        If Not IsNumeric(tutar) OrElse CDbl(tutar) <= 0 Then Return
        kasahareketi("gider", CDbl(tutar), XtraInputBox.Show("Açıklama:", "Kasa Giderleri", ""))
    End Sub

    ''' <summary>
    ''' "Gün Sonu": the day's totals by kind of payment from the receipt file (Module1's gunsonu_
    ''' values: cash and card sales, returns, the opening cash as the till's advance, the expenses),
    ''' and with the register on, its end-of-day (Z) report.
    ''' </summary>
    Private Sub SimpleButton25_Click(sender As Object, e As EventArgs) Handles SimpleButton25.Click
        fislerioku(dataset1, Now)
        Dim veresiye As Double = 0
        gunsonu_NAKIT = 0 : gunsonu_BANKA = 0 : gunsonu_IADEGIRIS = 0 : gunsonu_AVANSGIRIS = 0 : gunsonu_ODEMEGIRIS = 0
        For Each fis As DataRow In dataset1.Tables(0).Rows
            If fis("ths").ToString = "iade" Then
                gunsonu_IADEGIRIS += CDbl(fis("tutar"))
            Else
                gunsonu_NAKIT += CDbl(fis("nakit"))
                gunsonu_BANKA += CDbl(fis("banka"))
                veresiye += CDbl(fis("veresiye"))
            End If
        Next
        For Each k As DataRow In dataset1.Tables("KASA").Rows
            If k("tur").ToString = "acilis" Then gunsonu_AVANSGIRIS += CDbl(k("tutar")) Else gunsonu_ODEMEGIRIS += CDbl(k("tutar"))
        Next
        gunsonu_Ok = 1
        XtraMessageBox.Show("Nakit Satış: " & Format(gunsonu_NAKIT, "n2") & vbCrLf & "Kredi Kartı: " & Format(gunsonu_BANKA, "n2") & vbCrLf & "Veresiye: " & Format(veresiye, "n2") & vbCrLf & "İade: " & Format(gunsonu_IADEGIRIS, "n2") & vbCrLf & "Kasa Açılış: " & Format(gunsonu_AVANSGIRIS, "n2") & vbCrLf & "Kasa Giderleri: " & Format(gunsonu_ODEMEGIRIS, "n2") & vbCrLf & "Kasadaki Nakit: " & Format(gunsonu_AVANSGIRIS + gunsonu_NAKIT - gunsonu_IADEGIRIS - gunsonu_ODEMEGIRIS, "n2"), "Gün Sonu " & Format(Now, "dd.MM.yyyy"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        If ReadINI("OKCINGENICO", "ONFLAG", Application.StartupPath & "\PosParametre.ini") = "1" AndAlso XtraMessageBox.Show("Yazarkasa gün sonu (Z) raporu alınsın mı?", "Gün Sonu", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ingenicomodul.Send("ZRaporu|")
        End If
    End Sub

    ''' <summary>
    ''' Every second: the shortcuts when kisayolyuklenecek asks for them, the users until the first
    ''' sync has brought Data\user.dbs, and with the register on (ONFLAG=1) the red iccpanel while
    ''' the register's program does not answer on its address.
    ''' </summary>
    Private Sub okctimer_Tick(sender As Object, e As EventArgs) Handles okctimer.Tick
        If kisayolyuklenecek = 1 Then kisayolyukle()
        If usercombo.Properties.Items.Count = 0 Then kullaniciyukle()
        Dim kapali As Boolean = False
        If ReadINI("OKCINGENICO", "ONFLAG", Application.StartupPath & "\PosParametre.ini") = "1" Then
            Dim adres As String = ingenicomodul.iccadres()
            Try
                kapali = Not ingenicomodul.iccdinliyor(New Uri(adres), 300)
            Catch
                kapali = True
            End Try
            Label21.Text = "Yazarkasa programına ulaşılamıyor (" & adres & ")"
        End If
        iccpanel.Height = Label21.Height
        iccpanel.Visible = kapali
        If kapali Then iccpanel.BringToFront()
    End Sub
End Class
