' Draws a title strip with an optional icon, a caption and up to four 1-pixel border lines, and
' shifts its fill colour when the mouse hovers over it. Entering the control enables the jinru
' timer, which darkens the working channels BSColorR/G/B a step per tick until they have dropped
' by BSColorDepth. Leaving it enables likai, which brightens them back to BSBackColor. The
' background fill in Paint uses those working channels rather than BSBackColor itself, so each
' property setter and each timer tick calls Refresh to redraw. Setting BSBackColor resets the
' working channels to the new colour.
Imports System.Drawing.Drawing2D

Public Class BSTopBar
    ''' <summary>
    ''' 获取或设置图标
    ''' </summary>
    <System.ComponentModel.Description("图标")> _
    <System.ComponentModel.Category("MELVANIA")> _
    Public Property BSIcoImage() As Bitmap
        Get
            Return Me._BSIcoImage
        End Get
        Set(ByVal Value As Bitmap)
            ' A Nothing image makes Paint skip the icon and start the caption at x = 15.
            If Value Is Nothing Then
                Me._BSIcoImage = Nothing
            Else
                Me._BSIcoImage = Value
            End If
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' 获取或设置图标大小
    ''' </summary>
    <System.ComponentModel.Description("图标大小")> _
    <System.ComponentModel.Category("MELVANIA")> _
    Public Property BSIcoSize() As Size
        Get
            Return Me._BSIcoSize
        End Get
        Set(ByVal Value As Size)
            Me._BSIcoSize = Value
            Me.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' 获取或设置好否显示右边框
    ''' </summary>
    Public Property BSFrameRight() As Boolean
        Get
            Return Me._BSFrameRight
        End Get
        Set(ByVal Value As Boolean)
            Me._BSFrameRight = Value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' 获取或设置好否显示左边框
    ''' </summary>
    Public Property BSFrameLeft() As Boolean
        Get
            Return Me._BSFrameLeft
        End Get
        Set(ByVal Value As Boolean)
            Me._BSFrameLeft = Value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' 获取或设置好否显示底边框
    ''' </summary>
    Public Property BSFrameButton() As Boolean
        Get
            Return Me._BSFrameButton
        End Get
        Set(ByVal Value As Boolean)
            Me._BSFrameButton = Value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' 获取或设置好否显示上边框
    ''' </summary>
    Public Property BSFrameTop() As Boolean
        Get
            Return Me._BSFrameTop
        End Get
        Set(ByVal Value As Boolean)
            Me._BSFrameTop = Value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' 获取或设置分割线颜色
    ''' </summary>
    Public Property BSSegmentingLineColor() As Color
        Get
            Return Me._BSSegmentingLineColor
        End Get
        Set(ByVal Value As Color)
            Me._BSSegmentingLineColor = Value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' 设置或获取背景色变幅
    ''' </summary>
    Public Property BSColorDepth() As Integer
        Get
            Return Me._BSColorDepth
        End Get
        Set(ByVal Value As Integer)
            Me._BSColorDepth = Value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' 获取或设置小标题的文本
    ''' </summary>
    Public Property BSText() As String
        Get
            Return Me._BSText
        End Get
        Set(ByVal Value As String)
            Me._BSText = Value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' 获取或设置小标题的字号
    ''' </summary>
    Public Property BSTextFont() As Font
        Get
            Return Me._BSTextFont
        End Get
        Set(ByVal Value As Font)
            Me._BSTextFont = Value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' 获取或设置小标题的字体颜色
    ''' </summary>
    Public Property BSTextColor() As Color
        Get
            Return Me._BSTextColor
        End Get
        Set(ByVal Value As Color)
            Me._BSTextColor = Value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' 获取或设置背景色
    ''' </summary>
    Public Property BSBackColor() As Color
        Get
            Return Me._BSBackColor
        End Get
        Set(ByVal Value As Color)
            Me._BSBackColor = Value
            ' The working channels restart from the new colour, so the hover animation measures
            ' its depth against it. BackColor is kept in step as well.
            Me.BSColorR = Me._BSBackColor.R
            Me.BSColorG = Me._BSBackColor.G
            Me.BSColorB = Me._BSBackColor.B
            Me.BackColor = Me._BSBackColor
            Me.Refresh()
        End Set
    End Property
    Dim _BSTextColor As Color = Color.FromArgb(102, 102, 102)
    Dim _BSTextFont As Font = New Font("微软雅黑", 9)
    Dim _BSText As String = "提示"
    Dim _BSBackColor As Color = Color.FromArgb(230, 230, 230)
    ''' <summary>
    ''' Largest drop any single channel may take during the hover darkening.
    ''' </summary>
    Dim _BSColorDepth As Integer = 5
    Dim MouseIsDown As Boolean = False
    ''' <summary>
    ''' Working copy of the background channels that the hover timers move and Paint fills with. It
    ''' starts from the default _BSBackColor, which is 230 for each channel.
    ''' </summary>
    Dim BSColorR As Integer = _BSBackColor.R
    Dim BSColorG As Integer = _BSBackColor.G
    Dim BSColorB As Integer = _BSBackColor.B
    ''' <summary>
    ''' Amount each channel moves per timer tick. With a depth of 5, the darkening takes five ticks.
    ''' </summary>
    Dim BSColorStep As Integer = 1
    Dim _BSSegmentingLineColor As Color = Color.FromArgb(220, 220, 220)
    Dim _BSFrameTop As Boolean = True
    Dim _BSFrameButton As Boolean = True
    Dim _BSFrameLeft As Boolean = True
    Dim _BSFrameRight As Boolean = True
    Dim _BSIcoImage As Bitmap
    Dim _BSIcoSize As Size = New Size(16, 16)
    Private Sub BSTopBar_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        ' Enabling one timer and disabling the other keeps the two animations from running
        ' together. Re-entering resumes darkening from wherever the brightening had reached.
        Me.jinru.Enabled = True
        Me.likai.Enabled = False
    End Sub
    Private Sub BSTopBar_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseLeave
        Me.jinru.Enabled = False
        Me.likai.Enabled = True
    End Sub
    Private Sub BSTopBar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Me.MouseIsDown = True
        Me.Refresh()
    End Sub
    Private Sub BSTopBar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Me.MouseIsDown = False
        Me.Refresh()
    End Sub
    Private Sub BSTopBar_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        '效果部分
        Dim BackGroundRectangleInner As Rectangle = New Rectangle(0, 0, Me.Width, Me.Height)
        ' Both gradient ends use the same working colour, so the fill is uniform and its shade
        ' comes entirely from the timers' current channel values.
        Dim BackGroundBrushInner As LinearGradientBrush = New LinearGradientBrush(BackGroundRectangleInner, Color.FromArgb(Me.BSColorR, Me.BSColorG, Me.BSColorB), Color.FromArgb(Me.BSColorR, Me.BSColorG, Me.BSColorB), LinearGradientMode.Horizontal)
        e.Graphics.FillRectangle(BackGroundBrushInner, BackGroundRectangleInner)
        BackGroundBrushInner.Dispose()

        Dim BSIcoImageSize As Size = Me.BSIcoSize
        Dim IconRegion As Integer = 0

        If Me._BSIcoImage IsNot Nothing Then
            ' The icon sits 15 px from the left and is centred vertically. With height 30 and a
            ' 16x16 icon, y = (30 - 16) / 2 = 7. CInt rounds the half-pixel case, so height 31
            ' gives 7.5, which becomes 8.
            Dim BSIcoImageLocation As Point = New Point(15, CInt((Me.Height - BSIcoImageSize.Height) / 2))
            e.Graphics.DrawImage(Me._BSIcoImage, New Rectangle(BSIcoImageLocation.X, BSIcoImageLocation.Y, BSIcoImageSize.Width, BSIcoImageSize.Height))
            ' Reserves the icon width plus a 3 px gap, so a 16 px icon moves the caption start to
            ' 15 + 19 = 34.
            IconRegion = BSIcoImageSize.Width + 3
        End If

        ' The text box starts 2 px down and is the control's full height, so the vertically
        ' centred caption sits 1 px below the true middle. Its width runs past the right edge, and
        ' the control bounds clip it.
        Dim drMenuRect As New Rectangle(15 + IconRegion, 2, Me.Width, Me.Height)
        Dim sfMenu As New StringFormat()
        sfMenu.Alignment = StringAlignment.Near
        sfMenu.LineAlignment = StringAlignment.Center
        Dim sbMenu As New SolidBrush(Me.BSTextColor)
        e.Graphics.DrawString(Me.BSText, Me.BSTextFont, sbMenu, drMenuRect, sfMenu)
        sfMenu.Dispose()
        sbMenu.Dispose()


        If Me.BSFrameTop Then
            ' Border lines end at Width - 1 and Height - 1 so they fall on the last pixel column
            ' or row inside the client area rather than just outside it.
            Dim StartPoint As Point = New Point(0, 0)
            Dim EndPoint As Point = New Point(Me.Width - 1, 0)
            Dim BorderPen As Pen = New Pen(Me.BSSegmentingLineColor, 1)

            e.Graphics.DrawLine(BorderPen, StartPoint, EndPoint)
            BorderPen.Dispose()
        End If

        If Me.BSFrameButton Then
            Dim StartPoint As Point = New Point(0, Me.Height - 1)
            Dim EndPoint As Point = New Point(Me.Width - 1, Me.Height - 1)
            Dim BorderPen As Pen = New Pen(Me.BSSegmentingLineColor, 1)

            e.Graphics.DrawLine(BorderPen, StartPoint, EndPoint)
            BorderPen.Dispose()
        End If

        If Me.BSFrameLeft Then
            Dim StartPoint As Point = New Point(0, 0)
            Dim EndPoint As Point = New Point(0, Me.Height - 1)
            Dim BorderPen As Pen = New Pen(Me.BSSegmentingLineColor, 1)

            e.Graphics.DrawLine(BorderPen, StartPoint, EndPoint)
            BorderPen.Dispose()
        End If


        If Me.BSFrameRight Then
            Dim StartPoint As Point = New Point(Me.Width - 1, 0)
            Dim EndPoint As Point = New Point(Me.Width - 1, Me.Height - 1)
            Dim BorderPen As Pen = New Pen(Me.BSSegmentingLineColor, 1)

            e.Graphics.DrawLine(BorderPen, StartPoint, EndPoint)
            BorderPen.Dispose()
        End If

    End Sub

    Private Sub jinru_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles jinru.Tick
        ' Each channel drops by BSColorStep and is clamped at 0, so Color.FromArgb in Paint never
        ' receives a negative value.
        Me.BSColorR = Me.BSColorR - Me.BSColorStep
        If Me.BSColorR < 0 Then
            Me.BSColorR = 0
        End If

        Me.BSColorG = Me.BSColorG - Me.BSColorStep
        If Me.BSColorG < 0 Then
            Me.BSColorG = 0
        End If

        Me.BSColorB = Me.BSColorB - Me.BSColorStep
        If Me.BSColorB < 0 Then
            Me.BSColorB = 0
        End If

        ' Stops as soon as any channel has fallen BSColorDepth below the background. From
        ' 230,230,230 with depth 5 and step 1, the fifth tick leaves R at 225, and 230 - 225 = 5
        ' ends the animation. The inner check ends it when all channels are already 0, as with a
        ' black background, where no drop is possible.
        If Me.BSBackColor.R - Me.BSColorR >= Me.BSColorDepth Or Me.BSBackColor.G - Me.BSColorG >= Me.BSColorDepth Or Me.BSBackColor.B - Me.BSColorB >= Me.BSColorDepth Then
            Me.jinru.Enabled = False
        Else
            If Me.BSColorR = 0 And Me.BSColorG = 0 And Me.BSColorB = 0 Then
                Me.jinru.Enabled = False
            End If
        End If
        Me.Refresh()
    End Sub

    Private Sub likai_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles likai.Tick
        ' Brightening mirrors jinru_Tick, clamping each channel at its background value so it
        ' never overshoots the colour it started from.
        Me.BSColorR = Me.BSColorR + Me.BSColorStep
        If Me.BSColorR > Me.BSBackColor.R Then
            Me.BSColorR = Me.BSBackColor.R
        End If

        Me.BSColorG = Me.BSColorG + Me.BSColorStep
        If Me.BSColorG > Me.BSBackColor.G Then
            Me.BSColorG = Me.BSBackColor.G
        End If

        Me.BSColorB = Me.BSColorB + Me.BSColorStep
        If Me.BSColorB > Me.BSBackColor.B Then
            Me.BSColorB = Me.BSBackColor.B
        End If

        ' Stops once every channel is back at its background value.
        If Me.BSBackColor.R - Me.BSColorR <= 0 And Me.BSBackColor.G - Me.BSColorG <= 0 And Me.BSBackColor.B - Me.BSColorB <= 0 Then
            Me.likai.Enabled = False
        End If
        Me.Refresh()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'InitializingComponent 调用是 Windows 窗体
        '所必需的。
        InitializeComponent()

        '在 InitializingComponent() 调用之后添加任何初始化
        Me.Size = New Size(300, 30)
        ' Double buffering together with AllPaintingInWmPaint and UserPaint lets the Paint handler
        ' draw the whole surface off-screen, which reduces flicker from the per-tick Refresh
        ' calls.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.UpdateStyles()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Chains to the parameterless constructor so the size and paint styles apply, then
        ' registers the control with the designer's container when one is given.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    Private Sub BSTopBar_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Repaints on resize because the icon's vertical position and the right and bottom borders
        ' are computed from the current size.
        Me.Refresh()
    End Sub
End Class
