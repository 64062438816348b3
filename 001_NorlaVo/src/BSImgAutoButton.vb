' Draws a clickable panel with a rounded highlight border and a centred icon whose opacity
' animates. Mouse enter and release set a fade-in flag, while leave and press set a fade-out flag,
' and each of these starts Timer1. Its Tick handler steps BSpacity by _pacityOffset until it
' reaches 1 or the resting _pacity, then stops the timer and clears the flag. OnPaint redraws
' everything through DrawBorder from the opacity, icon, size and offset, so each visual property
' setter calls Invalidate.
Imports NorlaVo.BS.Framework.WindowUI
Imports System.ComponentModel
Imports System.Drawing.Imaging

<System.ComponentModel.DefaultEvent("Click")> _
<ToolboxBitmap(GetType(System.Windows.Forms.Button))> _
Public Class BSImgAutoButton
    Inherits MyPanel

    ''' <summary>
    ''' Chains to the parameterless constructor first, so designer setup and the hand cursor are
    ''' applied, then registers with the container so the control is disposed along with it.
    ''' </summary>
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Windows 窗体设计器支持所必需的
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    Public Sub New()

        'Windows 窗体设计器支持所必需的
        InitializeComponent()
        '添加任何初始化信息
        Cursor = Cursors.Hand
        '设置鼠标为手型指针
    End Sub
    <Description("是否是焦点"), Category("TXProperties"), Browsable(True)> _
    Public Property BSIsJiaoDian() As Boolean '是否获得了焦点   
        Get
            Return _IsJiaoDian
        End Get
        Set(ByVal value As Boolean)
            _IsJiaoDian = value
        End Set
    End Property  'BSIsJiaoDian





    ''' <summary>
    ''' Moves the icon away from the exact centre in pixels; positive X moves it right and positive
    ''' Y moves it down.
    ''' </summary>
    <Description("图片偏移"), Category("TXProperties"), Browsable(True)> _
    Public Property BSOffset() As Point
        Get
            Return _Offset
        End Get
        Set(ByVal value As Point)
            _Offset = value
            Invalidate()
        End Set
    End Property


    ''' <summary>
    ''' Alpha multiplier for the icon, from 0 (transparent) to 1 (opaque). The timer writes this
    ''' property while animating, so a value set by hand is replaced on the next hover.
    ''' </summary>
    <Description("图片透明度"), Category("TXProperties"), Browsable(True)> _
    Public Property BSpacity() As Double
        'Description描述，displayname名称
        Get
            Return _BSpacity
        End Get
        Set(ByVal value As Double)
            _BSpacity = value
            Invalidate()
        End Set
    End Property

    <Category("BS"), Description("图标")> _
    Public Property BSIcoImageLeft() As Bitmap
        Get
            Return _BSIcoImageLeft
        End Get
        Set(ByVal value As Bitmap)
            If value Is Nothing Then
                _BSIcoImageLeft = Nothing

            Else
                _BSIcoImageLeft = value

            End If
            Invalidate()
        End Set
    End Property

    <Category("BS"), Description("图标大小")> _
    Public Property BSIcoSizeLeft() As Size
        Get
            Return _BSIcoSizeLeft
        End Get
        Set(ByVal value As Size)
            _BSIcoSizeLeft = value
            Invalidate()
        End Set
    End Property

    Dim _Offset As New Point(0, 0)
    Dim _CornerRadius As Integer = 1
    Dim _HeightLightBolorColor As Color = Color.FromArgb(0, 125, 255)
    '边框线   颜色 

    Dim _BSIcoImageLeft As Bitmap
    Dim _BSIcoSizeLeft As Size = New Size(16, 16)
    Private _jinru As Boolean = False
    Private _likai As Boolean = False
    ''' <summary>
    ''' Resting opacity and the step added or removed per tick; a fade from 0.8 to 1 takes about
    ''' four ticks.
    ''' </summary>
    Dim _pacity As Double = 0.8
    Dim _pacityOffset As Double = 0.05
    ''' <summary>
    ''' Field initializers run in order, so this starts at the resting 0.8.
    ''' </summary>
    Dim _BSpacity As Double = _pacity
    Dim _IsJiaoDian As Boolean = False


    <Category("TXProperties"), Description("圆角的半径值"), Browsable(True), DefaultValue(1)> _
    Public Property CornerRadius() As Integer '设置圆角属性  
        Get
            Return _CornerRadius
        End Get
        Set(ByVal value As Integer)
            _CornerRadius = value
            Invalidate()
        End Set
    End Property 'CornerRadius

    <Category("TXProperties"), Description("边框的高亮色"), Browsable(True)> _
    Public Property HeightLightBolorColor() As Color  '设置边框色的属性
        Get
            Return _HeightLightBolorColor
        End Get
        Set(ByVal value As Color)
            _HeightLightBolorColor = value
            Invalidate()
        End Set
    End Property 'HeightLightBolorColor


    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        DrawBorder(e.Graphics)

    End Sub

    ''' <summary>
    ''' The two flags are always set as a pair so only one direction runs. Entering again during a
    ''' fade reverses from the current opacity rather than restarting.
    ''' </summary>
    Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
        _jinru = True
        _likai = False
        Timer1.Start()
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
        _likai = True
        _jinru = False
        Timer1.Start()
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        _likai = True
        _jinru = False
        Timer1.Start()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        _jinru = True
        _likai = False
        Timer1.Start()
        MyBase.OnMouseUp(e)
    End Sub

    Private Sub DrawBorder(ByVal g As Graphics)
        GDIHelper.InitializeGraphics(g)
        ' One pixel smaller than the control so the right and bottom strokes stay inside the
        ' client area.
        Dim rectBorder As New Rectangle(0, 0, Width - 1, Height - 1)
        ' 边框大小比控件少一点
        Dim borderPath As New RoundRectangle(rectBorder, _CornerRadius)
        ' 创建一个圆角路径
        GDIHelper.DrawPathBorder(g, borderPath, BackColor) ' 用背景色覆盖原边框
        ' Drawn after the BackColor pass so the highlight colour covers it.
        GDIHelper.DrawPathBorder(g, borderPath, _HeightLightBolorColor) ' 用主题颜色画控件的边框
        GDIHelper.DrawPathOuterBorder(g, borderPath, _HeightLightBolorColor, 1) ' 用主题颜色画包括外面一圈的边框

        ' Centres the configured icon size, not the bitmap size: a width of 100 with a 16-pixel
        ' icon gives X = 50 - 8 = 42, plus the offset.
        Dim xianshi As Point = New Point(CInt(Me.Width / 2 - _BSIcoSizeLeft.Width / 2 + _Offset.X), CInt(Me.Height / 2 - _BSIcoSizeLeft.Height / 2 + _Offset.Y)) '左右图片坐标
        If Not _BSIcoImageLeft Is Nothing Then '初始状态图片
            Dim opacityAttributes As New ImageAttributes
            ' A new ColorMatrix starts as identity, and only Matrix33, the alpha scale, is
            ' changed. Colours are kept and transparency follows BSpacity.
            opacityAttributes.SetColorMatrix(New ColorMatrix() With {.Matrix33 = CSng(_BSpacity)})
            ' The whole bitmap is scaled into the icon rectangle.
            g.DrawImage(_BSIcoImageLeft, New Rectangle(xianshi.X, xianshi.Y, _BSIcoSizeLeft.Width, _BSIcoSizeLeft.Height), 0, 0, _BSIcoImageLeft.Width, _BSIcoImageLeft.Height, GraphicsUnit.Pixel, opacityAttributes)
            opacityAttributes.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Each branch clamps to its limit before stopping, so drift in the 0.05 steps cannot leave
    ''' opacity above 1 or below the resting value.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If _jinru Then
            BSpacity += _pacityOffset
            If BSpacity >= 1 Then
                BSpacity = 1
                Timer1.Stop()
                _jinru = False
            End If
            Invalidate()
        End If
        If _likai Then
            BSpacity -= _pacityOffset
            If BSpacity <= _pacity Then
                BSpacity = _pacity
                Timer1.Stop()
                _likai = False
            End If
            Invalidate()
        End If
    End Sub

End Class
