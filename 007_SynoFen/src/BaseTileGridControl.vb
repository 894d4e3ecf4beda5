Imports System.ComponentModel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports BelroZo

<ToolboxItem(True)> _
Public Class BaseTileGridControl
    Inherits GridControl

    Public Event ParentFormAssigned()

    Public ReadOnly Property ParentForm As ICoreFormMethods

	''' <summary>
	''' The form is stored even when it is Nothing, but ParentFormAssigned fires only for a non-null
	''' form.
	''' </summary>
	Public Sub SetForm(ByVal LoadedForm As ICoreFormMethods)
	    _ParentForm = LoadedForm

		If _ParentForm Is Nothing Then
			Exit Sub
		End If

		RaiseEvent ParentFormAssigned
    End Sub

	''' <summary>
	''' "NorleTraTileView" must equal the ViewName of the registrator added below, or the default
	''' view cannot be created.
	''' </summary>
	Protected Overrides Function CreateDefaultView() As BaseView
		Return CreateView("NorleTraTileView")
	End Function

	Protected Overrides Sub RegisterAvailableViewsCore(collection As DevExpress.XtraGrid.Registrator.InfoCollection)
		MyBase.RegisterAvailableViewsCore(collection)
		collection.Add(New BaseTileGridViewInfoRegistrator())
	End Sub
End Class
