Public Class TriggerTests

    ''' <summary>
    ''' Returns only once the line is in the main view. The asserts after each call rely on triggers
    ''' having run on that line by then.
    ''' </summary>
    Private Shared Function Received(ByVal f As MainForm, ByVal server As LoopbackServer, ByVal line As String) As Boolean
        server.Send(line & vbCrLf)
        Return Pump(Function() f.t.Text.Contains(line))
    End Function

    <Fact>
    Public Sub TriggerFiresWhileItsFlagIsSetAndEveryPredicateOfAGroupMatches()
        Using server As New LoopbackServer
            ResetData()
            ' flag1=5 gates the whole file. Each run of pattern1 lines ends at its action line,
            ' and every pattern in that group must match. $* in the action stands for the received
            ' line.
            File.WriteAllText(DataPath("triggers/orc.trigger"), "flag1=5" & vbCrLf &
                              "pattern1=orc" & vbCrLf & "pattern1=ATTACKS" & vbCrLf & "action=#ECHO 2 alert$*" & vbCrLf &
                              "pattern1=dragon" & vbCrLf & "action=#ECHO 3 flee" & vbCrLf)
            Dim f = OpenConnected(server)
            ' Flag 5 is not set yet, so even a full match writes nothing to _MWindow_0.
            Assert.True(Received(f, server, "The orc attacks you"))
            Assert.Equal("", f._MWindow_0.Text)
            Type(f, "#SF 5 1")
            ' This line matches "orc" but not "ATTACKS", so the group stays silent. The next line
            ' matches both, ignoring case.
            Assert.True(Received(f, server, "An orc appears"))
            Assert.True(Received(f, server, "The Orc attacks again"))
            ' Worked example: "#ECHO 2 alert$*" on "The Orc attacks again" yields "ALERT THE ORC
            ' ATTACKS AGAIN" in window 2-2 = 0.
            Assert.Equal("ALERT THE ORC ATTACKS AGAIN" & vbCrLf, f._MWindow_0.Text)
            Assert.True(Received(f, server, "A dragon lands"))
            ' The dragon group fires on its own pattern, and #ECHO 3 lands in _MWindow_1.
            Assert.Equal("FLEE" & vbCrLf, f._MWindow_1.Text)
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub GlobalTriggerFiresOnReceivedText()
        Using server As New LoopbackServer
            ResetData()
            ' A global trigger has no flag line and fires with no flag set, and #ECHO 4 lands in
            ' _MWindow_2.
            File.WriteAllText(DataPath("Gtriggers/loot.trigger"), "pattern1=treasure" & vbCrLf & "action=#ECHO 4 loot" & vbCrLf)
            Dim f = OpenConnected(server)
            Assert.True(Received(f, server, "You see a treasure"))
            Assert.Equal("LOOT" & vbCrLf, f._MWindow_2.Text)
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub TriggerEditorSavesListsLoadsAndDeletes()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server)
            f.SStab1.SelectedIndex = 2
            f.ToolsTabs.SelectedIndex = 1
            f.btnTRGNew.PerformClick()
            ' New fills a placeholder label and a default flag line, which the test then replaces.
            Assert.Equal("?.trigger", f.txtTRGLabel.Text)
            Assert.Equal("flag1=1", f.TxtTrgFlags.Text)
            f.txtTRGLabel.Text = "goblin.trigger"
            f.TxtTrgFlags.Text = "flag1=7"
            f.txtTRGBody.Text = "pattern1=goblin" & vbCrLf & "action=#ECHO 5 goblin"
            f.btnTRGSave.PerformClick()
            ' Reload reads the saved file into the live triggers. Flag 7 must then be set before
            ' the goblin group can fire, and #ECHO 5 lands in _MWindow_3.
            f.Reload.PerformClick()
            Type(f, "#SF 7 1")
            Assert.True(Received(f, server, "A goblin waves"))
            Assert.Equal("GOBLIN" & vbCrLf, f._MWindow_3.Text)

            f.brefresh2.PerformClick()
            Assert.Equal({"goblin.trigger"}, f.TList.Items.Cast(Of String)().ToArray())
            f.TList.SelectedIndex = 0
            CallPrivate(f, "TList_DoubleClick", f.TList, EventArgs.Empty)
            Assert.Equal("flag1=7" & vbCrLf, f.TxtTrgFlags.Text)
            ' The body was saved without a final CRLF, but it loads back with one, as do the
            ' flags.
            Assert.Equal("pattern1=goblin" & vbCrLf & "action=#ECHO 5 goblin" & vbCrLf, f.txtTRGBody.Text)

            ' Answer is registered before the click, so its timer presses Yes from inside the
            ' confirmation box's modal loop.
            Answer("Deletion confirmation", "Yes")
            f.btnTRGDelete.PerformClick()
            Assert.False(File.Exists(DataPath("triggers/goblin.trigger")))
            Assert.Equal(0, f.TList.Items.Count)

            ' Deleting under the default name "?.trigger" deletes no other file.
            File.WriteAllText(DataPath("triggers/a.trigger"), "pattern1=a" & vbCrLf & "action=#nop" & vbCrLf)
            Answer("Deletion confirmation", "Yes")
            f.btnTRGDelete.PerformClick()
            Assert.True(File.Exists(DataPath("triggers/a.trigger")))
            ' A double-click on the list with nothing selected loads nothing.
            CallPrivate(f, "TList_DoubleClick", f.TList, EventArgs.Empty)
            Assert.Equal("", f.txtTRGLabel.Text)
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub MacroRunsWithItsArgumentsAndTheOverrideFolderComesFirst()
        Using server As New LoopbackServer
            ResetData()
            ' The blank middle line sends nothing. Arguments after the name are split on commas
            ' and trimmed, so %1 and %2 are the two names, and the unused %3 leaves no trailing
            ' text.
            File.WriteAllText(DataPath("macros/greet.macro"), "say hello %1" & vbCrLf & vbCrLf & "say bye %2 %3" & vbCrLf)
            Directory.CreateDirectory(DataPath("macros/X"))
            File.WriteAllText(DataPath("macros/X/greet.macro"), "say override %1" & vbCrLf)
            Dim f = OpenConnected(server)
            Type(f, "@greet bob, amy")
            Assert.True(Pump(Function() server.Received().EndsWith("amy" & vbCrLf)))
            Assert.Equal("say hello bob" & vbCrLf & "say bye amy" & vbCrLf, server.Received())
            ' #OVERRIDE x makes macros/X the first place to look. @nothing has no file in either
            ' folder and sends nothing.
            Type(f, "#OVERRIDE x")
            Type(f, "@nothing bob")
            Type(f, "@greet bob")
            Assert.True(Pump(Function() server.Received().Contains("override")))
            ' An extra 200 ms lets any stray output from @nothing arrive before the exact
            ' comparison.
            Pump(Function() False, 200)
            Assert.Equal("say hello bob" & vbCrLf & "say bye amy" & vbCrLf & "say override bob" & vbCrLf, server.Received())

            File.WriteAllText(DataPath("macros/ten.macro"), "say %10 %1 [%2] [%20]" & vbCrLf)
            ' Worked example: arguments without commas split on spaces, so %10 is "j" and not %1
            ' followed by "0". %20 is beyond the ten arguments and expands to nothing. ten.macro
            ' exists only in the base folder, which is used when the override folder lacks the
            ' file.
            Type(f, "@ten a b c d e f g h i j")
            Assert.True(Pump(Function() server.Received().EndsWith("]" & vbCrLf)))
            Assert.EndsWith("say override bob" & vbCrLf & "say j a [b] []" & vbCrLf, server.Received())
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub MacroEditorSavesListsLoadsDeletesAndListsTheOverrideFolder()
        ResetData()
        Directory.CreateDirectory(DataPath("macros/X"))
        File.WriteAllText(DataPath("macros/X/other.macro"), "say other" & vbCrLf)
        Dim f = OpenMain()
        f.SStab1.SelectedIndex = 2
        f.ToolsTabs.SelectedIndex = 2
        f.BTNMacrosNew.PerformClick()
        Assert.Equal("?.macro", f.txtMacrosLabel.Text)
        f.txtMacrosLabel.Text = "two.macro"
        f.txtMacrosCommands.Text = "say one" & vbCrLf & "say two"
        f.BTNMacrosSave.PerformClick()
        ' Save writes each line followed by CRLF, including the last.
        Assert.Equal("say one" & vbCrLf & "say two" & vbCrLf, File.ReadAllText(DataPath("macros/two.macro")))

        f.brefresh3.PerformClick()
        Assert.Equal({"two.macro"}, f.Mlist.Items.Cast(Of String)().ToArray())
        f.txtMacrosCommands.Text = ""
        f.Mlist.SelectedIndex = 0
        CallPrivate(f, "mList_DoubleClick", f.Mlist, EventArgs.Empty)
        ' Loading puts the file back without its final CRLF.
        Assert.Equal("say one" & vbCrLf & "say two", f.txtMacrosCommands.Text)

        Answer("Deletion confirmation", "Yes")
        f.BTNMacrosDelete.PerformClick()
        Assert.False(File.Exists(DataPath("macros/two.macro")))
        Assert.Equal(0, f.Mlist.Items.Count)

        ' Deleting under the default name "?.macro" deletes no other file.
        File.WriteAllText(DataPath("macros/a.macro"), "say a" & vbCrLf)
        Answer("Deletion confirmation", "Yes")
        f.BTNMacrosDelete.PerformClick()
        Assert.True(File.Exists(DataPath("macros/a.macro")))
        CallPrivate(f, "mList_DoubleClick", f.Mlist, EventArgs.Empty)
        Assert.Equal("", f.txtMacrosLabel.Text)

        Type(f, "#OVERRIDE x")
        ' With the override active, Command1 lists macros/X instead of the base folder and names
        ' the list "Override(X)".
        f.Command1.PerformClick()
        Assert.Equal("Override(X)", f.MListName.Text)
        Assert.Equal({"other.macro"}, f.Mlist.Items.Cast(Of String)().ToArray())
        CloseMain(f)
    End Sub
End Class
