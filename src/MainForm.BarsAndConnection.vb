' Main-form code that draws ratio bars on two panels, loads the saved connection list, drives
' connecting and disconnecting through the client s, and runs the receive loop. Each BAR in
' All_Bars draws itself on its own panel, and each panel's Paint handler redraws the bars whose
' panel carries its name. TCPListener's DoWork takes a socket, reads it until the stream ends and
' reports each chunk as text, and ProgressChanged passes that text on to s_DataArrival. The
' connect buttons read s.Connected so that only one of Connect and Disconnect is enabled. The
' structures at the end hold variable, flag, trigger, hash and display-attribute data.
Imports System.Text
Imports System.Net.Sockets

Partial Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Operations on bars"

    ''' <summary>
    ''' A bar whose fill width and colour come from the ratio INF_1(i1) / INF_0(i1), with INF_2(i1)
    ''' written centred as its label.
    ''' </summary>
    Private Class BAR
        Private F_Rect As RectangleF
        Private A_Rect As Rectangle
        Private I_Rect As Rectangle
        ''' <summary>
        ''' 1 and 3 select a colour by percentage, with 3 using 1's palette in reverse; 2 and 4
        ''' select a fixed colour; any other value keeps the Fuchsia default.
        ''' </summary>
        Private ColorType As Long
        Private i1 As Long
        Private value As Integer
        Private BarPanel As Control
        Private INF_0() As String
        Private INF_1() As String
        Private INF_2() As String

        ''' <summary>
        ''' The three arrays are kept by reference, so what Review writes shows at the next DrawMe.
        ''' </summary>
        Public Sub New(ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, ByVal aColorType As Long, ByVal index As Long, ByVal panel As Control, ByVal inf0() As String, ByVal inf1() As String, ByVal inf2() As String)
            A_Rect = New Rectangle(x, y, width, height)
            ' DrawMe sets the fill's width.
            I_Rect = New Rectangle(x, y, 0, height)
            F_Rect = New RectangleF(x, y, width, height)
            ColorType = aColorType
            i1 = index
            BarPanel = panel
            INF_0 = inf0
            INF_1 = inf1
            INF_2 = inf2
        End Sub

        Public Function GetPanel() As Control
            Return BarPanel
        End Function

        Public Sub DrawMe()
            ' Draws straight onto the panel through CreateGraphics rather than a paint event's
            ' Graphics, so it can be called from any Paint handler.
            Dim MyGraphics As Graphics = BarPanel.CreateGraphics
            Dim backgroundBrush As New SolidBrush(Color.DimGray)
            Dim fillBrush As New SolidBrush(Color.Fuchsia)
            Dim textBrush As New SolidBrush(Color.Yellow)
            Dim framePen As New Pen(Color.White)
            Dim MyFont As New Font("Arial", 8)
            Dim sf As New StringFormat
            Dim Percent As Double
            Dim NewValue As Double

            ' Both entries must parse as integers. Example: INF_0="200", INF_1="50" and width 100
            ' give Percent 25 and NewValue 25, so the fill is 25 pixels; ColorType 1 gives
            ' DarkKhaki and ColorType 3 gives SkyBlue.
            Percent = Integer.Parse(INF_1.GetValue(i1)) * 100.0 / Integer.Parse(INF_0.GetValue(i1))
            NewValue = CDbl(A_Rect.Width) * Integer.Parse(INF_1.GetValue(i1)) / Integer.Parse(INF_0.GetValue(i1))

            Select Case ColorType
                Case 1
                    Select Case Percent
                        Case Is < 25
                            fillBrush.Color = Color.LightCoral
                        Case Is < 50
                            fillBrush.Color = Color.DarkKhaki
                        Case Is < 75
                            fillBrush.Color = Color.SeaGreen
                        Case Is < 100
                            fillBrush.Color = Color.SkyBlue
                        Case Else
                            fillBrush.Color = Color.MediumSlateBlue
                    End Select
                Case 2
                    fillBrush.Color = Color.SeaGreen
                Case 3
                    Select Case Percent
                        Case Is < 25
                            fillBrush.Color = Color.MediumSlateBlue
                        Case Is < 50
                            fillBrush.Color = Color.SkyBlue
                        Case Is < 75
                            fillBrush.Color = Color.SeaGreen
                        Case Is < 100
                            fillBrush.Color = Color.DarkKhaki
                        Case Else
                            fillBrush.Color = Color.LightCoral
                    End Select
                Case 4
                    fillBrush.Color = Color.Orchid
            End Select

            I_Rect.Width = CInt(NewValue)


            ' Order matters: the background first, then the fill over it, then the frame on top so
            ' the border stays visible.
            MyGraphics.FillRectangle(backgroundBrush, A_Rect)
            MyGraphics.FillRectangle(fillBrush, I_Rect)
            MyGraphics.DrawRectangle(framePen, A_Rect)

            sf.Alignment = StringAlignment.Center
            sf.LineAlignment = StringAlignment.Center

            MyGraphics.DrawString(INF_2.GetValue(i1), MyFont, textBrush, F_Rect, sf)

            ' Every draw makes its own drawing objects, so each one is released here.
            sf.Dispose()
            MyFont.Dispose()
            framePen.Dispose()
            textBrush.Dispose()
            fillBrush.Dispose()
            backgroundBrush.Dispose()
            MyGraphics.Dispose()

        End Sub
    End Class
#End Region

#Region "ListServers"

    Private Sub FillSites()
        Dim F As Integer
        Dim SiteTmp As String

        ' An empty CONN.ZIG is created when it is missing, so the read below always has a file to
        ' open.
        If Dir(Application.StartupPath & "\CONN.ZIG") = "" Then
            F = FreeFile
            FileOpen(F, Application.StartupPath & "\CONN.ZIG", OpenMode.Output)
            FileClose(F)
        End If

        F = FreeFile
        FileOpen(F, Application.StartupPath & "\CONN.ZIG", OpenMode.Input)

        While Not EOF(F)
            SiteTmp = LineInput(F)
            ' Only lines beginning "SITE=" count; Mid from position 6 keeps the text after that
            ' prefix.
            If Microsoft.VisualBasic.Left(SiteTmp, 5) = "SITE=" Then
                CB_Connections.Items.Add(Mid(SiteTmp, 6))
            End If
        End While

        FileClose(F)

        ' Setting index 0 on an empty list throws, so the error is ignored when the file held no
        ' sites.
        On Error Resume Next
        CB_Connections.SelectedIndex = 0
        On Error GoTo 0
    End Sub

#End Region

#Region "Paint Bars"
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Dim i As Integer
        ' Looks at slots 0 to 255 of All_Bars and skips empty ones; a bar is matched to its panel
        ' by the panel's Name.
        For i = 0 To 255
            If All_Bars(i) IsNot Nothing AndAlso All_Bars(i).GetPanel.Name = "Panel1" Then
                All_Bars(i).DrawMe()
            End If
        Next
    End Sub

    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint
        Dim i As Integer
        For i = 0 To 255
            If All_Bars(i) IsNot Nothing AndAlso All_Bars(i).GetPanel.Name = "Panel2" Then
                All_Bars(i).DrawMe()
            End If
        Next
    End Sub
#End Region

#Region "Connect & Disconnect"
    Private Sub CMD_CONNECT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_CONNECT.Click
        ' Clicks while connected are refused, so the client never opens a second socket over the
        ' first.
        If s.Connected Then
            MsgBox("Please disconnect first")
        Else
            CMD_CONNECT.Enabled = False
            Try
                s.Connect(SiteHost.Text, Integer.Parse(PPort.Text))
                CMD_DISCONNECT.Enabled = True
            Catch ex As Exception
                MsgBox(("Error while trying to connect " + ex.Message))
            Finally
                ' Runs on success and failure alike: the button stays disabled only if the
                ' connection actually came up.
                CMD_CONNECT.Enabled = Not (s.Connected)
            End Try
        End If
    End Sub

    Private Sub CMD_DISCONNECT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DISCONNECT.Click
        If s.Connected Then
            ' Disconnect shuts down the socket, which ends the worker's receive loop.
            s.Disconnect()
            CMD_CONNECT.Enabled = True
            CMD_DISCONNECT.Enabled = False
        End If
    End Sub
#End Region

    Private Sub BTN_Flags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_Flags.Click
        FlagsForm.Show()
    End Sub

#Region "Background Worker"
    ''' <summary>
    ''' Runs on the worker thread and receives the socket through e.Argument.
    ''' </summary>
    Private Sub TCPListener_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles TCPListener.DoWork
        Dim dataToProcess As String = ""
        Dim buffer(4095) As Byte
        Dim byteCount As Integer = 0
        Dim workSocket As Socket

        workSocket = e.Argument

        ' The loop ends when the server closes the stream (Receive returns 0) or when Receive
        ' throws after the socket is disconnected. The exception is swallowed so the worker ends
        ' quietly. Each arrival is handed to the UI thread through ProgressChanged.
        Try
            Do While True
                Array.Clear(buffer, 0, 4095)
                ' Receive blocks until data arrives and returns at most 4096 bytes, so one server
                ' message can span several reports and several messages can share one.
                byteCount = workSocket.Receive(buffer, buffer.Length, SocketFlags.None)
                If byteCount = 0 Then Exit Do
                dataToProcess = Encoding.Default.GetString(buffer, 0, byteCount)
                ' ReportProgress requires the worker's WorkerReportsProgress to be True; the text
                ' is carried in UserState and the percentage is unused.
                TCPListener.ReportProgress(0, dataToProcess)
            Loop

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' BackgroundWorker raises this on the thread that started it, so s_DataArrival can update
    ''' controls directly.
    ''' </summary>
    Private Sub TCPListener_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles TCPListener.ProgressChanged
        s_DataArrival(e.UserState)
    End Sub
#End Region

#Region "Gestion des connexions"
    Private Sub CMD_SaveConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_SaveConnection.Click
        Dim value As Integer

        DLG_SiteMan.ShowDialog()
        DLG_SiteMan = Nothing

        FillTSite(ListServers)
        ' UBound throws on an array that was never allocated; the handler then sets value to -1,
        ' and Resume Next continues at GoTo L1, so -1 means no servers.
        On Error GoTo L0
        value = UBound(ListServers)
        GoTo L1
L0:
        value = -1
        Resume Next
L1:
        On Error GoTo 0

        ' The combo box is rebuilt from the SName of each ListServers entry, with the first one
        ' selected.
        CB_Connections.Items.Clear()

        If value <> -1 Then
            Dim i As Integer

            For i = LBound(ListServers) To UBound(ListServers)
                CB_Connections.Items.Add(ListServers(i).SName)
            Next
            CB_Connections.SelectedIndex = 0
        End If
    End Sub

#End Region

    Private Sub BTN_BULK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_BULK.Click
        Bulk.ShowDialog()
        If Bulk.BulkResult Then
            ' Empty text is replaced with "\." so Execute always receives a non-empty string; the
            ' box is cleared afterwards so the next dialog starts blank.
            If Bulk.TXT_Bulk.Text = "" Then
                Bulk.TXT_Bulk.Text = "\."
            End If
            Execute(Bulk.TXT_Bulk.Text)
            Bulk.TXT_Bulk.Text = ""
        End If
    End Sub

#Region "Variables Trigger Alias"

    Private Structure Variable
        Dim VarName As String
        Dim VarValue As String
    End Structure

    ''' <summary>
    ''' Structures cannot allocate their arrays when declared, so Initialize must run before
    ''' FlagIndex is used; ReDim to 50 gives indices 0 to 50.
    ''' </summary>
    Private Structure ListFlag
        Dim nbFlags As Integer
        <VBFixedArray(50)> Dim FlagIndex() As Integer
        Sub Initialize()
            ReDim FlagIndex(50)
        End Sub
    End Structure

    ''' <summary>
    ''' As with ListFlag, Initialize allocates Predicates with indices 0 to 50 and must run before
    ''' use.
    ''' </summary>
    Private Structure Predicate
        Dim nbPredicates As Integer
        <VBFixedArray(50)> Dim Predicates() As String
        Sub Initialize()
            ReDim Predicates(50)
        End Sub
    End Structure

    Private Structure Trigger
        Dim Name As String
        Dim PartNumber As Integer
        Dim nbFlags As Integer
        <VBFixedArray(100)> Dim Flags() As ListFlag
        Dim nbPatterns As Integer
        <VBFixedArray(100)> Dim Patterns() As Predicate
        Dim Action As String
        ''' <summary>
        ''' Allocates both arrays and then initialises the nested ListFlag and Predicate entries for
        ''' indices 0 to 99.
        ''' </summary>
        Sub Initialize()
            Dim i As Integer
            ReDim Flags(100)
            ReDim Patterns(100)
            For i = 0 To 99
                Flags(i).Initialize()
                Patterns(i).Initialize()
            Next
        End Sub
    End Structure
#End Region

#Region "TriggerList"

    ''' <summary>
    ''' Pairs a hash value with an index, so an entry found by its hash can be located by position.
    ''' </summary>
    Private Structure HashStruct
        Dim HashValue As Integer
        Dim Index As Integer
    End Structure

    Private Structure WindowAttribute
        Dim LastColor As Integer
        Dim LastBold As Boolean
        Dim LastBackground As Integer
        Dim LastUnderline As Boolean
        Dim LastBlink As Boolean
        Dim LastReverse As Boolean
        Dim Ink As Boolean
        Dim Chunk As String
        Dim AddingPosition As Integer
    End Structure

#End Region

End Class
