' Stand-in for the SocketTools SocketWrench class, which can't be had here: it has just the members
' that the program calls and keeps a real TCP connection with the framework's TcpClient. In
' non-blocking mode OnConnect, OnRead and OnDisconnect are raised on the thread that connected
' (the UI thread).
Imports System.Net.Sockets
Imports System.Threading

Public Class SocketWrench

    Public Event OnConnect As EventHandler
    Public Event OnDisconnect As EventHandler
    Public Event OnRead As EventHandler

    Public Property Blocking As Boolean = True
    Public Property Secure As Boolean
    Public Property LastErrorString As String = ""

    Private client As TcpClient

    Public Sub Reset()
        Dim closing = client
        client = Nothing
        If closing IsNot Nothing Then
            closing.Close()
        End If
        Blocking = True
        Secure = False
        LastErrorString = ""
    End Sub

    ''' <summary>
    ''' Connects within timeout seconds; False with LastErrorString set when that fails.
    ''' </summary>
    Public Function Connect(ByVal host As String, ByVal port As Integer, ByVal timeout As Integer) As Boolean
        Dim tcp As New TcpClient
        Try
            If Not tcp.ConnectAsync(host, port).Wait(timeout * 1000) Then
                Throw New TimeoutException("Connection to " & host & " timed out")
            End If
        Catch ex As Exception
            LastErrorString = ex.GetBaseException().Message
            tcp.Close()
            Return False
        End Try
        client = tcp
        If Not Blocking Then
            Dim context = If(SynchronizationContext.Current, New SynchronizationContext)
            context.Post(Sub(state) RaiseEvent OnConnect(Me, EventArgs.Empty), Nothing)
            Dim watcher As New Thread(Sub() Watch(tcp, context))
            watcher.IsBackground = True
            watcher.Start()
        End If
        Return True
    End Function

    ' Raises OnRead while data waits and OnDisconnect once the peer has closed the connection.
    Private Sub Watch(ByVal tcp As TcpClient, ByVal context As SynchronizationContext)
        Try
            While tcp Is client
                If tcp.Client.Poll(200000, SelectMode.SelectRead) And tcp Is client Then
                    If tcp.Client.Available = 0 Then
                        context.Post(Sub(state) RaiseEvent OnDisconnect(Me, EventArgs.Empty), Nothing)
                        Exit While
                    End If
                    context.Send(Sub(state) RaiseEvent OnRead(Me, EventArgs.Empty), Nothing)
                End If
            End While
        Catch ex As Exception
            ' The socket was closed by Reset.
        End Try
    End Sub

    Public ReadOnly Property IsConnected As Boolean
        Get
            Return client IsNot Nothing AndAlso client.Connected
        End Get
    End Property

    ''' <summary>
    ''' Sends length bytes of buffer; the count sent, or -1.
    ''' </summary>
    Public Function Write(ByVal buffer As Byte(), ByVal length As Integer) As Integer
        Try
            client.GetStream().Write(buffer, 0, length)
            Return length
        Catch ex As Exception
            LastErrorString = ex.Message
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Reads up to length bytes into buffer; the count read, 0 when nothing waits in non-blocking
    ''' mode, or -1.
    ''' </summary>
    Public Function Read(ByVal buffer As Byte(), ByVal length As Integer) As Integer
        Try
            If Not Blocking AndAlso client.Available = 0 Then
                Return 0
            End If
            Return client.GetStream().Read(buffer, 0, Math.Min(length, buffer.Length))
        Catch ex As Exception
            LastErrorString = ex.Message
            Return -1
        End Try
    End Function

End Class
