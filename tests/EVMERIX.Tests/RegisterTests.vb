' Payment through the cash register: the sales screen's Kaydet (F2) with ONFLAG=1 opens
' satistahsilatform2, which talks through ingenicomodul to the register's stand-in (stubs/iccontrol,
' built into the tests' folder), started and paired as the program does it.
Public Class RegisterTests
    ' Not the default 9190, which a running copy of the program may hold, and one port for each
    ' test run, so that runs side by side do not share a register.
    Shared ReadOnly Adres As String = "ws://127.0.0.1:" & (20000 + Process.GetCurrentProcess.Id Mod 10000) & "/"

    ''' <summary>
    ''' The sales screen, logged in, with the register on, a receipt limit unless none is given and two
    ''' card banks: slot 1 the register's 4th bank, slot 2 its 5th (THSBANKNO 1 and 2). The register
    ''' program is started and paired.
    ''' </summary>
    Private Function Kasa(Optional limit As String = "5000") As satisform
        Ortam.Hazirla()
        File.WriteAllText(Path.Combine(Ortam.Klasor, "PosParametre.ini"), "[ICC]" & vbLf & "Adres=" & Adres & vbLf &
            "[OKCINGENICO]" & vbLf & "ONFLAG=1" & vbLf & "LIMIT=" & limit & vbLf &
            "BANK1=4" & vbLf & "THSBANKNO1=1" & vbLf & "BANK2=5" & vbLf & "THSBANKNO2=2" & vbLf)
        ingenicomodul.iccserverStart()
        ingenicomodul.cihaz_Esleme("ICC1")
        girisuser = ""
        Dim f As New satisform
        f.Show()
        Application.DoEvents()
        f.usercombo.EditValue = "KASIYER"
        f.sifretex.Text = "1234"
        Cagir(f, "SimpleButton21_Click", f, EventArgs.Empty)
        f.kasaacilistimer.Enabled = False
        f.urunekle("U002")
        f.urunekle("U003")
        Return f
    End Function

    Private Mesajlar As New List(Of String)

    ''' <summary>
    ''' Kaydet (F2): the payment dialog opens modally. Each step runs on it once the step before has
    ''' acted (a step returns True when it has). Message boxes are closed and their texts kept in
    ''' Mesajlar. After 20 seconds the dialog is closed, unpaid.
    ''' </summary>
    Private Sub Ode(f As satisform, ParamArray adimlar() As Func(Of satistahsilatform2, Boolean))
        Mesajlar.Clear()
        Dim sira = 0
        Dim bitis = Now.AddSeconds(20)
        Dim kapatici As New Timer With {.Interval = 100}
        AddHandler kapatici.Tick, Sub()
                                      For Each m In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal AndAlso TypeOf x IsNot satistahsilatform2).ToList()
                                          Dim metin = m.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                          Mesajlar.Add(If(metin IsNot Nothing, CStr(metin.GetValue(m)), m.Text))
                                          m.DialogResult = DialogResult.OK
                                          m.Close()
                                      Next
                                  End Sub
        Dim adim As New Timer With {.Interval = 100}
        AddHandler adim.Tick, Sub()
                                  Dim o = Application.OpenForms.OfType(Of satistahsilatform2).FirstOrDefault()
                                  If o Is Nothing Then Return
                                  If Now > bitis Then
                                      tahsilatyapildimi = "-"
                                      o.Close()
                                  ElseIf sira < adimlar.Length AndAlso adimlar(sira)(o) Then
                                      sira += 1
                                  End If
                              End Sub
        kapatici.Start()
        adim.Start()
        f.tahsilatekraniac()
        adim.Stop()
        kapatici.Stop()
        Assert.Equal(adimlar.Length, sira)
    End Sub

    ''' <summary>A step: once the register has reported the balance, enters the amount and presses the button.</summary>
    Private Function Ode(bakiye As String, tutar As String, dugme As String) As Func(Of satistahsilatform2, Boolean)
        Return Function(o)
                   If o.kalantutar.Text <> bakiye OrElse o.kkgrup.Text <> "Ödeme Bekleniyor." Then Return False
                   o.kkkalantutar.Text = tutar
                   Cagir(o, dugme, o, EventArgs.Empty)
                   Return True
               End Function
    End Function

    Private Function Fisler() As DataTable
        Dim ds As New DataSet
        fislerioku(ds, Now)
        Return ds.Tables(0)
    End Function

    <Fact>
    Public Sub NakitVeKartlaOdenenSatisYazarkasaNumarasiylaKaydedilir()
        Using f = Kasa()
            Dim fno = ""
            Dim fisbilgisi As ingenicomodul.icc_FisBilgileriEventHandler = Sub(tur, deger) If tur = "FNo" Then fno = deger
            AddHandler ingenicomodul.icc_FisBilgileri, fisbilgisi
            Try
                Ode(f, Ode("130,00", "50,00", "SimpleButton2_Click"),
                    Function(o)
                        o.rposbankalist.SelectedIndex = 1
                        Return Ode("80,00", "80,00", "SimpleButton6_Click")(o)
                    End Function)
            Finally
                RemoveHandler ingenicomodul.icc_FisBilgileri, fisbilgisi
            End Try
            Dim fis = Fisler().Rows(0)
            Assert.Equal({"kredi", "50", "80"}, {CStr(fis("ths")), CStr(fis("nakit")), CStr(fis("banka"))})
            Assert.NotEqual("", fno)
            Assert.Equal(fno, CStr(fis("okcFNo")))
            ' The card amount is kept under the bank's THSBANKNO.
            Assert.Equal(80.0, bankatutarlari(2))
        End Using
    End Sub

    <Fact>
    Public Sub OdemeIptalEdilirKapanisOdemeVarkenReddedilirYokkenFisIptalEdilir()
        Using f = Kasa()
            Ode(f, Ode("130,00", "20,00", "SimpleButton2_Click"),
                Function(o)
                    If o.GridView1.RowCount = 0 Then Return False
                    o.Close()
                    Return True
                End Function,
                Function(o)
                    If Not Mesajlar.Any() Then Return False
                    o.GridView1.FocusedRowHandle = 0
                    Cagir(o, "SimpleButton5_Click", o, EventArgs.Empty)
                    Return True
                End Function,
                Function(o)
                    If o.GridView1.RowCount > 0 OrElse o.odenentutar.Text <> "0,00" Then Return False
                    o.Close()
                    Return True
                End Function)
            Assert.Contains(Mesajlar, Function(m) m.Contains("Ödemelerin İptal Edilmesi Gerekir"))
            Assert.Equal(0.0, tahsilatnakit)
            Assert.Equal(0, Fisler().Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub VeresiyeYalnizcaTutarinTamamiIcinAlinir()
        Using f = Kasa()
            Ode(f, Ode("130,00", "30,00", "SimpleButton1_Click"),
                Function(o)
                    If Not Mesajlar.Any() Then Return False
                    o.kkkalantutar.Text = "130,00"
                    Cagir(o, "SimpleButton1_Click", o, EventArgs.Empty)
                    Return True
                End Function)
            Assert.Contains(Mesajlar, Function(m) m.Contains("Tamamı Veresiye"))
            Dim fis = Fisler().Rows(0)
            Assert.Equal({"veresiye", "130"}, {CStr(fis("ths")), CStr(fis("veresiye"))})
        End Using
    End Sub

    <Fact>
    Public Sub FisLimitiYoksaSatisGonderilmez()
        Using f = Kasa(limit:="")
            Dim durum = ""
            Ode(f, Function(o)
                       If Not Mesajlar.Any() Then Return False
                       durum = o.kkgrup.Text
                       o.Close()
                       Return True
                   End Function)
            Assert.Contains(Mesajlar, Function(m) m.Contains("Fiş Limiti Ayarlanmamış"))
            ' The sale was not sent ("Fiş Yazdırılıyor...") and nothing was saved.
            Assert.Equal("Ödeme", durum)
            Assert.Equal(0, Fisler().Rows.Count)
        End Using
    End Sub
End Class
