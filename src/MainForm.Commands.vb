' Runs the form's commands. A timer reshows the hidden form when a marker file appears, and it
' renames the daily log file when the date changes. Buttons list, save and delete trigger and
' macro files under the startup path, and the connection list picks ConnectedSite. Execute splits
' text into lines and sends each line to one of three places: "@" lines go to run_macro, "#" lines
' go to Run_Special_Command, and other lines go to Run_Single_Command. Both command runners
' replace %variables, which SetVal keeps in the 1-based Variables array, and the conditional
' keywords run the rest of the line through Execute again.
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Each tick does two separate jobs: it restores the form from a marker file, and it renames
	''' the log file when the date changes.
	''' </summary>
	Private Sub as_timer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles as_timer.Tick
        ' Dir returns the name when c:\show.txt exists and an empty string otherwise, so the file
        ' tells the program to reshow a form hidden by BOSS. The file is deleted so that later
        ' ticks do not react to it again.
        If Dir(("c:\show.txt")) <> "" Then
            lastcommandtimer = DateAndTime.Timer
            Kill("c:\show.txt")
            Me.Show()
        End If
        ' CurrentDay is updated first, so the name is built again only once per calendar day.
        If CurrentDay <> Today Then
            CurrentDay = Today
            ' If building the name raises an error, control goes to nope, which creates the site's
            ' log folder, and Resume then runs the failing statement again.
            On Error GoTo nope
            ' The name has the form logs\<site>\H.yyyyMMdd.txt, which matches the pattern that
            ' brefresh_Click lists.
            CurrentFileName = System.Windows.Forms.Application.StartupPath & "\logs\" & ConnectedSite.SSname & "\H." & Today.ToString("yyyyMMdd") & ".txt"
        End If
        Exit Sub
nope:
        MkDir(System.Windows.Forms.Application.StartupPath & "\logs\" & ConnectedSite.SSname)
        Resume
	End Sub
	Private Sub brefresh_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles brefresh.Click
		Dim TrgName As String
		' The folder is created first, so Dir below always searches a path that exists for
		' ConnectedSite.
		If System.IO.Directory.Exists(System.Windows.Forms.Application.StartupPath & "\logs\" & ConnectedSite.SSname) = False Then
			System.IO.Directory.CreateDirectory(System.Windows.Forms.Application.StartupPath & "\logs\" & ConnectedSite.SSname)
		End If
		DList.Items.Clear()
		' Dir with a pattern starts the listing, and each Dir() call without arguments returns the
		' next match. An empty string marks the end. The two refresh handlers below use the same
		' loop.
		TrgName = Dir(System.Windows.Forms.Application.StartupPath & "\logs\" & ConnectedSite.SSname & "\H.*.txt", FileAttribute.Normal)
		While TrgName <> ""
			DList.Items.Add((TrgName))
			TrgName = Dir()
		End While
	End Sub
	Private Sub brefresh2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles brefresh2.Click
		Dim TrgName As String
		TList.Items.Clear()
        ' _Option1_1 switches between the "Gtriggers" and "triggers" folders. The trigger delete
        ' and save handlers build the same path, so all three follow the option.
        TrgName = Dir(System.Windows.Forms.Application.StartupPath & "\" & CStr(IIf(_Option1_1.Checked, "G", "")) & "triggers\" & "*.trigger", FileAttribute.Normal)
		While TrgName <> ""
			TList.Items.Add((TrgName))
			TrgName = Dir()
		End While
	End Sub
	Private Sub brefresh3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles brefresh3.Click
		Dim TrgName As String
		Mlist.Items.Clear()
		' Once MListName is "Main", macro save and delete ignore OverRide.
		MListName.Text = "Main"
		TrgName = Dir(System.Windows.Forms.Application.StartupPath & "\macros\" & "*.macro", FileAttribute.Normal)
		While TrgName <> ""
			Mlist.Items.Add((TrgName))
			TrgName = Dir()
		End While
	End Sub
	Private Sub BTNMacrosSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BTNMacrosSave.Click
		Dim ldFile As Integer
		ldFile = FreeFile()
		' OpenMode.Output creates the file or empties an existing one. The OverRide subfolder is
		' added only when the list is not "Main" and OverRide is non-empty; otherwise the file
		' goes straight into macros.
		FileOpen(ldFile, System.Windows.Forms.Application.StartupPath & "\macros\" & CStr(IIf(MListName.Text <> "Main" And OverRide <> vbNullString, OverRide & "\", "")) & txtMacrosLabel.Text, OpenMode.Output)
		' Trim removes spaces only at the two ends of the whole text, and PrintLine ends the file
		' with a line break.
		PrintLine(ldFile, Trim(txtMacrosCommands.Text))
		FileClose(ldFile)
	End Sub
	Private Sub btnmacrosdelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BTNMacrosDelete.Click
		If MsgBox("Please confirm macro deletion", MsgBoxStyle.YesNo, "Deletion confirmation") = MsgBoxResult.Yes Then
			' File.Delete, unlike Kill, takes the "?" of the default name literally, not as a wildcard.
			System.IO.File.Delete(System.Windows.Forms.Application.StartupPath & "\macros\" & CStr(IIf(MListName.Text <> "Main" And OverRide <> vbNullString, OverRide & "\", "")) & txtMacrosLabel.Text)
			' The refresh sets MListName back to "Main", and the New handler loads the default
			' template, so the editor no longer names the deleted file.
			brefresh3_Click(brefresh3, New System.EventArgs())
			btnmacrosNew_Click(BTNMacrosNew, New System.EventArgs())
		End If
	End Sub
	Private Sub btnTRGDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTRGDelete.Click
		If MsgBox("Please confirm trigger deletion", MsgBoxStyle.YesNo, "Deletion confirmation") = MsgBoxResult.Yes Then
            ' As for macros, the "?" of the default name must not act as a wildcard.
            System.IO.File.Delete(System.Windows.Forms.Application.StartupPath & "\" & CStr(IIf(_Option1_1.Checked, "G", "")) & "triggers\" & txtTRGLabel.Text)
			brefresh2_Click(brefresh2, New System.EventArgs())
			btnTRGNew_Click(btnTRGNew, New System.EventArgs())
		End If
	End Sub
	Private Sub btnTRGNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTRGNew.Click
		' Default template: two pattern and action pairs whose action is #NOP, the special command
		' that does nothing.
		txtTRGBody.Text = "pattern1=?" & vbCrLf & "action=#nop" & vbCrLf & "pattern1=?" & vbCrLf & "action=#nop"
		TxtTrgFlags.Text = "flag1=1"
		txtTRGLabel.Text = "?.trigger"
	End Sub
	Private Sub btnmacrosNew_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BTNMacrosNew.Click
		txtMacrosLabel.Text = "?.macro"
		txtMacrosCommands.Text = "#NOP  ************************************* " & vbCrLf
		txtMacrosCommands.Text = txtMacrosCommands.Text & "#NOP  *                MACRO              * " & vbCrLf
		txtMacrosCommands.Text = txtMacrosCommands.Text & "#NOP  ************************************* " & vbCrLf
	End Sub
	
	Private Sub btnTRGSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnTRGSave.Click
		Dim ldFile As Integer
		ldFile = FreeFile()
        FileOpen(ldFile, System.Windows.Forms.Application.StartupPath & "\" & CStr(IIf(_Option1_1.Checked, "G", "")) & "triggers\" & txtTRGLabel.Text, OpenMode.Output)
		' The flags line is written first, and only when it is non-empty. The body is written with
		' Print, so the file has no final line break: flags "flag1=1" and body "pattern1=x" give
		' exactly two lines.
		If Trim(TxtTrgFlags.Text) <> vbNullString Then
			PrintLine(ldFile, Trim(TxtTrgFlags.Text))
		End If
		Print(ldFile, Trim(txtTRGBody.Text))
		FileClose(ldFile)
		refresh_triggers()
	End Sub
	Private Sub CB_Connections_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CB_Connections.SelectedIndexChanged
		' ListServers is read at the combo's SelectedIndex, so its order must match the combo
		' items. ConnectedSite then picks the log folder used by the timer and by brefresh_Click.
		SiteHost.Text = ListServers(CB_Connections.SelectedIndex).SDns
		PPort.Text = ListServers(CB_Connections.SelectedIndex).SDP
		SPort.Text = ListServers(CB_Connections.SelectedIndex).SAP
		ConnectedSite = ListServers(CB_Connections.SelectedIndex)
	End Sub
	Private Sub CMD_About_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CMD_About.Click
		frmAbout.ShowDialog()
	End Sub
	''' <summary>
	''' Each call handles one line and then calls itself on the rest, so a text of n lines nests n
	''' calls.
	''' </summary>
	Private Sub Execute(ByVal cmd As String)
		Dim ThisCommand As String
		Dim iRet As Integer
		cmd = Trim(cmd)
		If Len(cmd) = 0 Then Exit Sub
		' Example: "#SV HP 10" & vbCrLf & "look" gives ThisCommand "#SV HP 10" and cmd "look".
		' Starting at iRet + 2 skips both characters of vbCrLf.
		iRet = InStr(cmd, vbCrLf)
		If iRet > 0 Then
			ThisCommand = Mid(cmd, 1, iRet - 1)
			cmd = Mid(cmd, iRet + 2)
		Else
			ThisCommand = cmd
			cmd = ""
		End If
		' A lone "@" fails the length test and is sent on as an ordinary command.
		If Mid(ThisCommand, 1, 1) = "@" And Len(ThisCommand) > 1 Then
			debug_print("Running Macro : " & ThisCommand)
			run_macro(ThisCommand)
		ElseIf Mid(ThisCommand, 1, 1) = "#" Then 
			Run_Special_Command(ThisCommand)
		Else
			Run_Single_Command(ThisCommand)
		End If
        Execute(cmd)
	End Sub
	Private Sub Run_Single_Command(ByVal sCmd As String)
		Dim j As Integer
		sCmd = Trim(sCmd)
		' Replacement is case-sensitive and runs in index order. Names come uppercased from
		' GetFirstWord, so only references like %HP match. If HP comes before HPMAX, %HPMAX
		' becomes HP's value followed by MAX.
		For j = 1 To nbVariables
            sCmd = Replace(sCmd, "%" & Variables(j).VarName, Variables(j).VarValue, 1, -1, CompareMethod.Binary)
        Next
        S_SendData(sCmd & ";;")
	End Sub
	Private Sub Run_Special_Command(ByVal sCmd As String)
		Dim Command As String
		Dim Param1 As String
		Dim Param2 As String
		Dim Param3 As String
		Dim Param4 As String
		Dim Param1Int As Integer
        Dim ResultDbl As Double

        Dim LongP1, LongP2 As Double
        Dim i As Integer

        ' The line is uppercased before anything else, so keywords, labels, variable names and
        ' values, and echoed text all end up in upper case.
        sCmd = (Trim(UCase(Mid(sCmd, 2))))
        For i = 1 To nbVariables
            sCmd = Replace(sCmd, "%" & Variables(i).VarName, Variables(i).VarValue, 1, -1, CompareMethod.Binary)
        Next
        ' GetFirstWord takes its argument ByRef, so each call also removes the returned word from
        ' sCmd. From here on, sCmd holds only the parameters.
        Command = GetFirstWord(sCmd)

        Select Case Command
            Case "INK"
                Param1 = GetFirstWord(sCmd)
                ' Val of an empty or non-numeric word is 0, so a missing parameter turns ink off.
                If Val(Param1) = 1 Or Param1 = "ON" Or Param1 = "TRUE" Then
                    WAT(0).Ink = True
                Else
                    WAT(0).Ink = False
                End If
            Case "SETFLAG", "SF"
                Param1 = GetFirstWord(sCmd)
                Param2 = GetFirstWord(sCmd)
                ' The range is checked with Val, but the flag is looked up by the word's text, as
                ' CLEARFLAGS does with i.ToString.
                If Val(Param1) >= Me.FlagsForm.TRGFLAG.Count Or Val(Param1) < 0 Then
                    debug_print("Flag " & Val(Param1) & " out of boundries 0," & FlagsForm.TRGFLAG.Count - 1)
                Else
                    ' Only the exact word "0" unchecks the flag; any other value, including a
                    ' missing one, checks it.
                    If Param2 = "0" Then
                        CType(Me.FlagsForm.TRGFLAG(Param1), myButton).CheckState = CheckState.Unchecked
                    Else
                        CType(Me.FlagsForm.TRGFLAG(Param1), myButton).CheckState = CheckState.Checked
                    End If
                End If
            Case "LABELFLAG", "LF"
                Param1 = GetFirstWord(sCmd)
                Param2 = GetFirstWord(sCmd)
                If Val(Param1) >= Me.FlagsForm.TRGFLAG.Count Or Val(Param1) < 0 Then
                    debug_print("Flag " & Val(Param1) & " out of boundries 0," & FlagsForm.TRGFLAG.Count - 1)
                Else
                    CType(Me.FlagsForm.TRGFLAG(Param1), myButton).Text = Param2
                End If
            Case "LABELWINDOW", "LW"
                Param1 = GetFirstWord(sCmd)
                Param2 = GetFirstWord(sCmd)
                ' Windows 1 to 4 map to tab pages 3 to 6: "#LW 2 CHAT" renames page 4. The label
                ' is a single word.
                If Val(Param1) > 4 Or Val(Param1) < 1 Then
                    debug_print("Window " & Val(Param1) & " out of boundries " & 1 & "," & 4)
                Else
                    SStab1.TabPages.Item(Integer.Parse(Param1) + 2).Text = Param2
                End If
            Case "UNLABELWINDOW", "ULW"
                SStab1.TabPages.Item(3).Text = "Custom 1"
                SStab1.TabPages.Item(4).Text = "Custom 2"
                SStab1.TabPages.Item(5).Text = "Custom 3"
                SStab1.TabPages.Item(6).Text = "Custom 4"
            Case "CLEARFLAGS", "CF"
                debug_print("Clearing all flags")
                ' Every flag is unchecked and relabelled with its own index, which undoes both
                ' SETFLAG and LABELFLAG.
                For i = 0 To Me.FlagsForm.TRGFLAG.Count - 1
                    CType(Me.FlagsForm.TRGFLAG(i.ToString), myButton).CheckState = CheckState.Unchecked
                    CType(Me.FlagsForm.TRGFLAG(i.ToString), myButton).Text = i.ToString
                Next

            Case "SWITCHFLAG", "SWF"
                Param1 = GetFirstWord(sCmd)
                If Val(Param1) >= Me.FlagsForm.TRGFLAG.Count Or Val(Param1) < 0 Then
                    debug_print("Flag " & Val(Param1) & " out of boundries 0," & FlagsForm.TRGFLAG.Count - 1)
                Else
                    CType(Me.FlagsForm.TRGFLAG(Param1), myButton).CheckState = IIf(CType(Me.FlagsForm.TRGFLAG(Param1), myButton).CheckState = CheckState.Checked, CheckState.Unchecked, CheckState.Checked)
                End If

            Case "SETVAL", "SV"
                Param1 = GetFirstWord(sCmd)
                ' The value is the whole rest of the line, spaces included: "#SV T A B" stores "A
                ' B" under T.
                SetVal(Param1, Replace(sCmd, vbCr, "", 1, -1, CompareMethod.Binary))
            Case "UNSETVAL", "UV"
                Param1 = GetFirstWord(sCmd)
                ' The entry is kept with an empty value rather than removed, so nbVariables never
                ' shrinks.
                SetVal(Param1, "")

            Case "MSGBOX", "MB"
                MsgBox(sCmd)
            Case "ECHO", "E"
                ' The first word must be integer text giving the window number; the rest of the
                ' line is the text that gets echoed.
                Param1Int = Integer.Parse(GetFirstWord(sCmd))
                addText(sCmd & vbCrLf, Param1Int, 0)
            Case "INJECT", "I"
                s_DataArrival2(sCmd)
            Case "QUEUE", "Q"
                s_queuedata(sCmd)
            Case "NOP"
            Case "REM"
            Case "BOSS"
                ' The form comes back when as_timer finds c:\show.txt.
                Me.Hide()
            Case "IFGT"
                Param1 = GetFirstWord(sCmd)
                Param2 = GetFirstWord(sCmd)
                ' Non-numeric text counts as 0 under Val. When the test holds, the rest of the
                ' line goes through Execute, so "#IFGT %HP 5 #E 1 OK" with HP = 9 runs "#E 1 OK".
                If Val(Param1) > Val(Param2) Then
                    Execute(sCmd)
                End If
            Case "IFNULL"
                sCmd = sCmd.Trim
                ' Variables are already replaced at this point. With HP set to "", the line
                ' "#IFNULL %HP #E 1 X" leaves "#E 1 X", which runs. With HP = 5 the text starts
                ' with "5", and nothing runs.
                If sCmd.StartsWith("#") Or sCmd.StartsWith("@") Then
                    Execute(sCmd)
                ElseIf sCmd.StartsWith("%") Then
                    ' A "%HP" still in place means no variable named HP exists, so that word is
                    ' dropped and the rest runs.
                    Param1 = GetFirstWord(sCmd)
                    Execute(sCmd)
                End If

            Case "IFNOTNULL"
                sCmd = sCmd.Trim
                ' A set, non-empty variable leaves its value at the front, and that value is
                ' dropped before the rest runs. Only the value's first word is dropped.
                If Not (sCmd.StartsWith("#") Or sCmd.StartsWith("@") Or sCmd.StartsWith("%")) Then
                    Param1 = GetFirstWord(sCmd)
                    Execute(sCmd)
                End If
            Case "IFLT"
                Param1 = GetFirstWord(sCmd)
                Param2 = GetFirstWord(sCmd)
                ' Integer.Parse requires both operands to be integer text, whereas IFGT uses Val.
                If Integer.Parse(Param1) < Integer.Parse(Param2) Then
                    Execute(sCmd)
                End If
            Case "IFLTE"
                Param1 = GetFirstWord(sCmd)
                Param2 = GetFirstWord(sCmd)
                If Integer.Parse(Param1) <= Integer.Parse(Param2) Then
                    Execute(sCmd)
                End If
            Case "IFGTE"
                Param1 = GetFirstWord(sCmd)
                Param2 = GetFirstWord(sCmd)
                If Integer.Parse(Param1) >= Integer.Parse(Param2) Then
                    Execute(sCmd)
                End If
            Case "IFEQ"
                Param1 = GetFirstWord(sCmd)
                Param2 = GetFirstWord(sCmd)
                ' The words are compared as uppercased text, so "5" and "05" count as different.
                If Param1 = Param2 Then
                    Execute(sCmd)
                End If
            Case "IFDIF", "IFNEQ"
                Param1 = GetFirstWord(sCmd)
                Param2 = GetFirstWord(sCmd)
                If Param1 <> Param2 Then
                    Execute(sCmd)
                End If

            Case "MATH"
                Param1 = GetFirstWord(sCmd)
                Param2 = GetFirstWord(sCmd)
                Param3 = GetFirstWord(sCmd)
                Param4 = GetFirstWord(sCmd)

                ' The operands are parsed as Long but held as Double, so division is not
                ' truncated: "#MATH R / 7 2" sets R to "3.5".
                LongP1 = Long.Parse(Param3)
                LongP2 = Long.Parse(Param4)

                Select Case Param2
                    Case "+" : ResultDbl = LongP1 + LongP2
                    Case "*" : ResultDbl = LongP1 * LongP2
                    Case "/"
                        ' A zero divisor, or an operator not listed, leaves ResultDbl at its
                        ' initial 0, and the variable is still set to "0".
                        If LongP2 <> 0 Then
                            ResultDbl = LongP1 / LongP2
                        Else
                            debug_print("Division by 0")
                        End If
                    Case "-" : ResultDbl = LongP1 - LongP2
                End Select
                SetVal(Param1, ResultDbl.ToString)
            Case "OVERRIDE"
                Param1 = GetFirstWord(sCmd)
                ' The name is stored uppercased. Macro save and delete use it only when MListName
                ' is not "Main".
                OverRide = Param1
                If Param1 = "" Then
                    debug_print("Override Directory has been cleared.")
                Else
                    debug_print("Override Directory is now: " & Param1)
                End If
            Case "HELP"
                debug_print("OVERRIDE x : sets an override directory for macros")
                debug_print("SETFLAG/SF x y : sets a flag x to y (0/1)")
                debug_print("INK x : enables / disables writing to main window (INK 0/1)")
                debug_print("LABELFLAG/LF x y : sets a flag name x to y ")
                debug_print("LABELWINDOW/LW x y : sets the window name x to y ")
                debug_print("UNLABELWINDOWS/ULW : unsets the windows name ")
                debug_print("SWITCHFLAG/SWF x : switch the flag x")
                debug_print("SETVAL/SV x y : sets a variable x to value y")
                debug_print("UNSETVAL/UV x : unsets the variable x")
                debug_print("ECHO/E x line : prints on window x the line")
                debug_print("NOP/REP : does nothing")
                debug_print("INJECT/I x: acts as if x has been received")
                debug_print("QUEUE/Q par1 : Queues x for later use ")
                debug_print("BOSS : hides the window")
                debug_print("HELP : prints this stuff")
                debug_print("IFEQ : if equal")
                debug_print("IFGT : if greater")
                debug_print("IFLT : if lower")
                debug_print("IFDIF/IFNEQ : if different")
                debug_print("IFGTE : if greater or equal")
                debug_print("IFLTE : if lower or equal")
                debug_print("MATH x y z t: calculates x=y(z,t)    y is one of + - * / ")
            Case Else
                debug_print("Unknown key word " & Command)
        End Select
    End Sub

    ''' <summary>
    ''' Finds the variable or adds it at the end. Variables is used from index 1, so slot 0 stays
    ''' unused.
    ''' </summary>
    Private Sub SetVal(ByRef Varnam As String, ByRef varval As String)
        Dim i As Integer
        Dim t As Double
        t = DateAndTime.Timer
        i = getvariableIndex(Varnam)
        ' getvariableIndex returns nbVariables + 1 for a missing name, so this branch adds exactly
        ' one slot. The first variable gets a plain ReDim, and later ones use ReDim Preserve.
        If i > nbVariables Then
            nbVariables = nbVariables + 1
            If i = 1 Then
                ReDim Variables(1)
            Else
                ReDim Preserve Variables(i)
            End If
        End If
        Variables(i).VarName = Varnam
        Variables(i).VarValue = varval
        ' Timer counts whole seconds plus fractions, and Floor drops the fraction, so a fast
        ' operation reports 0 seconds.
        debug_print("Setting value of " & i & " " & Varnam & " to " & varval & "  operation took " & Math.Floor(DateAndTime.Timer - t).ToString & " seconds.")
    End Sub

    ''' <summary>
    ''' A linear scan. When nothing matches, the For counter ends one past nbVariables, which is the
    ''' index to append at; with nbVariables = 0 it returns 1.
    ''' </summary>
    Private Function getvariableIndex(ByRef n As String) As Integer
        Dim i As Integer
        For i = 1 To nbVariables
            If Variables(i).VarName = n Then Exit For
        Next
        getvariableIndex = i
    End Function
    ''' <summary>
    ''' Returns the next word uppercased and removes it, plus one delimiter, from v.
    ''' </summary>
    Private Function GetFirstWord(ByRef v As String) As String
        Dim iRet As Integer
        Dim iSpace As Integer
        iRet = InStr(v, vbCrLf)
        ' While v begins with vbCrLf, the loop removes one character at a time.
        While iRet = 1
            v = Mid(v, 2)
            iRet = InStr(v, vbCrLf)
        End While
        iSpace = InStr(v, " ")
        ' The word ends at whichever comes first, a space or a line break.
        If (iSpace > iRet Or iSpace <= 0) And iRet <> 0 Then iSpace = iRet
        ' With no delimiter, the whole rest is the word and v is emptied, so any later call
        ' returns "".
        If iSpace <= 0 Then
            GetFirstWord = UCase(v)
            v = ""
        Else
            GetFirstWord = UCase(Strings.Left(v, iSpace - 1))
            ' Only one delimiter character is removed, so "A  B" gives "A", then an empty word,
            ' then "B".
            v = Mid(v, iSpace + 1)
        End If
    End Function
End Class
