Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Text
Imports System.Threading

''' <summary>
''' Drives MainForm as the program joins it: data files next to the exe, a message pump, and the
''' form's private members by reflection.
''' </summary>
Friend Module Helpers
    Public ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

    Public Function DataPath(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    ''' <summary>Empties CONN.ZIG, logs and the trigger and macro folders.</summary>
    Public Sub ResetData()
        File.Delete(DataPath("CONN.ZIG"))
        For Each d In {"triggers", "Gtriggers", "macros", "logs"}
            If Directory.Exists(DataPath(d)) Then Directory.Delete(DataPath(d), True)
        Next
        For Each d In {"triggers", "Gtriggers", "macros"}
            Directory.CreateDirectory(DataPath(d))
        Next
    End Sub

    ''' <summary>Writes one CONN.ZIG entry per site, in DLG_SiteMan's layout.</summary>
    Public Sub WriteSites(ParamArray sites()() As String)
        Dim b As New StringBuilder
        For Each s In sites
            b.Append("SITE=" & s(0) & vbCrLf & "SSNA=" & s(1) & vbCrLf & "SDNS=" & s(2) & vbCrLf & "SDNA=" & vbCrLf)
            b.Append("SDP_=" & s(3) & vbCrLf & "SAP_=" & s(4) & vbCrLf & "MSMP=" & s(5) & vbCrLf & "MPRO=False" & vbCrLf)
            b.Append("SDSC=" & vbCrLf & vbCrLf & "#" & vbCrLf)
        Next
        File.WriteAllText(DataPath("CONN.ZIG"), b.ToString)
    End Sub

    ''' <summary>Answers the next message box of that title with the button of that caption.</summary>
    Public Sub Answer(ByVal title As String, ByVal caption As String)
        WhenShown(Of Form)(Sub(box)
                               For Each b In box.Controls.OfType(Of Button)()
                                   If b.Text.Replace("&", "") = caption Then b.PerformClick()
                               Next
                           End Sub, title)
    End Sub

    Public Function OpenMain() As MainForm
        ' A test that failed left its form open: its timers would still run.
        For Each old In Application.OpenForms.OfType(Of MainForm)().ToList()
            CloseMain(old)
        Next
        Dim f As New MainForm()
        f.Show()
        Pump(Function() False, 100)
        Return f
    End Function

    ''' <summary>Opens the main form on a site of server's and connects to it.</summary>
    Public Function OpenConnected(ByVal server As LoopbackServer, Optional ByVal msmp As Boolean = False) As MainForm
        WriteSites({"Test", "test", "127.0.0.1", server.Port.ToString, "0", msmp.ToString})
        Dim f = OpenMain()
        f.CMD_CONNECT.PerformClick()
        server.Accept()
        Return f
    End Function

    Public Sub CloseMain(ByVal f As MainForm)
        f.Close()
        f.Dispose()
        Pump(Function() False, 50)
    End Sub

    ''' <summary>Handles messages until cond holds or ms have passed; returns cond.</summary>
    Public Function Pump(ByVal cond As Func(Of Boolean), Optional ByVal ms As Integer = 5000) As Boolean
        Dim sw = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If cond() Then Return True
            Thread.Sleep(5)
        Loop While sw.ElapsedMilliseconds < ms
        Return cond()
    End Function

    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Function

    Public Function GetPrivate(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(target)
    End Function

    ''' <summary>Types a line into the input box and presses Enter.</summary>
    Public Sub Type(ByVal f As MainForm, ByVal line As String)
        f.Text1.Text = line
        CallPrivate(f, "Text1_KeyPress", f.Text1, New KeyPressEventArgs(ChrW(13)))
    End Sub

    ''' <summary>Runs action on the first visible form of type T (and of that title, if given) once it
    ''' is up, from a timer that ticks inside ShowDialog's message loop.</summary>
    Public Sub WhenShown(Of T As Form)(ByVal action As Action(Of T), Optional ByVal title As String = Nothing)
        Dim tm As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler tm.Tick, Sub()
                                For Each f As Form In Application.OpenForms
                                    If TypeOf f Is T AndAlso f.Visible AndAlso (title Is Nothing OrElse f.Text = title) Then
                                        tm.Stop()
                                        action(CType(f, T))
                                        Exit For
                                    End If
                                Next
                            End Sub
        tm.Start()
    End Sub
End Module

''' <summary>
''' A MUD server on 127.0.0.1 for one test: it accepts one client and keeps every byte received.
''' </summary>
Friend Class LoopbackServer
    Implements IDisposable

    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)
    Private client As TcpClient
    Private ReadOnly got As New MemoryStream
    Public Closed As Boolean

    Public Sub New()
        listener.Start()
    End Sub

    Public ReadOnly Property Port As Integer
        Get
            Return CType(listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    ''' <summary>Takes the next client and reads from it on a thread of its own.</summary>
    Public Sub Accept()
        client = listener.AcceptTcpClient()
        Closed = False
        SyncLock got
            got.SetLength(0)
        End SyncLock
        Dim stream = client.GetStream()
        Dim reader As New Thread(Sub()
                                     Dim buffer(4095) As Byte
                                     Try
                                         Do
                                             Dim n = stream.Read(buffer, 0, buffer.Length)
                                             If n <= 0 Then Exit Do
                                             SyncLock got
                                                 got.Write(buffer, 0, n)
                                             End SyncLock
                                         Loop
                                     Catch
                                     End Try
                                     Closed = True
                                 End Sub)
        reader.IsBackground = True
        reader.Start()
    End Sub

    Public Function Received() As String
        SyncLock got
            Return Latin1.GetString(got.ToArray())
        End SyncLock
    End Function

    Public Sub Send(ByVal text As String)
        Dim b = Latin1.GetBytes(text)
        client.GetStream().Write(b, 0, b.Length)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If client IsNot Nothing Then client.Close()
        listener.Stop()
    End Sub
End Class
