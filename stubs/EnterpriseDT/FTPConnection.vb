' Stand-in for the EnterpriseDT.Net.Ftp FTP client library, which cannot be had here.
' It offers only the members the program calls (DataModule1's sync, ayarform's connection
' test and settings backups) and hands the real work to the FluentFTP package: connect, exists,
' size, delete, download and upload, folders and their file lists, with progress reported
' through BytesTransferred.
' Remote paths arrive as the program writes them ("\Flag\007.gnc") and go to the server with
' "/" instead of "\". Local paths with "\" are turned to the system's separator off Windows.
' A failed connect or transfer throws, as the callers expect.
Imports FluentFTP

Namespace EnterpriseDT.Net.Ftp

    Public Enum FTPConnectMode
        PASV
    End Enum

    Public Enum FTPTransferType
        BINARY
    End Enum

    Public Class BytesTransferredEventArgs
        Inherits EventArgs

        Private _byteCount As Long

        Public Sub New(byteCount As Long)
            _byteCount = byteCount
        End Sub

        ''' <summary>Bytes moved so far in the current transfer.</summary>
        Public ReadOnly Property ByteCount As Long
            Get
                Return _byteCount
            End Get
        End Property
    End Class

    Public Class FTPConnection

        Private client As Istemci

        Public Property ServerAddress As String = ""
        Public Property ServerPort As Integer = 21
        Public Property UserName As String = ""
        Public Property Password As String = ""
        Public Property ConnectMode As FTPConnectMode = FTPConnectMode.PASV
        Public Property TransferType As FTPTransferType = FTPTransferType.BINARY

        ''' <summary>A list of texts the caller keeps around each transfer; the connection does not change it.</summary>
        Public ReadOnly Property TransferCompleteMessages As New List(Of String)

        ''' <summary>Raised during a download or upload with the bytes moved so far.</summary>
        Public Event BytesTransferred(sender As Object, e As BytesTransferredEventArgs)

        Public ReadOnly Property IsConnected As Boolean
            Get
                Return client IsNot Nothing AndAlso client.IsConnected
            End Get
        End Property

        Public Sub Connect()
            Close()
            Dim c As New Istemci(ServerAddress, UserName, Password, ServerPort)
            c.Config.DataConnectionType = FtpDataConnectionType.PASV
            Try
                c.Connect()
                ' A session starts in ASCII, and some servers refuse SIZE (used by Exists and
                ' GetSize) in ASCII, so binary is set at once.
                c.TurAyarla(FtpDataType.Binary)
            Catch
                c.Dispose()
                Throw
            End Try
            client = c
        End Sub

        ''' <summary>Ends the session if there is one; closing a closed connection does nothing.</summary>
        Public Sub Close()
            If client Is Nothing Then Exit Sub
            Try
                If client.IsConnected Then client.Disconnect()
            Catch
            End Try
            client.Dispose()
            client = Nothing
        End Sub

        Public Function Exists(remoteFile As String) As Boolean
            Return Baglanti().FileExists(UzakYol(remoteFile))
        End Function

        Public Function GetSize(remoteFile As String) As Long
            Dim boyut As Long = Baglanti().GetFileSize(UzakYol(remoteFile), -1)
            If boyut < 0 Then Throw New IO.IOException("Could not get the size of " & remoteFile)
            Return boyut
        End Function

        Public Sub DeleteFile(remoteFile As String)
            Baglanti().DeleteFile(UzakYol(remoteFile))
        End Sub

        Public Function DirectoryExists(remoteDirectory As String) As Boolean
            Return Baglanti().DirectoryExists(UzakYol(remoteDirectory))
        End Function

        Public Sub CreateDirectory(remoteDirectory As String)
            Baglanti().CreateDirectory(UzakYol(remoteDirectory))
        End Sub

        ''' <summary>The names (without their folder) of the files in a folder on the server.</summary>
        Public Function GetFiles(remoteDirectory As String) As String()
            Dim adlar As New List(Of String)
            For Each oge As FtpListItem In Baglanti().GetListing(UzakYol(remoteDirectory))
                If oge.Type = FtpObjectType.File Then adlar.Add(oge.Name)
            Next
            Return adlar.ToArray()
        End Function

        Public Sub DownloadFile(localPath As String, remoteFile As String)
            Dim c As FtpClient = Baglanti()
            c.Config.DownloadDataType = FtpDataType.Binary
            Dim durum As FtpStatus = c.DownloadFile(YerelYol(localPath), UzakYol(remoteFile), FtpLocalExists.Overwrite, FtpVerify.None, AddressOf Ilerleme)
            If durum = FtpStatus.Failed Then Throw New IO.IOException("Download failed: " & remoteFile)
        End Sub

        Public Sub UploadFile(localPath As String, remoteFile As String)
            Dim c As FtpClient = Baglanti()
            c.Config.UploadDataType = FtpDataType.Binary
            Dim durum As FtpStatus = c.UploadFile(YerelYol(localPath), UzakYol(remoteFile), FtpRemoteExists.Overwrite, False, FtpVerify.None, AddressOf Ilerleme)
            If durum = FtpStatus.Failed Then Throw New IO.IOException("Upload failed: " & remoteFile)
        End Sub

        Private Function Baglanti() As FtpClient
            If client Is Nothing OrElse Not client.IsConnected Then Throw New InvalidOperationException("Not connected to the FTP server")
            Return client
        End Function

        Private Sub Ilerleme(p As FtpProgress)
            RaiseEvent BytesTransferred(Me, New BytesTransferredEventArgs(p.TransferredBytes))
        End Sub

        Private Shared Function UzakYol(yol As String) As String
            Return yol.Replace("\", "/")
        End Function

        Private Shared Function YerelYol(yol As String) As String
            If IO.Path.DirectorySeparatorChar = "\"c Then Return yol
            Return yol.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End Function

        ''' <summary>FluentFTP's client, opened up only to set the transfer type right after login.</summary>
        Private Class Istemci
            Inherits FtpClient

            Public Sub New(host As String, user As String, pass As String, port As Integer)
                MyBase.New(host, user, pass, port)
            End Sub

            Public Sub TurAyarla(tur As FtpDataType)
                SetDataType(tur)
            End Sub
        End Class

    End Class

End Namespace
