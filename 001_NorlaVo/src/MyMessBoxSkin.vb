' Shows a confirmation dialog that paints a title in gray and a message in red next to an icon,
' and lets the user answer with one of two buttons. The constructor keeps the texts, with defaults
' when omitted, for the Paint handler, which redraws them on every repaint. BsButton1 closes with
' OK and BsButton2 with No, so a ShowDialog caller tells the two answers apart by the returned
' result.
Imports NorlaVo.BS.Framework
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text

Public Class 确认继续通知
    Private bsname As String = ""
    Private bstxt As String = ""


    Public Sub New(Optional name As String = "确认提示", Optional txt As String = "用户须知的信息!")
        ' 此调用是设计器所必需的。
        InitializeComponent()
        bsname = name
        bstxt = txt
    End Sub

    Private Sub BsButton1_Click(sender As Object, e As EventArgs) Handles BsButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub 确认继续通知_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint

        Dim titleBrush As SolidBrush = New SolidBrush(Color.FromArgb(100, 100, 100))
        Dim messageBrush As SolidBrush = New SolidBrush(Color.FromArgb(240, 65, 52))
        ' The icon is 25x25 at (20,20). The title goes at (50,20) after the 30 px offset, and the
        ' message at (50,70) after the further 50 px drop.
        Dim locationPoint As Point = New Point(20, 20)


        With e.Graphics
            .CompositingMode = CompositingMode.SourceOver
            .CompositingQuality = CompositingQuality.HighQuality
            .InterpolationMode = InterpolationMode.HighQualityBicubic
            .PixelOffsetMode = PixelOffsetMode.HighSpeed
            .SmoothingMode = SmoothingMode.HighQuality
            .TextRenderingHint = TextRenderingHint.ClearTypeGridFit

            .DrawImage(My.Resources.u5210, New Rectangle(locationPoint.X, locationPoint.Y, 25, 25))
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
        ' New brushes are created on every Paint event, so they are freed at the end of each one.
        titleBrush.Dispose()
        messageBrush.Dispose()

    End Sub

    Private Sub BsButton2_Click(sender As Object, e As EventArgs) Handles BsButton2.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub 确认继续通知_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
