' Stand-in for the MSComm ActiveX control (AxMSCommLib.AxMSComm); there is no COM here.
' It keeps the port's settings and receive buffer. An open port leads in process to what hangs on it:
' the 4895 stand-in on COM1 (Stubs.Converter4895), nothing on the other ports.
' The device's reply lines arrive one at a time: the next one once what has arrived has been taken.
Namespace Global.AxMSCommLib
	Public Class AxMSComm
		Inherits System.Windows.Forms.Control
		Implements System.ComponentModel.ISupportInitialize

		Private Device As Stubs.Converter4895
		Private ReadOnly Sent As New Queue(Of String)
		Private Arrived As String = ""
		Private IsOpen As Boolean

		Public Property OcxState As System.Windows.Forms.AxHost.State
		Public Property CommPort As Short
		' "baud,parity,data bits,stop bits"
		Public Property Settings As String = "9600,N,8,1"
		' Characters one read of Input takes; 0 takes all that has arrived.
		Public Property InputLen As Short

		' Raised for communication events; the control raises none (no receive threshold is set).
		Public Event OnComm As System.EventHandler

		Public Sub New()
			' The control is not seen at run time.
			Visible = False
		End Sub

		Public Property PortOpen As Boolean
			Get
				Return IsOpen
			End Get
			Set(ByVal Value As Boolean)
				IsOpen = Value
				Device = If(Value, Stubs.Converter4895.OnPort(CommPort), Nothing)
				InBufferCount = 0
			End Set
		End Property

		' Sends the string; with nothing on the port it is lost.
		Public WriteOnly Property Output As String
			Set(ByVal Value As String)
				If Device Is Nothing Then Return
				For Each Line As String In Device.Receive(Value)
					Sent.Enqueue(Line)
				Next
			End Set
		End Property

		' Takes what has arrived out of the receive buffer.
		Public ReadOnly Property Input As String
			Get
				Arrive()
				Dim Count As Integer = If(InputLen = 0, Arrived.Length, Math.Min(CInt(InputLen), Arrived.Length))
				Input = Arrived.Substring(0, Count)
				Arrived = Arrived.Substring(Count)
			End Get
		End Property

		' Characters waiting in the receive buffer; setting 0 empties it.
		Public Property InBufferCount As Short
			Get
				Arrive()
				Return Arrived.Length
			End Get
			Set(ByVal Value As Short)
				If Value <> 0 Then Return
				Arrived = ""
				Sent.Clear()
			End Set
		End Property

		Private Sub Arrive()
			If Arrived.Length = 0 AndAlso Sent.Count > 0 Then Arrived = Sent.Dequeue()
		End Sub

		Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
		End Sub
	End Class
End Namespace
