Imports SocketTools

Module FirmwareUpdater
    ''' <summary>
    ''' One shared SocketTools FtpClient: ftp_connect sets the host, port, login and passive mode
    ''' and opens the connection that both check functions then reuse for GetFile.
    ''' </summary>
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

    ''' <summary>
    ''' Downloads the model's .SCL descriptor and reads its first three lines as model, version and
    ''' update file name. It shows model.version on the main form and downloads the named file only
    ''' when that version is numerically greater than current_grain_version.
    ''' </summary>
    Public Function ftp_scale_check() As Integer

        Dim latest_model As String
        Dim update_file_name As String
        Dim file_number As Integer
        Dim latest_version As String

        ftp_local_file = Application.StartupPath & "\" & current_grain_model & ".SCL"
        ftp_remote_file = current_grain_model & ".SCL"
        ftpClient.Passive = True
        ' Image (binary) transfer, so the files arrive byte for byte.
        ftpClient.FileType = FtpClient.FtpFileType.fileTypeImage
        If Not (ftpClient.GetFile(ftp_local_file, ftp_remote_file)) Then
            Return Error_Updates
        End If
        'read file to get name
        file_number = FreeFile()
        FileOpen(file_number, ftp_local_file, OpenMode.Input)

        ' LineInput returns one line per call, so the descriptor must list model, version and file
        ' name in exactly this order.
        latest_model = LineInput(file_number)
        latest_version = LineInput(file_number)
        update_file_name = LineInput(file_number)
        FileClose(file_number)
        Main.TextBox_Grain_Latest.Text = latest_model & "." & latest_version
        If grain_service = True Then
            ' For example, an installed version "12" still compares lower than the forced "99", so
            ' the update is fetched.
            latest_version = "99"
        End If
        ' Val parses leading digits, so "10" beats "9" numerically where a string comparison would
        ' not; an empty or non-numeric version counts as 0.
        If (Val(latest_version) > Val(current_grain_version)) Then
            ' The file name comes from the server, so it is resolved against the startup folder
            ' and the function returns Error_Updates if it would land elsewhere.
            grain_update_filename = local_update_path(update_file_name)
            If grain_update_filename Is Nothing Then
                Return Error_Updates
            End If
            If Not (ftpClient.GetFile(grain_update_filename, update_file_name)) Then
                Return Error_Updates
            End If
            Return Yes_Updates
        End If

        Return No_Updates
    End Function

    ''' <summary>
    ''' Same steps as ftp_scale_check, but for the .SFW descriptor of current_software_model,
    ''' filling TextBox_Software_Latest and software_update_filename.
    ''' </summary>
    Public Function ftp_software_check() As Integer

        Dim latest_model As String
        Dim update_file_name As String
        Dim file_number As Integer
        Dim latest_version As String

        ftp_local_file = Application.StartupPath & "\" & current_software_model & ".SFW"
        ftp_remote_file = current_software_model & ".SFW"
        ftpClient.Passive = True
        ftpClient.FileType = FtpClient.FtpFileType.fileTypeImage
        If Not (ftpClient.GetFile(ftp_local_file, ftp_remote_file)) Then
            Return Error_Updates
        End If
        'read file to get name
        file_number = FreeFile()
        FileOpen(file_number, ftp_local_file, OpenMode.Input)

        latest_model = LineInput(file_number)
        latest_version = LineInput(file_number)
        update_file_name = LineInput(file_number)
        FileClose(file_number)
        Main.TextBox_Software_Latest.Text = latest_model & "." & latest_version
        If software_service = True Then
            latest_version = "99"
        End If
        If (Val(latest_version) > Val(current_software_version)) Then
            software_update_filename = local_update_path(update_file_name)
            If software_update_filename Is Nothing Then
                Return Error_Updates
            End If
            If Not (ftpClient.GetFile(software_update_filename, update_file_name)) Then
                Return Error_Updates
            End If
            Return Yes_Updates
        End If

        Return No_Updates

    End Function

    ''' <summary>
    ''' A separator is appended to the startup folder before the prefix test, so a sibling such as
    ''' "C:\AppData" is not taken as inside "C:\App". For example, "..\x.bin" resolves above the
    ''' folder and yields Nothing, as does any exception from the path calls.
    ''' </summary>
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

    ''' <summary>
    ''' The delete runs only if the file exists, so a missing file raises no error.
    ''' </summary>
    Function Delete_Update(ByVal FileToDelete As String) As Boolean
        If System.IO.File.Exists(FileToDelete) = True Then

            System.IO.File.Delete(FileToDelete)

        End If
    End Function


End Module
