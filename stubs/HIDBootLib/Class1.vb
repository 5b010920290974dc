' Stand-in for the tester's bootloader library HIDBootLib.dll (class Class1), which can't be had
' here. The tester is in its bootloader while ENTER (byte 15 of the sensor file AHID_DIAG, default
' tester.diag) is 1; its flash is the image file HIDBOOT_FLASH (default tester.flash).
Imports System.IO

Public Class Class1

    Private Shared Function Setting(ByVal name As String, ByVal fallback As String) As String
        Return If(Environment.GetEnvironmentVariable(name), fallback)
    End Function

    Private ReadOnly flashFile As String = Setting("HIDBOOT_FLASH", "tester.flash")

    ''' <summary>
    ''' True while the tester is in its bootloader: ENTER is held in the sensor file.
    ''' </summary>
    Public Function Open(ByVal vid As String, ByVal pid As String) As Boolean
        Try
            Dim values = File.ReadAllText(Setting("AHID_DIAG", "tester.diag")).Split(New Char() {" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Return values.Length > 15 AndAlso values(15) = "1"
        Catch ex As IOException
            Return False
        End Try
    End Function

    Public Function EraseFlash() As Boolean
        Try
            File.WriteAllBytes(flashFile, New Byte() {})
            Return True
        Catch ex As IOException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Writes the data records of an Intel HEX file into the flash image (gaps read &HFF).
    ''' </summary>
    Public Function WriteHex(ByVal file As String) As Boolean
        Dim records = ReadHex(file)
        If records Is Nothing Then
            Return False
        End If
        Try
            Dim flash As New List(Of Byte)(IO.File.ReadAllBytes(flashFile))
            For Each record In records
                While flash.Count < record.Key + record.Value.Length
                    flash.Add(&HFF)
                End While
                For i = 0 To record.Value.Length - 1
                    flash(record.Key + i) = record.Value(i)
                Next
            Next
            IO.File.WriteAllBytes(flashFile, flash.ToArray())
            Return True
        Catch ex As IOException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' True when the flash image holds every data byte of the Intel HEX file.
    ''' </summary>
    Public Function VerifyHex(ByVal file As String) As Boolean
        Dim records = ReadHex(file)
        If records Is Nothing Then
            Return False
        End If
        Try
            Dim flash = IO.File.ReadAllBytes(flashFile)
            For Each record In records
                For i = 0 To record.Value.Length - 1
                    If record.Key + i >= flash.Length OrElse flash(record.Key + i) <> record.Value(i) Then
                        Return False
                    End If
                Next
            Next
            Return True
        Catch ex As IOException
            Return False
        End Try
    End Function

    ' Leaving the bootloader restarts the tester; the image file needs nothing.
    Public Sub Reset()
    End Sub

    ' The data records (address, bytes) of an Intel HEX file, or Nothing when the file can't be
    ' read, a record or its checksum is bad, or the end-of-file record is missing.
    Private Shared Function ReadHex(ByVal file As String) As List(Of KeyValuePair(Of Integer, Byte()))
        Dim records As New List(Of KeyValuePair(Of Integer, Byte()))
        Dim base As Integer = 0
        Try
            For Each line In IO.File.ReadAllLines(file)
                line = line.Trim()
                If line = "" Then
                    Continue For
                End If
                If Not line.StartsWith(":") OrElse line.Length < 11 OrElse line.Length Mod 2 = 0 Then
                    Return Nothing
                End If
                Dim bytes(line.Length \ 2 - 1) As Byte
                Dim sum As Integer = 0
                For i = 0 To bytes.Length - 1
                    bytes(i) = Convert.ToByte(line.Substring(1 + 2 * i, 2), 16)
                    sum += bytes(i)
                Next
                If sum Mod 256 <> 0 OrElse bytes.Length <> bytes(0) + 5 Then
                    Return Nothing
                End If
                Dim data(bytes(0) - 1) As Byte
                Array.Copy(bytes, 4, data, 0, data.Length)
                Select Case bytes(3)
                    Case 0
                        records.Add(New KeyValuePair(Of Integer, Byte())(base + bytes(1) * 256 + bytes(2), data))
                    Case 1
                        Return records
                    Case 2
                        base = (data(0) * 256 + data(1)) * 16
                    Case 4
                        base = (data(0) * 256 + data(1)) * 65536
                End Select
            Next
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is FormatException
            Return Nothing
        End Try
        Return Nothing
    End Function

End Class
