Friend Class FrmPref
	Inherits System.Windows.Forms.Form

	'Where the last stroke ended.
	Private mae As System.Drawing.Point

	''' <summary>
	''' The default instance is shown again for each area, so the area that SHOKI names is read at
	''' every showing: its map.png when one is saved, else a blank white picture.
	''' </summary>
	Private Sub FrmPref_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
		If Not Me.Visible Then Exit Sub
		Me.Text = SHOKI.JNAME
		Dim zu As New System.Drawing.Bitmap(PictureBox1.ClientSize.Width, PictureBox1.ClientSize.Height)
		Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(zu)
			g.Clear(System.Drawing.Color.White)
			If System.IO.File.Exists(SHOKI.SVNAME & "\map.png") Then
				'Image.FromFile does not follow MONO_IOMAP; a FileStream does.
				Using fs As New System.IO.FileStream(SHOKI.SVNAME & "\map.png", System.IO.FileMode.Open, System.IO.FileAccess.Read)
					Using saved As System.Drawing.Image = System.Drawing.Image.FromStream(fs)
						g.DrawImage(saved, 0, 0, saved.Width, saved.Height)
					End Using
				End Using
			End If
		End Using
		PictureBox1.Image = zu
	End Sub

	Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
		mae = e.Location
	End Sub

	'Dragging with the left button draws black lines.
	Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
		If e.Button <> System.Windows.Forms.MouseButtons.Left Then Exit Sub
		Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(PictureBox1.Image)
			g.DrawLine(System.Drawing.Pens.Black, mae, e.Location)
		End Using
		mae = e.Location
		PictureBox1.Invalidate()
	End Sub

	Private Sub FrmPref_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
		System.IO.Directory.CreateDirectory(SHOKI.SVNAME)
		Using fs As New System.IO.FileStream(SHOKI.SVNAME & "\map.png", System.IO.FileMode.Create)
			PictureBox1.Image.Save(fs, System.Drawing.Imaging.ImageFormat.Png)
		End Using
	End Sub
End Class
