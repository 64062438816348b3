' A search box user control that paints its own rounded frame and a filled query button on the
' right, with an edit box and a placeholder label placed over the painted background. Appearance
' properties either store a value or pass it to a child control, then repaint, and the Paint
' handler draws everything from that state. Mouse handlers on Panel3 set the hover and pressed
' flags that Paint reads, while the focus and text handlers decide when Label1 shows as a
' placeholder. A query is reported through BSQuery_MouseClick, raised either by clicking Panel3 or
' by pressing Enter in TextEdit1.
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Design
Imports System.IO

Partial Public Class BSQueryTextBox

    Inherits System.Windows.Forms.UserControl

    '-----------------------------------------------------------------------------------------------------
    Dim queryonfoo As Boolean = False
    Private _BSIcoImage As Bitmap
    Private _BSBorderColor As Color = Color.FromArgb(0, 152, 255)
    Private _BSBackColor As Color = Color.FromArgb(248, 248, 248)
    Private _BSButtonWidth As Integer = 80
    Private _BSButtonText As String = "查询"
    Private _BSButtonTextColor As Color = Color.FromArgb(255, 255, 255)
    Private _BSButtonTextfont As Font = New Font("微软雅黑", 9.0F)
    Private _BSButtonTextLeft As Integer = 10
    Private _BSRadius As Integer = 16
    ''' <summary>
    ''' Set by the Panel3 mouse handlers and read only by Paint; hover lightens the button fill, and
    ''' down offsets the drawn icon and caption.
    ''' </summary>
    Private ButtonHover As Boolean = False
    Private ButtonDown As Boolean = False
    '自定义事件-----------------------------------------------------------------------------------------
    Public Event BSQuery_MouseClick As EventHandler
    Friend Event BSTextChanged As EventHandler
    '---------------------------------------------------------------------------------------------------
    Private IsFocused As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Every mouse enter, leave, down and up calls Refresh, so double buffering keeps these
        ' repeated full repaints from flickering; UserPaint hands all drawing to the Paint
        ' handler.
        Me.SetStyle(System.Windows.Forms.ControlStyles.DoubleBuffer, True)
        Me.SetStyle(System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(System.Windows.Forms.ControlStyles.AllPaintingInWmPaint, True)
        Me.SetStyle(System.Windows.Forms.ControlStyles.UserPaint, True)
        Me.UpdateStyles()
    End Sub

#Region "外观属性"
    <Category("BS"), Description("密码字段显示的字符")> Public Property BSPasswordChar() As Char
        Get
            Return TextEdit1.PasswordChar
        End Get
        Set(ByVal value As Char)
            TextEdit1.PasswordChar = value
        End Set
    End Property

    <Category("BS"), Description("设置允许输入的长度")> Public Property BSMaxLength() As Integer
        Get
            Return TextEdit1.MaxLength
        End Get
        Set(ByVal value As Integer)
            TextEdit1.MaxLength = value
        End Set
    End Property
    '-----------------------------------------------------------------------------------------
    Public Property BSText() As String
        Get
            Return (TextEdit1.Text)
        End Get
        Set(ByVal value As String)
            TextEdit1.Text = value
            Me.Invalidate()
        End Set
    End Property
    '----------------------------------------------------------------------------------------
    Public Property BSTooltipText() As String
        Get
            Return Label1.Text
        End Get
        Set(ByVal value As String)
            Label1.Text = value
            Me.Invalidate()
        End Set
    End Property
    '-----------------------------------------------------------------------------------------
    Public Property BSTextColor() As Color
        Get
            Return TextEdit1.ForeColor
        End Get
        Set(ByVal value As Color)
            TextEdit1.ForeColor = value
            Me.Invalidate()
        End Set
    End Property
    '----------------------------------------------------------------------------------------------------
    Public Property BSTextfont() As System.Drawing.Font
        Get
            Return TextEdit1.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            TextEdit1.Font = value
            ' Both children are recentred after the font is applied, since their heights can
            ' change with it; with Height 32 and an edit 21 high, (32 - 21) / 2 = 5.5, and CInt
            ' rounds half to even, giving Top 6.
            TextEdit1.Top = CInt((Me.Height - TextEdit1.Height) / 2)
            Label1.Font = value
            Label1.Top = CInt((Me.Height - Label1.Height) / 2)
            Me.Invalidate()
        End Set
    End Property

    '图标-----------------------------------------------------------------------------------------
    <Category("BS"), Description("图标")> Public Property BSIcoImage() As Bitmap
        Set(ByVal value As Bitmap)
            If value Is Nothing Then
                _BSIcoImage = Nothing
            Else
                _BSIcoImage = value
            End If
            ' Refresh repaints at once rather than queuing an invalidation, so the new icon shows
            ' immediately; Nothing is accepted, and Paint then draws the caption without an icon.
            Me.Refresh()
        End Set
        Get
            Return _BSIcoImage
        End Get
    End Property

    Public Property BSRadius() As Integer
        Set(ByVal value As Integer)
            _BSRadius = value
            Me.Refresh()
        End Set
        Get
            Return _BSRadius
        End Get
    End Property

    Public Property BSButtonTextLeft() As Integer
        Set(ByVal value As Integer)
            _BSButtonTextLeft = value
            Me.Refresh()
        End Set
        Get
            Return _BSButtonTextLeft
        End Get
    End Property

    Public Property BSButtonTextfont() As System.Drawing.Font
        Set(ByVal value As System.Drawing.Font)
            _BSButtonTextfont = value
            Me.Refresh()
        End Set
        Get
            Return _BSButtonTextfont
        End Get
    End Property

    Public Property BSButtonTextColor() As Color
        Set(ByVal value As Color)
            _BSButtonTextColor = value
            Me.Refresh()
        End Set
        Get
            Return _BSButtonTextColor
        End Get
    End Property

    Public Property BSButtonText() As String
        Set(ByVal strValue As String)
            _BSButtonText = strValue
            Me.Refresh()
        End Set
        Get
            Return _BSButtonText
        End Get
    End Property

    Public Property BSBorderColor() As Color
        Set(ByVal value As Color)
            _BSBorderColor = value
            Me.Refresh()
        End Set
        Get
            Return _BSBorderColor
        End Get
    End Property

    Public Property BSBackColor() As Color
        Set(ByVal value As Color)
            _BSBackColor = value
            ' The edit gets the same colour so it blends into the painted background instead of
            ' showing as a separate box.
            TextEdit1.BackColor = value
            Me.Refresh()
        End Set
        Get
            Return _BSBackColor
        End Get
    End Property

    '----------------------------------------------------------------------------------------------------
    Public Property BSButtonWidth() As Integer
        Set(ByVal intValue As Integer)
            _BSButtonWidth = intValue
            ' Keeps Panel3, whose mouse events drive hover, press and click, as wide as the button
            ' that Paint draws.
            Panel3.Width = intValue
            Me.Refresh()
        End Set
        Get
            Return _BSButtonWidth
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Builds a closed rounded rectangle by joining four quarter arcs, each in a box of Radius*2,
    ''' clockwise from the top-left; with Rect 0,0,199,31 and Radius 8, the 16 by 16 corner boxes
    ''' sit at (0,0), (183,0), (183,15) and (0,15).
    ''' </summary>
    Public Function GetGraphicPath(ByVal Rect As Rectangle, ByVal Radius As Integer) As GraphicsPath
        Dim Path As New GraphicsPath()
        Path.AddArc(Rect.X, Rect.Y, Radius * 2, Radius * 2, 180, 90)
        Path.AddArc(Rect.X + Rect.Width - Radius * 2, Rect.Y, Radius * 2, Radius * 2, 270, 90)
        Path.AddArc(Rect.X + Rect.Width - Radius * 2, Rect.Y + Rect.Height - Radius * 2, Radius * 2, Radius * 2, 0, 90)
        Path.AddArc(Rect.X, Rect.Bottom - Radius * 2, Radius * 2, Radius * 2, 90, 90)
        Path.CloseFigure()
        Return Path
    End Function


    ''' <summary>
    ''' Same outline as GetGraphicPath, but the two left corners use 2 by 2 arcs, so the button's
    ''' left edge is almost square while its right corners follow the outer frame's radius.
    ''' </summary>
    Public Function GetGraphicPath_left(ByVal Rect As Rectangle, ByVal Radius As Integer) As GraphicsPath
        Dim Path As New GraphicsPath()
        Path.AddArc(Rect.X, Rect.Y, 2, 2, 180, 90)
        Path.AddArc(Rect.X + Rect.Width - Radius * 2, Rect.Y, Radius * 2, Radius * 2, 270, 90)
        Path.AddArc(Rect.X + Rect.Width - Radius * 2, Rect.Y + Rect.Height - Radius * 2, Radius * 2, Radius * 2, 0, 90)
        Path.AddArc(Rect.X, Rect.Bottom - 2, 2, 2, 90, 90)
        Path.CloseFigure()
        Return Path
    End Function


    Private Sub BSQueryTextBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load sets the default icon only when no BSIcoImage was assigned before Load runs.
        If _BSIcoImage Is Nothing Then _BSIcoImage = New Bitmap(My.Resources.u275)
    End Sub

    Private Sub BSQueryTextBox_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        e.Graphics.InterpolationMode = InterpolationMode.HighQualityBicubic
        e.Graphics.CompositingQuality = CompositingQuality.HighQuality

        Dim Pen As New Pen(BSBorderColor)
        Dim ButtonBrush As SolidBrush
        Dim BackBrush As New SolidBrush(BSBackColor)

        ' Width and height are reduced by one so the one-pixel border stroke stays inside the
        ' client area; with Width 300 and BSButtonWidth 80, the button rectangle starts at X 220
        ' and is 79 wide.
        Dim Rect As New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
        Dim Btn_Rect_right As New Rectangle(Me.Width - BSButtonWidth, 0, BSButtonWidth - 1, Me.Height - 1)
        Dim Path As GraphicsPath = GetGraphicPath(Rect, BSRadius)
        ' The background is filled and outlined first, then the button is filled on top, so the
        ' button covers that end of the frame.
        e.Graphics.FillPath(BackBrush, Path)
        e.Graphics.DrawPath(Pen, Path)

        Dim Path_left As GraphicsPath = GetGraphicPath_left(Btn_Rect_right, BSRadius)
        If (ButtonHover) Then
            ' Alpha 235 lets a little of the background show through, giving a slightly lighter
            ' hover shade of the border colour.
            ButtonBrush = New SolidBrush(Color.FromArgb(235, BSBorderColor))
        Else
            ButtonBrush = New SolidBrush(BSBorderColor)
        End If
        e.Graphics.FillPath(ButtonBrush, Path_left)


        ' The offset only affects drawing after this point, since the button fill is already
        ' painted; the icon moves one pixel right (its Y comes from the height alone), while the
        ' caption moves one pixel right and down.
        If ButtonDown Then
            Btn_Rect_right.Offset(1, 1)
        Else
            Btn_Rect_right.Offset(0, 0)
        End If

        ' w and h stay 0 when no icon is set, because reading Width on Nothing throws and the
        ' Catch skips the drawing; the caption then starts at BSButtonTextLeft.
        Dim w As Integer = 0
        Dim h As Integer = 0
        Try
            w = _BSIcoImage.Width
            h = _BSIcoImage.Height
            ' The icon is centred vertically in the button rectangle; with Height 33 that
            ' rectangle is 32 high, so a 16-pixel icon is drawn at Y 8.
            e.Graphics.DrawImage(_BSIcoImage, New Point(Btn_Rect_right.X + BSButtonTextLeft, CInt((Btn_Rect_right.Height - h) / 2)))
        Catch ex As Exception

        End Try

        Dim Brush As New SolidBrush(BSButtonTextColor)
        Dim CaptionFormat As New StringFormat()

        CaptionFormat.Alignment = StringAlignment.Near
        CaptionFormat.LineAlignment = StringAlignment.Center
        ' The caption starts at the icon's right edge: with the button at X 220, TextLeft 10 and a
        ' 16-wide icon, the icon spans 230 to 246 and the text begins at 246.
        Btn_Rect_right.X = Btn_Rect_right.X + w + BSButtonTextLeft

        e.Graphics.DrawString(BSButtonText, BSButtonTextfont, Brush, Btn_Rect_right, CaptionFormat)
        ' Every GDI+ object created in this handler is released here, because Paint runs on each
        ' Refresh triggered by mouse movement over the button.
        Pen.Dispose()
        ButtonBrush.Dispose()
        BackBrush.Dispose()
        Path.Dispose()
        Path_left.Dispose()
        Brush.Dispose()
        CaptionFormat.Dispose()

    End Sub

    Private Sub Panel3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDown
        ButtonDown = True
        ' Refresh repaints synchronously, so the pressed look appears at once.
        Me.Refresh()
    End Sub

    Private Sub Panel3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3.MouseEnter
        ButtonHover = True
        Me.Refresh()
    End Sub

    Private Sub Panel3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3.MouseLeave
        ButtonHover = False
        Me.Refresh()
    End Sub

    Private Sub Panel3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseUp
        ButtonDown = False
        Me.Refresh()
    End Sub

    Private Sub Panel3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseClick
        RaiseEvent BSQuery_MouseClick(sender, e)
    End Sub

    Private Sub BSQueryTextBox_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Only Top is recomputed on resize, centring both children vertically; their left
        ' positions and widths are not touched here.
        TextEdit1.Top = CInt((Me.Height - TextEdit1.Height) / 2)
        Label1.Top = CInt((Me.Height - Label1.Height) / 2)
    End Sub

    Private Sub Panel4_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseClick
        ' Clicking Panel4 or the placeholder label moves focus into the edit, which in turn hides
        ' the label through GotFocus.
        TextEdit1.Focus()
    End Sub

    Private Sub TextEdit1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit1.GotFocus
        Label1.Visible = False
        IsFocused = True
    End Sub

    Private Sub TextEdit1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit1.LostFocus
        ' Whitespace-only text counts as empty because of Trim, so the placeholder returns if only
        ' spaces are left.
        If (TextEdit1.Text.Trim) <> "" Then
            Label1.Visible = False
        Else
            Label1.Visible = True
        End If
        IsFocused = False
        queryonfoo = False
    End Sub

    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown
        TextEdit1.Focus()
    End Sub

    Private Sub TextEdit1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit1.TextChanged
        ' Non-blank text always hides the placeholder, even when set through BSText without focus;
        ' blank text shows it only when the edit is not focused, matching LostFocus.
        If TextEdit1.Text.Trim <> "" Then
            Label1.Visible = False
        Else
            If IsFocused = False Then
                Label1.Visible = True
            End If
        End If
        ' Raised for every change, including those made through the BSText setter.
        RaiseEvent BSTextChanged(sender, e)
    End Sub

    Private Sub TextEdit1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            ' KeyDown repeats while Enter is held, so this flag lets only the first KeyDown raise
            ' the query. KeyUp, or losing focus, clears it, giving one query per press.
            If queryonfoo = False Then
                queryonfoo = True
                RaiseEvent BSQuery_MouseClick(sender, e)
            End If
        End If
    End Sub


    Private Sub TextEdit1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextEdit1.KeyPress
        ' KeyDown already handles Enter; suppressing the carriage-return character here also stops
        ' it from reaching the edit as input.
        If e.KeyChar = ControlChars.Cr Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextEdit1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextEdit1.KeyUp
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            queryonfoo = False
        End If
    End Sub

End Class
