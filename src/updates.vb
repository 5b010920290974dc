Module updates
    ''' <summary>
    ''' Sets tab_lock and resets the grain update panel to its first screen: the checking group is
    ''' shown, and all result, warning and update controls are hidden.
    ''' </summary>
    Public Sub Startup_Grain_Updates()
        AhidDevice.tab_lock = AhidDevice.normal
        Main.Button_Grain.Enabled = True

        Main.GroupBox_Chk_GRN_Updates.Show()
        Main.PictureBox_Sat.Hide()
        Main.Label_Grain_Checking.Hide()
        Main.Label_Grain_Checking.Text = "Checking"
        Main.Label_Grain_Error1.Hide()

        Main.GroupBox_Grain_information.Hide()
        Main.Label_Grain_Update.Hide()
        Main.Button_Grain_Yes.Hide()
        Main.Button_Grain_No.Hide()
        Main.Button_Grain_Ok.Hide()
        Main.GroupBox_Grain_Warning.Hide()
        Main.GroupBox_Grain_Update.Hide()
        Main.Button_grain_update_ok.Hide()
        Main.Label_grain_update_msg.Hide()

    End Sub
    ''' <summary>
    ''' Sets tab_lock and resets the software update panel: the update and cancel buttons and the
    ''' first instruction are shown, the progress bar is zeroed, and everything else is hidden.
    ''' </summary>
    Public Sub Startup_Software_Updates()
        AhidDevice.tab_lock = AhidDevice.normal
        Main.Button_CHK_Soft.Enabled = True

        Main.GroupBox_CHK_Soft_Updates.Show()
        Main.PictureBox_Soft_Sat.Hide()
        Main.Label_Soft_checking.Hide()
        Main.Label_Soft_checking.Text = "Checking"
        Main.Label_Soft_Error1.Hide()
        Main.GroupBox_Soft_information.Hide()
        Main.Label_Soft_update.Hide()
        Main.Button_Soft_Yes.Hide()
        Main.Button_Soft_No.Hide()
        Main.Button_Soft_Ok.Hide()
        Main.GroupBox_Soft_Update.Hide()
        Main.Button_SFT_Update.Show()
        Main.Button_SFT_Cancel.Show()

        Main.Button_SFT_Ok.Hide()
        Main.Button_SFT_Retry.Hide()
        Main.ProgressBar_Soft_update.Value = 0
        Main.Label_Soft_inst1.Show()
        Main.Label_Soft_inst2.Hide()
        Main.Label_Soft_inst1.Text = "Press and hold down the ""ENTER"" button on the tester then" & vbCrLf & _
                   "click ""Update"". Once the update starts the ""ENTER"" button" & vbCrLf & _
                   "can be released."

        Main.Label_Soft_inst3.Hide()
        Main.Label_Soft_Status.Text = ""

    End Sub

    ''' <summary>
    ''' Writes the grain calibration file into tester EEPROM in packets of up to 32 bytes.
    ''' Diagnostics stay disabled for the whole write. Every exit path, including both failure
    ''' paths, calls enable_diag again, and any new exit needs the same.
    ''' </summary>
    Public Sub Write_to_EEprom()

        Dim file_status As Boolean
        'disable the diagnostic packet from IDC
        UsbDiagnostics.disable_diag()

        Dim j As Byte
        Dim address As Long
        Dim msb As Byte
        Dim lsb As Byte
        Dim bytesOut As UInteger

        'Open file and read into buffer array.
        file_status = My.Computer.FileSystem.FileExists(AhidDevice.grain_update_filename)

        If Not file_status Then
            'file does not exist
            ' Show an error 
            Main.Label_grain_Status.Text = "Update failed!"
            Main.Label_Grain_update_options.Hide()
            Main.Label_grain_update_msg.Text = " Update failed click ""Update"" to try again."
            Main.Label_grain_update_msg.Show()
            Main.Button_grain_update_ok.Show()
            Main.Button_Grain_update_cancel.Hide()
            Main.Button_grain_update.Hide()
            UsbDiagnostics.enable_diag()
            Exit Sub
        Else
            'The file does exist
            ' Read the file into a buffer
            AhidDevice.EEBuffer = My.Computer.FileSystem.ReadAllBytes(AhidDevice.grain_update_filename)

        End If

        ' EEprom allocation is 65KB but most products allow for 64KB
        ' So Loop through the 64KB of Eeprom
        ' The format for the buffer is ADR7,ADR15,ADR23,KEY1,KEY0,DATA0,DATA1...DATA31,CNT
        ' We send each write of data to the Eeprom with a count of the number of bytes
        address = 0
        ' Covers addresses 0 to &HFFFE. 2047 full packets reach 65504, and the last packet carries
        ' the remaining 31 bytes. The file must hold at least &HFFFF bytes, or reading EEBuffer
        ' throws.
        While address < &HFFFF
            address_convert(address, msb, lsb)
            ' The packet's address is set before the data loop advances address, so each packet
            ' carries the address of its first byte.
            AhidDevice.BufferOut(35) = 1      ' ADR7
            AhidDevice.BufferOut(34) = msb    ' ADR15
            AhidDevice.BufferOut(33) = lsb    ' ADR23
            'Write 32 bytes or up to the last address
            j = 0
            While j < &H20 And address < &HFFFF
                AhidDevice.BufferOut(j) = AhidDevice.EEBuffer(address)
                j = j + 1
                address = address + 1
            End While
            ' Cleared before the write so the wait below ends only on the response to this packet,
            ' or once it is no longer due; anything but 1 aborts the update.
            AhidDevice.buffercheck = 0
            AhidDevice.BufferOut(32) = j      'Number of bytes to write

            Dim sent As Date = Now
            AhidDevice.AHid_Write(AhidDevice.IntfTrans, AhidDevice.BufferOut, AhidDevice.ReportSize, bytesOut)

            ' Progress counts bytes written, so the bar maximum has to allow 65535.
            Main.ProgressBar_Grain_Update.Value = CInt(address)
            'wait for response
            While AhidDevice.buffercheck = 0 And UsbDiagnostics.reply_due(sent)
                Application.DoEvents()
            End While

            If AhidDevice.buffercheck <> 1 Then
                ' Show an error 
                Main.Label_grain_Status.Text = "Update failed!"
                Main.Label_Grain_update_options.Hide()
                Main.Label_grain_update_msg.Text = " Update failed click ""Update"" to try again."
                Main.Label_grain_update_msg.Show()
                Main.Button_grain_update_ok.Show()
                Main.Button_Grain_update_cancel.Hide()
                Main.Button_grain_update.Hide()
                UsbDiagnostics.enable_diag()
                Exit Sub
            End If

        End While
        Main.Label_grain_Status.Text = "Update complete!"
        Main.Label_Grain_update_options.Hide()
        Main.Label_grain_update_msg.Text = " Update complete click ""Ok"" to exit."
        Main.Label_grain_update_msg.Show()
        Main.Button_grain_update_ok.Show()
        Main.Button_Grain_update_cancel.Hide()
        Main.Button_grain_update.Hide()
        'enable the diagnostic packet from IDC
        UsbDiagnostics.enable_diag()
    End Sub
    ' This converts a base ten number to hex and breaks it into two bytes
    Public Function address_convert(number As Long, ByRef addresshigh As Byte, ByRef addresslow As Byte) As Boolean
        ' Pads the hex to four digits, then splits it: 300 is "12C", padded to "012C", giving high
        ' &H01 and low &H2C. Only the last four digits count, so -50 is "FFCE".
        Dim hexaddr As String = Hex(number)     ' get the hex
        If Len(hexaddr) = 1 Then hexaddr = "000" & hexaddr
        If Len(hexaddr) = 2 Then hexaddr = "00" & hexaddr
        If Len(hexaddr) = 3 Then hexaddr = "0" & hexaddr
        hexaddr = Right(hexaddr, 4)
        addresshigh = Val("&h" & Mid(hexaddr, 1, 2))
        addresslow = Val("&h" & Mid(hexaddr, 3, 2))
        Return True
    End Function
End Module
