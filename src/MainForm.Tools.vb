' Routes incoming text into the form's rich text boxes, expands macro files, browses and filters
' logs, and loads trigger files into the trigger arrays. addText is the shared output path:
' DList_DoubleClick and BFilter_Click replay log text through it into HistView. It keeps
' per-window state in WAT, so ANSI colour and any half-received escape sequence carry from one
' call to the next. run_macro reads a .macro file, from the OverRide subfolder when it has one,
' fills its %n placeholders and hands the text to Execute. refresh_triggers clears the variables
' and trigger tables, then calls Load_triggers for the local folder and then the global one.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Chooses a box by window index (0 to 6), then splits the text at each ÿ (telnet IAC, 255) or
	''' ESC. Text before each marker is appended in the window's current colour. Escape sequences go
	''' to InterpretAnsi, and ÿ goes to InterpretTelnet. Source 1 skips this parsing and appends the
	''' text as it is.
	''' </summary>
	Private Sub addText(ByVal s As String, ByRef window As Integer, ByRef source As Integer)
		'source 0 = windows 1=keys 2=map
		Dim F As Integer
		Dim deb As Integer
        ' Chunk holds an unfinished escape sequence from the previous call. Putting it first lets
        ' a sequence split across two reads be parsed whole: ESC "[3" kept from one call plus
        ' "1mHi" gives ESC "[31mHi".
        s = WAT(window).Chunk & s
		WAT(window).Chunk = ""
		' For an unknown window index, box keeps this starting value after the debug message.
		Dim box As System.Windows.Forms.RichTextBox = t
		Select Case window
			Case 0
				box = t
			Case 1
				box = DBGWindow
			Case 2
				box = _MWindow_0
			Case 3
				box = _MWindow_1
			Case 4
				box = _MWindow_2
			Case 5
				box = _MWindow_3
			Case 6
				box = HistView
			Case Else
				debug_print("No such window :" & window)
		End Select

		If source <> 1 Then
			'first trace ANSI stuff in the text
			F = s.IndexOfAny("ÿ" & Chr(27))
			While F > -1

                ' The colour is set before appending, so the text ahead of a marker is drawn with
                ' the attributes left by the previous sequence.
                box.SelectionColor = getAnsiColor(WAT(window).LastColor, WAT(window).LastBold)
                If WAT(window).Ink Then
                    box.AppendText(Strings.Left(s, F))
                End If

                ' Drops the F characters before the marker, so the marker is now at index 0.
                s = Strings.Right(s, ((Len(s) - F)))

                If Strings.Left(s, 1) = Chr(27) Then
                    ' Finds the first final letter, then passes everything up to and including it.
                    ' For ESC "[1;31mHello", deb is 5, so ESC "[1;31m" is interpreted and "Hello"
                    ' remains.
                    deb = s.IndexOfAny("msuJABCD`adeFEHfZL@MPJKXST")
                    If deb <> -1 Then
                        InterpretAnsi(Strings.Left(s, deb + 1), window, box, source)
                        s = Strings.Right(s, Len(s) - deb - 1)
                    ElseIf (Len(s) <= 5) Then
                        WAT(window).Chunk = s
                        s = ""
                    Else
                        s = s.Remove(0, 2)
                    End If
                Else 'ÿ
                    ' The whole remainder is handed over, and the loop continues from whatever s
                    ' holds afterwards.
                    InterpretTelnet(s, window)
                End If

                F = s.IndexOfAny("ÿ" & Chr(27))
			End While
            ' Sets the colour for the text that follows the last marker.
            box.SelectionColor = getAnsiColor(WAT(window).LastColor, WAT(window).LastBold)
		End If
        ' When Ink is off, sequences are still interpreted, so colour state stays current, but
        ' nothing is shown.
        If WAT(window).Ink Then
            box.AppendText(s)
        End If
        ' wParam 7 is SB_BOTTOM. Posting it scrolls the box to its end after the append, without
        ' waiting.
        PostMessageA(box.Handle, WM_VSCROLL, 7, 0)
	End Sub

	''' <summary>
	''' s looks like a prefix character, the macro name, then arguments. For "#heal bob" the name is
	''' "heal" and the argument is "bob". Variables are substituted first, so their values can
	''' supply the name or arguments.
	''' </summary>
	Private Sub run_macro(ByRef s As String)
		Dim FRead As String
		Dim Position As Integer
		Dim mac As String
		Dim arg As String
		Dim argNum As Integer
		Dim file As Integer
		Dim i As Integer
		Dim spc As Integer
		Dim name As String
		For i = 1 To nbVariables
			s = Replace(s, "%" & Variables(i).VarName, Variables(i).VarValue)
		Next 
		' With no space, Position becomes one past the end, so the name is everything after the
		' first character and the argument text is empty.
		Position = InStr(s, " ")
		If Position <= 0 Then
			Position = Len(s) + 1
		End If
		name = Mid(s, 2, Position - 2)
		'if the overridefile contain a macro file with the same name, take it
		If (OverRide <> "") Then
			If (Dir$(System.Windows.Forms.Application.StartupPath & "\macros\" & OverRide & "\" & name & ".macro") <> "") Then
				name = System.Windows.Forms.Application.StartupPath & "\macros\" & OverRide & "\" & name & ".macro"
			Else
				name = System.Windows.Forms.Application.StartupPath & "\macros\" & name & ".macro"
			End If
		Else
			name = System.Windows.Forms.Application.StartupPath & "\macros\" & name & ".macro"
		End If
		s = Mid(s, Position + 1)
		' Dir$ returns "" when the file is missing, so an unknown macro only logs and returns.
		If Dir$(name) = "" Then
            debug_print(vbCrLf & name & " UNKNOWN MACRO for command " & s & vbCrLf)
			Exit Sub
		End If
		mac = ""
		file = FreeFile
		FileOpen(file, name, OpenMode.Input)

		' Blank lines are dropped, and every kept line is ended with CRLF before the text reaches
		' Execute.
		Do Until EOF(file)
			FRead = LineInput(file)
			If Trim(FRead) <> "" Then
                mac = mac & FRead & vbCrLf
			End If
		Loop 

		FileClose(file)
		argNum = 1
        ' Punctuation counts as a separator. "a, b." becomes "a  b " and, after the passes below
        ' and Trim, "a b".
        s = Replace(s, ".", " ")
        s = Replace(s, "?", " ")
        s = Replace(s, "!", " ")
        s = Replace(s, ",", " ")
        s = Replace(s, ";", " ")
        s = Replace(s, "  ", " ") 'twice to prevent "x,  , y"
        s = Replace(s, "  ", " ") 'twice to prevent "x,  , y"
        ' Each pass halves a run of spaces, rounding up, so three passes reduce up to eight spaces
        ' to one: 4 becomes 2, then 1.
        s = Replace(s, "  ", " ")
        s = Trim(s)
        Do Until s = ""
			' Takes the word before the first space as the next argument, then keeps the rest.
			spc = InStr(s, " ")
			If spc <= 0 Then
                spc = Len(s) + 1
			End If
            arg = Mid(s, 1, spc - 1)

            s = Mid(s, spc + 1)
			' Arguments fill %1, %2, ... in the order they appear. A placeholder is matched whole,
			' so filling %1 leaves %10 to %19 alone.
			mac = System.Text.RegularExpressions.Regex.Replace(mac, "%" & Trim(Str(argNum)) & "(?![0-9])", Function(m) arg)
			argNum = argNum + 1
		Loop 
		' Placeholders from the first unused number through %20 are erased. With two arguments, %3
		' to %20 vanish from the text.
		For i = argNum To 20
			mac = System.Text.RegularExpressions.Regex.Replace(mac, "%" & Trim(Str(i)) & "(?![0-9])", "")
		Next 
		Execute(mac)
	
	End Sub

	''' <summary>
	''' Lists the override folder's macros and sets the header to "Override(...)". mList_DoubleClick
	''' reads from the override subfolder whenever this header is not "Main".
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim F As String
		Mlist.Items.Clear()
		MListName.Text = "Override(" & OverRide & ")"
		If OverRide <> "" Then
			F = Dir$(System.Windows.Forms.Application.StartupPath & "\macros\" & OverRide & "\*.macro")
			Do Until F = ""
				Mlist.Items.Add(F)
				F = Dir$
			Loop 
		End If
	End Sub
	
	Private Sub CT_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CT.CheckStateChanged
		' CTV mirrors the check box as a plain Boolean.
		CTV = CT.CheckState = System.Windows.Forms.CheckState.Checked
	End Sub
	
	''' <summary>
	''' Replays a whole log file into HistView, hidden and with layout suspended, in pieces of 32768
	''' characters. A 70000-character log loads as 32768, 32768 and 4464, and the label shows 47%,
	''' 94% and 100%. An escape sequence cut at a piece boundary is carried over by addText's Chunk.
	''' </summary>
	Private Sub DList_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DList.DoubleClick
		Dim piece As String
		Dim buff As String
		Dim size As Integer
		Dim sofar As Integer
		HistView.Text = ""
		HistView.Visible = False
		HistView.SuspendLayout()
        If DList.SelectedIndex >= 0 AndAlso DList.items(DList.SelectedIndex) <> "" Then
            sofar = 0
            Label8.Visible = True
            buff = System.IO.File.ReadAllText(System.Windows.Forms.Application.StartupPath & "\logs\" & ConnectedSite.SSname & "\" & DList.items(DList.SelectedIndex))
            size = buff.Length
            Do While buff.Length > 0
                piece = buff.Substring(0, CType(IIf(size - sofar > 32768, 32768, size - sofar), Integer))
                buff = buff.Substring(CType(IIf(size - sofar > 32768, 32768, size - sofar), Integer))
                sofar += Len(piece)
                addText(piece, 6, 2)
                Label8.Text = "Loading (" & ((sofar * 100) / size).ToString("00") & "%)"
                ' DoEvents lets the form repaint the progress label between pieces.
                System.Windows.Forms.Application.DoEvents()
            Loop 
        End If
		HistView.ResumeLayout()
		Label8.Visible = False
		HistView.Visible = True
	End Sub

    Private Sub BSeek_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BSeek.Click
        Dim F As Integer
        ' Looks after the current selection, so each click finds the next place; with none left
        ' nothing moves.
        F = HistView.Text.IndexOf(Tseek.Text, HistView.SelectionStart + HistView.SelectionLength)
        If F >= 0 Then
            ' Focused, so that the selection shows.
            HistView.Focus()
            HistView.Select(F, Len(Tseek.Text))
            HistView.ScrollToCaret()
        End If
    End Sub

    Private Sub BFilter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BFilter.Click
        Dim theline As String
        If DList.SelectedIndex < 0 Then Exit Sub
        HistView.Text = ""
        ' Only the lines of the selected log that hold Tseek's text are replayed, through addText as
        ' DList_DoubleClick does, so each keeps its colours.
        For Each theline In Split(System.IO.File.ReadAllText(System.Windows.Forms.Application.StartupPath & "\logs\" & ConnectedSite.SSname & "\" & DList.Items(DList.SelectedIndex)), vbCrLf)
            If InStr(theline, Tseek.Text) > 0 Then
                addText(theline & vbCrLf, 6, 2)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Maps the position codes 0 to 15 to display names. Any other value gives "Unknown".
    ''' </summary>
    Private Function Get_Position(ByRef v As Integer) As String

        Select Case v

            Case 15
                Get_Position = "Jumping"

            Case 14
                Get_Position = "Flying"

            Case 13
                Get_Position = "Levitating"

            Case 12
                Get_Position = "Riding"

            Case 11
                Get_Position = "Standing"

            Case 10
                Get_Position = "Crawling"

            Case 9
                Get_Position = "Fighting"

            Case 8
                Get_Position = "Sitting"

            Case 7
                Get_Position = "Meditating"

            Case 6
                Get_Position = "Praying"

            Case 5
                Get_Position = "Resting"

            Case 4
                Get_Position = "Sleeping"

            Case 3
                Get_Position = "Stunned"

            Case 2
                Get_Position = "Incapacited"

            Case 1
                Get_Position = "Mortally Wounded"

            Case 0
                Get_Position = "Dead"

            Case Else
                Get_Position = "Unknown"


        End Select

    End Function
	
	Private Sub SStab1_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles SStab1.MouseUp
		' Gives the focus back to Text1 after a tab click.
		Text1.Focus()
	End Sub

	Private Sub Label11_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label11.DoubleClick
		FRM_DBG.Visible = Not FRM_DBG.Visible
	End Sub
	
	''' <summary>
	''' Opens the named file from "Gtriggers" when _Option1_1 is checked, otherwise from "triggers".
	''' Lines starting FLAG go to the flags box, and PATTERN or ACTION lines go to the body, matched
	''' case-insensitively. All other lines are skipped.
	''' </summary>
	Private Sub TList_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TList.DoubleClick
		Dim Fread As String
		Dim file As Integer
		txtTRGBody.Text = ""
		TxtTrgFlags.Text = ""
		txtTRGLabel.Text = ""
        If TList.SelectedIndex >= 0 AndAlso TList.items(TList.SelectedIndex) <> "" Then
            txtTRGLabel.Text = TList.items(TList.SelectedIndex)
            file = FreeFile
            FileOpen(file, System.Windows.Forms.Application.StartupPath & "\" & IIf(_Option1_1.Checked, "G", "") & "triggers\" & TList.items(TList.SelectedIndex), OpenMode.Input, OpenAccess.Default, OpenShare.Shared)
            Do Until EOF(file)
                Fread = LineInput(file)
                If (UCase(Strings.Left(Fread, 4)) = "FLAG") Then
                    TxtTrgFlags.Text = TxtTrgFlags.Text & Fread & vbCrLf
                End If
                If ((UCase(Strings.Left(Fread, 7)) = "PATTERN") Or (UCase(Strings.Left(Fread, 6)) = "ACTION")) Then
                    txtTRGBody.Text = txtTRGBody.Text & Fread & vbCrLf
                End If
            Loop
            FileClose(file)
        End If
	End Sub

	Private Sub mList_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Mlist.DoubleClick
		Dim Fread As String
		Dim file As Integer
		txtMacrosLabel.Text = ""
		txtMacrosCommands.Text = ""
		If Mlist.SelectedIndex >= 0 AndAlso Mlist.Items(Mlist.SelectedIndex).ToString <> "" Then
			txtMacrosLabel.Text = Mlist.Items(Mlist.SelectedIndex).ToString
            file = FreeFile()

            ' The override subfolder is used only when there is an OverRide and the header is not
            ' "Main".
            FileOpen(file, System.Windows.Forms.Application.StartupPath & "\macros\" & CStr(IIf(MListName.Text <> "Main" And OverRide <> "", OverRide & "\", "")) & Mlist.Items(Mlist.SelectedIndex), OpenMode.Input, OpenAccess.Default, OpenShare.Shared)
            Do Until EOF(file)
                Fread = LineInput(file)
                txtMacrosCommands.Text = txtMacrosCommands.Text & Fread
                ' No CRLF is added after the last line, so the box holds the file's lines without
                ' a trailing break.
                If Not EOF(file) Then
                    txtMacrosCommands.Text = txtMacrosCommands.Text & vbCrLf
                End If
            Loop
            FileClose(file)
		End If
	End Sub

    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        ' Turns off WinForms' cross-thread check, so controls can be touched from threads other
        ' than the UI thread without an exception.
        System.Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        info1_0(POSITION) = 100
        info1_1(POSITION) = 60
        info1_2(POSITION) = 12

        info1_0(MONEY) = 100
        info1_1(MONEY) = 60
        info1_2(MONEY) = ""

        info1_0([CLASS]) = 100
        info1_1([CLASS]) = 40
        info1_2([CLASS]) = 40

        info1_0(TOT_MOVES) = 100
        info1_1(TOT_MOVES) = 40
        info1_2(TOT_MOVES) = 40

        info1_0(MORTAL_CURRENT) = 100
        info1_1(MORTAL_CURRENT) = 40
        info1_2(MORTAL_CURRENT) = 40

        info1_0(IMMORTAL_CURRENT) = 100
        info1_1(IMMORTAL_CURRENT) = 40
        info1_2(IMMORTAL_CURRENT) = 40

        info1_0(HP) = 1
        info1_1(HP) = 1
        info1_2(HP) = 1

        info1_2(MOVES) = 1
        info1_2(MANA) = 1
        info1_2(AUTO_UP) = 1
        info1_2(TREE_FOR_100) = 1
        info1_0(MANA) = 1
        info1_1(MANA) = 1
        info1_0(MOVES) = 1
        info1_1(MOVES) = 1
        info1_0(AUTO_UP) = 1
        info1_1(AUTO_UP) = 1
        info1_0(TREE_FOR_100) = 1
        info1_1(TREE_FOR_100) = 1

        info1_0(MONEY) = 100
        info1_1(MONEY) = 0
        info1_2(MONEY) = ""

        ' Each BAR takes its rectangle from a layout control and receives the same three info1
        ' arrays. Because arrays are reference types, all bars share them.
        All_Bars(HP) = New BAR(_Info1_7.Left - _Info1_7.Width, _Info1_7.Top, _Info1_7.Width, _Info1_7.Height, 1, HP, Panel2, info1_0, info1_1, info1_2)

        All_Bars(MANA) = New BAR(_Info1_9.Left - _Info1_9.Width, _Info1_9.Top, _Info1_9.Width, _Info1_9.Height, 1, MANA, Panel2, info1_0, info1_1, info1_2)

        All_Bars(MOVES) = New BAR(_Info1_11.Left - _Info1_11.Width, _Info1_11.Top, _Info1_11.Width, _Info1_11.Height, 1, MOVES, Panel2, info1_0, info1_1, info1_2)

        All_Bars(AUTO_UP) = New BAR(_Info1_13.Left - _Info1_13.Width, _Info1_13.Top, _Info1_13.Width, _Info1_13.Height, 1, AUTO_UP, Panel2, info1_0, info1_1, info1_2)

        All_Bars(TREE_FOR_100) = New BAR(_Info1_15.Left - _Info1_15.Width, _Info1_15.Top, _Info1_15.Width, _Info1_15.Height, 1, TREE_FOR_100, Panel2, info1_0, info1_1, info1_2)


        All_Bars(POSITION) = New BAR(MSMP_Position.Left, MSMP_Position.Top + MSMP_Position.Height, MSMP_Position.Width, MSMP_Position.Height, 2, POSITION, Panel1, info1_0, info1_1, info1_2)

        All_Bars(MONEY) = New BAR(_XInfo_4.Left, _XInfo_4.Top + _XInfo_4.Height, _XInfo_4.Width, _XInfo_4.Height, 4, MONEY, Panel2, info1_0, info1_1, info1_2)

        All_Bars([CLASS]) = New BAR(_Label5_32.Left + _Label5_32.Width, _Label5_32.Top, 40, _Label5_32.Height, 3, [CLASS], Panel2, info1_0, info1_1, info1_2)


        All_Bars(TOT_MOVES) = New BAR(_Label5_33.Left + _Label5_33.Width, _Label5_33.Top, 40, _Label5_33.Height, 3, TOT_MOVES, Panel2, info1_0, info1_1, info1_2)

        All_Bars(MORTAL_CURRENT) = New BAR(_Label5_34.Left + _Label5_34.Width, _Label5_34.Top, 40, _Label5_34.Height, 3, MORTAL_CURRENT, Panel2, info1_0, info1_1, info1_2)


        All_Bars(IMMORTAL_CURRENT) = New BAR(_Label5_14.Left + _Label5_14.Width, _Label5_14.Top, 40, _Label5_14.Height, 3, IMMORTAL_CURRENT, Panel2, info1_0, info1_1, info1_2)

        CTV = True
        ' The loop runs through NBWINDOWS inclusive, so every window starts at colour 7, not bold,
        ' with Ink on and an empty Chunk.
        For i = 0 To NBWINDOWS
            WAT(i).LastColor = 7
            WAT(i).LastBold = False
            WAT(i).LastBackground = 0
            WAT(i).LastUnderline = False
            WAT(i).LastBlink = False
            WAT(i).LastReverse = False
            WAT(i).Ink = True
            WAT(i).AddingPosition = 0
            WAT(i).Chunk = ""

        Next

        SStab1.SelectedIndex = INFO_WINDOW
        ToolsTabs.SelectedIndex = T_T
        InfoTabs.SelectedIndex = I_PROMPT
        CurrentDay = DateAndTime.Today

        refresh_triggers()

        Bulk.Hide()
        For i = 0 To 99
            localFlags(i) = False

        Next
        Randomize(DateAndTime.Timer)
        FillTSite(ListServers)

        ' If ListServers was never allocated, UBound raises. The handler sets i to -1 and resumes
        ' at the next line, so the combo box is left empty.
        On Error GoTo exit_
        i = UBound(ListServers)
        On Error GoTo 0
        CB_Connections.Items.Clear()
        If (i <> -1) Then
            For i = LBound(ListServers) To UBound(ListServers)
                CB_Connections.Items.Add(ListServers(i).SName)
            Next
            CB_Connections.SelectedIndex = 0
        End If

        ' Runs the same handlers as these buttons so the lists and editors start filled in.
        brefresh_Click(brefresh, New System.EventArgs())
        brefresh2_Click(brefresh2, New System.EventArgs())
        brefresh3_Click(brefresh3, New System.EventArgs())
        btnTRGNew_Click(btnTRGNew, New System.EventArgs())
        btnmacrosNew_Click(BTNMacrosNew, New System.EventArgs())
        ' Keeps the normal path from falling into the error handler below.
        Exit Sub
exit_:
        i = -1
        Resume Next
    End Sub


    ''' <summary>
    ''' Each .trigger file takes a new slot. Its leading FLAGn=value lines are read first. Then each
    ''' block of PATTERNn lines followed by an action line fills one entry. Each further block
    ''' becomes another part with the same Name, PartNumber 2, 3, and so on, and a copy of the
    ''' flags. The first slot reuses index 0 from refresh_triggers, and later slots grow the array
    ''' by one.
    ''' </summary>
    Private Sub Load_triggers(ByRef tabTriggers() As Trigger, ByRef nbTriggersInTab As Integer, ByRef TriggersPath As String)

        Dim buff As String
        Dim file As Integer
        Dim i, j, i2, sauve As Integer
        Dim Firstname As String
        Dim F As String
        F = Dir$(System.Windows.Forms.Application.StartupPath & TriggersPath & "\*.trigger")

        Do Until F = ""
            nbTriggersInTab = nbTriggersInTab + 1
            If nbTriggersInTab > 1 Then
                ReDim Preserve tabTriggers(nbTriggersInTab - 1)
            End If
            tabTriggers(nbTriggersInTab - 1).Initialize()
            debug_print("loading trigger " & F & " from " & TriggersPath)


            tabTriggers(nbTriggersInTab - 1).Name = System.Windows.Forms.Application.StartupPath & TriggersPath & "\" & F
            tabTriggers(nbTriggersInTab - 1).PartNumber = 1

            file = FreeFile
            FileOpen(file, System.Windows.Forms.Application.StartupPath & TriggersPath & "\" & F, OpenMode.Input)
            Firstname = LineInput(file)

            i = 0
            tabTriggers(nbTriggersInTab - 1).Flags(i).nbFlags = 0
            Do Until (Strings.Left(Firstname, 4).ToUpper <> "FLAG")
                ' For "FLAG3=12", the index is 3 and 12 goes into FlagIndex(nbFlags + 1), so
                ' values are stored from 1 upward. Blank lines between flags are skipped.
                i = Integer.Parse(Firstname.Substring(4, Firstname.IndexOf("=") - 4))
                tabTriggers(nbTriggersInTab - 1).Flags(i).FlagIndex(tabTriggers(nbTriggersInTab - 1).Flags(i).nbFlags + 1) = Val(Mid(Firstname, InStr(Firstname, "=") + 1))

                tabTriggers(nbTriggersInTab - 1).Flags(i).nbFlags = tabTriggers(nbTriggersInTab - 1).Flags(i).nbFlags + 1

                Firstname = ""
                Do While ((Firstname = String.Empty) And (EOF(file) = False))
                    Firstname = LineInput(file)
                Loop
                If EOF(file) Then
                    Exit Do
                End If
            Loop
            ' nbFlags records the last flag index read, not how many flag lines there were.
            tabTriggers(nbTriggersInTab - 1).nbFlags = i
            sauve = nbTriggersInTab - 1

            Do Until EOF(file)
                i = 0
                tabTriggers(nbTriggersInTab - 1).Patterns(i).nbPredicates = 0
                Do While (UCase(Strings.Left(Firstname, 7)) = "PATTERN")
                    ' For "PATTERN2=foo", InStr finds "=" at 9, so Mid(...,8,1) gives "2" and
                    ' "foo" becomes the next predicate.
                    i = Integer.Parse(Mid(Firstname, 8, InStr(Firstname, "=") - 8))
                    tabTriggers(nbTriggersInTab - 1).Patterns(i).Predicates(tabTriggers(nbTriggersInTab - 1).Patterns(i).nbPredicates + 1) = Mid(Firstname, InStr(Firstname, "=") + 1)
                    tabTriggers(nbTriggersInTab - 1).Patterns(i).nbPredicates = tabTriggers(nbTriggersInTab - 1).Patterns(i).nbPredicates + 1
                    Firstname = LineInput(file)
                Loop
                tabTriggers(nbTriggersInTab - 1).nbPatterns = i

                ' The first line that is not a PATTERN line is taken as the action, keeping its
                ' text after "=" whatever its key.
                buff = Firstname
                tabTriggers(nbTriggersInTab - 1).Action = Mid(buff, InStr(buff, "=") + 1)
                ' Lines are skipped until the next PATTERN line, which starts another part, or
                ' until the end of the file.
                Do While ((EOF(file) = False) And (Not (UCase(Strings.Left(Firstname, 7)) = "PATTERN")))
                    Firstname = LineInput(file)
                Loop

                If (UCase(Strings.Left(Firstname, 7)) = "PATTERN") Then
                    If (nbTriggersInTab - sauve = 1) Then
                        debug_print("Found a parts , loading parts ")
                    End If
                    nbTriggersInTab = nbTriggersInTab + 1
                    If nbTriggersInTab > 1 Then
                        ReDim Preserve tabTriggers(nbTriggersInTab - 1)
                    End If
                    tabTriggers(nbTriggersInTab - 1).Initialize()
                    tabTriggers(nbTriggersInTab - 1).Name = tabTriggers(sauve).Name
                    tabTriggers(nbTriggersInTab - 1).PartNumber = nbTriggersInTab - sauve
                    tabTriggers(nbTriggersInTab - 1).nbFlags = tabTriggers(sauve).nbFlags
                    ' Only flag indexes 1 through nbFlags are copied into the new part.
                    For j = 1 To tabTriggers(sauve).nbFlags

                        tabTriggers(nbTriggersInTab - 1).Flags(j).nbFlags = tabTriggers(sauve).Flags(j).nbFlags
                        For i2 = 1 To tabTriggers(sauve).Flags(j).nbFlags

                            tabTriggers(nbTriggersInTab - 1).Flags(j).FlagIndex(i2) = tabTriggers(sauve).Flags(j).FlagIndex(i2)

                        Next

                    Next

                End If

            Loop
            If (nbTriggersInTab - sauve > 1) Then
                debug_print("Total parts loaded : " & (nbTriggersInTab - sauve))
            End If

            FileClose(file)
            F = Dir$()
        Loop
        FlagsForm.cb = Me
        ' Showing and at once hiding runs the flags form's load step without leaving it on screen.
        FlagsForm.Show()
        FlagsForm.Hide()
    End Sub

    Private Sub refresh_triggers()
        ' Arrays are reset to one slot with a count of zero, as Load_triggers expects. Macro
        ' variables are cleared too, so a reload also drops them.
        ReDim Variables(0)
        nbVariables = 0

        ReDim GTriggers(0)
        nbGTriggers = 0
        ReDim Triggers(0)
        nbTriggers = 0

        Load_triggers(Triggers, nbTriggers, "\triggers")
        Load_triggers(GTriggers, nbGTriggers, "\Gtriggers")
    End Sub



    Private Sub Form_Terminate()
        s.Disconnect()
    End Sub


    Private Sub MainForm_Closed(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Closed
        ' Disconnects only an open connection, then closes the two helper forms.
        If (s.Connected) Then
            s.Disconnect()
        End If

        FlagsForm.Close()
        Bulk.Close()
    End Sub

    Private Sub Queue_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Queue.Tick


        On Error Resume Next
        ' Rnd gives values in [0,1), so the next tick comes after 1 to 3000 ms.
        Queue.Interval = (Int(Rnd(1) * 3000) + 1)
        lastspam = ""
        ' Only dataq(1) is sent, and the count goes back to zero. The entry "###" ends the
        ' program.
        If nbdataq = 0 Then Exit Sub
        nbdataq = 0
        If dataq(1) = "###" Then End
        S_SendData(dataq(1))
    End Sub

    Private Sub Reload_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Reload.Click
        ' Reloading triggers also clears the macro variables.
        refresh_triggers()
    End Sub

End Class
