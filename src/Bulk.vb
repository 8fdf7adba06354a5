Option Strict Off
Option Explicit On
''' <summary>
''' Commands typed one per line, run by MainForm.BTN_BULK_Click once the user confirms with OK.
''' </summary>
Friend Class Bulk
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' True only when the dialog was closed with OK.
    ''' </summary>
    Public ReadOnly Property BulkResult() As Boolean
        Get
            Return Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Get
    End Property

    Private Sub OKButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OKButton.Click
        ' Execute splits on vbCrLf; under Mono a line typed with Enter ends with a bare LF.
        TXT_Bulk.Text = Replace(Replace(TXT_Bulk.Text, vbCrLf, vbLf), vbLf, vbCrLf)
    End Sub

End Class
