Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Friend Class frmPorts
	Inherits System.Windows.Forms.Form
	
	Public Settings As String
	Dim index As Short
	
	
	Private Sub cmdCOM1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCOM1.Click
		MSComm1.CommPort = 1
		' Settings is copied only here, so the baud rate must be chosen before the port button is
		' pressed.
		MSComm1.Settings = Settings
		gCP = 1
	End Sub
	
	Private Sub cmdCOM2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCOM2.Click
		MSComm1.CommPort = 2
		MSComm1.Settings = Settings
		gCP = 2
	End Sub
	
	Private Sub cmdCOM3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCOM3.Click
		MSComm1.CommPort = 3
		MSComm1.Settings = Settings
		gCP = 3
	End Sub
	
	Private Sub cmdCOM4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCOM4.Click
		MSComm1.CommPort = 4
		MSComm1.Settings = Settings
		gCP = 4
	End Sub
	
	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		' Closing a modal dialog only hides it, which keeps this form and its Settings alive; unlike
		' Hide, it also ends the dialog under Mono with the main form enabled again.
		Me.Close()
	End Sub
	
	Private Sub frmPorts_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		'sets up the initial conditions when the form is loaded, including default
		'baud rate and settings
		Me.Visible = True
		index = 2
		' Checking this button fires optBaud_CheckedChanged, which sets Settings to the 9600
		' string; the next line then overwrites it with the same speed.
		optBaud(2).Checked = True
		Settings = "9600,N,8,1"
	End Sub
	
	
	'UPGRADE_WARNING: Event optBaud.CheckedChanged may fire when form is initialized. Click for more: 'ms-help://MS.VSCC.10.0/commoner/redir/redirect.htm?keyword="88B12AE1-6DE0-48A0-86F1-60C0686C026A"'
	Private Sub optBaud_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optBaud.CheckedChanged
		' Unchecking a button also raises this event; only the newly checked one updates Settings.
		If eventSender.Checked Then
			
			Dim selectedIndex As Short = optBaud.GetIndex(eventSender)
			Select Case selectedIndex
				Case 0
					Settings = "2400,n,8,1"
				Case 1
					Settings = "4800,n,8,1"
				Case 2
					Settings = "9600,n,8,1"
				Case 3
					Settings = "19200,n,8,1"
				Case 4
					Settings = "38400,n,8,1"
			End Select
			
		End If
	End Sub
End Class
