''' <summary>
''' A dialog-style success notice that paints its own content rather than using label controls. The
''' constructor stores a title and a message, and the Paint handler draws an icon, the bold title
''' beside it and the message below it on each repaint. The one button closes the form with an OK
''' result.
''' </summary>
Public Class 成功通知信息
    Dim bsname As String = ""
    Dim bstxt As String = ""
    ''' <summary>
    ''' Defaults apply only when an argument is omitted. An explicit value, including an empty
    ''' string, is drawn as given.
    ''' </summary>
    Public Sub New(Optional name As String = "成功通知", Optional txt As String = "操作成功!")

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        bsname = name
        bstxt = txt
    End Sub


    Private Sub BsButton1_Click(sender As Object, e As EventArgs) Handles BsButton1.Click
        ' A caller that used ShowDialog receives OK. Close then dismisses the form.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub 成功通知信息_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim solidTitleTextBrush As SolidBrush = New SolidBrush(Color.FromArgb(100, 100, 100))
        Dim solidTextBrush As SolidBrush = New SolidBrush(Color.FromArgb(100, 100, 100))
        ' Pixel layout: the 25x25 icon sits at (20,20). The title goes to (50,20) after the
        ' 30-pixel offset, and the message to (50,70) after a further 50 down.
        Dim drawLocation As Point = New Point(20, 20)
        With e.Graphics
            .CompositingMode = Drawing2D.CompositingMode.SourceOver
            .CompositingQuality = Drawing2D.CompositingQuality.HighQuality
            .InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            .PixelOffsetMode = Drawing2D.PixelOffsetMode.HighSpeed
            .SmoothingMode = Drawing2D.SmoothingMode.HighQuality
            .TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
            .DrawImage(My.Resources.u4974, New Rectangle(drawLocation.X, drawLocation.Y, 25, 25))
            drawLocation.Offset(30, 0)
            ' A new font is built on every paint and released by Using. It is size 11 in the
            ' family named by the DefaultFont setting.
            Using titleFont As New Font(My.MySettings.Default.DefaultFont, 11, FontStyle.Bold)
                .DrawString(bsname, titleFont, solidTitleTextBrush, drawLocation)
            End Using

            drawLocation.Offset(0, 50)
            Using textFont As New Font(My.MySettings.Default.DefaultFont, 11)
                .DrawString(bstxt, textFont, solidTextBrush, drawLocation)
            End Using
        End With
        ' The brushes are not inside Using blocks, so they are disposed here by hand.
        solidTitleTextBrush.Dispose()
        solidTextBrush.Dispose()
    End Sub

    Private Sub 成功通知信息_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
