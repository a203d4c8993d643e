Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

''' <summary>
''' Holds the state shared between forms: the selected port number gCP and the CRLF string NL.
''' </summary>
Module Module1
	' ****************************************************
	' *** Monitors Com Port ID ***
	' gCP is the COM port number
	' Set to zero is no port selected
	Public gCP As Short
	' *** NL is set for Carriage Return Line Feed pair ***
	Public NL As String
	' ****************************************************

	' The Tdelay subroutine places an intermediary wait
	' and time acording to the rating in Sec.
	' ****************************************************
	Sub Tdelay(ByRef Sec As Object)
		' Wait number of seconds indicated in Sec and then Return
		' Without this subroutine the PC and GPIB cannot
		' correctly communicate
		Dim T1, T0 As Single
		' The wait polls the clock and calls DoEvents, so the form keeps handling events.
		' Tdelay(0.1) returns just after 100 ms.
		T0 = VB.Timer
		Do
			T1 = VB.Timer
			' Timer goes back to 0 at midnight; adding a day's seconds keeps the wait its length.
			If T1 < T0 Then T1 = T1 + 86400
			System.Windows.Forms.Application.DoEvents()
		Loop Until (T1 - T0) > Sec
	End Sub

End Module
