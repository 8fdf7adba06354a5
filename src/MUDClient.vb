' Wraps a TCP connection to a text server and hands receiving to a BackgroundWorker supplied by
' the caller. Connect resolves the host, opens an IPv4 stream socket, raises OnConnectionEvent and
' then starts the worker with the socket as its argument. Send writes strings from the calling
' thread. Disconnect shuts the socket down so the worker's blocking receive ends, then raises
' OnDisConnectionEvent. Callers read the public Connected flag to choose between connecting and
' disconnecting; the three EventArgs classes carry a code and data string, plus either a
' connection flag or raw text.
Imports System.IO
Imports System.Text
Imports System.ComponentModel
Imports System.Net
Imports System.Net.Sockets

Public Class mudClient

#Region "Variables"
    ''' <summary>
    ''' Defaults used by the parameterless Connect until the two-argument overload overwrites them;
    ''' 23 is the standard telnet port.
    ''' </summary>
    Private FRemoteHost As String = "127.0.0.1"
    Private FRemotePort As Integer = 23
    Private clientSocket As System.Net.Sockets.Socket = Nothing
    Private response As String
    ''' <summary>
    ''' Set True only after the socket connects, and back to False by xNew and Disconnect.
    ''' </summary>
    Public Connected As Boolean
    ''' <summary>
    ''' Receives the connected socket through RunWorkerAsync, so its DoWork handler must take a
    ''' Socket from e.Argument.
    ''' </summary>
    Public worker As BackgroundWorker
#End Region

#Region "Methods"
    ''' <summary>
    ''' Resets per-connection state; the constructor calls it after storing the worker.
    ''' </summary>
    Public Sub xNew()
        Connected = False
        response = String.Empty
    End Sub
#End Region

    Public Sub New(ByVal aWorker As BackgroundWorker)
        Me.worker = aWorker
        Me.xNew()
    End Sub

#Region "Connection Management"
    Public Sub Connect()
        clientSocket = New Socket(AddressFamily.InterNetwork, SocketType.Stream, ProtocolType.Tcp)
        ' Resolution runs outside the Try, so its errors reach the caller unwrapped rather than as
        ' IOException. The socket is IPv4, so the first resolved address must be IPv4 for Connect
        ' to succeed.
        Dim hostEntry As IPHostEntry = Dns.GetHostEntry(FRemoteHost)
        Dim remoteEndPoint As New IPEndPoint(hostEntry.AddressList(0), FRemotePort)
        Try
            clientSocket.Connect(remoteEndPoint)
            Connected = True
            RaiseEvent OnConnectionEvent(Me, Nothing)
        Catch ex As Exception
            ' A socket that never connected is released before the error goes up.
            If Not Connected Then clientSocket.Close()
            Throw New IOException("Connect failed", ex)
        End Try
        ' RunWorkerAsync throws if the worker is still busy, so the previous receive loop must
        ' have ended before a reconnect.
        worker.RunWorkerAsync(clientSocket)
    End Sub

    ''' <summary>
    ''' The stored host and port stay in place, so a later parameterless Connect reuses them.
    ''' </summary>
    Public Sub Connect(ByVal remoteHost As String, ByVal remotePort As Integer)
        FRemoteHost = remoteHost
        FRemotePort = remotePort
        Connect()
    End Sub

    Public Sub Disconnect()
        If Connected Then
            ' The receive loop never checks CancellationPending; it ends when the shutdown makes
            ' Receive return 0 or throw. Shutdown also lets the server see the end.
            worker.CancelAsync()
            If Not clientSocket Is Nothing Then
                clientSocket.Shutdown(SocketShutdown.Both)
                clientSocket.Disconnect(True)
                ' Connect makes a new socket, so this one is released here.
                clientSocket.Close()
                Connected = False
                RaiseEvent OnDisConnectionEvent(Me, Nothing)
            End If
        End If
    End Sub

#End Region

#Region "Send Methods"
    Public Sub Send(ByVal command As String)
        ' Sent in Encoding.Default, as the receive side decodes, so telnet answers keep their bytes.
        ' No line ending is added, so callers supply it. Before the first Connect, clientSocket is
        ' Nothing.
        Dim byteToS() As Byte = Encoding.Default.GetBytes(command)
        clientSocket.Send(byteToS, byteToS.Length, SocketFlags.None)
    End Sub

#End Region

#Region "Events"

    Public Event OnDisConnectionEvent As disConnectionEvent
    Public Event OnConnectionEvent As ConnectionEvent
    Public Event OnRawDataReceivedEvent As RawDataReceivedEvent
    Public Event OnTcpEvent As TcpEvent

#End Region

End Class

''' <summary>
''' Immutable pair of a numeric code and a data string, fixed at construction.
''' </summary>
Public Class TcpEventArgs

    Private FCode As Integer
    Private FData As String

    Public Sub New(ByVal code As Integer, ByVal data As String)
        FCode = code
        FData = data
    End Sub

    Public ReadOnly Property Code() As Integer
        Get
            Return FCode
        End Get
    End Property

    Public ReadOnly Property Data() As String
        Get
            Return FData
        End Get
    End Property
End Class

Public Class ConnectionEventArgs
    Inherits TcpEventArgs

    Private FConnected As Boolean = False

    ''' <summary>
    ''' Code -1 and empty data are the values used when no code applies.
    ''' </summary>
    Public Sub New(ByVal connected As Boolean)
        MyBase.New(-1, "")
        FConnected = connected
    End Sub

    Public Sub New(ByVal connected As Boolean, ByVal code As Integer, ByVal data As String)
        MyBase.New(code, data)
        FConnected = connected
    End Sub

    Public ReadOnly Property Connected() As Boolean
        Get
            Return FConnected
        End Get
    End Property
End Class

Public Class RawDataReceivedEventArgs
    Inherits TcpEventArgs

    Private FRawData As String

    Public Sub New(ByVal rawData As String)
        MyBase.New(-1, "")
        FRawData = rawData
    End Sub
    Public Sub New(ByVal rawData As String, ByVal code As Integer, ByVal data As String)
        MyBase.New(code, data)
        FRawData = rawData
    End Sub

    Public ReadOnly Property RawData() As String
        Get
            Return FRawData
        End Get
    End Property
End Class
