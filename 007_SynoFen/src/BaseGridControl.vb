' Grid control subclass that adds nothing to GridControl.
Imports DevExpress.XtraGrid

Public Class BaseGridControl
		Inherits GridControl
	
	End Class
