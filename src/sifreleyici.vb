Imports System.Security.Cryptography

''' <summary>
''' Text encryption driven through shared members (see Module1.sifrele, sifrecoz, cryptkey,
''' decrypkey): set EncryptionAlgorithm, Encoding and Key, then EncryptString(text) leaves the
''' cipher text in Content, or put the cipher text in Content and DecryptString leaves the plain
''' text there. Rijndael with a 128-bit block (AES), CBC and PKCS7 padding; the 256-bit key is the
''' SHA-256 of the Key text (UTF-8) and the IV the MD5 of it, so the same Key always reverses the
''' same text. A wrong key or broken input makes DecryptString return False.
''' </summary>
Public Class sifreleyici

    Public Enum Algorithm
        Rijndael
    End Enum

    Public Enum EncodingType
        BASE_64
        HEX
    End Enum

    Public Shared EncryptionAlgorithm As Algorithm = Algorithm.Rijndael
    Public Shared Encoding As EncodingType = EncodingType.BASE_64
    Public Shared Key As String = ""
    Public Shared Content As String = ""

    Private Shared ReadOnly kodlama As New Global.System.Text.UTF8Encoding(False, True)

    Public Shared Function EncryptString(ByVal text As String) As Boolean
        Try
            If text Is Nothing Then text = ""
            Dim veri As Byte() = kodlama.GetBytes(text)
            Dim sonuc As Byte()
            Using alg As RijndaelManaged = YeniAlgoritma()
                Using enc As ICryptoTransform = alg.CreateEncryptor()
                    sonuc = enc.TransformFinalBlock(veri, 0, veri.Length)
                End Using
            End Using
            If Encoding = EncodingType.HEX Then
                Content = HexYaz(sonuc)
            Else
                Content = Convert.ToBase64String(sonuc)
            End If
            Return True
        Catch
            Return False
        End Try
    End Function

    Public Shared Function DecryptString() As Boolean
        Try
            Dim veri As Byte()
            If Encoding = EncodingType.HEX Then
                veri = HexOku(Content)
            Else
                veri = Convert.FromBase64String(Content)
            End If
            If veri Is Nothing OrElse veri.Length = 0 OrElse veri.Length Mod 16 <> 0 Then Return False
            Dim sonuc As Byte()
            Using alg As RijndaelManaged = YeniAlgoritma()
                Using dec As ICryptoTransform = alg.CreateDecryptor()
                    sonuc = dec.TransformFinalBlock(veri, 0, veri.Length)
                End Using
            End Using
            ' The strict UTF-8 decoder also turns away most texts that a wrong key lets through the
            ' padding check.
            Content = kodlama.GetString(sonuc)
            Return True
        Catch
            Return False
        End Try
    End Function

    Public Shared Sub Clear()
        Key = ""
        Content = ""
    End Sub

    Private Shared Function YeniAlgoritma() As RijndaelManaged
        Dim anahtar As Byte() = kodlama.GetBytes(If(Key, ""))
        Dim alg As New RijndaelManaged()
        alg.BlockSize = 128
        alg.KeySize = 256
        alg.Mode = CipherMode.CBC
        alg.Padding = PaddingMode.PKCS7
        Using sha As SHA256 = SHA256.Create()
            alg.Key = sha.ComputeHash(anahtar)
        End Using
        Using md As MD5 = MD5.Create()
            alg.IV = md.ComputeHash(anahtar)
        End Using
        Return alg
    End Function

    Private Shared Function HexYaz(ByVal veri As Byte()) As String
        Dim sb As New Global.System.Text.StringBuilder(veri.Length * 2)
        For Each b As Byte In veri
            sb.Append(b.ToString("X2"))
        Next
        Return sb.ToString()
    End Function

    Private Shared Function HexOku(ByVal tex As String) As Byte()
        If tex Is Nothing OrElse tex.Length Mod 2 <> 0 Then Return Nothing
        Dim veri(tex.Length \ 2 - 1) As Byte
        For i As Integer = 0 To veri.Length - 1
            veri(i) = Byte.Parse(tex.Substring(i * 2, 2), Globalization.NumberStyles.HexNumber, Globalization.CultureInfo.InvariantCulture)
        Next
        Return veri
    End Function

End Class
