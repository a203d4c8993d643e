Namespace My
	Partial Friend Class MyApplication
		Protected Overrides Sub OnCreateMainForm()
			Me.MainForm = Global.M95kybd.frmMain
		End Sub
	End Class
End Namespace
