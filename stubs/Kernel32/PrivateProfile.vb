' Stand-in for kernel32's GetPrivateProfileString and WritePrivateProfileString, which Mono
' cannot load. Module1's ReadINI and WriteINI call these two functions as they called the API.
' They read and write real INI files: [section] and key=value lines, sections and keys found
' without regard to case, lines starting with ";" taken as comments. Text is UTF-8 so Turkish
' letters survive. Paths may use "\" as the program writes them.
Imports System.IO
Imports System.Text

Module PrivateProfile

    Private ReadOnly kilit As New Object

    ''' <summary>
    ''' Copies the value of lpKeyName in section lpAppName, or lpDefault when the file, section or
    ''' key is missing, into lpReturnedString, cut to nSize - 1 characters. Returns the length copied.
    ''' </summary>
    Public Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As Text.StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim deger As String = If(lpDefault, "").TrimEnd()
        If lpAppName IsNot Nothing AndAlso lpKeyName IsNot Nothing Then
            SyncLock kilit
                Dim satirlar As List(Of String) = DosyaOku(lpFileName)
                If satirlar IsNot Nothing Then
                    Dim bolum As Integer = BolumBul(satirlar, lpAppName)
                    If bolum >= 0 Then
                        Dim anahtar As Integer = AnahtarBul(satirlar, bolum, lpKeyName)
                        If anahtar >= 0 Then deger = DegerAl(satirlar(anahtar))
                    End If
                End If
            End SyncLock
        End If

        If nSize <= 0 Then deger = ""
        If deger.Length > nSize - 1 Then deger = deger.Substring(0, Math.Max(nSize - 1, 0))
        lpReturnedString.Length = 0
        lpReturnedString.Append(deger)
        Return deger.Length
    End Function

    ''' <summary>
    ''' Sets key lpKeyname in section lpApplicationname to lpString, creating the file, the section
    ''' or the key when missing and keeping every other line. A Nothing lpString removes the key.
    ''' Returns 1 on success, 0 on failure.
    ''' </summary>
    Public Function WritePrivateProfileString(ByVal lpApplicationname As String, ByVal lpKeyname As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        If lpApplicationname Is Nothing OrElse lpKeyname Is Nothing Then Return 0
        Try
            SyncLock kilit
                Dim satirlar As List(Of String) = DosyaOku(lpFileName)
                If satirlar Is Nothing Then satirlar = New List(Of String)
                Dim yeni As String = lpKeyname.Trim() & "=" & lpString

                Dim bolum As Integer = BolumBul(satirlar, lpApplicationname)
                If bolum < 0 Then
                    If lpString Is Nothing Then Return 1
                    satirlar.Add("[" & lpApplicationname.Trim() & "]")
                    satirlar.Add(yeni)
                Else
                    Dim anahtar As Integer = AnahtarBul(satirlar, bolum, lpKeyname)
                    If anahtar >= 0 Then
                        If lpString Is Nothing Then
                            satirlar.RemoveAt(anahtar)
                        Else
                            ' The key keeps the spelling it already has in the file.
                            Dim eski As String = satirlar(anahtar)
                            satirlar(anahtar) = eski.Substring(0, eski.IndexOf("="c)).Trim() & "=" & lpString
                        End If
                    ElseIf lpString IsNot Nothing Then
                        ' A new key goes after the section's last non-blank line.
                        Dim son As Integer = bolum
                        Dim i As Integer = bolum + 1
                        While i < satirlar.Count AndAlso Not BolumBasligi(satirlar(i))
                            If satirlar(i).Trim() <> "" Then son = i
                            i += 1
                        End While
                        satirlar.Insert(son + 1, yeni)
                    End If
                End If

                DosyaYaz(lpFileName, satirlar)
            End SyncLock
            Return 1
        Catch
            Return 0
        End Try
    End Function

    Private Function YolCevir(yol As String) As String
        If Path.DirectorySeparatorChar = "\"c Then Return yol
        Return yol.Replace("\"c, Path.DirectorySeparatorChar)
    End Function

    ''' <summary>The file's lines, or Nothing when it cannot be read.</summary>
    Private Function DosyaOku(dosya As String) As List(Of String)
        If String.IsNullOrEmpty(dosya) Then Return Nothing
        Dim yol As String = YolCevir(dosya)
        Dim veri() As Byte
        Try
            If Not File.Exists(yol) Then Return Nothing
            veri = File.ReadAllBytes(yol)
        Catch
            Return Nothing
        End Try

        Dim metin As String = New UTF8Encoding(False).GetString(veri)
        If metin.Length > 0 AndAlso metin(0) = ChrW(&HFEFF) Then metin = metin.Substring(1)

        Dim satirlar As New List(Of String)(metin.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(ChrW(10)))
        ' The line break at the end of the file does not make an extra empty line.
        If satirlar.Count > 0 AndAlso satirlar(satirlar.Count - 1) = "" Then satirlar.RemoveAt(satirlar.Count - 1)
        Return satirlar
    End Function

    Private Sub DosyaYaz(dosya As String, satirlar As List(Of String))
        Dim yol As String = YolCevir(dosya)
        Dim metin As New StringBuilder
        For Each satir As String In satirlar
            metin.Append(satir).Append(vbCrLf)
        Next
        File.WriteAllText(yol, metin.ToString(), New UTF8Encoding(False))
    End Sub

    Private Function BolumBasligi(satir As String) As Boolean
        Return satir.TrimStart().StartsWith("[")
    End Function

    ''' <summary>Index of the "[name]" line, or -1.</summary>
    Private Function BolumBul(satirlar As List(Of String), ad As String) As Integer
        Dim aranan As String = ad.Trim()
        For i As Integer = 0 To satirlar.Count - 1
            Dim s As String = satirlar(i).Trim()
            If s.StartsWith("[") Then
                Dim kapanis As Integer = s.IndexOf("]"c)
                If kapanis > 0 AndAlso String.Equals(s.Substring(1, kapanis - 1).Trim(), aranan, StringComparison.OrdinalIgnoreCase) Then Return i
            End If
        Next
        Return -1
    End Function

    ''' <summary>Index of the "key=value" line inside the section that starts at bolum, or -1.</summary>
    Private Function AnahtarBul(satirlar As List(Of String), bolum As Integer, ad As String) As Integer
        Dim aranan As String = ad.Trim()
        Dim i As Integer = bolum + 1
        While i < satirlar.Count AndAlso Not BolumBasligi(satirlar(i))
            Dim s As String = satirlar(i).TrimStart()
            Dim esit As Integer = s.IndexOf("="c)
            If esit >= 0 AndAlso Not s.StartsWith(";") AndAlso String.Equals(s.Substring(0, esit).Trim(), aranan, StringComparison.OrdinalIgnoreCase) Then Return i
            i += 1
        End While
        Return -1
    End Function

    ''' <summary>The value after the first "=", trimmed, without one pair of enclosing quotes.</summary>
    Private Function DegerAl(satir As String) As String
        Dim deger As String = satir.Substring(satir.IndexOf("="c) + 1).Trim()
        If deger.Length >= 2 AndAlso (deger(0) = """"c OrElse deger(0) = "'"c) AndAlso deger(deger.Length - 1) = deger(0) Then
            deger = deger.Substring(1, deger.Length - 2)
        End If
        Return deger
    End Function

End Module
