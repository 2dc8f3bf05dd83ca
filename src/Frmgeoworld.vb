Option Strict Off
Option Explicit On
Friend Class Frmgeoworld
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' End terminates the whole application at once, so form closing events and any later cleanup
	''' do not run.
	''' </summary>
	Public Sub endd_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ENDD.Click
		End
	End Sub
	
	
	Private Sub Frmgeoworld_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' This centers the form on the primary screen using integer division. For example, a
		' 1920-pixel-wide screen and an 800-pixel form give Left = 560.
		Me.Left = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width - Me.Width) \ 2
		Me.Top = (System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height - Me.Height) \ 2
		
		
		
		' Region highlights start hidden and appear only while the pointer is over the matching
		' keng picture. Indices 1, 2, 4, 5, 6 and 8 are the ones this form uses.
		kencg(1).Visible = False
		kencg(2).Visible = False
		kencg(8).Visible = False
		kencg(4).Visible = False
		kencg(5).Visible = False
		kencg(6).Visible = False
		
		' The three Asian subregion pictures and their highlights stay hidden until the Asia
		' picture is hovered.
		esasia.Visible = False
		russia.Visible = False
		wasia.Visible = False
		esasiacg.Visible = False
		russiacg.Visible = False
		wasiacg.Visible = False
	End Sub
	
	
	''' <summary>
	''' Clicking a highlighted region stores its names in the shared SHOKI fields and then opens
	''' FrmPref as a modal dialog, so this handler returns only after that dialog closes.
	''' </summary>
	Private Sub kencg_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kencg.Click
        ' kencg is a control array, and GetIndex returns the index of the highlight that raised
        ' the click.
        Dim Index As Short = kencg.GetIndex(eventSender)
        ' JNAME gets the name with the 州 suffix and KENNAME gets it without. An index outside
        ' these cases leaves both fields holding the previous selection.
        Select Case Index
            Case 1
                SHOKI.JNAME = "アフリカ州"
                SHOKI.KENNAME = "アフリカ"
            Case 2
                SHOKI.JNAME = "アジア州"
                SHOKI.KENNAME = "アジア"
            Case 8
                SHOKI.JNAME = "南アメリカ州"
                SHOKI.KENNAME = "南アメリカ"
            Case 4
                SHOKI.JNAME = "ヨーロッパ州"
                SHOKI.KENNAME = "ヨーロッパ"
            Case 5
                SHOKI.JNAME = "北アメリカ州"
                SHOKI.KENNAME = "北アメリカ"
            Case 6
                SHOKI.JNAME = "オセアニア州"
                SHOKI.KENNAME = "オセアニア"
        End Select
        ' SVNAME is derived from KENNAME, so it must be built after the Select. With a current
        ' directory of C:\app and index 1 it becomes C:\app\areadata\アフリカ. CurDir is the process
        ' working directory, not necessarily the program folder.
        SHOKI.SVNAME = CurDir() + "\areadata\" + SHOKI.KENNAME
        Call FrmPref.ShowDialog()

    End Sub

    ''' <summary>
    ''' One handler serves all six keng pictures. It clears every highlight first so that only the
    ''' hovered region is shown.
    ''' </summary>
    Private Sub keng_MouseMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keng1.MouseMove, keng2.MouseMove, keng3.MouseMove, keng4.MouseMove, keng5.MouseMove, keng6.MouseMove

        kencg(1).Visible = False
        kencg(2).Visible = False
        kencg(8).Visible = False
        kencg(4).Visible = False
        kencg(5).Visible = False
        kencg(6).Visible = False
        esasia.Visible = False
        russia.Visible = False
        wasia.Visible = False
        esasiacg.Visible = False
        russiacg.Visible = False
        wasiacg.Visible = False

        ' Pictures are told apart by Name, and the cast assumes every sender is a PictureBox.
        Dim kenNo As String = CType(sender, System.Windows.Forms.PictureBox).Name

        If kenNo = keng1.Name Then
            kencg(1).Visible = True
        ElseIf kenNo = keng2.Name Then
            ' Hovering Asia also reveals the three subregion pictures, which stay visible until
            ' another keng picture is hovered.
            kencg(2).Visible = True
            esasia.Visible = True
            russia.Visible = True
            wasia.Visible = True
        ElseIf kenNo = keng3.Name Then
            ' keng3 is paired with kencg(8), matching Case 8 in kencg_Click.
            kencg(8).Visible = True
        ElseIf kenNo = keng4.Name Then
            kencg(4).Visible = True
        ElseIf kenNo = keng5.Name Then
            kencg(5).Visible = True
        ElseIf kenNo = keng6.Name Then
            kencg(6).Visible = True
        End If


    End Sub

    ''' <summary>
    ''' The selection index mp picks a numbered map. Index 0 gives "マップ1" and "map1", so the folder
    ''' is areadata\map1. A cleared selection (index -1) would give map0.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim mp As Short
        mp = ComboBox1.SelectedIndex
        SHOKI.JNAME = "マップ" & (mp + 1)

        SHOKI.KENNAME = "map" & (mp + 1)

        ' This uses the same path rule as the region handlers and opens the dialog the same way.
        SHOKI.SVNAME = CurDir() & "\areadata\" & SHOKI.KENNAME

        Call FrmPref.ShowDialog()
    End Sub

    ''' <summary>
    ''' Each subregion handler and its cg counterpart assign identical values to JNAME and KENNAME,
    ''' so clicking either the picture or its highlight opens the same folder.
    ''' </summary>
    Private Sub esasia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles esasia.Click
        SHOKI.JNAME = "東南アジア"

        SHOKI.KENNAME = "東南アジア"

        SHOKI.SVNAME = CurDir() & "\areadata\" & SHOKI.KENNAME

        Call FrmPref.ShowDialog()

    End Sub

    Private Sub russia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles russia.Click
        SHOKI.JNAME = "ロシア"

        SHOKI.KENNAME = "ロシア"

        SHOKI.SVNAME = CurDir() & "\areadata\" & SHOKI.KENNAME

        Call FrmPref.ShowDialog()

    End Sub

    Private Sub wasia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wasia.Click
        SHOKI.JNAME = "西アジア"
        SHOKI.KENNAME = "西アジア"
        SHOKI.SVNAME = CurDir() & "\areadata\" & SHOKI.KENNAME
        Call FrmPref.ShowDialog()
    End Sub
    ''' <summary>
    ''' Hovering a subregion shows only its own highlight and hides the other two.
    ''' </summary>
    Private Sub esasia_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles esasia.MouseMove
        esasiacg.Visible = True
        russiacg.Visible = False
        wasiacg.Visible = False
    End Sub

    ''' <summary>
    ''' Moving onto a main highlight clears all subregion highlights but leaves the subregion
    ''' pictures themselves visible.
    ''' </summary>
    Private Sub kencg_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles kencg.MouseMove
        esasiacg.Visible = False
        russiacg.Visible = False
        wasiacg.Visible = False
    End Sub

    Private Sub esasiacg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles esasiacg.Click
        SHOKI.JNAME = "東南アジア"

        SHOKI.KENNAME = "東南アジア"
        SHOKI.SVNAME = CurDir() & "\areadata\" & SHOKI.KENNAME
        Call FrmPref.ShowDialog()

    End Sub
    Private Sub wasia_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles wasia.MouseMove
        esasiacg.Visible = False
        russiacg.Visible = False
        wasiacg.Visible = True
    End Sub

    Private Sub russia_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles russia.MouseMove
        esasiacg.Visible = False
        russiacg.Visible = True
        wasiacg.Visible = False
    End Sub

    Private Sub wasiacg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wasiacg.Click
        SHOKI.JNAME = "西アジア"
        SHOKI.KENNAME = "西アジア"
        SHOKI.SVNAME = CurDir() & "\areadata\" & SHOKI.KENNAME
        Call FrmPref.ShowDialog()

    End Sub

    Private Sub russiacg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles russiacg.Click
        SHOKI.JNAME = "ロシア"

        SHOKI.KENNAME = "ロシア"

        SHOKI.SVNAME = CurDir() & "\areadata\" & SHOKI.KENNAME

        Call FrmPref.ShowDialog()

    End Sub

End Class
