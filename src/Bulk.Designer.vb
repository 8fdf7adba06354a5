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
        Me.CancelButton_Renamed = New System.Windows.Forms.Button()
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
        'CancelButton_Renamed
        '
        Me.CancelButton_Renamed.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton_Renamed.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton_Renamed.Location = New System.Drawing.Point(397, 296)
        Me.CancelButton_Renamed.Name = "CancelButton_Renamed"
        Me.CancelButton_Renamed.Size = New System.Drawing.Size(75, 25)
        Me.CancelButton_Renamed.TabIndex = 2
        Me.CancelButton_Renamed.Text = "Cancel"
        '
        'Bulk
        '
        Me.CancelButton = Me.CancelButton_Renamed
        Me.ClientSize = New System.Drawing.Size(480, 329)
        Me.Controls.Add(Me.TXT_Bulk)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.CancelButton_Renamed)
        Me.Name = "Bulk"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bulk"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Public WithEvents TXT_Bulk As System.Windows.Forms.TextBox
    Public WithEvents OKButton As System.Windows.Forms.Button
    Public WithEvents CancelButton_Renamed As System.Windows.Forms.Button
End Class
