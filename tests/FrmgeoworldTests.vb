'The main window's jobs, on the real Frmgeoworld, with events raised through its controls.
Public Class FrmgeoworldTests
	Private world As Frmgeoworld
	Private home As String

	''' <summary>
	''' Each test runs in a fresh temporary folder made the current directory, so areas saved under
	''' CurDir()\areadata land there and no map is left over from another test. The window is shown
	''' so that its controls report Visible.
	''' </summary>
	<SetUp> Public Sub Start()
		home = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
		IO.Directory.CreateDirectory(home)
		Environment.CurrentDirectory = home
		world = New Frmgeoworld()
		world.Show()
	End Sub

	<TearDown> Public Sub Finish()
		world.Dispose()
		' The current directory is moved off home before home is deleted with all its files.
		Environment.CurrentDirectory = IO.Path.GetTempPath()
		IO.Directory.Delete(home, True)
	End Sub

	''' <summary>
	''' Collects the names of the visible highlight and sub-region controls and sorts them
	''' ordinally, so each expected string has one fixed order: "_kencg_2" comes before "esasia"
	''' because '_' is 0x5F and 'e' is 0x65.
	''' </summary>
	Private Function Shown() As String
		Dim names As New List(Of String)
		For Each c As Control In world.Controls
			If c.Visible AndAlso (c.Name.Contains("cg") OrElse c.Name.Contains("asia") OrElse c.Name = "russia") Then names.Add(c.Name)
		Next
		names.Sort(StringComparer.Ordinal)
		Return String.Join(" ", names)
	End Function

	<Test> Public Sub StartHidesEveryHighlightAndCentres()
		Assert.That(Shown(), [Is].Empty)
		' Integer division, as in a centring that truncates half pixels.
		Assert.That(world.Left, [Is].EqualTo((Screen.PrimaryScreen.Bounds.Width - world.Width) \ 2))
		Assert.That(world.Top, [Is].EqualTo((Screen.PrimaryScreen.Bounds.Height - world.Height) \ 2))
	End Sub

	<Test> Public Sub HoverShowsTheContinentAndOverAsiaItsSubRegions()
		' The hover is raised with no button pressed.
		Raise(world.keng2, "OnMouseMove", Mouse(5, 5))
		Assert.That(Shown(), [Is].EqualTo("_kencg_2 esasia russia wasia"))
		Raise(world.keng3, "OnMouseMove", Mouse(5, 5))
		Assert.That(Shown(), [Is].EqualTo("_kencg_3"))
	End Sub

	<Test> Public Sub SubRegionHoverShowsOnlyItsImage()
		Raise(world.keng2, "OnMouseMove", Mouse(5, 5))
		Raise(world.esasia, "OnMouseMove", Mouse(5, 5))
		Assert.That(Shown(), [Is].EqualTo("_kencg_2 esasia esasiacg russia wasia"))
		Raise(world.russia, "OnMouseMove", Mouse(5, 5))
		Assert.That(Shown(), [Is].EqualTo("_kencg_2 esasia russia russiacg wasia"))
		Raise(world.wasia, "OnMouseMove", Mouse(5, 5))
		Assert.That(Shown(), [Is].EqualTo("_kencg_2 esasia russia wasia wasiacg"))
		Raise(world.kencg(2), "OnMouseMove", Mouse(5, 5))
		Assert.That(Shown(), [Is].EqualTo("_kencg_2 esasia russia wasia"))
	End Sub

	<Test> Public Sub ContinentClickOpensItsArea()
		' Opened returns the detail window's caption; the caption has 州 while KENNAME has no 州.
		Assert.That(Opened(Sub() Raise(world.kencg(8), "OnClick", EventArgs.Empty)), [Is].EqualTo("南アメリカ州"))
		Assert.That(SHOKI.KENNAME, [Is].EqualTo("南アメリカ"))
		Assert.That(SHOKI.SVNAME, [Is].EqualTo(CurDir() & "\areadata\南アメリカ"))
	End Sub

	<Test> Public Sub SubRegionLabelOrImageClickOpensItsArea()
		Dim areas = New Dictionary(Of Control, String) From {
			{world.esasia, "東南アジア"}, {world.esasiacg, "東南アジア"}, {world.russia, "ロシア"},
			{world.russiacg, "ロシア"}, {world.wasia, "西アジア"}, {world.wasiacg, "西アジア"}}
		For Each area In areas
			' The control's name is passed as the message, so a failure names the control that was
			' clicked.
			Assert.That(Opened(Sub() Raise(area.Key, "OnClick", EventArgs.Empty)), [Is].EqualTo(area.Value), area.Key.Name)
			Assert.That(SHOKI.SVNAME, [Is].EqualTo(CurDir() & "\areadata\" & area.Value), area.Key.Name)
		Next
	End Sub

	<Test> Public Sub OriginalMapChoiceOpensThatMap()
		Assert.That(Opened(Sub() world.ComboBox1.SelectedIndex = 2), [Is].EqualTo("マップ3"))
		Assert.That(SHOKI.SVNAME, [Is].EqualTo(CurDir() & "\areadata\map3"))
	End Sub

	<Test> Public Sub DrawnMapIsSavedAndShownAgainForItsAreaOnly()
		' The stroke runs from (10,10) to (60,10), so it passes pixel (30,10).
		Dim stroke As Action(Of FrmPref) =
			Sub(pref)
				Raise(pref.PictureBox1, "OnMouseDown", Mouse(10, 10, MouseButtons.Left))
				Raise(pref.PictureBox1, "OnMouseMove", Mouse(60, 10, MouseButtons.Left))
			End Sub
		Assert.That(Opened(Sub() world.ComboBox1.SelectedIndex = 1, stroke), [Is].EqualTo("マップ2"))
		' map.png is written when FrmPref closes, so it exists once Opened returns.
		Using fs As New IO.FileStream(IO.Path.Combine(home, "areadata", "map2", "map.png"), IO.FileMode.Open)
			Assert.That(New Drawing.Bitmap(fs).GetPixel(30, 10).ToArgb(), [Is].EqualTo(Drawing.Color.Black.ToArgb()))
		End Using

		Dim pixel As Func(Of FrmPref, Integer) = Function(pref) CType(pref.PictureBox1.Image, Drawing.Bitmap).GetPixel(30, 10).ToArgb()
		Dim africa As Integer
		' Africa has no saved map, so its picture stays white at (30,10).
		Assert.That(Opened(Sub() Raise(world.kencg(1), "OnClick", EventArgs.Empty), Sub(pref) africa = pixel(pref)), [Is].EqualTo("アフリカ州"))
		Assert.That(africa, [Is].EqualTo(Drawing.Color.White.ToArgb()))
		' Opening map3 in between shows that map2's stroke comes back from its saved file on the
		' next showing.
		Opened(Sub() world.ComboBox1.SelectedIndex = 2)
		Dim again As Integer
		Opened(Sub() world.ComboBox1.SelectedIndex = 1, Sub(pref) again = pixel(pref))
		Assert.That(again, [Is].EqualTo(Drawing.Color.Black.ToArgb()))
	End Sub
End Class
