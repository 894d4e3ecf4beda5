Imports System.Reflection
Imports System.Threading

''' <summary>What a person does on the screen: waiting while the form runs, and clicking.</summary>
Friend Module Ui

    ''' <summary>Runs the form's messages (the reader's captures arrive through them) until the condition holds.</summary>
    Friend Function PumpUntil(condition As Func(Of Boolean), Optional timeoutSeconds As Integer = 30) As Boolean
        Dim deadline = DateTime.UtcNow.AddSeconds(timeoutSeconds)
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(10)
        Loop While DateTime.UtcNow < deadline
        Return condition()
    End Function

    Friend Sub PumpFor(milliseconds As Integer)
        PumpUntil(Function() False, milliseconds \ 1000 + 1)
    End Sub

    ''' <summary>A left click on the control at the given point.</summary>
    Friend Sub ClickAt(control As Control, where As Point)
        Dim args As New MouseEventArgs(MouseButtons.Left, 1, where.X, where.Y, 0)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {args})
        Application.DoEvents()
    End Sub

    Friend Sub Click(control As Control)
        ClickAt(control, New Point(control.Width \ 2, control.Height \ 2))
    End Sub

    ''' <summary>A left click in the middle of a tile of a tile control.</summary>
    Friend Sub ClickTile(tiles As DevExpress.XtraEditors.TileControl, tile As DevExpress.XtraEditors.TileItem)
        Application.DoEvents()
        Dim bounds = CType(GetType(DevExpress.XtraEditors.TileItem).GetField("Bounds", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(tile), Rectangle)
        ClickAt(tiles, New Point(bounds.X + bounds.Width \ 2, bounds.Y + bounds.Height \ 2))
    End Sub

End Module
