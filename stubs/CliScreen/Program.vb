' Stand-in for the customer screen CliScreen (another program of the maker, not to be had): shows
' the current sale that the sales screen writes to Clidata.rst beside it (satisform.hesapla, a
' DataSet as XML with its schema: tables 0 and 1 the two sale slots, table 2 the totals and state,
' its satvalue telling the slot on sale), read again whenever the file changes. Setting.ini's
' [Setting] CliFuulScreen=1 ("Tam Ekran") makes it full screen, on the last screen. Its argument, when
' given, is the sales screen's process id: it ends with that process (under Mono every managed
' process is named mono-sgen, so the till cannot find it by name to end it).
Module Program
    Sub Main(args As String())
        Application.EnableVisualStyles()
        Dim sahip As Integer = 0
        If args.Length > 0 Then Integer.TryParse(args(0), sahip)
        Application.Run(New Ekran(AppDomain.CurrentDomain.BaseDirectory, sahip))
    End Sub
End Module

Public Class Ekran
    Inherits Form

    Private ReadOnly klasor As String
    Private ReadOnly baslik As New Label With {.Dock = DockStyle.Top, .Height = 40, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font(FontFamily.GenericSansSerif, 18, FontStyle.Bold), .ForeColor = Color.White}
    Private ReadOnly liste As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .HeaderStyle = ColumnHeaderStyle.Nonclickable, .Font = New Font(FontFamily.GenericSansSerif, 11)}
    Private ReadOnly alt As New Label With {.Dock = DockStyle.Bottom, .Height = 22, .TextAlign = ContentAlignment.MiddleRight, .Font = New Font(FontFamily.GenericSansSerif, 10), .ForeColor = Color.White}
    Private ReadOnly toplam As New Label With {.Dock = DockStyle.Bottom, .Height = 48, .TextAlign = ContentAlignment.MiddleRight, .Font = New Font(FontFamily.GenericSansSerif, 24, FontStyle.Bold), .ForeColor = Color.Yellow}
    Private WithEvents zamanlayici As New Timer With {.Interval = 500}
    Private sonyazma As Date = Date.MinValue
    Private ReadOnly sahip As Integer

    Public Sub New(klasor As String, sahip As Integer)
        Me.klasor = klasor
        Me.sahip = sahip
        Text = "Müşteri Ekranı"
        BackColor = Color.FromArgb(20, 40, 80)
        liste.Columns.Add("Ürün", 270)
        liste.Columns.Add("Miktar", 100, HorizontalAlignment.Right)
        liste.Columns.Add("Fiyat", 100, HorizontalAlignment.Right)
        liste.Columns.Add("Tutar", 110, HorizontalAlignment.Right)
        Controls.Add(liste)
        Controls.Add(baslik)
        Controls.Add(alt)
        Controls.Add(toplam)
        Dim ekran As Screen = Screen.AllScreens(Screen.AllScreens.Length - 1)
        StartPosition = FormStartPosition.Manual
        If ayar("CliFuulScreen") = "1" Then
            ' Full screen, all twice as large.
            For Each c As Control In Controls
                c.Font = New Font(c.Font.FontFamily, c.Font.Size * 2, c.Font.Style)
                If c.Dock <> DockStyle.Fill Then c.Height *= 2
            Next
            For i = 1 To 3
                liste.Columns(i).Width *= 2
            Next
            FormBorderStyle = FormBorderStyle.None
            Bounds = ekran.Bounds
        Else
            ' A small window in the top right corner, where the sales screen, centred, leaves room.
            Size = New Size(620, 224)
            Location = New Point(ekran.WorkingArea.Right - Width, ekran.WorkingArea.Top)
        End If
        goster(Nothing)
        zamanlayici.Start()
    End Sub

    ' The product column takes what the others leave.
    Protected Overrides Sub OnResize(e As EventArgs)
        MyBase.OnResize(e)
        If liste.Columns.Count = 4 Then liste.Columns(0).Width = Math.Max(100, liste.ClientSize.Width - liste.Columns(1).Width - liste.Columns(2).Width - liste.Columns(3).Width - 4)
    End Sub

    Private Function ayar(anahtar As String) As String
        Dim deger As New System.Text.StringBuilder(255)
        PrivateProfile.GetPrivateProfileString("Setting", anahtar, "", deger, 255, Path.Combine(klasor, "Setting.ini"))
        Return deger.ToString()
    End Function

    ' Reads Clidata.rst again when its time changed; a file caught half written is read on the next tick.
    Private Sub zamanlayici_Tick(sender As Object, e As EventArgs) Handles zamanlayici.Tick
        If sahip > 0 AndAlso Not calisiyor(sahip) Then Close()
        Dim dosya As String = Path.Combine(klasor, "Clidata.rst")
        If Not File.Exists(dosya) OrElse File.GetLastWriteTime(dosya) = sonyazma Then Return
        Try
            Dim ds As New DataSet
            ds.ReadXml(dosya, XmlReadMode.ReadSchema)
            sonyazma = File.GetLastWriteTime(dosya)
            goster(ds)
        Catch
        End Try
    End Sub

    Private Shared Function calisiyor(id As Integer) As Boolean
        Try
            Return Not Process.GetProcessById(id).HasExited
        Catch
            Return False
        End Try
    End Function

    Private Shared Function deger(r As DataRow, sutun As String) As String
        If r Is Nothing OrElse Not r.Table.Columns.Contains(sutun) Then Return ""
        Return Convert.ToString(r(sutun))
    End Function

    Private Sub goster(ds As DataSet)
        liste.Items.Clear()
        Dim durum As DataRow = Nothing
        If ds IsNot Nothing AndAlso ds.Tables.Count > 2 AndAlso ds.Tables(2).Rows.Count > 0 Then durum = ds.Tables(2).Rows(0)
        Dim kontrol As String = deger(durum, "KONTROL")
        baslik.Text = If(kontrol = "Kapali", "KASA KAPALI", If(kontrol = "Satista", deger(durum, "KASA"), "HOŞ GELDİNİZ"))
        toplam.Text = If(kontrol = "Satista", "TOPLAM: " & deger(durum, "NET"), "")
        alt.Text = If(kontrol = "Satista", "Ara Toplam: " & deger(durum, "TOP") & "    İndirim: " & deger(durum, "IND") & "    KDV: " & deger(durum, "KDV") & "  ", "")
        If kontrol <> "Satista" Then Return
        Dim slot As Integer = 0
        Integer.TryParse(deger(durum, "satvalue"), slot)
        If slot < 0 OrElse slot >= ds.Tables.Count Then Return
        For Each r As DataRow In ds.Tables(slot).Rows
            liste.Items.Add(New ListViewItem({deger(r, "MACK"), deger(r, "MIKTAR") & " " & deger(r, "BIRIM"), deger(r, "BRFIYAT"), deger(r, "NETTUTAR")}))
        Next
        If liste.Items.Count > 0 Then liste.EnsureVisible(liste.Items.Count - 1)
    End Sub
End Class
