Option Strict Off
Option Explicit On
''' <summary>
''' The trigger flags 0 to 99 as toggle buttons. Each button sets cb.localFlags at its index,
''' which Scan_on_Triggers reads.
''' </summary>
Friend Class FlagsForm
    Inherits System.Windows.Forms.Form

    Public cb As MainForm
    ''' <summary>
    ''' The myButton of each flag, keyed by its number as text.
    ''' </summary>
    Public TRGFLAG As New Microsoft.VisualBasic.Collection

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Dim i As Integer
        Dim b As myButton
        For i = 0 To 99
            b = New myButton(i)
            b.SetBounds((i Mod 10) * 48 + 4, (i \ 10) * 28 + 4, 44, 24)
            AddHandler b.CheckedChanged, AddressOf TRGFLAG_CheckedChanged
            Me.Controls.Add(b)
            TRGFLAG.Add(b, i.ToString)
        Next
    End Sub

    Private Sub TRGFLAG_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Dim b As myButton = CType(eventSender, myButton)
        cb.localFlags(b.Index) = b.Checked
    End Sub

    Private Sub FlagsForm_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing only hides the window, so the Flags button can show it again.
        If eventArgs.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then
            eventArgs.Cancel = True
            Me.Hide()
        End If
    End Sub

End Class
