' Settings panel that only stores the form passed to SetForm and exposes it through ParentForm,
' with no event raised.
Imports DevExpress.XtraEditors
Imports BelroZo

Public Class BaseSettingsPanel
		Inherits XtraPanel
		Implements IBaseSettingsPanel

		Private _ParentForm As ICoreFormMethods
		Public ReadOnly Property ParentForm() As ICoreFormMethods
			Get
				Return _ParentForm
			End Get
		End Property

		Public Sub SetForm(ByVal LoadedForm As ICoreFormMethods) Implements IBaseSettingsPanel.SetForm
			_ParentForm = LoadedForm
		End Sub
	End Class
