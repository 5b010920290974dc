' Connects to the customer service host over TCP and mirrors the tester's diagnostics there.
' service_connect opens a plain, non-blocking connection on the port typed in TextBox_SRV_number,
' and on success starts Main.Timer_Diag. Each tick of that timer calls send_diag_data, which packs
' the diagnostic text boxes, versions, serial number, date and input flags into fixed byte
' positions. Incoming packets arrive in OnRead, where byte 36 picks which service flag to set.
Imports SocketTools

Module service

    ' Class instance for socket connection
    Public WithEvents sockClient As New SocketWrench

    Public Sub service_connect()

        ' Reset socket to default settings
        sockClient.Reset()
        ' Reset returns the socket to defaults on every connect, so Blocking and Secure are set
        ' again each time after it.
        sockClient.Blocking = False

        'Set connection security off
        sockClient.Secure = False

        ' See if user gave dealer a code for site /Port
        Dim port As Integer
        ' Val gives 0 for empty or non-numeric text, and that is refused below, so no connection
        ' is tried without a port number.
        port = Val(Main.TextBox_SRV_number.Text)
        If port < 1 Then
            MessageBox.Show("To use this feature you must first contact customer service please refer to your user manual.", "CONTACT CUSTOMER SERVICE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Try to connect to service host if failed throw message
        If Not sockClient.Connect(AhidDevice.service_host, port, 30) Then
            MsgBox(sockClient.LastErrorString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' Once on, Timer_Diag keeps ticking; each send_diag_data checks IsConnected before it
        ' writes.
        Main.Timer_Diag.Enabled = True

    End Sub
    Public Sub send_diag_data()
        Dim lsb As Byte
        Dim msb As Byte
        Dim celldegree As String
        Dim cell_tempstr As String
        Dim numberstr As String
        Dim number As Long
        ' Bytes 0-35 carry the data and byte 36 the packet type; bytes left unset stay 0.
        Dim txBuffer(50) As Byte
        celldegree = "C"

        ' Cell Voltage [3,2]
        number = Val(Main.TextBox_Cell.Text)
        ' address_convert splits the value into high and low bytes. Here the low byte goes at the
        ' lower index, the reverse of the reference fields below, so each field sits where
        ' Report_received read it.
        updates.address_convert(number, msb, lsb)
        txBuffer(3) = msb
        txBuffer(2) = lsb

        ' celladjust [16]
        number = Val(Main.TextBox_Celladj.Text)
        txBuffer(16) = CType(number, Byte)

        ' Cellref Voltage [5,4]
        number = Val(Main.TextBox_Cellref.Text)
        updates.address_convert(number, msb, lsb)
        txBuffer(5) = msb
        txBuffer(4) = lsb

        ' Cell temp [1,0]
        cell_tempstr = Main.TextBox_celltemp.Text
        numberstr = Replace(cell_tempstr, celldegree, "")
        ' The box holds tenths as text such as "23.1C": the C is removed and 23.1 times 10 gives
        ' 231, the raw value that Report_received divided by 10.
        number = Val(numberstr) * 10  'send back the true 10 times measurement
        updates.address_convert(number, msb, lsb)
        txBuffer(1) = msb
        txBuffer(0) = lsb

        ' Sysbat value [9 8]
        number = Val(Main.TextBox_sysbat.Text)
        updates.address_convert(number, msb, lsb)
        txBuffer(9) = msb
        txBuffer(8) = lsb

        ' Backup bat [7 6]
        number = Val(Main.TextBox_backbat.Text)
        updates.address_convert(number, msb, lsb)
        txBuffer(7) = msb
        txBuffer(6) = lsb

        ' High offset
        number = Val(Main.TextBox_High_Offset.Text)
        txBuffer(17) = CType(number, Byte)

        ' High ref
        number = Val(Main.TextBox_High_Ref.Text)
        updates.address_convert(number, msb, lsb)
        txBuffer(18) = msb
        txBuffer(19) = lsb

        ' Open offset
        number = Val(Main.TextBox_Open_Offset.Text)
        txBuffer(20) = CType(number, Byte)

        ' Open ref
        number = Val(Main.TextBox_Open_Ref.Text)
        updates.address_convert(number, msb, lsb)
        txBuffer(21) = msb
        txBuffer(22) = lsb

        ' Temp ref
        number = Val(Main.TextBox_Temp_Ref.Text)
        updates.address_convert(number, msb, lsb)
        txBuffer(23) = msb
        txBuffer(24) = lsb

        ' Grain model
        number = Val(AhidDevice.current_grain_model)
        updates.address_convert(number, msb, lsb)
        txBuffer(25) = msb
        txBuffer(26) = lsb

        ' Grain version
        number = Val(AhidDevice.current_grain_version)
        txBuffer(27) = CType(number, Byte)

        ' Sofware model
        number = Val(AhidDevice.current_software_model)
        updates.address_convert(number, msb, lsb)
        txBuffer(28) = msb
        txBuffer(29) = lsb

        ' Sofware version
        number = Val(AhidDevice.current_software_version)
        txBuffer(30) = CType(number, Byte)

        ' Serial number
        number = AhidDevice.serialnumber
        updates.address_convert(number, msb, lsb)
        txBuffer(31) = msb
        txBuffer(32) = lsb

        'Date
        txBuffer(33) = AhidDevice.day
        ' The date goes out as day, month, year, a different order from the month, day, year that
        ' Load_textboxes shows.
        txBuffer(34) = AhidDevice.month
        txBuffer(35) = AhidDevice.year

        ' Inputs
        If Main.PictureBox_Left.Visible Then
            ' Each input byte is 1 when its picture is visible, matching the 1 that
            ' Report_received tested to show it.
            txBuffer(10) = 1
        Else
            txBuffer(10) = 0
        End If

        If Main.PictureBox_Right.Visible Then
            txBuffer(11) = 1
        Else
            txBuffer(11) = 0
        End If

        If Main.PictureBox_Down.Visible Then
            txBuffer(12) = 1
        Else
            txBuffer(12) = 0
        End If

        If Main.PictureBox_Up.Visible Then
            txBuffer(13) = 1
        Else
            txBuffer(13) = 0
        End If

        If Main.PictureBox_On.Visible Then
            txBuffer(14) = 1
        Else
            txBuffer(14) = 0
        End If

        If Main.PictureBox_Center.Visible Then
            txBuffer(15) = 1
        Else
            txBuffer(15) = 0
        End If
        ' Type 15 marks a software diagnostics packet; incoming packets use the same byte 36 for
        ' their type.
        txBuffer(36) = 15 'sets to recieve software diagnostic

        ' If socket connected send the buffer 
        If sockClient.IsConnected() Then
            ' Send the message to the public server
            sockClient.Write(txBuffer, 50)
        End If
    End Sub
    Private Sub sockClient_OnConnect(ByVal sender As Object, ByVal e As System.EventArgs) Handles sockClient.OnConnect
        MessageBox.Show("Connected to Customer Service", "CONNECTION STATUS", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub sockClient_OnDisconnect(ByVal sender As Object, ByVal e As System.EventArgs) Handles sockClient.OnDisconnect
        sockClient.Reset()
        MessageBox.Show("Disconnected from Customer Service", "CONNECTION STATUS", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub

    Private Sub sockClient_OnRead(ByVal sender As Object, ByVal e As System.EventArgs) Handles sockClient.OnRead
        Dim rxBuffer(50) As Byte
        Dim rxlen As Integer
        Dim type As Integer
        ' Read returns the number of bytes received; a count of zero or less leaves both flags
        ' alone.
        rxlen = sockClient.Read(rxBuffer, 50)

        If rxlen > 0 Then
            type = rxBuffer(36)

            ' Type 1 sets grain_service and type 2 sets software_service; other types are ignored,
            ' and neither flag is cleared here.
            If type = 1 Then
                AhidDevice.grain_service = True
            End If
            If type = 2 Then
                AhidDevice.software_service = True
            End If
        End If
    End Sub

End Module
