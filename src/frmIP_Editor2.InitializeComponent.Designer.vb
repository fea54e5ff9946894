Partial Class frmIP_Editor2
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIP_Editor2))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdAllSet_IP = New System.Windows.Forms.Button()
        Me.cmdAllPing = New System.Windows.Forms.Button()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuVer = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVersion = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me._frmIP_0 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me._txtIPAddr_MCAddr_01 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_IP_0 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_MCAddr_00 = New System.Windows.Forms.TextBox()
        Me._cmdCchk_0 = New System.Windows.Forms.Button()
        Me._txtIPAddr_GW_0 = New System.Windows.Forms.TextBox()
        Me._lblGateWay_0 = New System.Windows.Forms.Label()
        Me._txtIPAddr_SUB_0 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_PORT_0 = New System.Windows.Forms.TextBox()
        Me._lblSubnetMask_0 = New System.Windows.Forms.Label()
        Me._lblPort_Sub_0 = New System.Windows.Forms.Label()
        Me._txtMAC_0 = New System.Windows.Forms.TextBox()
        Me._cmdPing_0 = New System.Windows.Forms.Button()
        Me._cmdSet_IP_0 = New System.Windows.Forms.Button()
        Me._chkSlot_IP_0 = New System.Windows.Forms.CheckBox()
        Me._Label5_0 = New System.Windows.Forms.Label()
        Me._Label4_0 = New System.Windows.Forms.Label()
        Me._labUnit_0 = New System.Windows.Forms.Label()
        Me.lblTitle_ComCheck = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me._labUnit_6 = New System.Windows.Forms.Label()
        Me._labUnit_5 = New System.Windows.Forms.Label()
        Me._labUnit_4 = New System.Windows.Forms.Label()
        Me._labUnit_3 = New System.Windows.Forms.Label()
        Me._labUnit_2 = New System.Windows.Forms.Label()
        Me.Label3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label4 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.chkSlot_ComCheck = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.chkSlot_GW = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.chkSlot_IP = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.chkSlot_Port = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.chkSlot_Sub = New Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray(Me.components)
        Me.cmdComCheck = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.cmdPing = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.cmdSet_GW = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.cmdSet_IP = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.cmdSet_Port = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.cmdSet_Sub = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.frmComCheck = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.frmGateWay = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.frmIP = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.frmPort = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.frmSubnetMask = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.labUnit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblGateWay = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblIPAddr_ComCheck = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblIPAddr_GW = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblIPAddr_Port = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblIPAddr_Sub = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblNewPort = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblPort_ComCheck = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblPort_GW = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblPort_Port = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblPort_Sub = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.lblSubnetMask = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.txtGateWay = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtIPAddr_ComCheck = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtIPAddr_GW = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtIPAddr_IP = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtIPAddr_PORT = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtIPAddr_SUB = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtMAC = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtIPAddr_MCAddr = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtNewPort = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPort_ComCheck = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPort_GW = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPort_Port = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtPort_Sub = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.txtSubnetMask = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me._labUnit_1 = New System.Windows.Forms.Label()
        Me.txtLog = New System.Windows.Forms.TextBox()
        Me._frmIP_1 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me._txtIPAddr_MCAddr_11 = New System.Windows.Forms.TextBox()
        Me._cmdCchk_1 = New System.Windows.Forms.Button()
        Me._txtIPAddr_GW_1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me._txtIPAddr_SUB_1 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_PORT_1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me._txtMAC_1 = New System.Windows.Forms.TextBox()
        Me._cmdPing_1 = New System.Windows.Forms.Button()
        Me._cmdSet_IP_1 = New System.Windows.Forms.Button()
        Me._txtIPAddr_IP_1 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_MCAddr_10 = New System.Windows.Forms.TextBox()
        Me._chkSlot_IP_1 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me._frmIP_2 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me._txtIPAddr_MCAddr_21 = New System.Windows.Forms.TextBox()
        Me._cmdCchk_2 = New System.Windows.Forms.Button()
        Me._txtIPAddr_GW_2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._txtIPAddr_SUB_2 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_PORT_2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me._txtMAC_2 = New System.Windows.Forms.TextBox()
        Me._cmdPing_2 = New System.Windows.Forms.Button()
        Me._cmdSet_IP_2 = New System.Windows.Forms.Button()
        Me._txtIPAddr_IP_2 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_MCAddr_20 = New System.Windows.Forms.TextBox()
        Me._chkSlot_IP_2 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me._frmIP_3 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me._txtIPAddr_MCAddr_31 = New System.Windows.Forms.TextBox()
        Me._cmdCchk_3 = New System.Windows.Forms.Button()
        Me._txtIPAddr_GW_3 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me._txtIPAddr_SUB_3 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_PORT_3 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me._txtMAC_3 = New System.Windows.Forms.TextBox()
        Me._cmdPing_3 = New System.Windows.Forms.Button()
        Me._cmdSet_IP_3 = New System.Windows.Forms.Button()
        Me._txtIPAddr_IP_3 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_MCAddr_30 = New System.Windows.Forms.TextBox()
        Me._chkSlot_IP_3 = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me._frmIP_4 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me._txtIPAddr_MCAddr_41 = New System.Windows.Forms.TextBox()
        Me._cmdCchk_4 = New System.Windows.Forms.Button()
        Me._txtIPAddr_GW_4 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me._txtIPAddr_SUB_4 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_PORT_4 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me._txtMAC_4 = New System.Windows.Forms.TextBox()
        Me._cmdPing_4 = New System.Windows.Forms.Button()
        Me._cmdSet_IP_4 = New System.Windows.Forms.Button()
        Me._txtIPAddr_IP_4 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_MCAddr_40 = New System.Windows.Forms.TextBox()
        Me._chkSlot_IP_4 = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me._frmIP_5 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me._txtIPAddr_MCAddr_51 = New System.Windows.Forms.TextBox()
        Me._cmdCchk_5 = New System.Windows.Forms.Button()
        Me._txtIPAddr_GW_5 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me._txtIPAddr_SUB_5 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_PORT_5 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me._txtMAC_5 = New System.Windows.Forms.TextBox()
        Me._cmdPing_5 = New System.Windows.Forms.Button()
        Me._cmdSet_IP_5 = New System.Windows.Forms.Button()
        Me._txtIPAddr_IP_5 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_MCAddr_50 = New System.Windows.Forms.TextBox()
        Me._chkSlot_IP_5 = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me._frmIP_6 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me._txtIPAddr_MCAddr_61 = New System.Windows.Forms.TextBox()
        Me._cmdCchk_6 = New System.Windows.Forms.Button()
        Me._txtIPAddr_GW_6 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me._txtIPAddr_SUB_6 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_PORT_6 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me._txtMAC_6 = New System.Windows.Forms.TextBox()
        Me._cmdPing_6 = New System.Windows.Forms.Button()
        Me._cmdSet_IP_6 = New System.Windows.Forms.Button()
        Me._txtIPAddr_IP_6 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_MCAddr_60 = New System.Windows.Forms.TextBox()
        Me._chkSlot_IP_6 = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me._frmIP_7 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me._txtIPAddr_MCAddr_71 = New System.Windows.Forms.TextBox()
        Me._cmdCchk_7 = New System.Windows.Forms.Button()
        Me._txtIPAddr_GW_7 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me._txtIPAddr_SUB_7 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_PORT_7 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me._txtMAC_7 = New System.Windows.Forms.TextBox()
        Me._cmdPing_7 = New System.Windows.Forms.Button()
        Me._cmdSet_IP_7 = New System.Windows.Forms.Button()
        Me._txtIPAddr_IP_7 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_MCAddr_70 = New System.Windows.Forms.TextBox()
        Me._chkSlot_IP_7 = New System.Windows.Forms.CheckBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me._frmIP_8 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me._txtIPAddr_MCAddr_81 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._cmdCchk_8 = New System.Windows.Forms.Button()
        Me._txtIPAddr_GW_8 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me._txtIPAddr_SUB_8 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_PORT_8 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me._txtMAC_8 = New System.Windows.Forms.TextBox()
        Me._cmdPing_8 = New System.Windows.Forms.Button()
        Me._cmdSet_IP_8 = New System.Windows.Forms.Button()
        Me._txtIPAddr_IP_8 = New System.Windows.Forms.TextBox()
        Me._txtIPAddr_MCAddr_80 = New System.Windows.Forms.TextBox()
        Me._chkSlot_IP_8 = New System.Windows.Forms.CheckBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.cmdAllComCheck = New System.Windows.Forms.Button()
        Me.UDP_portNum = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.UDP_Addr = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MainMenu1.SuspendLayout()
        Me._frmIP_0.SuspendLayout()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSlot_ComCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSlot_GW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSlot_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSlot_Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSlot_Sub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdComCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdPing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdSet_GW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdSet_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdSet_Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdSet_Sub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frmComCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frmGateWay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frmIP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frmPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frmSubnetMask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.labUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGateWay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIPAddr_ComCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIPAddr_GW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIPAddr_Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIPAddr_Sub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNewPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPort_ComCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPort_GW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPort_Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPort_Sub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSubnetMask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGateWay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIPAddr_ComCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIPAddr_GW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIPAddr_IP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIPAddr_PORT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIPAddr_SUB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIPAddr_MCAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNewPort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPort_ComCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPort_GW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPort_Port, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPort_Sub, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubnetMask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._frmIP_1.SuspendLayout()
        Me._frmIP_2.SuspendLayout()
        Me._frmIP_3.SuspendLayout()
        Me._frmIP_4.SuspendLayout()
        Me._frmIP_5.SuspendLayout()
        Me._frmIP_6.SuspendLayout()
        Me._frmIP_7.SuspendLayout()
        Me._frmIP_8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdAllSet_IP
        '
        Me.cmdAllSet_IP.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAllSet_IP.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAllSet_IP.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAllSet_IP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAllSet_IP.Location = New System.Drawing.Point(787, 430)
        Me.cmdAllSet_IP.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdAllSet_IP.Name = "cmdAllSet_IP"
        Me.cmdAllSet_IP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAllSet_IP.Size = New System.Drawing.Size(185, 53)
        Me.cmdAllSet_IP.TabIndex = 350
        Me.cmdAllSet_IP.Text = "Set All"
        Me.ToolTip1.SetToolTip(Me.cmdAllSet_IP, "Selected Slot Only")
        Me.cmdAllSet_IP.UseVisualStyleBackColor = False
        '
        'cmdAllPing
        '
        Me.cmdAllPing.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAllPing.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAllPing.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAllPing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAllPing.Location = New System.Drawing.Point(787, 500)
        Me.cmdAllPing.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdAllPing.Name = "cmdAllPing"
        Me.cmdAllPing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAllPing.Size = New System.Drawing.Size(185, 53)
        Me.cmdAllPing.TabIndex = 352
        Me.cmdAllPing.Text = "Ping All"
        Me.ToolTip1.SetToolTip(Me.cmdAllPing, "Selected Slot Only")
        Me.cmdAllPing.UseVisualStyleBackColor = False
        '
        'MainMenu1
        '
        Me.MainMenu1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVer})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Padding = New System.Windows.Forms.Padding(5, 1, 0, 1)
        Me.MainMenu1.Size = New System.Drawing.Size(979, 25)
        Me.MainMenu1.TabIndex = 341
        '
        'mnuVer
        '
        Me.mnuVer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuVersion})
        Me.mnuVer.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuVer.Name = "mnuVer"
        Me.mnuVer.Size = New System.Drawing.Size(66, 23)
        Me.mnuVer.Text = "Version"
        '
        'mnuVersion
        '
        Me.mnuVersion.Name = "mnuVersion"
        Me.mnuVersion.Size = New System.Drawing.Size(123, 24)
        Me.mnuVersion.Text = "Version"
        '
        'Timer3
        '
        Me.Timer3.Interval = 1
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        '_frmIP_0
        '
        Me._frmIP_0.BackColor = System.Drawing.SystemColors.Control
        Me._frmIP_0.Controls.Add(Me.Label12)
        Me._frmIP_0.Controls.Add(Me._txtIPAddr_MCAddr_01)
        Me._frmIP_0.Controls.Add(Me._txtIPAddr_IP_0)
        Me._frmIP_0.Controls.Add(Me._txtIPAddr_MCAddr_00)
        Me._frmIP_0.Controls.Add(Me._cmdCchk_0)
        Me._frmIP_0.Controls.Add(Me._txtIPAddr_GW_0)
        Me._frmIP_0.Controls.Add(Me._lblGateWay_0)
        Me._frmIP_0.Controls.Add(Me._txtIPAddr_SUB_0)
        Me._frmIP_0.Controls.Add(Me._txtIPAddr_PORT_0)
        Me._frmIP_0.Controls.Add(Me._lblSubnetMask_0)
        Me._frmIP_0.Controls.Add(Me._lblPort_Sub_0)
        Me._frmIP_0.Controls.Add(Me._txtMAC_0)
        Me._frmIP_0.Controls.Add(Me._cmdPing_0)
        Me._frmIP_0.Controls.Add(Me._cmdSet_IP_0)
        Me._frmIP_0.Controls.Add(Me._chkSlot_IP_0)
        Me._frmIP_0.Controls.Add(Me._Label5_0)
        Me._frmIP_0.Controls.Add(Me._Label4_0)
        Me._frmIP_0.Controls.Add(Me._labUnit_0)
        Me._frmIP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._frmIP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmIP.SetIndex(Me._frmIP_0, CType(0, Short))
        Me._frmIP_0.Location = New System.Drawing.Point(7, 52)
        Me._frmIP_0.Margin = New System.Windows.Forms.Padding(2)
        Me._frmIP_0.Name = "_frmIP_0"
        Me._frmIP_0.Padding = New System.Windows.Forms.Padding(0)
        Me._frmIP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmIP_0.Size = New System.Drawing.Size(105, 339)
        Me._frmIP_0.TabIndex = 43
        Me._frmIP_0.TabStop = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(74, 63)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(14, 14)
        Me.Label12.TabIndex = 360
        Me.Label12.Text = "-"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtIPAddr_MCAddr_01
        '
        Me._txtIPAddr_MCAddr_01.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_01.Location = New System.Drawing.Point(67, 85)
        Me._txtIPAddr_MCAddr_01.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me._txtIPAddr_MCAddr_01.MaxLength = 3
        Me._txtIPAddr_MCAddr_01.Name = "_txtIPAddr_MCAddr_01"
        Me._txtIPAddr_MCAddr_01.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_01.TabIndex = 359
        Me._txtIPAddr_MCAddr_01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_txtIPAddr_IP_0
        '
        Me._txtIPAddr_IP_0.AcceptsReturn = True
        Me._txtIPAddr_IP_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_IP_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_IP_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_IP_0.Location = New System.Drawing.Point(6, 134)
        Me._txtIPAddr_IP_0.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_IP_0.MaxLength = 15
        Me._txtIPAddr_IP_0.Name = "_txtIPAddr_IP_0"
        Me._txtIPAddr_IP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_IP_0.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_IP_0.TabIndex = 312
        Me._txtIPAddr_IP_0.Text = "192.168.0.1"
        '
        '_txtIPAddr_MCAddr_00
        '
        Me._txtIPAddr_MCAddr_00.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_00.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_MCAddr_00.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_MCAddr_00.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_MCAddr_00.Location = New System.Drawing.Point(19, 85)
        Me._txtIPAddr_MCAddr_00.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_MCAddr_00.MaxLength = 3
        Me._txtIPAddr_MCAddr_00.Name = "_txtIPAddr_MCAddr_00"
        Me._txtIPAddr_MCAddr_00.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_MCAddr_00.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_00.TabIndex = 311
        Me._txtIPAddr_MCAddr_00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdCchk_0
        '
        Me._cmdCchk_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCchk_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCchk_0.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCchk_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdCchk_0.Location = New System.Drawing.Point(6, 328)
        Me._cmdCchk_0.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdCchk_0.Name = "_cmdCchk_0"
        Me._cmdCchk_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCchk_0.Size = New System.Drawing.Size(94, 29)
        Me._cmdCchk_0.TabIndex = 310
        Me._cmdCchk_0.Text = "ComCheck"
        Me._cmdCchk_0.UseVisualStyleBackColor = False
        Me._cmdCchk_0.Visible = False
        '
        '_txtIPAddr_GW_0
        '
        Me._txtIPAddr_GW_0.AcceptsReturn = True
        Me._txtIPAddr_GW_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_GW_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_GW_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_GW_0.Location = New System.Drawing.Point(6, 266)
        Me._txtIPAddr_GW_0.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_GW_0.MaxLength = 15
        Me._txtIPAddr_GW_0.Name = "_txtIPAddr_GW_0"
        Me._txtIPAddr_GW_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_GW_0.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_GW_0.TabIndex = 309
        '
        '_lblGateWay_0
        '
        Me._lblGateWay_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblGateWay_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblGateWay_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblGateWay_0.Location = New System.Drawing.Point(2, 247)
        Me._lblGateWay_0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblGateWay_0.Name = "_lblGateWay_0"
        Me._lblGateWay_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblGateWay_0.Size = New System.Drawing.Size(97, 17)
        Me._lblGateWay_0.TabIndex = 308
        Me._lblGateWay_0.Text = "GateWay"
        '
        '_txtIPAddr_SUB_0
        '
        Me._txtIPAddr_SUB_0.AcceptsReturn = True
        Me._txtIPAddr_SUB_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_SUB_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_SUB_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_SUB_0.Location = New System.Drawing.Point(6, 221)
        Me._txtIPAddr_SUB_0.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_SUB_0.MaxLength = 15
        Me._txtIPAddr_SUB_0.Name = "_txtIPAddr_SUB_0"
        Me._txtIPAddr_SUB_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_SUB_0.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_SUB_0.TabIndex = 307
        '
        '_txtIPAddr_PORT_0
        '
        Me._txtIPAddr_PORT_0.AcceptsReturn = True
        Me._txtIPAddr_PORT_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_PORT_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_PORT_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_PORT_0.Location = New System.Drawing.Point(6, 181)
        Me._txtIPAddr_PORT_0.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_PORT_0.MaxLength = 4
        Me._txtIPAddr_PORT_0.Name = "_txtIPAddr_PORT_0"
        Me._txtIPAddr_PORT_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_PORT_0.Size = New System.Drawing.Size(51, 21)
        Me._txtIPAddr_PORT_0.TabIndex = 306
        '
        '_lblSubnetMask_0
        '
        Me._lblSubnetMask_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblSubnetMask_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblSubnetMask_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblSubnetMask_0.Location = New System.Drawing.Point(3, 206)
        Me._lblSubnetMask_0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblSubnetMask_0.Name = "_lblSubnetMask_0"
        Me._lblSubnetMask_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblSubnetMask_0.Size = New System.Drawing.Size(97, 17)
        Me._lblSubnetMask_0.TabIndex = 305
        Me._lblSubnetMask_0.Text = "Subnet Mask"
        '
        '_lblPort_Sub_0
        '
        Me._lblPort_Sub_0.BackColor = System.Drawing.SystemColors.Control
        Me._lblPort_Sub_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblPort_Sub_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblPort_Sub_0.Location = New System.Drawing.Point(3, 164)
        Me._lblPort_Sub_0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._lblPort_Sub_0.Name = "_lblPort_Sub_0"
        Me._lblPort_Sub_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblPort_Sub_0.Size = New System.Drawing.Size(97, 17)
        Me._lblPort_Sub_0.TabIndex = 304
        Me._lblPort_Sub_0.Text = "Port"
        '
        '_txtMAC_0
        '
        Me._txtMAC_0.AcceptsReturn = True
        Me._txtMAC_0.BackColor = System.Drawing.SystemColors.Window
        Me._txtMAC_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMAC_0.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.txtMAC.SetIndex(Me._txtMAC_0, CType(0, Short))
        Me._txtMAC_0.Location = New System.Drawing.Point(5, 60)
        Me._txtMAC_0.Margin = New System.Windows.Forms.Padding(2)
        Me._txtMAC_0.MaxLength = 0
        Me._txtMAC_0.Name = "_txtMAC_0"
        Me._txtMAC_0.ReadOnly = True
        Me._txtMAC_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMAC_0.Size = New System.Drawing.Size(65, 21)
        Me._txtMAC_0.TabIndex = 77
        Me._txtMAC_0.TabStop = False
        Me._txtMAC_0.Text = "D00AAB"
        Me._txtMAC_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdPing_0
        '
        Me._cmdPing_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdPing_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdPing_0.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdPing_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdPing.SetIndex(Me._cmdPing_0, CType(0, Short))
        Me._cmdPing_0.Location = New System.Drawing.Point(55, 298)
        Me._cmdPing_0.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdPing_0.Name = "_cmdPing_0"
        Me._cmdPing_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdPing_0.Size = New System.Drawing.Size(45, 29)
        Me._cmdPing_0.TabIndex = 6
        Me._cmdPing_0.Text = "Ping"
        Me._cmdPing_0.UseVisualStyleBackColor = False
        '
        '_cmdSet_IP_0
        '
        Me._cmdSet_IP_0.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSet_IP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSet_IP_0.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSet_IP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSet_IP.SetIndex(Me._cmdSet_IP_0, CType(0, Short))
        Me._cmdSet_IP_0.Location = New System.Drawing.Point(6, 298)
        Me._cmdSet_IP_0.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdSet_IP_0.Name = "_cmdSet_IP_0"
        Me._cmdSet_IP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSet_IP_0.Size = New System.Drawing.Size(45, 29)
        Me._cmdSet_IP_0.TabIndex = 5
        Me._cmdSet_IP_0.Text = "Set"
        Me._cmdSet_IP_0.UseVisualStyleBackColor = False
        '
        '_chkSlot_IP_0
        '
        Me._chkSlot_IP_0.BackColor = System.Drawing.SystemColors.Control
        Me._chkSlot_IP_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkSlot_IP_0.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkSlot_IP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkSlot_IP.SetIndex(Me._chkSlot_IP_0, CType(0, Short))
        Me._chkSlot_IP_0.Location = New System.Drawing.Point(7, 14)
        Me._chkSlot_IP_0.Margin = New System.Windows.Forms.Padding(2)
        Me._chkSlot_IP_0.Name = "_chkSlot_IP_0"
        Me._chkSlot_IP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkSlot_IP_0.Size = New System.Drawing.Size(90, 21)
        Me._chkSlot_IP_0.TabIndex = 2
        Me._chkSlot_IP_0.Text = "SLOT 1"
        Me._chkSlot_IP_0.UseVisualStyleBackColor = False
        '
        '_Label5_0
        '
        Me._Label5_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label5_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label5_0.Location = New System.Drawing.Point(3, 118)
        Me._Label5_0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._Label5_0.Name = "_Label5_0"
        Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label5_0.Size = New System.Drawing.Size(97, 17)
        Me._Label5_0.TabIndex = 45
        Me._Label5_0.Text = "IP Address"
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_0.Location = New System.Drawing.Point(3, 41)
        Me._Label4_0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(97, 17)
        Me._Label4_0.TabIndex = 44
        Me._Label4_0.Text = "MAC Address"
        '
        '_labUnit_0
        '
        Me._labUnit_0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._labUnit_0.BackColor = System.Drawing.SystemColors.Control
        Me._labUnit_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnit_0.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnit_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnit.SetIndex(Me._labUnit_0, CType(0, Short))
        Me._labUnit_0.Location = New System.Drawing.Point(52, 86)
        Me._labUnit_0.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._labUnit_0.Name = "_labUnit_0"
        Me._labUnit_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnit_0.Size = New System.Drawing.Size(14, 14)
        Me._labUnit_0.TabIndex = 46
        Me._labUnit_0.Text = "-"
        Me._labUnit_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle_ComCheck
        '
        Me.lblTitle_ComCheck.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle_ComCheck.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle_ComCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle_ComCheck.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle_ComCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle_ComCheck.Location = New System.Drawing.Point(9, 25)
        Me.lblTitle_ComCheck.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblTitle_ComCheck.Name = "lblTitle_ComCheck"
        Me.lblTitle_ComCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle_ComCheck.Size = New System.Drawing.Size(540, 26)
        Me.lblTitle_ComCheck.TabIndex = 216
        Me.lblTitle_ComCheck.Text = "<Configuration setteing.  And Communication Check.>"
        Me.lblTitle_ComCheck.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 397)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(125, 29)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "<Log Window>"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        '_labUnit_6
        '
        Me._labUnit_6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._labUnit_6.BackColor = System.Drawing.SystemColors.Control
        Me._labUnit_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnit_6.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnit_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnit.SetIndex(Me._labUnit_6, CType(6, Short))
        Me._labUnit_6.Location = New System.Drawing.Point(52, 86)
        Me._labUnit_6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._labUnit_6.Name = "_labUnit_6"
        Me._labUnit_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnit_6.Size = New System.Drawing.Size(14, 14)
        Me._labUnit_6.TabIndex = 73
        Me._labUnit_6.Text = "-"
        Me._labUnit_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labUnit_5
        '
        Me._labUnit_5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._labUnit_5.BackColor = System.Drawing.SystemColors.Control
        Me._labUnit_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnit_5.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnit_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnit.SetIndex(Me._labUnit_5, CType(5, Short))
        Me._labUnit_5.Location = New System.Drawing.Point(52, 86)
        Me._labUnit_5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._labUnit_5.Name = "_labUnit_5"
        Me._labUnit_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnit_5.Size = New System.Drawing.Size(14, 14)
        Me._labUnit_5.TabIndex = 72
        Me._labUnit_5.Text = "-"
        Me._labUnit_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labUnit_4
        '
        Me._labUnit_4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._labUnit_4.BackColor = System.Drawing.SystemColors.Control
        Me._labUnit_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnit_4.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnit_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnit.SetIndex(Me._labUnit_4, CType(4, Short))
        Me._labUnit_4.Location = New System.Drawing.Point(52, 86)
        Me._labUnit_4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._labUnit_4.Name = "_labUnit_4"
        Me._labUnit_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnit_4.Size = New System.Drawing.Size(14, 14)
        Me._labUnit_4.TabIndex = 71
        Me._labUnit_4.Text = "-"
        Me._labUnit_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labUnit_3
        '
        Me._labUnit_3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._labUnit_3.BackColor = System.Drawing.SystemColors.Control
        Me._labUnit_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnit_3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnit_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnit.SetIndex(Me._labUnit_3, CType(3, Short))
        Me._labUnit_3.Location = New System.Drawing.Point(52, 86)
        Me._labUnit_3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._labUnit_3.Name = "_labUnit_3"
        Me._labUnit_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnit_3.Size = New System.Drawing.Size(14, 14)
        Me._labUnit_3.TabIndex = 70
        Me._labUnit_3.Text = "-"
        Me._labUnit_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labUnit_2
        '
        Me._labUnit_2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._labUnit_2.BackColor = System.Drawing.SystemColors.Control
        Me._labUnit_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnit_2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnit_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.labUnit.SetIndex(Me._labUnit_2, CType(2, Short))
        Me._labUnit_2.Location = New System.Drawing.Point(52, 86)
        Me._labUnit_2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._labUnit_2.Name = "_labUnit_2"
        Me._labUnit_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnit_2.Size = New System.Drawing.Size(14, 14)
        Me._labUnit_2.TabIndex = 69
        Me._labUnit_2.Text = "-"
        Me._labUnit_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_labUnit_1
        '
        Me._labUnit_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me._labUnit_1.BackColor = System.Drawing.SystemColors.Control
        Me._labUnit_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._labUnit_1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._labUnit_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._labUnit_1.Location = New System.Drawing.Point(52, 86)
        Me._labUnit_1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me._labUnit_1.Name = "_labUnit_1"
        Me._labUnit_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._labUnit_1.Size = New System.Drawing.Size(14, 14)
        Me._labUnit_1.TabIndex = 68
        Me._labUnit_1.Text = "-"
        Me._labUnit_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtLog
        '
        Me.txtLog.AcceptsReturn = True
        Me.txtLog.BackColor = System.Drawing.SystemColors.Window
        Me.txtLog.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLog.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLog.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLog.Location = New System.Drawing.Point(5, 429)
        Me.txtLog.Margin = New System.Windows.Forms.Padding(2)
        Me.txtLog.MaxLength = 0
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ReadOnly = True
        Me.txtLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtLog.Size = New System.Drawing.Size(761, 193)
        Me.txtLog.TabIndex = 42
        Me.txtLog.TabStop = False
        Me.txtLog.WordWrap = False
        '
        '_frmIP_1
        '
        Me._frmIP_1.BackColor = System.Drawing.SystemColors.Control
        Me._frmIP_1.Controls.Add(Me.Label13)
        Me._frmIP_1.Controls.Add(Me._txtIPAddr_MCAddr_11)
        Me._frmIP_1.Controls.Add(Me._cmdCchk_1)
        Me._frmIP_1.Controls.Add(Me._txtIPAddr_GW_1)
        Me._frmIP_1.Controls.Add(Me.Label1)
        Me._frmIP_1.Controls.Add(Me._txtIPAddr_SUB_1)
        Me._frmIP_1.Controls.Add(Me._txtIPAddr_PORT_1)
        Me._frmIP_1.Controls.Add(Me.Label6)
        Me._frmIP_1.Controls.Add(Me.Label7)
        Me._frmIP_1.Controls.Add(Me._txtMAC_1)
        Me._frmIP_1.Controls.Add(Me._cmdPing_1)
        Me._frmIP_1.Controls.Add(Me._cmdSet_IP_1)
        Me._frmIP_1.Controls.Add(Me._txtIPAddr_IP_1)
        Me._frmIP_1.Controls.Add(Me._txtIPAddr_MCAddr_10)
        Me._frmIP_1.Controls.Add(Me._chkSlot_IP_1)
        Me._frmIP_1.Controls.Add(Me.Label9)
        Me._frmIP_1.Controls.Add(Me.Label10)
        Me._frmIP_1.Controls.Add(Me._labUnit_1)
        Me._frmIP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmIP_1.Location = New System.Drawing.Point(114, 52)
        Me._frmIP_1.Margin = New System.Windows.Forms.Padding(2)
        Me._frmIP_1.Name = "_frmIP_1"
        Me._frmIP_1.Padding = New System.Windows.Forms.Padding(0)
        Me._frmIP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmIP_1.Size = New System.Drawing.Size(105, 339)
        Me._frmIP_1.TabIndex = 342
        Me._frmIP_1.TabStop = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(74, 63)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(14, 14)
        Me.Label13.TabIndex = 345
        Me.Label13.Text = "-"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtIPAddr_MCAddr_11
        '
        Me._txtIPAddr_MCAddr_11.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_11.Location = New System.Drawing.Point(67, 85)
        Me._txtIPAddr_MCAddr_11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me._txtIPAddr_MCAddr_11.MaxLength = 3
        Me._txtIPAddr_MCAddr_11.Name = "_txtIPAddr_MCAddr_11"
        Me._txtIPAddr_MCAddr_11.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_11.TabIndex = 344
        Me._txtIPAddr_MCAddr_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdCchk_1
        '
        Me._cmdCchk_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCchk_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCchk_1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCchk_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdCchk_1.Location = New System.Drawing.Point(6, 328)
        Me._cmdCchk_1.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdCchk_1.Name = "_cmdCchk_1"
        Me._cmdCchk_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCchk_1.Size = New System.Drawing.Size(94, 29)
        Me._cmdCchk_1.TabIndex = 311
        Me._cmdCchk_1.Text = "ComCheck"
        Me._cmdCchk_1.UseVisualStyleBackColor = False
        Me._cmdCchk_1.Visible = False
        '
        '_txtIPAddr_GW_1
        '
        Me._txtIPAddr_GW_1.AcceptsReturn = True
        Me._txtIPAddr_GW_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_GW_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_GW_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_GW_1.Location = New System.Drawing.Point(6, 266)
        Me._txtIPAddr_GW_1.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_GW_1.MaxLength = 15
        Me._txtIPAddr_GW_1.Name = "_txtIPAddr_GW_1"
        Me._txtIPAddr_GW_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_GW_1.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_GW_1.TabIndex = 309
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(3, 248)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(97, 17)
        Me.Label1.TabIndex = 308
        Me.Label1.Text = "GateWay"
        '
        '_txtIPAddr_SUB_1
        '
        Me._txtIPAddr_SUB_1.AcceptsReturn = True
        Me._txtIPAddr_SUB_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_SUB_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_SUB_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_SUB_1.Location = New System.Drawing.Point(6, 221)
        Me._txtIPAddr_SUB_1.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_SUB_1.MaxLength = 15
        Me._txtIPAddr_SUB_1.Name = "_txtIPAddr_SUB_1"
        Me._txtIPAddr_SUB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_SUB_1.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_SUB_1.TabIndex = 307
        '
        '_txtIPAddr_PORT_1
        '
        Me._txtIPAddr_PORT_1.AcceptsReturn = True
        Me._txtIPAddr_PORT_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_PORT_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_PORT_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_PORT_1.Location = New System.Drawing.Point(6, 181)
        Me._txtIPAddr_PORT_1.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_PORT_1.MaxLength = 4
        Me._txtIPAddr_PORT_1.Name = "_txtIPAddr_PORT_1"
        Me._txtIPAddr_PORT_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_PORT_1.Size = New System.Drawing.Size(51, 21)
        Me._txtIPAddr_PORT_1.TabIndex = 306
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(3, 206)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(97, 17)
        Me.Label6.TabIndex = 305
        Me.Label6.Text = "Subnet Mask"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(3, 164)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(97, 17)
        Me.Label7.TabIndex = 304
        Me.Label7.Text = "Port"
        '
        '_txtMAC_1
        '
        Me._txtMAC_1.AcceptsReturn = True
        Me._txtMAC_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtMAC_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMAC_1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me._txtMAC_1.Location = New System.Drawing.Point(5, 60)
        Me._txtMAC_1.Margin = New System.Windows.Forms.Padding(2)
        Me._txtMAC_1.MaxLength = 0
        Me._txtMAC_1.Name = "_txtMAC_1"
        Me._txtMAC_1.ReadOnly = True
        Me._txtMAC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMAC_1.Size = New System.Drawing.Size(65, 21)
        Me._txtMAC_1.TabIndex = 77
        Me._txtMAC_1.TabStop = False
        Me._txtMAC_1.Text = "D00AAB"
        Me._txtMAC_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdPing_1
        '
        Me._cmdPing_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdPing_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdPing_1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdPing_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdPing_1.Location = New System.Drawing.Point(55, 298)
        Me._cmdPing_1.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdPing_1.Name = "_cmdPing_1"
        Me._cmdPing_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdPing_1.Size = New System.Drawing.Size(45, 29)
        Me._cmdPing_1.TabIndex = 6
        Me._cmdPing_1.Text = "Ping"
        Me._cmdPing_1.UseVisualStyleBackColor = False
        '
        '_cmdSet_IP_1
        '
        Me._cmdSet_IP_1.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSet_IP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSet_IP_1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSet_IP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSet_IP_1.Location = New System.Drawing.Point(6, 298)
        Me._cmdSet_IP_1.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdSet_IP_1.Name = "_cmdSet_IP_1"
        Me._cmdSet_IP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSet_IP_1.Size = New System.Drawing.Size(45, 29)
        Me._cmdSet_IP_1.TabIndex = 5
        Me._cmdSet_IP_1.Text = "Set"
        Me._cmdSet_IP_1.UseVisualStyleBackColor = False
        '
        '_txtIPAddr_IP_1
        '
        Me._txtIPAddr_IP_1.AcceptsReturn = True
        Me._txtIPAddr_IP_1.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_IP_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_IP_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_IP_1.Location = New System.Drawing.Point(6, 134)
        Me._txtIPAddr_IP_1.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_IP_1.MaxLength = 15
        Me._txtIPAddr_IP_1.Name = "_txtIPAddr_IP_1"
        Me._txtIPAddr_IP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_IP_1.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_IP_1.TabIndex = 4
        '
        '_txtIPAddr_MCAddr_10
        '
        Me._txtIPAddr_MCAddr_10.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_10.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_MCAddr_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_MCAddr_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_MCAddr_10.Location = New System.Drawing.Point(19, 85)
        Me._txtIPAddr_MCAddr_10.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_MCAddr_10.MaxLength = 3
        Me._txtIPAddr_MCAddr_10.Name = "_txtIPAddr_MCAddr_10"
        Me._txtIPAddr_MCAddr_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_MCAddr_10.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_10.TabIndex = 3
        Me._txtIPAddr_MCAddr_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_chkSlot_IP_1
        '
        Me._chkSlot_IP_1.BackColor = System.Drawing.SystemColors.Control
        Me._chkSlot_IP_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkSlot_IP_1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkSlot_IP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkSlot_IP_1.Location = New System.Drawing.Point(7, 14)
        Me._chkSlot_IP_1.Margin = New System.Windows.Forms.Padding(2)
        Me._chkSlot_IP_1.Name = "_chkSlot_IP_1"
        Me._chkSlot_IP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkSlot_IP_1.Size = New System.Drawing.Size(90, 21)
        Me._chkSlot_IP_1.TabIndex = 2
        Me._chkSlot_IP_1.Text = "SLOT 2"
        Me._chkSlot_IP_1.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(3, 118)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(97, 17)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "IP Address"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(3, 41)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(97, 17)
        Me.Label10.TabIndex = 44
        Me.Label10.Text = "MAC Address"
        '
        '_frmIP_2
        '
        Me._frmIP_2.BackColor = System.Drawing.SystemColors.Control
        Me._frmIP_2.Controls.Add(Me.Label14)
        Me._frmIP_2.Controls.Add(Me._txtIPAddr_MCAddr_21)
        Me._frmIP_2.Controls.Add(Me._cmdCchk_2)
        Me._frmIP_2.Controls.Add(Me._txtIPAddr_GW_2)
        Me._frmIP_2.Controls.Add(Me.Label17)
        Me._frmIP_2.Controls.Add(Me._txtIPAddr_SUB_2)
        Me._frmIP_2.Controls.Add(Me._txtIPAddr_PORT_2)
        Me._frmIP_2.Controls.Add(Me.Label18)
        Me._frmIP_2.Controls.Add(Me.Label19)
        Me._frmIP_2.Controls.Add(Me._txtMAC_2)
        Me._frmIP_2.Controls.Add(Me._cmdPing_2)
        Me._frmIP_2.Controls.Add(Me._cmdSet_IP_2)
        Me._frmIP_2.Controls.Add(Me._txtIPAddr_IP_2)
        Me._frmIP_2.Controls.Add(Me._txtIPAddr_MCAddr_20)
        Me._frmIP_2.Controls.Add(Me._chkSlot_IP_2)
        Me._frmIP_2.Controls.Add(Me.Label21)
        Me._frmIP_2.Controls.Add(Me.Label22)
        Me._frmIP_2.Controls.Add(Me._labUnit_2)
        Me._frmIP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmIP_2.Location = New System.Drawing.Point(221, 52)
        Me._frmIP_2.Margin = New System.Windows.Forms.Padding(2)
        Me._frmIP_2.Name = "_frmIP_2"
        Me._frmIP_2.Padding = New System.Windows.Forms.Padding(0)
        Me._frmIP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmIP_2.Size = New System.Drawing.Size(105, 339)
        Me._frmIP_2.TabIndex = 343
        Me._frmIP_2.TabStop = False
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(74, 63)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(14, 14)
        Me.Label14.TabIndex = 345
        Me.Label14.Text = "-"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtIPAddr_MCAddr_21
        '
        Me._txtIPAddr_MCAddr_21.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_21.Location = New System.Drawing.Point(67, 85)
        Me._txtIPAddr_MCAddr_21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me._txtIPAddr_MCAddr_21.MaxLength = 3
        Me._txtIPAddr_MCAddr_21.Name = "_txtIPAddr_MCAddr_21"
        Me._txtIPAddr_MCAddr_21.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_21.TabIndex = 344
        Me._txtIPAddr_MCAddr_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdCchk_2
        '
        Me._cmdCchk_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCchk_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCchk_2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCchk_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdCchk_2.Location = New System.Drawing.Point(6, 328)
        Me._cmdCchk_2.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdCchk_2.Name = "_cmdCchk_2"
        Me._cmdCchk_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCchk_2.Size = New System.Drawing.Size(94, 29)
        Me._cmdCchk_2.TabIndex = 343
        Me._cmdCchk_2.Text = "ComCheck"
        Me._cmdCchk_2.UseVisualStyleBackColor = False
        Me._cmdCchk_2.Visible = False
        '
        '_txtIPAddr_GW_2
        '
        Me._txtIPAddr_GW_2.AcceptsReturn = True
        Me._txtIPAddr_GW_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_GW_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_GW_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_GW_2.Location = New System.Drawing.Point(6, 266)
        Me._txtIPAddr_GW_2.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_GW_2.MaxLength = 15
        Me._txtIPAddr_GW_2.Name = "_txtIPAddr_GW_2"
        Me._txtIPAddr_GW_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_GW_2.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_GW_2.TabIndex = 309
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(3, 248)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(97, 17)
        Me.Label17.TabIndex = 308
        Me.Label17.Text = "GateWay"
        '
        '_txtIPAddr_SUB_2
        '
        Me._txtIPAddr_SUB_2.AcceptsReturn = True
        Me._txtIPAddr_SUB_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_SUB_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_SUB_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_SUB_2.Location = New System.Drawing.Point(6, 221)
        Me._txtIPAddr_SUB_2.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_SUB_2.MaxLength = 15
        Me._txtIPAddr_SUB_2.Name = "_txtIPAddr_SUB_2"
        Me._txtIPAddr_SUB_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_SUB_2.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_SUB_2.TabIndex = 307
        '
        '_txtIPAddr_PORT_2
        '
        Me._txtIPAddr_PORT_2.AcceptsReturn = True
        Me._txtIPAddr_PORT_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_PORT_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_PORT_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_PORT_2.Location = New System.Drawing.Point(6, 181)
        Me._txtIPAddr_PORT_2.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_PORT_2.MaxLength = 4
        Me._txtIPAddr_PORT_2.Name = "_txtIPAddr_PORT_2"
        Me._txtIPAddr_PORT_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_PORT_2.Size = New System.Drawing.Size(51, 21)
        Me._txtIPAddr_PORT_2.TabIndex = 306
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(3, 206)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(97, 17)
        Me.Label18.TabIndex = 305
        Me.Label18.Text = "Subnet Mask"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(3, 164)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(97, 17)
        Me.Label19.TabIndex = 304
        Me.Label19.Text = "Port"
        '
        '_txtMAC_2
        '
        Me._txtMAC_2.AcceptsReturn = True
        Me._txtMAC_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtMAC_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMAC_2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me._txtMAC_2.Location = New System.Drawing.Point(5, 60)
        Me._txtMAC_2.Margin = New System.Windows.Forms.Padding(2)
        Me._txtMAC_2.MaxLength = 0
        Me._txtMAC_2.Name = "_txtMAC_2"
        Me._txtMAC_2.ReadOnly = True
        Me._txtMAC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMAC_2.Size = New System.Drawing.Size(65, 21)
        Me._txtMAC_2.TabIndex = 77
        Me._txtMAC_2.TabStop = False
        Me._txtMAC_2.Text = "D00AAB"
        Me._txtMAC_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdPing_2
        '
        Me._cmdPing_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdPing_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdPing_2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdPing_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdPing_2.Location = New System.Drawing.Point(55, 298)
        Me._cmdPing_2.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdPing_2.Name = "_cmdPing_2"
        Me._cmdPing_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdPing_2.Size = New System.Drawing.Size(45, 29)
        Me._cmdPing_2.TabIndex = 6
        Me._cmdPing_2.Text = "Ping"
        Me._cmdPing_2.UseVisualStyleBackColor = False
        '
        '_cmdSet_IP_2
        '
        Me._cmdSet_IP_2.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSet_IP_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSet_IP_2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSet_IP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSet_IP_2.Location = New System.Drawing.Point(6, 298)
        Me._cmdSet_IP_2.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdSet_IP_2.Name = "_cmdSet_IP_2"
        Me._cmdSet_IP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSet_IP_2.Size = New System.Drawing.Size(45, 29)
        Me._cmdSet_IP_2.TabIndex = 5
        Me._cmdSet_IP_2.Text = "Set"
        Me._cmdSet_IP_2.UseVisualStyleBackColor = False
        '
        '_txtIPAddr_IP_2
        '
        Me._txtIPAddr_IP_2.AcceptsReturn = True
        Me._txtIPAddr_IP_2.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_IP_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_IP_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_IP_2.Location = New System.Drawing.Point(6, 134)
        Me._txtIPAddr_IP_2.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_IP_2.MaxLength = 15
        Me._txtIPAddr_IP_2.Name = "_txtIPAddr_IP_2"
        Me._txtIPAddr_IP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_IP_2.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_IP_2.TabIndex = 4
        '
        '_txtIPAddr_MCAddr_20
        '
        Me._txtIPAddr_MCAddr_20.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_20.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_MCAddr_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_MCAddr_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_MCAddr_20.Location = New System.Drawing.Point(19, 85)
        Me._txtIPAddr_MCAddr_20.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_MCAddr_20.MaxLength = 3
        Me._txtIPAddr_MCAddr_20.Name = "_txtIPAddr_MCAddr_20"
        Me._txtIPAddr_MCAddr_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_MCAddr_20.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_20.TabIndex = 3
        Me._txtIPAddr_MCAddr_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_chkSlot_IP_2
        '
        Me._chkSlot_IP_2.BackColor = System.Drawing.SystemColors.Control
        Me._chkSlot_IP_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkSlot_IP_2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkSlot_IP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkSlot_IP_2.Location = New System.Drawing.Point(7, 14)
        Me._chkSlot_IP_2.Margin = New System.Windows.Forms.Padding(2)
        Me._chkSlot_IP_2.Name = "_chkSlot_IP_2"
        Me._chkSlot_IP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkSlot_IP_2.Size = New System.Drawing.Size(90, 21)
        Me._chkSlot_IP_2.TabIndex = 2
        Me._chkSlot_IP_2.Text = "SLOT 3"
        Me._chkSlot_IP_2.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(3, 118)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(97, 17)
        Me.Label21.TabIndex = 45
        Me.Label21.Text = "IP Address"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(3, 40)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(97, 17)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "MAC Address"
        '
        '_frmIP_3
        '
        Me._frmIP_3.BackColor = System.Drawing.SystemColors.Control
        Me._frmIP_3.Controls.Add(Me.Label15)
        Me._frmIP_3.Controls.Add(Me._txtIPAddr_MCAddr_31)
        Me._frmIP_3.Controls.Add(Me._cmdCchk_3)
        Me._frmIP_3.Controls.Add(Me._txtIPAddr_GW_3)
        Me._frmIP_3.Controls.Add(Me.Label29)
        Me._frmIP_3.Controls.Add(Me._txtIPAddr_SUB_3)
        Me._frmIP_3.Controls.Add(Me._txtIPAddr_PORT_3)
        Me._frmIP_3.Controls.Add(Me.Label30)
        Me._frmIP_3.Controls.Add(Me.Label31)
        Me._frmIP_3.Controls.Add(Me._txtMAC_3)
        Me._frmIP_3.Controls.Add(Me._cmdPing_3)
        Me._frmIP_3.Controls.Add(Me._cmdSet_IP_3)
        Me._frmIP_3.Controls.Add(Me._txtIPAddr_IP_3)
        Me._frmIP_3.Controls.Add(Me._txtIPAddr_MCAddr_30)
        Me._frmIP_3.Controls.Add(Me._chkSlot_IP_3)
        Me._frmIP_3.Controls.Add(Me.Label33)
        Me._frmIP_3.Controls.Add(Me.Label34)
        Me._frmIP_3.Controls.Add(Me._labUnit_3)
        Me._frmIP_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmIP_3.Location = New System.Drawing.Point(328, 52)
        Me._frmIP_3.Margin = New System.Windows.Forms.Padding(2)
        Me._frmIP_3.Name = "_frmIP_3"
        Me._frmIP_3.Padding = New System.Windows.Forms.Padding(0)
        Me._frmIP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmIP_3.Size = New System.Drawing.Size(105, 339)
        Me._frmIP_3.TabIndex = 344
        Me._frmIP_3.TabStop = False
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(74, 63)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(14, 14)
        Me.Label15.TabIndex = 346
        Me.Label15.Text = "-"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtIPAddr_MCAddr_31
        '
        Me._txtIPAddr_MCAddr_31.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_31.Location = New System.Drawing.Point(67, 85)
        Me._txtIPAddr_MCAddr_31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me._txtIPAddr_MCAddr_31.MaxLength = 3
        Me._txtIPAddr_MCAddr_31.Name = "_txtIPAddr_MCAddr_31"
        Me._txtIPAddr_MCAddr_31.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_31.TabIndex = 345
        Me._txtIPAddr_MCAddr_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdCchk_3
        '
        Me._cmdCchk_3.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCchk_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCchk_3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCchk_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdCchk_3.Location = New System.Drawing.Point(6, 328)
        Me._cmdCchk_3.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdCchk_3.Name = "_cmdCchk_3"
        Me._cmdCchk_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCchk_3.Size = New System.Drawing.Size(94, 29)
        Me._cmdCchk_3.TabIndex = 344
        Me._cmdCchk_3.Text = "ComCheck"
        Me._cmdCchk_3.UseVisualStyleBackColor = False
        Me._cmdCchk_3.Visible = False
        '
        '_txtIPAddr_GW_3
        '
        Me._txtIPAddr_GW_3.AcceptsReturn = True
        Me._txtIPAddr_GW_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_GW_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_GW_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_GW_3.Location = New System.Drawing.Point(6, 266)
        Me._txtIPAddr_GW_3.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_GW_3.MaxLength = 15
        Me._txtIPAddr_GW_3.Name = "_txtIPAddr_GW_3"
        Me._txtIPAddr_GW_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_GW_3.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_GW_3.TabIndex = 309
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(3, 248)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(97, 17)
        Me.Label29.TabIndex = 308
        Me.Label29.Text = "GateWay"
        '
        '_txtIPAddr_SUB_3
        '
        Me._txtIPAddr_SUB_3.AcceptsReturn = True
        Me._txtIPAddr_SUB_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_SUB_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_SUB_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_SUB_3.Location = New System.Drawing.Point(6, 221)
        Me._txtIPAddr_SUB_3.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_SUB_3.MaxLength = 15
        Me._txtIPAddr_SUB_3.Name = "_txtIPAddr_SUB_3"
        Me._txtIPAddr_SUB_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_SUB_3.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_SUB_3.TabIndex = 307
        '
        '_txtIPAddr_PORT_3
        '
        Me._txtIPAddr_PORT_3.AcceptsReturn = True
        Me._txtIPAddr_PORT_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_PORT_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_PORT_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_PORT_3.Location = New System.Drawing.Point(6, 181)
        Me._txtIPAddr_PORT_3.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_PORT_3.MaxLength = 4
        Me._txtIPAddr_PORT_3.Name = "_txtIPAddr_PORT_3"
        Me._txtIPAddr_PORT_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_PORT_3.Size = New System.Drawing.Size(51, 21)
        Me._txtIPAddr_PORT_3.TabIndex = 306
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(3, 206)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(97, 17)
        Me.Label30.TabIndex = 305
        Me.Label30.Text = "Subnet Mask"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(3, 164)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(97, 17)
        Me.Label31.TabIndex = 304
        Me.Label31.Text = "Port"
        '
        '_txtMAC_3
        '
        Me._txtMAC_3.AcceptsReturn = True
        Me._txtMAC_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtMAC_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMAC_3.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me._txtMAC_3.Location = New System.Drawing.Point(5, 60)
        Me._txtMAC_3.Margin = New System.Windows.Forms.Padding(2)
        Me._txtMAC_3.MaxLength = 0
        Me._txtMAC_3.Name = "_txtMAC_3"
        Me._txtMAC_3.ReadOnly = True
        Me._txtMAC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMAC_3.Size = New System.Drawing.Size(65, 21)
        Me._txtMAC_3.TabIndex = 77
        Me._txtMAC_3.TabStop = False
        Me._txtMAC_3.Text = "D00AAB"
        Me._txtMAC_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdPing_3
        '
        Me._cmdPing_3.BackColor = System.Drawing.SystemColors.Control
        Me._cmdPing_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdPing_3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdPing_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdPing_3.Location = New System.Drawing.Point(55, 298)
        Me._cmdPing_3.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdPing_3.Name = "_cmdPing_3"
        Me._cmdPing_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdPing_3.Size = New System.Drawing.Size(45, 29)
        Me._cmdPing_3.TabIndex = 6
        Me._cmdPing_3.Text = "Ping"
        Me._cmdPing_3.UseVisualStyleBackColor = False
        '
        '_cmdSet_IP_3
        '
        Me._cmdSet_IP_3.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSet_IP_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSet_IP_3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSet_IP_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSet_IP_3.Location = New System.Drawing.Point(6, 298)
        Me._cmdSet_IP_3.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdSet_IP_3.Name = "_cmdSet_IP_3"
        Me._cmdSet_IP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSet_IP_3.Size = New System.Drawing.Size(45, 29)
        Me._cmdSet_IP_3.TabIndex = 5
        Me._cmdSet_IP_3.Text = "Set"
        Me._cmdSet_IP_3.UseVisualStyleBackColor = False
        '
        '_txtIPAddr_IP_3
        '
        Me._txtIPAddr_IP_3.AcceptsReturn = True
        Me._txtIPAddr_IP_3.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_IP_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_IP_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_IP_3.Location = New System.Drawing.Point(6, 134)
        Me._txtIPAddr_IP_3.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_IP_3.MaxLength = 15
        Me._txtIPAddr_IP_3.Name = "_txtIPAddr_IP_3"
        Me._txtIPAddr_IP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_IP_3.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_IP_3.TabIndex = 4
        '
        '_txtIPAddr_MCAddr_30
        '
        Me._txtIPAddr_MCAddr_30.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_30.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_MCAddr_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_MCAddr_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_MCAddr_30.Location = New System.Drawing.Point(19, 85)
        Me._txtIPAddr_MCAddr_30.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_MCAddr_30.MaxLength = 3
        Me._txtIPAddr_MCAddr_30.Name = "_txtIPAddr_MCAddr_30"
        Me._txtIPAddr_MCAddr_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_MCAddr_30.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_30.TabIndex = 3
        Me._txtIPAddr_MCAddr_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_chkSlot_IP_3
        '
        Me._chkSlot_IP_3.BackColor = System.Drawing.SystemColors.Control
        Me._chkSlot_IP_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkSlot_IP_3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkSlot_IP_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkSlot_IP_3.Location = New System.Drawing.Point(7, 14)
        Me._chkSlot_IP_3.Margin = New System.Windows.Forms.Padding(2)
        Me._chkSlot_IP_3.Name = "_chkSlot_IP_3"
        Me._chkSlot_IP_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkSlot_IP_3.Size = New System.Drawing.Size(90, 21)
        Me._chkSlot_IP_3.TabIndex = 2
        Me._chkSlot_IP_3.Text = "SLOT 4"
        Me._chkSlot_IP_3.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(3, 118)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(97, 17)
        Me.Label33.TabIndex = 45
        Me.Label33.Text = "IP Address"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(4, 40)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(97, 17)
        Me.Label34.TabIndex = 44
        Me.Label34.Text = "MAC Address"
        '
        '_frmIP_4
        '
        Me._frmIP_4.BackColor = System.Drawing.SystemColors.Control
        Me._frmIP_4.Controls.Add(Me.Label16)
        Me._frmIP_4.Controls.Add(Me._txtIPAddr_MCAddr_41)
        Me._frmIP_4.Controls.Add(Me._cmdCchk_4)
        Me._frmIP_4.Controls.Add(Me._txtIPAddr_GW_4)
        Me._frmIP_4.Controls.Add(Me.Label35)
        Me._frmIP_4.Controls.Add(Me._txtIPAddr_SUB_4)
        Me._frmIP_4.Controls.Add(Me._txtIPAddr_PORT_4)
        Me._frmIP_4.Controls.Add(Me.Label36)
        Me._frmIP_4.Controls.Add(Me.Label37)
        Me._frmIP_4.Controls.Add(Me._txtMAC_4)
        Me._frmIP_4.Controls.Add(Me._cmdPing_4)
        Me._frmIP_4.Controls.Add(Me._cmdSet_IP_4)
        Me._frmIP_4.Controls.Add(Me._txtIPAddr_IP_4)
        Me._frmIP_4.Controls.Add(Me._txtIPAddr_MCAddr_40)
        Me._frmIP_4.Controls.Add(Me._chkSlot_IP_4)
        Me._frmIP_4.Controls.Add(Me.Label39)
        Me._frmIP_4.Controls.Add(Me.Label40)
        Me._frmIP_4.Controls.Add(Me._labUnit_4)
        Me._frmIP_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmIP_4.Location = New System.Drawing.Point(435, 52)
        Me._frmIP_4.Margin = New System.Windows.Forms.Padding(2)
        Me._frmIP_4.Name = "_frmIP_4"
        Me._frmIP_4.Padding = New System.Windows.Forms.Padding(0)
        Me._frmIP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmIP_4.Size = New System.Drawing.Size(105, 339)
        Me._frmIP_4.TabIndex = 345
        Me._frmIP_4.TabStop = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(74, 63)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(14, 14)
        Me.Label16.TabIndex = 358
        Me.Label16.Text = "-"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtIPAddr_MCAddr_41
        '
        Me._txtIPAddr_MCAddr_41.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_41.Location = New System.Drawing.Point(67, 85)
        Me._txtIPAddr_MCAddr_41.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me._txtIPAddr_MCAddr_41.MaxLength = 3
        Me._txtIPAddr_MCAddr_41.Name = "_txtIPAddr_MCAddr_41"
        Me._txtIPAddr_MCAddr_41.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_41.TabIndex = 357
        Me._txtIPAddr_MCAddr_41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdCchk_4
        '
        Me._cmdCchk_4.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCchk_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCchk_4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCchk_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdCchk_4.Location = New System.Drawing.Point(6, 328)
        Me._cmdCchk_4.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdCchk_4.Name = "_cmdCchk_4"
        Me._cmdCchk_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCchk_4.Size = New System.Drawing.Size(94, 29)
        Me._cmdCchk_4.TabIndex = 356
        Me._cmdCchk_4.Text = "ComCheck"
        Me._cmdCchk_4.UseVisualStyleBackColor = False
        Me._cmdCchk_4.Visible = False
        '
        '_txtIPAddr_GW_4
        '
        Me._txtIPAddr_GW_4.AcceptsReturn = True
        Me._txtIPAddr_GW_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_GW_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_GW_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_GW_4.Location = New System.Drawing.Point(6, 266)
        Me._txtIPAddr_GW_4.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_GW_4.MaxLength = 15
        Me._txtIPAddr_GW_4.Name = "_txtIPAddr_GW_4"
        Me._txtIPAddr_GW_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_GW_4.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_GW_4.TabIndex = 309
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(3, 248)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(97, 17)
        Me.Label35.TabIndex = 308
        Me.Label35.Text = "GateWay"
        '
        '_txtIPAddr_SUB_4
        '
        Me._txtIPAddr_SUB_4.AcceptsReturn = True
        Me._txtIPAddr_SUB_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_SUB_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_SUB_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_SUB_4.Location = New System.Drawing.Point(6, 221)
        Me._txtIPAddr_SUB_4.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_SUB_4.MaxLength = 15
        Me._txtIPAddr_SUB_4.Name = "_txtIPAddr_SUB_4"
        Me._txtIPAddr_SUB_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_SUB_4.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_SUB_4.TabIndex = 307
        '
        '_txtIPAddr_PORT_4
        '
        Me._txtIPAddr_PORT_4.AcceptsReturn = True
        Me._txtIPAddr_PORT_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_PORT_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_PORT_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_PORT_4.Location = New System.Drawing.Point(6, 181)
        Me._txtIPAddr_PORT_4.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_PORT_4.MaxLength = 4
        Me._txtIPAddr_PORT_4.Name = "_txtIPAddr_PORT_4"
        Me._txtIPAddr_PORT_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_PORT_4.Size = New System.Drawing.Size(51, 21)
        Me._txtIPAddr_PORT_4.TabIndex = 306
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(3, 206)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(97, 17)
        Me.Label36.TabIndex = 305
        Me.Label36.Text = "Subnet Mask"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(3, 164)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(97, 17)
        Me.Label37.TabIndex = 304
        Me.Label37.Text = "Port"
        '
        '_txtMAC_4
        '
        Me._txtMAC_4.AcceptsReturn = True
        Me._txtMAC_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtMAC_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMAC_4.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me._txtMAC_4.Location = New System.Drawing.Point(5, 60)
        Me._txtMAC_4.Margin = New System.Windows.Forms.Padding(2)
        Me._txtMAC_4.MaxLength = 0
        Me._txtMAC_4.Name = "_txtMAC_4"
        Me._txtMAC_4.ReadOnly = True
        Me._txtMAC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMAC_4.Size = New System.Drawing.Size(65, 21)
        Me._txtMAC_4.TabIndex = 77
        Me._txtMAC_4.TabStop = False
        Me._txtMAC_4.Text = "D00AAB"
        Me._txtMAC_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdPing_4
        '
        Me._cmdPing_4.BackColor = System.Drawing.SystemColors.Control
        Me._cmdPing_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdPing_4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdPing_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdPing_4.Location = New System.Drawing.Point(55, 298)
        Me._cmdPing_4.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdPing_4.Name = "_cmdPing_4"
        Me._cmdPing_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdPing_4.Size = New System.Drawing.Size(45, 29)
        Me._cmdPing_4.TabIndex = 6
        Me._cmdPing_4.Text = "Ping"
        Me._cmdPing_4.UseVisualStyleBackColor = False
        '
        '_cmdSet_IP_4
        '
        Me._cmdSet_IP_4.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSet_IP_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSet_IP_4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSet_IP_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSet_IP_4.Location = New System.Drawing.Point(6, 298)
        Me._cmdSet_IP_4.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdSet_IP_4.Name = "_cmdSet_IP_4"
        Me._cmdSet_IP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSet_IP_4.Size = New System.Drawing.Size(45, 29)
        Me._cmdSet_IP_4.TabIndex = 5
        Me._cmdSet_IP_4.Text = "Set"
        Me._cmdSet_IP_4.UseVisualStyleBackColor = False
        '
        '_txtIPAddr_IP_4
        '
        Me._txtIPAddr_IP_4.AcceptsReturn = True
        Me._txtIPAddr_IP_4.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_IP_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_IP_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_IP_4.Location = New System.Drawing.Point(6, 134)
        Me._txtIPAddr_IP_4.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_IP_4.MaxLength = 15
        Me._txtIPAddr_IP_4.Name = "_txtIPAddr_IP_4"
        Me._txtIPAddr_IP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_IP_4.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_IP_4.TabIndex = 4
        '
        '_txtIPAddr_MCAddr_40
        '
        Me._txtIPAddr_MCAddr_40.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_40.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_MCAddr_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_MCAddr_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_MCAddr_40.Location = New System.Drawing.Point(19, 85)
        Me._txtIPAddr_MCAddr_40.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_MCAddr_40.MaxLength = 3
        Me._txtIPAddr_MCAddr_40.Name = "_txtIPAddr_MCAddr_40"
        Me._txtIPAddr_MCAddr_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_MCAddr_40.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_40.TabIndex = 3
        Me._txtIPAddr_MCAddr_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_chkSlot_IP_4
        '
        Me._chkSlot_IP_4.BackColor = System.Drawing.SystemColors.Control
        Me._chkSlot_IP_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkSlot_IP_4.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkSlot_IP_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkSlot_IP_4.Location = New System.Drawing.Point(7, 14)
        Me._chkSlot_IP_4.Margin = New System.Windows.Forms.Padding(2)
        Me._chkSlot_IP_4.Name = "_chkSlot_IP_4"
        Me._chkSlot_IP_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkSlot_IP_4.Size = New System.Drawing.Size(90, 21)
        Me._chkSlot_IP_4.TabIndex = 2
        Me._chkSlot_IP_4.Text = "SLOT 5"
        Me._chkSlot_IP_4.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(3, 118)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(97, 17)
        Me.Label39.TabIndex = 45
        Me.Label39.Text = "IP Address"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(3, 40)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(97, 17)
        Me.Label40.TabIndex = 44
        Me.Label40.Text = "MAC Address"
        '
        '_frmIP_5
        '
        Me._frmIP_5.BackColor = System.Drawing.SystemColors.Control
        Me._frmIP_5.Controls.Add(Me.Label20)
        Me._frmIP_5.Controls.Add(Me._txtIPAddr_MCAddr_51)
        Me._frmIP_5.Controls.Add(Me._cmdCchk_5)
        Me._frmIP_5.Controls.Add(Me._txtIPAddr_GW_5)
        Me._frmIP_5.Controls.Add(Me.Label41)
        Me._frmIP_5.Controls.Add(Me._txtIPAddr_SUB_5)
        Me._frmIP_5.Controls.Add(Me._txtIPAddr_PORT_5)
        Me._frmIP_5.Controls.Add(Me.Label42)
        Me._frmIP_5.Controls.Add(Me.Label43)
        Me._frmIP_5.Controls.Add(Me._txtMAC_5)
        Me._frmIP_5.Controls.Add(Me._cmdPing_5)
        Me._frmIP_5.Controls.Add(Me._cmdSet_IP_5)
        Me._frmIP_5.Controls.Add(Me._txtIPAddr_IP_5)
        Me._frmIP_5.Controls.Add(Me._txtIPAddr_MCAddr_50)
        Me._frmIP_5.Controls.Add(Me._chkSlot_IP_5)
        Me._frmIP_5.Controls.Add(Me.Label45)
        Me._frmIP_5.Controls.Add(Me._labUnit_5)
        Me._frmIP_5.Controls.Add(Me.Label46)
        Me._frmIP_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmIP_5.Location = New System.Drawing.Point(542, 52)
        Me._frmIP_5.Margin = New System.Windows.Forms.Padding(2)
        Me._frmIP_5.Name = "_frmIP_5"
        Me._frmIP_5.Padding = New System.Windows.Forms.Padding(0)
        Me._frmIP_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmIP_5.Size = New System.Drawing.Size(105, 339)
        Me._frmIP_5.TabIndex = 346
        Me._frmIP_5.TabStop = False
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(74, 63)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(14, 14)
        Me.Label20.TabIndex = 359
        Me.Label20.Text = "-"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtIPAddr_MCAddr_51
        '
        Me._txtIPAddr_MCAddr_51.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_51.Location = New System.Drawing.Point(67, 85)
        Me._txtIPAddr_MCAddr_51.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me._txtIPAddr_MCAddr_51.MaxLength = 3
        Me._txtIPAddr_MCAddr_51.Name = "_txtIPAddr_MCAddr_51"
        Me._txtIPAddr_MCAddr_51.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_51.TabIndex = 358
        Me._txtIPAddr_MCAddr_51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdCchk_5
        '
        Me._cmdCchk_5.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCchk_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCchk_5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCchk_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdCchk_5.Location = New System.Drawing.Point(6, 328)
        Me._cmdCchk_5.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdCchk_5.Name = "_cmdCchk_5"
        Me._cmdCchk_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCchk_5.Size = New System.Drawing.Size(94, 29)
        Me._cmdCchk_5.TabIndex = 357
        Me._cmdCchk_5.Text = "ComCheck"
        Me._cmdCchk_5.UseVisualStyleBackColor = False
        Me._cmdCchk_5.Visible = False
        '
        '_txtIPAddr_GW_5
        '
        Me._txtIPAddr_GW_5.AcceptsReturn = True
        Me._txtIPAddr_GW_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_GW_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_GW_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_GW_5.Location = New System.Drawing.Point(6, 266)
        Me._txtIPAddr_GW_5.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_GW_5.MaxLength = 15
        Me._txtIPAddr_GW_5.Name = "_txtIPAddr_GW_5"
        Me._txtIPAddr_GW_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_GW_5.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_GW_5.TabIndex = 309
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(3, 248)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(97, 17)
        Me.Label41.TabIndex = 308
        Me.Label41.Text = "GateWay"
        '
        '_txtIPAddr_SUB_5
        '
        Me._txtIPAddr_SUB_5.AcceptsReturn = True
        Me._txtIPAddr_SUB_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_SUB_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_SUB_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_SUB_5.Location = New System.Drawing.Point(6, 221)
        Me._txtIPAddr_SUB_5.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_SUB_5.MaxLength = 15
        Me._txtIPAddr_SUB_5.Name = "_txtIPAddr_SUB_5"
        Me._txtIPAddr_SUB_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_SUB_5.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_SUB_5.TabIndex = 307
        '
        '_txtIPAddr_PORT_5
        '
        Me._txtIPAddr_PORT_5.AcceptsReturn = True
        Me._txtIPAddr_PORT_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_PORT_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_PORT_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_PORT_5.Location = New System.Drawing.Point(6, 181)
        Me._txtIPAddr_PORT_5.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_PORT_5.MaxLength = 4
        Me._txtIPAddr_PORT_5.Name = "_txtIPAddr_PORT_5"
        Me._txtIPAddr_PORT_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_PORT_5.Size = New System.Drawing.Size(51, 21)
        Me._txtIPAddr_PORT_5.TabIndex = 306
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(3, 206)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(97, 17)
        Me.Label42.TabIndex = 305
        Me.Label42.Text = "Subnet Mask"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(3, 164)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(97, 17)
        Me.Label43.TabIndex = 304
        Me.Label43.Text = "Port"
        '
        '_txtMAC_5
        '
        Me._txtMAC_5.AcceptsReturn = True
        Me._txtMAC_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtMAC_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMAC_5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me._txtMAC_5.Location = New System.Drawing.Point(5, 60)
        Me._txtMAC_5.Margin = New System.Windows.Forms.Padding(2)
        Me._txtMAC_5.MaxLength = 0
        Me._txtMAC_5.Name = "_txtMAC_5"
        Me._txtMAC_5.ReadOnly = True
        Me._txtMAC_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMAC_5.Size = New System.Drawing.Size(65, 21)
        Me._txtMAC_5.TabIndex = 77
        Me._txtMAC_5.TabStop = False
        Me._txtMAC_5.Text = "D00AAB"
        Me._txtMAC_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdPing_5
        '
        Me._cmdPing_5.BackColor = System.Drawing.SystemColors.Control
        Me._cmdPing_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdPing_5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdPing_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdPing_5.Location = New System.Drawing.Point(55, 298)
        Me._cmdPing_5.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdPing_5.Name = "_cmdPing_5"
        Me._cmdPing_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdPing_5.Size = New System.Drawing.Size(45, 29)
        Me._cmdPing_5.TabIndex = 6
        Me._cmdPing_5.Text = "Ping"
        Me._cmdPing_5.UseVisualStyleBackColor = False
        '
        '_cmdSet_IP_5
        '
        Me._cmdSet_IP_5.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSet_IP_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSet_IP_5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSet_IP_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSet_IP_5.Location = New System.Drawing.Point(6, 298)
        Me._cmdSet_IP_5.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdSet_IP_5.Name = "_cmdSet_IP_5"
        Me._cmdSet_IP_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSet_IP_5.Size = New System.Drawing.Size(45, 29)
        Me._cmdSet_IP_5.TabIndex = 5
        Me._cmdSet_IP_5.Text = "Set"
        Me._cmdSet_IP_5.UseVisualStyleBackColor = False
        '
        '_txtIPAddr_IP_5
        '
        Me._txtIPAddr_IP_5.AcceptsReturn = True
        Me._txtIPAddr_IP_5.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_IP_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_IP_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_IP_5.Location = New System.Drawing.Point(6, 134)
        Me._txtIPAddr_IP_5.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_IP_5.MaxLength = 15
        Me._txtIPAddr_IP_5.Name = "_txtIPAddr_IP_5"
        Me._txtIPAddr_IP_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_IP_5.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_IP_5.TabIndex = 4
        '
        '_txtIPAddr_MCAddr_50
        '
        Me._txtIPAddr_MCAddr_50.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_50.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_MCAddr_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_MCAddr_50.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_MCAddr_50.Location = New System.Drawing.Point(19, 85)
        Me._txtIPAddr_MCAddr_50.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_MCAddr_50.MaxLength = 3
        Me._txtIPAddr_MCAddr_50.Name = "_txtIPAddr_MCAddr_50"
        Me._txtIPAddr_MCAddr_50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_MCAddr_50.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_50.TabIndex = 3
        Me._txtIPAddr_MCAddr_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_chkSlot_IP_5
        '
        Me._chkSlot_IP_5.BackColor = System.Drawing.SystemColors.Control
        Me._chkSlot_IP_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkSlot_IP_5.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkSlot_IP_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkSlot_IP_5.Location = New System.Drawing.Point(7, 14)
        Me._chkSlot_IP_5.Margin = New System.Windows.Forms.Padding(2)
        Me._chkSlot_IP_5.Name = "_chkSlot_IP_5"
        Me._chkSlot_IP_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkSlot_IP_5.Size = New System.Drawing.Size(90, 21)
        Me._chkSlot_IP_5.TabIndex = 2
        Me._chkSlot_IP_5.Text = "SLOT 6"
        Me._chkSlot_IP_5.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(3, 118)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(97, 17)
        Me.Label45.TabIndex = 45
        Me.Label45.Text = "IP Address"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(3, 40)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(97, 17)
        Me.Label46.TabIndex = 44
        Me.Label46.Text = "MAC Address"
        '
        '_frmIP_6
        '
        Me._frmIP_6.BackColor = System.Drawing.SystemColors.Control
        Me._frmIP_6.Controls.Add(Me.Label23)
        Me._frmIP_6.Controls.Add(Me.Label8)
        Me._frmIP_6.Controls.Add(Me._txtIPAddr_MCAddr_61)
        Me._frmIP_6.Controls.Add(Me._cmdCchk_6)
        Me._frmIP_6.Controls.Add(Me._txtIPAddr_GW_6)
        Me._frmIP_6.Controls.Add(Me.Label53)
        Me._frmIP_6.Controls.Add(Me._txtIPAddr_SUB_6)
        Me._frmIP_6.Controls.Add(Me._txtIPAddr_PORT_6)
        Me._frmIP_6.Controls.Add(Me.Label54)
        Me._frmIP_6.Controls.Add(Me.Label55)
        Me._frmIP_6.Controls.Add(Me._txtMAC_6)
        Me._frmIP_6.Controls.Add(Me._cmdPing_6)
        Me._frmIP_6.Controls.Add(Me._cmdSet_IP_6)
        Me._frmIP_6.Controls.Add(Me._txtIPAddr_IP_6)
        Me._frmIP_6.Controls.Add(Me._txtIPAddr_MCAddr_60)
        Me._frmIP_6.Controls.Add(Me._chkSlot_IP_6)
        Me._frmIP_6.Controls.Add(Me.Label57)
        Me._frmIP_6.Controls.Add(Me.Label58)
        Me._frmIP_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmIP_6.Location = New System.Drawing.Point(649, 52)
        Me._frmIP_6.Margin = New System.Windows.Forms.Padding(2)
        Me._frmIP_6.Name = "_frmIP_6"
        Me._frmIP_6.Padding = New System.Windows.Forms.Padding(0)
        Me._frmIP_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmIP_6.Size = New System.Drawing.Size(105, 339)
        Me._frmIP_6.TabIndex = 347
        Me._frmIP_6.TabStop = False
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(74, 63)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(14, 14)
        Me.Label23.TabIndex = 362
        Me.Label23.Text = "-"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(52, 86)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(14, 14)
        Me.Label8.TabIndex = 361
        Me.Label8.Text = "-"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtIPAddr_MCAddr_61
        '
        Me._txtIPAddr_MCAddr_61.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_61.Location = New System.Drawing.Point(67, 85)
        Me._txtIPAddr_MCAddr_61.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me._txtIPAddr_MCAddr_61.MaxLength = 3
        Me._txtIPAddr_MCAddr_61.Name = "_txtIPAddr_MCAddr_61"
        Me._txtIPAddr_MCAddr_61.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_61.TabIndex = 360
        Me._txtIPAddr_MCAddr_61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdCchk_6
        '
        Me._cmdCchk_6.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCchk_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCchk_6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCchk_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdCchk_6.Location = New System.Drawing.Point(6, 328)
        Me._cmdCchk_6.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdCchk_6.Name = "_cmdCchk_6"
        Me._cmdCchk_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCchk_6.Size = New System.Drawing.Size(94, 29)
        Me._cmdCchk_6.TabIndex = 358
        Me._cmdCchk_6.Text = "ComCheck"
        Me._cmdCchk_6.UseVisualStyleBackColor = False
        Me._cmdCchk_6.Visible = False
        '
        '_txtIPAddr_GW_6
        '
        Me._txtIPAddr_GW_6.AcceptsReturn = True
        Me._txtIPAddr_GW_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_GW_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_GW_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_GW_6.Location = New System.Drawing.Point(6, 266)
        Me._txtIPAddr_GW_6.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_GW_6.MaxLength = 15
        Me._txtIPAddr_GW_6.Name = "_txtIPAddr_GW_6"
        Me._txtIPAddr_GW_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_GW_6.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_GW_6.TabIndex = 309
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.SystemColors.Control
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(3, 248)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(97, 17)
        Me.Label53.TabIndex = 308
        Me.Label53.Text = "GateWay"
        '
        '_txtIPAddr_SUB_6
        '
        Me._txtIPAddr_SUB_6.AcceptsReturn = True
        Me._txtIPAddr_SUB_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_SUB_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_SUB_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_SUB_6.Location = New System.Drawing.Point(6, 221)
        Me._txtIPAddr_SUB_6.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_SUB_6.MaxLength = 15
        Me._txtIPAddr_SUB_6.Name = "_txtIPAddr_SUB_6"
        Me._txtIPAddr_SUB_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_SUB_6.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_SUB_6.TabIndex = 307
        '
        '_txtIPAddr_PORT_6
        '
        Me._txtIPAddr_PORT_6.AcceptsReturn = True
        Me._txtIPAddr_PORT_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_PORT_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_PORT_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_PORT_6.Location = New System.Drawing.Point(6, 181)
        Me._txtIPAddr_PORT_6.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_PORT_6.MaxLength = 4
        Me._txtIPAddr_PORT_6.Name = "_txtIPAddr_PORT_6"
        Me._txtIPAddr_PORT_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_PORT_6.Size = New System.Drawing.Size(51, 21)
        Me._txtIPAddr_PORT_6.TabIndex = 306
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.SystemColors.Control
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(3, 206)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(97, 17)
        Me.Label54.TabIndex = 305
        Me.Label54.Text = "Subnet Mask"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.SystemColors.Control
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(3, 164)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(97, 17)
        Me.Label55.TabIndex = 304
        Me.Label55.Text = "Port"
        '
        '_txtMAC_6
        '
        Me._txtMAC_6.AcceptsReturn = True
        Me._txtMAC_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtMAC_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMAC_6.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me._txtMAC_6.Location = New System.Drawing.Point(5, 60)
        Me._txtMAC_6.Margin = New System.Windows.Forms.Padding(2)
        Me._txtMAC_6.MaxLength = 0
        Me._txtMAC_6.Name = "_txtMAC_6"
        Me._txtMAC_6.ReadOnly = True
        Me._txtMAC_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMAC_6.Size = New System.Drawing.Size(65, 21)
        Me._txtMAC_6.TabIndex = 77
        Me._txtMAC_6.TabStop = False
        Me._txtMAC_6.Text = "D00AAB"
        Me._txtMAC_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdPing_6
        '
        Me._cmdPing_6.BackColor = System.Drawing.SystemColors.Control
        Me._cmdPing_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdPing_6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdPing_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdPing_6.Location = New System.Drawing.Point(55, 298)
        Me._cmdPing_6.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdPing_6.Name = "_cmdPing_6"
        Me._cmdPing_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdPing_6.Size = New System.Drawing.Size(45, 29)
        Me._cmdPing_6.TabIndex = 6
        Me._cmdPing_6.Text = "Ping"
        Me._cmdPing_6.UseVisualStyleBackColor = False
        '
        '_cmdSet_IP_6
        '
        Me._cmdSet_IP_6.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSet_IP_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSet_IP_6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSet_IP_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSet_IP_6.Location = New System.Drawing.Point(6, 298)
        Me._cmdSet_IP_6.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdSet_IP_6.Name = "_cmdSet_IP_6"
        Me._cmdSet_IP_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSet_IP_6.Size = New System.Drawing.Size(45, 29)
        Me._cmdSet_IP_6.TabIndex = 5
        Me._cmdSet_IP_6.Text = "Set"
        Me._cmdSet_IP_6.UseVisualStyleBackColor = False
        '
        '_txtIPAddr_IP_6
        '
        Me._txtIPAddr_IP_6.AcceptsReturn = True
        Me._txtIPAddr_IP_6.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_IP_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_IP_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_IP_6.Location = New System.Drawing.Point(6, 134)
        Me._txtIPAddr_IP_6.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_IP_6.MaxLength = 15
        Me._txtIPAddr_IP_6.Name = "_txtIPAddr_IP_6"
        Me._txtIPAddr_IP_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_IP_6.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_IP_6.TabIndex = 4
        '
        '_txtIPAddr_MCAddr_60
        '
        Me._txtIPAddr_MCAddr_60.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_60.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_MCAddr_60.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_MCAddr_60.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_MCAddr_60.Location = New System.Drawing.Point(19, 85)
        Me._txtIPAddr_MCAddr_60.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_MCAddr_60.MaxLength = 3
        Me._txtIPAddr_MCAddr_60.Name = "_txtIPAddr_MCAddr_60"
        Me._txtIPAddr_MCAddr_60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_MCAddr_60.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_60.TabIndex = 3
        Me._txtIPAddr_MCAddr_60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_chkSlot_IP_6
        '
        Me._chkSlot_IP_6.BackColor = System.Drawing.SystemColors.Control
        Me._chkSlot_IP_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkSlot_IP_6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkSlot_IP_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkSlot_IP_6.Location = New System.Drawing.Point(7, 14)
        Me._chkSlot_IP_6.Margin = New System.Windows.Forms.Padding(2)
        Me._chkSlot_IP_6.Name = "_chkSlot_IP_6"
        Me._chkSlot_IP_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkSlot_IP_6.Size = New System.Drawing.Size(90, 21)
        Me._chkSlot_IP_6.TabIndex = 2
        Me._chkSlot_IP_6.Text = "SLOT 7"
        Me._chkSlot_IP_6.UseVisualStyleBackColor = False
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.SystemColors.Control
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(3, 118)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(97, 17)
        Me.Label57.TabIndex = 45
        Me.Label57.Text = "IP Address"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.Control
        Me.Label58.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(3, 40)
        Me.Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label58.Size = New System.Drawing.Size(97, 17)
        Me.Label58.TabIndex = 44
        Me.Label58.Text = "MAC Address"
        '
        '_frmIP_7
        '
        Me._frmIP_7.BackColor = System.Drawing.SystemColors.Control
        Me._frmIP_7.Controls.Add(Me.Label24)
        Me._frmIP_7.Controls.Add(Me._txtIPAddr_MCAddr_71)
        Me._frmIP_7.Controls.Add(Me._cmdCchk_7)
        Me._frmIP_7.Controls.Add(Me._txtIPAddr_GW_7)
        Me._frmIP_7.Controls.Add(Me.Label65)
        Me._frmIP_7.Controls.Add(Me._txtIPAddr_SUB_7)
        Me._frmIP_7.Controls.Add(Me._txtIPAddr_PORT_7)
        Me._frmIP_7.Controls.Add(Me.Label66)
        Me._frmIP_7.Controls.Add(Me.Label67)
        Me._frmIP_7.Controls.Add(Me._txtMAC_7)
        Me._frmIP_7.Controls.Add(Me._cmdPing_7)
        Me._frmIP_7.Controls.Add(Me._cmdSet_IP_7)
        Me._frmIP_7.Controls.Add(Me._txtIPAddr_IP_7)
        Me._frmIP_7.Controls.Add(Me._txtIPAddr_MCAddr_70)
        Me._frmIP_7.Controls.Add(Me._chkSlot_IP_7)
        Me._frmIP_7.Controls.Add(Me.Label69)
        Me._frmIP_7.Controls.Add(Me.Label70)
        Me._frmIP_7.Controls.Add(Me._labUnit_6)
        Me._frmIP_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmIP_7.Location = New System.Drawing.Point(756, 52)
        Me._frmIP_7.Margin = New System.Windows.Forms.Padding(2)
        Me._frmIP_7.Name = "_frmIP_7"
        Me._frmIP_7.Padding = New System.Windows.Forms.Padding(0)
        Me._frmIP_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmIP_7.Size = New System.Drawing.Size(105, 339)
        Me._frmIP_7.TabIndex = 348
        Me._frmIP_7.TabStop = False
        '
        'Label24
        '
        Me.Label24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(74, 63)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(14, 14)
        Me.Label24.TabIndex = 361
        Me.Label24.Text = "-"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtIPAddr_MCAddr_71
        '
        Me._txtIPAddr_MCAddr_71.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_71.Location = New System.Drawing.Point(67, 85)
        Me._txtIPAddr_MCAddr_71.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me._txtIPAddr_MCAddr_71.MaxLength = 3
        Me._txtIPAddr_MCAddr_71.Name = "_txtIPAddr_MCAddr_71"
        Me._txtIPAddr_MCAddr_71.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_71.TabIndex = 360
        Me._txtIPAddr_MCAddr_71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdCchk_7
        '
        Me._cmdCchk_7.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCchk_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCchk_7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCchk_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdCchk_7.Location = New System.Drawing.Point(6, 328)
        Me._cmdCchk_7.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdCchk_7.Name = "_cmdCchk_7"
        Me._cmdCchk_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCchk_7.Size = New System.Drawing.Size(94, 29)
        Me._cmdCchk_7.TabIndex = 359
        Me._cmdCchk_7.Text = "ComCheck"
        Me._cmdCchk_7.UseVisualStyleBackColor = False
        Me._cmdCchk_7.Visible = False
        '
        '_txtIPAddr_GW_7
        '
        Me._txtIPAddr_GW_7.AcceptsReturn = True
        Me._txtIPAddr_GW_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_GW_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_GW_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_GW_7.Location = New System.Drawing.Point(6, 266)
        Me._txtIPAddr_GW_7.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_GW_7.MaxLength = 15
        Me._txtIPAddr_GW_7.Name = "_txtIPAddr_GW_7"
        Me._txtIPAddr_GW_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_GW_7.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_GW_7.TabIndex = 309
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.SystemColors.Control
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(3, 248)
        Me.Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(97, 17)
        Me.Label65.TabIndex = 308
        Me.Label65.Text = "GateWay"
        '
        '_txtIPAddr_SUB_7
        '
        Me._txtIPAddr_SUB_7.AcceptsReturn = True
        Me._txtIPAddr_SUB_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_SUB_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_SUB_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_SUB_7.Location = New System.Drawing.Point(6, 221)
        Me._txtIPAddr_SUB_7.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_SUB_7.MaxLength = 15
        Me._txtIPAddr_SUB_7.Name = "_txtIPAddr_SUB_7"
        Me._txtIPAddr_SUB_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_SUB_7.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_SUB_7.TabIndex = 307
        '
        '_txtIPAddr_PORT_7
        '
        Me._txtIPAddr_PORT_7.AcceptsReturn = True
        Me._txtIPAddr_PORT_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_PORT_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_PORT_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_PORT_7.Location = New System.Drawing.Point(6, 181)
        Me._txtIPAddr_PORT_7.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_PORT_7.MaxLength = 4
        Me._txtIPAddr_PORT_7.Name = "_txtIPAddr_PORT_7"
        Me._txtIPAddr_PORT_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_PORT_7.Size = New System.Drawing.Size(51, 21)
        Me._txtIPAddr_PORT_7.TabIndex = 306
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.SystemColors.Control
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(3, 206)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(97, 17)
        Me.Label66.TabIndex = 305
        Me.Label66.Text = "Subnet Mask"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.SystemColors.Control
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(3, 164)
        Me.Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(97, 17)
        Me.Label67.TabIndex = 304
        Me.Label67.Text = "Port"
        '
        '_txtMAC_7
        '
        Me._txtMAC_7.AcceptsReturn = True
        Me._txtMAC_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtMAC_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMAC_7.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me._txtMAC_7.Location = New System.Drawing.Point(5, 60)
        Me._txtMAC_7.Margin = New System.Windows.Forms.Padding(2)
        Me._txtMAC_7.MaxLength = 0
        Me._txtMAC_7.Name = "_txtMAC_7"
        Me._txtMAC_7.ReadOnly = True
        Me._txtMAC_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMAC_7.Size = New System.Drawing.Size(65, 21)
        Me._txtMAC_7.TabIndex = 77
        Me._txtMAC_7.TabStop = False
        Me._txtMAC_7.Text = "D00AAB"
        Me._txtMAC_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdPing_7
        '
        Me._cmdPing_7.BackColor = System.Drawing.SystemColors.Control
        Me._cmdPing_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdPing_7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdPing_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdPing_7.Location = New System.Drawing.Point(55, 298)
        Me._cmdPing_7.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdPing_7.Name = "_cmdPing_7"
        Me._cmdPing_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdPing_7.Size = New System.Drawing.Size(45, 29)
        Me._cmdPing_7.TabIndex = 6
        Me._cmdPing_7.Text = "Ping"
        Me._cmdPing_7.UseVisualStyleBackColor = False
        '
        '_cmdSet_IP_7
        '
        Me._cmdSet_IP_7.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSet_IP_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSet_IP_7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSet_IP_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSet_IP_7.Location = New System.Drawing.Point(6, 298)
        Me._cmdSet_IP_7.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdSet_IP_7.Name = "_cmdSet_IP_7"
        Me._cmdSet_IP_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSet_IP_7.Size = New System.Drawing.Size(45, 29)
        Me._cmdSet_IP_7.TabIndex = 5
        Me._cmdSet_IP_7.Text = "Set"
        Me._cmdSet_IP_7.UseVisualStyleBackColor = False
        '
        '_txtIPAddr_IP_7
        '
        Me._txtIPAddr_IP_7.AcceptsReturn = True
        Me._txtIPAddr_IP_7.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_IP_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_IP_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_IP_7.Location = New System.Drawing.Point(6, 134)
        Me._txtIPAddr_IP_7.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_IP_7.MaxLength = 15
        Me._txtIPAddr_IP_7.Name = "_txtIPAddr_IP_7"
        Me._txtIPAddr_IP_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_IP_7.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_IP_7.TabIndex = 4
        '
        '_txtIPAddr_MCAddr_70
        '
        Me._txtIPAddr_MCAddr_70.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_70.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_MCAddr_70.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_MCAddr_70.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_MCAddr_70.Location = New System.Drawing.Point(19, 85)
        Me._txtIPAddr_MCAddr_70.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_MCAddr_70.MaxLength = 3
        Me._txtIPAddr_MCAddr_70.Name = "_txtIPAddr_MCAddr_70"
        Me._txtIPAddr_MCAddr_70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_MCAddr_70.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_70.TabIndex = 3
        Me._txtIPAddr_MCAddr_70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_chkSlot_IP_7
        '
        Me._chkSlot_IP_7.BackColor = System.Drawing.SystemColors.Control
        Me._chkSlot_IP_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkSlot_IP_7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkSlot_IP_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkSlot_IP_7.Location = New System.Drawing.Point(7, 14)
        Me._chkSlot_IP_7.Margin = New System.Windows.Forms.Padding(2)
        Me._chkSlot_IP_7.Name = "_chkSlot_IP_7"
        Me._chkSlot_IP_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkSlot_IP_7.Size = New System.Drawing.Size(90, 21)
        Me._chkSlot_IP_7.TabIndex = 2
        Me._chkSlot_IP_7.Text = "SLOT 8"
        Me._chkSlot_IP_7.UseVisualStyleBackColor = False
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.SystemColors.Control
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(3, 118)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(97, 17)
        Me.Label69.TabIndex = 45
        Me.Label69.Text = "IP Address"
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.SystemColors.Control
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(3, 41)
        Me.Label70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(97, 17)
        Me.Label70.TabIndex = 44
        Me.Label70.Text = "MAC Address"
        '
        '_frmIP_8
        '
        Me._frmIP_8.BackColor = System.Drawing.SystemColors.Control
        Me._frmIP_8.Controls.Add(Me.Label25)
        Me._frmIP_8.Controls.Add(Me._txtIPAddr_MCAddr_81)
        Me._frmIP_8.Controls.Add(Me.Label11)
        Me._frmIP_8.Controls.Add(Me._cmdCchk_8)
        Me._frmIP_8.Controls.Add(Me._txtIPAddr_GW_8)
        Me._frmIP_8.Controls.Add(Me.Label77)
        Me._frmIP_8.Controls.Add(Me._txtIPAddr_SUB_8)
        Me._frmIP_8.Controls.Add(Me._txtIPAddr_PORT_8)
        Me._frmIP_8.Controls.Add(Me.Label78)
        Me._frmIP_8.Controls.Add(Me.Label79)
        Me._frmIP_8.Controls.Add(Me._txtMAC_8)
        Me._frmIP_8.Controls.Add(Me._cmdPing_8)
        Me._frmIP_8.Controls.Add(Me._cmdSet_IP_8)
        Me._frmIP_8.Controls.Add(Me._txtIPAddr_IP_8)
        Me._frmIP_8.Controls.Add(Me._txtIPAddr_MCAddr_80)
        Me._frmIP_8.Controls.Add(Me._chkSlot_IP_8)
        Me._frmIP_8.Controls.Add(Me.Label81)
        Me._frmIP_8.Controls.Add(Me.Label82)
        Me._frmIP_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._frmIP_8.Location = New System.Drawing.Point(863, 52)
        Me._frmIP_8.Margin = New System.Windows.Forms.Padding(2)
        Me._frmIP_8.Name = "_frmIP_8"
        Me._frmIP_8.Padding = New System.Windows.Forms.Padding(0)
        Me._frmIP_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._frmIP_8.Size = New System.Drawing.Size(105, 339)
        Me._frmIP_8.TabIndex = 349
        Me._frmIP_8.TabStop = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(74, 63)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(14, 14)
        Me.Label25.TabIndex = 363
        Me.Label25.Text = "-"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_txtIPAddr_MCAddr_81
        '
        Me._txtIPAddr_MCAddr_81.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_81.Location = New System.Drawing.Point(67, 85)
        Me._txtIPAddr_MCAddr_81.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me._txtIPAddr_MCAddr_81.MaxLength = 3
        Me._txtIPAddr_MCAddr_81.Name = "_txtIPAddr_MCAddr_81"
        Me._txtIPAddr_MCAddr_81.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_81.TabIndex = 362
        Me._txtIPAddr_MCAddr_81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(52, 86)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(14, 14)
        Me.Label11.TabIndex = 361
        Me.Label11.Text = "-"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_cmdCchk_8
        '
        Me._cmdCchk_8.BackColor = System.Drawing.SystemColors.Control
        Me._cmdCchk_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdCchk_8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdCchk_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdCchk_8.Location = New System.Drawing.Point(6, 328)
        Me._cmdCchk_8.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdCchk_8.Name = "_cmdCchk_8"
        Me._cmdCchk_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdCchk_8.Size = New System.Drawing.Size(94, 29)
        Me._cmdCchk_8.TabIndex = 360
        Me._cmdCchk_8.Text = "ComCheck"
        Me._cmdCchk_8.UseVisualStyleBackColor = False
        Me._cmdCchk_8.Visible = False
        '
        '_txtIPAddr_GW_8
        '
        Me._txtIPAddr_GW_8.AcceptsReturn = True
        Me._txtIPAddr_GW_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_GW_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_GW_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_GW_8.Location = New System.Drawing.Point(6, 266)
        Me._txtIPAddr_GW_8.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_GW_8.MaxLength = 15
        Me._txtIPAddr_GW_8.Name = "_txtIPAddr_GW_8"
        Me._txtIPAddr_GW_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_GW_8.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_GW_8.TabIndex = 309
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.SystemColors.Control
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(3, 248)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label77.Size = New System.Drawing.Size(97, 17)
        Me.Label77.TabIndex = 308
        Me.Label77.Text = "GateWay"
        '
        '_txtIPAddr_SUB_8
        '
        Me._txtIPAddr_SUB_8.AcceptsReturn = True
        Me._txtIPAddr_SUB_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_SUB_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_SUB_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_SUB_8.Location = New System.Drawing.Point(6, 221)
        Me._txtIPAddr_SUB_8.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_SUB_8.MaxLength = 15
        Me._txtIPAddr_SUB_8.Name = "_txtIPAddr_SUB_8"
        Me._txtIPAddr_SUB_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_SUB_8.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_SUB_8.TabIndex = 307
        '
        '_txtIPAddr_PORT_8
        '
        Me._txtIPAddr_PORT_8.AcceptsReturn = True
        Me._txtIPAddr_PORT_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_PORT_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_PORT_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_PORT_8.Location = New System.Drawing.Point(6, 181)
        Me._txtIPAddr_PORT_8.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_PORT_8.MaxLength = 4
        Me._txtIPAddr_PORT_8.Name = "_txtIPAddr_PORT_8"
        Me._txtIPAddr_PORT_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_PORT_8.Size = New System.Drawing.Size(51, 21)
        Me._txtIPAddr_PORT_8.TabIndex = 306
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.SystemColors.Control
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(3, 206)
        Me.Label78.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label78.Size = New System.Drawing.Size(97, 17)
        Me.Label78.TabIndex = 305
        Me.Label78.Text = "Subnet Mask"
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.SystemColors.Control
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(3, 164)
        Me.Label79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label79.Size = New System.Drawing.Size(97, 17)
        Me.Label79.TabIndex = 304
        Me.Label79.Text = "Port"
        '
        '_txtMAC_8
        '
        Me._txtMAC_8.AcceptsReturn = True
        Me._txtMAC_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtMAC_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtMAC_8.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me._txtMAC_8.Location = New System.Drawing.Point(5, 60)
        Me._txtMAC_8.Margin = New System.Windows.Forms.Padding(2)
        Me._txtMAC_8.MaxLength = 0
        Me._txtMAC_8.Name = "_txtMAC_8"
        Me._txtMAC_8.ReadOnly = True
        Me._txtMAC_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtMAC_8.Size = New System.Drawing.Size(65, 21)
        Me._txtMAC_8.TabIndex = 77
        Me._txtMAC_8.TabStop = False
        Me._txtMAC_8.Text = "D00AAB"
        Me._txtMAC_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_cmdPing_8
        '
        Me._cmdPing_8.BackColor = System.Drawing.SystemColors.Control
        Me._cmdPing_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdPing_8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdPing_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdPing_8.Location = New System.Drawing.Point(55, 298)
        Me._cmdPing_8.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdPing_8.Name = "_cmdPing_8"
        Me._cmdPing_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdPing_8.Size = New System.Drawing.Size(45, 29)
        Me._cmdPing_8.TabIndex = 6
        Me._cmdPing_8.Text = "Ping"
        Me._cmdPing_8.UseVisualStyleBackColor = False
        '
        '_cmdSet_IP_8
        '
        Me._cmdSet_IP_8.BackColor = System.Drawing.SystemColors.Control
        Me._cmdSet_IP_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._cmdSet_IP_8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._cmdSet_IP_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._cmdSet_IP_8.Location = New System.Drawing.Point(6, 298)
        Me._cmdSet_IP_8.Margin = New System.Windows.Forms.Padding(2)
        Me._cmdSet_IP_8.Name = "_cmdSet_IP_8"
        Me._cmdSet_IP_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._cmdSet_IP_8.Size = New System.Drawing.Size(45, 29)
        Me._cmdSet_IP_8.TabIndex = 5
        Me._cmdSet_IP_8.Text = "Set"
        Me._cmdSet_IP_8.UseVisualStyleBackColor = False
        '
        '_txtIPAddr_IP_8
        '
        Me._txtIPAddr_IP_8.AcceptsReturn = True
        Me._txtIPAddr_IP_8.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_IP_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_IP_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_IP_8.Location = New System.Drawing.Point(6, 134)
        Me._txtIPAddr_IP_8.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_IP_8.MaxLength = 15
        Me._txtIPAddr_IP_8.Name = "_txtIPAddr_IP_8"
        Me._txtIPAddr_IP_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_IP_8.Size = New System.Drawing.Size(94, 21)
        Me._txtIPAddr_IP_8.TabIndex = 4
        '
        '_txtIPAddr_MCAddr_80
        '
        Me._txtIPAddr_MCAddr_80.AcceptsReturn = True
        Me._txtIPAddr_MCAddr_80.BackColor = System.Drawing.SystemColors.Window
        Me._txtIPAddr_MCAddr_80.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._txtIPAddr_MCAddr_80.ForeColor = System.Drawing.SystemColors.WindowText
        Me._txtIPAddr_MCAddr_80.Location = New System.Drawing.Point(19, 85)
        Me._txtIPAddr_MCAddr_80.Margin = New System.Windows.Forms.Padding(2)
        Me._txtIPAddr_MCAddr_80.MaxLength = 3
        Me._txtIPAddr_MCAddr_80.Name = "_txtIPAddr_MCAddr_80"
        Me._txtIPAddr_MCAddr_80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._txtIPAddr_MCAddr_80.Size = New System.Drawing.Size(32, 21)
        Me._txtIPAddr_MCAddr_80.TabIndex = 3
        Me._txtIPAddr_MCAddr_80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_chkSlot_IP_8
        '
        Me._chkSlot_IP_8.BackColor = System.Drawing.SystemColors.Control
        Me._chkSlot_IP_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._chkSlot_IP_8.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._chkSlot_IP_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._chkSlot_IP_8.Location = New System.Drawing.Point(7, 14)
        Me._chkSlot_IP_8.Margin = New System.Windows.Forms.Padding(2)
        Me._chkSlot_IP_8.Name = "_chkSlot_IP_8"
        Me._chkSlot_IP_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._chkSlot_IP_8.Size = New System.Drawing.Size(90, 21)
        Me._chkSlot_IP_8.TabIndex = 2
        Me._chkSlot_IP_8.Text = "SLOT 9"
        Me._chkSlot_IP_8.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.SystemColors.Control
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(3, 118)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label81.Size = New System.Drawing.Size(97, 17)
        Me.Label81.TabIndex = 45
        Me.Label81.Text = "IP Address"
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.SystemColors.Control
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(3, 41)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label82.Size = New System.Drawing.Size(97, 17)
        Me.Label82.TabIndex = 44
        Me.Label82.Text = "MAC Address"
        '
        'cmdAllComCheck
        '
        Me.cmdAllComCheck.BackColor = System.Drawing.SystemColors.Control
        Me.cmdAllComCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdAllComCheck.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAllComCheck.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdAllComCheck.Location = New System.Drawing.Point(355, 413)
        Me.cmdAllComCheck.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdAllComCheck.Name = "cmdAllComCheck"
        Me.cmdAllComCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdAllComCheck.Size = New System.Drawing.Size(185, 53)
        Me.cmdAllComCheck.TabIndex = 351
        Me.cmdAllComCheck.Text = "ComCheck All"
        Me.cmdAllComCheck.UseVisualStyleBackColor = False
        Me.cmdAllComCheck.Visible = False
        '
        'UDP_portNum
        '
        Me.UDP_portNum.Location = New System.Drawing.Point(837, 696)
        Me.UDP_portNum.Margin = New System.Windows.Forms.Padding(2)
        Me.UDP_portNum.Name = "UDP_portNum"
        Me.UDP_portNum.Size = New System.Drawing.Size(51, 21)
        Me.UDP_portNum.TabIndex = 357
        Me.UDP_portNum.Text = "2328"
        Me.UDP_portNum.Visible = False
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(770, 699)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(61, 12)
        Me.Label83.TabIndex = 358
        Me.Label83.Text = "UDP Port"
        Me.Label83.Visible = False
        '
        'UDP_Addr
        '
        Me.UDP_Addr.AcceptsReturn = True
        Me.UDP_Addr.Location = New System.Drawing.Point(81, 26)
        Me.UDP_Addr.Margin = New System.Windows.Forms.Padding(2)
        Me.UDP_Addr.MaxLength = 15
        Me.UDP_Addr.Name = "UDP_Addr"
        Me.UDP_Addr.Size = New System.Drawing.Size(94, 21)
        Me.UDP_Addr.TabIndex = 359
        Me.UDP_Addr.Text = "192.168.0.99"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.UDP_Addr)
        Me.GroupBox1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(165, 414)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(185, 53)
        Me.GroupBox1.TabIndex = 361
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "< Set IP Address ( PC Use ) >"
        Me.GroupBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(787, 570)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(185, 53)
        Me.Button1.TabIndex = 362
        Me.Button1.Text = "Clear Log Window"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmIP_Editor2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(979, 631)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.UDP_portNum)
        Me.Controls.Add(Me.cmdAllPing)
        Me.Controls.Add(Me.cmdAllComCheck)
        Me.Controls.Add(Me.cmdAllSet_IP)
        Me.Controls.Add(Me._frmIP_7)
        Me.Controls.Add(Me._frmIP_8)
        Me.Controls.Add(Me._frmIP_3)
        Me.Controls.Add(Me._frmIP_4)
        Me.Controls.Add(Me._frmIP_5)
        Me.Controls.Add(Me._frmIP_6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me._frmIP_0)
        Me.Controls.Add(Me._frmIP_1)
        Me.Controls.Add(Me._frmIP_2)
        Me.Controls.Add(Me.txtLog)
        Me.Controls.Add(Me.lblTitle_ComCheck)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(198, 287)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "frmIP_Editor2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "SWX680(IP_Editor)"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me._frmIP_0.ResumeLayout(False)
        Me._frmIP_0.PerformLayout()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSlot_ComCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSlot_GW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSlot_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSlot_Port, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSlot_Sub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdComCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdPing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSet_GW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSet_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSet_Port, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdSet_Sub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmComCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmGateWay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmIP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.frmSubnetMask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.labUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGateWay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIPAddr_ComCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIPAddr_GW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIPAddr_Port, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIPAddr_Sub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNewPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPort_ComCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPort_GW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPort_Port, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPort_Sub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSubnetMask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGateWay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIPAddr_ComCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIPAddr_GW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIPAddr_IP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIPAddr_PORT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIPAddr_SUB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIPAddr_MCAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNewPort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPort_ComCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPort_GW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPort_Port, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPort_Sub, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubnetMask, System.ComponentModel.ISupportInitialize).EndInit()
        Me._frmIP_1.ResumeLayout(False)
        Me._frmIP_1.PerformLayout()
        Me._frmIP_2.ResumeLayout(False)
        Me._frmIP_2.PerformLayout()
        Me._frmIP_3.ResumeLayout(False)
        Me._frmIP_3.PerformLayout()
        Me._frmIP_4.ResumeLayout(False)
        Me._frmIP_4.PerformLayout()
        Me._frmIP_5.ResumeLayout(False)
        Me._frmIP_5.PerformLayout()
        Me._frmIP_6.ResumeLayout(False)
        Me._frmIP_6.PerformLayout()
        Me._frmIP_7.ResumeLayout(False)
        Me._frmIP_7.PerformLayout()
        Me._frmIP_8.ResumeLayout(False)
        Me._frmIP_8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
