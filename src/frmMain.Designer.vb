<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtRev As System.Windows.Forms.TextBox
	Public WithEvents txtERROR As System.Windows.Forms.TextBox
	Public WithEvents MSComm1 As AxMSCommLib.AxMSComm
	Public WithEvents cmdInitCP As System.Windows.Forms.Button
	Public WithEvents frmCOMPorts As System.Windows.Forms.GroupBox
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents txtLpCtr As System.Windows.Forms.TextBox
	Public WithEvents cmdStopLP As System.Windows.Forms.Button
	Public WithEvents cmdStartLP As System.Windows.Forms.Button
	Public WithEvents frmCmdLp As System.Windows.Forms.GroupBox
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdTrig As System.Windows.Forms.Button
	Public WithEvents cmdSPOLL As System.Windows.Forms.Button
	Public WithEvents cmdSDC As System.Windows.Forms.Button
	Public WithEvents cmdAbort As System.Windows.Forms.Button
	Public WithEvents frm4881 As System.Windows.Forms.GroupBox
	Public WithEvents cmdInit As System.Windows.Forms.Button
	Public WithEvents cmdReset As System.Windows.Forms.Button
	Public WithEvents frm4895 As System.Windows.Forms.GroupBox
	Public WithEvents cmdRead As System.Windows.Forms.Button
	Public WithEvents ckDispAll As System.Windows.Forms.CheckBox
	Public WithEvents ckByteCnt As System.Windows.Forms.CheckBox
	Public WithEvents ckAuto As System.Windows.Forms.CheckBox
	Public WithEvents txtResp As System.Windows.Forms.TextBox
	Public WithEvents frmResp As System.Windows.Forms.GroupBox
	Public WithEvents ckNI As System.Windows.Forms.CheckBox
	Public WithEvents _optAutoFmt_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optAutoFmt_0 As System.Windows.Forms.RadioButton
	Public WithEvents combCmd As System.Windows.Forms.ComboBox
	Public WithEvents cmdSend As System.Windows.Forms.Button
	Public WithEvents frmCmd As System.Windows.Forms.GroupBox
	Public WithEvents txtDevAddr As System.Windows.Forms.TextBox
	Public WithEvents cmdSetDev As System.Windows.Forms.Button
	Public WithEvents frmDevAddr As System.Windows.Forms.GroupBox
	Public WithEvents txtCtlrAddr As System.Windows.Forms.TextBox
	Public WithEvents cmdSetCtlr As System.Windows.Forms.Button
	Public WithEvents frmCtlr As System.Windows.Forms.GroupBox
	Public WithEvents ImageICS As System.Windows.Forms.PictureBox
	Public WithEvents lblTitle As System.Windows.Forms.Label
	Public WithEvents lblLPCtr As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Public WithEvents optAutoFmt As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdInitCP = New System.Windows.Forms.Button
		Me.cmdStopLP = New System.Windows.Forms.Button
		Me.cmdStartLP = New System.Windows.Forms.Button
		Me.cmdExit = New System.Windows.Forms.Button
		Me.cmdTrig = New System.Windows.Forms.Button
		Me.cmdSPOLL = New System.Windows.Forms.Button
		Me.cmdSDC = New System.Windows.Forms.Button
		Me.cmdAbort = New System.Windows.Forms.Button
		Me.cmdInit = New System.Windows.Forms.Button
		Me.cmdReset = New System.Windows.Forms.Button
		Me.cmdRead = New System.Windows.Forms.Button
		Me.ckDispAll = New System.Windows.Forms.CheckBox
		Me.ckByteCnt = New System.Windows.Forms.CheckBox
		Me.ckAuto = New System.Windows.Forms.CheckBox
		Me._optAutoFmt_1 = New System.Windows.Forms.RadioButton
		Me._optAutoFmt_0 = New System.Windows.Forms.RadioButton
		Me.combCmd = New System.Windows.Forms.ComboBox
		Me.cmdSend = New System.Windows.Forms.Button
		Me.cmdSetDev = New System.Windows.Forms.Button
		Me.cmdSetCtlr = New System.Windows.Forms.Button
		Me.txtRev = New System.Windows.Forms.TextBox
		Me.txtERROR = New System.Windows.Forms.TextBox
		Me.MSComm1 = New AxMSCommLib.AxMSComm
		Me.frmCOMPorts = New System.Windows.Forms.GroupBox
		Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
		Me.txtLpCtr = New System.Windows.Forms.TextBox
		Me.frmCmdLp = New System.Windows.Forms.GroupBox
		Me.frm4881 = New System.Windows.Forms.GroupBox
		Me.frm4895 = New System.Windows.Forms.GroupBox
		Me.frmResp = New System.Windows.Forms.GroupBox
		Me.txtResp = New System.Windows.Forms.TextBox
		Me.frmCmd = New System.Windows.Forms.GroupBox
		Me.ckNI = New System.Windows.Forms.CheckBox
		Me.frmDevAddr = New System.Windows.Forms.GroupBox
		Me.txtDevAddr = New System.Windows.Forms.TextBox
		Me.frmCtlr = New System.Windows.Forms.GroupBox
		Me.txtCtlrAddr = New System.Windows.Forms.TextBox
		Me.ImageICS = New System.Windows.Forms.PictureBox
		Me.lblTitle = New System.Windows.Forms.Label
		Me.lblLPCtr = New System.Windows.Forms.Label
		Me.optAutoFmt = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.frmCOMPorts.SuspendLayout()
		Me.frmCmdLp.SuspendLayout()
		Me.frm4881.SuspendLayout()
		Me.frm4895.SuspendLayout()
		Me.frmResp.SuspendLayout()
		Me.frmCmd.SuspendLayout()
		Me.frmDevAddr.SuspendLayout()
		Me.frmCtlr.SuspendLayout()
		CType(Me.ImageICS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optAutoFmt, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdInitCP
		'
		Me.cmdInitCP.BackColor = System.Drawing.SystemColors.Control
		Me.cmdInitCP.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdInitCP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdInitCP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdInitCP.Location = New System.Drawing.Point(8, 24)
		Me.cmdInitCP.Name = "cmdInitCP"
		Me.cmdInitCP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdInitCP.Size = New System.Drawing.Size(81, 25)
		Me.cmdInitCP.TabIndex = 29
		Me.cmdInitCP.Text = "Select Port"
		Me.ToolTip1.SetToolTip(Me.cmdInitCP, "Selects COM Port and Baud Rate")
		Me.cmdInitCP.UseVisualStyleBackColor = False
		'
		'cmdStopLP
		'
		Me.cmdStopLP.BackColor = System.Drawing.SystemColors.Control
		Me.cmdStopLP.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdStopLP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdStopLP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdStopLP.Location = New System.Drawing.Point(112, 24)
		Me.cmdStopLP.Name = "cmdStopLP"
		Me.cmdStopLP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdStopLP.Size = New System.Drawing.Size(81, 25)
		Me.cmdStopLP.TabIndex = 25
		Me.cmdStopLP.Text = "Stop Loop"
		Me.ToolTip1.SetToolTip(Me.cmdStopLP, "Stops command send loop")
		Me.cmdStopLP.UseVisualStyleBackColor = False
		'
		'cmdStartLP
		'
		Me.cmdStartLP.BackColor = System.Drawing.SystemColors.Control
		Me.cmdStartLP.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdStartLP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdStartLP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdStartLP.Location = New System.Drawing.Point(16, 24)
		Me.cmdStartLP.Name = "cmdStartLP"
		Me.cmdStartLP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdStartLP.Size = New System.Drawing.Size(81, 25)
		Me.cmdStartLP.TabIndex = 24
		Me.cmdStartLP.Text = "Start Loop"
		Me.ToolTip1.SetToolTip(Me.cmdStartLP, "Starts comand send loop")
		Me.cmdStartLP.UseVisualStyleBackColor = False
		'
		'cmdExit
		'
		Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdExit.Location = New System.Drawing.Point(464, 464)
		Me.cmdExit.Name = "cmdExit"
		Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdExit.Size = New System.Drawing.Size(73, 25)
		Me.cmdExit.TabIndex = 19
		Me.cmdExit.Text = "Exit"
		Me.ToolTip1.SetToolTip(Me.cmdExit, "Exits program")
		Me.cmdExit.UseVisualStyleBackColor = False
		'
		'cmdTrig
		'
		Me.cmdTrig.BackColor = System.Drawing.SystemColors.Control
		Me.cmdTrig.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdTrig.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdTrig.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdTrig.Location = New System.Drawing.Point(8, 120)
		Me.cmdTrig.Name = "cmdTrig"
		Me.cmdTrig.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdTrig.Size = New System.Drawing.Size(81, 25)
		Me.cmdTrig.TabIndex = 22
		Me.cmdTrig.Text = "Trigger"
		Me.ToolTip1.SetToolTip(Me.cmdTrig, "Triggers selected device")
		Me.cmdTrig.UseVisualStyleBackColor = False
		'
		'cmdSPOLL
		'
		Me.cmdSPOLL.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSPOLL.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSPOLL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSPOLL.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSPOLL.Location = New System.Drawing.Point(8, 88)
		Me.cmdSPOLL.Name = "cmdSPOLL"
		Me.cmdSPOLL.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSPOLL.Size = New System.Drawing.Size(81, 25)
		Me.cmdSPOLL.TabIndex = 21
		Me.cmdSPOLL.Text = "Serial Poll"
		Me.ToolTip1.SetToolTip(Me.cmdSPOLL, "Serial Polls selected device")
		Me.cmdSPOLL.UseVisualStyleBackColor = False
		'
		'cmdSDC
		'
		Me.cmdSDC.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSDC.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSDC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSDC.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSDC.Location = New System.Drawing.Point(8, 56)
		Me.cmdSDC.Name = "cmdSDC"
		Me.cmdSDC.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSDC.Size = New System.Drawing.Size(81, 25)
		Me.cmdSDC.TabIndex = 20
		Me.cmdSDC.Text = "Device Clear"
		Me.ToolTip1.SetToolTip(Me.cmdSDC, "Sends Device Clear to selected device")
		Me.cmdSDC.UseVisualStyleBackColor = False
		'
		'cmdAbort
		'
		Me.cmdAbort.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAbort.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAbort.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdAbort.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAbort.Location = New System.Drawing.Point(8, 24)
		Me.cmdAbort.Name = "cmdAbort"
		Me.cmdAbort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAbort.Size = New System.Drawing.Size(81, 25)
		Me.cmdAbort.TabIndex = 18
		Me.cmdAbort.Text = "Abort"
		Me.ToolTip1.SetToolTip(Me.cmdAbort, "Sends IFC to all GPIB Devices")
		Me.cmdAbort.UseVisualStyleBackColor = False
		'
		'cmdInit
		'
		Me.cmdInit.BackColor = System.Drawing.SystemColors.Control
		Me.cmdInit.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdInit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdInit.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdInit.Location = New System.Drawing.Point(8, 24)
		Me.cmdInit.Name = "cmdInit"
		Me.cmdInit.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdInit.Size = New System.Drawing.Size(81, 25)
		Me.cmdInit.TabIndex = 16
		Me.cmdInit.Text = "Initialize"
		Me.ToolTip1.SetToolTip(Me.cmdInit, "Initializes COM Port and 4895")
		Me.cmdInit.UseVisualStyleBackColor = False
		'
		'cmdReset
		'
		Me.cmdReset.BackColor = System.Drawing.SystemColors.Control
		Me.cmdReset.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdReset.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdReset.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdReset.Location = New System.Drawing.Point(8, 56)
		Me.cmdReset.Name = "cmdReset"
		Me.cmdReset.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdReset.Size = New System.Drawing.Size(81, 25)
		Me.cmdReset.TabIndex = 15
		Me.cmdReset.Text = "Reset"
		Me.ToolTip1.SetToolTip(Me.cmdReset, "Forces 4895 reset")
		Me.cmdReset.UseVisualStyleBackColor = False
		'
		'cmdRead
		'
		Me.cmdRead.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRead.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRead.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdRead.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRead.Location = New System.Drawing.Point(208, 24)
		Me.cmdRead.Name = "cmdRead"
		Me.cmdRead.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRead.Size = New System.Drawing.Size(137, 33)
		Me.cmdRead.TabIndex = 13
		Me.cmdRead.Text = "Read Response"
		Me.ToolTip1.SetToolTip(Me.cmdRead, "Reads response from a device or from the input biuffer")
		Me.cmdRead.UseVisualStyleBackColor = False
		'
		'ckDispAll
		'
		Me.ckDispAll.BackColor = System.Drawing.SystemColors.Control
		Me.ckDispAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.ckDispAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ckDispAll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ckDispAll.Location = New System.Drawing.Point(16, 48)
		Me.ckDispAll.Name = "ckDispAll"
		Me.ckDispAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ckDispAll.Size = New System.Drawing.Size(161, 17)
		Me.ckDispAll.TabIndex = 12
		Me.ckDispAll.Text = "Display All Characters"
		Me.ToolTip1.SetToolTip(Me.ckDispAll, "Displays all characters")
		Me.ckDispAll.UseVisualStyleBackColor = False
		'
		'ckByteCnt
		'
		Me.ckByteCnt.BackColor = System.Drawing.SystemColors.Control
		Me.ckByteCnt.Cursor = System.Windows.Forms.Cursors.Default
		Me.ckByteCnt.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ckByteCnt.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ckByteCnt.Location = New System.Drawing.Point(16, 32)
		Me.ckByteCnt.Name = "ckByteCnt"
		Me.ckByteCnt.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ckByteCnt.Size = New System.Drawing.Size(153, 17)
		Me.ckByteCnt.TabIndex = 11
		Me.ckByteCnt.Text = "Display Byte Count"
		Me.ToolTip1.SetToolTip(Me.ckByteCnt, "Shows number of serial characters received")
		Me.ckByteCnt.UseVisualStyleBackColor = False
		'
		'ckAuto
		'
		Me.ckAuto.BackColor = System.Drawing.SystemColors.Control
		Me.ckAuto.Checked = True
		Me.ckAuto.CheckState = System.Windows.Forms.CheckState.Checked
		Me.ckAuto.Cursor = System.Windows.Forms.Cursors.Default
		Me.ckAuto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ckAuto.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ckAuto.Location = New System.Drawing.Point(16, 16)
		Me.ckAuto.Name = "ckAuto"
		Me.ckAuto.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ckAuto.Size = New System.Drawing.Size(97, 17)
		Me.ckAuto.TabIndex = 10
		Me.ckAuto.Text = "Auto Query"
		Me.ToolTip1.SetToolTip(Me.ckAuto, "Enables automatic read if '?' is in the command string")
		Me.ckAuto.UseVisualStyleBackColor = False
		'
		'_optAutoFmt_1
		'
		Me._optAutoFmt_1.BackColor = System.Drawing.SystemColors.Control
		Me._optAutoFmt_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optAutoFmt_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optAutoFmt_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optAutoFmt.SetIndex(Me._optAutoFmt_1, CType(1, Short))
		Me._optAutoFmt_1.Location = New System.Drawing.Point(16, 32)
		Me._optAutoFmt_1.Name = "_optAutoFmt_1"
		Me._optAutoFmt_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optAutoFmt_1.Size = New System.Drawing.Size(169, 17)
		Me._optAutoFmt_1.TabIndex = 35
		Me._optAutoFmt_1.TabStop = True
		Me._optAutoFmt_1.Text = "4895 Non-formated command"
		Me.ToolTip1.SetToolTip(Me._optAutoFmt_1, "Writes command to 4895 without any changes")
		Me._optAutoFmt_1.UseVisualStyleBackColor = False
		'
		'_optAutoFmt_0
		'
		Me._optAutoFmt_0.BackColor = System.Drawing.SystemColors.Control
		Me._optAutoFmt_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._optAutoFmt_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._optAutoFmt_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optAutoFmt.SetIndex(Me._optAutoFmt_0, CType(0, Short))
		Me._optAutoFmt_0.Location = New System.Drawing.Point(16, 16)
		Me._optAutoFmt_0.Name = "_optAutoFmt_0"
		Me._optAutoFmt_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optAutoFmt_0.Size = New System.Drawing.Size(137, 17)
		Me._optAutoFmt_0.TabIndex = 34
		Me._optAutoFmt_0.TabStop = True
		Me._optAutoFmt_0.Text = "Auto Format for Device"
		Me.ToolTip1.SetToolTip(Me._optAutoFmt_0, "Formats command for selected GPIB device")
		Me._optAutoFmt_0.UseVisualStyleBackColor = False
		'
		'combCmd
		'
		Me.combCmd.BackColor = System.Drawing.SystemColors.Window
		Me.combCmd.Cursor = System.Windows.Forms.Cursors.Default
		Me.combCmd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.combCmd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.combCmd.Location = New System.Drawing.Point(16, 56)
		Me.combCmd.Name = "combCmd"
		Me.combCmd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.combCmd.Size = New System.Drawing.Size(273, 22)
		Me.combCmd.TabIndex = 33
		Me.ToolTip1.SetToolTip(Me.combCmd, "Enter 4895 commands or device commands")
		'
		'cmdSend
		'
		Me.cmdSend.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSend.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSend.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSend.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSend.Location = New System.Drawing.Point(304, 56)
		Me.cmdSend.Name = "cmdSend"
		Me.cmdSend.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSend.Size = New System.Drawing.Size(41, 25)
		Me.cmdSend.TabIndex = 7
		Me.cmdSend.Text = "Send"
		Me.ToolTip1.SetToolTip(Me.cmdSend, "Sends comand to the selected device or to the 4895")
		Me.cmdSend.UseVisualStyleBackColor = False
		'
		'cmdSetDev
		'
		Me.cmdSetDev.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetDev.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetDev.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetDev.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetDev.Location = New System.Drawing.Point(16, 16)
		Me.cmdSetDev.Name = "cmdSetDev"
		Me.cmdSetDev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetDev.Size = New System.Drawing.Size(49, 25)
		Me.cmdSetDev.TabIndex = 4
		Me.cmdSetDev.Text = "Set"
		Me.ToolTip1.SetToolTip(Me.cmdSetDev, "Sets a device address for auto formatting")
		Me.cmdSetDev.UseVisualStyleBackColor = False
		'
		'cmdSetCtlr
		'
		Me.cmdSetCtlr.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSetCtlr.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSetCtlr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cmdSetCtlr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSetCtlr.Location = New System.Drawing.Point(16, 16)
		Me.cmdSetCtlr.Name = "cmdSetCtlr"
		Me.cmdSetCtlr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSetCtlr.Size = New System.Drawing.Size(49, 25)
		Me.cmdSetCtlr.TabIndex = 1
		Me.cmdSetCtlr.Text = "Set"
		Me.ToolTip1.SetToolTip(Me.cmdSetCtlr, "Sets 4895's Controller GPIB Address")
		Me.cmdSetCtlr.UseVisualStyleBackColor = False
		'
		'txtRev
		'
		Me.txtRev.AcceptsReturn = True
		Me.txtRev.BackColor = System.Drawing.SystemColors.Menu
		Me.txtRev.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtRev.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtRev.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtRev.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtRev.Location = New System.Drawing.Point(296, 488)
		Me.txtRev.MaxLength = 0
		Me.txtRev.Name = "txtRev"
		Me.txtRev.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtRev.Size = New System.Drawing.Size(121, 13)
		Me.txtRev.TabIndex = 31
		Me.txtRev.Text = "Revised 01-28-05"
		'
		'txtERROR
		'
		Me.txtERROR.AcceptsReturn = True
		Me.txtERROR.BackColor = System.Drawing.SystemColors.Window
		Me.txtERROR.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtERROR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtERROR.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtERROR.Location = New System.Drawing.Point(32, 24)
		Me.txtERROR.MaxLength = 0
		Me.txtERROR.Name = "txtERROR"
		Me.txtERROR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtERROR.Size = New System.Drawing.Size(425, 20)
		Me.txtERROR.TabIndex = 30
		Me.txtERROR.Text = "Text1"
		Me.txtERROR.Visible = False
		'
		'MSComm1
		'
		Me.MSComm1.Enabled = True
		Me.MSComm1.Location = New System.Drawing.Point(400, 336)
		Me.MSComm1.Name = "MSComm1"
		Me.MSComm1.OcxState = CType(resources.GetObject("MSComm1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.MSComm1.Size = New System.Drawing.Size(38, 38)
		Me.MSComm1.TabIndex = 32
		'
		'frmCOMPorts
		'
		Me.frmCOMPorts.BackColor = System.Drawing.SystemColors.Control
		Me.frmCOMPorts.Controls.Add(Me.cmdInitCP)
		Me.frmCOMPorts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmCOMPorts.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCOMPorts.Location = New System.Drawing.Point(448, 48)
		Me.frmCOMPorts.Name = "frmCOMPorts"
		Me.frmCOMPorts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCOMPorts.Size = New System.Drawing.Size(97, 57)
		Me.frmCOMPorts.TabIndex = 28
		Me.frmCOMPorts.TabStop = False
		Me.frmCOMPorts.Text = "COM Ports"
		'
		'Timer1
		'
		Me.Timer1.Enabled = True
		Me.Timer1.Interval = 500
		'
		'txtLpCtr
		'
		Me.txtLpCtr.AcceptsReturn = True
		Me.txtLpCtr.BackColor = System.Drawing.SystemColors.Window
		Me.txtLpCtr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtLpCtr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtLpCtr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtLpCtr.Location = New System.Drawing.Point(280, 440)
		Me.txtLpCtr.MaxLength = 0
		Me.txtLpCtr.Name = "txtLpCtr"
		Me.txtLpCtr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtLpCtr.Size = New System.Drawing.Size(81, 20)
		Me.txtLpCtr.TabIndex = 26
		Me.txtLpCtr.Visible = False
		'
		'frmCmdLp
		'
		Me.frmCmdLp.BackColor = System.Drawing.SystemColors.Control
		Me.frmCmdLp.Controls.Add(Me.cmdStopLP)
		Me.frmCmdLp.Controls.Add(Me.cmdStartLP)
		Me.frmCmdLp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmCmdLp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCmdLp.Location = New System.Drawing.Point(32, 432)
		Me.frmCmdLp.Name = "frmCmdLp"
		Me.frmCmdLp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCmdLp.Size = New System.Drawing.Size(209, 65)
		Me.frmCmdLp.TabIndex = 23
		Me.frmCmdLp.TabStop = False
		Me.frmCmdLp.Text = "Command Loop"
		'
		'frm4881
		'
		Me.frm4881.BackColor = System.Drawing.SystemColors.Control
		Me.frm4881.Controls.Add(Me.cmdTrig)
		Me.frm4881.Controls.Add(Me.cmdSPOLL)
		Me.frm4881.Controls.Add(Me.cmdSDC)
		Me.frm4881.Controls.Add(Me.cmdAbort)
		Me.frm4881.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frm4881.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frm4881.Location = New System.Drawing.Point(448, 240)
		Me.frm4881.Name = "frm4881"
		Me.frm4881.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frm4881.Size = New System.Drawing.Size(97, 153)
		Me.frm4881.TabIndex = 17
		Me.frm4881.TabStop = False
		Me.frm4881.Text = "  488.1 Cmds"
		'
		'frm4895
		'
		Me.frm4895.BackColor = System.Drawing.SystemColors.Control
		Me.frm4895.Controls.Add(Me.cmdInit)
		Me.frm4895.Controls.Add(Me.cmdReset)
		Me.frm4895.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frm4895.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frm4895.Location = New System.Drawing.Point(448, 128)
		Me.frm4895.Name = "frm4895"
		Me.frm4895.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frm4895.Size = New System.Drawing.Size(97, 89)
		Me.frm4895.TabIndex = 14
		Me.frm4895.TabStop = False
		Me.frm4895.Text = "4895 Cmds"
		'
		'frmResp
		'
		Me.frmResp.BackColor = System.Drawing.SystemColors.Control
		Me.frmResp.Controls.Add(Me.cmdRead)
		Me.frmResp.Controls.Add(Me.ckDispAll)
		Me.frmResp.Controls.Add(Me.ckByteCnt)
		Me.frmResp.Controls.Add(Me.ckAuto)
		Me.frmResp.Controls.Add(Me.txtResp)
		Me.frmResp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmResp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmResp.Location = New System.Drawing.Point(32, 208)
		Me.frmResp.Name = "frmResp"
		Me.frmResp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmResp.Size = New System.Drawing.Size(361, 209)
		Me.frmResp.TabIndex = 8
		Me.frmResp.TabStop = False
		Me.frmResp.Text = "Response"
		'
		'txtResp
		'
		Me.txtResp.AcceptsReturn = True
		Me.txtResp.BackColor = System.Drawing.SystemColors.Window
		Me.txtResp.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtResp.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtResp.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtResp.Location = New System.Drawing.Point(16, 72)
		Me.txtResp.MaxLength = 0
		Me.txtResp.Multiline = True
		Me.txtResp.Name = "txtResp"
		Me.txtResp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtResp.Size = New System.Drawing.Size(329, 121)
		Me.txtResp.TabIndex = 9
		'
		'frmCmd
		'
		Me.frmCmd.BackColor = System.Drawing.SystemColors.Control
		Me.frmCmd.Controls.Add(Me.ckNI)
		Me.frmCmd.Controls.Add(Me._optAutoFmt_1)
		Me.frmCmd.Controls.Add(Me._optAutoFmt_0)
		Me.frmCmd.Controls.Add(Me.combCmd)
		Me.frmCmd.Controls.Add(Me.cmdSend)
		Me.frmCmd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmCmd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCmd.Location = New System.Drawing.Point(32, 112)
		Me.frmCmd.Name = "frmCmd"
		Me.frmCmd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCmd.Size = New System.Drawing.Size(361, 89)
		Me.frmCmd.TabIndex = 6
		Me.frmCmd.TabStop = False
		Me.frmCmd.Text = "Command"
		'
		'ckNI
		'
		Me.ckNI.BackColor = System.Drawing.SystemColors.Control
		Me.ckNI.Cursor = System.Windows.Forms.Cursors.Default
		Me.ckNI.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ckNI.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ckNI.Location = New System.Drawing.Point(216, 16)
		Me.ckNI.Name = "ckNI"
		Me.ckNI.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ckNI.Size = New System.Drawing.Size(97, 17)
		Me.ckNI.TabIndex = 36
		Me.ckNI.Text = "NI Wrt-Rd Cmds"
		Me.ckNI.UseVisualStyleBackColor = False
		'
		'frmDevAddr
		'
		Me.frmDevAddr.BackColor = System.Drawing.SystemColors.Control
		Me.frmDevAddr.Controls.Add(Me.txtDevAddr)
		Me.frmDevAddr.Controls.Add(Me.cmdSetDev)
		Me.frmDevAddr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmDevAddr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmDevAddr.Location = New System.Drawing.Point(240, 48)
		Me.frmDevAddr.Name = "frmDevAddr"
		Me.frmDevAddr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmDevAddr.Size = New System.Drawing.Size(153, 49)
		Me.frmDevAddr.TabIndex = 3
		Me.frmDevAddr.TabStop = False
		Me.frmDevAddr.Text = "Device Address"
		'
		'txtDevAddr
		'
		Me.txtDevAddr.AcceptsReturn = True
		Me.txtDevAddr.BackColor = System.Drawing.SystemColors.Window
		Me.txtDevAddr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtDevAddr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtDevAddr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtDevAddr.Location = New System.Drawing.Point(88, 16)
		Me.txtDevAddr.MaxLength = 0
		Me.txtDevAddr.Name = "txtDevAddr"
		Me.txtDevAddr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtDevAddr.Size = New System.Drawing.Size(33, 20)
		Me.txtDevAddr.TabIndex = 5
		'
		'frmCtlr
		'
		Me.frmCtlr.BackColor = System.Drawing.SystemColors.Control
		Me.frmCtlr.Controls.Add(Me.txtCtlrAddr)
		Me.frmCtlr.Controls.Add(Me.cmdSetCtlr)
		Me.frmCtlr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.frmCtlr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.frmCtlr.Location = New System.Drawing.Point(32, 48)
		Me.frmCtlr.Name = "frmCtlr"
		Me.frmCtlr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.frmCtlr.Size = New System.Drawing.Size(153, 49)
		Me.frmCtlr.TabIndex = 0
		Me.frmCtlr.TabStop = False
		Me.frmCtlr.Text = "Controller Address"
		'
		'txtCtlrAddr
		'
		Me.txtCtlrAddr.AcceptsReturn = True
		Me.txtCtlrAddr.BackColor = System.Drawing.SystemColors.Window
		Me.txtCtlrAddr.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtCtlrAddr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCtlrAddr.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtCtlrAddr.Location = New System.Drawing.Point(88, 16)
		Me.txtCtlrAddr.MaxLength = 0
		Me.txtCtlrAddr.Name = "txtCtlrAddr"
		Me.txtCtlrAddr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtCtlrAddr.Size = New System.Drawing.Size(33, 20)
		Me.txtCtlrAddr.TabIndex = 2
		'
		'ImageICS
		'
		Me.ImageICS.Cursor = System.Windows.Forms.Cursors.Default
		Me.ImageICS.Image = CType(resources.GetObject("ImageICS.Image"), System.Drawing.Image)
		Me.ImageICS.Location = New System.Drawing.Point(408, 408)
		Me.ImageICS.Name = "ImageICS"
		Me.ImageICS.Size = New System.Drawing.Size(156, 51)
		Me.ImageICS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.ImageICS.TabIndex = 33
		Me.ImageICS.TabStop = False
		'
		'lblTitle
		'
		Me.lblTitle.BackColor = System.Drawing.SystemColors.Control
		Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblTitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblTitle.Location = New System.Drawing.Point(54, 3)
		Me.lblTitle.Name = "lblTitle"
		Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblTitle.Size = New System.Drawing.Size(460, 18)
		Me.lblTitle.TabIndex = 32
		Me.lblTitle.Text = "Contoso 4895 Keyboard Program for Visual Basic.NET (2005)"
		'
		'lblLPCtr
		'
		Me.lblLPCtr.BackColor = System.Drawing.SystemColors.Control
		Me.lblLPCtr.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblLPCtr.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLPCtr.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLPCtr.Location = New System.Drawing.Point(288, 424)
		Me.lblLPCtr.Name = "lblLPCtr"
		Me.lblLPCtr.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblLPCtr.Size = New System.Drawing.Size(65, 17)
		Me.lblLPCtr.TabIndex = 27
		Me.lblLPCtr.Text = "Loop Count"
		Me.lblLPCtr.Visible = False
		'
		'frmMain
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(572, 514)
		Me.Controls.Add(Me.txtRev)
		Me.Controls.Add(Me.txtERROR)
		Me.Controls.Add(Me.MSComm1)
		Me.Controls.Add(Me.frmCOMPorts)
		Me.Controls.Add(Me.txtLpCtr)
		Me.Controls.Add(Me.frmCmdLp)
		Me.Controls.Add(Me.cmdExit)
		Me.Controls.Add(Me.frm4881)
		Me.Controls.Add(Me.frm4895)
		Me.Controls.Add(Me.frmResp)
		Me.Controls.Add(Me.frmCmd)
		Me.Controls.Add(Me.frmDevAddr)
		Me.Controls.Add(Me.frmCtlr)
		Me.Controls.Add(Me.ImageICS)
		Me.Controls.Add(Me.lblTitle)
		Me.Controls.Add(Me.lblLPCtr)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "frmMain"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Contoso 4895 Keyboard Program"
		CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.frmCOMPorts.ResumeLayout(False)
		Me.frmCmdLp.ResumeLayout(False)
		Me.frm4881.ResumeLayout(False)
		Me.frm4895.ResumeLayout(False)
		Me.frmResp.ResumeLayout(False)
		Me.frmResp.PerformLayout()
		Me.frmCmd.ResumeLayout(False)
		Me.frmDevAddr.ResumeLayout(False)
		Me.frmDevAddr.PerformLayout()
		Me.frmCtlr.ResumeLayout(False)
		Me.frmCtlr.PerformLayout()
		CType(Me.ImageICS, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.optAutoFmt, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
