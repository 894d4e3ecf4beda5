' Registrator that lets a grid create the custom tile view and its view info under the name
' NorleTraTileView.
Imports DevExpress.Utils.Registry
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Registrator
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Base.ViewInfo
Imports DevExpress.XtraGrid.Views.Tile

Public Class BaseTileGridViewInfoRegistrator
	Inherits TileViewInfoRegistrator

	Public Overrides ReadOnly Property ViewName() As String
		Get
			' This name matches the one BaseTileGridView returns.
			Return "NorleTraTileView"
		End Get
	End Property

	Public Overrides Function CreateView(ByVal grid As GridControl) As BaseView
		Return New BaseTileGridView()
	End Function

	Public Overrides Function CreateViewInfo(ByVal view As BaseView) As BaseViewInfo
		' TryCast yields Nothing for a view that is not a BaseTileGridView, and that Nothing is
		' passed to the constructor.
		Return New BaseTileGridViewInfo(TryCast(view, BaseTileGridView))
	End Function

End Class
