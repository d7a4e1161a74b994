' Computes the totals of the sale held in table satvalue of satdataset1, takes payment for it and
' saves it as a receipt. hesapla recalculates each line and the form totals, gift voucher count
' and department sums, updates the status row in table 2 and writes the whole dataset to
' Clidata.rst. The pay button either saves a return at once or goes through tahsilatekraniac,
' which builds okcdata from the lines, resets the shared tahsilat* amounts and calls kaydet only
' when tahsilatyapildimi is "1" after the payment dialog closes. kaydet appends the receipt to the
' day's file, clears the sale and calls hesapla again.
Imports DevExpress.XtraEditors

Imports System.Data.OleDb
Partial Public Class satisform
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Recomputes every line of the current sale and all totals, and also acts as the point where
    ''' the status row and the Clidata.rst snapshot are refreshed, so it is called after any change
    ''' to the sale.
    ''' </summary>
    Public Sub hesapla()
        GridControl1.DataSource = satdataset1.Tables(satvalue)

        GridView1.MoveLast()

        Dim i
        ' Plain totals go to the labels' Text; the *h totals from the _h columns go to the same
        ' labels' Tag.
        Dim top As Double = 0, net As Double = 0, kdv As Double = 0, indirim As Double = 0
        Dim toph As Double = 0, neth As Double = 0, kdvh As Double = 0, indirimh As Double = 0
        Dim bolum As Double = 0, bolum2 As Double = 0, bolum3 As Double = 0
        ' CDbl reads the string with the current culture, so this relies on a comma decimal
        ' separator; it is overwritten per line below.
        Dim bolum4 As Double = "1,18"
        Dim promiktar As Double = 0
        Try
            ' If the read or conversion fails, hediyecektutar keeps its previous value.
            hediyecektutar = ReadINI("Setting", "hediyecektutar", System.Windows.Forms.Application.StartupPath & "\Setting.ini")
        Catch ex As Exception

        End Try
        hediyecek = ReadINI("Setting", "hediyecek", System.Windows.Forms.Application.StartupPath & "\Setting.ini")
        hediyecekozkod = ReadINI("Setting", "hediyecekozkod", System.Windows.Forms.Application.StartupPath & "\Setting.ini")

        If hediyecek = "1" Then
            PictureBox2.Visible = True
        End If

        hediyeceklabel.Text = ""
        Dim mydep As String = ""
        ' Department sums indexed by OZKOD4; only codes 0 to 20 have a slot.
        Dim satdep As New List(Of Double)
        For k = 0 To 20
            satdep.Add(0)
        Next
        For i = 0 To satdataset1.Tables(satvalue).Rows.Count - 1
            ' Builds the divisor from the line's KDV percent: KDV 18 gives "1,18", read as 1.18;
            ' KDV 8 gives "1,08".
            bolum4 = "1," & Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("KDV")), "00")

            ' Each value is stored as a formatted string with two decimals and read back with
            ' CDbl, so every later step works on the rounded figure.
            satdataset1.Tables(satvalue).Rows(i).Item("TUTAR") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("BRFIYAT") * CDbl(satdataset1.Tables(satvalue).Rows(i).Item("MIKTAR"))), "#,##0.00")

            satdataset1.Tables(satvalue).Rows(i).Item("IND") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("ORJIND") * CDbl(satdataset1.Tables(satvalue).Rows(i).Item("MIKTAR"))), "#,##0.00")
            satdataset1.Tables(satvalue).Rows(i).Item("NETTUTAR") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("TUTAR")) - CDbl(satdataset1.Tables(satvalue).Rows(i).Item("IND")), "#,##0.00")
            ' MATRAH strips tax out of the net. Example: BRFIYAT 10, MIKTAR 3, ORJIND 1, KDV 18
            ' give TUTAR 30, IND 3, NETTUTAR 27, MATRAH 27 / 1.18 = 22.88, KDVTUTAR 22.88 * 18 /
            ' 100 = 4.12.
            satdataset1.Tables(satvalue).Rows(i).Item("MATRAH") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("NETTUTAR")) / bolum4, "#,##0.00")
            satdataset1.Tables(satvalue).Rows(i).Item("KDVTUTAR") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("MATRAH")) * CDbl(satdataset1.Tables(satvalue).Rows(i).Item("KDV")) / 100, "#,##0.00")


            satdataset1.Tables(satvalue).Rows(i).Item("TUTAR_h") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("BRFIYAT_h") * CDbl(satdataset1.Tables(satvalue).Rows(i).Item("MIKTAR"))), "#,##0.00")
            satdataset1.Tables(satvalue).Rows(i).Item("IND_h") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("ORJIND_h") * CDbl(satdataset1.Tables(satvalue).Rows(i).Item("MIKTAR"))), "#,##0.00")
            satdataset1.Tables(satvalue).Rows(i).Item("NETTUTAR_h") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("TUTAR_h")) - CDbl(satdataset1.Tables(satvalue).Rows(i).Item("IND_h")), "#,##0.00")
            ' Unlike MATRAH, the _h base is the net itself, so KDVTUTAR_h is tax on top of it:
            ' NETTUTAR_h 27 at KDV 18 gives 4.86.
            satdataset1.Tables(satvalue).Rows(i).Item("MATRAH_h") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("NETTUTAR_h")), "#,##0.00")
            satdataset1.Tables(satvalue).Rows(i).Item("KDVTUTAR_h") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("MATRAH_h")) * CDbl(satdataset1.Tables(satvalue).Rows(i).Item("KDV")) / 100, "#,##0.00")


            top = top + satdataset1.Tables(satvalue).Rows(i).Item("TUTAR")
            net = net + satdataset1.Tables(satvalue).Rows(i).Item("NETTUTAR")
            kdv = kdv + satdataset1.Tables(satvalue).Rows(i).Item("KDVTUTAR")
            indirim = indirim + satdataset1.Tables(satvalue).Rows(i).Item("IND")

            toph = toph + satdataset1.Tables(satvalue).Rows(i).Item("TUTAR_h")
            neth = neth + satdataset1.Tables(satvalue).Rows(i).Item("NETTUTAR_h")
            kdvh = kdvh + satdataset1.Tables(satvalue).Rows(i).Item("KDVTUTAR_h")
            indirimh = indirimh + satdataset1.Tables(satvalue).Rows(i).Item("IND_h")
            Try
                ' A line whose OZKOD4 is empty, not numeric or outside 0 to 20 throws and is left
                ' out of the department sums.
                satdep(satdataset1.Tables(satvalue).Rows(i).Item("OZKOD4")) += satdataset1.Tables(satvalue).Rows(i).Item("NETTUTAR")
            Catch

            End Try


            ' Only lines whose OZKOD1 matches the configured code count toward gift vouchers. A
            ' product with no OZKOD1 compares as "".
            If hediyecek = "1" And hediyecekozkod = satdataset1.Tables(satvalue).Rows(i).Item("OZKOD1").ToString Then
                ' promiktar is the net amount of the qualifying lines, the base for the voucher
                ' count.
                promiktar = promiktar + satdataset1.Tables(satvalue).Rows(i).Item("NETTUTAR")
            End If
        Next

        toplabel.Text = Format(top, "#,##0.00")
        kdvlabel.Text = Format(kdv, "#,##0.00")
        netlabel2.Text = Format(net, "#,##0.00")
        indlabel.Text = Format(indirim, "#,##0.00")

        toplabel.Tag = Format(toph, "#,##0.00")
        kdvlabel.Tag = Format(kdvh, "#,##0.00")
        netlabel2.Tag = Format(neth, "#,##0.00")
        indlabel.Tag = Format(indirimh, "#,##0.00")

        Try
            ' The quotient's text is cut at the comma to keep its whole part: promiktar 250 and
            ' hediyecektutar 100 give 2.5, shown as "2,5", so 2 vouchers.
            hediyecekmiktar = Split(promiktar / hediyecektutar, ",")(0)
        Catch

        End Try


        ' When no voucher is due, the blinking stops and the label is hidden.
        If hediyecek = "1" And hediyecekmiktar > 0 Then
            hediyecektimer.Enabled = True
            hediyeceklabel.Visible = True
            hediyeceklabel.Text = "Müşteri Hediye Çeki " & hediyecekmiktar & " Adet"
        Else
            hediyecektimer.Enabled = False
            hediyeceklabel.Visible = False
        End If

        For k = 0 To satdep.Count - 1
            ' Only departments with a positive net sum are listed.
            If satdep(k) > 0 Then
                mydep = mydep & "Dep:" & k & "= " & Format(satdep(k), "#,##0.00") & vbNewLine
            End If
        Next
        departmantex.Text = mydep

        ' KONTROL is "Kapali" when kapalicek is checked, "Satista" when a user is logged in and
        ' the sale has lines, and "Beklemede" otherwise.
        If kapalicek.CheckState = CheckState.Checked Then
            satdataset1.Tables(2).Rows(0).Item("KONTROL") = "Kapali"
        Else
            If girisuser = "" Then
                satdataset1.Tables(2).Rows(0).Item("KONTROL") = "Beklemede"
            Else
                If satdataset1.Tables(satvalue).Rows.Count > 0 Then
                    satdataset1.Tables(2).Rows(0).Item("KONTROL") = "Satista"
                Else
                    satdataset1.Tables(2).Rows(0).Item("KONTROL") = "Beklemede"
                End If
            End If
        End If

        satdataset1.Tables(2).Rows(0).Item("KASA") = "KASA: " & CInt(kasa)
        satdataset1.Tables(2).Rows(0).Item("satvalue") = satvalue
        satdataset1.Tables(2).Rows(0).Item("TOP") = Format(top, "#,##0.00")
        satdataset1.Tables(2).Rows(0).Item("IND") = Format(indirim, "#,##0.00")
        satdataset1.Tables(2).Rows(0).Item("KDV") = Format(kdv, "#,##0.00")
        satdataset1.Tables(2).Rows(0).Item("NET") = Format(net, "#,##0.00")

        Try
            ' The whole dataset, schema included, is written after each recalculation; a write
            ' failure is ignored and the sale goes on.
            satdataset1.WriteXml(Application.StartupPath & "\Clidata.rst", XmlWriteMode.WriteSchema)
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Swaps white-on-red and red-on-white at each tick; any other back colour is left as it is.
    ''' </summary>
    Private Sub hediyecektimer_Tick(sender As Object, e As EventArgs) Handles hediyecektimer.Tick
        If hediyeceklabel.BackColor = Color.White Then
            hediyeceklabel.BackColor = Color.Red
            hediyeceklabel.ForeColor = Color.White
        ElseIf hediyeceklabel.BackColor = Color.Red Then
            hediyeceklabel.BackColor = Color.White
            hediyeceklabel.ForeColor = Color.Red
        Else

        End If
    End Sub

    ''' <summary>
    ''' A return is saved at once, with no payment dialog.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        If iadecek.CheckState = CheckState.Checked Then
            kaydet()
            Return
        End If
        ' BeginInvoke runs the payment screen after this click handler has returned.
        BeginInvoke(DirectCast(Sub() tahsilatekraniac(), MethodInvoker))
    End Sub

    ''' <summary>
    ''' Builds okcdata, one string row per sale line, resets the payment state, shows the payment
    ''' dialog and saves the sale if the payment completed.
    ''' </summary>
    Public Sub tahsilatekraniac()

        Try
            okcdata.Columns.Clear()
            okcdata.Rows.Clear()
            okcdata.Columns.Add("barkod")
            okcdata.Columns.Add("urun")
            okcdata.Columns.Add("kdv")
            okcdata.Columns.Add("miktar")
            okcdata.Columns.Add("birim")
            okcdata.Columns.Add("fiyat")
            okcdata.Columns.Add("ind")
            okcdata.Columns.Add("indack")


            Dim tutbirim As Double = 0
            Dim topind As Double = 0
            Dim yenirow As DataRow

            For i = 0 To satdataset1.Tables(satvalue).Rows.Count - 1
                yenirow = okcdata.NewRow
                yenirow("barkod") = satdataset1.Tables(satvalue).Rows(i).Item("BARKOD")
                If CDbl(satdataset1.Tables(satvalue).Rows(i).Item("MIKTAR")) > 1 Then
                    ' Each okcdata row carries miktar 1 and the line total as fiyat, so a quantity
                    ' above 1 is folded into the name: the name is cut to 22 characters to leave
                    ' room for the " quantityXprice" text, otherwise it may use 33.
                    yenirow("urun") = Mid(satdataset1.Tables(satvalue).Rows(i).Item("MACK").ToString, 1, 22) & " " & Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("MIKTAR")), "#,##0.00") & "X" & Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("BRFIYAT")), "#,##0.00")
                Else
                    yenirow("urun") = Mid(satdataset1.Tables(satvalue).Rows(i).Item("MACK"), 1, 33)
                End If

                yenirow("kdv") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("KDV")), "0")
                yenirow("miktar") = "1"
                yenirow("birim") = "0"
                yenirow("fiyat") = Format(CDbl(satdataset1.Tables(satvalue).Rows(i).Item("TUTAR")), "#,##0.00")
                yenirow("ind") = "0"
                tutbirim = 0
                topind = 0

                ' The discount is the line's whole IND amount, not a per-unit figure.
                topind = satdataset1.Tables(satvalue).Rows(i).Item("IND")
                yenirow("ind") = topind
                yenirow("indack") = "indirim"
                okcdata.Rows.Add(yenirow)
                ' The check runs after the row is added; a zero price stops the whole payment
                ' before any dialog is opened.
                If CDbl(satdataset1.Tables(satvalue).Rows(i).Item("BRFIYAT")) = 0 Then
                    XtraMessageBox.AllowHtmlText = True
                    XtraMessageBox.Show("<size=14>" & i + 1 & " Nolu Satırda Ürünün Fiyatı Yok. </size>", "<size=10>Dikkat</size>", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

            Next

        Catch
            ' Any error while building okcdata shows its description and aborts the payment.
            XtraMessageBox.Show("Tahsilat2: " & Err.Description, "Dikkat", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        ' An empty sale opens no payment dialog.
        If okcdata.Rows.Count = 0 Then
            Return
        End If
        tahsilatyapildimi = ""
        tahsilatnakit = 0
        tahsilatbanka = 0
        tahsilatpuan = 0
        tahsilatveresiye = 0
        ' Clears all 49 bank amounts so the dialog starts from zero.
        For bi = 0 To 48
            bankatutarlari(bi) = 0
        Next
        Dim tahsilatekrani
        ' PosParametre.ini chooses which payment form is shown.
        If ReadINI("OKCINGENICO", "ONFLAG", Application.StartupPath & "\PosParametre.ini") = "1" Then
            tahsilatekrani = New satistahsilatform2()
        Else
            tahsilatekrani = New satistahsilatform()
        End If

        ' Passes the receipt number and displayed net total to the dialog, separated by "<>".
        tahsilatekrani.Tag = "<>" & fisno.Text & "<>" & netlabel2.Text & "<>0<>"
        tahsilatekrani.ShowDialog()
        tahsilatekrani.Dispose()
        If tahsilatyapildimi = "1" Then
            kaydet()
        End If

        ' Cleared again so a later call does not see this sale's result.
        tahsilatyapildimi = ""
    End Sub


    ''' <summary>
    ''' Saves the sale of the current slot as a receipt in the day's receipt file (Module1.fisdosyasi),
    ''' with the payments of the payment dialog, then starts a new sale.
    ''' </summary>
    Public Sub kaydet()
        ' An empty sale (an empty return) is not a receipt.
        If satdataset1.Tables(satvalue).Rows.Count = 0 Then Return
        ' For a return, the payment values from the dialog are ignored below: the whole net is
        ' booked as cash and the device numbers are left empty.
        Dim iade As Boolean = iadecek.CheckState = CheckState.Checked
        Dim ref As String = Guid.NewGuid.ToString
        ' The day's receipts are loaded into dataset1 first, so the new receipt is added to them
        ' and the whole file is rewritten.
        fislerioku(dataset1, Now)
        Dim fis As DataRow = dataset1.Tables(0).NewRow
        ' The GUID links the header in table 0 to its lines in table 1.
        fis("REF") = ref
        fis("tur") = If(iade, "İade", "Satış")
        fis("fisno") = fisno.Text
        fis("tarih") = Now.ToString("dd.MM.yyyy HH:mm:ss")
        fis("crkod") = ckod.Text
        fis("unvan") = unvan.Text
        fis("efat") = If(EfatCek.CheckState = CheckState.Checked, "1", "0")
        fis("tutar") = netlabel2.Text
        fis("ind") = indlabel.Text
        ' Payment type is chosen by priority: any bank amount makes it "kredi", else any credit
        ' amount "veresiye", else "nakit".
        fis("ths") = If(iade, "iade", If(tahsilatbanka > 0, "kredi", If(tahsilatveresiye > 0, "veresiye", "nakit")))
        fis("kul") = girisuser
        fis("nakit") = If(iade, netlabel2.Text, tahsilatnakit)
        fis("banka") = If(iade, 0, tahsilatbanka)
        fis("veresiye") = If(iade, 0, tahsilatveresiye)
        fis("puan") = If(iade, 0, tahsilatpuan)
        fis("okcFNo") = If(iade, "", okcFNo)
        fis("okcZNo") = If(iade, "", okcZNo)
        fis("okcEJNo") = If(iade, "", okcEJNo)
        dataset1.Tables(0).Rows.Add(fis)
        For Each row As DataRow In satdataset1.Tables(satvalue).Rows
            ' Values are added by position, so their order must match the columns of table 1.
            dataset1.Tables(1).Rows.Add(ref, row("MKOD"), row("MACK"), row("BARKOD"), row("BIRIM"), row("KDV"), row("BRFIYAT"), row("MIKTAR"), row("IND"), row("NETTUTAR"))
        Next
        ' Creates the folder first so that WriteXml does not fail on a new day's path.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(fisdosyasi(Now)))
        dataset1.WriteXml(fisdosyasi(Now), XmlWriteMode.WriteSchema)
        bilgifisiotoyazdir(ref)

        sonfistutari = netlabel2.Text
        sonfistutartex.Text = sonfistutari
        okcFNo = ""
        okcZNo = ""
        okcEJNo = ""
        satdataset1.Tables(satvalue).Rows.Clear()
        For Each t As DevExpress.XtraEditors.TextEdit In {ckod, yetkili, tel, vno, vd, il, email, unvan, adres}
            t.Text = ""
        Next
        iadecek.CheckState = CheckState.Unchecked
        ' The next receipt number is one more than the number of receipts now in the day's file,
        ' e.g. 5 saved receipts give 6.
        fisno.Text = dataset1.Tables(0).Rows.Count + 1
        ' Recomputes with no lines, resetting the totals, status row and snapshot for the new
        ' sale.
        hesapla()
    End Sub

End Class
