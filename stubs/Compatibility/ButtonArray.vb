' Stand-in for ButtonArray of the VB6 compatibility library: a control array of buttons, each with
' an index, whose Click event is raised with the clicked button as sender.
Public Class ButtonArray
	Inherits System.ComponentModel.Component
	Implements System.ComponentModel.ISupportInitialize

	Private ReadOnly buttons As New System.Collections.Generic.Dictionary(Of Short, Button)
	Private ReadOnly indices As New System.Collections.Generic.Dictionary(Of Button, Short)

	Public Event Click As EventHandler

	Public Sub New(ByVal container As System.ComponentModel.IContainer)
		container.Add(Me)
	End Sub

	Public Sub SetIndex(ByVal button As Button, ByVal index As Short)
		buttons(index) = button
		indices(button) = index
		AddHandler button.Click, AddressOf ButtonClick
	End Sub

	Public Function GetIndex(ByVal sender As Object) As Short
		Return indices(DirectCast(sender, Button))
	End Function

	Default Public ReadOnly Property Item(ByVal index As Short) As Button
		Get
			Return buttons(index)
		End Get
	End Property

	Private Sub ButtonClick(ByVal sender As Object, ByVal e As EventArgs)
		RaiseEvent Click(sender, e)
	End Sub

	Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
	End Sub

	Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
	End Sub
End Class
