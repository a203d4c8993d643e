Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPorts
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
	Public WithEvents MSComm1 As AxMSCommLib.AxMSComm
	Public WithEvents cmdExit As System.Windows.Forms.Button
	Public WithEvents cmdCOM4 As System.Windows.Forms.Button
	Public WithEvents cmdCOM3 As System.Windows.Forms.Button
	Public WithEvents cmdCOM2 As System.Windows.Forms.Button
	Public WithEvents cmdCOM1 As System.Windows.Forms.Button
	Public WithEvents _optBaud_4 As System.Windows.Forms.RadioButton
	Public WithEvents _optBaud_3 As System.Windows.Forms.RadioButton
	Public WithEvents _optBaud_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optBaud_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optBaud_0 As System.Windows.Forms.RadioButton
	Public WithEvents frmBaud As System.Windows.Forms.GroupBox
	Public WithEvents txtERROR As System.Windows.Forms.TextBox
	Public WithEvents lblTitle As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Public WithEvents optBaud As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmPorts))
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.MSComm1 = New AxMSCommLib.AxMSComm()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdCOM4 = New System.Windows.Forms.Button()
        Me.cmdCOM3 = New System.Windows.Forms.Button()
        Me.cmdCOM2 = New System.Windows.Forms.Button()
        Me.cmdCOM1 = New System.Windows.Forms.Button()
        Me.frmBaud = New System.Windows.Forms.GroupBox()
        Me._optBaud_4 = New System.Windows.Forms.RadioButton()
        Me._optBaud_3 = New System.Windows.Forms.RadioButton()
        Me._optBaud_2 = New System.Windows.Forms.RadioButton()
        Me._optBaud_1 = New System.Windows.Forms.RadioButton()
        Me._optBaud_0 = New System.Windows.Forms.RadioButton()
        Me.txtERROR = New System.Windows.Forms.TextBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.optBaud = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(components)
        Me.frmBaud.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = True
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optBaud, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'frmPorts
        '
        Me.Text = "Set COM Ports"
        Me.ClientSize = New System.Drawing.Size(470, 383)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Visible = False
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.ControlBox = True
        Me.Enabled = True
        Me.KeyPreview = False
        Me.MaximizeBox = True
        Me.MinimizeBox = True
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = True
        Me.HelpButton = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.Name = "frmPorts"
        '
        'MSComm1
        '
        Me.MSComm1.OcxState = CType(resources.GetObject("MSComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MSComm1.Location = New System.Drawing.Point(224, 288)
        Me.MSComm1.Name = "MSComm1"
        '
        'cmdExit
        '
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdExit.Text = "Return to    Main Form"
        Me.cmdExit.Size = New System.Drawing.Size(81, 49)
        Me.cmdExit.Location = New System.Drawing.Point(336, 304)
        Me.cmdExit.TabIndex = 11
        Me.cmdExit.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExit.CausesValidation = True
        Me.cmdExit.Enabled = True
        Me.cmdExit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExit.TabStop = True
        Me.cmdExit.Name = "cmdExit"
        '
        'cmdCOM4
        '
        Me.cmdCOM4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdCOM4.Text = "COM 4"
        Me.cmdCOM4.Size = New System.Drawing.Size(81, 49)
        Me.cmdCOM4.Location = New System.Drawing.Point(328, 208)
        Me.cmdCOM4.TabIndex = 10
        Me.cmdCOM4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCOM4.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCOM4.CausesValidation = True
        Me.cmdCOM4.Enabled = True
        Me.cmdCOM4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCOM4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCOM4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCOM4.TabStop = True
        Me.cmdCOM4.Name = "cmdCOM4"
        '
        'cmdCOM3
        '
        Me.cmdCOM3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdCOM3.Text = "COM 3"
        Me.cmdCOM3.Size = New System.Drawing.Size(81, 49)
        Me.cmdCOM3.Location = New System.Drawing.Point(328, 128)
        Me.cmdCOM3.TabIndex = 9
        Me.cmdCOM3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCOM3.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCOM3.CausesValidation = True
        Me.cmdCOM3.Enabled = True
        Me.cmdCOM3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCOM3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCOM3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCOM3.TabStop = True
        Me.cmdCOM3.Name = "cmdCOM3"
        '
        'cmdCOM2
        '
        Me.cmdCOM2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdCOM2.Text = "COM 2"
        Me.cmdCOM2.Size = New System.Drawing.Size(81, 49)
        Me.cmdCOM2.Location = New System.Drawing.Point(216, 208)
        Me.cmdCOM2.TabIndex = 8
        Me.cmdCOM2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCOM2.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCOM2.CausesValidation = True
        Me.cmdCOM2.Enabled = True
        Me.cmdCOM2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCOM2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCOM2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCOM2.TabStop = True
        Me.cmdCOM2.Name = "cmdCOM2"
        '
        'cmdCOM1
        '
        Me.cmdCOM1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdCOM1.Text = "COM 1"
        Me.cmdCOM1.Size = New System.Drawing.Size(81, 49)
        Me.cmdCOM1.Location = New System.Drawing.Point(216, 128)
        Me.cmdCOM1.TabIndex = 7
        Me.cmdCOM1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCOM1.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCOM1.CausesValidation = True
        Me.cmdCOM1.Enabled = True
        Me.cmdCOM1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCOM1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCOM1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCOM1.TabStop = True
        Me.cmdCOM1.Name = "cmdCOM1"
        '
        'frmBaud
        '
        Me.frmBaud.Text = "Select Baud Rate"
        Me.frmBaud.Size = New System.Drawing.Size(129, 177)
        Me.frmBaud.Location = New System.Drawing.Point(40, 120)
        Me.frmBaud.TabIndex = 1
        Me.frmBaud.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmBaud.BackColor = System.Drawing.SystemColors.Control
        Me.frmBaud.Enabled = True
        Me.frmBaud.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmBaud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmBaud.Visible = True
        Me.frmBaud.Name = "frmBaud"
        '
        '_optBaud_4
        '
        Me._optBaud_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optBaud_4.Text = "38400"
        Me._optBaud_4.Size = New System.Drawing.Size(65, 17)
        Me._optBaud_4.Location = New System.Drawing.Point(24, 136)
        Me._optBaud_4.TabIndex = 6
        Me._optBaud_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optBaud_4.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optBaud_4.BackColor = System.Drawing.SystemColors.Control
        Me._optBaud_4.CausesValidation = True
        Me._optBaud_4.Enabled = True
        Me._optBaud_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optBaud_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._optBaud_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optBaud_4.Appearance = System.Windows.Forms.Appearance.Normal
        Me._optBaud_4.TabStop = True
        Me._optBaud_4.Checked = False
        Me._optBaud_4.Visible = True
        Me._optBaud_4.Name = "_optBaud_4"
        '
        '_optBaud_3
        '
        Me._optBaud_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optBaud_3.Text = "19200"
        Me._optBaud_3.Size = New System.Drawing.Size(65, 17)
        Me._optBaud_3.Location = New System.Drawing.Point(24, 112)
        Me._optBaud_3.TabIndex = 5
        Me._optBaud_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optBaud_3.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optBaud_3.BackColor = System.Drawing.SystemColors.Control
        Me._optBaud_3.CausesValidation = True
        Me._optBaud_3.Enabled = True
        Me._optBaud_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optBaud_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._optBaud_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optBaud_3.Appearance = System.Windows.Forms.Appearance.Normal
        Me._optBaud_3.TabStop = True
        Me._optBaud_3.Checked = False
        Me._optBaud_3.Visible = True
        Me._optBaud_3.Name = "_optBaud_3"
        '
        '_optBaud_2
        '
        Me._optBaud_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optBaud_2.Text = "9600"
        Me._optBaud_2.Size = New System.Drawing.Size(57, 17)
        Me._optBaud_2.Location = New System.Drawing.Point(24, 88)
        Me._optBaud_2.TabIndex = 4
        Me._optBaud_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optBaud_2.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optBaud_2.BackColor = System.Drawing.SystemColors.Control
        Me._optBaud_2.CausesValidation = True
        Me._optBaud_2.Enabled = True
        Me._optBaud_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optBaud_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._optBaud_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optBaud_2.Appearance = System.Windows.Forms.Appearance.Normal
        Me._optBaud_2.TabStop = True
        Me._optBaud_2.Checked = False
        Me._optBaud_2.Visible = True
        Me._optBaud_2.Name = "_optBaud_2"
        '
        '_optBaud_1
        '
        Me._optBaud_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optBaud_1.Text = "4800"
        Me._optBaud_1.Size = New System.Drawing.Size(57, 17)
        Me._optBaud_1.Location = New System.Drawing.Point(24, 64)
        Me._optBaud_1.TabIndex = 3
        Me._optBaud_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optBaud_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optBaud_1.BackColor = System.Drawing.SystemColors.Control
        Me._optBaud_1.CausesValidation = True
        Me._optBaud_1.Enabled = True
        Me._optBaud_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optBaud_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._optBaud_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optBaud_1.Appearance = System.Windows.Forms.Appearance.Normal
        Me._optBaud_1.TabStop = True
        Me._optBaud_1.Checked = False
        Me._optBaud_1.Visible = True
        Me._optBaud_1.Name = "_optBaud_1"
        '
        '_optBaud_0
        '
        Me._optBaud_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optBaud_0.Text = "2400"
        Me._optBaud_0.Size = New System.Drawing.Size(65, 17)
        Me._optBaud_0.Location = New System.Drawing.Point(24, 40)
        Me._optBaud_0.TabIndex = 2
        Me._optBaud_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._optBaud_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me._optBaud_0.BackColor = System.Drawing.SystemColors.Control
        Me._optBaud_0.CausesValidation = True
        Me._optBaud_0.Enabled = True
        Me._optBaud_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._optBaud_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._optBaud_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._optBaud_0.Appearance = System.Windows.Forms.Appearance.Normal
        Me._optBaud_0.TabStop = True
        Me._optBaud_0.Checked = False
        Me._optBaud_0.Visible = True
        Me._optBaud_0.Name = "_optBaud_0"
        '
        'txtERROR
        '
        Me.txtERROR.AutoSize = False
        Me.txtERROR.Size = New System.Drawing.Size(353, 41)
        Me.txtERROR.Location = New System.Drawing.Point(48, 56)
        Me.txtERROR.TabIndex = 0
        Me.txtERROR.Visible = False
        Me.txtERROR.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtERROR.AcceptsReturn = True
        Me.txtERROR.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtERROR.BackColor = System.Drawing.SystemColors.Window
        Me.txtERROR.CausesValidation = True
        Me.txtERROR.Enabled = True
        Me.txtERROR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtERROR.HideSelection = True
        Me.txtERROR.ReadOnly = False
        Me.txtERROR.MaxLength = 0
        Me.txtERROR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtERROR.MultiLine = False
        Me.txtERROR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtERROR.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtERROR.TabStop = True
        Me.txtERROR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtERROR.Name = "txtERROR"
        '
        'lblTitle
        '
        Me.lblTitle.Text = "Select Baud Rate and COM Port"
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Size = New System.Drawing.Size(225, 25)
        Me.lblTitle.Location = New System.Drawing.Point(104, 24)
        Me.lblTitle.TabIndex = 12
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblTitle.BackColor = System.Drawing.SystemColors.Control
        Me.lblTitle.Enabled = True
        Me.lblTitle.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTitle.UseMnemonic = True
        Me.lblTitle.Visible = True
        Me.lblTitle.AutoSize = False
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblTitle.Name = "lblTitle"
        Me.Controls.Add(Me.MSComm1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdCOM4)
        Me.Controls.Add(Me.cmdCOM3)
        Me.Controls.Add(Me.cmdCOM2)
        Me.Controls.Add(Me.cmdCOM1)
        Me.Controls.Add(Me.frmBaud)
        Me.Controls.Add(Me.txtERROR)
        Me.Controls.Add(Me.lblTitle)
        Me.frmBaud.Controls.Add(Me._optBaud_4)
        Me.frmBaud.Controls.Add(Me._optBaud_3)
        Me.frmBaud.Controls.Add(Me._optBaud_2)
        Me.frmBaud.Controls.Add(Me._optBaud_1)
        Me.frmBaud.Controls.Add(Me._optBaud_0)
        Me.optBaud.SetIndex(_optBaud_4, CType(4, Short))
        Me.optBaud.SetIndex(_optBaud_3, CType(3, Short))
        Me.optBaud.SetIndex(_optBaud_2, CType(2, Short))
        Me.optBaud.SetIndex(_optBaud_1, CType(1, Short))
        Me.optBaud.SetIndex(_optBaud_0, CType(0, Short))
        CType(Me.optBaud, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MSComm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmBaud.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
#End Region
End Class
