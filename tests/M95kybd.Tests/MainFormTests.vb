' Drives frmMain as a user does, with the 4895 stand-in on COM1 (its instrument at address 5) and
' nothing on COM2.
Public Class MainFormTests
	Implements IDisposable

	''' <summary>
	''' The default instance from My.Forms; xUnit builds a new MainFormTests for each test, so every
	''' test drives its own frmMain.
	''' </summary>
	Private ReadOnly Main As frmMain

	Public Sub New()
		Main = Global.M95kybd.My.MyProject.Forms.frmMain
		Main.Show()
	End Sub

	''' <summary>
	''' Closing the shown default form disposes it, so the next test's My.Forms access gets a fresh
	''' frmMain with the controls back in their start state.
	''' </summary>
	Public Sub Dispose() Implements IDisposable.Dispose
		Main.Close()
	End Sub

	' Lets the form handle its events for a while.
	Private Shared Sub Pump(ByVal Seconds As Double)
		' Application.DoEvents lets the form's timers and messages run; a plain Sleep would block
		' the command loop's ticks.
		Dim Until As Date = Now.AddSeconds(Seconds)
		Do While Now < Until
			Application.DoEvents()
		Loop
	End Sub

	' Select Port, then in the modal Set COM Ports dialog the baud rate button (if any), the port
	' button (if any) and Return to Main Form.
	Private Sub SelectPort(ByVal Baud As Short, ByVal Port As String)
		Dim Ports As frmPorts = Global.M95kybd.My.MyProject.Forms.frmPorts
		' Clicking cmdInitCP shows the dialog modally and blocks until it closes, so this timer
		' answers the dialog from inside that modal message loop.
		Dim Answer As New System.Windows.Forms.Timer With {.Interval = 50}
		AddHandler Answer.Tick,
			Sub()
				' Ticks that come before the dialog is shown do nothing; the timer keeps polling
				' every 50 ms.
				If Not Ports.Visible Then Return
				' Stopped before any clicks, so the handler never runs twice against the same
				' dialog.
				Answer.Stop()
				' A negative Baud leaves the dialog's speed untouched; index 3 gives 19200, as
				' SelectPortOpensTheChosenPortAtTheChosenSpeed checks.
				If Baud >= 0 Then Ports.optBaud(Baud).Checked = True
				' The port button is found by its control name, for example "cmdCOM1"; an empty
				' name skips the choice, and the "No COM Port Selected" test relies on that.
				If Port <> "" Then CType(Ports.Controls(Port), Button).PerformClick()
				Ports.cmdExit.PerformClick()
			End Sub
		Answer.Start()
		Main.cmdInitCP.PerformClick()
		' PerformClick returns only after cmdExit has closed the dialog, so the timer is no longer
		' needed here.
		Answer.Dispose()
	End Sub

	Private Sub Initialize(Optional ByVal Port As String = "cmdCOM1")
		SelectPort(-1, Port)
		Main.cmdInit.PerformClick()
	End Sub

	Private Sub SetDevice(ByVal Address As String)
		Main.txtDevAddr.Text = Address
		Main.cmdSetDev.PerformClick()
	End Sub

	Private Sub Send(ByVal Command As String)
		Main.combCmd.Text = Command
		Main.cmdSend.PerformClick()
	End Sub

	' What the instrument behind the 4895 stand-in answers to *idn? at address 05.
	Private Const Reply05 As String = "Stand-in instrument at GPIB address 05"

	' --- Start ---

	<Fact>
	Public Sub StartShowsTheCommandListWithOnlySelectPortAndExitEnabled()
		' The list's expected order and the two enabled buttons record the form's state before any
		' port has been opened.
		Assert.Equal({"*esr?", "*idn?", "*stb?"}, Main.combCmd.Items.Cast(Of String)())
		Assert.Equal("Revised 05-08-2007", Main.txtRev.Text)
		Assert.Equal("0", Main.txtCtlrAddr.Text)
		Dim Enabled = From B In {Main.cmdInitCP, Main.cmdExit, Main.cmdInit, Main.cmdAbort, Main.cmdRead, Main.cmdReset,
								 Main.cmdSDC, Main.cmdSend, Main.cmdSetCtlr, Main.cmdSetDev, Main.cmdSPOLL, Main.cmdStartLP,
								 Main.cmdStopLP, Main.cmdTrig} Where B.Enabled Select B.Name
		Assert.Equal({"cmdInitCP", "cmdExit"}, Enabled)
	End Sub

	' --- Select Port ---

	<Fact>
	Public Sub SelectPortOpensTheChosenPortAtTheChosenSpeed()
		SelectPort(3, "cmdCOM1")
		Assert.True(Main.cmdInit.Enabled)
		Assert.True(Main.MSComm1.PortOpen)
		Assert.Equal(1, Main.MSComm1.CommPort)
		Assert.StartsWith("19200,", Main.MSComm1.Settings)
	End Sub

	<Fact>
	Public Sub SelectPortWithoutAPortSaysNoComPortSelected()
		SelectPort(-1, "")
		Assert.False(Main.cmdInit.Enabled)
		Assert.Equal("No COM Port Selected", Main.txtERROR.Text)
		Assert.True(Main.txtERROR.Visible)
	End Sub

	' --- Initialize ---

	<Fact>
	Public Sub InitializeSetsUpThe4895AndEnablesTheCommands()
		Initialize()
		Assert.StartsWith("4895 initialized and set to address 0", Main.txtResp.Text)
		Assert.True(Main.cmdSend.Enabled)
		Assert.True(Main.cmdRead.Enabled)
		Assert.True(Main._optAutoFmt_1.Checked)
		Assert.False(Main.txtERROR.Visible)
	End Sub

	<Fact>
	Public Sub InitializeOnAPortWithNothingAttachedSaysNotReplying()
		' Converter4895.OnPort gives Nothing for port 2, so AxMSComm drops every Output and
		' nothing ever arrives to read.
		Initialize("cmdCOM2")
		Assert.Equal("4895 not replying", Main.txtERROR.Text)
		Assert.True(Main.txtERROR.Visible)
		Assert.False(Main.cmdSend.Enabled)
	End Sub

	' --- Reset ---

	<Fact>
	Public Sub ResetWarnsFirstAndResetsOnTheSecondPress()
		Initialize()
		Main.cmdReset.PerformClick()
		Assert.Contains("Press RESET again to continue", Main.txtResp.Text)
		Assert.True(Main.cmdSend.Enabled)
		' The first press only warns; the second sends the reset, and the form then asks for
		' reinitialisation with Send disabled.
		Main.cmdReset.PerformClick()
		Assert.Equal("Reinitialize the 4895 now", Main.txtResp.Text)
		Assert.False(Main.cmdSend.Enabled)
		Assert.True(Main.cmdInit.Enabled)
	End Sub

	' --- Controller and device addresses ---

	<Fact>
	Public Sub ControllerAddressIsSet()
		Initialize()
		Main.txtCtlrAddr.Text = "3"
		Main.cmdSetCtlr.PerformClick()
		Assert.Equal("Controller address set to  3", Main.txtResp.Text)
		' 40000 is accepted, and the same message comes back, so the controller address has no
		' range check here.
		Main.txtCtlrAddr.Text = "40000"
		Main.cmdSetCtlr.PerformClick()
		Assert.Equal("Controller address set to  40000", Main.txtResp.Text)
	End Sub

	<Fact>
	Public Sub DeviceAddressIsPaddedAndRangeChecked()
		Initialize()
		SetDevice("5")
		Assert.Equal("Device address set to 05", Main.txtResp.Text)
		Assert.True(Main._optAutoFmt_0.Checked)
		' "512" comes back as "0512", so the padding puts a 0 in front of this three-digit text as
		' well.
		SetDevice("512")
		Assert.Equal("Device address set to 0512", Main.txtResp.Text)
		SetDevice("31")
		Assert.Equal("Device Address out of range", Main.txtERROR.Text)
		Assert.True(Main.txtERROR.Visible)
		' Clearing the message first means the next assertion proves that 40000 sets it again.
		Main.txtERROR.Text = ""
		SetDevice("40000")
		Assert.Equal("Device Address out of range", Main.txtERROR.Text)
	End Sub

	' --- Send, Auto Format ---

	<Fact>
	Public Sub AutoFormatQueryReadsTheInstrumentsReply()
		Initialize()
		SetDevice("5")
		Send("*idn?")
		Assert.Equal(Reply05, Main.txtResp.Text)
		' "*rst" has no "?", so Query leaves nothing pending and the form only confirms the send.
		Send("*rst")
		Assert.Equal("Message sent to device 05", Main.txtResp.Text)
	End Sub

	<Fact>
	Public Sub AutoFormatInNIModeWritesWithWrtAndReadsWithRd()
		Initialize()
		SetDevice("5")
		' In NI mode the command goes as WRT with the address, then the command line; the reply
		' shown ends in CR alone.
		Main.ckNI.Checked = True
		Send("*idn?")
		Assert.Equal(Reply05 & Chr(13), Main.txtResp.Text)
	End Sub

	<Fact>
	Public Sub AutoFormatWithoutADeviceAddressSaysNotSet()
		Initialize()
		Main._optAutoFmt_0.PerformClick()
		Send("*idn?")
		Assert.Equal("Device Address not set", Main.txtERROR.Text)
		Assert.True(Main.txtERROR.Visible)
	End Sub

	' --- Send, Non-formatted ---

	<Fact>
	Public Sub NonFormattedSendsAsTypedAndReadsOnEnter()
		Initialize()
		Send("Output 05;*idn?")
		Assert.Equal("Message sent", Main.txtResp.Text)
		Main.ckAuto.Checked = True
		' With ckAuto checked, the typed text goes out upper-cased, as the next assertion shows.
		Send("enter 05")
		Assert.Equal("ENTER 05", Main.combCmd.Text)
		Assert.Equal(Reply05 & Chr(13) & Chr(10), Main.txtResp.Text)
	End Sub

	' --- Read Response ---

	<Fact>
	Public Sub FormattedReadIsCutAtCRAndCounted()
		Initialize()
		SetDevice("5")
		' With ckAuto off the send does not read, so the reply stays pending until Read.
		Main.ckAuto.Checked = False
		Main.ckByteCnt.Checked = True
		Send("*idn?")
		Main.cmdRead.PerformClick()
		' 40 is the 38 characters of Reply05 plus CR LF.
		Assert.Equal(Reply05 & Chr(13) & Chr(10) & "Count =  40", Main.txtResp.Text)
		Main.ckByteCnt.Checked = False
		Main.ckDispAll.Checked = True
		Send("*idn?")
		Main.cmdRead.PerformClick()
		Assert.Equal(Reply05 & Chr(13) & Chr(10), Main.txtResp.Text)
	End Sub

	<Fact>
	Public Sub NIReadWithDisplayAllShowsTheCountLine()
		Initialize()
		SetDevice("5")
		Main.ckAuto.Checked = False
		Main.ckNI.Checked = True
		Main.ckDispAll.Checked = True
		Send("*idn?")
		Main.cmdRead.PerformClick()
		Assert.Equal(Reply05 & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Count= 40" & Chr(13) & Chr(10), Main.txtResp.Text)
	End Sub

	<Fact>
	Public Sub NonFormattedReadShowsWhatWaitsOrNothingInBuffer()
		Initialize()
		Main.cmdRead.PerformClick()
		Assert.Equal("Nothing in buffer", Main.txtResp.Text)
		' After Initialize, _optAutoFmt_1 leaves ckAuto off, so the ENTER reply waits in the
		' receive buffer until Read takes it.
		Send("Output 05;*idn?")
		Send("Enter 05")
		Main.ckDispAll.Checked = False
		Main.cmdRead.PerformClick()
		Assert.Equal(Reply05, Main.txtResp.Text)
	End Sub

	<Fact>
	Public Sub FormattedReadWithNothingPendingTimesOut()
		Initialize()
		SetDevice("5")
		' Device Clear drops the pending reply, so ENTER or RD gets no answer and the read has to
		' time out.
		Main.cmdSDC.PerformClick()
		Main.cmdRead.PerformClick()
		Assert.Equal("Program Timeout - 4895 not replying", Main.txtERROR.Text)
		Assert.True(Main.txtERROR.Visible)
	End Sub

	' --- 488.1 commands ---

	<Fact>
	Public Sub AbortSendsIFC()
		Initialize()
		Main.cmdAbort.PerformClick()
		Assert.Equal("IFC sent to all GPIB Devices", Main.txtResp.Text)
	End Sub

	<Fact>
	Public Sub SerialPollShowsAPendingReplyUntilDeviceClearAndTimesOutWithNoDevice()
		Initialize()
		SetDevice("5")
		Main.ckAuto.Checked = False
		Send("*idn?")
		Main.cmdSPOLL.PerformClick()
		Assert.Equal("Device 05 Serial Poll Response = 16" & Chr(13) & Chr(10), Main.txtResp.Text)
		Main.cmdSDC.PerformClick()
		Assert.Equal("Selected Device Clear sent to device 05", Main.txtResp.Text)
		Main.cmdSPOLL.PerformClick()
		Assert.Equal("Device 05 Serial Poll Response = 0" & Chr(13) & Chr(10), Main.txtResp.Text)
		' No device answers at address 7.
		SetDevice("7")
		Main.cmdSPOLL.PerformClick()
		Assert.Equal("Program Timeout - 4895 not replying", Main.txtERROR.Text)
		Assert.True(Main.txtERROR.Visible)
	End Sub

	<Fact>
	Public Sub TriggerIsSentToTheDevice()
		Initialize()
		SetDevice("5")
		Main.cmdTrig.PerformClick()
		Assert.Equal("Trigger sent to device 05", Main.txtResp.Text)
	End Sub

	' --- Command loop ---

	<Fact>
	Public Sub CommandLoopResendsOnEachTickUntilStopped()
		Initialize()
		SetDevice("5")
		Main.combCmd.Text = "*idn?"
		Main.cmdStartLP.PerformClick()
		Pump(1.3)
		Assert.True(Main.txtLpCtr.Visible)
		' The range 2 to 3 allows for where the ticks fall within the 1.3 seconds.
		Assert.InRange(CInt(Main.txtLpCtr.Text), 2, 3)
		Assert.Equal(Reply05, Main.txtResp.Text)
		Main.cmdStopLP.PerformClick()
		Dim Count As String = Main.txtLpCtr.Text
		Pump(0.7)
		Assert.False(Main.txtLpCtr.Visible)
		' An unchanged count after 0.7 seconds shows no tick ran after Stop.
		Assert.Equal(Count, Main.txtLpCtr.Text)
	End Sub

	<Fact>
	Public Sub CommandLoopWithoutACommandSaysNoCommandEntered()
		Initialize()
		Main.cmdStartLP.PerformClick()
		Assert.Equal("No command entered", Main.txtERROR.Text)
		' Pumping gives any wrongly started loop time to tick and show its counter.
		Pump(0.7)
		Assert.False(Main.txtLpCtr.Visible)
	End Sub

	' --- Format choice ---

	<Fact>
	Public Sub FormatChoiceSetsAutoQueryAndDisplayAll()
		Initialize()
		Main._optAutoFmt_0.PerformClick()
		Assert.True(Main.ckAuto.Checked)
		Assert.False(Main.ckDispAll.Checked)
		Main._optAutoFmt_1.PerformClick()
		Assert.False(Main.ckAuto.Checked)
		Assert.True(Main.ckDispAll.Checked)
	End Sub
End Class
