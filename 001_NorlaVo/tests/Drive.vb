Imports System.Reflection

''' <summary>
''' Raises a control's protected event methods (OnMouseClick, OnMouseEnter and the like) as Windows
''' Forms would.
''' </summary>
Friend Module Drive
    Friend Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    Friend Function Click() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
    End Function
End Module
