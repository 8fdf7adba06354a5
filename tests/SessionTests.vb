Imports System.Drawing

Public Class SessionTests
    Private Const IAC As String = ChrW(255)

    <Fact>
    Public Sub ConnectSendsTheMsmpRequestOnlyForAnMsmpSite()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server, True)
            ' The reader thread collects bytes asynchronously, so the test waits for the closing
            ' ChrW(26) and line feed before comparing the whole request.
            Assert.True(Pump(Function() server.Received().EndsWith(ChrW(26) & vbLf)))
            ' The request is ChrW(24), then four comma-separated entries each followed by
            ' ChrW(25), then ChrW(26) and a line feed. Only the third entry ends in 0.
            Assert.Equal(ChrW(24) & "128,0,1" & ChrW(25) & "128,1,1" & ChrW(25) & "128,2,0" & ChrW(25) & "128,3,1" & ChrW(25) & ChrW(26) & vbLf, server.Received())
            CloseMain(f)
        End Using
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server, False)
            Assert.Equal("127.0.0.1", f.SiteHost.Text)
            Assert.False(f.CMD_CONNECT.Enabled)
            ' For a site without the flag, Connect still fills the host and disables itself. 300
            ' ms of pumping gives any request time to arrive, and none does.
            Pump(Function() False, 300)
            Assert.Equal("", server.Received())
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub ReceivedTextShowsWithItsColoursAndBoxCharacters()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server)
            server.Send(ChrW(27) & "[1;31mred" & ChrW(27) & "[0;32mgreen" & ChrW(27) & "[0m" & vbCrLf & ChrW(&HDA) & ChrW(&HC4) & ChrW(&HBF) & vbCrLf)
            ' Received text is handled on the UI thread, so it shows only once messages are pumped.
            Threading.Thread.Sleep(300)
            Assert.Equal("", f.t.Text)
            Assert.True(Pump(Function() f.t.Text.Contains("green")))
            ' The three high bytes arrive as Latin-1 but are shown as box-drawing characters, so
            ' the view maps them through another code page.
            Assert.Contains("┌─┐", f.t.Text)
            f.t.Select(f.t.Text.IndexOf("red"), 3)
            ' The SGR codes 1;31 and 0;32 must show as exactly Red and ForestGreen, which pins the
            ' palette entries the view uses.
            Assert.Equal(Color.Red.ToArgb, f.t.SelectionColor.ToArgb)
            f.t.Select(f.t.Text.IndexOf("green"), 5)
            Assert.Equal(Color.ForestGreen.ToArgb, f.t.SelectionColor.ToArgb)
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub TelnetEchoHidesAndShowsAndEachOptionIsAnswered()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server)
            ' A telnet IAC WILL ECHO from the server hides the text that follows it. The prompt
            ' before it is shown, but "secret" never is.
            server.Send("Password: " & IAC & ChrW(251) & ChrW(1) & "secret")
            Assert.True(Pump(Function() f.t.Text.Contains("Password: ")))
            ' IAC WONT ECHO makes text visible again, and IAC DO 3 asks the client about option 3.
            server.Send(IAC & ChrW(252) & ChrW(1) & "shown" & IAC & ChrW(253) & ChrW(3))
            Assert.True(Pump(Function() f.t.Text.Contains("shown")))
            Assert.DoesNotContain("secret", f.t.Text)
            Assert.True(Pump(Function() server.Received().Length >= 6))
            ' The client answers with exactly six bytes, in arrival order: DONT for the echo
            ' option, then WILL for option 3.
            Assert.Equal(IAC & ChrW(254) & ChrW(1) & IAC & ChrW(251) & ChrW(3), server.Received())
            ' A subnegotiation whose end comes in the next arrival.
            server.Send("one" & IAC & ChrW(250) & ChrW(31) & ChrW(0) & ChrW(80))
            ' Waiting until "one" reaches the session log shows the first arrival was handled
            ' before the rest of the subnegotiation is sent.
            Assert.True(Pump(Function() File.ReadAllText(f.CurrentFileName).Contains("one")))
            ' IAC SE closes the subnegotiation. None of its payload bytes reach the view, which
            ' ends in "shownonetwo".
            server.Send(IAC & ChrW(240) & "two")
            Assert.True(Pump(Function() f.t.Text.Contains("two")))
            Assert.EndsWith("shownonetwo", f.t.Text)
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub SessionIsLoggedInTheFolderOfTheConnectedSite()
        Using server As New LoopbackServer
            ResetData()
            ' The first site points at port 1, where this test listens for nothing. Selecting
            ' index 1 connects to the second site, so its short name chooses the log folder.
            WriteSites({"First", "first", "127.0.0.1", "1", "0", "False"},
                       {"Second", "second", "127.0.0.1", server.Port.ToString, "0", "False"})
            Dim f = OpenMain()
            f.CB_Connections.SelectedIndex = 1
            f.CMD_CONNECT.PerformClick()
            server.Accept()
            server.Send("hello log" & vbCrLf)
            ' The log is named H.<today as yyyyMMdd>.txt inside logs/<short site name>.
            Dim log = DataPath(Path.Combine("logs", "second", "H." & Today.ToString("yyyyMMdd") & ".txt"))
            Assert.True(Pump(Function() File.Exists(log) AndAlso File.ReadAllText(log).Contains("hello log")))
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub MsmpBlockAcrossTwoArrivalsUpdatesLabelsAndBars()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server, True)
            ' The block is split mid-field, "1,8," here and "30" next. The text around it still
            ' shows as "beforeafter", with nothing of the block.
            server.Send("before" & ChrW(24) & "1,7,120" & ChrW(25) & "1,8,")
            Assert.True(Pump(Function() f.t.Text.Contains("before")))
            server.Send("30" & ChrW(25) & "2,2,Conan" & ChrW(25) & ChrW(26) & "after")
            Assert.True(Pump(Function() f.t.Text.Contains("after")))
            Assert.Equal("beforeafter", f.t.Text)
            Assert.Equal("120", f._Info1_7.Text)
            Assert.Equal("Conan", f.MSMP_Name.Text)
            ' After the block, the private arrays info1_0 and info1_1 hold, at index 8, the values
            ' sent for fields 7 and 8 respectively.
            Assert.Equal("120", GetPrivate(f, "info1_0")(8))
            Assert.Equal("30", GetPrivate(f, "info1_1")(8))
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub TypedCommandGoesOutWithItsVariableAndCrLf()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server)
            ' #SV stores a variable and sends nothing. %TARGET then expands to its value in upper
            ' case, so the server receives only one line.
            Type(f, "#SV target orc")
            Type(f, "kill %TARGET")
            Assert.True(Pump(Function() server.Received().Contains(vbLf)))
            Assert.Equal("kill ORC" & vbCrLf, server.Received())
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub DisconnectEndsTheSessionAndConnectWorksAgain()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server)
            f.CMD_DISCONNECT.PerformClick()
            ' Closed is set by the reader thread once Read returns 0 or throws, which confirms the
            ' client dropped the socket.
            Assert.True(Pump(Function() server.Closed))
            ' Connect is clicked again only after TCPListener reports it is no longer busy.
            Assert.True(Pump(Function() Not f.TCPListener.IsBusy))
            f.CMD_CONNECT.PerformClick()
            server.Accept()
            Type(f, "look")
            ' Accept cleared the received buffer, so the equality sees only bytes from the new
            ' session.
            Assert.True(Pump(Function() server.Received() = "look" & vbCrLf))
            CloseMain(f)
        End Using
    End Sub
End Class
