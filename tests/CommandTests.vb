''' <summary>
''' Drives the main form with typed '#' commands and checks their effects on the custom windows, the
''' tab captions, the debug pane, a session file and what a LoopbackServer receives. Each test calls
''' ResetData first and ends by calling CloseMain. Each test opens the form either alone or
''' connected to a server. Where a result can arrive late, the test waits on it with Pump, given a
''' condition, before the exact assertions.
''' </summary>
Public Class CommandTests

    <Fact>
    Public Sub EchoWritesToTheCustomWindowsThatLabelWindowNames()
        ResetData()
        Dim f = OpenMain()
        Type(f, "#ECHO 2 first")
        Type(f, "#E 5 last")
        ' ECHO 2 lands in _MWindow_0 and E 5 lands in _MWindow_3, so the window number is offset
        ' by 2 (2-2=0, 5-2=3), and the text is upper-cased.
        Assert.Equal("FIRST" & vbCrLf, f._MWindow_0.Text)
        Assert.Equal("LAST" & vbCrLf, f._MWindow_3.Text)
        Type(f, "#LW 1 Chat")
        Type(f, "#LW 4 Tells")
        ' The first three tabs stay fixed, so custom window n is tab n+2: LW 1 renames tab 3 and
        ' LW 4 renames tab 6, both upper-cased.
        Assert.Equal({"Main", "System", "Tools", "CHAT", "Custom 2", "Custom 3", "TELLS"}, f.SStab1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        Type(f, "#ULW")
        ' ULW puts each custom tab back to its default caption.
        Assert.Equal({"Main", "System", "Tools", "Custom 1", "Custom 2", "Custom 3", "Custom 4"}, f.SStab1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        CloseMain(f)
    End Sub

    <Fact>
    Public Sub VariablesReachCommandsAndMacroLinesAndMathComputesThem()
        Using server As New LoopbackServer
            ResetData()
            File.WriteAllText(DataPath("macros/hit.macro"), "kick %TARGET" & vbCrLf)
            Dim f = OpenConnected(server)
            f.DebugInfo.Checked = True
            Type(f, "#SV TARGET orc guard")
            Type(f, "#ECHO 2 at %TARGET")
            Type(f, "kill %TARGET")
            Type(f, "@hit")
            Type(f, "#UV TARGET")
            Type(f, "look %TARGET")
            ' Waiting for the last line lets the exact comparison below see every earlier send.
            Assert.True(Pump(Function() server.Received().EndsWith("look " & vbCrLf)))
            ' The variable expands, upper-cased, both in typed text and in the macro line. After
            ' UV, %TARGET expands to nothing, which leaves "look " with its trailing space.
            Assert.Equal("kill ORC GUARD" & vbCrLf & "kick ORC GUARD" & vbCrLf & "look " & vbCrLf, server.Received())
            Assert.Equal("AT ORC GUARD" & vbCrLf, f._MWindow_0.Text)

            For Each sum In {"+ 2 3", "- 2 5", "* 3 4", "/ 7 2", "/ 7 0"}
                Type(f, "#MATH X " & sum)
                Type(f, "#ECHO 3 %X")
            Next
            ' ECHO 3 writes to _MWindow_1. 7/2 gives 3.5, while 7/0 gives 0 and logs "Division by
            ' 0" to the debug pane.
            Assert.Equal("5" & vbCrLf & "-3" & vbCrLf & "12" & vbCrLf & "3.5" & vbCrLf & "0" & vbCrLf, f._MWindow_1.Text)
            Assert.Contains("Division by 0", f.DBGWindow.Text)
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub EachIfRunsTheRestOnlyWhenItsConditionHolds()
        ResetData()
        Dim f = OpenMain()
        Type(f, "#SV V val")
        For Each test In {"IFEQ A A", "IFEQ A B", "IFDIF A B", "IFDIF A A", "IFGT 3 2", "IFGT 2 3",
                          "IFLT 2 3", "IFLT 3 2", "IFGTE 3 3", "IFGTE 2 3", "IFLTE 3 3", "IFLTE 4 3",
                          "IFNULL %NONE", "IFNULL %V", "IFNOTNULL %V", "IFNOTNULL %NONE",
                          "IFEQ A A #IFGT 3 2", "IFEQ A A #IFGT 2 3"}
            ' The label turns spaces into underscores and drops '#' and '%', so "IFNULL %NONE"
            ' echoes IFNULL_NONE.
            Type(f, "#" & test & " #ECHO 2 " & test.Replace(" ", "_").Replace("#", "").Replace("%", ""))
        Next
        ' Only the true conditions appear, in order. IFNULL holds for the unset NONE but not for
        ' V. In the chained cases, the second IF runs only after the first holds. The final empty
        ' item comes from the trailing CRLF.
        Assert.Equal({"IFEQ_A_A", "IFDIF_A_B", "IFGT_3_2", "IFLT_2_3", "IFGTE_3_3", "IFLTE_3_3",
                      "IFNULL_NONE", "IFNOTNULL_V", "IFEQ_A_A_IFGT_3_2", ""}, f._MWindow_0.Text.Split({vbCrLf}, StringSplitOptions.None))
        CloseMain(f)
    End Sub

    <Fact>
    Public Sub InkZeroStopsWritingToTheMainPaneAndInkOneResumes()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server)
            Type(f, "#INK 0")
            server.Send("hidden" & vbCrLf)
            ' With INK 0, received text still reaches the file named by CurrentFileName.
            Assert.True(Pump(Function() File.Exists(f.CurrentFileName) AndAlso File.ReadAllText(f.CurrentFileName).Contains("hidden")))
            Type(f, "#INK 1")
            server.Send("shown" & vbCrLf)
            Assert.True(Pump(Function() f.t.Text.Contains("shown")))
            ' Text that arrived under INK 0 does not reappear after INK 1.
            Assert.DoesNotContain("hidden", f.t.Text)
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub QueuedTextGoesOutWhenTheQueueTimerTicks()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server)
            Type(f, "#Q say hi;;")
            Pump(Function() False, 200)
            ' After a 200 wait nothing has gone out. Only once Interval is 100 is the queued line
            ' sent, upper-cased, with ";;" ending it.
            Assert.Equal("", server.Received())
            f.Queue.Interval = 100
            Assert.True(Pump(Function() server.Received() = "SAY HI" & vbCrLf))
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub BossAndEscHideTheWindowUntilShowTxtAppears()
        ResetData()
        Dim f = OpenMain()
        ' Under MONO_IOMAP, c:\show.txt is c:/show.txt below the working directory.
        Dim show = Path.Combine(Environment.CurrentDirectory, "c:", "show.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(show))
        Type(f, "#BOSS")
        Assert.False(f.Visible)
        File.WriteAllText(show, "")
        Assert.True(Pump(Function() f.Visible))
        ' The form deletes show.txt once it reappears, so writing it again can bring the form back
        ' a second time.
        Assert.False(File.Exists(show))
        ' Character 27 is Esc. It goes straight to the private key handler and hides the form as
        ' BOSS does.
        CallPrivate(f, "Text1_KeyPress", f.Text1, New KeyPressEventArgs(ChrW(27)))
        Assert.False(f.Visible)
        File.WriteAllText(show, "")
        Assert.True(Pump(Function() f.Visible))
        CloseMain(f)
    End Sub

    <Fact>
    Public Sub HelpUnknownKeywordsAndLogErrorsGoToTheDebugPane()
        ResetData()
        Dim f = OpenMain()
        Type(f, "#HELP")
        ' HELP writes nothing to the debug pane until DebugInfo is checked.
        Assert.Equal("", f.DBGWindow.Text)
        f.DebugInfo.Checked = True
        Type(f, "#HELP")
        Assert.Contains("MATH x y z t: calculates x=y(z,t)    y is one of + - * / ", f.DBGWindow.Text)
        Type(f, "#DANCE")
        Assert.Contains("Unknown key word DANCE", f.DBGWindow.Text)
        ' With no session there is no log to write: the injected text still shows.
        Type(f, "#INJECT a dragon")
        Assert.Contains("A DRAGON", f.t.Text)
        Assert.Contains("ERROR : ", f.DBGWindow.Text)
        CloseMain(f)
    End Sub

    <Fact>
    Public Sub EmptyEnterSendsABlankLineAndDoubleSemicolonSplitsLines()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server)
            Type(f, "")
            Type(f, "a;;b")
            Assert.True(Pump(Function() server.Received().EndsWith("b" & vbCrLf)))
            ' An empty Enter sends a bare CRLF, and ";;" splits "a;;b" into two lines, which are
            ' not upper-cased.
            Assert.Equal(vbCrLf & "a" & vbCrLf & "b" & vbCrLf, server.Received())
            CloseMain(f)
        End Using
    End Sub
End Class
