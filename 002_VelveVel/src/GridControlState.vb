Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Keeps a grid view's focused row and scroll position across a reload of its data. The focused
''' row is found again by the value of its key field, so a reload that adds or removes rows still
''' lands on the same record.
''' </summary>
Public Class GridControlState

    Public Class ViewDescriptor
        Public ReadOnly RelationName As String
        Public ReadOnly KeyFieldName As String

        Public Sub New(relationName As String, keyFieldName As String)
            Me.RelationName = relationName
            Me.KeyFieldName = keyFieldName
        End Sub
    End Class

    Private ReadOnly descriptor As ViewDescriptor
    Private focusedKey As Object
    Private topRowIndex As Integer

    ''' <summary>
    ''' The first descriptor names the key of the top-level view; a view with no relation name is
    ''' the main view.
    ''' </summary>
    Public Sub New(viewDescriptors As ViewDescriptor())
        descriptor = viewDescriptors(0)
    End Sub

    Public Sub SaveViewInfo(view As GridView)
        focusedKey = KeyOf(view.GetRow(view.FocusedRowHandle))
        topRowIndex = view.TopRowIndex
    End Sub

    Public Sub LoadViewInfo(view As GridView)
        If focusedKey IsNot Nothing Then
            Dim handle = 0
            Dim row = view.GetRow(handle)
            While row IsNot Nothing
                If focusedKey.Equals(KeyOf(row)) Then
                    view.FocusedRowHandle = handle
                    Exit While
                End If
                handle += 1
                row = view.GetRow(handle)
            End While
        End If
        view.TopRowIndex = topRowIndex
    End Sub

    Private Function KeyOf(row As Object) As Object
        If row Is Nothing Then Return Nothing
        Return CallByName(row, descriptor.KeyFieldName, CallType.Get)
    End Function

End Class
