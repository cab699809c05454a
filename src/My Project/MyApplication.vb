Namespace My

	''' <summary>
	''' The start: the application opens the form DemoVB and ends when it closes.
	''' </summary>
	Partial Friend Class MyApplication
		Protected Overrides Sub OnCreateMainForm()
			Me.MainForm = My.Forms.DemoVB
		End Sub
	End Class

End Namespace
