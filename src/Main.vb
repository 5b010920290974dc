' Drives the tester window: it opens the USB HID link, takes each incoming report in WndProc and
' decodes it by command byte in Report_received, and serves name editing, grain enabling, grain
' scale and software updates and a customer service diagnostics link. Requests to the tester are
' synchronous: a handler writes a report through IntfTrans and then pumps messages with
' Application.DoEvents. Meanwhile Report_received, running on the same UI thread, sets a shared
' flag (buffercheck or completed) or fills shared fields, until reply_due gives up. The Connected
' and tab_lock state decide which tabs Selecting allows. Each update tab steps through panels that
' are shown and hidden in turn, and Startup_Grain_Updates or Startup_Software_Updates puts them
' back at the start.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Buttons "

    'Clicking on the "Last name" textbox begins process of clearing label
    Private Sub TextBox_Last_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Last.Click
        ' Clears the result of the last save, so a stale "Name saved!" or "Invalid character!"
        ' does not stay beside text being edited.
        Label_personal_status.Text = ""
    End Sub
    Private Sub TextBox_Last_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Last.DoubleClick
        Label_personal_status.Text = ""
    End Sub
    'Clicking on the "First name" textbox begins process of clearing label
    Private Sub TextBox_First_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_First.Click
        Label_personal_status.Text = ""
    End Sub
    Private Sub TextBox_First_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_First.DoubleClick
        Label_personal_status.Text = ""
    End Sub
    Private Sub Button_name_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_name_clear.Click
        ' Only the boxes are cleared; nothing reaches the tester until Button_Name is clicked.
        TextBox_Last.Clear()
        TextBox_First.Clear()
    End Sub
    Private Sub Button_Soft_Retry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SFT_Retry.Click
        ' Retry works through Timer_update_timeout_Tick: setting update_timeout back to 0 gives
        ' the bootloader search ten more ticks, and it repeats the whole erase, write and verify
        ' sequence.
        Label_Soft_Status.Text = "Device is ready!"
        'reset timer
        AhidDevice.update_timeout = 0
        'start timeout timer
        Timer_update_timeout.Enabled = True

    End Sub


    ''' <summary>
    ''' Writes both names, upper-cased and space padded to 16, to EEPROM 33319 in one report. A
    ''' name may hold only spaces, letters and numbers of the tester's character set.
    ''' </summary>
    Private Sub Button_Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Name.Click
        ' Each name is upper-cased and cut or padded to exactly 16 characters, so the pair fills
        ' bytes 0-31: "Ann" becomes "ANN" plus 13 spaces, and a 20-letter last name loses its last
        ' four letters.
        Dim name As String = TextBox_First.Text.ToUpper().PadRight(16).Substring(0, 16) & TextBox_Last.Text.ToUpper().PadRight(16).Substring(0, 16)
        Dim bytesOut As UInteger
        Dim i As Integer

        For Each character As Char In name
            ' A character passes if it is a space, or a letter or digit that Tester_value can
            ' encode (not 255); the first failure ends the save before any report is written.
            If character <> " "c And Not (Char.IsLetterOrDigit(character) And Tester_value(character) <> 255) Then
                Label_personal_status.Text = "Invalid character!"
                Exit Sub
            End If
        Next
        Label_work_per.Show()
        PictureBox_work_per.Show()
        ' disable_diag writes its own report through BufferOut, setting bytes 32 and 35, so it has
        ' to run before the name bytes and header are filled in below.
        disable_diag()
        For i = 0 To 31
            BufferOut(i) = Tester_value(name(i))
        Next
        ' 33319 is &H8227, so address_convert puts &H82 in byte 34 and &H27 in byte 33, the same
        ' address placement Write_to_EEprom uses.
        address_convert(33319, BufferOut(34), BufferOut(33))
        ' Command 1 is the EEPROM write, and byte 32 is the number of data bytes, here all 32 name
        ' bytes.
        BufferOut(35) = 1
        BufferOut(32) = 32
        ' Report_received sets buffercheck to 1 when the tester echoes this report unchanged and
        ' to 2 otherwise; clearing it first means the loop waits only for this reply.
        buffercheck = 0
        Dim sent As Date = Now
        AHid_Write(IntfTrans, BufferOut, ReportSize, bytesOut)
        ' DoEvents lets WndProc run Report_received during the wait; the loop ends on a reply,
        ' after two seconds or on disconnect, and a buffercheck still 0 is reported as failure.
        While buffercheck = 0 And reply_due(sent)
            Application.DoEvents()
        End While
        enable_diag()
        Label_work_per.Hide()
        PictureBox_work_per.Hide()
        If buffercheck = 1 Then
            Label_personal_status.Text = "Name saved!"
        Else
            Label_personal_status.Text = "Saving failed!"
        End If
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click

        Dim Title As String
        Dim Msg As String
        Dim saved As Boolean

        ' Val turns the version text from the info reply into a number; testers below version 12
        ' only get the message below.
        If Val(AhidDevice.current_software_version) >= 12 Then
            ' Timer_working_Tick counts working_timeout up, and the loop below keeps the gears
            ' shown until six ticks pass, however fast the grain calls finish.
            AhidDevice.working_timeout = 0    'reset the timer counter
            Timer_working.Enabled = True
            PictureBox_gears.Show()
            Label_working.Show()

            ' The save result is taken before the grid is rebuilt; get_grains then refills it, one
            ' row per command 3 reply.
            saved = MTPRO_PLUS.grain.save_enabled_grains()
            Me.DataGridView_Grain.Rows.Clear() 'Clears the datagrid before new search
            UsbDiagnostics.get_info()
            UsbDiagnostics.get_grains()
            MTPRO_PLUS.grain.load_grain_order()
            MTPRO_PLUS.grain.load_enabled_grains()

            While AhidDevice.working_timeout < 6
                Application.DoEvents()
            End While
            Timer_working.Enabled = False
            PictureBox_gears.Hide()
            Label_working.Hide()
            ' The confirmation appears only when save_enabled_grains returned True; a False result
            ' closes the busy display with no message.
            If saved = True Then

                Msg = "Your changes have been saved!" ' Define message.
                Title = "GRAINS ENABLED" ' Define title.
                MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Warning) ' Display message.

            End If
        Else
            Msg = "In order to use this feature you must update your tester to the latest software version!" ' Define message.
            Title = "Feature not available!" ' Define title.
            MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Warning) ' Display message.

        End If

    End Sub
#End Region
#Region " USB "
    ''' <summary>
    ''' Starts the HID library for this window, registers both interfaces and looks for the tester.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Label_work_per.Hide()
        PictureBox_work_per.Hide()
        Label_working.Hide()
        PictureBox_gears.Hide()
        ' The window handle is passed so device and data notifications arrive as window messages
        ' for WndProc.
        AHid_Init(Me.Handle, New Byte() {})
        ' Both registrations share vendor, product, interface and report id and differ only in
        ' report type: IntfRec is read from and IntfTrans is written to.
        AHid_Register(IntfRec, Vid, Pid, InterfaceNumber, ReportId, ReportSize, ReportTypeRec)
        AHid_Register(IntfTrans, Vid, Pid, InterfaceNumber, ReportId, ReportSize, ReportTypeTrans)
        If AHid_Find(IntfRec) = AHID_OK Then
            Device_connected()
        Else
            TextBox_USB.Text = "Waiting for Device!"
        End If
        ' Arms the first read; WndProc asks for the next one after each received report.
        AHid_Request(IntfRec)
    End Sub

    Private Sub Device_connected()
        TextBox_USB.Text = "Device Connected!"
        Connected = True
        ' The tester is read on Timer_load's first tick rather than here, so this call, which also
        ' runs from WndProc, returns at once.
        Timer_load.Enabled = True
    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_DEVICECHANGE
                ' AHid_Attached decides from the message parameters whether the registered tester
                ' came or went; other device changes match neither case and are ignored.
                Select Case AHid_Attached(IntfRec, m.WParam.ToInt32(), m.LParam.ToInt32())
                    Case AHID_DEVICE_ATTACHED
                        Device_connected()
                    Case AHID_DEVICE_REMOVED
                        TextBox_USB.Text = "Device Disconnected!"
                        ' Clearing Connected also ends any wait loop through reply_due. The switch
                        ' to Connect_tab passes Selecting when not connected, but during an update
                        ' tab_lock cancels it and the update tab stays.
                        Connected = False
                        TabControl.SelectedTab = Connect_tab
                End Select
            Case AHID_DATARECEIVED
                Dim bytesIn As UInteger
                ' The report lands in the shared BufferIn before Report_received decodes it, and
                ' only then is the next read requested.
                AHid_Read(IntfRec, BufferIn, ReportSize, bytesIn)
                Report_received()
                AHid_Request(IntfRec)
        End Select
        ' Every message, handled or not, still goes on to the base form.
        MyBase.WndProc(m)
    End Sub

    ''' <summary>
    ''' Handles one report from the tester; byte 35 is the command it answers.
    ''' </summary>
    Private Sub Report_received()
        Select Case BufferIn(35)
            Case 1
                ' Success needs all 36 bytes, 0 to 35, of the echo to match BufferOut; any
                ' difference gives 2, which ends a wait as a failure.
                buffercheck = If(buffer_check(), 1, 2)
            Case 2
                exteedata_received = True
            Case 3
                ' One grain per report: byte 0, the text of bytes 1-16, a high-first 16-bit value,
                ' byte 19 as a signed value (200 becomes -56) and tenths (bytes 1 and 44 give 300,
                ' shown as "30.0"); the first column starts unchecked.
                DataGridView_Grain.Rows.Add(False, BufferIn(0), Tester_text(1, 16), BufferIn(17) * 256 + BufferIn(18), If(BufferIn(19) > 127, BufferIn(19) - 256, BufferIn(19)), Format((BufferIn(20) * 256 + BufferIn(21)) / 10, "0.0"))
                grain_ctr = grain_ctr + 1
                ' get_grains starts grain_ctr at 1, so completed is set on the grains_total-th
                ' row: with 3 grains the counter reaches 4 on the third reply.
                If grain_ctr > grains_total Then
                    completed = True
                End If
            Case 4
                ' Bytes 0-15 hold the first name and 16-31 the last, the split Button_Name_Click
                ' writes; the padding spaces are trimmed off.
                TextBox_First.Text = Tester_text(0, 16).Trim()
                TextBox_Last.Text = Tester_text(16, 16).Trim()
                completed = True
            Case 7
                ' Two-byte fields here are high byte first: bytes 1 and 2 give model 258.
                current_software_model = CStr(BufferIn(0) * 256 + BufferIn(1))
                current_software_version = CStr(BufferIn(2))
                current_grain_model = CStr(BufferIn(3) * 256 + BufferIn(4))
                current_grain_version = CStr(BufferIn(5))
                serialnumber = BufferIn(6) * 256 + BufferIn(7)
                month = BufferIn(8)
                day = BufferIn(9)
                year = BufferIn(10)
                language = BufferIn(11)
                ' char_set decides how Tester_text and Tester_value map characters, and
                ' Load_textboxes also passes it to characters.set_charset.
                char_set = BufferIn(12)
                grains_total = BufferIn(13)
                grains_max = BufferIn(14)
                completed = True
            Case 8
                ' The layout that service.send_diag_data sends on.
                TextBox_Cell.Text = BufferIn(3) * 256 + BufferIn(2)
                ' Byte order differs by field: cell, reference, temperature and battery values are
                ' low byte first, while the high, open and temperature references are high byte
                ' first.
                TextBox_Celladj.Text = BufferIn(16)
                TextBox_Cellref.Text = BufferIn(5) * 256 + BufferIn(4)
                ' Bytes 231 and 0 give 231 tenths, shown as "23.1C"; send_diag_data removes the C
                ' and multiplies by 10 to get 231 back.
                TextBox_celltemp.Text = Format((BufferIn(1) * 256 + BufferIn(0)) / 10, "0.0") & "C"
                TextBox_sysbat.Text = BufferIn(9) * 256 + BufferIn(8)
                TextBox_backbat.Text = BufferIn(7) * 256 + BufferIn(6)
                TextBox_High_Offset.Text = BufferIn(17)
                TextBox_High_Ref.Text = BufferIn(18) * 256 + BufferIn(19)
                TextBox_Open_Offset.Text = BufferIn(20)
                TextBox_Open_Ref.Text = BufferIn(21) * 256 + BufferIn(22)
                TextBox_Temp_Ref.Text = BufferIn(23) * 256 + BufferIn(24)
                ' An input's picture is shown only when its byte is exactly 1.
                PictureBox_Left.Visible = (BufferIn(10) = 1)
                PictureBox_Right.Visible = (BufferIn(11) = 1)
                PictureBox_Down.Visible = (BufferIn(12) = 1)
                PictureBox_Up.Visible = (BufferIn(13) = 1)
                PictureBox_On.Visible = (BufferIn(14) = 1)
                PictureBox_Center.Visible = (BufferIn(15) = 1)
        End Select
    End Sub

    ''' <summary>
    ''' The text of count character values of BufferIn from first, in the tester's character set.
    ''' </summary>
    Private Function Tester_text(ByVal first As Integer, ByVal count As Integer) As String
        Dim text As String = ""
        ' One character per byte: with char_set 1 the byte is the character code, otherwise
        ' value_to_utf8 maps it; padding stays in the text for the caller to trim.
        For i = first To first + count - 1
            text = text & If(char_set = 1, Chr(BufferIn(i)), value_to_utf8(BufferIn(i)))
        Next
        Return text
    End Function

    ''' <summary>
    ''' The tester's character value of a character, or 255 when its character set lacks it.
    ''' </summary>
    Private Function Tester_value(ByVal character As String) As Byte
        If char_set = 1 Then
            ' With char_set 1 only codes below 128 pass: "A" gives 65, while "É" gives 255 and is
            ' rejected by Button_Name_Click.
            Return If(AscW(character) < 128, AscW(character), 255)
        End If
        Return utf8_to_value(character)
    End Function
#End Region
#Region " Tabs "
    ''' <summary>
    ''' During an update the current tab can't be left, even when the tester goes away (as it
    ''' does for its bootloader); otherwise only the Connection tab can be selected until the tester
    ''' is connected.
    ''' </summary>
    Private Sub TabControl_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl.Selecting
        If tab_lock = grn_update Or tab_lock = sft_update Then
            e.Cancel = True
        ElseIf Not Connected Then
            e.Cancel = e.TabPage IsNot Connect_tab
        End If
    End Sub

    Private Sub TabControl_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl.Selected
        If e.TabPage Is Grain_tab Then
            ' Each visit resets that tab's update panels to the start, hiding whatever an earlier
            ' check left open.
            Startup_Grain_Updates()
        ElseIf e.TabPage Is Software_tab Then
            Startup_Software_Updates()
        End If
    End Sub
#End Region
#Region " Grain Scale Updates "
    Private Sub Button_Grain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Grain.Click
        Button_Grain.Enabled = False
        Label_Grain_Error1.Hide()
        PictureBox_Sat.Show()
        Label_Grain_Checking.Show()
        ' ftp_timeout counts failed tries and is shared with the software check, so each check
        ' sets it back to 0 when it starts.
        ftp_timeout = 0
        Timer_Grain_Check.Enabled = True
    End Sub

    Private Sub Timer_Grain_Check_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Grain_Check.Tick
        ftp_connect()
        Check_answered(ftp_scale_check(), Timer_Grain_Check, Label_Grain_Checking, PictureBox_Sat, Label_Grain_Error1, Button_Grain, GroupBox_Grain_information, Label_Grain_Update, "A grain scale update is available. Would you like to update?", "Your grain scales are up to date.", Button_Grain_Yes, Button_Grain_No, Button_Grain_Ok)
    End Sub

    ''' <summary>
    ''' Ends one tick of an update check, which is one try at the update server: three failed tries
    ''' show the failure message, an answer shows the versions with Yes and No, or with Ok.
    ''' </summary>
    Private Sub Check_answered(ByVal result As Integer, ByVal timer As Timer, ByVal checking As Label, ByVal satellite As PictureBox, ByVal failure As Label, ByVal check_button As Button, ByVal information As GroupBox, ByVal message As Label, ByVal available As String, ByVal up_to_date As String, ByVal yes As Button, ByVal no As Button, ByVal ok As Button)
        ' One dot per tick: three failed ticks turn "Checking" into "Checking..." before the
        ' failure shows; Startup_Grain_Updates and Startup_Software_Updates reset the text.
        checking.Text = checking.Text & "."
        If result = Error_Updates Then
            ftp_timeout = ftp_timeout + 1
            ' Any result other than Error_Updates ends the check on its first tick.
            If ftp_timeout < 3 Then
                Exit Sub
            End If
        End If
        timer.Enabled = False
        satellite.Hide()
        checking.Hide()
        If result = Error_Updates Then
            failure.Show()
            check_button.Enabled = True
            Exit Sub
        End If
        information.Show()
        message.Show()
        ' Any answer other than Yes_Updates counts as up to date.
        If result = Yes_Updates Then
            message.Text = available
            yes.Show()
            no.Show()
        Else
            message.Text = up_to_date
            ok.Show()
        End If
    End Sub

    Private Sub Button_Grain_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Grain_Yes.Click
        Button_Grain_Yes.Hide()
        Button_Grain_No.Hide()
        GroupBox_Grain_Warning.Show()
    End Sub

    Private Sub Button_Grain_Warn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Grain_Warn_Ok.Click
        GroupBox_Grain_Warning.Hide()
        Label_grain_Status.Text = ""
        Label_Grain_update_options.Show()
        Button_grain_update.Show()
        Button_Grain_update_cancel.Show()
        ProgressBar_Grain_Update.Value = 0
        GroupBox_Grain_Update.Show()
    End Sub

    Private Sub Button_grain_update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_grain_update.Click
        ' The lock stays set after Write_to_EEprom returns and is cleared only when Ok or Cancel
        ' runs Startup_Grain_Updates.
        AhidDevice.tab_lock = grn_update
        Button_grain_update.Enabled = False
        Button_Grain_update_cancel.Enabled = False
        Label_grain_Status.Text = "Updating..."
        ' Write_to_EEprom pumps messages while it waits for each echo, so both buttons are
        ' disabled to stop another click from starting a second write during it.
        Write_to_EEprom()
        Button_grain_update.Enabled = True
        Button_Grain_update_cancel.Enabled = True
    End Sub

    ''' <summary>
    ''' Ends an update: the download is deleted and the tester's new grains are read back.
    ''' </summary>
    Private Sub Button_grain_update_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_grain_update_ok.Click
        ' The info reply is read again before update_eeprom, and Load_textboxes then reloads the
        ' name, grains and versions.
        Delete_Update(grain_update_filename)
        UsbDiagnostics.get_info()
        MTPRO_PLUS.grain.update_eeprom()
        Load_textboxes()
        Startup_Grain_Updates()
    End Sub

    ''' <summary>
    ''' No, Cancel and Ok go back to the check and delete any download.
    ''' </summary>
    Private Sub Grain_update_back(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Grain_No.Click, Button_Grain_Warn_Cancel.Click, Button_Grain_update_cancel.Click, Button_Grain_Ok.Click
        Delete_Update(grain_update_filename)
        Startup_Grain_Updates()
    End Sub
#End Region
#Region " Software Updates "
    Private Sub Button_CHK_Soft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CHK_Soft.Click
        Button_CHK_Soft.Enabled = False
        Label_Soft_Error1.Hide()
        PictureBox_Soft_Sat.Show()
        Label_Soft_checking.Show()
        ftp_timeout = 0
        Timer_Software_Check.Enabled = True
    End Sub

    Private Sub Timer_Software_Check_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Software_Check.Tick
        ftp_connect()
        Check_answered(ftp_software_check(), Timer_Software_Check, Label_Soft_checking, PictureBox_Soft_Sat, Label_Soft_Error1, Button_CHK_Soft, GroupBox_Soft_information, Label_Soft_update, "A software update is available. Would you like to update?", "Your software is up to date.", Button_Soft_Yes, Button_Soft_No, Button_Soft_Ok)
    End Sub

    Private Sub Button_Soft_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Soft_Yes.Click
        Button_Soft_Yes.Hide()
        Button_Soft_No.Hide()
        GroupBox_Soft_Update.Show()
    End Sub

    Private Sub Button_SFT_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SFT_Update.Click
        ' The lock has to be set before the tester leaves USB for its bootloader, because
        ' WndProc's removal handling tries to switch to Connect_tab.
        AhidDevice.tab_lock = sft_update
        Button_SFT_Update.Hide()
        Label_Soft_Status.Text = "Looking for the tester..."
        ' Each update gets a new bootloader object, which the timer ticks try to open.
        HidBootLoader = New HIDBootLib.Class1
        AhidDevice.update_timeout = 0
        Timer_update_timeout.Enabled = True
    End Sub

    ''' <summary>
    ''' Looks for the tester's bootloader once a tick; when it answers, the software is erased,
    ''' written and verified. Ten ticks without it, or a failed step, offer Retry.
    ''' </summary>
    Private Sub Timer_update_timeout_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_update_timeout.Tick
        AhidDevice.update_timeout = AhidDevice.update_timeout + 1
        ' update_timeout is counted before Open, so the tenth failed tick is the last; with the
        ' timer off, nothing searches again until Retry.
        If Not HidBootLoader.Open(Bootloader_VID, Bootloader_PID) Then
            If AhidDevice.update_timeout >= 10 Then
                Timer_update_timeout.Enabled = False
                Label_Soft_Status.Text = "Tester not found! Hold down ""ENTER"" and click ""Retry""."
                Button_SFT_Retry.Show()
            End If
            Exit Sub
        End If
        ' The timer stops before the long steps, so the sequence runs once and is not started
        ' again on the next tick.
        Timer_update_timeout.Enabled = False
        Button_SFT_Retry.Hide()
        ProgressBar_Soft_update.Value = 1
        Label_Soft_Status.Text = "Erasing..."
        If Not HidBootLoader.EraseFlash() Then
            ' A failed step leaves the timer off; Retry restarts the search and then the whole
            ' sequence from erasing.
            Software_update_failed("Erasing failed!")
            Exit Sub
        End If
        ProgressBar_Soft_update.Value = 2
        Label_Soft_Status.Text = "Writing..."
        If Not HidBootLoader.WriteHex(software_update_filename) Then
            Software_update_failed("Writing failed!")
            Exit Sub
        End If
        ProgressBar_Soft_update.Value = 3
        Label_Soft_Status.Text = "Verifying..."
        If Not HidBootLoader.VerifyHex(software_update_filename) Then
            Software_update_failed("Verifying failed!")
            Exit Sub
        End If
        ProgressBar_Soft_update.Value = 4
        Label_Soft_Status.Text = "Update complete!"
        Label_Soft_inst1.Hide()
        Label_Soft_inst2.Show()
        Button_SFT_Cancel.Hide()
        Button_SFT_Ok.Show()
    End Sub

    Private Sub Software_update_failed(ByVal message As String)
        Label_Soft_Status.Text = message & " Click ""Retry"" to try again."
        Button_SFT_Retry.Show()
    End Sub

    Private Sub Button_SFT_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SFT_Ok.Click
        ' Reset is called only after a complete update; Cancel goes back without it.
        HidBootLoader.Reset()
        Software_update_back(sender, e)
    End Sub

    ''' <summary>
    ''' No, Cancel and Ok go back to the check and delete any download.
    ''' </summary>
    Private Sub Software_update_back(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Soft_No.Click, Button_SFT_Cancel.Click, Button_Soft_Ok.Click
        ' The timer is stopped here too, so leaving during the bootloader search ends the search.
        Timer_update_timeout.Enabled = False
        Delete_Update(software_update_filename)
        Startup_Software_Updates()
    End Sub
#End Region
#Region " Timers "
    Private Sub Timer_working_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_working.Tick
        ' Button21_Click waits until this count reaches 6.
        AhidDevice.working_timeout = AhidDevice.working_timeout + 1
    End Sub
#End Region
#Region " Connect to Modem "
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' On success service_connect turns on Timer_Diag, which starts the periodic diagnostic
        ' packets.
        service.service_connect()
    End Sub

    Private Sub Timer_Diag_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Diag.Tick
        ' Each tick sends the current diagnostic boxes as one packet; send_diag_data writes
        ' nothing while the socket is not connected.
        service.send_diag_data()
    End Sub
#End Region
#Region " load "
    Private Sub Timer_load_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_load.Tick
        ' The timer stops at its first tick, so the tester is loaded once per connection;
        ' Device_connected starts it again on the next attach.
        Timer_load.Enabled = False
        Load_textboxes()
    End Sub

    ''' <summary>
    ''' Reads the tester's info, name and grains into the form, then shows its serial number, date
    ''' and versions.
    ''' </summary>
    Private Sub Load_textboxes()
        UsbDiagnostics.get_info()
        ' get_info must come first: it fills char_set, which is used here and by Tester_text when
        ' get_name's reply is decoded.
        characters.set_charset(AhidDevice.char_set)
        UsbDiagnostics.get_name()
        ' Rows are cleared first because each grain reply appends a row.
        Me.DataGridView_Grain.Rows.Clear()
        UsbDiagnostics.get_grains()
        MTPRO_PLUS.grain.load_grain_order()
        MTPRO_PLUS.grain.load_enabled_grains()
        TextBox_Serial.Text = AhidDevice.serialnumber
        TextBox_Date.Text = AhidDevice.month & "/" & AhidDevice.day & "/" & AhidDevice.year
        ' Versions are model and version joined by a dot: model 258 with version 3 shows as
        ' "258.3".
        TextBox_SFT_version.Text = AhidDevice.current_software_model & "." & AhidDevice.current_software_version
        TextBox_GRN_version.Text = AhidDevice.current_grain_model & "." & AhidDevice.current_grain_version
        TextBox_Software_Current.Text = TextBox_SFT_version.Text
        TextBox_Grain_Current.Text = TextBox_GRN_version.Text
    End Sub

#End Region
End Class
