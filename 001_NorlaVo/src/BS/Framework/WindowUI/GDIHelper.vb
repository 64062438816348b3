Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

Namespace BS.Framework.WindowUI
''' <summary>
''' Drawing helpers shared by the controls: fills and outlines of rounded rectangles, ellipses and
''' images.
''' </summary>
Friend NotInheritable Class GDIHelper
    Private Sub New()
    End Sub

    ''' <summary>
    ''' High-quality smoothing, interpolation, compositing and text.
    ''' </summary>
    Public Shared Sub InitializeGraphics(ByVal g As Graphics)
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.InterpolationMode = InterpolationMode.HighQualityBicubic
        g.CompositingQuality = CompositingQuality.HighQuality
        g.TextRenderingHint = TextRenderingHint.AntiAlias
    End Sub

    Public Shared Sub FillRectangle(ByVal g As Graphics, ByVal roundRect As RoundRectangle, ByVal color As Color)
        Using path As GraphicsPath = roundRect.ToGraphicsPath(), brush As New SolidBrush(color)
            g.FillPath(brush, path)
        End Using
    End Sub

    ''' <summary>
    ''' Fills the path with a vertical blend from the first colour at the top to the second at the
    ''' bottom.
    ''' </summary>
    Public Shared Sub FillPath(ByVal g As Graphics, ByVal roundRect As RoundRectangle, ByVal color1 As Color, ByVal color2 As Color)
        Using path As GraphicsPath = roundRect.ToGraphicsPath(), brush As New LinearGradientBrush(roundRect.Rect, color1, color2, LinearGradientMode.Vertical)
            g.FillPath(brush, path)
        End Using
    End Sub

    ''' <summary>
    ''' A one-pixel outline of the path.
    ''' </summary>
    Public Shared Sub DrawPathBorder(ByVal g As Graphics, ByVal roundRect As RoundRectangle, ByVal color As Color)
        DrawPathOuterBorder(g, roundRect, color, 1)
    End Sub

    ''' <summary>
    ''' An outline of the given width, centred on the path.
    ''' </summary>
    Public Shared Sub DrawPathOuterBorder(ByVal g As Graphics, ByVal roundRect As RoundRectangle, ByVal color As Color, ByVal width As Integer)
        Using pen As New Pen(color, width)
            DrawPath(g, roundRect, pen)
        End Using
    End Sub

    ''' <summary>
    ''' The same outline, dashed (虚线).
    ''' </summary>
    Public Shared Sub DrawPathOuterBorderXuXian(ByVal g As Graphics, ByVal roundRect As RoundRectangle, ByVal color As Color, ByVal width As Integer)
        Using pen As New Pen(color, width)
            pen.DashStyle = DashStyle.Dash
            DrawPath(g, roundRect, pen)
        End Using
    End Sub

    Private Shared Sub DrawPath(ByVal g As Graphics, ByVal roundRect As RoundRectangle, ByVal pen As Pen)
        Using path As GraphicsPath = roundRect.ToGraphicsPath()
            g.DrawPath(pen, path)
        End Using
    End Sub

    Public Shared Sub FillEllipse(ByVal g As Graphics, ByVal rect As RectangleF, ByVal color As Color)
        Using brush As New SolidBrush(color)
            g.FillEllipse(brush, rect)
        End Using
    End Sub

    ''' <summary>
    ''' Draws the image at the given size, centred in the rectangle.
    ''' </summary>
    Public Shared Sub DrawImage(ByVal g As Graphics, ByVal rect As Rectangle, ByVal image As Image, ByVal size As Size)
        g.DrawImage(image, New Rectangle(rect.X + (rect.Width - size.Width) \ 2, rect.Y + (rect.Height - size.Height) \ 2, size.Width, size.Height))
    End Sub

    ''' <summary>
    ''' Draws the image zoomed to fit the rectangle, keeping its aspect ratio.
    ''' </summary>
    Public Shared Sub DrawImage(ByVal g As Graphics, ByVal rect As Rectangle, ByVal image As Image)
        Dim scale As Double = Math.Min(rect.Width / image.Width, rect.Height / image.Height)
        DrawImage(g, rect, image, New Size(CInt(image.Width * scale), CInt(image.Height * scale)))
    End Sub
End Class
End Namespace
