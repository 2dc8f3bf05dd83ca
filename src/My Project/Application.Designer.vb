Namespace My
	'Frmgeoworld is the main form: My.Application's Sub Main opens it.
	Partial Friend Class MyApplication
		Protected Overrides Sub OnCreateMainForm()
			System.Windows.Forms.Application.AddMessageFilter(New MonoMouseMoves())
			Me.MainForm = Global.geoworld.Frmgeoworld
		End Sub
	End Class
End Namespace
