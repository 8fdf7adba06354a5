''' <summary>
''' Checks the main form's start-up and dialogs: the site list loaded from CONN.ZIG, the site
''' manager writing it back, flag commands and their buttons, the bulk dialog and the about box.
''' Each test calls ResetData first and closes its form at the end. Dialogs are handled by WhenShown
''' callbacks registered before the click that opens them. Because ShowDialog blocks, those
''' callbacks run inside the dialog's own message loop and must close it, and the asserts after the
''' click run only once it has closed.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub LoadFillsTheSiteListFromConnZig()
        ResetData()
        WriteSites({"First", "first", "127.0.0.1", "4000", "4001", "False"},
                   {"Second", "second", "127.0.0.2", "5000", "5001", "True"})
        Dim f = OpenMain()
        Assert.Equal({"First", "Second"}, f.CB_Connections.Items.Cast(Of String)().ToArray())
        ' Loading selects the first site and copies its host and both ports into the fields, so
        ' "4000" and "4001" come from the first entry.
        Assert.Equal(0, f.CB_Connections.SelectedIndex)
        Assert.Equal("127.0.0.1", f.SiteHost.Text)
        Assert.Equal("4000", f.PPort.Text)
        Assert.Equal("4001", f.SPort.Text)
        CloseMain(f)

        ' ResetData deleted CONN.ZIG, so this start finds no file. It creates an empty one and
        ' lists no sites.
        ResetData()
        f = OpenMain()
        Assert.Equal(0, f.CB_Connections.Items.Count)
        Assert.True(File.Exists(DataPath("CONN.ZIG")))
        CloseMain(f)
    End Sub

    <Fact>
    Public Sub SiteManagerSavesTheSitesLeftAfterADelete()
        ResetData()
        Dim f = OpenMain()
        f.SStab1.SelectedIndex = 1
        WhenShown(Of DLG_SiteMan)(
            Sub(d)
                For Each name In {"One", "Two"}
                    d.TXT_SiteName.Text = name
                    d.TXT_SSName.Text = name.ToLower
                    d.TXT_DNSIP.Text = "127.0.0.1"
                    d.TXT_Dport.Text = "4000"
                    d.TXT_Aport.Text = "4001"
                    d.CMD_SiteAdd.PerformClick()
                Next
                ' A cleared selection has no item to show, and throws nothing.
                d.SitesList.SelectedIndex = 0
                d.SitesList.SelectedIndex = -1
                d.SitesList.SelectedIndex = 0
                ' Worked example: the two adds leave One at index 0 and Two at index 1, so
                ' deleting index 0 leaves only Two.
                d.CMD_SiteDelete.PerformClick()
                ' Save writes CONN.ZIG even when it has gone meanwhile.
                File.Delete(DataPath("CONN.ZIG"))
                d.OKButton.PerformClick()
                d.CMD_Close.PerformClick()
            End Sub)
        ' This click opens the site manager modally, and the callback above fills, saves and
        ' closes it before the asserts below run.
        f.CMD_SaveConnection.PerformClick()
        ' The saved entry has the same eleven-line layout WriteSites produces, ending in a blank
        ' line and "#".
        Assert.Equal({"SITE=Two", "SSNA=two", "SDNS=127.0.0.1", "SDNA=", "SDP_=4000", "SAP_=4001",
                      "MSMP=False", "MPRO=False", "SDSC=", "", "#"}, File.ReadAllLines(DataPath("CONN.ZIG")))
        Assert.Equal({"Two"}, f.CB_Connections.Items.Cast(Of String)().ToArray())
        CloseMain(f)
    End Sub

    <Fact>
    Public Sub FlagCommandsDriveTheFlagButtons()
        ResetData()
        Dim f = OpenMain()
        Dim button3 As myButton = CType(GetPrivate(f, "FlagsForm"), FlagsForm).TRGFLAG("3")
        ' #SF 3 1 sets flag 3 and checks its button, and #SWF 3 then clears both. #LF relabels the
        ' button, and checking the button directly also updates localFlags.
        Type(f, "#SF 3 1")
        Assert.True(button3.Checked)
        Assert.True(f.localFlags(3))
        Type(f, "#SWF 3")
        Assert.False(button3.Checked)
        Assert.False(f.localFlags(3))
        Type(f, "#LF 3 X")
        Assert.Equal("X", button3.Text)
        button3.Checked = True
        Assert.True(f.localFlags(3))
        ' #CF clears every flag and restores each button's label to its flag number.
        Type(f, "#CF")
        Assert.False(f.localFlags(3))
        Assert.Equal("3", button3.Text)
        f.DebugInfo.Checked = True
        ' Flags run from 0 to 99. With DebugInfo checked, each of the three commands given flag
        ' 100 writes the bounds message to DBGWindow.
        For Each line In {"#SF 100 1", "#LF 100 X", "#SWF 100"}
            f.DBGWindow.Text = ""
            Type(f, line)
            Assert.Contains("Flag 100 out of boundries 0,99", f.DBGWindow.Text)
        Next
        CloseMain(f)
    End Sub

    <Fact>
    Public Sub BulkRunsEachLineOnOkAndNothingOnCancel()
        Using server As New LoopbackServer
            ResetData()
            Dim f = OpenConnected(server)
            WhenShown(Of Bulk)(Sub(b)
                                   ' Bulk text is split on a bare LF, and each line runs as if
                                   ' typed. "say hi" is sent to the server, while #ECHO 2 writes
                                   ' DONE into _MWindow_0, since #ECHO n targets window n-2.
                                   b.TXT_Bulk.Text = "say hi" & vbLf & "#ECHO 2 done"
                                   b.OKButton.PerformClick()
                               End Sub)
            f.BTN_BULK.PerformClick()
            Assert.True(Pump(Function() server.Received().Contains("say hi" & vbCrLf)))
            Assert.Contains("DONE", f._MWindow_0.Text)

            WhenShown(Of Bulk)(Sub(b)
                                   b.TXT_Bulk.Text = "say no"
                                   b.CMD_Cancel.PerformClick()
                               End Sub)
            f.BTN_BULK.PerformClick()
            ' Cancel runs nothing. 300 ms of pumping gives any stray line time to reach the server
            ' before the check.
            Pump(Function() False, 300)
            Assert.DoesNotContain("say no", server.Received())
            CloseMain(f)
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheProgramTitle()
        ResetData()
        Dim f = OpenMain()
        f.SStab1.SelectedIndex = 1
        Dim title As String = Nothing
        ' The title is read inside the callback because the box is closed by OKButton before the
        ' click on CMD_About returns.
        WhenShown(Of frmAbout)(Sub(a)
                                   title = a.LabelProductName.Text
                                   a.OKButton.PerformClick()
                               End Sub)
        f.CMD_About.PerformClick()
        Assert.Equal("fmud", title)
        CloseMain(f)
    End Sub
End Class
