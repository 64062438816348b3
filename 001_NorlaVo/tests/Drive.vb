Imports System.Reflection

''' <summary>
''' Drives controls as Windows Forms would: raises their protected event methods (OnMouseClick,
''' OnMouseEnter, a timer's OnTick and the like) and draws them into a bitmap.
''' </summary>
Friend Module Drive
    Private Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Friend Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Members, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Friend Function Click() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
    End Function

    ''' <summary>The control's own designer timer, by its field name.</summary>
    Friend Function TimerOf(ByVal control As Control, ByVal name As String) As Timer
        Return CType(control.GetType().GetProperty(name, Members).GetValue(control), Timer)
    End Function

    Friend Sub Tick(ByVal control As Control, ByVal name As String, ByVal times As Integer)
        For i As Integer = 1 To times
            Raise(TimerOf(control, name), "OnTick", EventArgs.Empty)
        Next
    End Sub

    Friend Function Snapshot(ByVal control As Control) As Bitmap
        Dim bmp As New Bitmap(control.Width, control.Height)
        control.DrawToBitmap(bmp, New Rectangle(0, 0, control.Width, control.Height))
        Return bmp
    End Function

    Friend Function Near(ByVal actual As Color, ByVal expected As Color, Optional ByVal tolerance As Integer = 12) As Boolean
        Return Math.Abs(CInt(actual.R) - expected.R) <= tolerance AndAlso Math.Abs(CInt(actual.G) - expected.G) <= tolerance AndAlso Math.Abs(CInt(actual.B) - expected.B) <= tolerance
    End Function
End Module
