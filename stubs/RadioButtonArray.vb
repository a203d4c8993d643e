' Stand-in for RadioButtonArray of the VB6 compatibility library, which is not to be had here.
' It holds the option buttons of one control array by index and passes on their CheckedChanged.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
	Public Class RadioButtonArray
		Inherits System.ComponentModel.Component
		Implements System.ComponentModel.ISupportInitialize

		Private ReadOnly Buttons As New Dictionary(Of Short, System.Windows.Forms.RadioButton)

		' Raised with the button as sender whenever one of the array's buttons is checked or unchecked.
		Public Event CheckedChanged As System.EventHandler

		Public Sub New(ByVal Container As System.ComponentModel.IContainer)
			Container.Add(Me)
		End Sub

		Public Sub SetIndex(ByVal Button As System.Windows.Forms.RadioButton, ByVal Index As Short)
			Buttons(Index) = Button
			AddHandler Button.CheckedChanged, AddressOf Button_CheckedChanged
		End Sub

		Public Function GetIndex(ByVal Button As System.Windows.Forms.RadioButton) As Short
			Return Buttons.First(Function(Entry) Entry.Value Is Button).Key
		End Function

		Default Public ReadOnly Property Item(ByVal Index As Short) As System.Windows.Forms.RadioButton
			Get
				Return Buttons(Index)
			End Get
		End Property

		Private Sub Button_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
			RaiseEvent CheckedChanged(sender, e)
		End Sub

		Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
		End Sub
	End Class
End Namespace
