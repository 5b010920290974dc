''' <summary>
''' Declares the AHid.dll entry points, plus the constants and module-wide variables the rest of the
''' program shares for talking to a HID device and fetching updates. The AHid functions take an
''' IntPtr interface handle and byte buffers with explicit byte counts, and each returns an integer
''' status matching the AHID_ codes. Everything here is Public in a Module, so any form or module
''' reads and writes the same buffers, flags and FTP settings, and each caller sees the values the
''' last caller left.
''' </summary>
Module AhidDevice

    Public Declare Function AHid_Init Lib "AHid.dll" (ByVal Wnd As IntPtr, ByVal Parm1 As Byte()) As Integer
    ''' <summary>
    ''' Intf is ByRef so the library can hand back an interface handle; ReportID, ReportSize and
    ''' ReportType take the byte constants declared below.
    ''' </summary>
    Public Declare Function AHid_Register Lib "AHid.dll" (ByRef Intf As IntPtr, ByVal Vid As UInt32, ByVal Pid As UInt32, ByVal Mi As Int32, ByVal ReportID As Byte, ByVal ReportSize As Byte, ByVal ReportType As Byte) As Integer
    Public Declare Function AHid_Deregister Lib "AHid.dll" (ByVal Intf As IntPtr) As Integer
    ''' <summary>
    ''' BytesWritten, and BytesRead in the next declaration, are ByRef so the library can report
    ''' back how many bytes it actually moved.
    ''' </summary>
    Public Declare Function AHid_Write Lib "AHid.dll" (ByVal Intf As IntPtr, ByVal Buffer As Byte(), ByVal BytesToWrite As UInt32, ByRef BytesWritten As UInt32) As Integer
    Public Declare Function AHid_Read Lib "AHid.dll" (ByVal Intf As IntPtr, ByVal Buffer As Byte(), ByVal BytesToRead As UInt32, ByRef BytesRead As UInt32) As Integer
    Public Declare Function AHid_Request Lib "AHid.dll" (ByVal Intf As IntPtr) As Integer
    Public Declare Function AHid_Attached Lib "AHid.dll" (ByVal Intf As IntPtr, ByVal Wparam As UInt32, ByVal Lparam As UInt32) As Integer
    Public Declare Function AHid_Find Lib "AHid.dll" (ByVal Intf As IntPtr) As Integer
    Public Declare Function AHid_Info Lib "AHid.dll" () As Integer

    Public Const WM_CREATE As Integer = &H1
    Public Const WM_DEVICECHANGE As Integer = &H219
    Public Const AHID_DATARECEIVED As Integer = &H465
    Public Const UWM_SOMEMESSAGE As Integer = &H40A
    Public Const UWM_CLOSE As Integer = &H10

    ''' <summary>
    ''' Status values matching the integers the AHid functions return, with AHID_OK as zero.
    ''' </summary>
    Public Const AHID_OK As Integer = &H0
    Public Const AHID_DEVICE_ATTACHED As Integer = &H1
    Public Const AHID_DEVICE_REMOVED As Integer = &H2
    Public Const AHID_NOT_LISTED As Integer = &H3
    Public Const AHID_IO_ERROR As Integer = &H4
    Public Const AHID_NOT_INITIALIZED As Integer = &H5
    Public Const AHID_LICENSE_ERROR As Integer = &H6
    Public Const AHID_OTHER_ERROR As Integer = &H7
    Public Const AHID_WRONG_PARAMETER As Integer = &H8

    ''' <summary>
    ''' Results of ftp_scale_check and ftp_software_check: No_Updates when the server version is not
    ''' newer, Yes_Updates once the newer file has been downloaded, Error_Updates when a download or
    ''' the path check fails.
    ''' </summary>
    Public Const No_Updates As Integer = &H0
    Public Const Yes_Updates As Integer = &H1
    Public Const Error_Updates As Integer = &H2

    Public Const normal As Integer = 1
    Public Const grn_update As Integer = 2
    Public Const sft_update As Integer = 3

    Public Const InterfaceNumber As Integer = -1
    ''' <summary>
    ''' &amp;H24 is 36, and BufferIn and BufferOut are declared with upper bound 36, so each holds
    ''' 37 bytes, one more than the report size.
    ''' </summary>
    Public Const ReportSize As Byte = &H24
    Public Const ReportId As Byte = &H0
    Public Const ReportTypeRec As Byte = &H0
    Public Const ReportTypeTrans As Byte = &H1

    Public Vid As UInt32 = &H4D8
    Public Pid As UInt32 = &HF6DD

    ''' <summary>
    ''' The bootloader IDs are kept as lowercase four-digit hex text, unlike the numeric Vid and Pid
    ''' above.
    ''' </summary>
    Public Bootloader_VID As String = "04d8"
    Public Bootloader_PID As String = "fd9e"
    Public Connected As Boolean

    Public IntfRec As IntPtr = 0
    Public IntfTrans As IntPtr = 0
    Public BufferIn(36) As Byte
    Public BufferOut(36) As Byte
    Public EEBuffer(65540) As Byte
    Public buffercheck As Integer
    Public order(52) As Byte

    Public tab_lock As Integer
    Public update_timeout As Integer
    Public update_ready As Boolean
    Public working_timeout As Integer
    Public grains_total As Byte
    Public grains_max As Byte
    Public language As Byte
    Public exteedata_received As Boolean
    Public grain_ctr As Integer
    Public completed As Boolean

    Public char_set As Byte

    Public current_software_model As String
    Public current_software_version As String
    Public current_grain_model As String
    Public current_grain_version As String
    Public grain_update_filename As String
    Public software_update_filename As String

    Public ftp_local_file As String
    Public ftp_remote_file As String
    Public ftp_host As String = "updates.vendor.example"
    Public ftp_port As Integer = 21
    Public ftp_username As String = "<FTP_USERNAME>"
    Public ftp_password As String = "<FTP_PASSWORD>"
    Public ftp_timeout As Integer

    ''' <summary>
    ''' When either flag is True, the matching check function replaces the server's version with
    ''' "99", so the update is downloaded whenever the installed version is below 99.
    ''' </summary>
    Public software_service As Boolean = False
    Public grain_service As Boolean = False
    Public service_host As String = "service.vendor.example"


    Public month As Byte
    Public day As Byte
    Public year As Byte
    Public serialnumber As Integer

End Module
