' Stand-in for the SocketTools FtpClient class, which can't be had here: it has just the members
' that the program calls and does real FTP downloads with the framework's FtpWebRequest.
Imports System.IO
Imports System.Net

Public Class FtpClient

    Public Enum FtpFileType
        fileTypeImage = 1
    End Enum

    Public Property HostName As String = ""
    Public Property RemotePort As Integer = 21
    Public Property UserName As String = ""
    Public Property Password As String = ""
    Public Property Passive As Boolean = True
    ' Seconds.
    Public Property Timeout As Integer = 20
    Public Property FileType As FtpFileType = FtpFileType.fileTypeImage

    ''' <summary>
    ''' Logs in to HostName. False while no host is set or when the server can't be reached or
    ''' refuses the login.
    ''' </summary>
    Public Function Connect() As Boolean
        If HostName = "" Then
            Return False
        End If
        Try
            Request(WebRequestMethods.Ftp.PrintWorkingDirectory, "").GetResponse().Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Downloads the remote file to the local path; the local file is written only when the whole
    ''' file arrived.
    ''' </summary>
    Public Function GetFile(ByVal localFile As String, ByVal remoteFile As String) As Boolean
        Try
            Dim data As New MemoryStream
            Using response = Request(WebRequestMethods.Ftp.DownloadFile, remoteFile).GetResponse()
                response.GetResponseStream().CopyTo(data)
            End Using
            File.WriteAllBytes(localFile, data.ToArray())
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function Request(ByVal method As String, ByVal remoteFile As String) As FtpWebRequest
        Dim ftp = CType(WebRequest.Create(New Uri("ftp://" & HostName & ":" & RemotePort & "/" & remoteFile)), FtpWebRequest)
        ftp.Method = method
        ftp.Credentials = New NetworkCredential(UserName, Password)
        ftp.UsePassive = Passive
        ftp.UseBinary = (FileType = FtpFileType.fileTypeImage)
        ftp.Timeout = Timeout * 1000
        ftp.KeepAlive = False
        Return ftp
    End Function

End Class
