'Stand-in for the control arrays of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
'which is not to be had here. Only what Frmgeoworld uses: controls joined under a Short index, and their
'Click and MouseMove raised by the array with the member control as sender.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

	Public MustInherit Class ControlArray
		Implements System.ComponentModel.ISupportInitialize

		Public Sub New(ByVal container As System.ComponentModel.IContainer)
		End Sub

		Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
		End Sub
	End Class

	Public Class PictureBoxArray
		Inherits ControlArray

		Private ReadOnly members As New System.Collections.Generic.Dictionary(Of Short, System.Windows.Forms.PictureBox)

		Public Event Click As System.EventHandler
		Public Event MouseMove As System.Windows.Forms.MouseEventHandler

		Public Sub New(ByVal container As System.ComponentModel.IContainer)
			MyBase.New(container)
		End Sub

		Public Sub SetIndex(ByVal control As System.Windows.Forms.PictureBox, ByVal index As Short)
			members(index) = control
			AddHandler control.Click, Sub(sender, e) RaiseEvent Click(sender, e)
			AddHandler control.MouseMove, Sub(sender, e) RaiseEvent MouseMove(sender, e)
		End Sub

		Public Function GetIndex(ByVal control As Object) As Short
			For Each member In members
				If member.Value Is control Then Return member.Key
			Next
			Return -1
		End Function

		Default Public ReadOnly Property Item(ByVal index As Short) As System.Windows.Forms.PictureBox
			Get
				Return members(index)
			End Get
		End Property
	End Class

	Public Class LabelArray
		Inherits ControlArray

		Public Sub New(ByVal container As System.ComponentModel.IContainer)
			MyBase.New(container)
		End Sub
	End Class

End Namespace
