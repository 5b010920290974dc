Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Buttons "

    'Clicking on the "Last name" textbox begins process of clearing label
    Private Sub TextBox_Last_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_Last.Click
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
        TextBox_Last.Clear()
        TextBox_First.Clear()
    End Sub
    ''' <summary>
    ''' Zeroing update_timeout before enabling the timer gives the retry a full timeout period.
    ''' </summary>
    Private Sub Button_Soft_Retry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SFT_Retry.Click
        Label_Soft_Status.Text = "Device is ready!"
        'reset timer
        AhidDevice.update_timeout = 0
        'start timeout timer
        Timer_update_timeout.Enabled = 1

    End Sub


    ''' <summary>
    ''' Needs tester software version 12 or later. Saves the enabled grains, then clears the grid
    ''' and reloads device info and the grain list, so the grid shows what the tester now holds. The
    ''' success box appears only when the save returned True.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click

        Dim Title As String
        Dim Msg As String
        Dim i As String
        Dim temp1 As Boolean

        If Val(AhidDevice.current_software_version) >= 12 Then
            ' The counter is zeroed before the timer starts, so the wait below always lasts six
            ' Timer_working ticks whatever an earlier run left.
            AhidDevice.working_timeout = 0    'reset the timer counter
            Timer_working.Enabled = True
            PictureBox_gears.Show()
            Label_working.Show()

            temp1 = MTPRO_PLUS.grain.save_enabled_grains()
            Me.DataGridView_Grain.Rows.Clear() 'Clears the datagrid before new search
            UsbDiagnostics.get_info()
            UsbDiagnostics.get_grains()
            MTPRO_PLUS.grain.load_grain_order()
            MTPRO_PLUS.grain.load_enabled_grains()

            ' Keeps the working indicator up for six ticks while still pumping messages, so timer
            ' ticks are processed and the form stays responsive.
            While AhidDevice.working_timeout < 6
                Application.DoEvents()
            End While
            Timer_working.Enabled = False
            PictureBox_gears.Hide()
            Label_working.Hide()
            If temp1 = True Then

                Msg = "Your changes have been saved!" ' Define message.
                Title = "GRAINS ENABLED" ' Define title.
                i = MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Warning) ' Display message.

            End If
        Else
            Msg = "In order to use this feature you must update your tester to the latest software version!" ' Define message.
            Title = "Feature not available!" ' Define title.
            i = MessageBox.Show(Msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Warning) ' Display message.

        End If

    End Sub
#End Region
#Region " Timers "
    ''' <summary>
    ''' Counts ticks for the wait loop in Button21_Click.
    ''' </summary>
    Private Sub Timer_working_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_working.Tick
        AhidDevice.working_timeout = AhidDevice.working_timeout + 1
    End Sub
#End Region
#Region " Connect to Modem "
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        service.service_connect()
    End Sub

    ''' <summary>
    ''' Runs only after service_connect succeeded; each tick sends one diagnostic packet.
    ''' </summary>
    Private Sub Timer_Diag_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Diag.Tick
        service.send_diag_data()
    End Sub
#End Region
#Region " load "
    Private Sub Timer_load_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_load.Tick
        ' Disabled first so Load_textboxes runs only once each time Timer_load is enabled.
        Timer_load.Enabled = False
        Load_textboxes()
    End Sub

    ''' <summary>
    ''' Reads the tester's info, name and grains into the form, then shows its serial number, date
    ''' and versions.
    ''' </summary>
    Private Sub Load_textboxes()
        UsbDiagnostics.get_info()
        characters.set_charset(AhidDevice.char_set)
        UsbDiagnostics.get_name()
        Me.DataGridView_Grain.Rows.Clear()
        UsbDiagnostics.get_grains()
        MTPRO_PLUS.grain.load_grain_order()
        MTPRO_PLUS.grain.load_enabled_grains()
        TextBox_Serial.Text = AhidDevice.serialnumber
        TextBox_Date.Text = AhidDevice.month & "/" & AhidDevice.day & "/" & AhidDevice.year
        TextBox_SFT_version.Text = AhidDevice.current_software_model & "." & AhidDevice.current_software_version
        TextBox_GRN_version.Text = AhidDevice.current_grain_model & "." & AhidDevice.current_grain_version
        TextBox_Software_Current.Text = TextBox_SFT_version.Text
        TextBox_Grain_Current.Text = TextBox_GRN_version.Text
    End Sub

#End Region
End Class
