' Test helpers: a clean program folder, the sample data, and a closer for the message boxes that
' the program's code shows.
Module Ortam
    Public ReadOnly Property Klasor As String
        Get
            Return Application.StartupPath
        End Get
    End Property

    ''' <summary>Empties the program folder's settings and data, then lays out the sample data; no message box closer runs.</summary>
    Public Sub Hazirla(Optional ayarlar As String = "[Setting]" & vbLf & "kasa=7" & vbLf & "mgzno=1" & vbLf & "efatcari=C001" & vbLf & "fatturno=A" & vbLf)
        kapatici.Stop()
        For Each d In {"Data", "Temp", "Haraket", "liste"}
            If Directory.Exists(Path.Combine(Klasor, d)) Then Directory.Delete(Path.Combine(Klasor, d), True)
            Directory.CreateDirectory(Path.Combine(Klasor, d))
        Next
        For Each f In {"Setting.ini", "PosParametre.ini", "Fyt.rst", "Clidata.rst"}
            File.Delete(Path.Combine(Klasor, f))
        Next
        File.WriteAllText(Path.Combine(Klasor, "Setting.ini"), ayarlar)
        Using zip = Ionic.Zip.ZipFile.Read(Path.Combine(Klasor, "..", "..", "..", "stubs", "ftpserver", "Data.dbsz"))
            zip.ExtractAll(Path.Combine(Klasor, "Data"), Ionic.Zip.ExtractExistingFileAction.OverwriteSilently)
        End Using
        File.Move(Path.Combine(Klasor, "Data", "Fyt.rst"), Path.Combine(Klasor, "Fyt.rst"))
        Module1.ayaroku()
    End Sub

    ''' <summary>Serves klasor as the head office's FTP server (user kasa, password sifre) on a free port of this machine, once it takes connections.</summary>
    Public Function FtpSunucu(klasor As String, ByRef port As Integer) As Process
        Dim bos As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        bos.Start()
        port = CType(bos.LocalEndpoint, Net.IPEndPoint).Port
        bos.Stop()
        Dim sunucu = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m pyftpdlib -i 127.0.0.1 -p " & port & " -u kasa -P sifre -d " & klasor & " -w") With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        sunucu.BeginErrorReadLine()
        sunucu.BeginOutputReadLine()
        Dim son = Now.AddSeconds(10)
        Do
            Try
                Using t As New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Return sunucu
            Catch When Now < son
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Function

    ''' <summary>Calls a form's own (Private) handler or method by name with these arguments, as its control would.</summary>
    Public Sub Cagir(nesne As Object, ad As String, ParamArray degerler() As Object)
        Try
            nesne.GetType().GetMethod(ad, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).Invoke(nesne, degerler)
        Catch ex As Reflection.TargetInvocationException
            Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex.InnerException).Throw()
        End Try
    End Sub

    ''' <summary>The texts of the message boxes closed by Kapatici, newest last.</summary>
    Public Mesajlar As New List(Of String)
    Private WithEvents kapatici As New Timer With {.Interval = 150}

    ''' <summary>From now on, every modal window but the ones named is closed as it opens, its text kept in Mesajlar.</summary>
    Public Sub MesajlariKapat(ParamArray birak() As Form)
        Mesajlar.Clear()
        kapatici.Tag = birak
        kapatici.Start()
    End Sub

    Private Sub kapatici_Tick(sender As Object, e As EventArgs) Handles kapatici.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso Not CType(kapatici.Tag, Form()).Contains(f) Then
                ' Mono's message box draws its text itself and keeps it in a private field.
                Dim metin = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Mesajlar.Add(f.Text & ": " & If(metin IsNot Nothing, metin.GetValue(f), String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text))))
                f.DialogResult = DialogResult.OK
                f.Close()
            End If
        Next
    End Sub
End Module
