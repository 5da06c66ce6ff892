<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tpSys = New System.Windows.Forms.TabPage
        Me.txtScreenResolution = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtOSSP = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtCpuManf = New System.Windows.Forms.TextBox
        Me.txtCpu = New System.Windows.Forms.TextBox
        Me.txtWinDir = New System.Windows.Forms.TextBox
        Me.txtSysType = New System.Windows.Forms.TextBox
        Me.txtOSName = New System.Windows.Forms.TextBox
        Me.txtModel = New System.Windows.Forms.TextBox
        Me.txtManufacturer = New System.Windows.Forms.TextBox
        Me.txtMachineName = New System.Windows.Forms.TextBox
        Me.txtOSVersion = New System.Windows.Forms.TextBox
        Me.txtComputerName = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tpDrive = New System.Windows.Forms.TabPage
        Me.txtDriveInfo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tpMem = New System.Windows.Forms.TabPage
        Me.txtTotVirtMem = New System.Windows.Forms.TextBox
        Me.txtAvVirtMem = New System.Windows.Forms.TextBox
        Me.txtAvPhys = New System.Windows.Forms.TextBox
        Me.txtMemLoad = New System.Windows.Forms.TextBox
        Me.txtSysRam = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.tpNet = New System.Windows.Forms.TabPage
        Me.txtUsingDHCP = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtMacAddress = New System.Windows.Forms.TextBox
        Me.lstAdapters = New System.Windows.Forms.ListBox
        Me.txtIntIPAddress = New System.Windows.Forms.TextBox
        Me.txtHostName = New System.Windows.Forms.TextBox
        Me.txtDomainName = New System.Windows.Forms.TextBox
        Me.txtIsConnected = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tpPrograms = New System.Windows.Forms.TabPage
        Me.lbPrograms = New System.Windows.Forms.ListBox
        Me.lbFramework = New System.Windows.Forms.ListBox
        Me.lbAdobe = New System.Windows.Forms.ListBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtIEVersion = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveallapplicationinformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveallsysteminformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TabControl1.SuspendLayout()
        Me.tpSys.SuspendLayout()
        Me.tpDrive.SuspendLayout()
        Me.tpMem.SuspendLayout()
        Me.tpNet.SuspendLayout()
        Me.tpPrograms.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tpSys)
        Me.TabControl1.Controls.Add(Me.tpDrive)
        Me.TabControl1.Controls.Add(Me.tpMem)
        Me.TabControl1.Controls.Add(Me.tpNet)
        Me.TabControl1.Controls.Add(Me.tpPrograms)
        Me.TabControl1.Location = New System.Drawing.Point(12, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(435, 507)
        Me.TabControl1.TabIndex = 0
        '
        'tpSys
        '
        Me.tpSys.Controls.Add(Me.txtScreenResolution)
        Me.tpSys.Controls.Add(Me.Label6)
        Me.tpSys.Controls.Add(Me.txtOSSP)
        Me.tpSys.Controls.Add(Me.Label5)
        Me.tpSys.Controls.Add(Me.txtUserName)
        Me.tpSys.Controls.Add(Me.Label3)
        Me.tpSys.Controls.Add(Me.txtCpuManf)
        Me.tpSys.Controls.Add(Me.txtCpu)
        Me.tpSys.Controls.Add(Me.txtWinDir)
        Me.tpSys.Controls.Add(Me.txtSysType)
        Me.tpSys.Controls.Add(Me.txtOSName)
        Me.tpSys.Controls.Add(Me.txtModel)
        Me.tpSys.Controls.Add(Me.txtManufacturer)
        Me.tpSys.Controls.Add(Me.txtMachineName)
        Me.tpSys.Controls.Add(Me.txtOSVersion)
        Me.tpSys.Controls.Add(Me.txtComputerName)
        Me.tpSys.Controls.Add(Me.Label46)
        Me.tpSys.Controls.Add(Me.Label30)
        Me.tpSys.Controls.Add(Me.Label29)
        Me.tpSys.Controls.Add(Me.Label28)
        Me.tpSys.Controls.Add(Me.Label27)
        Me.tpSys.Controls.Add(Me.Label26)
        Me.tpSys.Controls.Add(Me.Label25)
        Me.tpSys.Controls.Add(Me.Label21)
        Me.tpSys.Controls.Add(Me.Label18)
        Me.tpSys.Controls.Add(Me.Label1)
        Me.tpSys.Location = New System.Drawing.Point(4, 22)
        Me.tpSys.Name = "tpSys"
        Me.tpSys.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSys.Size = New System.Drawing.Size(427, 481)
        Me.tpSys.TabIndex = 0
        Me.tpSys.Text = "System info"
        '
        'txtScreenResolution
        '
        Me.txtScreenResolution.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtScreenResolution.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtScreenResolution.Location = New System.Drawing.Point(5, 445)
        Me.txtScreenResolution.Name = "txtScreenResolution"
        Me.txtScreenResolution.Size = New System.Drawing.Size(293, 20)
        Me.txtScreenResolution.TabIndex = 99
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(5, 429)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 16)
        Me.Label6.TabIndex = 100
        Me.Label6.Text = "Screen Resolution"
        '
        'txtOSSP
        '
        Me.txtOSSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOSSP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtOSSP.Location = New System.Drawing.Point(8, 230)
        Me.txtOSSP.Name = "txtOSSP"
        Me.txtOSSP.Size = New System.Drawing.Size(290, 20)
        Me.txtOSSP.TabIndex = 97
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 214)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 17)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "Operating System Service Pack" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtUserName
        '
        Me.txtUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtUserName.Location = New System.Drawing.Point(6, 29)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(139, 20)
        Me.txtUserName.TabIndex = 95
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 17)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = "Username"
        '
        'txtCpuManf
        '
        Me.txtCpuManf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCpuManf.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCpuManf.Location = New System.Drawing.Point(5, 378)
        Me.txtCpuManf.Multiline = True
        Me.txtCpuManf.Name = "txtCpuManf"
        Me.txtCpuManf.Size = New System.Drawing.Size(291, 48)
        Me.txtCpuManf.TabIndex = 93
        '
        'txtCpu
        '
        Me.txtCpu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCpu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtCpu.Location = New System.Drawing.Point(6, 316)
        Me.txtCpu.Multiline = True
        Me.txtCpu.Name = "txtCpu"
        Me.txtCpu.Size = New System.Drawing.Size(291, 43)
        Me.txtCpu.TabIndex = 89
        '
        'txtWinDir
        '
        Me.txtWinDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWinDir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtWinDir.Location = New System.Drawing.Point(8, 277)
        Me.txtWinDir.Name = "txtWinDir"
        Me.txtWinDir.Size = New System.Drawing.Size(291, 20)
        Me.txtWinDir.TabIndex = 87
        '
        'txtSysType
        '
        Me.txtSysType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSysType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSysType.Location = New System.Drawing.Point(7, 107)
        Me.txtSysType.Name = "txtSysType"
        Me.txtSysType.Size = New System.Drawing.Size(139, 20)
        Me.txtSysType.TabIndex = 85
        '
        'txtOSName
        '
        Me.txtOSName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOSName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtOSName.Location = New System.Drawing.Point(8, 148)
        Me.txtOSName.Name = "txtOSName"
        Me.txtOSName.Size = New System.Drawing.Size(288, 20)
        Me.txtOSName.TabIndex = 83
        '
        'txtModel
        '
        Me.txtModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtModel.Location = New System.Drawing.Point(164, 107)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(132, 20)
        Me.txtModel.TabIndex = 81
        '
        'txtManufacturer
        '
        Me.txtManufacturer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManufacturer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtManufacturer.Location = New System.Drawing.Point(164, 67)
        Me.txtManufacturer.Name = "txtManufacturer"
        Me.txtManufacturer.Size = New System.Drawing.Size(132, 20)
        Me.txtManufacturer.TabIndex = 79
        '
        'txtMachineName
        '
        Me.txtMachineName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMachineName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtMachineName.Location = New System.Drawing.Point(7, 67)
        Me.txtMachineName.Name = "txtMachineName"
        Me.txtMachineName.Size = New System.Drawing.Size(139, 20)
        Me.txtMachineName.TabIndex = 77
        '
        'txtOSVersion
        '
        Me.txtOSVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOSVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtOSVersion.Location = New System.Drawing.Point(8, 191)
        Me.txtOSVersion.Name = "txtOSVersion"
        Me.txtOSVersion.Size = New System.Drawing.Size(290, 20)
        Me.txtOSVersion.TabIndex = 75
        '
        'txtComputerName
        '
        Me.txtComputerName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComputerName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtComputerName.Location = New System.Drawing.Point(164, 29)
        Me.txtComputerName.Name = "txtComputerName"
        Me.txtComputerName.Size = New System.Drawing.Size(130, 20)
        Me.txtComputerName.TabIndex = 69
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(5, 362)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(160, 17)
        Me.Label46.TabIndex = 94
        Me.Label46.Text = "Processor  (Maufacturer)"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(6, 300)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(112, 17)
        Me.Label30.TabIndex = 90
        Me.Label30.Text = "Processor  (CPU)"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(8, 261)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(112, 16)
        Me.Label29.TabIndex = 88
        Me.Label29.Text = "Windows Directory"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(7, 91)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(135, 17)
        Me.Label28.TabIndex = 86
        Me.Label28.Text = "System Type"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(8, 132)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(284, 17)
        Me.Label27.TabIndex = 84
        Me.Label27.Text = "OS Name"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(164, 91)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 17)
        Me.Label26.TabIndex = 82
        Me.Label26.Text = "Model"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(164, 51)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(128, 17)
        Me.Label25.TabIndex = 80
        Me.Label25.Text = "Manufacturer"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(7, 51)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(135, 17)
        Me.Label21.TabIndex = 78
        Me.Label21.Text = "Machine Name"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(8, 175)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(176, 17)
        Me.Label18.TabIndex = 76
        Me.Label18.Text = "Operating System Version"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(164, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(134, 17)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Computer Name"
        '
        'tpDrive
        '
        Me.tpDrive.Controls.Add(Me.txtDriveInfo)
        Me.tpDrive.Controls.Add(Me.Label2)
        Me.tpDrive.Location = New System.Drawing.Point(4, 22)
        Me.tpDrive.Name = "tpDrive"
        Me.tpDrive.Padding = New System.Windows.Forms.Padding(3)
        Me.tpDrive.Size = New System.Drawing.Size(427, 481)
        Me.tpDrive.TabIndex = 1
        Me.tpDrive.Text = "Drive info"
        '
        'txtDriveInfo
        '
        Me.txtDriveInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDriveInfo.Location = New System.Drawing.Point(7, 34)
        Me.txtDriveInfo.Multiline = True
        Me.txtDriveInfo.Name = "txtDriveInfo"
        Me.txtDriveInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDriveInfo.Size = New System.Drawing.Size(414, 409)
        Me.txtDriveInfo.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Drive info"
        '
        'tpMem
        '
        Me.tpMem.Controls.Add(Me.txtTotVirtMem)
        Me.tpMem.Controls.Add(Me.txtAvVirtMem)
        Me.tpMem.Controls.Add(Me.txtAvPhys)
        Me.tpMem.Controls.Add(Me.txtMemLoad)
        Me.tpMem.Controls.Add(Me.txtSysRam)
        Me.tpMem.Controls.Add(Me.Label38)
        Me.tpMem.Controls.Add(Me.Label39)
        Me.tpMem.Controls.Add(Me.Label41)
        Me.tpMem.Controls.Add(Me.Label42)
        Me.tpMem.Controls.Add(Me.Label43)
        Me.tpMem.Location = New System.Drawing.Point(4, 22)
        Me.tpMem.Name = "tpMem"
        Me.tpMem.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMem.Size = New System.Drawing.Size(427, 481)
        Me.tpMem.TabIndex = 2
        Me.tpMem.Text = "Memory info"
        '
        'txtTotVirtMem
        '
        Me.txtTotVirtMem.BackColor = System.Drawing.SystemColors.Menu
        Me.txtTotVirtMem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotVirtMem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTotVirtMem.Location = New System.Drawing.Point(146, 76)
        Me.txtTotVirtMem.Name = "txtTotVirtMem"
        Me.txtTotVirtMem.ReadOnly = True
        Me.txtTotVirtMem.Size = New System.Drawing.Size(136, 20)
        Me.txtTotVirtMem.TabIndex = 66
        '
        'txtAvVirtMem
        '
        Me.txtAvVirtMem.BackColor = System.Drawing.SystemColors.Menu
        Me.txtAvVirtMem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAvVirtMem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAvVirtMem.Location = New System.Drawing.Point(146, 107)
        Me.txtAvVirtMem.Name = "txtAvVirtMem"
        Me.txtAvVirtMem.ReadOnly = True
        Me.txtAvVirtMem.Size = New System.Drawing.Size(136, 20)
        Me.txtAvVirtMem.TabIndex = 64
        '
        'txtAvPhys
        '
        Me.txtAvPhys.BackColor = System.Drawing.SystemColors.Menu
        Me.txtAvPhys.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAvPhys.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtAvPhys.Location = New System.Drawing.Point(146, 43)
        Me.txtAvPhys.Name = "txtAvPhys"
        Me.txtAvPhys.ReadOnly = True
        Me.txtAvPhys.Size = New System.Drawing.Size(136, 20)
        Me.txtAvPhys.TabIndex = 60
        '
        'txtMemLoad
        '
        Me.txtMemLoad.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMemLoad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMemLoad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtMemLoad.Location = New System.Drawing.Point(146, 146)
        Me.txtMemLoad.Name = "txtMemLoad"
        Me.txtMemLoad.ReadOnly = True
        Me.txtMemLoad.Size = New System.Drawing.Size(136, 20)
        Me.txtMemLoad.TabIndex = 58
        '
        'txtSysRam
        '
        Me.txtSysRam.BackColor = System.Drawing.SystemColors.Menu
        Me.txtSysRam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSysRam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtSysRam.Location = New System.Drawing.Point(146, 14)
        Me.txtSysRam.Name = "txtSysRam"
        Me.txtSysRam.ReadOnly = True
        Me.txtSysRam.Size = New System.Drawing.Size(136, 20)
        Me.txtSysRam.TabIndex = 56
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(16, 79)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(112, 17)
        Me.Label38.TabIndex = 67
        Me.Label38.Text = "Total Virtual Memory"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(16, 110)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(136, 17)
        Me.Label39.TabIndex = 65
        Me.Label39.Text = "Available Virtual Memory"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(16, 46)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(144, 17)
        Me.Label41.TabIndex = 61
        Me.Label41.Text = "Available Physical Memory"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(16, 149)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(112, 17)
        Me.Label42.TabIndex = 59
        Me.Label42.Text = "Memory Load"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(16, 17)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(112, 17)
        Me.Label43.TabIndex = 57
        Me.Label43.Text = "System Ram"
        '
        'tpNet
        '
        Me.tpNet.Controls.Add(Me.txtUsingDHCP)
        Me.tpNet.Controls.Add(Me.Label7)
        Me.tpNet.Controls.Add(Me.txtMacAddress)
        Me.tpNet.Controls.Add(Me.lstAdapters)
        Me.tpNet.Controls.Add(Me.txtIntIPAddress)
        Me.tpNet.Controls.Add(Me.txtHostName)
        Me.tpNet.Controls.Add(Me.txtDomainName)
        Me.tpNet.Controls.Add(Me.txtIsConnected)
        Me.tpNet.Controls.Add(Me.Label12)
        Me.tpNet.Controls.Add(Me.Label11)
        Me.tpNet.Controls.Add(Me.Label23)
        Me.tpNet.Controls.Add(Me.Label22)
        Me.tpNet.Controls.Add(Me.Label8)
        Me.tpNet.Controls.Add(Me.Label4)
        Me.tpNet.Location = New System.Drawing.Point(4, 22)
        Me.tpNet.Name = "tpNet"
        Me.tpNet.Padding = New System.Windows.Forms.Padding(3)
        Me.tpNet.Size = New System.Drawing.Size(427, 481)
        Me.tpNet.TabIndex = 3
        Me.tpNet.Text = "Newtwork info"
        '
        'txtUsingDHCP
        '
        Me.txtUsingDHCP.BackColor = System.Drawing.SystemColors.Menu
        Me.txtUsingDHCP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsingDHCP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtUsingDHCP.Location = New System.Drawing.Point(15, 315)
        Me.txtUsingDHCP.Name = "txtUsingDHCP"
        Me.txtUsingDHCP.ReadOnly = True
        Me.txtUsingDHCP.Size = New System.Drawing.Size(264, 20)
        Me.txtUsingDHCP.TabIndex = 48
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(15, 299)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 17)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Using DHCP"
        '
        'txtMacAddress
        '
        Me.txtMacAddress.BackColor = System.Drawing.SystemColors.Menu
        Me.txtMacAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMacAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtMacAddress.Location = New System.Drawing.Point(15, 270)
        Me.txtMacAddress.Name = "txtMacAddress"
        Me.txtMacAddress.ReadOnly = True
        Me.txtMacAddress.Size = New System.Drawing.Size(264, 20)
        Me.txtMacAddress.TabIndex = 46
        '
        'lstAdapters
        '
        Me.lstAdapters.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAdapters.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lstAdapters.FormattingEnabled = True
        Me.lstAdapters.Location = New System.Drawing.Point(15, 190)
        Me.lstAdapters.Name = "lstAdapters"
        Me.lstAdapters.Size = New System.Drawing.Size(264, 56)
        Me.lstAdapters.TabIndex = 44
        '
        'txtIntIPAddress
        '
        Me.txtIntIPAddress.BackColor = System.Drawing.SystemColors.Menu
        Me.txtIntIPAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIntIPAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtIntIPAddress.Location = New System.Drawing.Point(16, 151)
        Me.txtIntIPAddress.Name = "txtIntIPAddress"
        Me.txtIntIPAddress.ReadOnly = True
        Me.txtIntIPAddress.Size = New System.Drawing.Size(136, 20)
        Me.txtIntIPAddress.TabIndex = 42
        '
        'txtHostName
        '
        Me.txtHostName.BackColor = System.Drawing.SystemColors.Menu
        Me.txtHostName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHostName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtHostName.Location = New System.Drawing.Point(15, 107)
        Me.txtHostName.Name = "txtHostName"
        Me.txtHostName.ReadOnly = True
        Me.txtHostName.Size = New System.Drawing.Size(136, 20)
        Me.txtHostName.TabIndex = 40
        '
        'txtDomainName
        '
        Me.txtDomainName.BackColor = System.Drawing.SystemColors.Menu
        Me.txtDomainName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDomainName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtDomainName.Location = New System.Drawing.Point(15, 28)
        Me.txtDomainName.Name = "txtDomainName"
        Me.txtDomainName.ReadOnly = True
        Me.txtDomainName.Size = New System.Drawing.Size(136, 20)
        Me.txtDomainName.TabIndex = 38
        '
        'txtIsConnected
        '
        Me.txtIsConnected.BackColor = System.Drawing.SystemColors.Menu
        Me.txtIsConnected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIsConnected.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtIsConnected.Location = New System.Drawing.Point(15, 68)
        Me.txtIsConnected.Name = "txtIsConnected"
        Me.txtIsConnected.ReadOnly = True
        Me.txtIsConnected.Size = New System.Drawing.Size(136, 20)
        Me.txtIsConnected.TabIndex = 34
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(15, 254)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 17)
        Me.Label12.TabIndex = 47
        Me.Label12.Text = "Mac Address"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(15, 174)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 17)
        Me.Label11.TabIndex = 45
        Me.Label11.Text = "Network Adapters"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(16, 135)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(140, 17)
        Me.Label23.TabIndex = 43
        Me.Label23.Text = "Internal Ip Address"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(15, 91)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 17)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Hostname"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(15, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 17)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "Domain Name"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(15, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 18)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Connected To Network"
        '
        'tpPrograms
        '
        Me.tpPrograms.Controls.Add(Me.Label14)
        Me.tpPrograms.Controls.Add(Me.txtIEVersion)
        Me.tpPrograms.Controls.Add(Me.Label13)
        Me.tpPrograms.Controls.Add(Me.Label10)
        Me.tpPrograms.Controls.Add(Me.lbFramework)
        Me.tpPrograms.Controls.Add(Me.Label9)
        Me.tpPrograms.Controls.Add(Me.lbAdobe)
        Me.tpPrograms.Controls.Add(Me.lbPrograms)
        Me.tpPrograms.Location = New System.Drawing.Point(4, 22)
        Me.tpPrograms.Name = "tpPrograms"
        Me.tpPrograms.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPrograms.Size = New System.Drawing.Size(427, 481)
        Me.tpPrograms.TabIndex = 4
        Me.tpPrograms.Text = "Installed programs"
        '
        'lbPrograms
        '
        Me.lbPrograms.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbPrograms.FormattingEnabled = True
        Me.lbPrograms.Location = New System.Drawing.Point(6, 175)
        Me.lbPrograms.Name = "lbPrograms"
        Me.lbPrograms.Size = New System.Drawing.Size(415, 303)
        Me.lbPrograms.TabIndex = 0
        '
        'lbFramework
        '
        Me.lbFramework.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbFramework.FormattingEnabled = True
        Me.lbFramework.Location = New System.Drawing.Point(6, 22)
        Me.lbFramework.Name = "lbFramework"
        Me.lbFramework.Size = New System.Drawing.Size(415, 30)
        Me.lbFramework.TabIndex = 1
        '
        'lbAdobe
        '
        Me.lbAdobe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbAdobe.FormattingEnabled = True
        Me.lbAdobe.Location = New System.Drawing.Point(6, 72)
        Me.lbAdobe.Name = "lbAdobe"
        Me.lbAdobe.Size = New System.Drawing.Size(415, 30)
        Me.lbAdobe.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(196, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "The version of .NET Framework Installed"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(225, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "The version of Adobe Acrobat Reader Installed"
        '
        'txtIEVersion
        '
        Me.txtIEVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIEVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtIEVersion.Location = New System.Drawing.Point(6, 123)
        Me.txtIEVersion.Name = "txtIEVersion"
        Me.txtIEVersion.Size = New System.Drawing.Size(415, 20)
        Me.txtIEVersion.TabIndex = 77
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(176, 17)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "Internet Explorer version"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 155)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(176, 17)
        Me.Label14.TabIndex = 79
        Me.Label14.Text = "Applications Installed"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApplicationToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(460, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ApplicationToolStripMenuItem
        '
        Me.ApplicationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveallapplicationinformationToolStripMenuItem, Me.SaveallsysteminformationToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ApplicationToolStripMenuItem.Name = "ApplicationToolStripMenuItem"
        Me.ApplicationToolStripMenuItem.Text = "Application"
        '
        'SaveallapplicationinformationToolStripMenuItem
        '
        Me.SaveallapplicationinformationToolStripMenuItem.Name = "SaveallapplicationinformationToolStripMenuItem"
        Me.SaveallapplicationinformationToolStripMenuItem.Text = "Save all &application information"
        '
        'SaveallsysteminformationToolStripMenuItem
        '
        Me.SaveallsysteminformationToolStripMenuItem.Name = "SaveallsysteminformationToolStripMenuItem"
        Me.SaveallsysteminformationToolStripMenuItem.Text = "Save all &system information"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 547)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.Text = "System information"
        Me.TabControl1.ResumeLayout(False)
        Me.tpSys.ResumeLayout(False)
        Me.tpSys.PerformLayout()
        Me.tpDrive.ResumeLayout(False)
        Me.tpDrive.PerformLayout()
        Me.tpMem.ResumeLayout(False)
        Me.tpMem.PerformLayout()
        Me.tpNet.ResumeLayout(False)
        Me.tpNet.PerformLayout()
        Me.tpPrograms.ResumeLayout(False)
        Me.tpPrograms.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpSys As System.Windows.Forms.TabPage
    Friend WithEvents tpDrive As System.Windows.Forms.TabPage
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtCpuManf As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtCpu As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtWinDir As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtSysType As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtOSName As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtModel As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtManufacturer As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtMachineName As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtOSVersion As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtComputerName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDriveInfo As System.Windows.Forms.TextBox
    Friend WithEvents tpMem As System.Windows.Forms.TabPage
    Friend WithEvents tpNet As System.Windows.Forms.TabPage
    Friend WithEvents txtTotVirtMem As System.Windows.Forms.TextBox
    Friend WithEvents txtAvVirtMem As System.Windows.Forms.TextBox
    Friend WithEvents txtAvPhys As System.Windows.Forms.TextBox
    Friend WithEvents txtMemLoad As System.Windows.Forms.TextBox
    Friend WithEvents txtSysRam As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMacAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lstAdapters As System.Windows.Forms.ListBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtIntIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtHostName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDomainName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtIsConnected As System.Windows.Forms.TextBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtOSSP As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtScreenResolution As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtUsingDHCP As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tpPrograms As System.Windows.Forms.TabPage
    Friend WithEvents lbPrograms As System.Windows.Forms.ListBox
    Friend WithEvents lbFramework As System.Windows.Forms.ListBox
    Friend WithEvents lbAdobe As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtIEVersion As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ApplicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveallapplicationinformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveallsysteminformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
