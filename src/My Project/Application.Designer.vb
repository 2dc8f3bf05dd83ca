Namespace My
	'Frmgeoworld is the main form: My.Application's Sub Main opens it.
	Partial Friend Class MyApplication
		Protected Overrides Sub OnCreateMainForm()
			Me.MainForm = Global.geoworld.Frmgeoworld
		End Sub
	End Class
End Namespace
