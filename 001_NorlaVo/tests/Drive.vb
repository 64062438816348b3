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
        Return Member(Of Timer)(control, name)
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

    Friend Function Member(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(owner.GetType().GetProperty(name, Members).GetValue(owner), T)
    End Function

    ''' <summary>How many pixels of the area are near the colour.</summary>
    Friend Function Count(ByVal bmp As Bitmap, ByVal color As Color, ByVal area As Rectangle, Optional ByVal tolerance As Integer = 12) As Integer
        Dim n As Integer = 0
        For x As Integer = area.Left To area.Right - 1
            For y As Integer = area.Top To area.Bottom - 1
                If Near(bmp.GetPixel(x, y), color, tolerance) Then n += 1
            Next
        Next
        Return n
    End Function

    ''' <summary>The resources' placeholder picture is plain silver.</summary>
    Friend ReadOnly Placeholder As Color = Color.FromArgb(192, 192, 192)
End Module
