Partial Class BaseForm
	Inherits DevExpress.XtraEditors.XtraForm

	Private Sub InitializeComponent()
		SuspendLayout()
		' 
		' BaseForm
		' 
		ClientSize = New Size(649, 466)
		Name = "BaseForm"
		ResumeLayout(False)

	End Sub
End Class
