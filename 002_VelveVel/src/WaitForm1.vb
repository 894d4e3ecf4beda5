''' <summary>
''' The splash shown while frmMain connects to the datastore.
''' </summary>
Public Class WaitForm1
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        StartPosition = FormStartPosition.CenterParent
        ClientSize = New Drawing.Size(260, 70)
        Text = "Please Wait"
        Controls.Add(New Label With {.Text = "Loading...", .Dock = DockStyle.Fill, .TextAlign = Drawing.ContentAlignment.MiddleCenter})
    End Sub

End Class
