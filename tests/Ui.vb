'Raises a control's events as Windows Forms does, so that the forms' Handles wiring runs, and answers
'the detail window that a handler opens with ShowDialog.
Module Ui
	Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal e As EventArgs)
		GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {e})
	End Sub

	Function Mouse(ByVal x As Integer, ByVal y As Integer, Optional ByVal button As MouseButtons = MouseButtons.None) As MouseEventArgs
		Return New MouseEventArgs(button, 0, x, y, 0)
	End Function

	''' <summary>
	''' Runs opening, which should show FrmPref modally; while it is open, atOpen gets it, then it is
	''' closed. Returns its caption, or Nothing when it did not open.
	''' </summary>
	Function Opened(ByVal opening As Action, Optional ByVal atOpen As Action(Of FrmPref) = Nothing) As String
		Dim caption As String = Nothing
		Dim failure As Exception = Nothing
		Dim watch As New Timer With {.Interval = 20}
		AddHandler watch.Tick,
			Sub()
				Dim pref = Application.OpenForms.OfType(Of FrmPref)().FirstOrDefault(Function(f) f.Visible)
				If pref Is Nothing Then Exit Sub
				watch.Stop()
				caption = pref.Text
				Try
					If atOpen IsNot Nothing Then atOpen(pref)
				Catch ex As Exception
					failure = ex
				End Try
				pref.Close()
			End Sub
		watch.Start()
		opening()
		watch.Dispose()
		If failure IsNot Nothing Then Throw failure
		Return caption
	End Function
End Module
