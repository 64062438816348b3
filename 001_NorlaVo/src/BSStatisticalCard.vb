' Paints a statistics card entirely by hand: a rounded, bordered background, a title with an
' optional right-aligned icon, a large value under the title, a horizontal divider, two
' label/value pairs above the divider and one pair below it. Each public property stores its
' backing field and calls Invalidate, so the Paint handler runs DrawBorder, which works out every
' position again from the current fields. Text boxes are sized by GetTXTSize and chained left to
' right, so a longer label pushes the items after it to the right. The title rows are placed from
' the top edge and the divider rows from the bottom edge, so a short control can make them
' overlap.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Drawing.Drawing2D
Imports NorlaVo.BS.Framework.WindowUI

<ToolboxItem(True)> 
Partial Public Class BSStatisticalCard
    ''' <summary>
    ''' By the time this body runs, the field initializers below have already set every default, so
    ''' the designer sees the default text, colours and fonts.
    ''' </summary>
    Sub New()
        ' This call is required by the designer. 
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call. 
    End Sub

#Region "未分类"

    ''' <summary>
    ''' 图标
    ''' </summary>
    ''' <remarks></remarks>
    Private _BSIcoImage As Bitmap = My.Resources.u254
    ''' <summary>
    ''' 图标大小
    ''' </summary>
    ''' <remarks></remarks>
    Private _BSIcoSize As Size = New System.Drawing.Size(16, 16)
    ''' <summary>
    ''' Shown in the designer's TXProperties group. The default image is the u254 resource, drawn at
    ''' the 16x16 default size rather than its own size until an image is assigned through this
    ''' property.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("图标")>
    Public Property BSIcoImage() As Bitmap
        Get
            Return _BSIcoImage
        End Get
        Set(ByVal value As Bitmap)
            ' Clearing the image leaves _BSIcoSize as it was, and DrawBorder then skips the icon
            ' completely.
            If value Is Nothing Then
                _BSIcoImage = Nothing
            Else
                _BSIcoImage = value
                ' Assigning an image resets the drawn size to the image's own pixel size, so a
                ' custom BSIcoSize has to be set after BSIcoImage or it is overwritten.
                _BSIcoSize = _BSIcoImage.Size
            End If
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' The icon is stretched into this size, and its width also sets how far left of the right
    ''' margin the icon starts.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("图标大小")>
    Public Property BSIcoSize() As Size
        Get
            Return _BSIcoSize
        End Get
        Set(ByVal value As Size)
            _BSIcoSize = value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 顶部标题显示的数值
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextTopStrNumber As String = "数值"
    ''' <summary>
    ''' A plain string drawn in the 18pt number font on the row below the title, so the caller does
    ''' any number formatting before assigning it.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("顶部标题显示的数值")>
    Public Property BSTextTopStrNumber() As String
        Get
            Return _TextTopStrNumber
        End Get
        Set(ByVal value As String)
            _TextTopStrNumber = value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 顶部显示数值颜色
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextColorTopNumber As Color = color.FromArgb( 40, 40, 40 )
    <Category("TXProperties"), Browsable(True), Description("顶部显示数值颜色")>
    Public Property BSTextColorTopNumber() As Color
        Get
            Return _TextColorTopNumber
        End Get
        Set(ByVal value As Color)
            _TextColorTopNumber = value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 顶部显示数值字体
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextFontTopNumber As Font = New Font(My.MySettings.Default.DefaultFont, 18, FontStyle.Regular)

    ''' <summary>
    ''' The measured height of this font decides the height of the number's text box. The text is
    ''' not wrapped or clipped to the card.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("顶部显示数值字体")>
    Public Property BSTextFontTopNumber() As System.Drawing.Font
        Get
            Return _TextFontTopNumber
        End Get
        Set
            _TextFontTopNumber = Value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 顶部标题文字下沉高度
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextTopHight As Integer = 20
    ''' <summary>
    ''' Y coordinate of the title's top edge, before BSOffset.Height is added. The icon and the
    ''' number row are both placed relative to it.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("顶部标题文字下沉高度")>
    Public Property BSTextTopHight() As Integer
        Get
            Return _TextTopHight
        End Get
        Set
            _TextTopHight = Value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 顶部标题显示的文字
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextTopStr As String = "标题"
    <Category("TXProperties"), Browsable(True), Description("顶部标题显示的文字")>
    Public Property BSTextTopStr() As String
        Get
            Return _TextTopStr
        End Get
        Set(ByVal value As String)
            _TextTopStr = value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 顶部标题显示字体颜色
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextColorTop As Color = color.FromArgb( 102, 102, 102 )
    <Category("TXProperties"), Browsable(True), Description("顶部显示字体颜色")>
    Public Property BSTextColorTop() As Color
        Get
            Return _TextColorTop
        End Get
        Set(ByVal value As Color)
            _TextColorTop = value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 顶部标题显示的字体
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextFontTop As Font = New Font(My.MySettings.Default.DefaultFont, 10, FontStyle.Regular)
    ''' <summary>
    ''' The measured height of the title in this font centres the icon vertically and puts the
    ''' number row that height plus 10 pixels lower.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("顶部显示字体")>
    Public Property BSTextFontTop() As System.Drawing.Font
        Get
            Return _TextFontTop
        End Get
        Set
            _TextFontTop = Value
            Invalidate()
        End Set
    End Property

#Region " 是否显示日比箭头 "
    ''' <summary>
    ''' 是否显示日比箭头
    ''' </summary>
    ''' <remarks></remarks>
    Private _jiantouonfoo As Boolean = False
    ''' <summary>
    ''' When True, an arrow image is drawn straight after the second group's value. When False,
    ''' neither arrow image is drawn.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("是否显示日比箭头")>
    Public Property BSjiantouonfoo() As Boolean
        Get
            Return _jiantouonfoo
        End Get
        Set(ByVal value As Boolean)
            _jiantouonfoo = value
            Invalidate()
        End Set
    End Property
#End Region
#Region " 显示日比箭头方向 "
    ''' <summary>
    ''' 显示日比箭头方向
    ''' </summary>
    ''' <remarks></remarks>
    Private _jiantoufanxiang As Boolean = False
    ''' <summary>
    ''' Used only while BSjiantouonfoo is True: True draws the u5722 resource, which the paint code
    ''' labels as the rising arrow, and False draws u5731, labelled as the falling arrow.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("显示日比箭头方向")>
    Public Property BSjiantoufanxiang() As Boolean
        Get
            Return _jiantoufanxiang
        End Get
        Set(ByVal value As Boolean)
            _jiantoufanxiang = value
            Invalidate()
        End Set
    End Property
#End Region
 
#Region " 底部第二组 "
#Region " 底部显示文字 "
    ''' <summary>
    ''' 显示文字
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextBottomStrtop2 As String = "文本"
    ''' <summary>
    ''' Label of the second pair above the divider. Its x position depends on the measured widths of
    ''' the whole first pair.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("底部显示文字")>
    Public Property BSTextBottomStrtop2() As String
        Get
            Return _TextBottomStrtop2
        End Get
        Set(ByVal value As String)
            _TextBottomStrtop2 = value
            Invalidate()
        End Set
    End Property
#End Region
#Region " 底部显示文字对应值 "
    ''' <summary>
    ''' 显示文字对应的值
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextBottomValuetop2 As String = "85"
    ''' <summary>
    ''' Drawn right after the second label, 5 pixels from it, in the same font and colour.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("底部显示文字对应值")>
    Public Property BSTextBottomValuetop2() As String
        Get
            Return _TextBottomValuetop2
        End Get
        Set(ByVal value As String)
            _TextBottomValuetop2 = value
            Invalidate()
        End Set
    End Property
#End Region
#Region " 底部显示字体颜色 "
    ''' <summary>
    ''' 底部显示字体颜色
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextColorBottomtop2 As Color = color.FromArgb( 102, 102, 102 )
    <Category("TXProperties"), Browsable(True), Description("底部显示字体颜色")>
    Public Property BSTextColorBottomtop2() As Color
        Get
            Return _TextColorBottomtop2
        End Get
        Set(ByVal value As Color)
            _TextColorBottomtop2 = value
            Invalidate()
        End Set
    End Property
#End Region
#Region " 底部显示字体  "
    ''' <summary>
    ''' 底部显示字体
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextFontBottomtop2 As Font = New Font(My.MySettings.Default.DefaultFont, 10, FontStyle.Regular)
#End Region

#End Region


#Region " 底部第一组 "
#Region " 底部显示文字 "
    ''' <summary>
    ''' 显示文字
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextBottomStrtop1 As String = "回款率"
    ''' <summary>
    ''' Label of the first pair above the divider, starting at the left margin BSOffset.Width.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("底部显示文字")>
    Public Property BSTextBottomStrtop1() As String
        Get
            Return _TextBottomStrtop1
        End Get
        Set(ByVal value As String)
            _TextBottomStrtop1 = value
            Invalidate()
        End Set
    End Property
#End Region
#Region " 底部显示文字对应值 "
    ''' <summary>
    ''' 显示文字对应的值
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextBottomValuetop1 As String = "85"
    ''' <summary>
    ''' Its measured width, together with the first label's width, decides where the second pair
    ''' starts.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("底部显示文字对应值")>
    Public Property BSTextBottomValuetop1() As String
        Get
            Return _TextBottomValuetop1
        End Get
        Set(ByVal value As String)
            _TextBottomValuetop1 = value
            Invalidate()
        End Set
    End Property
#End Region
#Region " 底部显示字体颜色 "
    ''' <summary>
    ''' 底部显示字体颜色
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextColorBottomtop1 As Color = color.FromArgb( 102, 102, 102 )
    <Category("TXProperties"), Browsable(True), Description("底部显示字体颜色")>
    Public Property BSTextColorBottomtop1() As Color
        Get
            Return _TextColorBottomtop1
        End Get
        Set(ByVal value As Color)
            _TextColorBottomtop1 = value
            Invalidate()
        End Set
    End Property
#End Region
#Region " 底部显示字体  "
    ''' <summary>
    ''' 底部显示字体
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextFontBottomtop1 As Font = New Font(My.MySettings.Default.DefaultFont, 10, FontStyle.Regular)
#End Region
#End Region

    ''' <summary>
    ''' 底部显示文字
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextBottomStr As String = "文本"
    ''' <summary>
    ''' Label of the single pair drawn under the divider, 10 pixels below it.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("底部显示文字")>
    Public Property BSTextBottomStr() As String
        Get
            Return _TextBottomStr
        End Get
        Set(ByVal value As String)
            _TextBottomStr = value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 底部显示文字
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextBottomValue As String = "85"
    <Category("TXProperties"), Browsable(True), Description("底部显示文字对应值")>
    Public Property BSTextBottomValue() As String
        Get
            Return _TextBottomValue
        End Get
        Set(ByVal value As String)
            _TextBottomValue = value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 底部显示字体颜色
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextColorBottom As Color = color.FromArgb( 102, 102, 102 )
    <Category("TXProperties"), Browsable(True), Description("底部显示字体颜色")>
    Public Property BSTextColorBottom() As Color
        Get
            Return _TextColorBottom
        End Get
        Set(ByVal value As Color)
            _TextColorBottom = value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 底部显示字体
    ''' </summary>
    ''' <remarks></remarks>
    Private _TextFontBottom As Font = New Font(My.MySettings.Default.DefaultFont, 10, FontStyle.Regular)
    <Category("TXProperties"), Browsable(True), Description("底部显示字体")>
    Public Property BSTextFontBottom() As System.Drawing.Font
        Get
            Return _TextFontBottom
        End Get
        Set
            _TextFontBottom = Value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 圆角的半径值
    ''' </summary>
    ''' <remarks></remarks>
    Private _CornerRadius As Integer = 1
    ''' <summary>
    ''' The DefaultValue matches the field's initial 1, so the designer does not write the value
    ''' into form code unless it is changed.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), DefaultValue(1), Description("圆角的半径值")>
    Public Property BSCornerRadius() As Integer
        Get
            Return _CornerRadius
        End Get
        Set(ByVal value As Integer)
            _CornerRadius = value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 边框的高亮色
    ''' </summary>
    Private _HeightLightBolorColor As Color = color.FromArgb( 232, 232, 232 )
    ''' <summary>
    ''' The same colour is passed to both the inner and the outer border calls in DrawBorder.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("边框的高亮色")>
    Public Property BSHeightLightBolorColor() As System.Drawing.Color
        Get
            Return _HeightLightBolorColor
        End Get
        Set(ByVal value As Color)
            _HeightLightBolorColor = value
            Invalidate()
        End Set
    End Property
    Private _LinekColor As Color = color.FromArgb( 232, 232, 232 )
    ''' <summary>
    ''' Colour of the 1-pixel horizontal divider that separates the title area from the lower pairs.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("分割线颜色")>
    Public Property BSLinekColor() As System.Drawing.Color
        Get
            Return _LinekColor
        End Get
        Set(ByVal value As Color)
            _LinekColor = value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' 背景颜色
    ''' </summary>
    Private _BackColor As Color = color.FromArgb(255, 255, 255)
    ''' <summary>
    ''' Colour used for the rounded background fill. The fill reads this property's field, not the
    ''' control's own BackColor.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("背景颜色")>
    Public Property BSBackColor() As System.Drawing.Color
        Get
            Return _BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _BackColor = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' 偏移大小
    ''' </summary>
    Private _BSOffset As New System.Drawing.Size(20, 0)
    ''' <summary>
    ''' Width is the left and right margin used by the divider, the text and the icon. Height moves
    ''' the title area down and the divider and its pairs up by the same amount.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("偏移大小")>
    Public Property BSOffset() As System.Drawing.Size
        Get
            Return _BSOffset
        End Get
        Set(ByVal value As System.Drawing.Size)
            _BSOffset = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' 分割线高度
    ''' </summary>
    Private _LineHight As Integer = 50
    ''' <summary>
    ''' Distance from the bottom edge to the divider before BSOffset.Height is subtracted. Every row
    ''' near the divider is placed relative to this line.
    ''' </summary>
    <Category("TXProperties"), Browsable(True), Description("分割线高度")>
    Public Property BSLineHight() As Integer
        Get
            Return _LineHight
        End Get
        Set(ByVal value As Integer)
            _LineHight = value
            Invalidate()
        End Set
    End Property
#End Region

#Region "BSStatisticalCard_Paint"

    ''' <summary>
    ''' Every Invalidate from a property setter ends here, so the whole card is painted again from
    ''' the current fields on each paint.
    ''' </summary>
    Private Sub BSStatisticalCard_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        DrawBorder(e.Graphics)
    End Sub


#End Region


    Private Sub BSStatisticalCard_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

#Region "DrawBorder"

    ''' <summary>
    ''' The drawing order matters: the background goes first and everything after it paints over it.
    ''' The single brush is disposed before each reassignment so that only one brush is held at a
    ''' time.
    ''' </summary>
    Private Sub DrawBorder(ByVal g As Graphics)
        '初始化绘图设置
        GDIHelper.InitializeGraphics(g)
        ' Width - 1 and Height - 1 keep the right and bottom edges of the path inside the
        ' control's pixels.
        Dim borderRect As Rectangle = New Rectangle(0, 0, Width - 1, Height - 1)

        Dim rrect As RoundRectangle = New RoundRectangle(borderRect, _CornerRadius)
        ' 填充背景
        GDIHelper.FillPath(g, rrect, _BackColor, _BackColor)
        ' The border is first drawn in the background colour, then drawn again in the highlight
        ' colour along the same path.
        GDIHelper.DrawPathBorder(g, rrect, BSBackColor)
        '绘制内边框
        GDIHelper.DrawPathBorder(g, rrect, _HeightLightBolorColor)
        '绘制外边框
        GDIHelper.DrawPathOuterBorder(g, rrect, _HeightLightBolorColor, 1)
        '绘制横线
        Dim pen As New Pen(BSLinekColor, 1)
        ' Divider Y is Height - BSLineHight - BSOffset.Height. For example, with a height of 150,
        ' the default 50 and an offset of (20, 0), the line runs at y 100 from x 20 to Width - 20.
        g.DrawLine(pen, New Point(BSOffset.Width, Height - BSLineHight - BSOffset.Height), New Point(Width - BSOffset.Width, Height - BSLineHight - BSOffset.Height))
        '设置上下坐标
        Dim w As SizeF = GetTXTSize(_TextBottomStr, _TextFontBottom)
        ' The box is exactly the measured text size, so its X is the text's left edge. The
        ' fractional SizeF values are rounded to whole pixels when they become Rectangle
        ' arguments.
        Dim textRect As New Rectangle(BSOffset.Width, Height - BSLineHight - BSOffset.Height + 10, w.Width, w.Height)
        ' Centring inside a box that is already the text's own size just absorbs the one-pixel
        ' padding added by GetTXTSize.
        Dim textFormat As New StringFormat
        textFormat.Alignment = StringAlignment.Center
        textFormat.LineAlignment = StringAlignment.Center
        Dim br As New SolidBrush(_TextColorBottom)
        g.DrawString(_TextBottomStr, _TextFontBottom, br, textRect, textFormat)
        Dim w2 As SizeF = GetTXTSize(_TextBottomValue, _TextFontBottom)
        ' The value starts 5 pixels after the label's right edge. For example, a 40-pixel label at
        ' x 20 puts the value at x 65.
        textRect = New Rectangle(BSOffset.Width + w.Width + 5, Height - BSLineHight - BSOffset.Height + 10, w2.Width, w2.Height)
        g.DrawString(_TextBottomValue, _TextFontBottom, br, textRect, textFormat)


        '绘制右侧第一组
        w = GetTXTSize(_TextBottomStrtop1, _TextFontBottomtop1)
        ' Rows above the divider end 10 pixels above it: top = divider Y - text height - 10. With
        ' the divider at 100 and a 17-high label, the top is 73.
        textRect = New Rectangle(BSOffset.Width, Height - BSLineHight - BSOffset.Height - w.Height - 10, w.Width, w.Height)
        br.Dispose()
        br = New SolidBrush(_TextColorBottomtop1)
        g.DrawString(_TextBottomStrtop1, _TextFontBottomtop1, br, textRect, textFormat)
        w2 = GetTXTSize(_TextBottomValuetop1, _TextFontBottomtop1)
        textRect = New Rectangle(BSOffset.Width + w.Width + 5, Height - BSLineHight - BSOffset.Height - w2.Height - 10, w2.Width, w2.Height)
        g.DrawString(_TextBottomValuetop1, _TextFontBottomtop1, br, textRect, textFormat)
        '绘制右侧第二组
        Dim TopOffset As Integer = w.Width + w2.Width + 10
        w = GetTXTSize(_TextBottomStrtop2, _TextFontBottomtop2)
        textRect = New Rectangle(BSOffset.Width + TopOffset, Height - BSLineHight - BSOffset.Height - w.Height - 10, w.Width, w.Height)
        br.Dispose()
        br = New SolidBrush(_TextColorBottomtop2)
        g.DrawString(_TextBottomStrtop2, _TextFontBottomtop2, br, textRect, textFormat)
        w2 = GetTXTSize(_TextBottomValuetop2, _TextFontBottomtop2)
        textRect = New Rectangle(BSOffset.Width + TopOffset + w.Width + 5, Height - BSLineHight - BSOffset.Height - w2.Height - 10, w2.Width, w2.Height)
        g.DrawString(_TextBottomValuetop2, _TextFontBottomtop2, br, textRect, textFormat)
        '绘制箭头
        If _jiantouonfoo = True Then
            ' The arrow's x equals the right edge of the second value's box. Its y adds (value
            ' height - 16) / 2 so the 16x16 image is centred on that value's row.
            If _jiantoufanxiang = True Then
                '显示上升箭头
             g.DrawImage(My.Resources.u5722, New Rectangle(BSOffset.Width + TopOffset + w.Width + w2.Width + 5, Height - BSLineHight - BSOffset.Height - w2.Height - 10 + ((w2.Height - 16) / 2), 16, 16))
            Else
                '显示下降箭头 
               g.DrawImage(My.Resources.u5731, New Rectangle(BSOffset.Width + TopOffset + w.Width + w2.Width + 5, Height - BSLineHight - BSOffset.Height - w2.Height - 10 + ((w2.Height - 16) / 2), 16, 16))
            End If
        End If

        '绘制标题
        w = GetTXTSize(_TextTopStr, _TextFontTop)
        ' The title is placed from the top edge: y = BSTextTopHight + BSOffset.Height, which is 20
        ' with the defaults.
        textRect = New Rectangle(BSOffset.Width, BSTextTopHight + BSOffset.Height, w.Width, w.Height)
        br.Dispose()
        br = New SolidBrush(_TextColorTop)
        g.DrawString(_TextTopStr, _TextFontTop, br, textRect, textFormat)
        '绘制图标
        Dim icosize As Size = New Size(0, 0)
        ' With no image, icosize stays 0x0 and nothing is drawn.
        If _BSIcoImage Is Nothing Then
        Else
            icosize = _BSIcoSize
            ' The icon is right-aligned, leaving BSOffset.Width as the right margin. Its Y is the
            ' title's top minus half the height difference, so it is centred on the title row.
            ' For example, a 16-high icon and a 17-high title give 20 - (16 - 17) / 2 = 20.5,
            ' which rounds to 20.
            Dim iconLocation As Point = New Point(Me.Width - icosize.Width - _BSOffset.Width, BSTextTopHight + _BSOffset.Height - ((icosize.Height - w.Height) / 2))
            ' The image is scaled into icosize, so a size that differs from the bitmap's own size
            ' stretches or shrinks it.
            g.DrawImage(_BSIcoImage, New Rectangle(iconLocation.X, iconLocation.Y, icosize.Width, icosize.Height))
        End If
        '绘制数值
      
        TopOffset = w.Height + 10
        ' TopOffset is reused here with a new meaning: the title height plus 10. With a 17-high
        ' title and the defaults, the number's top lands at 20 + 27 = 47.
        w = GetTXTSize(_TextTopStrNumber, _TextFontTopNumber)
        textRect = New Rectangle(BSOffset.Width, BSTextTopHight + BSOffset.Height + TopOffset, w.Width, w.Height)
        br.Dispose()
        br = New SolidBrush(_TextColorTopNumber)
        g.DrawString(_TextTopStrNumber, _TextFontTopNumber, br, textRect, textFormat)
        ' The brush, format and pen were created in this method and are released here. The
        ' Graphics belongs to the paint event and is not disposed.
        br.Dispose()
        textFormat.Dispose()
        pen.Dispose()
    End Sub


#End Region

#Region "获取文字宽度"
    ''' <summary>
    ''' Each call creates a Graphics from the control and disposes it, and a single paint calls this
    ''' ten times. The result is the text's size in the given font.
    ''' </summary>
    Private Function GetTXTSize(ByVal str As String, ByVal myfont As Font) As SizeF
        Dim sz As SizeF
        Using m_Graphics As Graphics = Me.CreateGraphics()
            sz = m_Graphics.MeasureString(str, myfont)
        End Using
        ' One pixel is added in each direction so the text still fits its box after DrawBorder
        ' rounds the size to whole pixels.
        sz.Width += 1
        sz.Height += 1
        Return sz
    End Function
#End Region


End Class
