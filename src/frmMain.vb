Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmMain
	Inherits System.Windows.Forms.Form
	'====================Prologue============================
	' Program - "gpib488" (Visual Basic)
	' Date:  02/01/03
	' Last Modified: 01-28-2005 for VB.NET
	'
	' This program controls a 4895 Gpib/Serial Converter
	' and allows sending of commands to the 4895 or to GPIB
	' devices, serial polling the devices, triggering them
	' and reading their resonses.  The program is designed
	' strictly as a program development tool and should not
	' be connected to a GPIB BUS that has operational devices
	' attempt to work with the program will cause the system
	' to hang.

	' ---- Variable Declaration -------------------

	'*** Variables ***
	' DevSet - Set if GPIB Device Address is Set
	Private DevSet As Short
	' Addr is the formatted device address
	Public Addr As String
	' CmdLPFlg is set to 1 when a command loop is selected
	Private CmdLPFlg As Short
	' LpCtr toggles for command loops
	Dim LpCtr As Integer
	' RstTime is set to 1 after Reset is pushed so it does
	' not fire accidentally
	Private RstTime As Short
	' CmdStr is the assembled command
	Dim CmdStr As String
	' Dev is set to Device address
	Dim Dev As Integer
	'*** Others ***
	Dim Instring As String
	' ---- Variable Declaration -------------------

	Private Sub optAutoFmt_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optAutoFmt.CheckedChanged
		' CheckedChanged also fires on the button being unchecked, so only the newly checked
		' button is handled.
		If Not eventSender.Checked Then Return
		' The index comes from SetIndex in the designer: 0 is Auto Format, 1 is Non-formatted.
		Dim Index As Short = optAutoFmt.GetIndex(eventSender)

		'*** Enables Auto Format for Device ***
		If Index = 0 Then
			ckAuto.CheckState = System.Windows.Forms.CheckState.Checked
			ckDispAll.CheckState = System.Windows.Forms.CheckState.Unchecked

			'*** Enables 4895 non-formated ***
		ElseIf Index = 1 Then
			ckAuto.CheckState = System.Windows.Forms.CheckState.Unchecked
			ckDispAll.CheckState = System.Windows.Forms.CheckState.Checked
		End If
	End Sub


	Private Sub cmdAbort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAbort.Click
		' Sends IFC to the GPIB BUS and clears command box.

		txtERROR.Visible = False
		' Any other action cancels a pending Reset confirmation.
		RstTime = 0
		MSComm1.Output = "ABORT" & Chr(13)
		txtResp.Text = "IFC sent to all GPIB Devices"
		combCmd.Text = ""
	End Sub

	Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
		' Closes serial port --> ends the program

		If gCP Then MSComm1.PortOpen = False
		End
	End Sub

	Private Sub cmdInit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInit.Click
		' If the COM port has been selected, the program
		' waits for the return of the 4895 data and selects
		' it as Device address 0 for availability of other
		' commands

		txtERROR.Visible = False
		RstTime = 0
		Instring = ""

		' *** Clears input buffer ***
		MSComm1.InBufferCount = 0

		' **** Waits for 4895 ****
		CmdStr = "ID" & Chr(13)
		MSComm1.Output = CmdStr
		Dim rStr As String = ""
		Dim tMark As Integer = 0

		Do
			Application.DoEvents()
			rStr = rStr & MSComm1.Input
			' tMark counts loop passes, not time, so how long the wait lasts depends on machine
			' speed and on how long DoEvents takes.
			If tMark > 20000 Then
				txtERROR.Text = "4895 not replying"
				txtERROR.Visible = True
				Beep()
				txtResp.Text = "Bad response =" & rStr
				GoTo tCRit
			End If
			tMark = tMark + 1
		Loop Until InStr(rStr, NL) <> 0

		'*** Gets data in buffer ***
		Instring = rStr
		' This pause lets trailing bytes of the ID reply arrive, so the InBufferCount test below
		' sees them and the drain loop collects every line.
		Tdelay(0.1)

		' **** Waits for 4895 ****
		Do Until MSComm1.InBufferCount = 0

			rStr = ""
			tMark = 0
			Do
				Application.DoEvents()
				rStr = rStr & MSComm1.Input
				If tMark > 20000 Then
					txtERROR.Text = "4895 not replying"
					txtERROR.Visible = True
					Beep()
					txtResp.Text = "Bad response =" & rStr
					GoTo tCRit
				End If
				tMark = tMark + 1
			Loop Until InStr(rStr, NL) <> 0
			Instring = Instring & rStr
			Tdelay(0.1)
		Loop

		'*** Identifies it as the 4895.  Sets CADDR 0
		' Issues END and ABORT command.  Sets ALL BUS 
		'*** commands for radio buttons
		If Not InStr(Instring, "4895") = 0 Then
			txtERROR.Visible = False
			txtResp.Text = Instring
			' The setup commands are spaced 0.1 s apart, and the command buttons are enabled only
			' after they have been sent.
			MSComm1.Output = "CADDR 0" & Chr(13)
			txtCtlrAddr.Text = "0"
			Tdelay(0.1)
			MSComm1.Output = "END" & Chr(13)
			Tdelay(0.1)
			MSComm1.Output = "ABORT" & Chr(13)
			Tdelay(0.1)
			MSComm1.Output = "EOL R, X, 10" & Chr(13)
			cmdAbort.Enabled = True
			cmdRead.Enabled = True
			cmdReset.Enabled = True
			cmdSend.Enabled = True
			cmdSetCtlr.Enabled = True
			cmdSetDev.Enabled = True
			cmdStartLP.Enabled = True
			cmdStopLP.Enabled = True
			ckAuto.Enabled = True
			ckByteCnt.Enabled = True
			ckDispAll.Enabled = True
			optAutoFmt(0).Enabled = True
			optAutoFmt(1).Enabled = True
			' Checking option 1 raises optAutoFmt_CheckedChanged, which unchecks ckAuto and checks
			' ckDispAll, so after init the tool starts in raw mode showing every character.
			optAutoFmt(1).Checked = True
			ckNI.Enabled = True
			ckNI.CheckState = System.Windows.Forms.CheckState.Unchecked
			txtResp.Text = "4895 initialized and set to address 0" & NL & "IFC sent to all devices"

		Else
			txtERROR.Text = "4895 Not responding - Reset4895 and try again"
			txtERROR.Visible = True
			txtResp.Text = Instring
			Beep()
		End If
		Exit Sub

' Both init timeouts land here. "@@@" is the same string cmdReset sends to reset the 4895, hence
' the wait message.
tCRit:
		MSComm1.Output = "@@@"
		txtResp.Text = txtResp.Text & NL & "4895 Reset - Wait 30 seconds and re-initialize"

	End Sub

	Private Sub cmdInitCP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInitCP.Click
		' ******* Initializes COM port at 9600 (default) parameters
		' then the user selects the com port and it's baud rate
		' and the status of it's communication.  This then selects
		' the com port in the program for the serial I/O

		My.Forms.frmPorts.ShowDialog()

		If gCP Then 'gCP is Public and set in Module1
			cmdInit.Enabled = True
			txtERROR.Visible = False
			' An InputLen of 0 makes each read of Input return everything in the receive buffer
			' rather than a fixed number of characters.
			MSComm1.InputLen = 0
			MSComm1.CommPort = gCP
			MSComm1.Settings = My.Forms.frmPorts.Settings
			MSComm1.PortOpen = True
		Else
			txtERROR.Text = "No COM Port Selected"
			Beep()
			txtERROR.Visible = True
		End If
	End Sub

	Private Sub cmdRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRead.Click
		' Formats the query and reads data from Device
		Dim iChr As Short
		Dim rStr As String
		Dim bStr As String
		Dim tMark As Integer
		rStr = ""

		txtERROR.Visible = False
		RstTime = 0

		' *** Derives readdata for the buss based on user selection ***
		If optAutoFmt(0).Checked = True Then

			' =============================================================
			' **** All comments from here on are VB.NET (2005) version ****
			' =============================================================
			' *** Requests data from device ***
			'*** If normal read ***
			If ckNI.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				MSComm1.Output = "Enter " & Addr & Chr(13)

				'*** If Wrt Cmd Rd Resp ***
			Else
				' In NI mode the reply is followed by a second CRLF-ended line holding a count,
				' which is read further down.
				MSComm1.Output = "RD #100 " & Addr & Chr(13)
			End If

			rStr = ""

			'*** Timer to avoid hang ***
			tMark = 0
			Do
				Application.DoEvents()
				rStr = rStr & MSComm1.Input
				If tMark > 40000 Then
					txtERROR.Text = "Program Timeout - 4895 not replying"
					txtERROR.Visible = True
					Beep()
					txtResp.Text = "Bad response =" & rStr
					' Clearing CmdLPFlg stops a running command loop, so Timer1 does not keep
					' resending after a timeout.
					CmdLPFlg = 0
					Exit Sub
				End If
				tMark = tMark + 1
			Loop Until InStr(rStr, Chr(10)) <> 0

			' *** Counts characters ***
			iChr = Len(rStr)

			'*** Check to show count or full response
			If ckDispAll.CheckState = System.Windows.Forms.CheckState.Unchecked And ckNI.CheckState = System.Windows.Forms.CheckState.Unchecked Then
				'**** identifies both carriage return and line feed
				If InStr(rStr, Chr(13)) <> 0 Then
					' The text is cut at the first CR, or at the LF if there is no CR. iChr was
					' taken before the cut, so "1.23" & NL shows "1.23" with a count of 6.
					rStr = VB.Left(rStr, InStr(rStr, Chr(13)) - 1)
				ElseIf InStr(rStr, Chr(10)) <> 0 Then
					rStr = VB.Left(rStr, InStr(rStr, Chr(10)) - 1)
				End If
				'*** See if Write Read (NI) command is set ***
			ElseIf ckNI.CheckState = System.Windows.Forms.CheckState.Checked Then
				'*** Hold first
				bStr = VB.Left(rStr, InStr(rStr, Chr(10)))

				' *** Handles response from GPIB and get count ***
				rStr = ""
				tMark = 0
				Do
					Application.DoEvents()
					rStr = rStr & MSComm1.Input
					If tMark > 40000 Then

						txtERROR.Text = "Program Timeout - count missing"
						txtERROR.Visible = True
						Beep()
						txtResp.Text = "Bad response =" & rStr
						CmdLPFlg = 0
						Exit Sub
					End If
					tMark = tMark + 1
				Loop Until InStr(rStr, NL) <> 0
				'*** If Display all char set ***
				If ckDispAll.CheckState = System.Windows.Forms.CheckState.Unchecked Then
					' Without Display All only the first reply, cut before its LF, is shown. The
					' count line just read is dropped.
					bStr = VB.Left(bStr, InStr(bStr, Chr(10)) - 1)
				Else
					'*** Fix return Characters ***
					If InStr(rStr, Chr(13)) <> 0 Then
						' Only the last five characters of the count line are kept. Then leading
						' characters are dropped one at a time while any Chr(0) remains, so Chr(0)
						' & "12" & NL becomes "12" & NL.
						rStr = VB.Right(rStr, 5)
						Dim Ntc As Short
						Do
							' iChr is reassigned here, so in NI mode with Display All the byte
							' count shown later is the length of the trimmed count line, not of
							' the first reply.
							iChr = Len(rStr)
							Ntc = InStr(1, rStr, Chr(0))
							If Not Ntc <= 0 Then
								rStr = VB.Right(rStr, iChr - 1)
							End If
						Loop While Ntc <> 0
					End If
					bStr = bStr & NL & "Count= " & rStr
				End If
				rStr = bStr
			End If
			' *** Sends data to response box ***
			txtResp.Text = rStr

			'*** Check if byte count is desired ***
			If ckByteCnt.CheckState = System.Windows.Forms.CheckState.Checked Then
				txtResp.Text = txtResp.Text & NL & "Count = " & Str(iChr)
			End If

			' *** 4895 non-formated response ***
		Else

			' *** Clear Input Buffer ***
			Do Until MSComm1.InBufferCount = 0

				' rStr is cleared on each pass, so only the last line drained from the buffer is
				' shown and counted. An empty buffer skips the loop and gives "Nothing in buffer".
				rStr = ""

				'*** Timer to avoid hang ***
				tMark = 0
				Do
					Application.DoEvents()
					rStr = rStr & MSComm1.Input
					If tMark > 40000 Then
						txtERROR.Text = "Program Timeout - 4895 not replying"
						txtERROR.Visible = True
						Beep()
						txtResp.Text = "Bad response =" & rStr
						CmdLPFlg = 0
						Exit Sub
					End If
					tMark = tMark + 1
				Loop Until InStr(rStr, Chr(10)) <> 0
				Tdelay(0.1)
			Loop
			' *** Counts characters ***
			iChr = Len(rStr)
			'*** If Byte Count ***
			If iChr Then
				'*** Display characters   ***
				'**** identifies both carriage return and line feed
				If ckDispAll.CheckState = System.Windows.Forms.CheckState.Unchecked Then
					If InStr(rStr, Chr(13)) <> 0 Then
						rStr = VB.Left(rStr, InStr(rStr, Chr(13)) - 1)
					ElseIf InStr(rStr, Chr(10)) <> 0 Then
						rStr = VB.Left(rStr, InStr(rStr, Chr(10)) - 1)
					End If
				End If
				' *** Sends response to response box ***
				txtResp.Text = rStr
			Else
				' *** Get count if no response arrived at time
				'    of read ***
				txtResp.Text = "Nothing in buffer"

			End If

			If ckByteCnt.CheckState = System.Windows.Forms.CheckState.Checked Then
				txtResp.Text = txtResp.Text & NL & "Count = " & Str(iChr)
			End If
		End If

	End Sub

	Private Sub cmdReset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReset.Click
		' Forces reset on the 4895

		' *** In order to prevent acciddental resetting, a second pass
		' is required after selection, this snippet checks if its the
		' first or second pass ***
		If RstTime = 0 Then
			txtResp.Text = "The 4895 will have to be reeinitialized after this command"
			txtResp.Text = txtResp.Text & NL & "Press RESET again to continue"
			Beep()
			RstTime = 1
			Exit Sub
		End If

		' *** If second pass then it sends the reset to the 4895 ***
		' **** Sends Commands to 4895 ****
		MSComm1.Output = "@@@"
		RstTime = 0
		DevSet = 0
		txtDevAddr.Text = ""
		txtERROR.Visible = False
		ckAuto.CheckState = System.Windows.Forms.CheckState.Checked
		ckByteCnt.CheckState = System.Windows.Forms.CheckState.Unchecked
		ckDispAll.CheckState = System.Windows.Forms.CheckState.Unchecked
		optAutoFmt(0).Checked = False
		optAutoFmt(1).Checked = True
		ckAuto.Enabled = False
		ckByteCnt.Enabled = False
		ckDispAll.Enabled = False
		optAutoFmt(0).Enabled = False
		optAutoFmt(1).Enabled = False
		cmdExit.Enabled = True
		cmdInitCP.Enabled = True
		cmdInit.Enabled = True
		cmdAbort.Enabled = False
		cmdRead.Enabled = False
		cmdReset.Enabled = False
		cmdSDC.Enabled = False
		cmdSend.Enabled = False
		cmdSetCtlr.Enabled = False
		cmdSetDev.Enabled = False
		cmdSPOLL.Enabled = False
		cmdStartLP.Enabled = False
		cmdStopLP.Enabled = False
		cmdTrig.Enabled = False
		txtCtlrAddr.Text = "0"
		combCmd.Text = ""
		txtResp.Text = "Please wait - Resetting the 4895"
		txtResp.Refresh()
		' Tdelay keeps processing events during the 10 s wait, so the form stays responsive while
		' the 4895 resets.
		Tdelay(10)
		txtResp.Text = "Reinitialize the 4895 now"
	End Sub

	Private Sub cmdSDC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSDC.Click
		' Sends Device clear to the device at the Device Address ***

		txtERROR.Visible = False

		' *** Device can't be cleared if a dev address is not selected ***
		If DevSet = 1 Then
			MSComm1.Output = "CLEAR " & Addr & Chr(13)
			txtResp.Text = "Selected Device Clear sent to device " & Addr
			combCmd.Text = ""
		Else
			txtERROR.Text = "Device Address not set"
			txtERROR.Visible = True
			Beep()
		End If
	End Sub

	Private Sub cmdSend_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSend.Click
		' This sends a command to the device or to the 4895
		' depending on the settings or reads back a response if the
		' command has a "?"

		txtERROR.Visible = False
		RstTime = 0
		' *** If autoformat is enabled ***
		If optAutoFmt(0).Checked = True Then

			' *** Also, Device cannot be addressed if the Dev address is
			' not set.  Program sends commands to 4895.
			If DevSet = 1 Then
				'*** If normal read ***
				If ckNI.CheckState = System.Windows.Forms.CheckState.Unchecked Then
					MSComm1.Output = "Output " & Addr & ";" & combCmd.Text & Chr(13)
					'*** If Wrt cmd/Rd resp ***
				Else
					MSComm1.Output = "WRT " & Addr & Chr(13)
					MSComm1.Output = combCmd.Text & Chr(13)
				End If

				If ckAuto.CheckState = System.Windows.Forms.CheckState.Checked Then
					' *** if auto query is enabled sends a device
					' query ***
					If InStr(combCmd.Text, "?") <> 0 Then
						' The read runs in the same click, straight after the write, when the
						' command contains "?".
						cmdRead_Click(cmdRead, New System.EventArgs())
					Else
						txtResp.Text = "Message sent to device " & Addr
					End If
				End If
			Else
				txtERROR.Text = "Device Address not set"
				txtERROR.Visible = True
				Beep()
			End If
			' *** If autoformat disabled
		Else
			' *** Send command as is without formating ***
			MSComm1.Output = combCmd.Text & Chr(13)

			'*** If Autoquery is enabled **
			If ckAuto.CheckState = System.Windows.Forms.CheckState.Checked Then
				' The text is uppercased after it has been sent, only so the ENTER match below
				' ignores case. It also changes what the user sees in the box.
				combCmd.Text = UCase(combCmd.Text)
				' *** Only allow to query 4895 ***
				If InStr(combCmd.Text, "ENTER") <> 0 Then
					cmdRead_Click(cmdRead, New System.EventArgs())
				End If
			Else
				txtResp.Text = "Message sent"
			End If
		End If
	End Sub

	Private Sub cmdSetCtlr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetCtlr.Click
		' Sends Command to the 4895 to set the Controller
		' Address of the 4895

		Dim Ctl As Integer

		txtERROR.Visible = False
		RstTime = 0

		'*** Only 4895 addressed.  Cannot set controller
		' to a device address ***
		Ctl = Val(txtCtlrAddr.Text)
		MSComm1.Output = "CADDR " & Str(Ctl) & Chr(13)
		txtResp.Text = "Controller address set to " & Str(Ctl)
	End Sub

	Private Sub cmdSetDev_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetDev.Click
		' This sets the device address of this program


		txtERROR.Visible = False
		RstTime = 0
		Dev = Val(txtDevAddr.Text)

		' *** If directly addressable (o-30 or 101-3030)
		If (Dev > 0 And Dev < 31) Or (Dev > 100 And Dev < 3131) Then
			DevSet = 1
			cmdSPOLL.Enabled = True
			cmdSDC.Enabled = True
			cmdTrig.Enabled = True
			optAutoFmt(0).Enabled = True
			optAutoFmt(1).Enabled = True
			' *** makes auto format the default ***
			optAutoFmt(0).Checked = True
			ckAuto.CheckState = System.Windows.Forms.CheckState.Checked
			' Addr is the typed text, not Dev. One- and three-digit entries are padded with a
			' zero, so "5" becomes "05" and "512" becomes "0512".
			Addr = txtDevAddr.Text

			'*** Format for the GPIB Bus for one digit addresses, but takes
			' care of two digit primary and 3-digit GPIB type addresing
			If Len(Addr) = 1 Then Addr = "0" & Addr
			If Len(Addr) = 3 Then Addr = "0" & Addr
			txtResp.Text = "Device address set to " & Addr
		Else
			txtERROR.Text = "Device Address out of range"
			txtERROR.Visible = True
			Beep()
		End If

	End Sub

	Private Sub cmdSPOLL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSPOLL.Click
		' Sends a Serial Poll to the device that sets the device address of this program

		txtERROR.Visible = False
		RstTime = 0

		'*** Device cannot be addressed if the Device address is
		' not set ***
		If DevSet = 1 Then
			MSComm1.Output = "SPOLL " & Addr & Chr(13)
			Dim rStr As String = ""
			'*** Timer to avoid hang ***
			Dim tMark As Integer = 0
			Do
				Application.DoEvents()
				rStr = rStr & MSComm1.Input
				If tMark > 40000 Then
					txtERROR.Text = "Program Timeout - 4895 not replying"
					txtERROR.Visible = True
					Beep()
					txtResp.Text = "Bad response =" & rStr
					Exit Sub
				End If
				tMark = tMark + 1
			Loop Until InStr(rStr, NL) <> 0

			' *** Sends data to response if proper address was sent
			txtResp.Text = "Device " & Addr & " Serial Poll Response = " & rStr
			combCmd.Text = ""
		Else
			txtERROR.Text = "Device Address not set"
			txtERROR.Visible = True
			combCmd.Text = ""
			Beep()
		End If
	End Sub

	Private Sub cmdStartLP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStartLP.Click
		' This turns the flag sor the command loop on.
		' If a command is not present, a message is sent
		' back to the user

		txtERROR.Visible = False
		RstTime = 0

		If Len(combCmd.Text) = 0 Then
			txtERROR.Text = "No command entered"
			txtERROR.Visible = True
			Beep()
		Else
			CmdLPFlg = 1
			' Timer1 ticks every 500 ms and sends the command once per tick while CmdLPFlg is 1.
			LpCtr = 0
		End If
	End Sub

	Private Sub cmdStopLP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStopLP.Click
		' Turns off the command loop
		CmdLPFlg = 0
		lblLPCtr.Visible = False
		txtLpCtr.Visible = False
	End Sub

	Private Sub cmdTrig_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTrig.Click
		' Triggers device at Device Address

		txtERROR.Visible = False
		RstTime = 0

		' *** Device cannot be addressed if the Dev address is
		' not set ***
		If DevSet = 1 Then
			MSComm1.Output = "Trigger " & Addr & Chr(13)
			txtResp.Text = "Trigger sent to device " & Addr
			combCmd.Text = ""
		Else
			txtERROR.Text = "Device Address not set"
			txtERROR.Visible = True
			Beep()
		End If
	End Sub

	Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' *** Initialize Varaibles and form ***

		gCP = 0
		' NL must be set before any message text uses it.
		NL = Chr(13) & Chr(10)
		RstTime = 0

		txtERROR.Visible = False
		txtRev.Text = "Revised 05-08-2007"
		combCmd.Text = ""
		combCmd.Items.Insert(0, "*esr?")
		combCmd.Items.Insert(1, "*idn?")
		combCmd.Items.Insert(2, "*stb?")
		ckAuto.CheckState = System.Windows.Forms.CheckState.Unchecked
		ckByteCnt.CheckState = System.Windows.Forms.CheckState.Unchecked
		ckDispAll.CheckState = System.Windows.Forms.CheckState.Unchecked
		optAutoFmt(0).Checked = False
		optAutoFmt(1).Checked = False
		ckAuto.Enabled = False
		ckByteCnt.Enabled = False
		ckNI.Enabled = False
		ckDispAll.Enabled = False
		optAutoFmt(0).Enabled = False
		optAutoFmt(1).Enabled = False
		cmdExit.Enabled = True
		cmdInitCP.Enabled = True
		cmdInit.Enabled = False
		cmdAbort.Enabled = False
		cmdRead.Enabled = False
		cmdReset.Enabled = False
		cmdSDC.Enabled = False
		cmdSend.Enabled = False
		cmdSetCtlr.Enabled = False
		cmdSetDev.Enabled = False
		cmdSPOLL.Enabled = False
		cmdStartLP.Enabled = False
		cmdStopLP.Enabled = False
		cmdTrig.Enabled = False
		txtCtlrAddr.Text = "0"
		Call frmPorts.Hide()

	End Sub

	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		' IF the command loop has been activated and
		' a command is waiting in the command box a
		' send cmd is activated
		If CmdLPFlg = 1 Then
			lblLPCtr.Visible = True
			txtLpCtr.Visible = True
			cmdSend_Click(cmdSend, New System.EventArgs())
			LpCtr = LpCtr + 1
			txtLpCtr.Text = LpCtr
		End If
	End Sub

	Private Sub MSComm1_OnComm(ByVal sender As Object, ByVal e As System.EventArgs) Handles MSComm1.OnComm

	End Sub
End Class
