<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Bulk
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
        Me.TXT_Bulk = New System.Windows.Forms.TextBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CMD_Cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TXT_Bulk
        '
        Me.TXT_Bulk.AcceptsReturn = True
        Me.TXT_Bulk.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_Bulk.Location = New System.Drawing.Point(8, 8)
        Me.TXT_Bulk.Multiline = True
        Me.TXT_Bulk.Name = "TXT_Bulk"
        Me.TXT_Bulk.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TXT_Bulk.Size = New System.Drawing.Size(464, 280)
        Me.TXT_Bulk.TabIndex = 0
        '
        'OKButton
        '
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(316, 296)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 25)
        Me.OKButton.TabIndex = 1
        Me.OKButton.Text = "OK"
        '
        'CMD_Cancel
        '
        Me.CMD_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CMD_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CMD_Cancel.Location = New System.Drawing.Point(397, 296)
        Me.CMD_Cancel.Name = "CMD_Cancel"
        Me.CMD_Cancel.Size = New System.Drawing.Size(75, 25)
        Me.CMD_Cancel.TabIndex = 2
        Me.CMD_Cancel.Text = "Cancel"
        '
        'Bulk
        '
        Me.CancelButton = Me.CMD_Cancel
        Me.ClientSize = New System.Drawing.Size(480, 329)
        Me.Controls.Add(Me.TXT_Bulk)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.CMD_Cancel)
        Me.Name = "Bulk"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bulk"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Public WithEvents TXT_Bulk As System.Windows.Forms.TextBox
    Public WithEvents OKButton As System.Windows.Forms.Button
    Public WithEvents CMD_Cancel As System.Windows.Forms.Button
End Class
