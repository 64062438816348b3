''' <summary>
''' A bare template form that paints its own chrome. Paint draws the form's Text as a header and two
''' light separator lines, leaving a content band between them. Its one button closes the form with
''' a No result.
''' </summary>
Public Class 新建信息模板
    Public Sub New()

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

    Private Sub 新建信息模板_Load(sender As Object, e As EventArgs) Handles Me.Load


    End Sub
    Private Sub 新建信息模板_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        Dim solidTitleTextBrush As SolidBrush = New SolidBrush(Color.FromArgb(120, 120, 120))
        Dim drawLocation As PointF = New PointF(15, 15)
        Dim ps As New Pen(Color.FromArgb(232, 232, 232), 1)
        With e.Graphics
            .CompositingMode = Drawing2D.CompositingMode.SourceOver
            .CompositingQuality = Drawing2D.CompositingQuality.HighQuality
            .InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            .PixelOffsetMode = Drawing2D.PixelOffsetMode.HighSpeed
            .SmoothingMode = Drawing2D.SmoothingMode.HighQuality
            .TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
            ' The header is drawn at (15,15) in the form's own Font, so changing Text or Font
            ' changes the painted title.
            .DrawString(Me.Text, Font, solidTitleTextBrush, drawLocation)
            ' The top separator is fixed at y=56, regardless of form size.
            .DrawLine(ps, New Point(0, 56), New Point(Me.Width, 56))
            ' The bottom separator is recomputed from the current Height on each paint. For a
            ' height of 400 it lands at y=340.
            .DrawLine(ps, New Point(0, Me.Height - 60), New Point(Me.Width, Me.Height - 60))
        End With
        solidTitleTextBrush.Dispose()
        ps.Dispose()
    End Sub

    Private Sub BsImgAButton1_Click(sender As Object, e As EventArgs) Handles BsImgAButton1.Click
        ' A caller using ShowDialog receives No from this button.
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub
End Class
