Module UsbDiagnostics
    ' The middle bytes [1 - 35] of the buffer needs to be filled out in each routine
    Public Sub enable_diag()
        ' Command 8 with byte 32 at 0 turns the diagnostic packet on, and 1 turns it off. Both
        ' routines overwrite BufferOut(35) and BufferOut(32), so callers set their own command
        ' after disable_diag.
        AhidDevice.BufferOut(35) = &H8            'Command Location
        AhidDevice.BufferOut(32) = 0              'Byte to Enable Diag

        Dim bytesOut As UInteger

        AhidDevice.AHid_Write(AhidDevice.IntfTrans, AhidDevice.BufferOut, AhidDevice.ReportSize, bytesOut)
    End Sub
    Public Sub disable_diag()
        AhidDevice.BufferOut(35) = &H8            'Command Location
        AhidDevice.BufferOut(32) = &H1            'Byte to disable diag

        Dim bytesOut As UInteger
        AhidDevice.AHid_Write(AhidDevice.IntfTrans, AhidDevice.BufferOut, AhidDevice.ReportSize, bytesOut)

    End Sub
    ''' <summary>
    ''' get_name, get_info and get_grains share one pattern: disable diagnostics, clear completed,
    ''' send the command, pump messages until completed is set or the reply is no longer due, then
    ''' re-enable diagnostics.
    ''' </summary>
    Public Sub get_name()
        disable_diag()

        ' Cleared after disable_diag and before the request, so the wait ends only on the reply to
        ' this command.
        AhidDevice.completed = False      'neccessary to syncronize threads

        AhidDevice.BufferOut(35) = &H4     'Command Location
        Dim bytesOut As UInteger
        Dim sent As Date = Now
        AhidDevice.AHid_Write(AhidDevice.IntfTrans, AhidDevice.BufferOut, AhidDevice.ReportSize, bytesOut)

        While AhidDevice.completed = False And reply_due(sent)                'waits for the completed flage from usb read routine
            System.Windows.Forms.Application.DoEvents() 'Keeps form active
        End While

        enable_diag()
    End Sub

    Public Sub get_info()
        disable_diag()

        AhidDevice.completed = False      'neccessary to syncronize threads

        AhidDevice.BufferOut(35) = &H7     'Command Location
        Dim bytesOut As UInteger
        Dim sent As Date = Now
        AhidDevice.AHid_Write(AhidDevice.IntfTrans, AhidDevice.BufferOut, AhidDevice.ReportSize, bytesOut)

        While AhidDevice.completed = False And reply_due(sent)    'waits for the completed flage from usb read routine
            System.Windows.Forms.Application.DoEvents() 'Keeps form active
        End While

        enable_diag()
    End Sub
    Public Sub get_grains()
        disable_diag()

        AhidDevice.completed = False      'neccessary to syncronize threads
        ' Restarts grain counting at 1 before the list is requested.
        AhidDevice.grain_ctr = 1          'used to keep track of grains
        AhidDevice.BufferOut(35) = &H3     'Command Location
        Dim bytesOut As UInteger
        Dim sent As Date = Now
        AhidDevice.AHid_Write(AhidDevice.IntfTrans, AhidDevice.BufferOut, AhidDevice.ReportSize, bytesOut)

        While AhidDevice.completed = False And reply_due(sent)    'waits for the completed flage from usb read routine
            System.Windows.Forms.Application.DoEvents() 'Keeps form active
        End While
        ' Sorted only after the whole list has arrived, by the third column in ascending order.
        Main.DataGridView_Grain.Sort(Main.DataGridView_Grain.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        enable_diag()
    End Sub
    ' Checks to see if the data transmitted is received back correctly
    Public Function buffer_check() As Boolean
        Dim i As Integer
        ' Compares all 36 report bytes; the first difference returns False.
        For i = 0 To 35
            If AhidDevice.BufferIn(i) <> AhidDevice.BufferOut(i) Then
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Whether the reply to a report written at sent may still come: while the tester stays
    ''' connected, for two seconds.
    ''' </summary>
    Public Function reply_due(ByVal sent As Date) As Boolean
        Return AhidDevice.Connected And Now < sent.AddSeconds(2)
    End Function
End Module
