' The sales screen (satisform): login, ringing up, totals, payment, receipts and returns; its tools:
' shortcuts, calculator, list font, end of day.
Public Class SalesTests

    ''' <summary>Opens the sales screen on the sample data as anaform does (Load, then Shown).</summary>
    Private Function Ac() As satisform
        ' With no user logged in, the screen starts on its login panel.
        girisuser = ""
        Dim f As New satisform
        f.Show()
        ' Lets Load and Shown run before the test uses the form.
        Application.DoEvents()
        Return f
    End Function

    Private Function Giris() As satisform
        Ortam.Hazirla()
        Dim f = Ac()
        f.usercombo.EditValue = "KASIYER"
        f.sifretex.Text = "1234"
        ' SimpleButton21 is the login button; its handler ignores the sender, so Nothing is
        ' passed.
        Cagir(f, "SimpleButton21_Click", Nothing, EventArgs.Empty)
        ' The opening-cash question would wait for an answer.
        f.kasaacilistimer.Enabled = False
        Return f
    End Function

    Private Function Satirlar(f As satisform) As DataTable
        ' The grid is bound to the sale's line table, so the tests read quantities and codes from
        ' it directly.
        Return CType(f.GridControl1.DataSource, DataTable)
    End Function

    <Fact>
    Public Sub DogruParolaGirisYapar()
        Using f = Giris()
            Assert.Equal("KASIYER", girisuser)
            ' A good login hides the login panel and starts receipt 1 on the empty day file.
            Assert.False(f.Panel2.Visible)
            Assert.Equal("1", f.fisno.Text)
        End Using
    End Sub

    <Fact>
    Public Sub YanlisParolaHataliDer()
        Ortam.Hazirla()
        Using f = Ac()
            ' The form itself is left alone; the error box that the wrong password brings up is
            ' closed and its text kept.
            Ortam.MesajlariKapat(f)
            f.usercombo.EditValue = "KASIYER"
            f.sifretex.Text = "9999"
            ' Enter in the password box takes the same login path as the button.
            Cagir(f, "sifretex_KeyDown", f.sifretex, New KeyEventArgs(Keys.Enter))
            Assert.Equal("", girisuser)
            Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("parola hatalı"))
        End Using
    End Sub

    <Fact>
    Public Sub BarkodVeStokKoduIleMiktarliUrunEklerToplamVeKdvHesaplar()
        Using f = Giris()
            ' A product with no OZKOD1.
            Using c As New Data.SQLite.SQLiteConnection("Data Source=" & Path.Combine(Ortam.Klasor, "Data", "URUN.dbs"))
                c.Open()
                ' Clears U002's OZKOD1 in the product database to check that a product without it
                ' can still be added by barcode.
                Call New Data.SQLite.SQLiteCommand("UPDATE URUN SET OZKOD1 = NULL WHERE KOD = 'U002'", c).ExecuteNonQuery()
            End Using
            f.urunekle("8690504000028")
            ' The quantity key pressed before U003 gives that next line quantity 3, as the check
            ' below shows.
            Cagir(f, "miktartus_Click", f.SimpleButton9, EventArgs.Empty)
            f.urunekle("U003")
            Assert.Equal({"U002", "U003"}, Satirlar(f).Rows.Cast(Of DataRow).Select(Function(r) r("MKOD").ToString))
            Assert.Equal(3.0, CDbl(Satirlar(f).Rows(1)("MIKTAR")))
            ' 10,00 at 1 % and 3 x 120,00 at 20 %: VAT 0,10 + 60,00.
            Assert.Equal("370,00", f.netlabel2.Text)
            Assert.Equal("60,10", f.kdvlabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BilinmeyenKodEklenmez()
        Using f = Giris()
            Ortam.MesajlariKapat(f)
            f.urunekle("YOK123")
            Assert.Equal(0, Satirlar(f).Rows.Count)
            Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Ürün bulunamadı"))
        End Using
    End Sub

    <Fact>
    Public Sub NakitOdemeParaUstunuGosterirVeKapatir()
        ' Tag carries the payment values separated by "<>"; 145,50 is the amount due.
        Using o As New satistahsilatform With {.Tag = "<>1<>145,50<>0<>"}
            tahsilatnakit = 0 : tahsilatbanka = 0 : tahsilatveresiye = 0 : tahsilatyapildimi = ""
            o.Show()
            o.kkkalantutar.Text = ""
            ' Pressing with an empty amount comes first; the dialog must still accept the real
            ' amount afterwards.
            Cagir(o, "SimpleButton2_Click", Nothing, EventArgs.Empty)
            o.kkkalantutar.Text = "200"
            ' The change updates as the amount is typed: 200 − 145,50 = 54,50.
            Assert.Equal("54,50", o.paraustulabel.Text)
            Assert.True(o.paraustulabel.Visible)
            Cagir(o, "SimpleButton2_Click", Nothing, EventArgs.Empty)
            Assert.Equal("1", tahsilatyapildimi)
            ' The cash recorded is the amount due, not the 200 handed over; the rest is kept as
            ' change.
            Assert.Equal(145.5, tahsilatnakit)
            Assert.Equal(54.5, tahsilatparaustu)
        End Using
    End Sub

    <Fact>
    Public Sub KaydetFisiGununDosyasinaYazarVeYeniSatisBaslatir()
        Using f = Giris()
            f.urunekle("U001")
            ' Sets the payment globals as the payment dialog would, so kaydet can run without it.
            tahsilatnakit = 25.5 : tahsilatbanka = 0 : tahsilatveresiye = 0
            f.kaydet()
            Dim ds As New DataSet
            fislerioku(ds, Now)
            Assert.Equal("nakit", ds.Tables(0).Rows(0)("ths"))
            Assert.Equal("KASIYER", ds.Tables(0).Rows(0)("kul"))
            Assert.Equal("U001", ds.Tables(1).Rows(0)("stokkod"))
            ' Header and line rows are linked by the same REF.
            Assert.Equal(ds.Tables(0).Rows(0)("REF"), ds.Tables(1).Rows(0)("REF"))
            Assert.Equal(0, Satirlar(f).Rows.Count)
            ' Saving clears the lines, moves the receipt number to 2 and shows the saved total as
            ' the last receipt.
            Assert.Equal("2", f.fisno.Text)
            Assert.Equal("25,50", f.sonfistutartex.Text)
        End Using
    End Sub

    <Fact>
    Public Sub IadeKartliSatistanSonraHemenYalnizKendiTutariylaKaydedilir()
        Using f = Giris()
            f.urunekle("U001")
            ' The previous sale is paid by card.
            tahsilatnakit = 0 : tahsilatbanka = 25.5 : tahsilatveresiye = 0 : tahsilatpuan = 0
            f.kaydet()
            f.urunekle("U002")
            f.iadecek.Checked = True
            Cagir(f, "SimpleButton6_Click", Nothing, EventArgs.Empty)
            ' Row 0 is the card sale just saved; row 1 is the return.
            Dim iade As DataRow = f.dataset1.Tables(0).Rows(1)
            Assert.Equal("iade", iade("ths"))
            ' The return carries only its own 10,00, in cash. It does not reuse the previous
            ' sale's card amount.
            Assert.Equal("10,00", iade("nakit"))
            Assert.Equal(0.0, CDbl(iade("banka")))
            Assert.Equal(0.0, CDbl(iade("veresiye")))
            Assert.False(f.iadecek.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub KisayolUrunuSatisaEklerVeYenidenAcilistaKalir()
        Using f = Giris()
            f.urunekle("U004")
            Cagir(f, "kisayolekle_Click", Nothing, EventArgs.Empty)
        End Using
        ' A new form, so the shortcut can only come from what kisayolekle saved, not from the
        ' disposed one.
        Using f = Ac()
            Assert.Equal("Kahve 100 g", f.Hlist.Items(0).Text)
            f.Hlist.Items(0).Selected = True
            ' Enter on a selected shortcut adds its product to the sale.
            Cagir(f, "Hlist_KeyDown", f.Hlist, New KeyEventArgs(Keys.Enter))
            Assert.Equal("U004", Satirlar(f).Rows(0)("MKOD"))
        End Using
    End Sub

    ''' <summary>Presses the calculator's buttons; returns what HmLastText shows.</summary>
    Private Function Hesap(f As satisform, ParamArray tuslar() As DevExpress.XtraEditors.SimpleButton) As String
        For Each t In tuslar
            ' Like "[0-9,]" matches a single digit or comma. Those go to Hmtus_Click and every
            ' other key to Hmislem_Click.
            Cagir(f, If(t.Text Like "[0-9,]", "Hmtus_Click", "Hmislem_Click"), t, EventArgs.Empty)
        Next
        Return f.HmLastText.Text
    End Function

    <Fact>
    Public Sub HesapMakinesiIslemleri()
        Using f As New satisform
            ' 12 + 3 = 15.
            Assert.Equal("15", Hesap(f, f.Hmbutton1, f.Hmbutton2, f.Hmbuttonarti, f.Hmbutton3, f.Hmbuttonesit))
            ' Each call continues from the previous result: 15 × 2 = 30.
            Assert.Equal("30", Hesap(f, f.Hmbuttoncarpi, f.Hmbutton2, f.Hmbuttonesit))
            ' 30 − 5 = 25. The pending ÷ is shown after the result until its operand is entered.
            Assert.Equal("25 ÷", Hesap(f, f.Hmbuttoneksi, f.Hmbutton5, f.Hmbuttonbolu))
            ' 25 ÷ 10 = 2,5.
            Assert.Equal("2,5", Hesap(f, f.Hmbutton1, f.Hmbutton0, f.Hmbuttonesit))
            ' With +, the % key adds that percent of the first operand: 200 + 10 % of 200 = 220.
            Assert.Equal("220", Hesap(f, f.Hmbutton2, f.Hmbutton0, f.Hmbutton0, f.Hmbuttonarti, f.Hmbutton1, f.Hmbutton0, f.Hmbuttonyuzde))
            ' With ×, the % key gives the percentage itself: 10 % of 200 = 20.
            Assert.Equal("20", Hesap(f, f.Hmbutton2, f.Hmbutton0, f.Hmbutton0, f.Hmbuttoncarpi, f.Hmbutton1, f.Hmbutton0, f.Hmbuttonyuzde))
            ' Dividing by zero shows a message in place of a number.
            Assert.Equal("Sıfıra bölünemez", Hesap(f, f.Hmbutton5, f.Hmbuttonbolu, f.Hmbutton0, f.Hmbuttonesit))
        End Using
    End Sub

    <Fact>
    Public Sub ListeYazisiSaklanirVeGeriOkunur()
        Ortam.Hazirla()
        Using f = Ac()
            Ortam.MesajlariKapat(f)
            Dim yazi As New Font(FontFamily.GenericSerif, 14, FontStyle.Bold)
            f.GridView1.Appearance.Row.Font = yazi
            f.GridView1.Appearance.Row.ForeColor = Color.Maroon
            ' SimpleButton23 stores the list's font and colour. The font is then changed so that
            ' listfontyukle must read both back from storage.
            Cagir(f, "SimpleButton23_Click", Nothing, EventArgs.Empty)
            f.GridView1.Appearance.Row.Font = New Font("Tahoma", 8)
            f.listfontyukle()
            Assert.Equal(yazi, f.GridView1.Appearance.Row.Font)
            Assert.Equal(Color.Maroon.ToArgb, f.GridView1.Appearance.Row.ForeColor.ToArgb)
        End Using
    End Sub

    <Fact>
    Public Sub GunSonuOdemeTurlerineGoreToplar()
        Using f = Giris()
            Ortam.MesajlariKapat(f)
            ' kasahareketi is private and is called by name: an opening float of 100 and an
            ' expense of 5.
            Cagir(f, "kasahareketi", "acilis", 100.0, "")
            Cagir(f, "kasahareketi", "gider", 5.0, "Çay")
            f.urunekle("U002")
            tahsilatnakit = 10 : tahsilatbanka = 0 : tahsilatveresiye = 0
            f.kaydet()
            f.urunekle("U003")
            tahsilatnakit = 0 : tahsilatbanka = 120
            f.kaydet()
            f.urunekle("U002")
            f.iadecek.Checked = True
            ' A return of U002, worth 10.
            f.kaydet()
            Cagir(f, "SimpleButton25_Click", Nothing, EventArgs.Empty)
            ' The expected values, in order, are cash 10, card 120, returns 10, opening 100 and
            ' expenses 5.
            Assert.Equal({10.0, 120.0, 10.0, 100.0, 5.0}, {gunsonu_NAKIT, gunsonu_BANKA, gunsonu_IADEGIRIS, gunsonu_AVANSGIRIS, gunsonu_ODEMEGIRIS})
            ' Cash in the till: 100 + 10 − 10 − 5 = 95,00.
            Assert.Contains(Ortam.Mesajlar, Function(m) m.Contains("Kasadaki Nakit: 95,00"))
        End Using
    End Sub
End Class
