'Adapts Mono's Windows Forms to what the forms expect of Windows. When a control under a pointer that
'does not move is shown or hidden, Mono queues a WM_MOUSEMOVE for the control found under the pointer at
'that moment; Windows sends none that the pointer did not make. Frmgeoworld's keng_MouseMove hides and shows
'the highlight over its own hotspot, so under Mono each move queued another without end. This filter drops
'a mouse move to the point where the last one was.
Friend Class MonoMouseMoves
	Implements System.Windows.Forms.IMessageFilter

	Private Const WM_MOUSEMOVE As Integer = &H200
	Private last As System.Drawing.Point

	Public Function PreFilterMessage(ByRef m As System.Windows.Forms.Message) As Boolean Implements System.Windows.Forms.IMessageFilter.PreFilterMessage
		Dim target As System.Windows.Forms.Control = System.Windows.Forms.Control.FromHandle(m.HWnd)
		If m.Msg <> WM_MOUSEMOVE OrElse target Is Nothing Then Return False
		Dim at As System.Drawing.Point = target.PointToScreen(New System.Drawing.Point(m.LParam.ToInt32()))
		If at = last Then Return True
		last = at
		Return False
	End Function
End Class
