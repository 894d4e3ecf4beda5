' View-info class for the custom tile view that only passes the view to the TileViewInfo
' constructor.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Views.Tile.ViewInfo

Public Class BaseTileGridViewInfo
	Inherits TileViewInfo

	Public Sub New(ByVal view As TileView)
		MyBase.New(view)
	End Sub

End Class
