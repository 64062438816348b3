' Shows an error title and message in a dialog, painting both beside an icon instead of using
' labels. The constructor stores the two strings, falling back to default texts when they are
' omitted. The Paint handler draws them each time the form repaints, and the only button closes
' the dialog with an OK result.
Imports NorlaVo.BS.Framework
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

Public Class 错误通知信息
    Private bsname As String = ""
    Private bstxt As String = ""

    Public Sub New(Optional name As String = "错误通知", Optional txt As String = "错误内容!")
        ' 此调用是设计器所必需的。
        InitializeComponent()
        bsname = name
        bstxt = txt
    End Sub

    Private Sub BsButton1_Click(sender As Object, e As EventArgs) Handles BsButton1.Click
        ' Setting DialogResult before Close lets a ShowDialog caller read OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub 错误通知信息_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint

        Dim titleBrush As SolidBrush = New SolidBrush(Color.FromArgb(100, 100, 100))
        Dim messageBrush As SolidBrush = New SolidBrush(Color.FromArgb(100, 100, 100))
        ' The icon sits at (20,20) as a 25x25 square. The title starts 30 px to its right at
        ' (50,20), and the message 50 px lower at (50,70).
        Dim locationPoint As Point = New Point(20, 20)


        With e.Graphics
            .CompositingMode = CompositingMode.SourceOver
            .CompositingQuality = CompositingQuality.HighQuality
            .InterpolationMode = InterpolationMode.HighQualityBicubic
            .PixelOffsetMode = PixelOffsetMode.HighSpeed
            .SmoothingMode = SmoothingMode.HighQuality
            .TextRenderingHint = TextRenderingHint.ClearTypeGridFit

            .DrawImage(My.Resources.u4979, New Rectangle(locationPoint.X, locationPoint.Y, 25, 25))
            '---------------Text string
            locationPoint.Offset(30, 0)
            Using titleFont As New Font("微软雅黑", 11, FontStyle.Bold)
                .DrawString(bsname, titleFont, titleBrush, locationPoint)
            End Using
            locationPoint.Offset(0, 50)
            Using textFont As New Font("微软雅黑", 11)
                .DrawString(bstxt, textFont, messageBrush, locationPoint)
            End Using

        End With
        titleBrush.Dispose()
        messageBrush.Dispose()

    End Sub

    Private Sub 错误通知信息_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
