Partial Class MainForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Queue = New System.Windows.Forms.Timer(Me.components)
        Me.as_timer = New System.Windows.Forms.Timer(Me.components)
        Me._Info2_0 = New System.Windows.Forms.Label()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me._XInfo_0 = New System.Windows.Forms.Label()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.FRM_DBG = New System.Windows.Forms.GroupBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MSMP_Position = New System.Windows.Forms.Label()
        Me.MSMP_RACE = New System.Windows.Forms.Label()
        Me.MSMP_Class = New System.Windows.Forms.Label()
        Me.MSMP_Name = New System.Windows.Forms.Label()
        Me.CMD_CONNECT = New System.Windows.Forms.Button()
        Me.CMD_DISCONNECT = New System.Windows.Forms.Button()
        Me.CB_Connections = New System.Windows.Forms.ComboBox()
        Me.SPort = New System.Windows.Forms.TextBox()
        Me.PPort = New System.Windows.Forms.TextBox()
        Me.SiteHost = New System.Windows.Forms.TextBox()
        Me.InfoTabs = New System.Windows.Forms.TabControl()
        Me._InfoTabs_TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me._Info1_43 = New System.Windows.Forms.Label()
        Me._Info1_44 = New System.Windows.Forms.Label()
        Me._Info1_45 = New System.Windows.Forms.Label()
        Me._Info1_46 = New System.Windows.Forms.Label()
        Me._Info1_47 = New System.Windows.Forms.Label()
        Me._Info1_0 = New System.Windows.Forms.Label()
        Me._Info1_1 = New System.Windows.Forms.Label()
        Me._Info1_2 = New System.Windows.Forms.Label()
        Me._Info1_3 = New System.Windows.Forms.Label()
        Me._Info1_4 = New System.Windows.Forms.Label()
        Me._Info1_5 = New System.Windows.Forms.Label()
        Me._Info1_6 = New System.Windows.Forms.Label()
        Me._Info1_33 = New System.Windows.Forms.Label()
        Me._Info1_37 = New System.Windows.Forms.Label()
        Me._Info1_35 = New System.Windows.Forms.Label()
        Me._Info1_39 = New System.Windows.Forms.Label()
        Me._Info1_41 = New System.Windows.Forms.Label()
        Me._Info1_31 = New System.Windows.Forms.Label()
        Me._Info1_32 = New System.Windows.Forms.Label()
        Me._Info1_36 = New System.Windows.Forms.Label()
        Me._Info1_38 = New System.Windows.Forms.Label()
        Me._Info1_40 = New System.Windows.Forms.Label()
        Me._Info1_42 = New System.Windows.Forms.Label()
        Me._Info1_34 = New System.Windows.Forms.Label()
        Me._Label5_27 = New System.Windows.Forms.Label()
        Me._Label5_20 = New System.Windows.Forms.Label()
        Me._Label5_29 = New System.Windows.Forms.Label()
        Me._Label5_31 = New System.Windows.Forms.Label()
        Me._Label5_26 = New System.Windows.Forms.Label()
        Me._Label5_28 = New System.Windows.Forms.Label()
        Me._Label5_9 = New System.Windows.Forms.Label()
        Me._Label5_21 = New System.Windows.Forms.Label()
        Me._Label5_22 = New System.Windows.Forms.Label()
        Me._Label5_23 = New System.Windows.Forms.Label()
        Me._Label5_24 = New System.Windows.Forms.Label()
        Me._Label5_25 = New System.Windows.Forms.Label()
        Me._Label5_30 = New System.Windows.Forms.Label()
        Me._Label5_35 = New System.Windows.Forms.Label()
        Me._Label5_36 = New System.Windows.Forms.Label()
        Me._Label5_37 = New System.Windows.Forms.Label()
        Me._Label5_38 = New System.Windows.Forms.Label()
        Me._Label5_39 = New System.Windows.Forms.Label()
        Me._Label5_3 = New System.Windows.Forms.Label()
        Me._Label5_4 = New System.Windows.Forms.Label()
        Me._Label5_5 = New System.Windows.Forms.Label()
        Me._Label5_6 = New System.Windows.Forms.Label()
        Me._Label5_7 = New System.Windows.Forms.Label()
        Me._Label5_8 = New System.Windows.Forms.Label()
        Me._InfoTabs_TabPage0 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._Label5_14 = New System.Windows.Forms.Label()
        Me._Label5_34 = New System.Windows.Forms.Label()
        Me._Label5_33 = New System.Windows.Forms.Label()
        Me._Label5_32 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me._Info1_17 = New System.Windows.Forms.Label()
        Me._Info1_9 = New System.Windows.Forms.Label()
        Me._Info1_11 = New System.Windows.Forms.Label()
        Me._Info1_13 = New System.Windows.Forms.Label()
        Me._Info1_15 = New System.Windows.Forms.Label()
        Me._Info1_7 = New System.Windows.Forms.Label()
        Me._XInfo_2 = New System.Windows.Forms.Label()
        Me._XInfo_3 = New System.Windows.Forms.Label()
        Me._XInfo_4 = New System.Windows.Forms.Label()
        Me._InfoTabs_TabPage2 = New System.Windows.Forms.TabPage()
        Me._Info1_27 = New System.Windows.Forms.Label()
        Me._XInfo_1 = New System.Windows.Forms.Label()
        Me._Info1_18 = New System.Windows.Forms.Label()
        Me._Info1_30 = New System.Windows.Forms.Label()
        Me._Info1_54 = New System.Windows.Forms.Label()
        Me._Info1_55 = New System.Windows.Forms.Label()
        Me._InfoTabs_TabPage3 = New System.Windows.Forms.TabPage()
        Me._Info1_21 = New System.Windows.Forms.Label()
        Me._Info1_20 = New System.Windows.Forms.Label()
        Me._Info1_22 = New System.Windows.Forms.Label()
        Me._Info1_23 = New System.Windows.Forms.Label()
        Me._Info1_24 = New System.Windows.Forms.Label()
        Me._Info1_25 = New System.Windows.Forms.Label()
        Me._Info1_26 = New System.Windows.Forms.Label()
        Me._Info1_28 = New System.Windows.Forms.Label()
        Me._Info1_29 = New System.Windows.Forms.Label()
        Me._Info1_52 = New System.Windows.Forms.Label()
        Me._Info1_53 = New System.Windows.Forms.Label()
        Me._Info1_56 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SStab1 = New System.Windows.Forms.TabControl()
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage()
        Me.t = New System.Windows.Forms.RichTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage()
        Me.DBGWindow = New System.Windows.Forms.RichTextBox()
        Me.CT = New System.Windows.Forms.CheckBox()
        Me.IG = New System.Windows.Forms.CheckBox()
        Me.CMD_About = New System.Windows.Forms.Button()
        Me.CMD_SaveConnection = New System.Windows.Forms.Button()
        Me.DebugInfo = New System.Windows.Forms.CheckBox()
        Me._SSTab1_TabPage6 = New System.Windows.Forms.TabPage()
        Me.ToolsTabs = New System.Windows.Forms.TabControl()
        Me._ToolsTabs_TabPage0 = New System.Windows.Forms.TabPage()
        Me.HistView = New System.Windows.Forms.RichTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DList = New System.Windows.Forms.ListBox()
        Me.Tseek = New System.Windows.Forms.TextBox()
        Me.BSeek = New System.Windows.Forms.Button()
        Me.BFilter = New System.Windows.Forms.Button()
        Me.brefresh = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._ToolsTabs_TabPage1 = New System.Windows.Forms.TabPage()
        Me.TList = New System.Windows.Forms.ListBox()
        Me.brefresh2 = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me._Option1_1 = New System.Windows.Forms.RadioButton()
        Me._Option1_0 = New System.Windows.Forms.RadioButton()
        Me.txtTRGLabel = New System.Windows.Forms.TextBox()
        Me.TxtTrgFlags = New System.Windows.Forms.TextBox()
        Me.txtTRGBody = New System.Windows.Forms.TextBox()
        Me.btnTRGNew = New System.Windows.Forms.Button()
        Me.btnTRGSave = New System.Windows.Forms.Button()
        Me.btnTRGDelete = New System.Windows.Forms.Button()
        Me.Reload = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me._ToolsTabs_TabPage2 = New System.Windows.Forms.TabPage()
        Me.MListName = New System.Windows.Forms.Label()
        Me.brefresh3 = New System.Windows.Forms.Button()
        Me.Mlist = New System.Windows.Forms.ListBox()
        Me.txtMacrosCommands = New System.Windows.Forms.TextBox()
        Me.txtMacrosLabel = New System.Windows.Forms.TextBox()
        Me.BTNMacrosDelete = New System.Windows.Forms.Button()
        Me.BTNMacrosSave = New System.Windows.Forms.Button()
        Me.BTNMacrosNew = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage()
        Me._MWindow_0 = New System.Windows.Forms.RichTextBox()
        Me._SSTab1_TabPage3 = New System.Windows.Forms.TabPage()
        Me._MWindow_1 = New System.Windows.Forms.RichTextBox()
        Me._SSTab1_TabPage4 = New System.Windows.Forms.TabPage()
        Me._MWindow_2 = New System.Windows.Forms.RichTextBox()
        Me._SSTab1_TabPage5 = New System.Windows.Forms.TabPage()
        Me._MWindow_3 = New System.Windows.Forms.RichTextBox()
        Me.BTN_BULK = New System.Windows.Forms.Button()
        Me.BTN_Flags = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TCPListener = New System.ComponentModel.BackgroundWorker()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.InfoTabs.SuspendLayout()
        Me._InfoTabs_TabPage1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me._InfoTabs_TabPage0.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me._InfoTabs_TabPage2.SuspendLayout()
        Me._InfoTabs_TabPage3.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SStab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        Me._SSTab1_TabPage6.SuspendLayout()
        Me.ToolsTabs.SuspendLayout()
        Me._ToolsTabs_TabPage0.SuspendLayout()
        Me._ToolsTabs_TabPage1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me._ToolsTabs_TabPage2.SuspendLayout()
        Me._SSTab1_TabPage2.SuspendLayout()
        Me._SSTab1_TabPage3.SuspendLayout()
        Me._SSTab1_TabPage4.SuspendLayout()
        Me._SSTab1_TabPage5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 500
        '
        'Queue
        '
        Me.Queue.Enabled = True
        Me.Queue.Interval = 42638
        '
        'as_timer
        '
        Me.as_timer.Enabled = True
        Me.as_timer.Interval = 1000
        '
        '_Info2_0
        '
        Me._Info2_0.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info2_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info2_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info2_0.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info2_0.Location = New System.Drawing.Point(0, 192)
        Me._Info2_0.Name = "_Info2_0"
        Me._Info2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info2_0.Size = New System.Drawing.Size(113, 16)
        Me._Info2_0.TabIndex = 183
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Menu
        Me.Frame4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(8, 8)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(113, 249)
        Me.Frame4.TabIndex = 30
        Me.Frame4.TabStop = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label13.Location = New System.Drawing.Point(8, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(56, 17)
        Me.Label13.TabIndex = 167
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label12.Location = New System.Drawing.Point(8, 136)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(33, 17)
        Me.Label12.TabIndex = 166
        '
        '_XInfo_0
        '
        Me._XInfo_0.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._XInfo_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._XInfo_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._XInfo_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._XInfo_0.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._XInfo_0.Location = New System.Drawing.Point(48, 16)
        Me._XInfo_0.Name = "_XInfo_0"
        Me._XInfo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._XInfo_0.Size = New System.Drawing.Size(57, 16)
        Me._XInfo_0.TabIndex = 159
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.SystemColors.Menu
        Me.Frame5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(8, 8)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(113, 249)
        Me.Frame5.TabIndex = 85
        Me.Frame5.TabStop = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(8, 216)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(81, 17)
        Me.Label9.TabIndex = 105
        '
        'FRM_DBG
        '
        Me.FRM_DBG.BackColor = System.Drawing.SystemColors.Control
        Me.FRM_DBG.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FRM_DBG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FRM_DBG.Location = New System.Drawing.Point(8, 8)
        Me.FRM_DBG.Name = "FRM_DBG"
        Me.FRM_DBG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FRM_DBG.Size = New System.Drawing.Size(105, 216)
        Me.FRM_DBG.TabIndex = 94
        Me.FRM_DBG.TabStop = False
        Me.FRM_DBG.Visible = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(1, 1)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CMD_CONNECT)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CMD_DISCONNECT)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CB_Connections)
        Me.SplitContainer1.Panel1.Controls.Add(Me.SPort)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PPort)
        Me.SplitContainer1.Panel1.Controls.Add(Me.SiteHost)
        Me.SplitContainer1.Panel1.Controls.Add(Me.InfoTabs)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(784, 504)
        Me.SplitContainer1.SplitterDistance = 143
        Me.SplitContainer1.TabIndex = 200
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.MSMP_Position)
        Me.Panel1.Controls.Add(Me.MSMP_RACE)
        Me.Panel1.Controls.Add(Me.MSMP_Class)
        Me.Panel1.Controls.Add(Me.MSMP_Name)
        Me.Panel1.Location = New System.Drawing.Point(3, 113)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(135, 87)
        Me.Panel1.TabIndex = 210
        '
        'MSMP_Position
        '
        Me.MSMP_Position.BackColor = System.Drawing.Color.Transparent
        Me.MSMP_Position.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MSMP_Position.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MSMP_Position.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSMP_Position.ForeColor = System.Drawing.Color.Gold
        Me.MSMP_Position.Location = New System.Drawing.Point(-1, 48)
        Me.MSMP_Position.Name = "MSMP_Position"
        Me.MSMP_Position.Size = New System.Drawing.Size(136, 16)
        Me.MSMP_Position.TabIndex = 213
        Me.MSMP_Position.Text = "Resting"
        Me.MSMP_Position.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MSMP_RACE
        '
        Me.MSMP_RACE.BackColor = System.Drawing.Color.Transparent
        Me.MSMP_RACE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MSMP_RACE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MSMP_RACE.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSMP_RACE.ForeColor = System.Drawing.Color.LightGreen
        Me.MSMP_RACE.Location = New System.Drawing.Point(-1, 16)
        Me.MSMP_RACE.Name = "MSMP_RACE"
        Me.MSMP_RACE.Size = New System.Drawing.Size(136, 16)
        Me.MSMP_RACE.TabIndex = 212
        Me.MSMP_RACE.Text = "You Race"
        Me.MSMP_RACE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MSMP_Class
        '
        Me.MSMP_Class.BackColor = System.Drawing.Color.Transparent
        Me.MSMP_Class.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MSMP_Class.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MSMP_Class.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSMP_Class.ForeColor = System.Drawing.Color.LightGreen
        Me.MSMP_Class.Location = New System.Drawing.Point(-1, 32)
        Me.MSMP_Class.Name = "MSMP_Class"
        Me.MSMP_Class.Size = New System.Drawing.Size(136, 16)
        Me.MSMP_Class.TabIndex = 211
        Me.MSMP_Class.Text = "You class"
        Me.MSMP_Class.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MSMP_Name
        '
        Me.MSMP_Name.BackColor = System.Drawing.Color.Transparent
        Me.MSMP_Name.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MSMP_Name.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MSMP_Name.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MSMP_Name.ForeColor = System.Drawing.Color.Ivory
        Me.MSMP_Name.Location = New System.Drawing.Point(-1, 0)
        Me.MSMP_Name.Name = "MSMP_Name"
        Me.MSMP_Name.Size = New System.Drawing.Size(136, 16)
        Me.MSMP_Name.TabIndex = 210
        Me.MSMP_Name.Text = "YouChar"
        Me.MSMP_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CMD_CONNECT
        '
        Me.CMD_CONNECT.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_CONNECT.Cursor = System.Windows.Forms.Cursors.Default
        Me.CMD_CONNECT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_CONNECT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CMD_CONNECT.Location = New System.Drawing.Point(3, 67)
        Me.CMD_CONNECT.Name = "CMD_CONNECT"
        Me.CMD_CONNECT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMD_CONNECT.Size = New System.Drawing.Size(136, 22)
        Me.CMD_CONNECT.TabIndex = 200
        Me.CMD_CONNECT.Text = "C&onnect"
        Me.CMD_CONNECT.UseVisualStyleBackColor = False
        '
        'CMD_DISCONNECT
        '
        Me.CMD_DISCONNECT.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_DISCONNECT.Cursor = System.Windows.Forms.Cursors.Default
        Me.CMD_DISCONNECT.Enabled = False
        Me.CMD_DISCONNECT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_DISCONNECT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CMD_DISCONNECT.Location = New System.Drawing.Point(3, 89)
        Me.CMD_DISCONNECT.Name = "CMD_DISCONNECT"
        Me.CMD_DISCONNECT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMD_DISCONNECT.Size = New System.Drawing.Size(136, 22)
        Me.CMD_DISCONNECT.TabIndex = 201
        Me.CMD_DISCONNECT.Text = "&Disconnect"
        Me.CMD_DISCONNECT.UseVisualStyleBackColor = False
        '
        'CB_Connections
        '
        Me.CB_Connections.BackColor = System.Drawing.SystemColors.Window
        Me.CB_Connections.Cursor = System.Windows.Forms.Cursors.Default
        Me.CB_Connections.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_Connections.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CB_Connections.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CB_Connections.Location = New System.Drawing.Point(3, 5)
        Me.CB_Connections.Name = "CB_Connections"
        Me.CB_Connections.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CB_Connections.Size = New System.Drawing.Size(136, 22)
        Me.CB_Connections.TabIndex = 205
        '
        'SPort
        '
        Me.SPort.AcceptsReturn = True
        Me.SPort.BackColor = System.Drawing.SystemColors.Window
        Me.SPort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SPort.Location = New System.Drawing.Point(59, 47)
        Me.SPort.MaxLength = 0
        Me.SPort.Name = "SPort"
        Me.SPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SPort.Size = New System.Drawing.Size(80, 20)
        Me.SPort.TabIndex = 204
        Me.SPort.Text = "5023"
        '
        'PPort
        '
        Me.PPort.AcceptsReturn = True
        Me.PPort.BackColor = System.Drawing.SystemColors.Window
        Me.PPort.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PPort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPort.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PPort.Location = New System.Drawing.Point(3, 47)
        Me.PPort.MaxLength = 0
        Me.PPort.Name = "PPort"
        Me.PPort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PPort.Size = New System.Drawing.Size(80, 20)
        Me.PPort.TabIndex = 203
        Me.PPort.Text = "23"
        '
        'SiteHost
        '
        Me.SiteHost.AcceptsReturn = True
        Me.SiteHost.BackColor = System.Drawing.SystemColors.Window
        Me.SiteHost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SiteHost.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SiteHost.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SiteHost.Location = New System.Drawing.Point(3, 27)
        Me.SiteHost.MaxLength = 0
        Me.SiteHost.Name = "SiteHost"
        Me.SiteHost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SiteHost.Size = New System.Drawing.Size(136, 20)
        Me.SiteHost.TabIndex = 202
        Me.SiteHost.Text = "mud.example"
        '
        'InfoTabs
        '
        Me.InfoTabs.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.InfoTabs.Controls.Add(Me._InfoTabs_TabPage1)
        Me.InfoTabs.Controls.Add(Me._InfoTabs_TabPage0)
        Me.InfoTabs.Controls.Add(Me._InfoTabs_TabPage2)
        Me.InfoTabs.Controls.Add(Me._InfoTabs_TabPage3)
        Me.InfoTabs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoTabs.ItemSize = New System.Drawing.Size(42, 18)
        Me.InfoTabs.Location = New System.Drawing.Point(3, 196)
        Me.InfoTabs.Multiline = True
        Me.InfoTabs.Name = "InfoTabs"
        Me.InfoTabs.SelectedIndex = 0
        Me.InfoTabs.Size = New System.Drawing.Size(136, 304)
        Me.InfoTabs.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.InfoTabs.TabIndex = 189
        '
        '_InfoTabs_TabPage1
        '
        Me._InfoTabs_TabPage1.Controls.Add(Me.Panel4)
        Me._InfoTabs_TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._InfoTabs_TabPage1.Location = New System.Drawing.Point(4, 40)
        Me._InfoTabs_TabPage1.Name = "_InfoTabs_TabPage1"
        Me._InfoTabs_TabPage1.Size = New System.Drawing.Size(128, 260)
        Me._InfoTabs_TabPage1.TabIndex = 1
        Me._InfoTabs_TabPage1.Text = "Gen"
        Me._InfoTabs_TabPage1.UseVisualStyleBackColor = True
        Me._InfoTabs_TabPage1.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me._Info1_43)
        Me.Panel4.Controls.Add(Me._Info1_44)
        Me.Panel4.Controls.Add(Me._Info1_45)
        Me.Panel4.Controls.Add(Me._Info1_46)
        Me.Panel4.Controls.Add(Me._Info1_47)
        Me.Panel4.Controls.Add(Me._Info1_0)
        Me.Panel4.Controls.Add(Me._Info1_1)
        Me.Panel4.Controls.Add(Me._Info1_2)
        Me.Panel4.Controls.Add(Me._Info1_3)
        Me.Panel4.Controls.Add(Me._Info1_4)
        Me.Panel4.Controls.Add(Me._Info1_5)
        Me.Panel4.Controls.Add(Me._Info1_6)
        Me.Panel4.Controls.Add(Me._Info1_33)
        Me.Panel4.Controls.Add(Me._Info1_37)
        Me.Panel4.Controls.Add(Me._Info1_35)
        Me.Panel4.Controls.Add(Me._Info1_39)
        Me.Panel4.Controls.Add(Me._Info1_41)
        Me.Panel4.Controls.Add(Me._Info1_31)
        Me.Panel4.Controls.Add(Me._Info1_32)
        Me.Panel4.Controls.Add(Me._Info1_36)
        Me.Panel4.Controls.Add(Me._Info1_38)
        Me.Panel4.Controls.Add(Me._Info1_40)
        Me.Panel4.Controls.Add(Me._Info1_42)
        Me.Panel4.Controls.Add(Me._Info1_34)
        Me.Panel4.Controls.Add(Me._Label5_27)
        Me.Panel4.Controls.Add(Me._Label5_20)
        Me.Panel4.Controls.Add(Me._Label5_29)
        Me.Panel4.Controls.Add(Me._Label5_31)
        Me.Panel4.Controls.Add(Me._Label5_26)
        Me.Panel4.Controls.Add(Me._Label5_28)
        Me.Panel4.Controls.Add(Me._Label5_9)
        Me.Panel4.Controls.Add(Me._Label5_21)
        Me.Panel4.Controls.Add(Me._Label5_22)
        Me.Panel4.Controls.Add(Me._Label5_23)
        Me.Panel4.Controls.Add(Me._Label5_24)
        Me.Panel4.Controls.Add(Me._Label5_25)
        Me.Panel4.Controls.Add(Me._Label5_30)
        Me.Panel4.Controls.Add(Me._Label5_35)
        Me.Panel4.Controls.Add(Me._Label5_36)
        Me.Panel4.Controls.Add(Me._Label5_37)
        Me.Panel4.Controls.Add(Me._Label5_38)
        Me.Panel4.Controls.Add(Me._Label5_39)
        Me.Panel4.Controls.Add(Me._Label5_3)
        Me.Panel4.Controls.Add(Me._Label5_4)
        Me.Panel4.Controls.Add(Me._Label5_5)
        Me.Panel4.Controls.Add(Me._Label5_6)
        Me.Panel4.Controls.Add(Me._Label5_7)
        Me.Panel4.Controls.Add(Me._Label5_8)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(128, 260)
        Me.Panel4.TabIndex = 0
        '
        '_Info1_43
        '
        Me._Info1_43.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_43.ForeColor = System.Drawing.Color.FromArgb(128, 255, 255)
        Me._Info1_43.Location = New System.Drawing.Point(36, 192)
        Me._Info1_43.Name = "_Info1_43"
        Me._Info1_43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_43.Size = New System.Drawing.Size(25, 16)
        Me._Info1_43.TabIndex = 242
        Me._Info1_43.Text = "25"
        '
        '_Info1_44
        '
        Me._Info1_44.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_44.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_44.ForeColor = System.Drawing.Color.FromArgb(128, 255, 255)
        Me._Info1_44.Location = New System.Drawing.Point(89, 192)
        Me._Info1_44.Name = "_Info1_44"
        Me._Info1_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_44.Size = New System.Drawing.Size(25, 16)
        Me._Info1_44.TabIndex = 240
        Me._Info1_44.Text = "25"
        '
        '_Info1_45
        '
        Me._Info1_45.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_45.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_45.ForeColor = System.Drawing.Color.FromArgb(128, 255, 255)
        Me._Info1_45.Location = New System.Drawing.Point(35, 208)
        Me._Info1_45.Name = "_Info1_45"
        Me._Info1_45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_45.Size = New System.Drawing.Size(25, 16)
        Me._Info1_45.TabIndex = 241
        Me._Info1_45.Text = "25"
        '
        '_Info1_46
        '
        Me._Info1_46.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_46.ForeColor = System.Drawing.Color.FromArgb(128, 255, 255)
        Me._Info1_46.Location = New System.Drawing.Point(89, 209)
        Me._Info1_46.Name = "_Info1_46"
        Me._Info1_46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_46.Size = New System.Drawing.Size(25, 16)
        Me._Info1_46.TabIndex = 238
        Me._Info1_46.Text = "25"
        '
        '_Info1_47
        '
        Me._Info1_47.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_47.ForeColor = System.Drawing.Color.FromArgb(128, 255, 255)
        Me._Info1_47.Location = New System.Drawing.Point(35, 224)
        Me._Info1_47.Name = "_Info1_47"
        Me._Info1_47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_47.Size = New System.Drawing.Size(25, 16)
        Me._Info1_47.TabIndex = 239
        Me._Info1_47.Text = "25"
        '
        '_Info1_0
        '
        Me._Info1_0.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_0.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_0.Location = New System.Drawing.Point(43, 9)
        Me._Info1_0.Name = "_Info1_0"
        Me._Info1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_0.Size = New System.Drawing.Size(24, 16)
        Me._Info1_0.TabIndex = 232
        Me._Info1_0.Text = "25"
        '
        '_Info1_1
        '
        Me._Info1_1.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_1.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_1.Location = New System.Drawing.Point(91, 9)
        Me._Info1_1.Name = "_Info1_1"
        Me._Info1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_1.Size = New System.Drawing.Size(24, 16)
        Me._Info1_1.TabIndex = 233
        Me._Info1_1.Text = "25"
        '
        '_Info1_2
        '
        Me._Info1_2.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_2.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_2.Location = New System.Drawing.Point(43, 25)
        Me._Info1_2.Name = "_Info1_2"
        Me._Info1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_2.Size = New System.Drawing.Size(24, 16)
        Me._Info1_2.TabIndex = 228
        Me._Info1_2.Text = "25"
        '
        '_Info1_3
        '
        Me._Info1_3.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_3.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_3.Location = New System.Drawing.Point(91, 25)
        Me._Info1_3.Name = "_Info1_3"
        Me._Info1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_3.Size = New System.Drawing.Size(24, 16)
        Me._Info1_3.TabIndex = 229
        Me._Info1_3.Text = "25"
        '
        '_Info1_4
        '
        Me._Info1_4.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_4.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_4.Location = New System.Drawing.Point(43, 41)
        Me._Info1_4.Name = "_Info1_4"
        Me._Info1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_4.Size = New System.Drawing.Size(24, 16)
        Me._Info1_4.TabIndex = 230
        Me._Info1_4.Text = "25"
        '
        '_Info1_5
        '
        Me._Info1_5.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_5.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_5.Location = New System.Drawing.Point(91, 41)
        Me._Info1_5.Name = "_Info1_5"
        Me._Info1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_5.Size = New System.Drawing.Size(24, 16)
        Me._Info1_5.TabIndex = 231
        Me._Info1_5.Text = "25"
        '
        '_Info1_6
        '
        Me._Info1_6.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_6.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_6.Location = New System.Drawing.Point(44, 57)
        Me._Info1_6.Name = "_Info1_6"
        Me._Info1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_6.Size = New System.Drawing.Size(24, 16)
        Me._Info1_6.TabIndex = 227
        Me._Info1_6.Text = "25"
        '
        '_Info1_33
        '
        Me._Info1_33.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_33.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_33.Location = New System.Drawing.Point(44, 100)
        Me._Info1_33.Name = "_Info1_33"
        Me._Info1_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_33.Size = New System.Drawing.Size(32, 16)
        Me._Info1_33.TabIndex = 236
        Me._Info1_33.Text = "25"
        '
        '_Info1_37
        '
        Me._Info1_37.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_37.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_37.Location = New System.Drawing.Point(44, 132)
        Me._Info1_37.Name = "_Info1_37"
        Me._Info1_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_37.Size = New System.Drawing.Size(32, 16)
        Me._Info1_37.TabIndex = 234
        Me._Info1_37.Text = "25"
        '
        '_Info1_35
        '
        Me._Info1_35.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_35.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_35.Location = New System.Drawing.Point(45, 115)
        Me._Info1_35.Name = "_Info1_35"
        Me._Info1_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_35.Size = New System.Drawing.Size(32, 16)
        Me._Info1_35.TabIndex = 245
        Me._Info1_35.Text = "25"
        '
        '_Info1_39
        '
        Me._Info1_39.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_39.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_39.Location = New System.Drawing.Point(45, 147)
        Me._Info1_39.Name = "_Info1_39"
        Me._Info1_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_39.Size = New System.Drawing.Size(32, 16)
        Me._Info1_39.TabIndex = 244
        Me._Info1_39.Text = "25"
        '
        '_Info1_41
        '
        Me._Info1_41.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_41.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_41.Location = New System.Drawing.Point(45, 163)
        Me._Info1_41.Name = "_Info1_41"
        Me._Info1_41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_41.Size = New System.Drawing.Size(32, 16)
        Me._Info1_41.TabIndex = 243
        Me._Info1_41.Text = "25"
        '
        '_Info1_31
        '
        Me._Info1_31.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_31.ForeColor = System.Drawing.Color.FromArgb(128, 255, 128)
        Me._Info1_31.Location = New System.Drawing.Point(44, 84)
        Me._Info1_31.Name = "_Info1_31"
        Me._Info1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_31.Size = New System.Drawing.Size(32, 16)
        Me._Info1_31.TabIndex = 237
        Me._Info1_31.Text = "25"
        '
        '_Info1_32
        '
        Me._Info1_32.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_32.ForeColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me._Info1_32.Location = New System.Drawing.Point(83, 84)
        Me._Info1_32.Name = "_Info1_32"
        Me._Info1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_32.Size = New System.Drawing.Size(25, 16)
        Me._Info1_32.TabIndex = 250
        Me._Info1_32.Text = "25"
        '
        '_Info1_36
        '
        Me._Info1_36.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_36.ForeColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me._Info1_36.Location = New System.Drawing.Point(83, 116)
        Me._Info1_36.Name = "_Info1_36"
        Me._Info1_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_36.Size = New System.Drawing.Size(25, 16)
        Me._Info1_36.TabIndex = 249
        Me._Info1_36.Text = "25"
        '
        '_Info1_38
        '
        Me._Info1_38.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_38.ForeColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me._Info1_38.Location = New System.Drawing.Point(83, 132)
        Me._Info1_38.Name = "_Info1_38"
        Me._Info1_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_38.Size = New System.Drawing.Size(25, 16)
        Me._Info1_38.TabIndex = 248
        Me._Info1_38.Text = "25"
        '
        '_Info1_40
        '
        Me._Info1_40.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_40.ForeColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me._Info1_40.Location = New System.Drawing.Point(83, 148)
        Me._Info1_40.Name = "_Info1_40"
        Me._Info1_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_40.Size = New System.Drawing.Size(25, 16)
        Me._Info1_40.TabIndex = 247
        Me._Info1_40.Text = "25"
        '
        '_Info1_42
        '
        Me._Info1_42.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_42.ForeColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me._Info1_42.Location = New System.Drawing.Point(84, 163)
        Me._Info1_42.Name = "_Info1_42"
        Me._Info1_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_42.Size = New System.Drawing.Size(25, 16)
        Me._Info1_42.TabIndex = 246
        Me._Info1_42.Text = "33"
        '
        '_Info1_34
        '
        Me._Info1_34.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_34.ForeColor = System.Drawing.Color.FromArgb(255, 128, 128)
        Me._Info1_34.Location = New System.Drawing.Point(84, 100)
        Me._Info1_34.Name = "_Info1_34"
        Me._Info1_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_34.Size = New System.Drawing.Size(25, 16)
        Me._Info1_34.TabIndex = 235
        Me._Info1_34.Text = "25"
        '
        '_Label5_27
        '
        Me._Label5_27.BackColor = System.Drawing.Color.Transparent
        Me._Label5_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_27.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_27.Location = New System.Drawing.Point(13, 98)
        Me._Label5_27.Name = "_Label5_27"
        Me._Label5_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_27.Size = New System.Drawing.Size(33, 17)
        Me._Label5_27.TabIndex = 273
        Me._Label5_27.Text = "Arms"
        '
        '_Label5_20
        '
        Me._Label5_20.BackColor = System.Drawing.Color.Transparent
        Me._Label5_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_20.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_20.Location = New System.Drawing.Point(14, 83)
        Me._Label5_20.Name = "_Label5_20"
        Me._Label5_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_20.Size = New System.Drawing.Size(33, 17)
        Me._Label5_20.TabIndex = 226
        Me._Label5_20.Text = "Head"
        '
        '_Label5_29
        '
        Me._Label5_29.BackColor = System.Drawing.Color.Transparent
        Me._Label5_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_29.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_29.Location = New System.Drawing.Point(16, 147)
        Me._Label5_29.Name = "_Label5_29"
        Me._Label5_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_29.Size = New System.Drawing.Size(33, 17)
        Me._Label5_29.TabIndex = 272
        Me._Label5_29.Text = "Legs"
        '
        '_Label5_31
        '
        Me._Label5_31.BackColor = System.Drawing.Color.Transparent
        Me._Label5_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_31.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_31.Location = New System.Drawing.Point(14, 163)
        Me._Label5_31.Name = "_Label5_31"
        Me._Label5_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_31.Size = New System.Drawing.Size(33, 17)
        Me._Label5_31.TabIndex = 271
        Me._Label5_31.Text = "Feet"
        '
        '_Label5_26
        '
        Me._Label5_26.BackColor = System.Drawing.Color.Transparent
        Me._Label5_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_26.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_26.Location = New System.Drawing.Point(14, 114)
        Me._Label5_26.Name = "_Label5_26"
        Me._Label5_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_26.Size = New System.Drawing.Size(33, 17)
        Me._Label5_26.TabIndex = 270
        Me._Label5_26.Text = "Body"
        '
        '_Label5_28
        '
        Me._Label5_28.BackColor = System.Drawing.Color.Transparent
        Me._Label5_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_28.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_28.Location = New System.Drawing.Point(14, 131)
        Me._Label5_28.Name = "_Label5_28"
        Me._Label5_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_28.Size = New System.Drawing.Size(33, 17)
        Me._Label5_28.TabIndex = 269
        Me._Label5_28.Text = "Hands"
        '
        '_Label5_9
        '
        Me._Label5_9.BackColor = System.Drawing.Color.Transparent
        Me._Label5_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_9.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_9.Location = New System.Drawing.Point(13, 57)
        Me._Label5_9.Name = "_Label5_9"
        Me._Label5_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_9.Size = New System.Drawing.Size(33, 17)
        Me._Label5_9.TabIndex = 268
        Me._Label5_9.Text = "Luck"
        '
        '_Label5_21
        '
        Me._Label5_21.BackColor = System.Drawing.Color.Transparent
        Me._Label5_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_21.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_21.Location = New System.Drawing.Point(74, 85)
        Me._Label5_21.Name = "_Label5_21"
        Me._Label5_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_21.Size = New System.Drawing.Size(17, 17)
        Me._Label5_21.TabIndex = 267
        Me._Label5_21.Text = "/"
        '
        '_Label5_22
        '
        Me._Label5_22.BackColor = System.Drawing.Color.Transparent
        Me._Label5_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_22.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_22.Location = New System.Drawing.Point(74, 101)
        Me._Label5_22.Name = "_Label5_22"
        Me._Label5_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_22.Size = New System.Drawing.Size(17, 17)
        Me._Label5_22.TabIndex = 266
        Me._Label5_22.Text = "/"
        '
        '_Label5_23
        '
        Me._Label5_23.BackColor = System.Drawing.Color.Transparent
        Me._Label5_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_23.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_23.Location = New System.Drawing.Point(74, 117)
        Me._Label5_23.Name = "_Label5_23"
        Me._Label5_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_23.Size = New System.Drawing.Size(17, 17)
        Me._Label5_23.TabIndex = 265
        Me._Label5_23.Text = "/"
        '
        '_Label5_24
        '
        Me._Label5_24.BackColor = System.Drawing.Color.Transparent
        Me._Label5_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_24.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_24.Location = New System.Drawing.Point(74, 133)
        Me._Label5_24.Name = "_Label5_24"
        Me._Label5_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_24.Size = New System.Drawing.Size(17, 17)
        Me._Label5_24.TabIndex = 264
        Me._Label5_24.Text = "/"
        '
        '_Label5_25
        '
        Me._Label5_25.BackColor = System.Drawing.Color.Transparent
        Me._Label5_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_25.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_25.Location = New System.Drawing.Point(74, 149)
        Me._Label5_25.Name = "_Label5_25"
        Me._Label5_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_25.Size = New System.Drawing.Size(17, 17)
        Me._Label5_25.TabIndex = 263
        Me._Label5_25.Text = "/"
        '
        '_Label5_30
        '
        Me._Label5_30.BackColor = System.Drawing.Color.Transparent
        Me._Label5_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_30.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_30.Location = New System.Drawing.Point(74, 165)
        Me._Label5_30.Name = "_Label5_30"
        Me._Label5_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_30.Size = New System.Drawing.Size(17, 17)
        Me._Label5_30.TabIndex = 262
        Me._Label5_30.Text = "/"
        '
        '_Label5_35
        '
        Me._Label5_35.BackColor = System.Drawing.Color.Transparent
        Me._Label5_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_35.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_35.Location = New System.Drawing.Point(6, 192)
        Me._Label5_35.Name = "_Label5_35"
        Me._Label5_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_35.Size = New System.Drawing.Size(33, 17)
        Me._Label5_35.TabIndex = 261
        Me._Label5_35.Text = "Para"
        '
        '_Label5_36
        '
        Me._Label5_36.BackColor = System.Drawing.Color.Transparent
        Me._Label5_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_36.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_36.Location = New System.Drawing.Point(65, 192)
        Me._Label5_36.Name = "_Label5_36"
        Me._Label5_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_36.Size = New System.Drawing.Size(33, 17)
        Me._Label5_36.TabIndex = 260
        Me._Label5_36.Text = "Petr"
        '
        '_Label5_37
        '
        Me._Label5_37.BackColor = System.Drawing.Color.Transparent
        Me._Label5_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_37.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_37.Location = New System.Drawing.Point(6, 208)
        Me._Label5_37.Name = "_Label5_37"
        Me._Label5_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_37.Size = New System.Drawing.Size(33, 17)
        Me._Label5_37.TabIndex = 259
        Me._Label5_37.Text = "Brea"
        '
        '_Label5_38
        '
        Me._Label5_38.BackColor = System.Drawing.Color.Transparent
        Me._Label5_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_38.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_38.Location = New System.Drawing.Point(6, 224)
        Me._Label5_38.Name = "_Label5_38"
        Me._Label5_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_38.Size = New System.Drawing.Size(33, 17)
        Me._Label5_38.TabIndex = 258
        Me._Label5_38.Text = "Wan"
        '
        '_Label5_39
        '
        Me._Label5_39.BackColor = System.Drawing.Color.Transparent
        Me._Label5_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_39.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_39.Location = New System.Drawing.Point(62, 208)
        Me._Label5_39.Name = "_Label5_39"
        Me._Label5_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_39.Size = New System.Drawing.Size(33, 17)
        Me._Label5_39.TabIndex = 257
        Me._Label5_39.Text = "Spel"
        '
        '_Label5_3
        '
        Me._Label5_3.BackColor = System.Drawing.Color.Transparent
        Me._Label5_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_3.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_3.Location = New System.Drawing.Point(15, 9)
        Me._Label5_3.Name = "_Label5_3"
        Me._Label5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_3.Size = New System.Drawing.Size(24, 13)
        Me._Label5_3.TabIndex = 255
        Me._Label5_3.Text = "Str"
        '
        '_Label5_4
        '
        Me._Label5_4.BackColor = System.Drawing.Color.Transparent
        Me._Label5_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_4.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_4.Location = New System.Drawing.Point(68, 24)
        Me._Label5_4.Name = "_Label5_4"
        Me._Label5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_4.Size = New System.Drawing.Size(25, 17)
        Me._Label5_4.TabIndex = 252
        Me._Label5_4.Text = "Dex"
        '
        '_Label5_5
        '
        Me._Label5_5.BackColor = System.Drawing.Color.Transparent
        Me._Label5_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_5.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_5.Location = New System.Drawing.Point(15, 41)
        Me._Label5_5.Name = "_Label5_5"
        Me._Label5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_5.Size = New System.Drawing.Size(25, 17)
        Me._Label5_5.TabIndex = 253
        Me._Label5_5.Text = "Con"
        '
        '_Label5_6
        '
        Me._Label5_6.BackColor = System.Drawing.Color.Transparent
        Me._Label5_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_6.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_6.Location = New System.Drawing.Point(68, 8)
        Me._Label5_6.Name = "_Label5_6"
        Me._Label5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_6.Size = New System.Drawing.Size(17, 17)
        Me._Label5_6.TabIndex = 256
        Me._Label5_6.Text = "Int"
        '
        '_Label5_7
        '
        Me._Label5_7.BackColor = System.Drawing.Color.Transparent
        Me._Label5_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_7.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_7.Location = New System.Drawing.Point(15, 25)
        Me._Label5_7.Name = "_Label5_7"
        Me._Label5_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_7.Size = New System.Drawing.Size(25, 17)
        Me._Label5_7.TabIndex = 251
        Me._Label5_7.Text = "Wis"
        '
        '_Label5_8
        '
        Me._Label5_8.BackColor = System.Drawing.Color.Transparent
        Me._Label5_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_8.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_8.Location = New System.Drawing.Point(68, 40)
        Me._Label5_8.Name = "_Label5_8"
        Me._Label5_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_8.Size = New System.Drawing.Size(25, 17)
        Me._Label5_8.TabIndex = 254
        Me._Label5_8.Text = "Cha"
        '
        '_InfoTabs_TabPage0
        '
        Me._InfoTabs_TabPage0.Controls.Add(Me.Panel2)
        Me._InfoTabs_TabPage0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._InfoTabs_TabPage0.Location = New System.Drawing.Point(4, 40)
        Me._InfoTabs_TabPage0.Name = "_InfoTabs_TabPage0"
        Me._InfoTabs_TabPage0.Size = New System.Drawing.Size(128, 260)
        Me._InfoTabs_TabPage0.TabIndex = 0
        Me._InfoTabs_TabPage0.Text = "Life"
        Me._InfoTabs_TabPage0.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.AccessibleName = "Panel2"
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me._Label5_14)
        Me.Panel2.Controls.Add(Me._Label5_34)
        Me.Panel2.Controls.Add(Me._Label5_33)
        Me.Panel2.Controls.Add(Me._Label5_32)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me._Info1_17)
        Me.Panel2.Controls.Add(Me._Info1_9)
        Me.Panel2.Controls.Add(Me._Info1_11)
        Me.Panel2.Controls.Add(Me._Info1_13)
        Me.Panel2.Controls.Add(Me._Info1_15)
        Me.Panel2.Controls.Add(Me._Info1_7)
        Me.Panel2.Controls.Add(Me._XInfo_2)
        Me.Panel2.Controls.Add(Me._XInfo_3)
        Me.Panel2.Controls.Add(Me._XInfo_4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.ForeColor = System.Drawing.Color.Silver
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(128, 260)
        Me.Panel2.TabIndex = 188
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label18.Location = New System.Drawing.Point(16, 193)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(32, 13)
        Me.Label18.TabIndex = 265
        Me.Label18.Text = "Moves"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label14.Location = New System.Drawing.Point(16, 176)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(32, 13)
        Me.Label14.TabIndex = 264
        Me.Label14.Text = "Songs"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label15.Location = New System.Drawing.Point(16, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(40, 13)
        Me.Label15.TabIndex = 263
        Me.Label15.Text = "Mana"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label16.Location = New System.Drawing.Point(16, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(32, 13)
        Me.Label16.TabIndex = 262
        Me.Label16.Text = "PP"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label17.Location = New System.Drawing.Point(16, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(32, 13)
        Me.Label17.TabIndex = 261
        Me.Label17.Text = "HP"
        '
        '_Label5_14
        '
        Me._Label5_14.BackColor = System.Drawing.Color.Transparent
        Me._Label5_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_14.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_14.Location = New System.Drawing.Point(16, 104)
        Me._Label5_14.Name = "_Label5_14"
        Me._Label5_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_14.Size = New System.Drawing.Size(32, 13)
        Me._Label5_14.TabIndex = 260
        Me._Label5_14.Text = "Drunk"
        '
        '_Label5_34
        '
        Me._Label5_34.BackColor = System.Drawing.Color.Transparent
        Me._Label5_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_34.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_34.Location = New System.Drawing.Point(16, 88)
        Me._Label5_34.Name = "_Label5_34"
        Me._Label5_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_34.Size = New System.Drawing.Size(32, 13)
        Me._Label5_34.TabIndex = 259
        Me._Label5_34.Text = "Full"
        '
        '_Label5_33
        '
        Me._Label5_33.BackColor = System.Drawing.Color.Transparent
        Me._Label5_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_33.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_33.Location = New System.Drawing.Point(16, 72)
        Me._Label5_33.Name = "_Label5_33"
        Me._Label5_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_33.Size = New System.Drawing.Size(32, 13)
        Me._Label5_33.TabIndex = 258
        Me._Label5_33.Text = "Thr"
        '
        '_Label5_32
        '
        Me._Label5_32.BackColor = System.Drawing.Color.Transparent
        Me._Label5_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label5_32.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me._Label5_32.Location = New System.Drawing.Point(16, 56)
        Me._Label5_32.Name = "_Label5_32"
        Me._Label5_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_32.Size = New System.Drawing.Size(32, 13)
        Me._Label5_32.TabIndex = 257
        Me._Label5_32.Text = "Hun"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label5.Location = New System.Drawing.Point(24, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 256
        Me.Label5.Text = "Gold"
        '
        '_Info1_17
        '
        Me._Info1_17.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_17.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_17.Location = New System.Drawing.Point(56, 8)
        Me._Info1_17.Name = "_Info1_17"
        Me._Info1_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_17.Size = New System.Drawing.Size(65, 16)
        Me._Info1_17.TabIndex = 198
        Me._Info1_17.Text = "25"
        Me._Info1_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Info1_9
        '
        Me._Info1_9.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_9.ForeColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me._Info1_9.Location = New System.Drawing.Point(88, 144)
        Me._Info1_9.Name = "_Info1_9"
        Me._Info1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_9.Size = New System.Drawing.Size(33, 16)
        Me._Info1_9.TabIndex = 197
        '
        '_Info1_11
        '
        Me._Info1_11.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_11.ForeColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me._Info1_11.Location = New System.Drawing.Point(88, 160)
        Me._Info1_11.Name = "_Info1_11"
        Me._Info1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_11.Size = New System.Drawing.Size(33, 16)
        Me._Info1_11.TabIndex = 196
        '
        '_Info1_13
        '
        Me._Info1_13.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_13.ForeColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me._Info1_13.Location = New System.Drawing.Point(88, 176)
        Me._Info1_13.Name = "_Info1_13"
        Me._Info1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_13.Size = New System.Drawing.Size(33, 16)
        Me._Info1_13.TabIndex = 195
        '
        '_Info1_15
        '
        Me._Info1_15.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_15.ForeColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me._Info1_15.Location = New System.Drawing.Point(88, 192)
        Me._Info1_15.Name = "_Info1_15"
        Me._Info1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_15.Size = New System.Drawing.Size(33, 16)
        Me._Info1_15.TabIndex = 194
        '
        '_Info1_7
        '
        Me._Info1_7.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_7.ForeColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me._Info1_7.Location = New System.Drawing.Point(88, 128)
        Me._Info1_7.Name = "_Info1_7"
        Me._Info1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_7.Size = New System.Drawing.Size(33, 16)
        Me._Info1_7.TabIndex = 193
        '
        '_XInfo_2
        '
        Me._XInfo_2.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._XInfo_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._XInfo_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._XInfo_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._XInfo_2.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._XInfo_2.Location = New System.Drawing.Point(24, 24)
        Me._XInfo_2.Name = "_XInfo_2"
        Me._XInfo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._XInfo_2.Size = New System.Drawing.Size(49, 16)
        Me._XInfo_2.TabIndex = 167
        Me._XInfo_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_XInfo_3
        '
        Me._XInfo_3.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._XInfo_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._XInfo_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._XInfo_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._XInfo_3.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._XInfo_3.Location = New System.Drawing.Point(72, 24)
        Me._XInfo_3.Name = "_XInfo_3"
        Me._XInfo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._XInfo_3.Size = New System.Drawing.Size(49, 16)
        Me._XInfo_3.TabIndex = 168
        Me._XInfo_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_XInfo_4
        '
        Me._XInfo_4.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._XInfo_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._XInfo_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._XInfo_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._XInfo_4.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._XInfo_4.Location = New System.Drawing.Point(8, 208)
        Me._XInfo_4.Name = "_XInfo_4"
        Me._XInfo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._XInfo_4.Size = New System.Drawing.Size(113, 16)
        Me._XInfo_4.TabIndex = 185
        Me._XInfo_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_InfoTabs_TabPage2
        '
        Me._InfoTabs_TabPage2.Controls.Add(Me._Info1_27)
        Me._InfoTabs_TabPage2.Controls.Add(Me._XInfo_1)
        Me._InfoTabs_TabPage2.Controls.Add(Me._Info1_18)
        Me._InfoTabs_TabPage2.Controls.Add(Me._Info1_30)
        Me._InfoTabs_TabPage2.Controls.Add(Me._Info1_54)
        Me._InfoTabs_TabPage2.Controls.Add(Me._Info1_55)
        Me._InfoTabs_TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._InfoTabs_TabPage2.Location = New System.Drawing.Point(4, 40)
        Me._InfoTabs_TabPage2.Name = "_InfoTabs_TabPage2"
        Me._InfoTabs_TabPage2.Size = New System.Drawing.Size(128, 260)
        Me._InfoTabs_TabPage2.TabIndex = 2
        Me._InfoTabs_TabPage2.Text = "Other"
        Me._InfoTabs_TabPage2.UseVisualStyleBackColor = True
        Me._InfoTabs_TabPage2.Visible = False
        '
        '_Info1_27
        '
        Me._Info1_27.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_27.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_27.Location = New System.Drawing.Point(65, 6)
        Me._Info1_27.Name = "_Info1_27"
        Me._Info1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_27.Size = New System.Drawing.Size(57, 16)
        Me._Info1_27.TabIndex = 202
        Me._Info1_27.Visible = False
        '
        '_XInfo_1
        '
        Me._XInfo_1.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._XInfo_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._XInfo_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._XInfo_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._XInfo_1.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._XInfo_1.Location = New System.Drawing.Point(36, 122)
        Me._XInfo_1.Name = "_XInfo_1"
        Me._XInfo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._XInfo_1.Size = New System.Drawing.Size(57, 16)
        Me._XInfo_1.TabIndex = 201
        Me._XInfo_1.Visible = False
        '
        '_Info1_18
        '
        Me._Info1_18.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_18.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_18.Location = New System.Drawing.Point(59, 69)
        Me._Info1_18.Name = "_Info1_18"
        Me._Info1_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_18.Size = New System.Drawing.Size(65, 16)
        Me._Info1_18.TabIndex = 200
        Me._Info1_18.Text = "ezerarrer"
        Me._Info1_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Info1_18.Visible = False
        '
        '_Info1_30
        '
        Me._Info1_30.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_30.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_30.Location = New System.Drawing.Point(53, 221)
        Me._Info1_30.Name = "_Info1_30"
        Me._Info1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_30.Size = New System.Drawing.Size(57, 16)
        Me._Info1_30.TabIndex = 171
        Me._Info1_30.Visible = False
        '
        '_Info1_54
        '
        Me._Info1_54.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_54.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_54.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_54.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_54.Location = New System.Drawing.Point(54, 240)
        Me._Info1_54.Name = "_Info1_54"
        Me._Info1_54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_54.Size = New System.Drawing.Size(56, 16)
        Me._Info1_54.TabIndex = 172
        Me._Info1_54.Visible = False
        '
        '_Info1_55
        '
        Me._Info1_55.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_55.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_55.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_55.Location = New System.Drawing.Point(56, 203)
        Me._Info1_55.Name = "_Info1_55"
        Me._Info1_55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_55.Size = New System.Drawing.Size(48, 16)
        Me._Info1_55.TabIndex = 173
        Me._Info1_55.Visible = False
        '
        '_InfoTabs_TabPage3
        '
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_21)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_20)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_22)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_23)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_24)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_25)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_26)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_28)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_29)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_52)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_53)
        Me._InfoTabs_TabPage3.Controls.Add(Me._Info1_56)
        Me._InfoTabs_TabPage3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._InfoTabs_TabPage3.Location = New System.Drawing.Point(4, 40)
        Me._InfoTabs_TabPage3.Name = "_InfoTabs_TabPage3"
        Me._InfoTabs_TabPage3.Size = New System.Drawing.Size(128, 260)
        Me._InfoTabs_TabPage3.TabIndex = 3
        Me._InfoTabs_TabPage3.Text = "Dbg"
        Me._InfoTabs_TabPage3.UseVisualStyleBackColor = True
        Me._InfoTabs_TabPage3.Visible = False
        '
        '_Info1_21
        '
        Me._Info1_21.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_21.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_21.Location = New System.Drawing.Point(28, 19)
        Me._Info1_21.Name = "_Info1_21"
        Me._Info1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_21.Size = New System.Drawing.Size(73, 17)
        Me._Info1_21.TabIndex = 181
        Me._Info1_21.Visible = False
        '
        '_Info1_20
        '
        Me._Info1_20.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_20.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_20.Location = New System.Drawing.Point(28, 66)
        Me._Info1_20.Name = "_Info1_20"
        Me._Info1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_20.Size = New System.Drawing.Size(73, 17)
        Me._Info1_20.TabIndex = 171
        Me._Info1_20.Visible = False
        '
        '_Info1_22
        '
        Me._Info1_22.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_22.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_22.Location = New System.Drawing.Point(28, 178)
        Me._Info1_22.Name = "_Info1_22"
        Me._Info1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_22.Size = New System.Drawing.Size(73, 17)
        Me._Info1_22.TabIndex = 172
        Me._Info1_22.Visible = False
        '
        '_Info1_23
        '
        Me._Info1_23.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_23.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_23.Location = New System.Drawing.Point(28, 82)
        Me._Info1_23.Name = "_Info1_23"
        Me._Info1_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_23.Size = New System.Drawing.Size(73, 17)
        Me._Info1_23.TabIndex = 173
        Me._Info1_23.Visible = False
        '
        '_Info1_24
        '
        Me._Info1_24.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_24.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_24.Location = New System.Drawing.Point(28, 194)
        Me._Info1_24.Name = "_Info1_24"
        Me._Info1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_24.Size = New System.Drawing.Size(73, 17)
        Me._Info1_24.TabIndex = 178
        Me._Info1_24.Visible = False
        '
        '_Info1_25
        '
        Me._Info1_25.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_25.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_25.Location = New System.Drawing.Point(28, 34)
        Me._Info1_25.Name = "_Info1_25"
        Me._Info1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_25.Size = New System.Drawing.Size(73, 17)
        Me._Info1_25.TabIndex = 170
        Me._Info1_25.Visible = False
        '
        '_Info1_26
        '
        Me._Info1_26.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_26.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_26.Location = New System.Drawing.Point(28, 210)
        Me._Info1_26.Name = "_Info1_26"
        Me._Info1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_26.Size = New System.Drawing.Size(73, 17)
        Me._Info1_26.TabIndex = 179
        Me._Info1_26.Visible = False
        '
        '_Info1_28
        '
        Me._Info1_28.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_28.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_28.Location = New System.Drawing.Point(28, 146)
        Me._Info1_28.Name = "_Info1_28"
        Me._Info1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_28.Size = New System.Drawing.Size(73, 17)
        Me._Info1_28.TabIndex = 177
        Me._Info1_28.Visible = False
        '
        '_Info1_29
        '
        Me._Info1_29.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_29.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_29.Location = New System.Drawing.Point(28, 98)
        Me._Info1_29.Name = "_Info1_29"
        Me._Info1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_29.Size = New System.Drawing.Size(73, 17)
        Me._Info1_29.TabIndex = 174
        Me._Info1_29.Visible = False
        '
        '_Info1_52
        '
        Me._Info1_52.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_52.ForeColor = System.Drawing.Color.FromArgb(255, 128, 255)
        Me._Info1_52.Location = New System.Drawing.Point(28, 130)
        Me._Info1_52.Name = "_Info1_52"
        Me._Info1_52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_52.Size = New System.Drawing.Size(73, 17)
        Me._Info1_52.TabIndex = 180
        Me._Info1_52.Visible = False
        '
        '_Info1_53
        '
        Me._Info1_53.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_53.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_53.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_53.Location = New System.Drawing.Point(28, 162)
        Me._Info1_53.Name = "_Info1_53"
        Me._Info1_53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_53.Size = New System.Drawing.Size(73, 17)
        Me._Info1_53.TabIndex = 175
        Me._Info1_53.Visible = False
        '
        '_Info1_56
        '
        Me._Info1_56.BackColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me._Info1_56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Info1_56.Cursor = System.Windows.Forms.Cursors.Default
        Me._Info1_56.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Info1_56.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me._Info1_56.Location = New System.Drawing.Point(28, 114)
        Me._Info1_56.Name = "_Info1_56"
        Me._Info1_56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Info1_56.Size = New System.Drawing.Size(73, 17)
        Me._Info1_56.TabIndex = 176
        Me._Info1_56.Visible = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SStab1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.BTN_BULK)
        Me.SplitContainer2.Panel2.Controls.Add(Me.BTN_Flags)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Text1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label11)
        Me.SplitContainer2.Size = New System.Drawing.Size(637, 504)
        Me.SplitContainer2.SplitterDistance = 478
        Me.SplitContainer2.SplitterWidth = 1
        Me.SplitContainer2.TabIndex = 164
        '
        'SStab1
        '
        Me.SStab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SStab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SStab1.Controls.Add(Me._SSTab1_TabPage6)
        Me.SStab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SStab1.Controls.Add(Me._SSTab1_TabPage3)
        Me.SStab1.Controls.Add(Me._SSTab1_TabPage4)
        Me.SStab1.Controls.Add(Me._SSTab1_TabPage5)
        Me.SStab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SStab1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SStab1.ItemSize = New System.Drawing.Size(42, 18)
        Me.SStab1.Location = New System.Drawing.Point(0, 0)
        Me.SStab1.Name = "SStab1"
        Me.SStab1.Padding = New System.Drawing.Point(25, 3)
        Me.SStab1.SelectedIndex = 0
        Me.SStab1.Size = New System.Drawing.Size(637, 478)
        Me.SStab1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.SStab1.TabIndex = 165
        Me.SStab1.Tag = "20000"
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me.t)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label10)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(629, 452)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "Main"
        '
        't
        '
        Me.t.BackColor = System.Drawing.Color.Black
        Me.t.Dock = System.Windows.Forms.DockStyle.Fill
        Me.t.Font = New System.Drawing.Font("Lucida Console", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.t.Location = New System.Drawing.Point(0, 0)
        Me.t.Name = "t"
        Me.t.Size = New System.Drawing.Size(629, 452)
        Me.t.TabIndex = 156
        Me.t.Text = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(688, 488)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(9, 1)
        Me.Label10.TabIndex = 155
        Me.Label10.Text = "Label10"
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Controls.Add(Me.DBGWindow)
        Me._SSTab1_TabPage1.Controls.Add(Me.CT)
        Me._SSTab1_TabPage1.Controls.Add(Me.IG)
        Me._SSTab1_TabPage1.Controls.Add(Me.CMD_About)
        Me._SSTab1_TabPage1.Controls.Add(Me.CMD_SaveConnection)
        Me._SSTab1_TabPage1.Controls.Add(Me.DebugInfo)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(629, 452)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "System"
        Me._SSTab1_TabPage1.Visible = False
        '
        'DBGWindow
        '
        Me.DBGWindow.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.DBGWindow.BackColor = System.Drawing.Color.Khaki
        Me.DBGWindow.Location = New System.Drawing.Point(0, 0)
        Me.DBGWindow.Name = "DBGWindow"
        Me.DBGWindow.Size = New System.Drawing.Size(629, 418)
        Me.DBGWindow.TabIndex = 173
        Me.DBGWindow.Text = ""
        '
        'CT
        '
        Me.CT.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.CT.Appearance = System.Windows.Forms.Appearance.Button
        Me.CT.BackColor = System.Drawing.SystemColors.Control
        Me.CT.Checked = True
        Me.CT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CT.Cursor = System.Windows.Forms.Cursors.Default
        Me.CT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CT.Location = New System.Drawing.Point(201, 424)
        Me.CT.Name = "CT"
        Me.CT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CT.Size = New System.Drawing.Size(89, 25)
        Me.CT.TabIndex = 172
        Me.CT.Text = "Cleaner Text"
        Me.CT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CT.UseVisualStyleBackColor = False
        Me.CT.Visible = False
        '
        'IG
        '
        Me.IG.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.IG.Appearance = System.Windows.Forms.Appearance.Button
        Me.IG.BackColor = System.Drawing.SystemColors.Control
        Me.IG.Checked = True
        Me.IG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IG.Cursor = System.Windows.Forms.Cursors.Default
        Me.IG.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.IG.Location = New System.Drawing.Point(106, 424)
        Me.IG.Name = "IG"
        Me.IG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IG.Size = New System.Drawing.Size(89, 25)
        Me.IG.TabIndex = 157
        Me.IG.Text = "Graphics"
        Me.IG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.IG.UseVisualStyleBackColor = False
        Me.IG.Visible = False
        '
        'CMD_About
        '
        Me.CMD_About.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.CMD_About.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_About.Cursor = System.Windows.Forms.Cursors.Default
        Me.CMD_About.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_About.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CMD_About.Location = New System.Drawing.Point(407, 424)
        Me.CMD_About.Name = "CMD_About"
        Me.CMD_About.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMD_About.Size = New System.Drawing.Size(105, 25)
        Me.CMD_About.TabIndex = 113
        Me.CMD_About.Text = "&About"
        Me.CMD_About.UseVisualStyleBackColor = False
        '
        'CMD_SaveConnection
        '
        Me.CMD_SaveConnection.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.CMD_SaveConnection.BackColor = System.Drawing.SystemColors.Control
        Me.CMD_SaveConnection.Cursor = System.Windows.Forms.Cursors.Default
        Me.CMD_SaveConnection.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CMD_SaveConnection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CMD_SaveConnection.Location = New System.Drawing.Point(296, 424)
        Me.CMD_SaveConnection.Name = "CMD_SaveConnection"
        Me.CMD_SaveConnection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CMD_SaveConnection.Size = New System.Drawing.Size(105, 25)
        Me.CMD_SaveConnection.TabIndex = 112
        Me.CMD_SaveConnection.Text = "&Connections"
        Me.CMD_SaveConnection.UseVisualStyleBackColor = False
        '
        'DebugInfo
        '
        Me.DebugInfo.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.DebugInfo.Appearance = System.Windows.Forms.Appearance.Button
        Me.DebugInfo.BackColor = System.Drawing.SystemColors.Control
        Me.DebugInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.DebugInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DebugInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DebugInfo.Location = New System.Drawing.Point(3, 424)
        Me.DebugInfo.Name = "DebugInfo"
        Me.DebugInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DebugInfo.Size = New System.Drawing.Size(97, 25)
        Me.DebugInfo.TabIndex = 111
        Me.DebugInfo.Text = "&Debug"
        Me.DebugInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DebugInfo.UseVisualStyleBackColor = False
        '
        '_SSTab1_TabPage6
        '
        Me._SSTab1_TabPage6.Controls.Add(Me.ToolsTabs)
        Me._SSTab1_TabPage6.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage6.Name = "_SSTab1_TabPage6"
        Me._SSTab1_TabPage6.Size = New System.Drawing.Size(629, 452)
        Me._SSTab1_TabPage6.TabIndex = 6
        Me._SSTab1_TabPage6.Text = "Tools"
        Me._SSTab1_TabPage6.Visible = False
        '
        'ToolsTabs
        '
        Me.ToolsTabs.Controls.Add(Me._ToolsTabs_TabPage0)
        Me.ToolsTabs.Controls.Add(Me._ToolsTabs_TabPage1)
        Me.ToolsTabs.Controls.Add(Me._ToolsTabs_TabPage2)
        Me.ToolsTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolsTabs.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolsTabs.ItemSize = New System.Drawing.Size(42, 18)
        Me.ToolsTabs.Location = New System.Drawing.Point(0, 0)
        Me.ToolsTabs.Name = "ToolsTabs"
        Me.ToolsTabs.SelectedIndex = 0
        Me.ToolsTabs.Size = New System.Drawing.Size(629, 452)
        Me.ToolsTabs.TabIndex = 115
        '
        '_ToolsTabs_TabPage0
        '
        Me._ToolsTabs_TabPage0.Controls.Add(Me.HistView)
        Me._ToolsTabs_TabPage0.Controls.Add(Me.Label8)
        Me._ToolsTabs_TabPage0.Controls.Add(Me.DList)
        Me._ToolsTabs_TabPage0.Controls.Add(Me.Tseek)
        Me._ToolsTabs_TabPage0.Controls.Add(Me.BSeek)
        Me._ToolsTabs_TabPage0.Controls.Add(Me.BFilter)
        Me._ToolsTabs_TabPage0.Controls.Add(Me.brefresh)
        Me._ToolsTabs_TabPage0.Controls.Add(Me.Label1)
        Me._ToolsTabs_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._ToolsTabs_TabPage0.Name = "_ToolsTabs_TabPage0"
        Me._ToolsTabs_TabPage0.Size = New System.Drawing.Size(621, 426)
        Me._ToolsTabs_TabPage0.TabIndex = 0
        Me._ToolsTabs_TabPage0.Text = "History"
        '
        'HistView
        '
        Me.HistView.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.HistView.BackColor = System.Drawing.Color.Black
        Me.HistView.Font = New System.Drawing.Font("Lucida Console", 8.0!)
        Me.HistView.Location = New System.Drawing.Point(3, 8)
        Me.HistView.Name = "HistView"
        Me.HistView.Size = New System.Drawing.Size(480, 382)
        Me.HistView.TabIndex = 149
        Me.HistView.Text = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(128, 64, 0)
        Me.Label8.Location = New System.Drawing.Point(69, 135)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(363, 73)
        Me.Label8.TabIndex = 148
        Me.Label8.Text = "Loading ....."
        Me.Label8.Visible = False
        '
        'DList
        '
        Me.DList.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.DList.BackColor = System.Drawing.SystemColors.Window
        Me.DList.Cursor = System.Windows.Forms.Cursors.Default
        Me.DList.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DList.ItemHeight = 14
        Me.DList.Location = New System.Drawing.Point(492, 22)
        Me.DList.Name = "DList"
        Me.DList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DList.Size = New System.Drawing.Size(126, 340)
        Me.DList.Sorted = True
        Me.DList.TabIndex = 116
        '
        'Tseek
        '
        Me.Tseek.AcceptsReturn = True
        Me.Tseek.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Tseek.BackColor = System.Drawing.SystemColors.Window
        Me.Tseek.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tseek.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tseek.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tseek.Location = New System.Drawing.Point(3, 396)
        Me.Tseek.MaxLength = 0
        Me.Tseek.Name = "Tseek"
        Me.Tseek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tseek.Size = New System.Drawing.Size(391, 20)
        Me.Tseek.TabIndex = 117
        '
        'BSeek
        '
        Me.BSeek.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.BSeek.BackColor = System.Drawing.SystemColors.Control
        Me.BSeek.Cursor = System.Windows.Forms.Cursors.Default
        Me.BSeek.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BSeek.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BSeek.Location = New System.Drawing.Point(400, 396)
        Me.BSeek.Name = "BSeek"
        Me.BSeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BSeek.Size = New System.Drawing.Size(81, 20)
        Me.BSeek.TabIndex = 118
        Me.BSeek.Text = "Seek"
        Me.BSeek.UseVisualStyleBackColor = False
        '
        'BFilter
        '
        Me.BFilter.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.BFilter.BackColor = System.Drawing.SystemColors.Control
        Me.BFilter.Cursor = System.Windows.Forms.Cursors.Default
        Me.BFilter.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BFilter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BFilter.Location = New System.Drawing.Point(492, 365)
        Me.BFilter.Name = "BFilter"
        Me.BFilter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BFilter.Size = New System.Drawing.Size(126, 25)
        Me.BFilter.TabIndex = 119
        Me.BFilter.Text = "Filter"
        Me.BFilter.UseVisualStyleBackColor = False
        '
        'brefresh
        '
        Me.brefresh.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.brefresh.BackColor = System.Drawing.SystemColors.Control
        Me.brefresh.Cursor = System.Windows.Forms.Cursors.Default
        Me.brefresh.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.brefresh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.brefresh.Location = New System.Drawing.Point(492, 396)
        Me.brefresh.Name = "brefresh"
        Me.brefresh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.brefresh.Size = New System.Drawing.Size(126, 25)
        Me.brefresh.TabIndex = 120
        Me.brefresh.Text = "Refresh"
        Me.brefresh.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(489, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(97, 25)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "Dates"
        '
        '_ToolsTabs_TabPage1
        '
        Me._ToolsTabs_TabPage1.Controls.Add(Me.TList)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.brefresh2)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.Frame1)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.txtTRGLabel)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.TxtTrgFlags)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.txtTRGBody)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.btnTRGNew)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.btnTRGSave)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.btnTRGDelete)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.Reload)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.Label3)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.Label2)
        Me._ToolsTabs_TabPage1.Controls.Add(Me.Label4)
        Me._ToolsTabs_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._ToolsTabs_TabPage1.Name = "_ToolsTabs_TabPage1"
        Me._ToolsTabs_TabPage1.Size = New System.Drawing.Size(621, 426)
        Me._ToolsTabs_TabPage1.TabIndex = 1
        Me._ToolsTabs_TabPage1.Text = "Triggers"
        Me._ToolsTabs_TabPage1.Visible = False
        '
        'TList
        '
        Me.TList.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.TList.BackColor = System.Drawing.SystemColors.Window
        Me.TList.Cursor = System.Windows.Forms.Cursors.Default
        Me.TList.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TList.ItemHeight = 14
        Me.TList.Location = New System.Drawing.Point(425, 55)
        Me.TList.Name = "TList"
        Me.TList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TList.Size = New System.Drawing.Size(193, 340)
        Me.TList.Sorted = True
        Me.TList.TabIndex = 121
        '
        'brefresh2
        '
        Me.brefresh2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.brefresh2.BackColor = System.Drawing.SystemColors.Control
        Me.brefresh2.Cursor = System.Windows.Forms.Cursors.Default
        Me.brefresh2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.brefresh2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.brefresh2.Location = New System.Drawing.Point(535, 397)
        Me.brefresh2.Name = "brefresh2"
        Me.brefresh2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.brefresh2.Size = New System.Drawing.Size(81, 25)
        Me.brefresh2.TabIndex = 122
        Me.brefresh2.Text = "Refresh"
        Me.brefresh2.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me._Option1_1)
        Me.Frame1.Controls.Add(Me._Option1_0)
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(425, 3)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(193, 41)
        Me.Frame1.TabIndex = 123
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Type"
        '
        '_Option1_1
        '
        Me._Option1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_1.Location = New System.Drawing.Point(80, 16)
        Me._Option1_1.Name = "_Option1_1"
        Me._Option1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_1.Size = New System.Drawing.Size(97, 17)
        Me._Option1_1.TabIndex = 125
        Me._Option1_1.TabStop = True
        Me._Option1_1.Text = "Global"
        Me._Option1_1.UseVisualStyleBackColor = False
        '
        '_Option1_0
        '
        Me._Option1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option1_0.Checked = True
        Me._Option1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Option1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option1_0.Location = New System.Drawing.Point(16, 16)
        Me._Option1_0.Name = "_Option1_0"
        Me._Option1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option1_0.Size = New System.Drawing.Size(97, 17)
        Me._Option1_0.TabIndex = 124
        Me._Option1_0.TabStop = True
        Me._Option1_0.Text = "Normal"
        Me._Option1_0.UseVisualStyleBackColor = False
        '
        'txtTRGLabel
        '
        Me.txtTRGLabel.AcceptsReturn = True
        Me.txtTRGLabel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtTRGLabel.BackColor = System.Drawing.SystemColors.Window
        Me.txtTRGLabel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTRGLabel.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTRGLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTRGLabel.Location = New System.Drawing.Point(40, 8)
        Me.txtTRGLabel.MaxLength = 0
        Me.txtTRGLabel.Name = "txtTRGLabel"
        Me.txtTRGLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTRGLabel.Size = New System.Drawing.Size(374, 20)
        Me.txtTRGLabel.TabIndex = 126
        '
        'TxtTrgFlags
        '
        Me.TxtTrgFlags.AcceptsReturn = True
        Me.TxtTrgFlags.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.TxtTrgFlags.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTrgFlags.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTrgFlags.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTrgFlags.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTrgFlags.Location = New System.Drawing.Point(8, 55)
        Me.TxtTrgFlags.MaxLength = 0
        Me.TxtTrgFlags.Multiline = True
        Me.TxtTrgFlags.Name = "TxtTrgFlags"
        Me.TxtTrgFlags.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTrgFlags.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtTrgFlags.Size = New System.Drawing.Size(406, 78)
        Me.TxtTrgFlags.TabIndex = 127
        '
        'txtTRGBody
        '
        Me.txtTRGBody.AcceptsReturn = True
        Me.txtTRGBody.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtTRGBody.BackColor = System.Drawing.SystemColors.Window
        Me.txtTRGBody.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTRGBody.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTRGBody.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTRGBody.Location = New System.Drawing.Point(8, 152)
        Me.txtTRGBody.MaxLength = 0
        Me.txtTRGBody.Multiline = True
        Me.txtTRGBody.Name = "txtTRGBody"
        Me.txtTRGBody.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTRGBody.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTRGBody.Size = New System.Drawing.Size(406, 243)
        Me.txtTRGBody.TabIndex = 128
        '
        'btnTRGNew
        '
        Me.btnTRGNew.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.btnTRGNew.BackColor = System.Drawing.SystemColors.Control
        Me.btnTRGNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTRGNew.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTRGNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTRGNew.Location = New System.Drawing.Point(11, 398)
        Me.btnTRGNew.Name = "btnTRGNew"
        Me.btnTRGNew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTRGNew.Size = New System.Drawing.Size(81, 25)
        Me.btnTRGNew.TabIndex = 129
        Me.btnTRGNew.Text = "New"
        Me.btnTRGNew.UseVisualStyleBackColor = False
        '
        'btnTRGSave
        '
        Me.btnTRGSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.btnTRGSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnTRGSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTRGSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTRGSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTRGSave.Location = New System.Drawing.Point(98, 397)
        Me.btnTRGSave.Name = "btnTRGSave"
        Me.btnTRGSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTRGSave.Size = New System.Drawing.Size(81, 25)
        Me.btnTRGSave.TabIndex = 130
        Me.btnTRGSave.Text = "Save"
        Me.btnTRGSave.UseVisualStyleBackColor = False
        '
        'btnTRGDelete
        '
        Me.btnTRGDelete.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.btnTRGDelete.BackColor = System.Drawing.SystemColors.Control
        Me.btnTRGDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTRGDelete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTRGDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTRGDelete.Location = New System.Drawing.Point(185, 398)
        Me.btnTRGDelete.Name = "btnTRGDelete"
        Me.btnTRGDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTRGDelete.Size = New System.Drawing.Size(81, 25)
        Me.btnTRGDelete.TabIndex = 131
        Me.btnTRGDelete.Text = "Delete"
        Me.btnTRGDelete.UseVisualStyleBackColor = False
        '
        'Reload
        '
        Me.Reload.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Reload.BackColor = System.Drawing.SystemColors.Control
        Me.Reload.Cursor = System.Windows.Forms.Cursors.Default
        Me.Reload.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reload.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Reload.Location = New System.Drawing.Point(425, 398)
        Me.Reload.Name = "Reload"
        Me.Reload.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reload.Size = New System.Drawing.Size(104, 25)
        Me.Reload.TabIndex = 140
        Me.Reload.Text = "&Reload Triggers"
        Me.Reload.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 25)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "Flags"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(73, 25)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Label"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(73, 17)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "Body"
        '
        '_ToolsTabs_TabPage2
        '
        Me._ToolsTabs_TabPage2.Controls.Add(Me.MListName)
        Me._ToolsTabs_TabPage2.Controls.Add(Me.brefresh3)
        Me._ToolsTabs_TabPage2.Controls.Add(Me.Mlist)
        Me._ToolsTabs_TabPage2.Controls.Add(Me.txtMacrosCommands)
        Me._ToolsTabs_TabPage2.Controls.Add(Me.txtMacrosLabel)
        Me._ToolsTabs_TabPage2.Controls.Add(Me.BTNMacrosDelete)
        Me._ToolsTabs_TabPage2.Controls.Add(Me.BTNMacrosSave)
        Me._ToolsTabs_TabPage2.Controls.Add(Me.BTNMacrosNew)
        Me._ToolsTabs_TabPage2.Controls.Add(Me.Command1)
        Me._ToolsTabs_TabPage2.Controls.Add(Me.Label7)
        Me._ToolsTabs_TabPage2.Controls.Add(Me.Label6)
        Me._ToolsTabs_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._ToolsTabs_TabPage2.Name = "_ToolsTabs_TabPage2"
        Me._ToolsTabs_TabPage2.Size = New System.Drawing.Size(621, 426)
        Me._ToolsTabs_TabPage2.TabIndex = 2
        Me._ToolsTabs_TabPage2.Text = "Macros"
        Me._ToolsTabs_TabPage2.Visible = False
        '
        'MListName
        '
        Me.MListName.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.MListName.BackColor = System.Drawing.SystemColors.Control
        Me.MListName.Cursor = System.Windows.Forms.Cursors.Default
        Me.MListName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MListName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MListName.Location = New System.Drawing.Point(473, 8)
        Me.MListName.Name = "MListName"
        Me.MListName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MListName.Size = New System.Drawing.Size(145, 17)
        Me.MListName.TabIndex = 149
        Me.MListName.Text = "Main"
        '
        'brefresh3
        '
        Me.brefresh3.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.brefresh3.BackColor = System.Drawing.SystemColors.Control
        Me.brefresh3.Cursor = System.Windows.Forms.Cursors.Default
        Me.brefresh3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.brefresh3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.brefresh3.Location = New System.Drawing.Point(476, 399)
        Me.brefresh3.Name = "brefresh3"
        Me.brefresh3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.brefresh3.Size = New System.Drawing.Size(66, 25)
        Me.brefresh3.TabIndex = 132
        Me.brefresh3.Text = "Main"
        Me.brefresh3.UseVisualStyleBackColor = False
        '
        'Mlist
        '
        Me.Mlist.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.Mlist.BackColor = System.Drawing.SystemColors.Window
        Me.Mlist.Cursor = System.Windows.Forms.Cursors.Default
        Me.Mlist.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mlist.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Mlist.ItemHeight = 14
        Me.Mlist.Location = New System.Drawing.Point(476, 28)
        Me.Mlist.Name = "Mlist"
        Me.Mlist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Mlist.Size = New System.Drawing.Size(142, 368)
        Me.Mlist.Sorted = True
        Me.Mlist.TabIndex = 133
        '
        'txtMacrosCommands
        '
        Me.txtMacrosCommands.AcceptsReturn = True
        Me.txtMacrosCommands.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtMacrosCommands.BackColor = System.Drawing.SystemColors.Window
        Me.txtMacrosCommands.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMacrosCommands.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMacrosCommands.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMacrosCommands.Location = New System.Drawing.Point(3, 57)
        Me.txtMacrosCommands.MaxLength = 0
        Me.txtMacrosCommands.Multiline = True
        Me.txtMacrosCommands.Name = "txtMacrosCommands"
        Me.txtMacrosCommands.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMacrosCommands.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMacrosCommands.Size = New System.Drawing.Size(467, 336)
        Me.txtMacrosCommands.TabIndex = 134
        '
        'txtMacrosLabel
        '
        Me.txtMacrosLabel.AcceptsReturn = True
        Me.txtMacrosLabel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.txtMacrosLabel.BackColor = System.Drawing.SystemColors.Window
        Me.txtMacrosLabel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMacrosLabel.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMacrosLabel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMacrosLabel.Location = New System.Drawing.Point(48, 8)
        Me.txtMacrosLabel.MaxLength = 0
        Me.txtMacrosLabel.Name = "txtMacrosLabel"
        Me.txtMacrosLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMacrosLabel.Size = New System.Drawing.Size(419, 20)
        Me.txtMacrosLabel.TabIndex = 135
        '
        'BTNMacrosDelete
        '
        Me.BTNMacrosDelete.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.BTNMacrosDelete.BackColor = System.Drawing.SystemColors.Control
        Me.BTNMacrosDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.BTNMacrosDelete.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNMacrosDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BTNMacrosDelete.Location = New System.Drawing.Point(177, 398)
        Me.BTNMacrosDelete.Name = "BTNMacrosDelete"
        Me.BTNMacrosDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BTNMacrosDelete.Size = New System.Drawing.Size(81, 25)
        Me.BTNMacrosDelete.TabIndex = 136
        Me.BTNMacrosDelete.Text = "Delete"
        Me.BTNMacrosDelete.UseVisualStyleBackColor = False
        '
        'BTNMacrosSave
        '
        Me.BTNMacrosSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.BTNMacrosSave.BackColor = System.Drawing.SystemColors.Control
        Me.BTNMacrosSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.BTNMacrosSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNMacrosSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BTNMacrosSave.Location = New System.Drawing.Point(90, 398)
        Me.BTNMacrosSave.Name = "BTNMacrosSave"
        Me.BTNMacrosSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BTNMacrosSave.Size = New System.Drawing.Size(81, 25)
        Me.BTNMacrosSave.TabIndex = 137
        Me.BTNMacrosSave.Text = "Save"
        Me.BTNMacrosSave.UseVisualStyleBackColor = False
        '
        'BTNMacrosNew
        '
        Me.BTNMacrosNew.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.BTNMacrosNew.BackColor = System.Drawing.SystemColors.Control
        Me.BTNMacrosNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.BTNMacrosNew.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTNMacrosNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BTNMacrosNew.Location = New System.Drawing.Point(3, 398)
        Me.BTNMacrosNew.Name = "BTNMacrosNew"
        Me.BTNMacrosNew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BTNMacrosNew.Size = New System.Drawing.Size(81, 25)
        Me.BTNMacrosNew.TabIndex = 138
        Me.BTNMacrosNew.Text = "New"
        Me.BTNMacrosNew.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(561, 398)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(57, 25)
        Me.Command1.TabIndex = 139
        Me.Command1.Text = "OverDir"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(73, 25)
        Me.Label7.TabIndex = 147
        Me.Label7.Text = "Label"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(73, 25)
        Me.Label6.TabIndex = 146
        Me.Label6.Text = "Commands"
        '
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.Controls.Add(Me._MWindow_0)
        Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Size = New System.Drawing.Size(629, 452)
        Me._SSTab1_TabPage2.TabIndex = 2
        Me._SSTab1_TabPage2.Text = "Custom 1"
        Me._SSTab1_TabPage2.Visible = False
        '
        '_MWindow_0
        '
        Me._MWindow_0.BackColor = System.Drawing.Color.Black
        Me._MWindow_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me._MWindow_0.Location = New System.Drawing.Point(0, 0)
        Me._MWindow_0.Name = "_MWindow_0"
        Me._MWindow_0.Size = New System.Drawing.Size(629, 452)
        Me._MWindow_0.TabIndex = 0
        Me._MWindow_0.Text = ""
        '
        '_SSTab1_TabPage3
        '
        Me._SSTab1_TabPage3.Controls.Add(Me._MWindow_1)
        Me._SSTab1_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage3.Name = "_SSTab1_TabPage3"
        Me._SSTab1_TabPage3.Size = New System.Drawing.Size(629, 452)
        Me._SSTab1_TabPage3.TabIndex = 3
        Me._SSTab1_TabPage3.Text = "Custom 2"
        Me._SSTab1_TabPage3.Visible = False
        '
        '_MWindow_1
        '
        Me._MWindow_1.BackColor = System.Drawing.Color.Black
        Me._MWindow_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me._MWindow_1.Location = New System.Drawing.Point(0, 0)
        Me._MWindow_1.Name = "_MWindow_1"
        Me._MWindow_1.Size = New System.Drawing.Size(629, 452)
        Me._MWindow_1.TabIndex = 0
        Me._MWindow_1.Text = ""
        '
        '_SSTab1_TabPage4
        '
        Me._SSTab1_TabPage4.Controls.Add(Me._MWindow_2)
        Me._SSTab1_TabPage4.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage4.Name = "_SSTab1_TabPage4"
        Me._SSTab1_TabPage4.Size = New System.Drawing.Size(629, 452)
        Me._SSTab1_TabPage4.TabIndex = 4
        Me._SSTab1_TabPage4.Text = "Custom 3"
        Me._SSTab1_TabPage4.Visible = False
        '
        '_MWindow_2
        '
        Me._MWindow_2.BackColor = System.Drawing.Color.Black
        Me._MWindow_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me._MWindow_2.Location = New System.Drawing.Point(0, 0)
        Me._MWindow_2.Name = "_MWindow_2"
        Me._MWindow_2.Size = New System.Drawing.Size(629, 452)
        Me._MWindow_2.TabIndex = 0
        Me._MWindow_2.Text = ""
        '
        '_SSTab1_TabPage5
        '
        Me._SSTab1_TabPage5.Controls.Add(Me._MWindow_3)
        Me._SSTab1_TabPage5.Location = New System.Drawing.Point(4, 22)
        Me._SSTab1_TabPage5.Name = "_SSTab1_TabPage5"
        Me._SSTab1_TabPage5.Size = New System.Drawing.Size(629, 452)
        Me._SSTab1_TabPage5.TabIndex = 5
        Me._SSTab1_TabPage5.Text = "Custom 4"
        Me._SSTab1_TabPage5.Visible = False
        '
        '_MWindow_3
        '
        Me._MWindow_3.BackColor = System.Drawing.Color.Black
        Me._MWindow_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me._MWindow_3.Location = New System.Drawing.Point(0, 0)
        Me._MWindow_3.Name = "_MWindow_3"
        Me._MWindow_3.Size = New System.Drawing.Size(629, 452)
        Me._MWindow_3.TabIndex = 0
        Me._MWindow_3.Text = ""
        '
        'BTN_BULK
        '
        Me.BTN_BULK.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BTN_BULK.BackColor = System.Drawing.SystemColors.Control
        Me.BTN_BULK.Cursor = System.Windows.Forms.Cursors.Default
        Me.BTN_BULK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_BULK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BTN_BULK.Location = New System.Drawing.Point(543, 0)
        Me.BTN_BULK.Name = "BTN_BULK"
        Me.BTN_BULK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BTN_BULK.Size = New System.Drawing.Size(41, 23)
        Me.BTN_BULK.TabIndex = 166
        Me.BTN_BULK.Text = "&Bulk"
        Me.BTN_BULK.UseVisualStyleBackColor = False
        '
        'BTN_Flags
        '
        Me.BTN_Flags.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BTN_Flags.BackColor = System.Drawing.SystemColors.Control
        Me.BTN_Flags.Cursor = System.Windows.Forms.Cursors.Default
        Me.BTN_Flags.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Flags.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BTN_Flags.Location = New System.Drawing.Point(590, 0)
        Me.BTN_Flags.Name = "BTN_Flags"
        Me.BTN_Flags.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BTN_Flags.Size = New System.Drawing.Size(44, 23)
        Me.BTN_Flags.TabIndex = 165
        Me.BTN_Flags.Text = "&Flags"
        Me.BTN_Flags.UseVisualStyleBackColor = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(3, -1)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(534, 23)
        Me.Text1.TabIndex = 164
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(553, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(49, 25)
        Me.Label11.TabIndex = 167
        '
        'TCPListener
        '
        Me.TCPListener.WorkerReportsProgress = True
        Me.TCPListener.WorkerSupportsCancellation = True
        '
        'MainForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 16)
        Me.BackColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.ClientSize = New System.Drawing.Size(786, 506)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Courier New", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "MainForm"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "F-Mud"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.InfoTabs.ResumeLayout(False)
        Me._InfoTabs_TabPage1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me._InfoTabs_TabPage0.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me._InfoTabs_TabPage2.ResumeLayout(False)
        Me._InfoTabs_TabPage3.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SStab1.ResumeLayout(False)
        Me._SSTab1_TabPage0.ResumeLayout(False)
        Me._SSTab1_TabPage1.ResumeLayout(False)
        Me._SSTab1_TabPage6.ResumeLayout(False)
        Me.ToolsTabs.ResumeLayout(False)
        Me._ToolsTabs_TabPage0.ResumeLayout(False)
        Me._ToolsTabs_TabPage0.PerformLayout()
        Me._ToolsTabs_TabPage1.ResumeLayout(False)
        Me._ToolsTabs_TabPage1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me._ToolsTabs_TabPage2.ResumeLayout(False)
        Me._ToolsTabs_TabPage2.PerformLayout()
        Me._SSTab1_TabPage2.ResumeLayout(False)
        Me._SSTab1_TabPage3.ResumeLayout(False)
        Me._SSTab1_TabPage4.ResumeLayout(False)
        Me._SSTab1_TabPage5.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
