' Edits a list of site records held in the array t. Load fills it through FillTSite and lists each
' name. Selecting a name copies that record into the text boxes and check boxes, Add stores the
' boxes back as a new or replaced record, Delete removes the selected one, and OK writes every
' record to CONN.ZIG. SitesList is rebuilt from t after each change, so list position i matches
' t(i), which Add and Delete rely on.
Option Strict Off
Option Explicit On
Friend Class DLG_SiteMan
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Default instance returned by DefInstance; m_InitializingDefInstance tells the constructor it
    ''' is being built for that role.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As DLG_SiteMan
    Private Shared m_InitializingDefInstance As Boolean
	''' <summary>
	''' Site records in the same order as SitesList; unallocated until FillTSite or the first Add
	''' sizes it.
	''' </summary>
	Dim t() As TSite

    Public Sub New()
        MyBase.New()
        ' A new form claims the default slot only if none exists and it is being created by
        ' DefInstance or is the type declaring the program's entry point; errors from that check
        ' are ignored.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly().EntryPoint.DeclaringType Is Me.GetType() Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As DLG_SiteMan
        Get
            ' Recreates the form when none exists or the previous one was disposed, so callers get
            ' a usable instance.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New DLG_SiteMan()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As DLG_SiteMan)
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub CMD_Close_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CMD_Close.Click
        Me.Close()
    End Sub

    Private Sub CMD_SiteDelete_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CMD_SiteDelete.Click
        Dim OL As Integer
        Dim i As Integer

        If SitesList.SelectedIndex < 0 Then Exit Sub
        ' The last remaining record cannot be deleted: with LBound 0 and UBound 0 the difference
        ' is 0.
        If UBound(t) - LBound(t) < 1 Then Exit Sub

        OL = SitesList.SelectedIndex

        ' Shifts each later record down one place over the selected one. Example: with four sites
        ' and index 1 selected, t(2) moves to t(1) and t(3) to t(2), then the ReDim below keeps
        ' t(0) to t(2).
        For i = SitesList.SelectedIndex To SitesList.Items.Count - 2
            t(i).SName = t(i + 1).SName
            t(i).SSname = t(i + 1).SSname
            t(i).SAP = t(i + 1).SAP
            t(i).SDescription = t(i + 1).SDescription
            t(i).SDns = t(i + 1).SDns
            t(i).SDnsAlternate = t(i + 1).SDnsAlternate
            t(i).SDP = t(i + 1).SDP

            t(i).MSMPShowPrompt = t(i + 1).MSMPShowPrompt
            t(i).MSMPSupport = t(i + 1).MSMPSupport
        Next

        SitesList.Items.Clear()
        Do While SitesList.Items.Count <> 0
            SitesList.Items.RemoveAt(1)
        Loop

        ReDim Preserve t(UBound(t) - LBound(t) - 1)

        For i = LBound(t) To UBound(t)
            SitesList.Items.Add((t(i).SName))
        Next

        ' Keeps the selection near the removed item; deleting the last of four (index 3) leaves
        ' three items and selects index 2.
        If OL >= SitesList.Items.Count Then OL = SitesList.Items.Count - 1
        If SitesList.Items.Count <> 0 Then SitesList.SelectedIndex = OL
    End Sub

    Private Sub CMD_SiteAdd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CMD_SiteAdd.Click
        Dim i As Integer

        ' Names act as keys: a matching name stops the loop at that record so it is overwritten;
        ' otherwise i ends at the item count and the array grows by one slot there.
        For i = 0 To SitesList.Items.Count - 1
            If t(i).SName = TXT_SiteName.Text Then Exit For
        Next
        If i >= SitesList.Items.Count Then
            ReDim Preserve t(i)
        End If

        t(i).SName = TXT_SiteName.Text
        t(i).SSname = TXT_SSName.Text
        ' Val reads the leading number of the text, so "8080x" gives 8080 and text with no number
        ' gives 0.
        t(i).SAP = Val(TXT_Aport.Text)
        t(i).SDescription = TXT_Desc.Text
        t(i).SDns = TXT_DNSIP.Text
        t(i).SDnsAlternate = TXT_DnsIPAlternate.Text
        t(i).SDP = Val(TXT_Dport.Text)

        t(i).MSMPSupport = CHK_MSMPSupport.Checked
        t(i).MSMPShowPrompt = CHK_MSMPShowPrompt.Checked

        SitesList.Items.Clear()
        Do While SitesList.Items.Count <> 0
            SitesList.Items.RemoveAt(1)
        Loop

        For i = LBound(t) To UBound(t)
            SitesList.Items.Add((t(i).SName))
        Next
    End Sub

    Private Sub DLG_SiteMan_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        FillTSite(t)

        ' LBound raises an error when FillTSite left the array unallocated; the handler sets i to
        ' -1 and resumes, so the list stays empty.
        On Error GoTo nosites
        i = LBound(t)
        On Error GoTo 0

        If i = -1 Then Exit Sub
        For i = LBound(t) To UBound(t)
            SitesList.Items.Add((t(i).SName))
        Next
        Exit Sub
nosites: i = -1
        Resume Next
    End Sub

    Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
        Dim i As Integer
        Dim f1 As Integer

        ' DoEvents lets the saving notice paint before the file is written.
        frmSaved.Visible = True
        Application.DoEvents()

        ' Removes any previous file so the output replaces it.
        If Dir(Application.StartupPath & "\CONN.ZIG") <> "" Then Kill(Application.StartupPath & "\CONN.ZIG")
        f1 = FreeFile()
        FileOpen(f1, Application.StartupPath & "\CONN.ZIG", OpenMode.Output)

        ' With no records, LBound fails and control jumps to nota, which still closes the file,
        ' leaving it empty.
        On Error GoTo nota
        For i = LBound(t) To UBound(t)
            PrintLine(f1, "SITE=" & t(i).SName)
            PrintLine(f1, "SSNA=" & t(i).SSname)
            PrintLine(f1, "SDNS=" & t(i).SDns)
            PrintLine(f1, "SDNA=" & t(i).SDnsAlternate)
            PrintLine(f1, "SDP_=" & CStr(t(i).SDP))
            PrintLine(f1, "SAP_=" & CStr(t(i).SAP))

            PrintLine(f1, "MSMP=" & CStr(t(i).MSMPSupport))
            PrintLine(f1, "MPRO=" & CStr(t(i).MSMPShowPrompt))

            ' The description starts on its own line after the key, and "#" ends each record.
            PrintLine(f1, "SDSC=" & vbCrLf & t(i).SDescription)
            PrintLine(f1, "#")
        Next
nota:
        FileClose(f1)
        frmSaved.Visible = False
    End Sub

    Private Sub SitesList_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SitesList.SelectedIndexChanged
        Dim i As Integer

        ' With the selection cleared there is no item to show.
        If SitesList.SelectedIndex < 0 Then Exit Sub
        ' Finds the first record whose name matches the selected text; if none does, i passes
        ' UBound and the boxes keep their contents.
        For i = LBound(t) To UBound(t)
            If t(i).SName = SitesList.Items(SitesList.SelectedIndex).ToString() Then Exit For
        Next
        If i > UBound(t) Then Exit Sub

        TXT_SiteName.Text = t(i).SName
        TXT_SSName.Text = t(i).SSname
        TXT_DNSIP.Text = t(i).SDns
        TXT_DnsIPAlternate.Text = t(i).SDnsAlternate
        TXT_Dport.Text = CStr(t(i).SDP)
        TXT_Aport.Text = CStr(t(i).SAP)
        TXT_Desc.Text = t(i).SDescription

        CHK_MSMPSupport.Checked = t(i).MSMPSupport
        CHK_MSMPShowPrompt.Checked = t(i).MSMPShowPrompt
        ' The group is visible only while its check box is ticked, both here and when the user
        ' toggles it.
        MSMPGrp.Visible = CHK_MSMPSupport.Checked
    End Sub

    Private Sub CHK_MSMPSupport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CHK_MSMPSupport.CheckedChanged

        MSMPGrp.Visible = CHK_MSMPSupport.Checked

    End Sub

End Class
