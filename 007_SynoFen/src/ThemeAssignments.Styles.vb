Partial Public Class ThemeAssignments

    ''' <summary>
    ''' Gives the controls below ParentControl the theme's font family and font colour, as
    ''' UpdateChildControls does; run when the host form has loaded.
    ''' </summary>
    Public Sub AssignStyleToSubControls(ByVal ParentControl As Control)
        Me.UpdateChildControls(ParentControl)
    End Sub

End Class
