Imports System.IO
Imports MTPRO_PLUS

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Jobs 2, 3, 6 and 7: the main window against the tester stand-in.
''' </summary>
Public Class TesterTests

    <Fact>
    Public Sub Connection_follows_the_tester_and_loads_its_boxes()
        OnUi(Sub()
                 File.Delete(State)
                 Dim window = Restarted_main()
                 Assert.Equal("Waiting for Device!", window.TextBox_USB.Text)
                 window.TabControl.SelectedTab = window.Diag_tab
                 Assert.Same(window.Connect_tab, window.TabControl.SelectedTab)

                 Make("state """ & State & """ " & Standard)
                 Assert.True(WaitFor(Function() window.TextBox_Grain_Current.Text <> ""))
                 Assert.Equal("Device Connected!", window.TextBox_USB.Text)
                 Assert.Equal("4242", window.TextBox_Serial.Text)
                 Assert.Equal("12/15/26", window.TextBox_Date.Text)
                 Assert.Equal("1201.12", window.TextBox_SFT_version.Text)
                 Assert.Equal("3301.5", window.TextBox_GRN_version.Text)
                 Assert.Equal("JOHN", window.TextBox_First.Text)
                 Assert.Equal({"BARLEY,7,2,11.0,True", "CORN,33,0,15.2,True", "WHEAT,120,-3,13.5,True"}, Grid(window))
                 window.TabControl.SelectedTab = window.Diag_tab
                 Assert.Same(window.Diag_tab, window.TabControl.SelectedTab)

                 File.Delete(State)
                 Assert.True(WaitFor(Function() window.TextBox_USB.Text = "Device Disconnected!"))
                 Assert.Same(window.Connect_tab, window.TabControl.SelectedTab)

                 ' During an update the tester may go away (into its bootloader): its tab stays.
                 window = Connected_main()
                 window.TabControl.SelectedTab = window.Software_tab
                 tab_lock = sft_update
                 File.Delete(State)
                 Assert.True(WaitFor(Function() window.TextBox_USB.Text = "Device Disconnected!"))
                 Dim shown = window.TabControl.SelectedTab
                 tab_lock = 1
                 Assert.Same(window.Software_tab, shown)
             End Sub)
    End Sub

    <Fact>
    Public Sub Only_the_grains_counted_for_the_language_are_ticked()
        OnUi(Sub()
                 Make("state """ & State & """ " & Standard)
                 Using state_file = File.OpenWrite(State)
                     state_file.Position = 65499
                     state_file.WriteByte(1)
                 End Using
                 Dim window = Connected_main(Nothing)
                 Assert.Equal({"BARLEY,7,2,11.0,False", "CORN,33,0,15.2,False", "WHEAT,120,-3,13.5,True"}, Grid(window))
             End Sub)
    End Sub

    <Fact>
    Public Sub Saved_grain_selection_stays_after_a_restart()
        OnUi(Sub()
                 Dim window = Connected_main()
                 window.TabControl.SelectedTab = window.Graindata_tab
                 window.DataGridView_Grain.Rows(1).Cells(0).Value = False
                 Assert.Equal({"GRAINS ENABLED"}, Answering_boxes(Sub() window.Button21.PerformClick()))
                 window = Connected_main(Nothing)
                 Assert.Equal({"BARLEY,7,2,11.0,True", "CORN,33,0,15.2,False", "WHEAT,120,-3,13.5,True"}, Grid(window))

                 For Each row As DataGridViewRow In window.DataGridView_Grain.Rows
                     row.Cells(0).Value = False
                 Next
                 Assert.Equal({"GRAIN SELECTION"}, Answering_boxes(Sub() Assert.False(grain.save_enabled_grains())))

                 ' Unplugged while Save runs (its tab is then gone, so its handler is called), no reply
                 ' comes: the waits end, each of the 54 writes is reported and the save is not.
                 window.DataGridView_Grain.Rows(0).Cells(0).Value = True
                 File.Delete(State)
                 Assert.True(WaitFor(Function() Not AhidDevice.Connected))
                 Dim hung = False
                 Using watchdog As New Timer
                     watchdog.Interval = 30000
                     AddHandler watchdog.Tick, Sub()
                                                   hung = True
                                                   watchdog.Interval = 10
                                                   exteedata_received = True
                                                   buffercheck = 2
                                               End Sub
                     watchdog.Start()
                     Assert.Equal(Enumerable.Repeat("error", 54), Answering_boxes(Sub() GetType(Main).GetMethod("Button21_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(window, New Object() {window.Button21, EventArgs.Empty}), 54))
                 End Using
                 Assert.False(hung)
             End Sub)
    End Sub

    <Theory>
    <InlineData("1", "Mary Ann", "van Dyke 3", "", "MARY ANN", "VAN DYKE 3")>
    <InlineData("1", "Mary", "O#Neil", "Invalid character!", "JOHN", "SMITH")>
    <InlineData("2", "Ωμέγα", "Alpha 2", "Invalid character!", "JOHN", "SMITH")>
    <InlineData("2", "Ωμεγα", "Alpha 2", "", "ΩΜΕΓΑ", "ALPHA 2")>
    <InlineData("3", "Иван", "Petrov", "", "ИВАН", "PETROV")>
    Public Sub Personalize_writes_a_name_of_the_character_set_that_comes_back_after_a_restart(ByVal charset As String, ByVal first As String, ByVal last As String, ByVal refusal As String, ByVal saved_first As String, ByVal saved_last As String)
        OnUi(Sub()
                 Dim window = Connected_main(Standard & " --charset " & charset)
                 window.TabControl.SelectedTab = window.Personal_tab
                 window.TextBox_First.Text = first
                 window.TextBox_Last.Text = last
                 window.Button_Name.PerformClick()
                 Assert.Equal(If(refusal = "", "Name saved!", refusal), window.Label_personal_status.Text)
                 window = Connected_main(Nothing)
                 Assert.Equal(saved_first, window.TextBox_First.Text)
                 Assert.Equal(saved_last, window.TextBox_Last.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Diagnostics_show_the_tester_readings_and_pressed_buttons()
        OnUi(Sub()
                 File.WriteAllText(Sensors, "100 1 200 2 20 3 30 4 40 5 0 0 0 0 0 1 7 9 1 44 2 58 3 30 5")
                 Dim window = Connected_main()
                 window.TabControl.SelectedTab = window.Diag_tab
                 Assert.True(WaitFor(Function() window.PictureBox_Center.Visible))
                 Assert.Equal("35.6C", window.TextBox_celltemp.Text)
                 Assert.Equal("712", window.TextBox_Cell.Text)
                 Assert.Equal("788", window.TextBox_Cellref.Text)
                 Assert.Equal("300", window.TextBox_High_Ref.Text)
                 Assert.False(window.PictureBox_Left.Visible)

                 File.WriteAllText(Sensors, "100 1 200 2 20 3 30 4 40 5 1")
                 Assert.True(WaitFor(Function() window.PictureBox_Left.Visible AndAlso Not window.PictureBox_Center.Visible))
             End Sub)
    End Sub

    <Fact>
    Public Sub A_write_counts_only_when_its_echo_is_identical()
        OnUi(Sub()
                 File.Delete(State)
                 Dim window = Restarted_main()
                 For i = 0 To 35
                     BufferOut(i) = i
                     BufferIn(i) = i
                 Next
                 BufferOut(35) = 1
                 BufferIn(35) = 1
                 Receive(window)
                 Assert.Equal(1, buffercheck)
                 BufferIn(7) = 0
                 Receive(window)
                 Assert.Equal(2, buffercheck)
             End Sub)
    End Sub

    ''' <summary>
    ''' Hands the window the report in BufferIn as if the tester had sent it (with the tester
    ''' unplugged, AHid_Read leaves BufferIn as it is).
    ''' </summary>
    Private Shared Sub Receive(ByVal window As Main)
        Dim message = System.Windows.Forms.Message.Create(window.Handle, AHID_DATARECEIVED, IntPtr.Zero, IntPtr.Zero)
        GetType(Main).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(window, New Object() {message})
    End Sub

    Private Shared Function Grid(ByVal window As Main) As String()
        Return window.DataGridView_Grain.Rows.Cast(Of DataGridViewRow)().Select(Function(row) String.Join(",", row.Cells(2).Value.Trim(), row.Cells(3).Value, row.Cells(4).Value, row.Cells(5).Value, row.Cells(0).Value)).ToArray()
    End Function

End Class
