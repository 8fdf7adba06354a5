<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FlagsForm
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'FlagsForm
        '
        Me.ClientSize = New System.Drawing.Size(484, 284)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FlagsForm"
        Me.ShowInTaskbar = False
        Me.Text = "Flags"
        Me.ResumeLayout(False)
    End Sub
End Class
