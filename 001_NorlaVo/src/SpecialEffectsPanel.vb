' Animated panel control that paints a rounded background, which can carry an image and a border,
' and on top of it a field of drifting dots joined by fading lines. Timer1 drives the animation:
' each tick moves every dot by its stored velocity, turns it back once it passes the edge margin,
' and forces a repaint. The Paint handler calls Drawing, which reads the appearance properties and
' the shared mySpotList array. Most property setters invalidate the control when their value
' changes. InitializationSpot must run again whenever the dot count or speed changes, because the
' array size and velocities are fixed when the dots are created.
Imports NorlaVo.BS.Framework.WindowUI
Imports System.ComponentModel

Public Class SpecialEffectsPanel
    ''' <summary>
    ''' Designer constructor: runs the parameterless constructor first so the control is fully set
    ''' up, then registers it with the container; registration is skipped when no container is
    ''' given.
    ''' </summary>
    Sub New(ByVal container As IContainer)
        MyClass.New()
        If container IsNot Nothing Then
            container.Add(Me)
        End If
    End Sub
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        SetStyle(ControlStyles.DoubleBuffer, True) '使图象不闪烁

        SetStyle(ControlStyles.OptimizedDoubleBuffer, True) '双缓冲

        ' Together with UserPaint, this makes WM_PAINT do all painting and skips a separate
        ' background erase, so the double-buffered frame repaints without flicker on every timer
        ' tick.
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)

        SetStyle(ControlStyles.UserPaint, True)

        ' Pushes the style bits set above to the control.
        UpdateStyles()
    End Sub
    Dim _position As Point
    ''' <summary>
    ''' Top-left corner at which Drawing places the background rectangle and image; they keep the
    ''' control's Size, so a non-zero Position shifts them and part of them falls outside the client
    ''' area.
    ''' </summary>
    <Category("图片设置")> <DefaultValue(GetType(Point), "0,0")> <Browsable(True)> <Description("位置.")> _
    Public Property Position() As Point
        Get
            Return _position '获取值
        End Get
        Set(ByVal value As Point) '设置值
            ' Invalidate only queues a repaint, so calling it before the assignment still paints
            ' the new value; the same pattern recurs in the setters below.
            If _position <> value Then
                Invalidate()
            End If

            _position = value

        End Set
    End Property

    ''' <summary>
    ''' Opaque white by default; Drawing fills the rounded rectangle with this value, because this
    ''' Overloads property hides the inherited BackColor.
    ''' </summary>
    Dim _backcolor As Color = Color.FromArgb(255, 255, 255, 255)
    <Description("背景颜色.")> <Browsable(True)> <DefaultValue(GetType(Color), "Transparent")> <Category("图片设置")> _
    Public Overloads Property BackColor() As Color
        Get
            Return _backcolor '获取值
        End Get
        Set(ByVal value As Color) '设置值
            If _backcolor <> value Then
                Invalidate()
            End If

            _backcolor = value

        End Set
    End Property


    ''' <summary>
    ''' Corner radius given to CornerRadius for the rounded rectangle that both the fill and the
    ''' border use.
    ''' </summary>
    Dim _radian As Integer
    <Category("图片设置")> <Browsable(True)> <DefaultValue(GetType(Integer), "0")> <Description("边角弧度.")> _
    Public Property Radian() As Integer
        Get
            Return _radian '获取值
        End Get
        Set(ByVal value As Integer) '设置值
            If _radian <> value Then
                Invalidate()
            End If

            _radian = value

        End Set
    End Property
    Dim _linecolor As Color = Color.FromArgb(255, 255, 255, 255)
    <Description("外框颜色.")> <Browsable(True)> <DefaultValue(GetType(Color), "255,255,255,255")> <Category("图片设置")> _
    Public Property LineColor() As Color
        Get
            Return _linecolor '获取值
        End Get
        Set(ByVal value As Color) '设置值
            If _linecolor <> value Then
                Invalidate()
            End If
            _linecolor = value

        End Set
    End Property
    ''' <summary>
    ''' Border thickness; 0 makes Drawing skip the border entirely.
    ''' </summary>
    Dim _lineland As Integer
    <Category("图片设置")> <Browsable(True)> <DefaultValue(GetType(Integer), "0")> <Description("边框厚度.")> _
    Public Property LineLand() As Integer
        Get
            Return _lineland '获取值
        End Get
        Set(ByVal value As Integer) '设置值
            If _lineland <> value Then
                Invalidate()
            End If
            _lineland = value
        End Set
    End Property

    ''' <summary>
    ''' Only the RGB channels are used; Drawing replaces the alpha with a value that fades with the
    ''' distance between the two dots.
    ''' </summary>
    Dim _Lianlinecolor As Color = Color.FromArgb(255, 255, 192, 128)
    <Category("图片设置")> <Browsable(True)> <DefaultValue(GetType(Color), "255,255, 192, 128")> <Description("连线颜色.")> _
    Public Property Lianlinecolor() As Color
        Get
            Return _Lianlinecolor '获取值
        End Get
        Set(ByVal value As Color) '设置值
            If _Lianlinecolor <> value Then
                Invalidate()
            End If
            _Lianlinecolor = value
        End Set
    End Property

    Dim _Lianlineland As Integer = 1
    <Category("图片设置")> <Browsable(True)> <DefaultValue(GetType(Integer), "1")> <Description("连线厚度.")> _
    Public Property Lianlineland() As Integer
        Get
            Return _Lianlineland '获取值
        End Get
        Set(ByVal value As Integer) '设置值
            If _Lianlineland <> value Then
                Invalidate()
            End If
            _Lianlineland = value

        End Set
    End Property


    ''' <summary>
    ''' Maximum distance in pixels at which two dots are joined, and the divisor for the line fade
    ''' in Drawing.
    ''' </summary>
    Dim _LianlineLong As Integer = 150
    <Category("图片设置")> <Browsable(True)> <DefaultValue(GetType(Integer), "150")> <Description("连线有效长度.")> _
    Public Property LianlineLong() As Integer
        Get
            Return _LianlineLong '获取值
        End Get
        Set(ByVal value As Integer) '设置值
            If _LianlineLong <> value Then
                ' Zero becomes 1 so the Len / LianlineLong division in Drawing never divides by
                ' zero; the check runs only when the value differs from the current one.
                If value = 0 Then value = 1
                Invalidate()
            End If
            _LianlineLong = value

        End Set
    End Property
    Dim _dottedline As Boolean = False
    <Category("图片设置")> <Browsable(True)> <DefaultValue(GetType(Boolean), "False")> <Description("虚线.")> _
    Public Property DottedLine() As Boolean
        Get
            Return _dottedline '获取值
        End Get
        Set(ByVal value As Boolean) '设置值
            If _dottedline <> value Then
                Invalidate()
            End If
            _dottedline = value
        End Set
    End Property

    Dim _Selection As Boolean = False
    <Category("图片设置")> <Browsable(False)> <DefaultValue(GetType(Boolean), "False")> <Description("选中.")> _
    Public Property Selection() As Boolean
        Get
            Return _Selection '获取值
        End Get
        Set(ByVal value As Boolean) '设置值
            If _Selection <> value Then
                Invalidate()
            End If
            _Selection = value
        End Set
    End Property

    Dim _SelectionColor As Color = Color.FromArgb(255, 192, 0, 0)
    <Category("图片设置")> <Browsable(False)> <DefaultValue(GetType(Color), "255,255,255,255")> <Description("选中颜色.")> _
    Public Property SelectionColor() As Color
        Get
            Return _SelectionColor '获取值
        End Get
        Set(ByVal value As Color) '设置值
            If _SelectionColor <> value Then
                Invalidate()
            End If
            _SelectionColor = value
        End Set
    End Property


    Dim _Image As Image
    <Description("图片")> <Browsable(True)> <Category("图片设置")> _
    Public Overloads Property Image() As Image
        Get

            Return _Image '获取值

        End Get
        Set(ByVal value As Image) '设置值

            ' Unlike the other setters, this one repaints on every assignment, even when the same
            ' image is assigned again.
            Invalidate()
            _Image = value
        End Set
    End Property
    Dim _BackgroundImageLayout As ImageLayout = ImageLayout.Center
    <Category("图片设置")> <Browsable(True)> <DefaultValue(GetType(ImageLayout), "Center")> <Description("图像布局")> _
    Public Overloads Property BackgroundImageLayout() As ImageLayout
        Get

            Return _BackgroundImageLayout '获取值

        End Get
        Set(ByVal value As ImageLayout) '设置值
            Invalidate()
            _BackgroundImageLayout = value
        End Set
    End Property

    Dim _columnTxt As String = ""
    <Browsable(True)> <DefaultValue(GetType(String), "")> <Category("图片设置")> <Description("对应列.")> _
    Public Property ColumnTxt() As String
        Get
            Return _columnTxt '获取值
        End Get
        Set(ByVal value As String) '设置值

            If _columnTxt <> value Then
                Invalidate()
            End If

            _columnTxt = value
        End Set
    End Property

    ''' <summary>
    ''' Size handed to DrawImage for the None and Tile layouts only.
    ''' </summary>
    Dim _imgsize As Size = New Size(50, 50)
    <Category("图片设置")> <Browsable(True)> <DefaultValue(GetType(Size), "50,50")> <Description("图片大小.")> _
    Public Property ImgSize() As Size
        Get
            Return _imgsize '获取值
        End Get
        Set(ByVal value As Size) '设置值

            If _imgsize <> value Then
                Invalidate()
            End If

            _imgsize = value
        End Set
    End Property

    ''' <summary>
    ''' Paints one frame in layers, each over the previous: background fill, image, border,
    ''' connecting lines, then dots, so the dots stay on top of the lines that touch them.
    ''' </summary>
    Private Sub Drawing(ByVal g As Graphics)
        GDIHelper.InitializeGraphics(g) '高质量
        Dim rect As New Rectangle(Position, Size)
        ' The same rounded shape is reused for the fill and the border so both follow the same
        ' corners.
        Dim myRoundRectangle As RoundRectangle = New RoundRectangle(rect, New CornerRadius(Radian))
        GDIHelper.FillRectangle(g, myRoundRectangle, Me.BackColor)

        ' With no image, the image step is skipped and the background fill shows through.
        If Image Is Nothing Then
        Else
            ' Chooses which size is passed to DrawImage: ImgSize for None and Tile, the image's
            ' own size for Center and Stretch, and no size for Zoom.
            Select Case BackgroundImageLayout
                Case ImageLayout.None
                    GDIHelper.DrawImage(g, New Rectangle(Position, Size), Image, ImgSize)
                Case ImageLayout.Tile
                    GDIHelper.DrawImage(g, New Rectangle(Position, Size), Image, ImgSize)
                Case ImageLayout.Center
                    GDIHelper.DrawImage(g, New Rectangle(Position, Size), Image, Image.Size)
                Case ImageLayout.Stretch
                    GDIHelper.DrawImage(g, New Rectangle(Position, Size), Image, Image.Size)
                Case ImageLayout.Zoom
                    GDIHelper.DrawImage(g, New Rectangle(Position, Size), Image)
            End Select
        End If

        ' The border is drawn after the image so it stays visible over it; DottedLine picks the
        ' dashed helper.
        If LineLand > 0 Then
            If DottedLine = True Then
                GDIHelper.DrawPathOuterBorderXuXian(g, myRoundRectangle, LineColor, LineLand)
            Else
                GDIHelper.DrawPathOuterBorder(g, myRoundRectangle, LineColor, LineLand)
            End If
        End If
        ' mySpotList stays Nothing until the first InitializationSpot call, so paints before then
        ' show only the background, image and border.
        If mySpotList Is Nothing Then
        Else
            ' The upper bound Length - 2 skips the unused last array element, and starting j at i
            ' + 1 visits each unordered pair of dots once.
            For i = 0 To mySpotList.Length - 2
                For j = i + 1 To mySpotList.Length - 2
                    Dim Len As Double = distance(mySpotList(i).weizhi, mySpotList(j).weizhi) '两点距离
                    If Len <= LianlineLong Then
                        Dim mypf(1) As PointF
                        mypf(0) = mySpotList(i).weizhi
                        mypf(1) = mySpotList(j).weizhi
                        ' Alpha falls linearly with distance. With LianlineLong 150, dots 0 apart
                        ' get 255, dots 75 apart get CInt(127.5) = 128 because CInt rounds half to
                        ' even, and dots 150 apart get 0, so lines fade out before they vanish.
                        Using myPen As New Pen(Color.FromArgb(CInt(255 - 255 * (Len / LianlineLong)), Lianlinecolor.R, Lianlinecolor.G, Lianlinecolor.B), Lianlineland)
                            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                            g.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
                            g.DrawLines(myPen, mypf)
                        End Using
                    End If
                Next
            Next
        End If


        If mySpotList Is Nothing Then
        Else
            For i = 0 To mySpotList.Length - 2
                ' Each dot is a filled ellipse whose box is Spotradius wide and centred on the
                ' dot's position: with Spotradius 2 and a dot at (10,10), the box spans (9,9) to
                ' (11,11).
                GDIHelper.FillEllipse(g, New RectangleF(New PointF(CSng(mySpotList(i).weizhi.X - Spotradius / 2), CSng(mySpotList(i).weizhi.Y - Spotradius / 2)), New Size(Spotradius, Spotradius)), SpotColor)
            Next
        End If
    End Sub


    ''' <summary>
    ''' Euclidean distance between two points, e.g. (0,0) and (3,4) give 5; Drawing uses it to
    ''' decide which dot pairs are joined and how faded each line is.
    ''' </summary>
    Public Function distance(ByVal p1 As PointF, ByVal p2 As PointF) As Double
        Return Math.Sqrt((p1.X - p2.X) * (p1.X - p2.X) + (p1.Y - p2.Y) * (p1.Y - p2.Y))
    End Function


    ''' <summary>
    ''' Refresh repaints at once. Dots are not re-created on resize, so any left outside the new
    ''' bounds drift back through the bounce rule in Timer1_Tick.
    ''' </summary>
    Private Sub SpecialEffectsPanel_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize
        Refresh()
    End Sub
    ''' <summary>
    ''' Number of dots; the setter re-creates them all.
    ''' </summary>
    Dim _SpotNumber As Integer = 50
    <Browsable(True)> <DefaultValue(GetType(Integer), "120,45")> <Description("点的数量.")> <Category("图片设置")> _
    Public Property SpotNumber() As Integer
        Get
            Return _SpotNumber '获取值
        End Get
        Set(ByVal value As Integer) '设置值
            If _SpotNumber <> value Then
                Invalidate()
            End If

            _SpotNumber = value
            ' Runs on every assignment, even an unchanged one, so setting this restarts the
            ' animation with fresh random dots.
            InitializationSpot()
        End Set
    End Property
    Dim _Spotcolor As Color = Color.FromArgb(255, 255, 128, 0)
    <Category("图片设置")> <Browsable(True)> <DefaultValue(GetType(Color), "255,255, 128, 0")> <Description("点的颜色.")> _
    Public Property SpotColor() As Color
        Get
            Return _Spotcolor '获取值
        End Get
        Set(ByVal value As Color) '设置值
            If _Spotcolor <> value Then
                Invalidate()
            End If

            _Spotcolor = value
        End Set
    End Property

    ''' <summary>
    ''' Width and height of each dot's drawing box in Drawing.
    ''' </summary>
    Dim _Spotradius As Integer = 2
    <Category("图片设置")> <Browsable(True)> <DefaultValue(GetType(Integer), "2")> <Description("点的半径.")> _
    Public Property Spotradius() As Integer
        Get
            Return _Spotradius '获取值
        End Get
        Set(ByVal value As Integer) '设置值
            If _Spotradius <> value Then
                Invalidate()
            End If

            _Spotradius = value
        End Set
    End Property

    Dim _speed As Single = 2
    <Browsable(True)> <Category("图片设置")> <DefaultValue(GetType(Single), "2")> <Description("速度.")> _
    Public Property Speed() As Single
        Get
            Return _speed '获取值
        End Get
        Set(ByVal value As Single) '设置值
            If _speed <> value Then
                Invalidate()
            End If
            _speed = value
            ' Velocities are computed from Speed only when dots are created, so the dots are
            ' rebuilt for a new speed to take effect.
            InitializationSpot()
        End Set
    End Property
    ''' <summary>
    ''' How far in pixels a dot may pass beyond an edge before Timer1_Tick turns it around.
    ''' </summary>
    Dim _PengZhuangOff As Integer = 20
    <Browsable(True)> <Description("碰撞便宜量.")> <Category("图片设置")> <DefaultValue(GetType(Integer), "20")> _
    Public Property PengZhuangOff() As Integer
        Get
            Return _PengZhuangOff '获取值
        End Get
        Set(ByVal value As Integer) '设置值
            If _PengZhuangOff <> value Then
                Invalidate()
            End If
            _PengZhuangOff = value
        End Set
    End Property

    ''' <summary>
    ''' Being a Structure, each element is a value; its fields are updated by indexing into
    ''' mySpotList, since a copy taken out of the array would not change the stored dot.
    ''' </summary>
    Public Structure SpotList
        Dim weizhi As PointF '当前位置
        Dim x As Single '每个点的（x）增加值
        Dim y As Single '每个点的（y）增加值
    End Structure
    ''' <summary>
    ''' Sized by InitializationSpot to SpotNumber + 1 elements; only indices 0 to SpotNumber - 1
    ''' hold live dots, which is why every loop ends at Length - 2.
    ''' </summary>
    Dim mySpotList() As SpotList
    Public Sub InitializationSpot()
        ' Stopped during the rebuild and started again at the end, so the animation runs after any
        ' call, even if the timer was off before.
        Timer1.Stop()
        Dim ran As New Random
        ' ReDim takes the upper bound, so SpotNumber 50 gives 51 elements, indices 0 to 50.
        ReDim mySpotList(SpotNumber)
        For i = 0 To mySpotList.Length - 2
            ' Random.Next(1, n) returns 1 to n - 1 and requires n of at least 1, so the control
            ' needs a width and height of at least 1 here.
            mySpotList(i).weizhi.X = ran.Next(1, Size.Width)
            mySpotList(i).weizhi.Y = ran.Next(1, Size.Height)
            ' A random heading in whole degrees from 0 to 359 sets a velocity of length Speed:
            ' heading 90 with Speed 2 gives x ≈ 0 and y = 2, moving straight down in screen
            ' coordinates.
            Dim fx As Double = ran.Next(0, 360)
            mySpotList(i).x = CSng(Speed * Math.Cos(fx * Math.PI / 180))
            mySpotList(i).y = CSng(Speed * Math.Sin(fx * Math.PI / 180))
        Next
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Each tick advances the animation by one step; in design mode nothing moves or repaints.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If IsDesingMode() Then
        Else
            If mySpotList Is Nothing Then
                ' Creates the dots on the first tick that finds none.
                InitializationSpot()
            Else
                For i = 0 To mySpotList.Length - 2
                    mySpotList(i).weizhi.X = mySpotList(i).weizhi.X + mySpotList(i).x
                    mySpotList(i).weizhi.Y = mySpotList(i).weizhi.Y + mySpotList(i).y
                    ' With width 300 and PengZhuangOff 20, a dot reaching X 321 gets x = -|x| and
                    ' heads back left, and one past -20 gets +|x|. Because of ElseIf, Y is checked
                    ' only on ticks when X is within the margin.
                    If mySpotList(i).weizhi.X < (0 - PengZhuangOff) Or mySpotList(i).weizhi.X > (Size.Width + PengZhuangOff) Then
                        mySpotList(i).x = If(mySpotList(i).weizhi.X < 0, 1, -1) * Math.Abs(mySpotList(i).x)
                    ElseIf mySpotList(i).weizhi.Y < (0 - PengZhuangOff) Or mySpotList(i).weizhi.Y > (Size.Height + PengZhuangOff) Then
                        mySpotList(i).y = If(mySpotList(i).weizhi.Y < 0, 1, -1) * Math.Abs(mySpotList(i).y)
                    End If
                Next
            End If

            ' Refresh paints immediately, so each tick shows the new positions.
            Refresh()
        End If

    End Sub
    ''' <summary>
    ''' True when the component model reports design-time use or, failing that, when the current
    ''' process is named devenv.
    ''' </summary>
    Public Shared Function IsDesingMode() As Boolean
        Dim isDesigning As Boolean = False
        If LicenseManager.UsageMode = LicenseUsageMode.Designtime Then
            isDesigning = True
        Else
            If Process.GetCurrentProcess().ProcessName = "devenv" Then
                isDesigning = True
            End If
        End If
        Return isDesigning
    End Function

    ''' <summary>
    ''' All painting goes through Drawing, using the paint event's Graphics.
    ''' </summary>
    Private Sub SpecialEffectsPanel_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Drawing(e.Graphics)
    End Sub
End Class
