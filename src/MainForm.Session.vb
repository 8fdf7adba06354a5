Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Runs when the connection drops. It lets the user connect again and turns off the disconnect
	''' button.
	''' </summary>
	Private Sub s_CloseEvent(ByVal eventSender As System.Object, ByVal eventArgs As ConnectionEventArgs) Handles s.OnDisConnectionEvent
        CMD_CONNECT.Enabled = True
        CMD_DISCONNECT.Enabled = False
	End Sub
	
	Private Sub s_ConnectEvent(ByVal eventSender As System.Object, ByVal eventArgs As ConnectionEventArgs) Handles s.OnConnectionEvent
        ' Each site gets one log per day, named logs\<site>\H.yyyyMMdd.txt under the program
        ' folder. s_DataArrival2 and S_SendData append to this path, so it has to be set before
        ' any text arrives or is sent.
        Me.CurrentFileName = Application.StartupPath & "\logs\" & ConnectedSite.SSname & "\H." & Today.ToString("yyyyMMdd") & ".txt"
        ' The folder has to exist first: File.AppendAllText creates a missing file but not a
        ' missing folder.
        If System.IO.Directory.Exists(Application.StartupPath & "\logs\" & ConnectedSite.SSname) = False Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\logs\" & ConnectedSite.SSname)

        End If
		Text1.Focus()
		
		
		' The server entry is picked by the combo's selection at the moment the connection
		' completes.
		If ListServers(CB_Connections.SelectedIndex).MSMPSupport = True Then
			Dim req As String
            ' Each #n# placeholder becomes the character with code n. The result is Chr(24), then
            ' four comma-separated commands each ended by Chr(25), then Chr(26) and a line feed.
            ' This is the same framing that Digest and Analyze_Mud read back from the server.
            req = "#24#128,0,1#25#128,1,1#25#128,2,0#25#128,3,1#25##26##10#"
			req = Replace(req, "#24#", Chr(24))
			req = Replace(req, "#25#", Chr(25))
			req = Replace(req, "#26#", Chr(26))
			req = Replace(req, "#10#", Chr(10))
			' This goes straight to the socket rather than through S_SendData, so the request is
			' neither logged nor echoed in the main pane.
			s.Send(req)
			
		End If
		
	End Sub
	
	''' <summary>
	''' Incoming text flows through four steps. Digest strips and applies status frames, doGraphics
	''' swaps glyphs, and s_DataArrival2 then shows, logs and scans whatever is left. Every step
	''' changes x in place.
	''' </summary>
	Private Sub s_DataArrival(ByVal x As String)


        If s.Connected = False Then Exit Sub
        ' Frames are pulled out before doGraphics runs. As a result, Analyze_Mud sees frame
        ' contents exactly as received, and an unfinished frame is held in c in raw form.
        Call Digest(x, True)
        Call doGraphics(x)
		
		' If the arrival held nothing but frames, nothing is shown, logged or checked against
		' triggers.
		If x.Length > 0 Then Call s_DataArrival2(x)
		
	End Sub
	
	''' <summary>
	''' Each Replace swaps one received character for a box-drawing or shading glyph that the pane's
	''' font can show. None of the output glyphs is a source of a later pair, so the order of the
	''' pairs does not matter.
	''' </summary>
	Private Sub doGraphics(ByRef x As String)
		'turn some graphical characters into visible characters for windows font
		x = x.Replace("Ä", "─")
		x = x.Replace("Â", "┬")
		x = x.Replace("³", "│")
		x = x.Replace("Ú", "┌")
		x = x.Replace("¿", "┐")
		x = x.Replace("Ã", "├")
		x = x.Replace("À", "└")
		x = x.Replace("Å", "┼")
		x = x.Replace("´", "┤")
		x = x.Replace("Á", "┴")
		x = x.Replace("Ù", "┘")
		x = x.Replace("É", "╔")
		x = x.Replace("Í", "═")
		x = x.Replace("º", "║")
		x = x.Replace("»", "╗")
		x = x.Replace("¹", "╣")
		x = x.Replace("È", "╚")
		x = x.Replace("Ì", "╠")
		x = x.Replace("¼", "╝")
		x = x.Replace("è", "Ф")
		x = x.Replace("±", "░")
		x = x.Replace("Þ", "▐")
		x = x.Replace("Ý", "▌")
		
	End Sub
	
	''' <summary>
	''' Removes every frame that runs from Chr(24) to the next Chr(26) and passes its inner text to
	''' Analyze_Mud when apply is True. A frame with no end yet is cut off and kept in the field c
	''' for the next arrival.
	''' </summary>
	Private Sub Digest(ByRef X As String, ByRef apply As Boolean)
		Dim startpos As Integer
		Dim endpos As Integer
		
		' Any frame start left over from the previous arrival is joined back on here, so a frame
		' split across two reads is parsed whole.
		X = c & X
		
		c = ""
		
		startpos = X.IndexOf(Chr(24))
        While startpos >= 0
            ' The end marker is searched for only after the start, so a frame is the shortest span
            ' from a Chr(24) to the next Chr(26).
            endpos = X.IndexOf(Chr(26), startpos + 1)
            If endpos < 0 Then
                ' Everything from the unclosed start to the end is held back, and none of it is
                ' shown. Setting startpos to -1 ends the loop.
                c = X.Substring(startpos)
                X = X.Substring(0, startpos)
                startpos = -1
            Else
                If apply Then Call Analyze_Mud(X.Substring(startpos + 1, endpos - startpos - 1))
                ' The frame and both of its markers are removed. For example, "ab" & Chr(24) &
                ' "1,3,50" & Chr(25) & Chr(26) & "cd" sends "1,3,50" & Chr(25) to Analyze_Mud and
                ' leaves "abcd". The next search then starts again from the beginning of the
                ' shortened text.
                X = X.Substring(0, startpos) & X.Substring(endpos + 1)
                startpos = X.IndexOf(Chr(24))
            End If
        End While

    End Sub

	''' <summary>
	''' Splits a frame body into commands, each of which ends with Chr(25). Any text after the last
	''' Chr(25) is dropped, and a body with no Chr(25) gives no commands at all.
	''' </summary>
	Private Sub Analyze_Mud(ByRef m As String)
        Dim first As Integer
        first = 1
        Dim ptra As Integer
        ptra = InStr(m, Chr(25))
		While (ptra <> 0)
			' The separator itself is excluded. If two separators sit side by side, an empty
			' command is passed on, and its failed TryParse makes Analyze_Mud_Cmd return.
			Call Analyze_Mud_Cmd(Mid(m, first, ptra - first))
			first = ptra + 1
			ptra = InStr(ptra + 1, m, Chr(25))
		End While
		
	End Sub
	
	''' <summary>
	''' A command has the form "type,index,value". Type 1 carries a whole number for info1_1 and its
	''' labels and bars, type 2 carries text for info2, and any other type is ignored.
	''' </summary>
	Private Sub Analyze_Mud_Cmd(ByRef cmd As String)
		Dim val_value As Integer
		Dim valtype As Integer
        Dim ValtypeString As String
        Dim valbar As Integer
        Dim numericValue As Integer
        ' Only the first three parts are used. For "2,2,Smith, Bob", the stored value is "Smith"
        ' and the rest is dropped.
        Dim parts() As String = cmd.Split(","c)
        If Not Int32.TryParse(parts(0), valtype) Then Exit Sub
		If valtype = 1 Then
            If parts.Length < 3 Then Exit Sub
            If Not Int32.TryParse(parts(1), valbar) Then Exit Sub
            ' The index must fall within info1_1, so a number from the server cannot write past
            ' the array.
            If valbar < 0 OrElse valbar > info1_1.GetUpperBound(0) Then Exit Sub
			ValtypeString = parts(2)
            Try
                ' CInt raises InvalidCastException for text that is not a number and
                ' OverflowException for one outside the Integer range. In either case the command
                ' is dropped before anything is stored.
                numericValue = CInt(ValtypeString)
            Catch ex As InvalidCastException
                Exit Sub
            Catch ex As OverflowException
                Exit Sub
            End Try
            ' The raw text is stored at the stat index. Review then stores the parsed value at the
            ' bar slot it picks.
            info1_1(valbar) = ValtypeString
            Call Review(info1_0, info1_1, info1_2, valbar, val_value, numericValue)
            ' val_value is the bar slot that Review chose, and the draw is skipped when that slot
            ' holds no bar.
            If All_Bars(val_value) IsNot Nothing Then
                All_Bars(val_value).DrawMe()
            End If
        ElseIf valtype = 2 Then
            If parts.Length < 3 Then Exit Sub
            If Not Int32.TryParse(parts(1), valbar) Then Exit Sub
            If valbar < 0 OrElse valbar > info2.GetUpperBound(0) Then Exit Sub
            ValtypeString = parts(2)
            info2(valbar) = ValtypeString
            Call Review2(info2, valbar)
		End If
	End Sub
    ''' <summary>
    ''' Applies a type-2 text value to its label. Field 1 also feeds the money bar, and Review's
    ''' case 21 reads info2(1) as well.
    ''' </summary>
    Private Sub Review2(ByRef X() As String, ByRef f As Integer)

        Select Case f
            Case 0
                _Info2_0.Text = X(f)

            Case 1
                ' When field 0 is "None", field 1 is forced to "None" too, whatever the server
                ' sent for it.
                If X.GetValue(0).ToString = "None" Then
                    X.SetValue("None", 1)
                End If
                ' MainForm_Load creates All_Bars(MONEY), so this draw has a bar to work on.
                info1_2(MONEY) = X(1)
                All_Bars(MONEY).DrawMe()
            Case 2
                MSMP_Name.Text = X(f)
            Case 3
                MSMP_Class.Text = X(f)
            Case 4
                MSMP_RACE.Text = X(f)

        End Select


    End Sub


    ''' <summary>
    ''' Maps a stat number f to its label and, for bar stats, writes into the arrays that every BAR
    ''' was built with in MainForm_Load. d returns the bar slot to redraw, or 0 when no bar is
    ''' involved.
    ''' </summary>
    Private Sub Review(ByRef X_0() As String, ByRef X_1() As String, ByRef X_2 As String(), ByRef f As Integer, ByRef d As Integer, ByVal Value As Integer)
		' get info and make back up to display in bars
		
		Select Case f
			Case 0
				d = 0
				_Info1_0.Text = Value.ToString
			Case 1
				d = 0
				_Info1_1.Text = Value.ToString
			Case 2
				d = 0
				_Info1_2.Text = Value.ToString
			Case 3
				d = 0
				_Info1_3.Text = Value.ToString
			Case 4
				d = 0
				_Info1_4.Text = Value.ToString
			Case 5
				d = 0
				_Info1_5.Text = Value.ToString
			Case 6
				d = 0
				_Info1_6.Text = Value.ToString
            Case 7
                ' Odd stats 7 to 15 write X_0 at the bar's slot and also show the number. The even
                ' stat after each one writes X_2 at the same slot and shows nothing.
                d = HP
                X_0.SetValue(Value.ToString, HP)
                _Info1_7.Text = Value.ToString
            Case 8
                d = HP
                X_2.SetValue(Value.ToString, HP)
            Case 9
                d = MANA
                X_0.SetValue(Value.ToString, MANA)
                _Info1_9.Text = Value.ToString
            Case 10
                d = MANA
                X_2.SetValue(Value.ToString, MANA)
            Case 11
                d = MOVES
                X_0.SetValue(Value.ToString, MOVES)
                _Info1_11.Text = Value.ToString
            Case 12
                d = MOVES
                X_2.SetValue(Value.ToString, MOVES)
            Case 13
                d = AUTO_UP
                X_0.SetValue(Value.ToString, AUTO_UP)
                _Info1_13.Text = Value.ToString
            Case 14
                d = AUTO_UP
                X_2.SetValue(Value.ToString, AUTO_UP)
            Case 15
                d = TREE_FOR_100
                X_0.SetValue(Value.ToString, TREE_FOR_100)
                _Info1_15.Text = Value.ToString
            Case 16
                d = TREE_FOR_100
                X_2.SetValue(Value.ToString, TREE_FOR_100)
            Case 17
                d = 0
                _Info1_17.Text = Value.ToString
            Case 18
                d = 0
                _Info1_18.Text = Value.ToString
            Case 19
                X_2.SetValue(Value.ToString, POSITION)
                d = POSITION
            Case 20
                d = POSITION
                X_0.SetValue(100.ToString, POSITION)
                ' X_0 is fixed at 100, and X_1 takes the complement of the value. For example, a
                ' value of 30 stores "70".
                X_1.SetValue((100 - Value).ToString, POSITION)
            Case 21
                d = MONEY
                X_0.SetValue(100.ToString, MONEY)
                ' The value received is ignored here. The money bar takes its text from info2(1),
                ' which comes from a type-2 command.
                X_2.SetValue(info2(1), MONEY)
            Case 22
                d = 0
                ' Any non-zero value shows "<RP>", and zero shows "<>".
                _XInfo_3.Text = IIf(Value = 0, "<>", "<RP>").ToString
            Case 23
                d = 0
                _Info1_23.Text = Value.ToString
            Case 24, 25
                d = 0
                X_1.SetValue(Value.ToString, f)
                ' The label joins the latest 24 and 25 values, so 30 and 4 show "30 Y 4 M". A part
                ' not yet received shows whatever info1_1 held before.
                _XInfo_0.Text = X_1(24) & " Y " & X_1(25) & " M"
            Case 26
                d = 0
                X_1.SetValue(Value.ToString, f)
                ' The value is a count of inches split into feet and inches. For example, 70 gives
                ' 70 \ 12 = 5 and 70 Mod 12 = 10, shown as 5'10".
                _XInfo_1.Text = CStr((Value \ 12)) & "'" & CStr((Value Mod 12)) & """"
            Case 27
                d = 0
                _Info1_27.Text = Value.ToString
            Case 28
                d = 0
                ' 0 shows Good, 1 shows Neutral, and any other value shows Evil. Stat 29 uses the
                ' same thresholds for the label's colour.
                _XInfo_2.Text = IIf(Value = 0, "Good", IIf(Value = 1, "Neutral", "Evil")).ToString
            Case 29
                d = 0
                _XInfo_2.ForeColor = CType(IIf(Value = 0, Color.LightGreen, IIf(Value = 1, Color.Yellow, Color.Tomato)), Color)
            Case 30
                d = 0
                _Info1_30.Text = Value.ToString
            Case 31
                d = 0
                _Info1_31.Text = Value.ToString
            Case 32
                d = 0
                _Info1_32.Text = Value.ToString
            Case 33
                d = 0
                _Info1_33.Text = Value.ToString
            Case 34
                d = 0
                _Info1_34.Text = Value.ToString
            Case 35
                d = 0
                _Info1_35.Text = Value.ToString
            Case 36
                d = 0
                _Info1_36.Text = Value.ToString
            Case 37
                d = 0
                _Info1_37.Text = Value.ToString
            Case 38
                d = 0
                _Info1_38.Text = Value.ToString
            Case 39
                d = 0
                _Info1_39.Text = Value.ToString
            Case 40
                d = 0
                _Info1_40.Text = Value.ToString
            Case 41
                d = 0
                _Info1_41.Text = Value.ToString
            Case 42
                d = 0
                _Info1_42.Text = Value.ToString
            Case 43
                d = 0
                _Info1_43.Text = Value.ToString
            Case 44
                d = 0
                _Info1_44.Text = Value.ToString
            Case 45
                d = 0
                _Info1_45.Text = Value.ToString
            Case 46
                d = 0
                _Info1_46.Text = Value.ToString
            Case 47
                d = 0
                _Info1_47.Text = Value.ToString
            Case 48, 49, 50, 51
                ' The stat number itself is used as the bar slot, so a bar is redrawn only when
                ' All_Bars holds one at that number.
                d = f
                X_2.SetValue(Value.ToString, f)
                X_0.SetValue(100.ToString, f)
            Case 52
                d = 0
                ' Get_Position names values 0 to 15 and returns "Unknown" for anything else.
                MSMP_Position.Text = Get_Position(Value)
            Case 53
                d = 0
                _XInfo_4.Text = Get_Position(Value)
            Case 54
                d = 0
                _Info1_54.Text = Value.ToString
            Case 55
                d = 0
                _Info1_55.Text = Value.ToString
            Case Else
                ' Unlisted stats keep only the raw text that Analyze_Mud_Cmd stored.
                d = 0
        End Select

    End Sub
	
	''' <summary>
	''' Runs each trigger whose flags and patterns both match the text s. Flag groups and pattern
	''' groups are numbered from 1. A group matches when all of its members hold, and a trigger
	''' passes a test when any one group matches.
	''' </summary>
	Private Sub Scan_on_Triggers(ByRef TRG() As Trigger, ByRef nbtrg As Integer, ByRef s As String, ByRef X As String)
		Dim p As Integer
        Dim f As Integer
        Dim q As Integer
		Dim all_flags As Boolean
		Dim all_patterns As Boolean
		Dim realline As String
		
		
		
		
		For q = 0 To nbtrg - 1
            all_flags = True
			' With nbFlags at 0 this loop never runs, all_flags stays True, and the trigger is not
			' gated by flags.
			For p = 1 To TRG(q).nbFlags
				all_flags = True
				For f = 1 To TRG(q).Flags(p).nbFlags
					' Each entry is an index into localFlags, which MainForm_Load clears for
					' indices 0 to 99.
					all_flags = (all_flags And localFlags(TRG(q).Flags(p).FlagIndex(f)))
				Next 
				If all_flags Then Exit For
			Next 
			
			' all_flags is reset at the start of each group, so after the loop it reflects the
			' group that matched or, if none did, the last group tried.
			If Not all_flags Then GoTo thenext
			all_patterns = True
			For p = 1 To TRG(q).nbPatterns
				all_patterns = True
				For f = 1 To TRG(q).Patterns(p).nbPredicates
					' The test is a case-insensitive substring search. Group {"hits","you"}
					' matches "The orc HITS you". A trigger with no patterns matches every text it
					' is given.
					all_patterns = (all_patterns And (s.IndexOf(TRG(q).Patterns(p).Predicates(f), StringComparison.OrdinalIgnoreCase) >= 0))
				Next 
				If all_patterns Then Exit For
			Next 
			
			If Not all_patterns Then GoTo thenext
            ' Each "$*" in the action becomes the matched text with a space on each side.
            realline = Replace(TRG(q).Action, "$*", " " & s & " ")
			Call Execute(realline)
			
thenext: 
		Next 
	End Sub
	
    ''' <summary>
    ''' Shows the arrival, appends it to the day's log, and runs the triggers against it. Global
    ''' triggers see the whole arrival once, and the other triggers see it one line at a time.
    ''' </summary>
    Private Sub s_DataArrival2(ByRef X As String)
        Dim l As Integer
        Dim nbl As Integer
        Dim theline As String

        ' Source 0 makes addText parse ANSI colour codes and telnet commands. addText takes its
        ' text by value, so X is unchanged for logging and scanning.
        addText(X, 0, 0)

        Try
            IO.File.AppendAllText(CurrentFileName, X)
        Catch
            ' The log itself failed (no session yet, or its folder is gone), so the error goes to the
            ' debug pane.
            debug_print("ERROR : " & Err().Number & "/" & Err().Description & " on line " & Err().Source)
        End Try


        ' Because the whole arrival is passed, a "$*" in a global trigger's action can take in
        ' several lines.
        Scan_on_Triggers(GTriggers, nbGTriggers, X, X)

        ' Lines are split on CRLF within this arrival only. A line that arrives in two reads is
        ' therefore scanned as two separate pieces.
        nbl = lignes(X)
        For l = 1 To nbl
            theline = getline(X, l, True)
            Call Scan_on_Triggers(Triggers, nbTriggers, theline, X)


        Next l


    End Sub
    ''' <summary>
    ''' Esc hides the form. Enter runs the typed line through Execute and clears the box.
    ''' </summary>
    Private Sub Text1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		If KeyAscii = 27 Then
			Me.Hide()
		End If
		
		If KeyAscii = 13 Then
			' An empty entry becomes "\.", and S_SendData deletes every "\." before sending.
			If Text1.Text = "" Then Text1.Text = "\."
			Call Execute(Text1.Text)
			Text1.Text = ""
			KeyAscii = 0
		End If
		
		' Clearing KeyAscii marks the Enter as handled so the box does not act on it itself. Esc
		' is not marked this way.
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
	
	''' <summary>
	''' Returns line l, counted from 1, of s split on CRLF. If OnlyoneLine is False it returns
	''' everything from that line to the end. It returns "" when s has fewer lines than l.
	''' </summary>
	Function getline(ByVal s As String, ByVal l As Integer, ByRef OnlyoneLine As Boolean) As String
		On Error Resume Next
		Dim cr As Integer
		
		' Starting at -1 makes the first search begin at character 1. After that, cr always points
		' at the CR of the last break found, and the next line starts at cr + 2.
		cr = - 1
        While l > 1
            cr = InStr(cr + 2, s, vbCrLf)
            If cr <= 0 Then
                getline = ""
                Exit Function
            End If
            l = l - 1
        End While
        If OnlyoneLine Then
            Dim n As Integer
            n = InStr(cr + 2, s, vbCrLf)
            If n <= 0 Then
                getline = Mid(s, cr + 2)
            Else
                ' For "ab" & vbCrLf & "cd" and l = 1, cr = -1 and n = 3, so the result is Mid(s,
                ' 1, 2), which is "ab". For l = 2, cr = 3 and the result is "cd".
                getline = Mid(s, cr + 2, n - cr - 2)
            End If
        Else
            getline = Mid(s, cr + 2)
        End If

    End Function
	
	Function lignes(ByVal Y As String) As Integer
		Dim p As Integer
		
		' The count is the number of CRLFs plus one, so "" counts as 1 line. Text ending in CRLF
		' counts one extra, empty line, which s_DataArrival2 also scans.
		lignes = 1
        p = Y.IndexOf(vbCrLf)
        While p >= 0
            lignes = lignes + 1
            p = Y.IndexOf(vbCrLf, p + 1)
        End While
    End Function
	
	''' <summary>
	''' Sends X only while connected. The text is first logged and, unless it starts with Chr(255),
	''' shown in the main pane. X is changed in place.
	''' </summary>
	Sub S_SendData(ByRef X As String)
		
		If s.Connected = False Then Exit Sub
		
		' ";;" acts as a line separator inside a single command, so "n;;e" goes out as two lines.
		X = Replace(X, ";;", vbCrLf)
		X = Replace(X, "\.", "")

        Try
            IO.File.AppendAllText(CurrentFileName, X)
        Catch

        End Try

        ' Text starting with Chr(255) is a telnet reply built by InterpretTelnet and is not
        ' echoed, although it is still logged.
        If X(0) <> Chr(255) Then
            addText(X, 0, 1)
        End If
        s.Send(X)
		' DateAndTime.Timer is the number of seconds since midnight.
		lastcommandtimer = DateAndTime.Timer
	End Sub
	
	''' <summary>
	''' Appends to the queue, which is 1-based. Queue_Tick sends only dataq(1) and then resets
	''' nbdataq, so of several items queued between two ticks, only the first goes out.
	''' </summary>
	Sub s_queuedata(ByRef X As String)
		
		nbdataq = nbdataq + 1
        dataq(nbdataq) = X
	End Sub
	
	Sub S_SendDataNoSpam(ByRef X As String)
		
		' A repeat of the last text is dropped. Queue_Tick clears lastspam on every tick, so the
		' same text can go out again after the next tick.
		If X = lastspam Then Exit Sub
		lastspam = X
		Call S_SendData(X)
	End Sub
	
	''' <summary>
	''' Aseq runs from ESC up to the terminator letter that addText found. Only colour sequences and
	''' screen erase have an effect. H and K are accepted and do nothing.
	''' </summary>
	Private Sub InterpretAnsi(ByRef Aseq As String, ByRef window As Integer, ByRef WT As System.Windows.Forms.RichTextBox, ByRef source As Integer)
        Dim ansiText As String
		Dim p As Integer
		Dim termin As String
		
		' The terminator is upper-cased, so "m" reaches the "M" case.
		termin = UCase(VB.Right(Aseq, 1))
        Select Case termin

            Case "M"
                ' ESC, "[" and the final letter are stripped, leaving the parameters. For
                ' ESC[1;31m this gives "1;31", so InterpretSingle receives "1" and then "31".
                ansiText = Mid(Aseq, 3, Len(Aseq) - 3)
                p = InStr(ansiText, ";")
                While (p <> 0)
                    Call InterpretSingle(VB.Left(ansiText, p - 1), window)
                    ansiText = Mid(ansiText, p + 1)
                    p = InStr(ansiText, ";")
                End While
                Call InterpretSingle(ansiText, window)
            Case "H" 'cursor position set
            Case "K" 'erase line
            Case "J" 'erase screen
                ' Only live text (source 0) clears the pane. A log replay with source 2 ignores an
                ' erase-screen code.
                If source = 0 Then
                    WT.Text = ""
                    WAT(window).AddingPosition = 0

                End If

            Case Else
                debug_print("ANSI not supported " & Aseq)
        End Select
		
	End Sub
	
	''' <summary>
	''' Gives a readable telnet option name for the debug pane only.
	''' </summary>
	Private Function valopt(ByRef f As Integer) As String
        Select Case f
            Case 1
                valopt = " echo "
            Case 3
                valopt = " suppress go ahead "
            Case 5
                valopt = " status "
            Case 6
                valopt = " timing mark "
            Case 24
                valopt = " terminal type "
            Case 31
                valopt = " negotiate about window size "
            Case 32
                valopt = " terminal speed "
            Case 33
                valopt = " remote flow control "
            Case 34
                valopt = " linemode "
            Case 36
                valopt = " environment variables "
            Case Else
                valopt = "unknown valopt " & f
        End Select
		
	End Function
	
	''' <summary>
	''' t begins with IAC (Chr(255)). Each case removes the bytes it handled from the front of t, so
	''' addText's loop continues with the remainder. Options offered by the server get a reply
	''' through S_SendData.
	''' </summary>
	Private Sub InterpretTelnet(ByRef t As String, ByRef window As Integer)
		Dim z1 As Integer
		Dim firstSE As Integer
		Dim i As Integer
		
		' The byte after IAC selects the command. Two-byte commands drop 2 characters, and WILL,
		' WONT, DO and DONT drop 3.
		z1 = Asc(t.Substring(1, 1))
		'The escape codes start with IAC (#255)
		
		debug_print("SERVER:  IAC ;")
		
		Select Case z1
			Case 240 'F0     SE     end of subnegotiation (ignored here)
				debug_print(" Suboption End  ")
				t = t.Substring(2)
			Case 241 'F1     NOP    (ignored)
				debug_print(" NOP ")
				t = t.Substring(2)
			Case 242 'F2     DATA MARK
				debug_print(" DM  ")
				t = t.Substring(2)
			Case 243 'F3     BREAK   Not supported
				debug_print(" BRK ")
				t = t.Substring(2)
			Case 244 'F4     Interrupt Process
				debug_print(" IP  ")
				t = t.Substring(2)
			Case 247 'F7     ERASE CHARACTER
				debug_print(" EC  ")
				t = t.Substring(2)
			Case 248 'F8     ERASE LINE
				debug_print(" EL ")
				t = t.Substring(2)
			Case 249 'F9     GO AHEAD    is used at the end of prompt
				debug_print(" GA  ")
				t = t.Substring(2)
			Case 251 'FB     WILL
                ' 1 echo 3 suppres GO AHEAD 5 STATUS 6 TIMING mark 24 terminal type
                ' 31 negociate about window size 32 terminal speed 33 remote flow control
                ' 34 linemode 36 environment variables

                debug_print(" WILL ;")
                z1 = Asc(t.Substring(2, 1))
                Call debug_print(valopt(z1))


                t = t.Substring(3)

                ' Unlike the other three branches, WILL sends nothing back. This line only writes
                ' debug text.
                debug_print("ME     : IAC; DO ;" & valopt(z1))
                ' While Ink is False, addText appends nothing to this window. WONT echo or DO echo
                ' turns output back on.
                If z1 = 1 Then  ' do echo
                    WAT(window).Ink = False
                End If

            Case 252 'FC     WONT


                debug_print(" WONT ;")
                z1 = Asc(t.Substring(2, 1))
                Call debug_print(valopt(z1))
                t = t.Substring(3)

                debug_print("ME     : IAC; DONT ;" & valopt(z1))

                S_SendData(Chr(255) & Chr(254) & Chr(z1))

                If z1 = 1 Then  ' do echo
                    WAT(window).Ink = True
                End If


            Case 253 'FD     DO
                debug_print(" DO ;")

                z1 = Asc(t.Substring(2, 1))
                Call debug_print(valopt(z1))

                If z1 = 1 Then  ' do echo
                    WAT(window).Ink = True
                End If
                debug_print("ME     : IAC; WILL ;" & valopt(z1))

                ' Every option the server asks for with DO is accepted with WILL.
                S_SendData(Chr(255) & Chr(251) & Chr(z1))

                t = t.Substring(3)
            Case 254    'IAC DONT

                debug_print(" DONT ;")

                z1 = Asc(t.Substring(2, 1))
                Call debug_print(valopt(z1))
                If z1 = 1 Then
                    WAT(window).Ink = False
                End If

                t = t.Substring(3)
                debug_print("ME     : IAC; WONT ;" & valopt(z1))

                S_SendData(Chr(255) & Chr(252) & Chr(z1))

            Case 250 'begin suboption (ignored)
                debug_print(" Suboption Begin ;")
                z1 = Asc(t.Substring(2, 1))
                Call debug_print(valopt(z1) & ";")
                ' The search runs from the start of t, so it finds the first IAC SE after this
                ' subnegotiation begins.
                firstSE = t.IndexOf(Chr(255) & Chr(240))
                ' Without its end marker yet, the rest waits in Chunk for the next arrival.
                If firstSE < 0 Then
                    WAT(window).Chunk = t
                    t = ""
                    Exit Sub
                End If
                For i = 3 To firstSE - 1
                    debug_print(" Data(" & Asc(t.Substring(i, 1)) & ") ;")
                Next i
                ' t keeps the IAC SE, so the next pass of addText's loop handles it as case 240
                ' and removes it.
                t = t.Substring(firstSE)
                debug_print(" ")

            ' IAC IAC, which stands for a data byte of 255, also lands here, and both characters
            ' are dropped.
            Case Else
                debug_print("unknown iac command " & z1)
                t = t.Substring(2)
        End Select

    End Sub

	''' <summary>
	''' Applies one ANSI colour parameter to the window's saved style. addText reads LastColor and
	''' LastBold for the text that follows.
	''' </summary>
	Private Sub InterpretSingle(ByRef Sing As String, ByRef window As Integer)
		Dim p As Integer
		If VB.Len(Sing) = 1 Then
            Select Case Sing
                Case "0"
                    ' A reset sets the colour to 0, which getAnsiColor shows as LightGray in both
                    ' tables. The background is left unchanged.
                    WAT(window).LastColor = 0
                    WAT(window).LastBold = False
                    WAT(window).LastUnderline = False
                    WAT(window).LastBlink = False
                    WAT(window).LastReverse = False
                Case "1"
                    WAT(window).LastBold = True
                Case "3"
                Case "4"
                    WAT(window).LastUnderline = True
                Case "5"
                    WAT(window).LastBlink = True
                Case "7"
                    WAT(window).LastReverse = True
                Case "8"
                Case "9"
                Case Else
                    debug_print("unknown SING :" & Sing)
            End Select
        End If

        If Sing.Length = 2 Then
            ' For two-digit codes the second digit is the value. "31" sets the colour to 1, "41"
            ' sets the background to 1, and "22" turns bold off.
            p = Int32.Parse(CStr(Sing(1)))

            Select Case Sing(0).ToString
                Case "2"
                    Select Case p
                        Case 2
                            WAT(window).LastBold = False
                        Case 3
                        Case 4
                            WAT(window).LastUnderline = False
                        Case 5
                            WAT(window).LastBlink = False
                        Case 7
                            WAT(window).LastReverse = False
                        Case 6
                        Case 8
                    End Select
                Case "3"
                    WAT(window).LastColor = p
                Case "4"
                    WAT(window).LastBackground = p
                Case Else
                    debug_print("unknown SING/DBL " & Sing)
            End Select
        End If

    End Sub
	
	''' <summary>
	''' Maps colour index i to a bright colour when b (bold) is True and to a darker one otherwise.
	''' An index outside 0 to 7 is logged and returns the default Color value.
	''' </summary>
	Private Function getAnsiColor(ByRef i As Integer, ByRef b As Boolean) As System.Drawing.Color
		If b = True Then
			Select Case i
				Case 0
					getAnsiColor = Color.LightGray
				Case 1
					getAnsiColor = Color.Red
				Case 2
					getAnsiColor = Color.Lime
				Case 3
					getAnsiColor = Color.Yellow
				Case 4
					getAnsiColor = Color.Blue
				Case 5
					getAnsiColor = Color.Magenta
				Case 6
					getAnsiColor = Color.Cyan
				Case 7
					getAnsiColor = Color.White
				Case Else
					debug_print("unknown color " & i)
			End Select
			Exit Function
		End If
		
		' In the normal table, 0 and 7 both give LightGray.
		Select Case i
			Case 0
                getAnsiColor = Color.LightGray
			Case 1
				getAnsiColor = Color.Brown
			Case 2
                getAnsiColor = Color.ForestGreen
			Case 3
                getAnsiColor = Color.Olive
			Case 4
                getAnsiColor = Color.MediumBlue
			Case 5
                getAnsiColor = Color.DarkMagenta
			Case 6
                getAnsiColor = Color.DarkTurquoise
			Case 7
                getAnsiColor = Color.LightGray
			Case Else
                debug_print("unknown color " & i)
		End Select
	End Function
	
	
	''' <summary>
	''' Appends X to the debug pane, but only while DebugInfo is checked.
	''' </summary>
	Private Sub debug_print(ByVal X As String)
		Dim l As Boolean
		If DebugInfo.CheckState <> CheckState.Checked Then Exit Sub
		l = True
		' A trailing ";" is removed and the line break is left off, so the next call continues on
		' the same line. InterpretTelnet builds its multi-part lines this way.
		If VB.Right(X, 1) = ";" Then
            X = VB.Left(X, Len(X) - 1)
            l = False
		End If
		If l = True Then
			DBGWindow.Text = DBGWindow.Text & X & vbCrLf
		Else
			DBGWindow.Text = DBGWindow.Text & X
		End If
        ' The caret is moved to the end so that the newest text stays in view.
        DBGWindow.Select(DBGWindow.Text.Length, 0)
	End Sub
	
End Class
