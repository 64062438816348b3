' Draws a rounded, bordered panel that holds one row of up to four text segments and two optional
' icons. Each appearance property's setter stores its value and calls Invalidate, so the next
' OnPaint redraws the control. OnPaint runs the base painting and then DrawBorder, which paints
' the border and lays items out along a running pixel offset. TxtAlignment chooses the direction.
' Left packs from the left edge in the order left icon, BSTextLeft, BSText, BSTextRight, right
' icon, BSTextRightRight; any other value packs from the right edge in the reverse order.
' GetTXTSize supplies every text width the layout uses.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Drawing2D

Imports NorlaVo.BS.Framework.WindowUI
Imports System.Drawing.Design
''' <summary>
''' 带图片标题控件,（图标）+文字描述     主要用于导航栏,系统设置等地方
''' </summary>
''' <remarks></remarks>
<ToolboxItem(True)> 
Public Class BSLabel
    Inherits MyPanel

    ''' <summary>
    ''' Chains to the parameterless constructor first, so InitializeComponent and the default size
    ''' are in place before the control joins the container. A Nothing container is skipped.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Set after InitializeComponent, so this 150 x 30 size replaces any size assigned there.
        Me.Size = New Size(150, 30)
    End Sub

#Region " Class 注释 "
    ''' <summary>
    ''' Gap added after every drawn item in both layout directions. At 0, each item starts where the
    ''' previous one's measured width ends.
    ''' </summary>
    Private _Offset As Integer = 0

    ''' <summary>
    ''' Defaults to Right, so the right-to-left branch of DrawBorder runs until this is set to Left.
    ''' The DefaultValue attribute matches this initializer, so the designer treats Right as the
    ''' unchanged value.
    ''' </summary>
    Private _TxtAlignment As ToolStripItemAlignment = ToolStripItemAlignment.Right
    <Browsable(True)>
    <DefaultValue(GetType(ToolStripItemAlignment), "Right")>
    <Description("文字显示方向")>
    Public Property TxtAlignment As ToolStripItemAlignment
        Get
            Return _TxtAlignment
        End Get
        Set(ByVal Value As ToolStripItemAlignment)
            Me._TxtAlignment = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' An empty string makes DrawBorder skip this segment entirely, and the running offset does not
    ''' advance for it. The same holds for BSText, BSTextRight and BSTextRightRight.
    ''' </summary>
    Private _BSTextLeft As String = ""
    Public Property BSTextLeft As String
        Get
            Return _BSTextLeft
        End Get
        Set(ByVal Value As String)
            Me._BSTextLeft = Value
            Me.Invalidate()
        End Set
    End Property

    '文字设置
    Private _BSTextFontLeft As Font = New Font(My.MySettings.Default.DefaultFont, 10, FontStyle.Bold)
    ''' <summary>
    ''' Each of the four segments keeps its own font, size 10 bold, built from the DefaultFont
    ''' setting. These fonts feed both GetTXTSize and DrawString, so measuring and drawing agree.
    ''' </summary>
    Public Property BSTextFontLeft As Font
        Get
            Return _BSTextFontLeft
        End Get
        Set(ByVal Value As Font)
            Me._BSTextFontLeft = Value
            Me.Invalidate()
        End Set
    End Property


    ''' <summary>
    ''' Gray by default. BSTextColorRight uses the same value, while BSTextColor and
    ''' BSTextColorRightRight default to black.
    ''' </summary>
    Private _BSTextColorLeft As Color = Color.FromArgb(102, 102, 102)

    Public Property BSTextColorLeft As Color
        Get
            Return _BSTextColorLeft
        End Get
        Set(ByVal Value As Color)
            Me._BSTextColorLeft = Value
            Me.Invalidate()
        End Set
    End Property

    Private _BSText As String = ""
    Public Property BSText As String
        Get
            Return _BSText
        End Get
        Set(ByVal Value As String)
            Me._BSText = Value
            Me.Invalidate()
        End Set
    End Property


    '文字设置
    Private _BSTextFont As Font = New Font(My.MySettings.Default.DefaultFont, 10, FontStyle.Bold)
    Public Property BSTextFont As Font
        Get
            Return _BSTextFont
        End Get
        Set(ByVal Value As Font)
            Me._BSTextFont = Value
            Me.Invalidate()
        End Set
    End Property


    Private _BSTextColor As Color = Color.FromArgb(0, 0, 0)

    Public Property BSTextColor As Color
        Get
            Return _BSTextColor
        End Get
        Set(ByVal Value As Color)
            Me._BSTextColor = Value
            Me.Invalidate()
        End Set
    End Property

    Private _BSTextRight As String = ""
    Public Property BSTextRight As String
        Get
            Return _BSTextRight
        End Get
        Set(ByVal Value As String)
            Me._BSTextRight = Value
            Me.Invalidate()
        End Set
    End Property


    '文字设置
    Private _BSTextFontRight As Font = New Font(My.MySettings.Default.DefaultFont, 10, FontStyle.Bold)
    Public Property BSTextFontRight As Font
        Get
            Return _BSTextFontRight
        End Get
        Set(ByVal Value As Font)
            Me._BSTextFontRight = Value
            Me.Invalidate()
        End Set
    End Property


    Private _BSTextColorRight As Color = Color.FromArgb(102, 102, 102)

    Public Property BSTextColorRight As Color
        Get
            Return _BSTextColorRight
        End Get
        Set(ByVal Value As Color)
            Me._BSTextColorRight = Value
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Unlike the other three segments, this one has non-empty default text, so it is drawn even
    ''' when the property is never set.
    ''' </summary>
    Private _BSTextRightRight As String = "管理员"
    Public Property BSTextRightRight As String
        Get
            Return _BSTextRightRight
        End Get
        Set(ByVal Value As String)
            Me._BSTextRightRight = Value
            Me.Invalidate()
        End Set
    End Property


    '文字设置
    Private _BSTextFontRightRight As Font = New Font(My.MySettings.Default.DefaultFont, 10, FontStyle.Bold)
    Public Property BSTextFontRightRight As Font
        Get
            Return _BSTextFontRightRight
        End Get
        Set(ByVal Value As Font)
            Me._BSTextFontRightRight = Value
            Me.Invalidate()
        End Set
    End Property


    Private _BSTextColorRightRight As Color = Color.FromArgb(0, 0, 0)

    Public Property BSTextColorRightRight As Color
        Get
            Return _BSTextColorRightRight
        End Get
        Set(ByVal Value As Color)
            Me._BSTextColorRightRight = Value
            Me.Invalidate()
        End Set
    End Property

    Private _BSIcoImageLeft As Bitmap
    <Category("BS")>
    <Description("图标")>
    Public Property BSIcoImageLeft As Bitmap
        Get
            Return _BSIcoImageLeft
        End Get
        Set(ByVal Value As Bitmap)
            ' Both branches store Value. A Nothing value makes DrawBorder skip the icon and leave
            ' the offset unadvanced.
            If Value Is Nothing Then
                _BSIcoImageLeft = Nothing
            Else
                _BSIcoImageLeft = Value
            End If
            Me.Invalidate()
        End Set
    End Property

    '图标大小
    Private _BSIcoSizeLeft As Size = New Size(16, 16)
    <Description("图标大小")>
    <Category("BS")>
    Public Property BSIcoSizeLeft As Size
        Get
            Return _BSIcoSizeLeft
        End Get
        Set(ByVal Value As Size)
            ' The bitmap is always scaled into a rectangle of this size, whatever its own pixel
            ' dimensions are. The width also sets how far the layout offset moves past the icon.
            _BSIcoSizeLeft = Value
            Me.Invalidate()
        End Set
    End Property

    Private _BSIcoImageRight As Bitmap
    <Category("BS")>
    <Description("图标")>
    Public Property BSIcoImageRight As Bitmap
        Get
            Return _BSIcoImageRight
        End Get
        Set(ByVal Value As Bitmap)
            If Value Is Nothing Then
                _BSIcoImageRight = Nothing
            Else
                _BSIcoImageRight = Value
            End If
            Me.Invalidate()
        End Set
    End Property

    '图标大小
    Private _BSIcoSizeRight As Size = New Size(16, 16)
    <Category("BS")>
    <Description("图标大小")>
    Public Property BSIcoSizeRight As Size
        Get
            Return _BSIcoSizeRight
        End Get
        Set(ByVal Value As Size)
            _BSIcoSizeRight = Value
            Me.Invalidate()
        End Set
    End Property

#End Region
    ''' <summary>
    ''' 圆角的半径值。
    ''' </summary>
    <DefaultValue(1)> _
    <Description("圆角的半径值")> _
    <Category("TXProperties"), Browsable(True)> _
    Public Property CornerRadius() As Integer
        Get
            ' Read only by DrawBorder, which passes it to RoundRectangle when building the border
            ' path.
            Return _CornerRadius
        End Get
        Set(ByVal value As Integer)
            _CornerRadius = value
            Invalidate()
        End Set
    End Property
    
    ''' <summary>
    ''' The initial value 1 matches the DefaultValue attribute on CornerRadius.
    ''' </summary>
    Private _CornerRadius As Integer = 1

    ''' <summary>
    ''' 边框高亮色。
    ''' </summary>
    <Description("边框的高亮色")> _
    <Category("TXProperties"), Browsable(True)> _
    Public Property HeightLightBolorColor() As Color
        Get
            Return _HeightLightBolorColor
        End Get
        Set(ByVal value As Color)
            _HeightLightBolorColor = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Used for both the inner highlight border and the one-pixel outer border in DrawBorder.
    ''' </summary>
    Private _HeightLightBolorColor As Color = Color.FromArgb(0, 125, 255)

    ''' <summary>
    ''' 画自定义控件的大小、颜色、边框等。
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' The base painting runs first, so the border, icons and text land on top of it.
        MyBase.OnPaint(e)
        DrawBorder(e.Graphics)
    End Sub

    Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)

        MyBase.OnSizeChanged(e)

    End Sub

    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        ' Clears Text when it still equals the control's Name, as the designer sets it on
        ' creation. Any other Text is kept. DrawBorder never draws Text; only the BS* strings
        ' appear.
        Me.Text = If(Me.Text = Me.Name, String.Empty, Me.Text)

    End Sub

    ''' <summary>
    ''' Paints the border and then positions each item from a running Integer offset. Items are laid
    ''' out strictly in sequence, with no wrapping or clipping against the control's width, so long
    ''' content can run past the opposite edge.
    ''' </summary>
    Private Sub DrawBorder(ByVal g As Graphics)

        GDIHelper.InitializeGraphics(g)

        ' One is subtracted from the width and height so the right and bottom border lines fall on
        ' the last visible pixel row and column.
        Dim rect As New Rectangle(0, 0, Width - 1, Height - 1)

        Dim path As RoundRectangle = New RoundRectangle(rect, _CornerRadius)

        ' Three passes on the same path: first in BackColor, then in the highlight colour, then an
        ' outer border of width 1. Later passes paint over earlier ones.
        GDIHelper.DrawPathBorder(g, path, Me.BackColor)

        GDIHelper.DrawPathBorder(g, path, _HeightLightBolorColor)

        GDIHelper.DrawPathOuterBorder(g, path, _HeightLightBolorColor, 1)

        If TxtAlignment = ToolStripItemAlignment.Left Then
            ' Running x-position of the next item, starting 3 px inside the left edge.
            Dim startIcoLeft As Integer = 3
            '绘制图标   
            If _BSIcoImageLeft IsNot Nothing Then
                ' The / operator divides as a floating-point number, and the result is rounded to
                ' Integer when the Point is built. With Height 30 and icon height 16 the top is 7;
                ' with icon height 15 it is 7.5, which rounds to 8.
                Dim p As New Point(startIcoLeft, (Me.Height - BSIcoSizeLeft.Height) / 2)
                g.DrawImage(Me._BSIcoImageLeft, New Rectangle(p.X, p.Y, BSIcoSizeLeft.Width, BSIcoSizeLeft.Height))
                ' Moves the x-position past the icon. With the defaults: 3 + 16 + 0 = 19.
                startIcoLeft += (BSIcoSizeLeft.Width + _Offset)
            End If
            ' Any exception while measuring or drawing this segment is swallowed. The offset then
            ' stays where it was, so the next item takes this segment's place.
            Try

                If BSTextLeft <> "" Then
                    '画文字
                    Dim textSize As SizeF = GetTXTSize(BSTextLeft, BSTextFontLeft)

                    ' Vertically centred on the measured height, and widened by 2 px so DrawString
                    ' does not clip or wrap the last glyph. The Single values round to Integer:
                    ' height 18.4 in a 30 px control gives top (30 - 18.4) / 2 = 5.8, so 6; width
                    ' 50.3 + 2 = 52.3 gives 52.
                    Dim textRect As New Rectangle(startIcoLeft, (Me.Height - textSize.Height) / 2, textSize.Width + 2, textSize.Height)
                    Dim sf As New System.Drawing.StringFormat()
                    sf.Alignment = StringAlignment.Near
                    sf.LineAlignment = StringAlignment.Center
                    Dim sb As SolidBrush = New SolidBrush(Me.BSTextColorLeft)

                    g.DrawString(BSTextLeft, BSTextFontLeft, sb, textRect, sf)
                    sb.Dispose()
                    sf.Dispose()
                    ' Adding a Single width to an Integer rounds at each step. For example, 19 +
                    ' 50.3 + 0 becomes 69, so small errors can build up across segments.
                    startIcoLeft += textSize.Width + _Offset

                End If
            Catch ex As Exception
            End Try
            Try
            If BSText <> "" Then
                    '画文字
                    Dim textSize As SizeF = GetTXTSize(BSText, BSTextFont)

                    Dim textRect As New Rectangle(startIcoLeft, (Me.Height - textSize.Height) / 2, textSize.Width + 2, textSize.Height)
                    Dim sf As New System.Drawing.StringFormat()
                    sf.Alignment = StringAlignment.Near
                    sf.LineAlignment = StringAlignment.Center
                    Dim sb As SolidBrush = New SolidBrush(Me.BSTextColor)

                    g.DrawString(BSText, BSTextFont, sb, textRect, sf)
                    sb.Dispose()
                    sf.Dispose()
                    ' BSText starts right after BSTextLeft, or at the same x if BSTextLeft was
                    ' empty.
                    startIcoLeft += (textSize.Width + _Offset)

                End If
            Catch ex As Exception
            End Try
            
            Try
            If BSTextRight <> "" Then
                    '画文字
                    Dim textSize As SizeF = GetTXTSize(BSTextRight, BSTextFontRight)

                    Dim textRect As New Rectangle(startIcoLeft, (Me.Height - textSize.Height) / 2, textSize.Width + 2, textSize.Height)
                    Dim sf As New System.Drawing.StringFormat()
                    sf.Alignment = StringAlignment.Near
                    sf.LineAlignment = StringAlignment.Center
                    Dim sb As SolidBrush = New SolidBrush(Me.BSTextColorRight)

                    g.DrawString(BSTextRight, BSTextFontRight, sb, textRect, sf)
                    sb.Dispose()
                    sf.Dispose()
                    startIcoLeft += (textSize.Width + _Offset)

                End If
            Catch ex As Exception
            End Try
            '绘制图标   
            If _BSIcoImageRight IsNot Nothing Then
                Dim p As New Point(startIcoLeft, (Me.Height - BSIcoSizeRight.Height) / 2)
                g.DrawImage(Me._BSIcoImageRight, New Rectangle(p.X, p.Y, BSIcoSizeRight.Width, BSIcoSizeRight.Height))
                startIcoLeft += (BSIcoSizeRight.Width + _Offset)
            End If
            Try
                ' Last item in the left-to-right order; its text begins after the right icon, if
                ' one was drawn.
                If BSTextRightRight <> "" Then
                    '画文字
                    Dim textSize As SizeF = GetTXTSize(BSTextRightRight, BSTextFontRightRight)

                    Dim textRect As New Rectangle(startIcoLeft, (Me.Height - textSize.Height) / 2, textSize.Width + 2, textSize.Height)
                    Dim sf As New System.Drawing.StringFormat()
                    sf.Alignment = StringAlignment.Near
                    sf.LineAlignment = StringAlignment.Center
                    Dim sb As SolidBrush = New SolidBrush(Me.BSTextColorRightRight)

                    g.DrawString(BSTextRightRight, BSTextFontRightRight, sb, textRect, sf)
                    sb.Dispose()
                    sf.Dispose()
                    startIcoLeft += (textSize.Width + _Offset)

                End If
            Catch ex As Exception

            End Try

        Else
            '从右往左画图 
            Dim startLeft As Integer = 3
            ' In this branch, startLeft counts pixels in from the right edge, starting at 3. Each
            ' item's right side is placed startLeft pixels from that edge, and startLeft then
            ' grows by the item's width.
            Try
                If BSTextRightRight <> "" Then
                    '画文字
                    Dim textSize As SizeF = GetTXTSize(BSTextRightRight, BSTextFontRightRight)

                    ' The left x is the control width minus the inset minus the text width. With
                    ' Width 150, startLeft 3 and text width 40.6, that is 106.4, rounded to 106.
                    ' The extra 2 px of rectangle width reaches toward the right margin.
                    Dim textRect As New Rectangle((Me.Width - startLeft - textSize.Width), (Me.Height - textSize.Height) / 2, textSize.Width + 2, textSize.Height)
                    Dim sf As New System.Drawing.StringFormat()
                    sf.Alignment = StringAlignment.Near
                    sf.LineAlignment = StringAlignment.Center
                    Dim sb As SolidBrush = New SolidBrush(Me.BSTextColorRightRight)

                    g.DrawString(BSTextRightRight, BSTextFontRightRight, sb, textRect, sf)
                    sb.Dispose()
                    sf.Dispose()
                    startLeft += (textSize.Width + _Offset)

                End If
            Catch ex As Exception

            End Try
            ' The right icon comes second from the right, directly left of BSTextRightRight. Its
            ' right side lines up at the current inset.
            If _BSIcoImageRight IsNot Nothing Then
                Dim p As New Point(Me.Width - startLeft - BSIcoSizeRight.Width, (Me.Height - BSIcoSizeRight.Height) / 2)
                g.DrawImage(Me._BSIcoImageRight, New Rectangle(p.X, p.Y, BSIcoSizeRight.Width, BSIcoSizeRight.Height))
                startLeft += (BSIcoSizeRight.Width + _Offset)
            End If
            ' The reverse order continues leftward: BSTextRight, then BSText, then BSTextLeft,
            ' each placed to the left of the previous item.
            Try
                If BSTextRight <> "" Then
                    '画文字
                    Dim textSize As SizeF = GetTXTSize(BSTextRight, BSTextFontRight)

                    Dim textRect As New Rectangle((Me.Width - startLeft - textSize.Width), (Me.Height - textSize.Height) / 2, textSize.Width + 2, textSize.Height)
                    Dim sf As New System.Drawing.StringFormat()
                    sf.Alignment = StringAlignment.Near
                    sf.LineAlignment = StringAlignment.Center
                    Dim sb As SolidBrush = New SolidBrush(Me.BSTextColorRight)

                    g.DrawString(BSTextRight, BSTextFontRight, sb, textRect, sf)
                    sb.Dispose()
                    sf.Dispose()
                    startLeft += (textSize.Width + _Offset)

                End If
            Catch ex As Exception
            End Try

            ' Because everything is measured from the right, a longer BSTextRightRight pushes
            ' every item after it further left.
            Try
                If BSText <> "" Then
                    '画文字
                    Dim textSize As SizeF = GetTXTSize(BSText, BSTextFont)

                    Dim textRect As New Rectangle((Me.Width - startLeft - textSize.Width), (Me.Height - textSize.Height) / 2, textSize.Width + 2, textSize.Height)
                    Dim sf As New System.Drawing.StringFormat()
                    sf.Alignment = StringAlignment.Near
                    sf.LineAlignment = StringAlignment.Center
                    Dim sb As SolidBrush = New SolidBrush(Me.BSTextColor)

                    g.DrawString(BSText, BSTextFont, sb, textRect, sf)
                    sb.Dispose()
                    sf.Dispose()
                    startLeft += (textSize.Width + _Offset)

                End If
            Catch ex As Exception
            End Try

            ' BSTextLeft is the last text placed, so it ends up farthest left of all the text
            ' segments.
            Try
                If BSTextLeft <> "" Then
                    '画文字
                    Dim textSize As SizeF = GetTXTSize(BSTextLeft, BSTextFontLeft)

                    Dim textRect As New Rectangle((Me.Width - startLeft - textSize.Width), (Me.Height - textSize.Height) / 2, textSize.Width + 2, textSize.Height)
                    Dim sf As New System.Drawing.StringFormat()
                    sf.Alignment = StringAlignment.Near
                    sf.LineAlignment = StringAlignment.Center
                    Dim sb As SolidBrush = New SolidBrush(Me.BSTextColorLeft)

                    g.DrawString(BSTextLeft, BSTextFontLeft, sb, textRect, sf)
                    sb.Dispose()
                    sf.Dispose()
                    startLeft += (textSize.Width + _Offset)

                End If
            Catch ex As Exception
            End Try
            ' The left icon is placed last and lands leftmost. If the content is wider than the
            ' control, this x can go negative and the icon is cut off at the left edge.
            If _BSIcoImageLeft IsNot Nothing Then
                Dim p As New Point(Me.Width - startLeft - BSIcoSizeLeft.Width, (Me.Height - BSIcoSizeLeft.Height) / 2)
                g.DrawImage(Me._BSIcoImageLeft, New Rectangle(p.X, p.Y, BSIcoSizeLeft.Width, BSIcoSizeLeft.Height))
                startLeft += (BSIcoSizeLeft.Width + _Offset)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Measures a string with a Graphics created from this control and disposed by Using, not the
    ''' Graphics being painted. DrawBorder calls it once for each non-empty segment, so a single
    ''' paint can create up to four Graphics objects. MeasureString returns fractional sizes, which
    ''' the callers round when building Integer rectangles and offsets.
    ''' </summary>
    Private Function GetTXTSize(ByVal str As String, ByVal myfont As Font) As SizeF

        Using Graph As Graphics = Me.CreateGraphics()
            Return Graph.MeasureString(str, myfont)
        End Using

    End Function
End Class
