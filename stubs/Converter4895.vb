' Plain stand-in for the 4895 GPIB/serial converter on COM1, with one GPIB instrument behind it at
' address 5; no device answers at any other address.
' It takes the commands that the program sends and answers as the program expects; it is no GPIB
' simulator. Commands end in CR, replies in CR LF, and letter case does not matter.
Namespace Global.Stubs
	Public Class Converter4895
		Private Shared ReadOnly OnCOM1 As New Converter4895()
		Private Const InstrumentAddr As Integer = 5

		Private Unfinished As String = ""   ' what has come since the last CR
		' The instrument's reply to its last query, until it is read or cleared.
		Private Pending As String
		' The address named by WRT; the next line is the command for it.
		Private WrtAddr As String

		' The device that hangs on the port, or Nothing.
		Public Shared Function OnPort(ByVal Port As Short) As Converter4895
			Return If(Port = 1, OnCOM1, Nothing)
		End Function

		' Takes what the port sends and returns the reply lines, each ending in CR LF.
		Public Function Receive(ByVal Text As String) As List(Of String)
			Dim Replies As New List(Of String)
			Unfinished &= Text
			If Unfinished.Contains("@@@") Then
				' Reset: whatever was pending is forgotten.
				Unfinished = ""
				Pending = Nothing
				WrtAddr = Nothing
			End If
			Dim CR As Integer = Unfinished.IndexOf(Chr(13))
			Do While CR >= 0
				Dim Line As String = Unfinished.Substring(0, CR).Trim()
				Unfinished = Unfinished.Substring(CR + 1)
				For Each Reply As String In Command(Line)
					Replies.Add(Reply & Chr(13) & Chr(10))
				Next
				CR = Unfinished.IndexOf(Chr(13))
			Loop
			Return Replies
		End Function

		Private Function Command(ByVal Line As String) As List(Of String)
			Dim Replies As New List(Of String)
			If WrtAddr IsNot Nothing Then
				Query(WrtAddr, Line)
				WrtAddr = Nothing
				Return Replies
			End If
			Dim Space As Integer = Line.IndexOf(" "c)
			Dim Verb As String = UCase(If(Space < 0, Line, Line.Substring(0, Space)))
			Dim Rest As String = If(Space < 0, "", Line.Substring(Space + 1).Trim())
			' The address is the last word, as in "RD #100 05".
			Dim Addr As String = Rest.Substring(Rest.LastIndexOf(" "c) + 1)
			Select Case Verb
				Case "ID"
					Replies.Add("4895 GPIB/Serial Converter stand-in")
				Case "OUTPUT"
					Dim Semi As Integer = Rest.IndexOf(";"c)
					If Semi >= 0 Then Query(Rest.Substring(0, Semi).Trim(), Rest.Substring(Semi + 1))
				Case "WRT"
					WrtAddr = Addr
				Case "ENTER", "RD"
					If Pending IsNot Nothing AndAlso Val(Addr) = InstrumentAddr Then
						Replies.Add(Pending)
						' RD follows the reply with its byte count, CR LF included.
						If Verb = "RD" Then Replies.Add(CStr(Pending.Length + 2))
						Pending = Nothing
					End If
				Case "SPOLL"
					If Val(Addr) = InstrumentAddr Then Replies.Add(If(Pending Is Nothing, "0", "16"))
				Case "CLEAR"
					If Val(Addr) = InstrumentAddr Then Pending = Nothing
			End Select
			Return Replies
		End Function

		' Hands a command to the instrument; a query leaves its reply pending.
		Private Sub Query(ByVal Addr As String, ByVal Cmd As String)
			If Val(Addr) <> InstrumentAddr OrElse Not Cmd.Contains("?") Then Return
			Dim Asked As String = UCase(Cmd.Trim())
			If Asked = "*IDN?" Then
				Pending = "Stand-in instrument at GPIB address " & Addr
			Else
				' Any other query reads a number that follows from the query and the address.
				Dim Sum As Integer = Val(Addr)
				For Each C As Char In Asked
					Sum += AscW(C)
				Next
				Pending = CStr(Sum Mod 1000)
			End If
		End Sub
	End Class
End Namespace
