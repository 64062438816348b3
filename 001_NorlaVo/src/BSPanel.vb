Imports System.ComponentModel
Imports System.Drawing.Drawing2D

''' <summary>
''' A plain panel with BSTopBar's look settings: BSBackColor as the background, shaded by
''' BSColorDepth as a gradient while BSIsJianBian (渐变), a one-pixel line in BSSegmentingLineColor on
''' each flagged side, BSIcoImage while BSIcoImageShow, and Text in BSTextColor. With a Transparent
''' BSBackColor and every flag off it shows its parent through.
''' </summary>
<ToolboxItem(True)>
Public Class BSPanel
    Inherits Panel

    ''' <summary>
    ''' Double buffering with AllPaintingInWmPaint and UserPaint lets OnPaint draw without flicker.
    ''' SupportsTransparentBackColor must be set before BackColor can be Color.Transparent;
    ''' otherwise Windows Forms throws when the default BSBackColor is copied into BackColor.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        UpdateStyles()
    End Sub

    ''' <summary>
    ''' This constructor is for the designer. MyClass.New runs this class's own setup, and a
    ''' container that is given then owns the panel and disposes it with itself.
    ''' </summary>
    Public Sub New(ByVal container As IContainer)
        MyClass.New()
        If container IsNot Nothing Then
            container.Add(Me)
        End If
    End Sub

    Private _BSBackColor As Color = Color.Transparent
    Public Property BSBackColor() As Color
        Get
            Return _BSBackColor
        End Get
        Set(ByVal value As Color)
            _BSBackColor = value
            ' Mirrored into BackColor so the base background painting uses it; the gradient, when
            ' on, is drawn over that.
            BackColor = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Subtracted from each RGB channel to get the bottom colour of the gradient.
    ''' </summary>
    Private _BSColorDepth As Integer = 5
    Public Property BSColorDepth() As Integer
        Get
            Return _BSColorDepth
        End Get
        Set(ByVal value As Integer)
            _BSColorDepth = value
            Invalidate()
        End Set
    End Property

    Private _BSIsJianBian As Boolean = False
    Public Property BSIsJianBian() As Boolean
        Get
            Return _BSIsJianBian
        End Get
        Set(ByVal value As Boolean)
            _BSIsJianBian = value
            Invalidate()
        End Set
    End Property

    Private _BSFrameTop As Boolean = False
    Public Property BSFrameTop() As Boolean
        Get
            Return _BSFrameTop
        End Get
        Set(ByVal value As Boolean)
            _BSFrameTop = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' BSFrameButton draws the bottom line.
    ''' </summary>
    Private _BSFrameButton As Boolean = False
    Public Property BSFrameButton() As Boolean
        Get
            Return _BSFrameButton
        End Get
        Set(ByVal value As Boolean)
            _BSFrameButton = value
            Invalidate()
        End Set
    End Property

    Private _BSFrameLeft As Boolean = False
    Public Property BSFrameLeft() As Boolean
        Get
            Return _BSFrameLeft
        End Get
        Set(ByVal value As Boolean)
            _BSFrameLeft = value
            Invalidate()
        End Set
    End Property

    Private _BSFrameRight As Boolean = False
    Public Property BSFrameRight() As Boolean
        Get
            Return _BSFrameRight
        End Get
        Set(ByVal value As Boolean)
            _BSFrameRight = value
            Invalidate()
        End Set
    End Property

    Private _BSSegmentingLineColor As Color = Color.FromArgb(220, 220, 220)
    Public Property BSSegmentingLineColor() As Color
        Get
            Return _BSSegmentingLineColor
        End Get
        Set(ByVal value As Color)
            _BSSegmentingLineColor = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The icon is drawn at its own pixel size and is never scaled to the panel.
    ''' </summary>
    Private _BSIcoImage As Bitmap
    <Category("BS"), Description("图标")>
    Public Property BSIcoImage() As Bitmap
        Get
            Return _BSIcoImage
        End Get
        Set(ByVal value As Bitmap)
            _BSIcoImage = value
            Invalidate()
        End Set
    End Property

    Private _BSIcoImageShow As Boolean = False
    Public Property BSIcoImageShow() As Boolean
        Get
            Return _BSIcoImageShow
        End Get
        Set(ByVal value As Boolean)
            _BSIcoImageShow = value
            Invalidate()
        End Set
    End Property

    Private _BSTextColor As Color = Color.FromArgb(102, 102, 102)
    Public Property BSTextColor() As Color
        Get
            Return _BSTextColor
        End Get
        Set(ByVal value As Color)
            _BSTextColor = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' The base OnPaint raises Paint first, so anything Paint handlers draw lies under the
        ' panel's own gradient, icon, text and lines.
        MyBase.OnPaint(e)
        Dim g As Graphics = e.Graphics
        ' LinearGradientBrush throws on an empty rectangle, so a zero-size panel skips the
        ' gradient.
        If BSIsJianBian AndAlso Width > 0 AndAlso Height > 0 Then
            ' The gradient runs from BSBackColor at the top to BSColorDepth darker at the bottom.
            Dim dark As Color = Color.FromArgb(BSBackColor.A, Math.Max(BSBackColor.R - BSColorDepth, 0), Math.Max(BSBackColor.G - BSColorDepth, 0), Math.Max(BSBackColor.B - BSColorDepth, 0))
            ' For example, BSBackColor (240, 240, 240) with depth 5 fades to (235, 235, 235). A
            ' channel smaller than the depth clamps at 0, so (3, 100, 200) ends at (0, 95, 195);
            ' alpha is kept.
            Using brush As New LinearGradientBrush(ClientRectangle, BSBackColor, dark, LinearGradientMode.Vertical)
                g.FillRectangle(brush, ClientRectangle)
            End Using
        End If
        ' Text starts 15 px in. With a 16 px icon shown, it moves to 15 + 16 + 3 = 34.
        Dim textLeft As Integer = 15
        If BSIcoImageShow AndAlso BSIcoImage IsNot Nothing Then
            ' The icon is centred vertically by integer division: a 16 px icon in a 40 px panel is
            ' drawn at y 12.
            g.DrawImage(BSIcoImage, New Rectangle(15, (Height - BSIcoImage.Height) \ 2, BSIcoImage.Width, BSIcoImage.Height))
            textLeft += BSIcoImage.Width + 3
        End If
        ' An empty Text skips string drawing altogether.
        If Text <> "" Then
            Using sf As New StringFormat() With {.LineAlignment = StringAlignment.Center}, brush As New SolidBrush(BSTextColor)
                ' The rectangle spans the full height, so LineAlignment Center centres the text
                ' vertically; the text is not aligned horizontally, so it runs from textLeft.
                g.DrawString(Text, Font, brush, New Rectangle(textLeft, 0, Width - textLeft, Height), sf)
            End Using
        End If
        ' The lines are drawn last, over the gradient, icon and text. Width - 1 and Height - 1
        ' keep each line on the panel's last visible row or column.
        Using pen As New Pen(BSSegmentingLineColor, 1)
            If BSFrameTop Then g.DrawLine(pen, 0, 0, Width - 1, 0)
            If BSFrameButton Then g.DrawLine(pen, 0, Height - 1, Width - 1, Height - 1)
            If BSFrameLeft Then g.DrawLine(pen, 0, 0, 0, Height - 1)
            If BSFrameRight Then g.DrawLine(pen, Width - 1, 0, Width - 1, Height - 1)
        End Using
    End Sub
End Class
