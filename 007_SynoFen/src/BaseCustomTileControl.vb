' Tile control that holds its owning form, raises FormAssigned when that form is set, and ignores
' keyboard input through empty key overrides.
Imports DevExpress.XtraEditors
Imports BelroZo

Public Class BaseCustomTileControl
		Inherits TileControl


		Private _ParentForm As ICoreFormMethods
		Public Event FormAssigned()

		''' <summary>
		''' Leaves one empty group: any group count other than one clears all groups and adds a new
		''' one, while a single existing group only loses its items.
		''' </summary>
		Public Sub ConfigureSingleGroup()
			If Not Me.Groups.Count = 1 Then
				Me.Groups.Clear()
			End If

			If Me.Groups.Count = 0 Then
				Me.Groups.Add(New TileGroup)
			End If

			Me.Groups.Item(0).Items.Clear()
		End Sub

		Public ReadOnly Property ParentForm() As ICoreFormMethods
			Get
				Return _ParentForm
			End Get
		End Property

		Public Sub SetForm(ByVal LoadedForm As ICoreFormMethods)
			_ParentForm = LoadedForm
			' Dragging is disabled before FormAssigned fires.
			Me.AllowDrag = False
			Me.AllowDragTilesBetweenGroups = False
			RaiseEvent FormAssigned()
		End Sub

		Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
		End Sub

		Protected Overrides Function ProcessKeyEventArgs(ByRef m As System.Windows.Forms.Message) As Boolean
			Return False
		End Function

		Protected Overrides Function IsInputKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
			Return False
		End Function
	End Class
