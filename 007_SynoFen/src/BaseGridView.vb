' Read-only grid view that uses a 14-point Arial font for rows, the focused cell and headers.
Imports DevExpress.XtraGrid.Views.Grid

Public Class BaseGridView
		Inherits GridView

		Public Sub New()

			Me.Appearance.Row.Font = New Font(New Font("Arial", 14),
																	 FontStyle.Regular)
			Me.Appearance.FocusedCell.Font = Me.Appearance.Row.Font
			Me.Appearance.HeaderPanel.Font = Me.Appearance.Row.Font

		End Sub

		''' <summary>
		''' Runs on every data source change, so newly created columns also become non-editable and
		''' unfocusable and are sized to their content.
		''' </summary>
		Private Sub BaseGridView_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataSourceChanged
			For Each c As DevExpress.XtraGrid.Columns.GridColumn In Me.Columns
				c.OptionsColumn.AllowEdit = False
				c.OptionsColumn.AllowFocus = False
				c.BestFit()
			Next
		End Sub
	End Class
