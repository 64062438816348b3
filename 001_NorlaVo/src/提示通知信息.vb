''' <summary>
''' A dialog-style hint notice with the same layout as the success notice but a different icon and
''' default texts. The title and message are kept from construction and painted on each repaint. The
''' single button closes the form with an OK result.
''' </summary>
Public Class 提示通知信息

    Dim bsname As String = ""
    Dim bstxt As String = ""
    ''' <summary>
    ''' Omitted arguments fall back to the generic hint title and text. These are stored after
    ''' InitializeComponent, before the first paint reads them.
    ''' </summary>
    Public Sub New(Optional name As String = "提示通知", Optional txt As String = "提示内容!")

        ' 此调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

        ' 在 InitializeComponent() 调用之后添加任何初始化。
        bsname = name
        bstxt = txt
    End Sub
    Private Sub BsButton1_Click(sender As Object, e As EventArgs) Handles BsButton1.Click
        ' With ShowDialog the caller gets OK back, and Close ends the dialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub 提示通知信息_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim solidTitleTextBrush As SolidBrush = New SolidBrush(Color.FromArgb(100, 100, 100))
        Dim solidTextBrush As SolidBrush = New SolidBrush(Color.FromArgb(100, 100, 100))
        ' The icon goes at (20,20) at 25x25. The title is drawn at (50,20) after the 30-pixel
        ' shift, and the message 50 pixels lower at (50,70).
        Dim drawLocation As Point = New Point(20, 20)
        With e.Graphics
            .CompositingMode = Drawing2D.CompositingMode.SourceOver
            .CompositingQuality = Drawing2D.CompositingQuality.HighQuality
            .InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            .PixelOffsetMode = Drawing2D.PixelOffsetMode.HighSpeed
            .SmoothingMode = Drawing2D.SmoothingMode.HighQuality
            .TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
            .DrawImage(My.Resources.u4965, New Rectangle(drawLocation.X, drawLocation.Y, 25, 25))
            drawLocation.Offset(30, 0)
            ' Fonts are recreated per paint and freed by Using. They use size 11 in the family
            ' named by the DefaultFont setting.
            Using titleFont As New Font(My.MySettings.Default.DefaultFont, 11, FontStyle.Bold)
                .DrawString(bsname, titleFont, solidTitleTextBrush, drawLocation)
            End Using

            drawLocation.Offset(0, 50)
            Using textFont As New Font(My.MySettings.Default.DefaultFont, 11)
                .DrawString(bstxt, textFont, solidTextBrush, drawLocation)
            End Using
        End With
        ' These brushes are created outside any Using block, so they must be disposed explicitly.
        solidTitleTextBrush.Dispose()
        solidTextBrush.Dispose()
    End Sub

    Private Sub 提示通知信息_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
