Partial Class DLG_SiteMan
#Region "Windows Form Designer generated code "
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DLG_SiteMan))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.CMD_SiteAdd = New System.Windows.Forms.Button
        Me.CMD_SiteDelete = New System.Windows.Forms.Button
        Me.SitesList = New System.Windows.Forms.ListBox
        Me.CMD_Close = New System.Windows.Forms.Button
        Me.OKButton = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TXT_Desc = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TXT_DNSIP = New System.Windows.Forms.TextBox
        Me.TXT_SiteName = New System.Windows.Forms.TextBox
        Me.TXT_Dport = New System.Windows.Forms.TextBox
        Me.TXT_Aport = New System.Windows.Forms.TextBox
        Me.TXT_SSName = New System.Windows.Forms.TextBox
        Me.TXT_DnsIPAlternate = New System.Windows.Forms.TextBox
        Me.frmSaved = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.MSMPGrp = New System.Windows.Forms.GroupBox
        Me.CHK_MSMPShowPrompt = New System.Windows.Forms.CheckBox
        Me.CHK_MSMPSupport = New System.Windows.Forms.CheckBox
        Me.frmSaved.SuspendLayout()
        Me.MSMPGrp.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMD_SiteAdd
        '
        Me.CMD_SiteAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CMD_SiteAdd.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_SiteAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.CMD_SiteAdd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_SiteAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CMD_SiteAdd.Location = New System.Drawing.Point(49, 426)
        Me.CMD_SiteAdd.Name = "CMD_SiteAdd"
        Me.CMD_SiteAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMD_SiteAdd.Size = New System.Drawing.Size(81, 25)
        Me.CMD_SiteAdd.TabIndex = 17
        Me.CMD_SiteAdd.Text = "&Add/Modify"
        Me.CMD_SiteAdd.UseVisualStyleBackColor = False
        '
        'CMD_SiteDelete
        '
        Me.CMD_SiteDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CMD_SiteDelete.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_SiteDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.CMD_SiteDelete.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_SiteDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CMD_SiteDelete.Location = New System.Drawing.Point(137, 426)
        Me.CMD_SiteDelete.Name = "CMD_SiteDelete"
        Me.CMD_SiteDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMD_SiteDelete.Size = New System.Drawing.Size(81, 25)
        Me.CMD_SiteDelete.TabIndex = 16
        Me.CMD_SiteDelete.Text = "&Delete"
        Me.CMD_SiteDelete.UseVisualStyleBackColor = False
        '
        'SitesList
        '
        Me.SitesList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SitesList.BackColor = System.Drawing.SystemColors.Window
        Me.SitesList.Cursor = System.Windows.Forms.Cursors.Default
        Me.SitesList.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SitesList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SitesList.ItemHeight = 14
        Me.SitesList.Location = New System.Drawing.Point(12, 28)
        Me.SitesList.Name = "SitesList"
        Me.SitesList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SitesList.Size = New System.Drawing.Size(247, 382)
        Me.SitesList.TabIndex = 10
        Me.SitesList.TabStop = False
        '
        'CMD_Close
        '
        Me.CMD_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CMD_Close.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_Close.Cursor = System.Windows.Forms.Cursors.Default
        Me.CMD_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CMD_Close.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_Close.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CMD_Close.Location = New System.Drawing.Point(451, 426)
        Me.CMD_Close.Name = "CMD_Close"
        Me.CMD_Close.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMD_Close.Size = New System.Drawing.Size(81, 25)
        Me.CMD_Close.TabIndex = 7
        Me.CMD_Close.Text = "&Close"
        Me.CMD_Close.UseVisualStyleBackColor = False
        '
        'OKButton
        '
        Me.OKButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKButton.BackColor = System.Drawing.SystemColors.Control
        Me.OKButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.OKButton.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Location = New System.Drawing.Point(363, 426)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OKButton.Size = New System.Drawing.Size(81, 25)
        Me.OKButton.TabIndex = 0
        Me.OKButton.Text = "&Save"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(113, 17)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Servers List"
        '
        'TXT_Desc
        '
        Me.TXT_Desc.AcceptsReturn = True
        Me.TXT_Desc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_Desc.BackColor = System.Drawing.SystemColors.Window
        Me.TXT_Desc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_Desc.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Desc.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_Desc.Location = New System.Drawing.Point(276, 168)
        Me.TXT_Desc.MaxLength = 0
        Me.TXT_Desc.Multiline = True
        Me.TXT_Desc.Name = "TXT_Desc"
        Me.TXT_Desc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_Desc.Size = New System.Drawing.Size(299, 114)
        Me.TXT_Desc.TabIndex = 6
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Yellow
        Me.Label20.Location = New System.Drawing.Point(272, 9)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(213, 12)
        Me.Label20.TabIndex = 8
        Me.Label20.Text = "Server Name"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Yellow
        Me.Label21.Location = New System.Drawing.Point(272, 52)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(219, 17)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "Server DNS Name or IP"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.Location = New System.Drawing.Point(487, 52)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(97, 17)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "Default Port"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Yellow
        Me.Label26.Location = New System.Drawing.Point(484, 95)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(100, 17)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Alternate Port"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Yellow
        Me.Label28.Location = New System.Drawing.Point(274, 148)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(97, 17)
        Me.Label28.TabIndex = 14
        Me.Label28.Text = "Description"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Yellow
        Me.Label30.Location = New System.Drawing.Point(487, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(97, 17)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "Short Name"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Yellow
        Me.Label31.Location = New System.Drawing.Point(272, 95)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(213, 17)
        Me.Label31.TabIndex = 21
        Me.Label31.Text = "Alternate DNS Name or IP"
        '
        'TXT_DNSIP
        '
        Me.TXT_DNSIP.AcceptsReturn = True
        Me.TXT_DNSIP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_DNSIP.BackColor = System.Drawing.SystemColors.Window
        Me.TXT_DNSIP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DNSIP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_DNSIP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_DNSIP.Location = New System.Drawing.Point(275, 72)
        Me.TXT_DNSIP.MaxLength = 0
        Me.TXT_DNSIP.Name = "TXT_DNSIP"
        Me.TXT_DNSIP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_DNSIP.Size = New System.Drawing.Size(210, 20)
        Me.TXT_DNSIP.TabIndex = 3
        '
        'TXT_SiteName
        '
        Me.TXT_SiteName.AcceptsReturn = True
        Me.TXT_SiteName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_SiteName.BackColor = System.Drawing.SystemColors.Window
        Me.TXT_SiteName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SiteName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_SiteName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_SiteName.Location = New System.Drawing.Point(275, 24)
        Me.TXT_SiteName.MaxLength = 0
        Me.TXT_SiteName.Name = "TXT_SiteName"
        Me.TXT_SiteName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_SiteName.Size = New System.Drawing.Size(210, 20)
        Me.TXT_SiteName.TabIndex = 1
        '
        'TXT_Dport
        '
        Me.TXT_Dport.AcceptsReturn = True
        Me.TXT_Dport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_Dport.BackColor = System.Drawing.SystemColors.Window
        Me.TXT_Dport.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_Dport.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Dport.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_Dport.Location = New System.Drawing.Point(490, 72)
        Me.TXT_Dport.MaxLength = 0
        Me.TXT_Dport.Name = "TXT_Dport"
        Me.TXT_Dport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_Dport.Size = New System.Drawing.Size(91, 20)
        Me.TXT_Dport.TabIndex = 4
        '
        'TXT_Aport
        '
        Me.TXT_Aport.AcceptsReturn = True
        Me.TXT_Aport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_Aport.BackColor = System.Drawing.SystemColors.Window
        Me.TXT_Aport.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_Aport.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_Aport.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_Aport.Location = New System.Drawing.Point(490, 115)
        Me.TXT_Aport.MaxLength = 0
        Me.TXT_Aport.Name = "TXT_Aport"
        Me.TXT_Aport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_Aport.Size = New System.Drawing.Size(91, 20)
        Me.TXT_Aport.TabIndex = 5
        '
        'TXT_SSName
        '
        Me.TXT_SSName.AcceptsReturn = True
        Me.TXT_SSName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_SSName.BackColor = System.Drawing.SystemColors.Window
        Me.TXT_SSName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SSName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_SSName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_SSName.Location = New System.Drawing.Point(490, 24)
        Me.TXT_SSName.MaxLength = 0
        Me.TXT_SSName.Name = "TXT_SSName"
        Me.TXT_SSName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_SSName.Size = New System.Drawing.Size(91, 20)
        Me.TXT_SSName.TabIndex = 2
        '
        'TXT_DnsIPAlternate
        '
        Me.TXT_DnsIPAlternate.AcceptsReturn = True
        Me.TXT_DnsIPAlternate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_DnsIPAlternate.BackColor = System.Drawing.SystemColors.Window
        Me.TXT_DnsIPAlternate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DnsIPAlternate.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXT_DnsIPAlternate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_DnsIPAlternate.Location = New System.Drawing.Point(275, 115)
        Me.TXT_DnsIPAlternate.MaxLength = 0
        Me.TXT_DnsIPAlternate.Name = "TXT_DnsIPAlternate"
        Me.TXT_DnsIPAlternate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TXT_DnsIPAlternate.Size = New System.Drawing.Size(210, 20)
        Me.TXT_DnsIPAlternate.TabIndex = 20
        '
        'frmSaved
        '
        Me.frmSaved.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.frmSaved.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.frmSaved.Controls.Add(Me.Label17)
        Me.frmSaved.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmSaved.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmSaved.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmSaved.Location = New System.Drawing.Point(167, 183)
        Me.frmSaved.Name = "frmSaved"
        Me.frmSaved.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmSaved.Size = New System.Drawing.Size(293, 44)
        Me.frmSaved.TabIndex = 22
        Me.frmSaved.Visible = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(3, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(305, 33)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Saved successfully"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MSMPGrp
        '
        Me.MSMPGrp.Controls.Add(Me.CHK_MSMPShowPrompt)
        Me.MSMPGrp.Location = New System.Drawing.Point(275, 311)
        Me.MSMPGrp.Name = "MSMPGrp"
        Me.MSMPGrp.Size = New System.Drawing.Size(300, 99)
        Me.MSMPGrp.TabIndex = 27
        Me.MSMPGrp.TabStop = False
        Me.MSMPGrp.Visible = False
        '
        'CHK_MSMPShowPrompt
        '
        Me.CHK_MSMPShowPrompt.AutoSize = True
        Me.CHK_MSMPShowPrompt.ForeColor = System.Drawing.Color.Khaki
        Me.CHK_MSMPShowPrompt.Location = New System.Drawing.Point(18, 23)
        Me.CHK_MSMPShowPrompt.Name = "CHK_MSMPShowPrompt"
        Me.CHK_MSMPShowPrompt.Size = New System.Drawing.Size(102, 17)
        Me.CHK_MSMPShowPrompt.TabIndex = 26
        Me.CHK_MSMPShowPrompt.Text = "Show Prompt"
        Me.CHK_MSMPShowPrompt.UseVisualStyleBackColor = True
        '
        'CHK_MSMPSupport
        '
        Me.CHK_MSMPSupport.AutoSize = True
        Me.CHK_MSMPSupport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CHK_MSMPSupport.ForeColor = System.Drawing.Color.Yellow
        Me.CHK_MSMPSupport.Location = New System.Drawing.Point(286, 308)
        Me.CHK_MSMPSupport.Name = "CHK_MSMPSupport"
        Me.CHK_MSMPSupport.Size = New System.Drawing.Size(117, 17)
        Me.CHK_MSMPSupport.TabIndex = 28
        Me.CHK_MSMPSupport.Text = "MSMP Support"
        Me.CHK_MSMPSupport.UseVisualStyleBackColor = True
        '
        'DLG_SiteMan
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CancelButton = Me.CMD_Close
        Me.ClientSize = New System.Drawing.Size(595, 463)
        Me.Controls.Add(Me.CHK_MSMPSupport)
        Me.Controls.Add(Me.MSMPGrp)
        Me.Controls.Add(Me.frmSaved)
        Me.Controls.Add(Me.TXT_DnsIPAlternate)
        Me.Controls.Add(Me.TXT_SSName)
        Me.Controls.Add(Me.CMD_SiteAdd)
        Me.Controls.Add(Me.CMD_SiteDelete)
        Me.Controls.Add(Me.TXT_Desc)
        Me.Controls.Add(Me.TXT_Aport)
        Me.Controls.Add(Me.TXT_Dport)
        Me.Controls.Add(Me.TXT_SiteName)
        Me.Controls.Add(Me.TXT_DNSIP)
        Me.Controls.Add(Me.SitesList)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.CMD_Close)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(184, 250)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DLG_SiteMan"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.frmSaved.ResumeLayout(False)
        Me.MSMPGrp.ResumeLayout(False)
        Me.MSMPGrp.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents CMD_SiteAdd As System.Windows.Forms.Button
    Public WithEvents CMD_SiteDelete As System.Windows.Forms.Button
    Public WithEvents SitesList As System.Windows.Forms.ListBox
    Public WithEvents CMD_Close As System.Windows.Forms.Button
    Public WithEvents OKButton As System.Windows.Forms.Button
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents TXT_Desc As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents TXT_DNSIP As System.Windows.Forms.TextBox
    Public WithEvents TXT_SiteName As System.Windows.Forms.TextBox
    Public WithEvents TXT_Dport As System.Windows.Forms.TextBox
    Public WithEvents TXT_Aport As System.Windows.Forms.TextBox
    Public WithEvents TXT_SSName As System.Windows.Forms.TextBox
    Public WithEvents TXT_DnsIPAlternate As System.Windows.Forms.TextBox
    Public WithEvents frmSaved As System.Windows.Forms.Panel
    Friend WithEvents MSMPGrp As System.Windows.Forms.GroupBox
    Friend WithEvents CHK_MSMPShowPrompt As System.Windows.Forms.CheckBox
    Friend WithEvents CHK_MSMPSupport As System.Windows.Forms.CheckBox
    Public WithEvents Label17 As System.Windows.Forms.Label
#End Region
End Class
