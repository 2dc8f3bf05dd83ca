'The area that the detail window FrmPref shows: its name, its folder name and the folder its map is saved in.
Module SHOKI
	Public JNAME As String
	Public KENNAME As String
	Public SVNAME As String
End Module
