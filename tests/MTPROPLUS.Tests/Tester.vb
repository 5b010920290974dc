Imports System.IO
Imports MTPRO_PLUS

''' <summary>
''' Drives the program's main window against the tester stand-in, whose files lie in a folder of
''' this test run's own.
''' </summary>
Module Tester
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "mtpro-tests-" & Process.GetCurrentProcess().Id)
    Public ReadOnly State As String = Path.Combine(Folder, "tester.bin")
    Public ReadOnly Sensors As String = Path.Combine(Folder, "tester.diag")
    Public ReadOnly Repository As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../.."))
    Public Const Grains As String = "--grain WHEAT:120:-3:13.5 --grain BARLEY:7:2:11.0 --grain CORN:33:0:15.2"
    Public Const Standard As String = "--serial 4242 --date 12/15/26 --software-model 1201 --software-version 12 --grain-model 3301 --grain-version 5 --first JOHN --last SMITH " & Grains

    Sub New()
        Directory.CreateDirectory(Folder)
        Environment.SetEnvironmentVariable("AHID_TESTER", State)
        Environment.SetEnvironmentVariable("AHID_DIAG", Sensors)
        Environment.SetEnvironmentVariable("HIDBOOT_FLASH", Path.Combine(Folder, "tester.flash"))
    End Sub

    ''' <summary>
    ''' Runs stubs/make_tester.py with its arguments.
    ''' </summary>
    Public Sub Make(ByVal arguments As String)
        Dim start As New ProcessStartInfo("python3", """" & Path.Combine(Repository, "stubs/make_tester.py") & """ " & arguments)
        start.UseShellExecute = False
        Using maker = Process.Start(start)
            maker.WaitForExit()
            Assert.Equal(0, maker.ExitCode)
        End Using
    End Sub

    ''' <summary>
    ''' Closes the main window if it is open and opens a new one, as a restart of the program does.
    ''' </summary>
    Public Function Restarted_main() As Main
        If Global.MTPRO_PLUS.My.MyProject.Forms.Main.Visible Then
            Global.MTPRO_PLUS.My.MyProject.Forms.Main.Close()
        End If
        AhidDevice.Connected = False
        Dim window = Global.MTPRO_PLUS.My.MyProject.Forms.Main
        window.Show()
        Return window
    End Function

    ''' <summary>
    ''' Plugs in a tester made from arguments (or the one there) and waits until a restarted main
    ''' window has loaded it.
    ''' </summary>
    Public Function Connected_main(Optional ByVal arguments As String = Standard) As Main
        If arguments IsNot Nothing Then
            Make("state """ & State & """ " & arguments)
        End If
        Dim window = Restarted_main()
        Assert.True(WaitFor(Function() window.TextBox_Grain_Current.Text <> ""), "the tester's boxes were not loaded")
        Return window
    End Function

    ''' <summary>
    ''' Runs action while every message box that it opens is answered with OK, until boxes were
    ''' answered; their captions.
    ''' </summary>
    Public Function Answering_boxes(ByVal action As Action, Optional ByVal boxes As Integer = 1) As List(Of String)
        Dim captions As New List(Of String)
        Using answer As New Timer
            answer.Interval = 100
            AddHandler answer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(form) TypeOf form IsNot Main).ToList()
                                            captions.Add(box.Text)
                                            box.DialogResult = DialogResult.OK
                                        Next
                                    End Sub
            answer.Start()
            action()
            WaitFor(Function() captions.Count >= boxes)
        End Using
        Return captions
    End Function
End Module
