''' <summary>
''' Moves a grain order list between the order array, the DataGridView_Grain grid on Main, and
''' device EEPROM, using HID reports sent with AHid_Write. Each transfer puts a command code in
''' BufferOut byte 35, the address split into bytes 34 and 33, and a length in byte 32, then waits
''' for a reply flag. Reads use code 2 and wait on exteedata_received; writes use code 1 and wait on
''' buffercheck, where 1 counts as success. load_grain_order fills order, load_enabled_grains ticks
''' grid rows from it, and save_enabled_grains writes it back. Each EEPROM routine runs between
''' disable_diag and enable_diag.
''' </summary>
Module grain
    Public Sub load_grain_order()
        disable_diag()
        Dim address As Long
        ' Each language has its own 52-byte block, so language 2 gives 33371 + 52 = 33423.
        address = (33371 + (52 * (language - 1)))
        Dim address_high, address_low As Byte
        Dim bytesOut As UInteger
        Dim i As Integer
        exteedata_received = False
        BufferOut(35) = 2
        address_convert(address, address_high, address_low)
        BufferOut(34) = address_high
        BufferOut(33) = address_low
        ' Only 32 bytes are requested here; the remaining 20 are read from address + 32.
        BufferOut(32) = 32
        Dim sent As Date = Now
        AHid_Write(IntfTrans, BufferOut, ReportSize, bytesOut)
        ' Waits until exteedata_received turns True or reply_due(sent) turns False, with DoEvents
        ' keeping the message loop running; the copy below runs either way, so after a missed
        ' reply order takes whatever BufferIn already held.
        While exteedata_received = False And reply_due(sent)
            Application.DoEvents()
        End While
        For i = 0 To 31
            order(i) = BufferIn(i)
        Next
        address = address + 32
        exteedata_received = False
        BufferOut(35) = 2
        address_convert(address, address_high, address_low)
        BufferOut(34) = address_high
        BufferOut(33) = address_low
        BufferOut(32) = 20
        sent = Now
        AHid_Write(IntfTrans, BufferOut, ReportSize, bytesOut)
        While exteedata_received = False And reply_due(sent)
            Application.DoEvents()
        End While
        ' The second chunk also arrives at BufferIn index 0, so it is shifted into order(32) to
        ' order(51).
        For i = 32 To 51
            order(i) = BufferIn(i - 32)
        Next
        enable_diag()
    End Sub
    ''' <summary>
    ''' Ticks column 0 of every row whose column 1 value equals one of the first grains_max entries
    ''' of order; rows that are already ticked are never cleared.
    ''' </summary>
    Public Sub load_enabled_grains()
        Dim i As Integer
        Dim j As Integer
        For i = 0 To grains_max - 1
            For j = 0 To Main.DataGridView_Grain.Rows.Count - 1
                If Main.DataGridView_Grain.Rows(j).Cells(1).Value = order(i) Then
                    Main.DataGridView_Grain.Rows(j).Cells(0).Value = True
                End If
            Next j
        Next i
    End Sub
    Public Function save_enabled_grains() As Boolean
        disable_diag()
        Dim address As Long
        Dim address_high, address_low As Byte
        Dim bytesOut As UInteger
        Dim i As Integer
        Dim check As String
        Dim j As Integer = 0
        Dim row As Integer
        Dim saved As Boolean = True
        ' Collects the column 1 values of ticked rows in grid order, so j ends as the number of
        ' selected grains.
        For row = 0 To grains_total - 1
            If Main.DataGridView_Grain.Rows(row).Cells(0).Value = True Then
                order(j) = Main.DataGridView_Grain.Rows(row).Cells(1).Value
                j = j + 1
            End If
        Next
        If j = 0 Then
            check = "At least one grain must be selected!"
            ' The early return happens only when the dialog returns OK.
            If MessageBox.Show(check, "GRAIN SELECTION", MessageBoxButtons.OK, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.OK Then
                enable_diag()
                Return False
            End If
        End If
        ' Two fixed values follow the selected grains, so order holds j + 2 set entries before the
        ' 52-byte block is written.
        order(j) = 51
        order(j + 1) = 52
        ' The count is stored one byte per language, starting at 65499; grains_max takes the new
        ' count before the write is confirmed.
        address = 65499 + (language - 1) 'use this to save the gran order in EEPROM
        address_convert(address, address_high, address_low)
        BufferOut(35) = 1
        BufferOut(34) = address_high
        BufferOut(33) = address_low
        BufferOut(32) = 1
        BufferOut(0) = j
        grains_max = j
        buffercheck = 0
        Dim sent As Date = Now
        AHid_Write(IntfTrans, BufferOut, ReportSize, bytesOut)
        While buffercheck = 0 And reply_due(sent)
            Application.DoEvents()
        End While
        If buffercheck <> 1 Then
            ' A write error is reported and fails the save; the remaining writes still go ahead.
            saved = False
            MessageBox.Show("error writing to eeprom", "error", MessageBoxButtons.OK)
        End If
        ' This flag byte at &HFFFE is written whether or not the count write succeeded.
        address = &HFFFE 'this marks that back up order has been saved
        address_convert(address, address_high, address_low)
        BufferOut(35) = 1
        BufferOut(34) = address_high
        BufferOut(33) = address_low
        BufferOut(32) = 1
        BufferOut(0) = 1 'this denotes grain order is saved
        buffercheck = 0
        sent = Now
        AHid_Write(IntfTrans, BufferOut, ReportSize, bytesOut)
        While buffercheck = 0 And reply_due(sent)
            Application.DoEvents()
        End While
        If buffercheck <> 1 Then
            saved = False
            MessageBox.Show("error writing to eeprom", "error", MessageBoxButtons.OK)
        End If
        ' This is the same per-language block that load_grain_order reads, written one byte per
        ' report, so all 52 entries are stored, including any left over beyond j + 2.
        address = 33371 + (52 * (language - 1)) 'use this to back up the gran order in EEPROM
        For i = 0 To 51
            BufferOut(0) = order(i)
            address_convert(address, address_high, address_low)
            BufferOut(35) = 1
            BufferOut(34) = address_high
            BufferOut(33) = address_low
            BufferOut(32) = 1
            buffercheck = 0
            sent = Now
            AHid_Write(IntfTrans, BufferOut, ReportSize, bytesOut)
            While buffercheck = 0 And reply_due(sent)
                Application.DoEvents()
            End While
            If buffercheck <> 1 Then
                saved = False
                MessageBox.Show("error writing to eeprom", "error", MessageBoxButtons.OK)
            End If
            address = address + 1
        Next
        enable_diag()
        Return saved
    End Function
    Public Sub read_eeprom()
        Dim address As Long
        Dim address_high, address_low As Byte
        Dim bytesOut As UInteger
        Dim mydata(32) As Byte  'to store retrived values from a location
        Dim temp As Integer

        disable_diag()
        ' Reads one 32-byte chunk using the same read request format as load_grain_order.
        address = 33319
        exteedata_received = False
        BufferOut(35) = 2
        address_convert(address, address_high, address_low)
        BufferOut(34) = address_high
        BufferOut(33) = address_low
        BufferOut(32) = 32
        Dim sent As Date = Now
        AHid_Write(IntfTrans, BufferOut, ReportSize, bytesOut)
        While exteedata_received = False And reply_due(sent)
            Application.DoEvents()
        End While
        For temp = 0 To 31
            mydata(temp) = BufferIn(temp)
        Next
        enable_diag()
    End Sub
    Public Sub update_eeprom()
        disable_diag()
        Dim address As Long
        Dim address_high, address_low As Byte
        Dim bytesOut As UInteger
        Dim i As Integer

        ' The seven bytes 65499 to 65505 match the count slots save_enabled_grains writes for
        ' languages 1 to 7, and each one gets grains_total.
        address = 65499

        For i = 0 To 6
            BufferOut(0) = grains_total
            address_convert(address, address_high, address_low)
            BufferOut(35) = 1
            BufferOut(34) = address_high
            BufferOut(33) = address_low
            BufferOut(32) = 1
            buffercheck = 0
            Dim sent As Date = Now
            AHid_Write(IntfTrans, BufferOut, ReportSize, bytesOut)
            While buffercheck = 0 And reply_due(sent)
                Application.DoEvents()
            End While
            ' Failures are only reported; unlike save_enabled_grains, nothing is returned.
            If buffercheck <> 1 Then
                MessageBox.Show("error writing to eeprom", "error", MessageBoxButtons.OK)
            End If
            address = address + 1
        Next
        enable_diag()
    End Sub
End Module
