Imports System.Drawing

Public Class HistoryTests
    Private Const ESC As String = ChrW(27)

    ''' <summary>
    ''' Resets the data folders and writes one site whose short name is "first". Under logs/first it
    ''' writes two day logs, the earlier one with an ANSI red span. It then opens the form on the
    ''' history tools tab, refreshes the list and selects the earlier log without loading it.
    ''' </summary>
    Private Shared Function OpenWithLogs() As MainForm
        ResetData()
        WriteSites({"First", "first", "127.0.0.1", "4000", "0", "False"})
        Directory.CreateDirectory(DataPath("logs/first"))
        File.WriteAllText(DataPath("logs/first/H.20260101.txt"), ESC & "[1;31mred orc" & ESC & "[0m" & vbCrLf & "plain line" & vbCrLf & "another orc" & vbCrLf)
        File.WriteAllText(DataPath("logs/first/H.20260102.txt"), "next day" & vbCrLf)
        Dim f = OpenMain()
        f.SStab1.SelectedIndex = 2
        f.ToolsTabs.SelectedIndex = 0
        f.brefresh.PerformClick()
        f.DList.SelectedItem = "H.20260101.txt"
        Return f
    End Function

    <Fact>
    Public Sub RefreshListsTheSiteLogsAndDoubleClickReplaysOne()
        Dim f = OpenWithLogs()
        Assert.Equal({"H.20260101.txt", "H.20260102.txt"}, f.DList.Items.Cast(Of String)().OrderBy(Function(n) n).ToArray())
        ' Replaying strips the escape codes from the text. Carriage returns are removed before
        ' comparing, so the check holds whatever line ending the view keeps.
        CallPrivate(f, "DList_DoubleClick", f.DList, EventArgs.Empty)
        Assert.Equal("red orc" & vbLf & "plain line" & vbLf & "another orc" & vbLf, f.HistView.Text.Replace(vbCr, ""))
        ' With no log selected, a double-click leaves the pane empty and shown.
        f.DList.SelectedIndex = -1
        CallPrivate(f, "DList_DoubleClick", f.DList, EventArgs.Empty)
        Assert.Equal("", f.HistView.Text)
        Assert.True(f.HistView.Visible)
        CloseMain(f)
    End Sub

    <Fact>
    Public Sub SeekSelectsEachNextOccurrenceAndStopsAtTheLast()
        Dim f = OpenWithLogs()
        CallPrivate(f, "DList_DoubleClick", f.DList, EventArgs.Empty)
        f.Tseek.Text = "orc"
        f.HistView.Select(0, 0)
        f.BSeek.PerformClick()
        Assert.Equal(f.HistView.Text.IndexOf("orc"), f.HistView.SelectionStart)
        f.BSeek.PerformClick()
        ' Worked example: in "another orc" the word "orc" starts 8 characters after the phrase
        ' begins, so the second match is at IndexOf("another orc") + 8.
        Dim second = f.HistView.Text.IndexOf("another orc") + 8
        Assert.Equal(second, f.HistView.SelectionStart)
        Assert.Equal(3, f.HistView.SelectionLength)
        ' No later "orc" exists, so a third seek leaves the selection on the last match instead of
        ' wrapping back to the first.
        f.BSeek.PerformClick()
        Assert.Equal(second, f.HistView.SelectionStart)
        CloseMain(f)
    End Sub

    <Fact>
    Public Sub FilterKeepsOnlyTheMatchingLinesWithTheirColours()
        Dim f = OpenWithLogs()
        f.Tseek.Text = "orc"
        ' Filtering needs no prior replay. It reads the selected log, keeps only the lines
        ' containing the term, and preserves the red of the first kept line.
        f.BFilter.PerformClick()
        Assert.Equal("red orc" & vbLf & "another orc" & vbLf, f.HistView.Text.Replace(vbCr, ""))
        f.HistView.Select(0, 3)
        Assert.Equal(Color.Red.ToArgb, f.HistView.SelectionColor.ToArgb)
        CloseMain(f)
    End Sub
End Class
