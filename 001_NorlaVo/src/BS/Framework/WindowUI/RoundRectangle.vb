Imports System.Drawing.Drawing2D

Namespace BS.Framework.WindowUI
''' <summary>
''' A rectangle with rounded corners; a radius of 0 gives square corners.
''' </summary>
Friend Class RoundRectangle
    Public ReadOnly Rect As Rectangle
    Public ReadOnly CornerRadius As CornerRadius

    Public Sub New(ByVal rect As Rectangle, ByVal cornerRadius As CornerRadius)
        Me.Rect = rect
        Me.CornerRadius = cornerRadius
    End Sub

    Public Sub New(ByVal rect As Rectangle, ByVal radius As Integer)
        Me.New(rect, New CornerRadius(radius))
    End Sub

    ''' <summary>
    ''' Builds the outline. Each corner arc is twice the radius across, limited to the rectangle's
    ''' shorter side so the arcs never overlap.
    ''' </summary>
    Public Function ToGraphicsPath() As GraphicsPath
        Dim path As New GraphicsPath()
        Dim d As Integer = Math.Min(CornerRadius.Radius * 2, Math.Min(Rect.Width, Rect.Height))
        If d <= 0 Then
            path.AddRectangle(Rect)
            Return path
        End If
        path.AddArc(Rect.X, Rect.Y, d, d, 180, 90)
        path.AddArc(Rect.Right - d, Rect.Y, d, d, 270, 90)
        path.AddArc(Rect.Right - d, Rect.Bottom - d, d, d, 0, 90)
        path.AddArc(Rect.X, Rect.Bottom - d, d, d, 90, 90)
        path.CloseFigure()
        Return path
    End Function
End Class
End Namespace
