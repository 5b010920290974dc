Imports SocketTools

Module FirmwareUpdater
    Public WithEvents ftpClient As New FtpClient

    Public Sub ftp_connect()
        ftpClient.HostName = ftp_host
        ftpClient.RemotePort = ftp_port
        ftpClient.UserName = ftp_username
        ftpClient.Password = ftp_password
        ftpClient.Passive = True
        ftpClient.Timeout = 15
        ftpClient.Connect()
    End Sub

    Public Function ftp_scale_check() As Integer

        Dim scale_file As String
        Dim scale_file_name As String
        Dim scale_local_fn As Integer
        Dim scale_variable As String

        ftp_local_file = Application.StartupPath & "\" & current_grain_model & ".SCL"
        ftp_remote_file = current_grain_model & ".SCL"
        ftpClient.Passive = True
        ftpClient.FileType = FtpClient.FtpFileType.fileTypeImage
        If Not (ftpClient.GetFile(ftp_local_file, ftp_remote_file)) Then
            Return Error_Updates
        End If
        'read file to get name
        scale_local_fn = FreeFile()
        FileOpen(scale_local_fn, ftp_local_file, OpenMode.Input)

        scale_file = LineInput(scale_local_fn)
        scale_variable = LineInput(scale_local_fn)
        scale_file_name = LineInput(scale_local_fn)
        FileClose(scale_local_fn)
        Main.TextBox_Grain_Latest.Text = scale_file & "." & scale_variable
        If grain_service = True Then
            scale_variable = "99"
        End If
        If (Val(scale_variable) > Val(current_grain_version)) Then
            grain_update_filename = local_update_path(scale_file_name)
            If grain_update_filename Is Nothing Then
                Return Error_Updates
            End If
            If Not (ftpClient.GetFile(grain_update_filename, scale_file_name)) Then
                Return Error_Updates
            End If
            Return Yes_Updates
        End If

        Return No_Updates
    End Function

    Public Function ftp_software_check() As Integer

        Dim scale_file As String
        Dim scale_file_name As String
        Dim scale_local_fn As Integer
        Dim scale_variable As String

        ftp_local_file = Application.StartupPath & "\" & current_software_model & ".SFW"
        ftp_remote_file = current_software_model & ".SFW"
        ftpClient.Passive = True
        ftpClient.FileType = FtpClient.FtpFileType.fileTypeImage
        If Not (ftpClient.GetFile(ftp_local_file, ftp_remote_file)) Then
            Return Error_Updates
        End If
        'read file to get name
        scale_local_fn = FreeFile()
        FileOpen(scale_local_fn, ftp_local_file, OpenMode.Input)

        scale_file = LineInput(scale_local_fn)
        scale_variable = LineInput(scale_local_fn)
        scale_file_name = LineInput(scale_local_fn)
        FileClose(scale_local_fn)
        Main.TextBox_Software_Latest.Text = scale_file & "." & scale_variable
        If software_service = True Then
            scale_variable = "99"
        End If
        If (Val(scale_variable) > Val(current_software_version)) Then
            software_update_filename = local_update_path(scale_file_name)
            If software_update_filename Is Nothing Then
                Return Error_Updates
            End If
            If Not (ftpClient.GetFile(software_update_filename, scale_file_name)) Then
                Return Error_Updates
            End If
            Return Yes_Updates
        End If

        Return No_Updates

    End Function

    Private Function local_update_path(ByVal file_name As String) As String
        Try
            Dim base_dir As String = System.IO.Path.GetFullPath(Application.StartupPath)
            If Not base_dir.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then
                base_dir &= System.IO.Path.DirectorySeparatorChar
            End If
            Dim full_path As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(base_dir, file_name))
            If Not full_path.StartsWith(base_dir, StringComparison.OrdinalIgnoreCase) Then
                Return Nothing
            End If
            Return full_path
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Function Delete_Update(ByVal FileToDelete As String) As Boolean
        If System.IO.File.Exists(FileToDelete) = True Then

            System.IO.File.Delete(FileToDelete)

        End If
    End Function


End Module
