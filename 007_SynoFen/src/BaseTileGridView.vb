' Tile view registered under the name NorleTraTileView; ClearTemplate empties its column, row,
' span and template collections.
Imports DevExpress.XtraGrid.Views.Tile

Public Class BaseTileGridView
    Inherits TileView

	Protected Overrides ReadOnly Property ViewName() As String
		Get
			Return "NorleTraTileView"
		End Get
	End Property

    Public Sub ClearTemplate()
	    Me.TileColumns.Clear()
	    Me.TileRows.Clear()
	    Me.TileSpans.Clear()
	    Me.TileTemplate.Clear()
    End Sub
End Class
