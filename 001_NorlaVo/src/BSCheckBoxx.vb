' Draws a rounded sliding switch whose round knob glides from one end to the other when its
' checked state flips. Each property setter raises BSChange only when the new value differs, and
' all but Position also repaint. BSCheck also raises BSCheckChange and starts Timer1. The Paint
' handler hands off to Drawing, which picks the checked or unchecked colours and places the knob
' at fulloffset. Timer1_Tick moves fulloffset 5 pixels per tick toward the right end while
' checked, or back to zero while unchecked, and stops at the limit. A mouse click toggles BSCheck,
' which drives that whole chain.
Imports System.ComponentModel
Imports NorlaVo.BS.Framework
Imports NorlaVo.BS.Framework.WindowUI
Public Class BSCheckBoxX
    ''' <summary>
    ''' Raised by every property setter, and only when the assigned value differs from the stored
    ''' one.
    ''' </summary>
    Public Event BSChange()
    Public Event BSCheckChange()
    <Browsable(True), Category("文本设置"), Description("位置."), DefaultValue(GetType(Point), "0,0")> _
    Public Property Position() As Point
        Get
            Return _position
        End Get
        Set(ByVal value As Point)
            ' BSChange fires before _position is assigned, so a handler that reads Position still
            ' sees the old value. The other setters except BSCheck keep the same order.
            If Not _position = value Then
                RaiseEvent BSChange()
            End If
            _position = value
        End Set
    End Property
    Dim _position As Point
    <Browsable(True), Category("文本设置"), Description("大小."), DefaultValue(GetType(Size), "70,30")> _
    Public Property mSize() As Size
        Get
            Return _size
        End Get
        Set(ByVal value As Size)
            If Not _size = value Then
                RaiseEvent BSChange()
                ' Invalidate only schedules a repaint, so the assignment below is already in place
                ' when painting happens.
                Invalidate()
            End If
            _size = value
            ' Assigning Size resizes the control itself, and this runs even when the value is
            ' unchanged.
            Size = _size
        End Set
    End Property
    Dim _size As New Size(70, 30)

    <Browsable(True), Category("文本设置"), Description("边角弧度."), DefaultValue(GetType(Integer), "13")> _
    Public Property Radian() As Integer
        Get
            Return _radian
        End Get
        Set(ByVal value As Integer)
            If Not _radian = value Then
                RaiseEvent BSChange()
                Invalidate()
            End If
            _radian = value
        End Set
    End Property
    Dim _radian As Integer = 13


    <Browsable(True), Category("文本设置"), Description("外框颜色."), DefaultValue(GetType(Color), "255,192,192,192")> _
    Public Property LineColor() As Color
        Get
            Return _linecolor
        End Get
        Set(ByVal value As Color)
            If Not _linecolor = value Then
                RaiseEvent BSChange()
                Invalidate()
            End If
            _linecolor = value
        End Set
    End Property
    Dim _linecolor As Color = Color.FromArgb(255, 192, 192, 192)

    <Browsable(True), Category("文本设置"), Description("背景颜色."), DefaultValue(GetType(Color), "255,235,235,235")> _
    Public Property mBackColor() As Color
        Get
            Return _backcolor
        End Get
        Set(ByVal value As Color)
            If Not _backcolor = value Then
                RaiseEvent BSChange()
                Invalidate()
            End If
            _backcolor = value
        End Set
    End Property
    Dim _backcolor As Color = Color.FromArgb(255, 235, 235, 235)


    <Browsable(True), Category("文本设置"), Description("焦点外框颜色."), DefaultValue(GetType(Color), "255,255,255,255")> _
    Public Property FocusLineColor() As Color
        Get
            Return _focuslinecolor
        End Get
        Set(ByVal value As Color)
            If Not _focuslinecolor = value Then
                RaiseEvent BSChange()
                Invalidate()
            End If
            _focuslinecolor = value
        End Set
    End Property
    Dim _focuslinecolor As Color = Color.FromArgb(255, 255, 255, 255)

    <Browsable(True), Category("文本设置"), Description("焦点背景颜色."), DefaultValue(GetType(Color), "255,60,179,113")> _
    Public Property mFocusBackColor() As Color
        Get
            Return _focusbackcolor
        End Get
        Set(ByVal value As Color)
            If Not _focusbackcolor = value Then
                RaiseEvent BSChange()
                Invalidate()
            End If
            _focusbackcolor = value
        End Set
    End Property
    Dim _focusbackcolor As Color = Color.FromArgb(255, 60, 179, 113)


    <Browsable(True), Category("文本设置"), Description("圆颜色."), DefaultValue(GetType(Color), "255,255,255,255")> _
    Public Property FullColor() As Color
        Get
            Return _fullcolor
        End Get
        Set(ByVal value As Color)
            If Not _fullcolor = value Then
                RaiseEvent BSChange()
                Invalidate()
            End If
            _fullcolor = value
        End Set
    End Property
    Dim _fullcolor As Color = Color.FromArgb(255, 255, 255, 255)

    <Browsable(True), Category("文本设置"), Description("边框厚度."), DefaultValue(GetType(Integer), "2")> _
    Public Property LineLand() As Integer
        Get
            Return _lineland
        End Get
        Set(ByVal value As Integer)
            If Not _lineland = value Then
                RaiseEvent BSChange()
                Invalidate()
            End If
            _lineland = value
        End Set
    End Property
    Dim _lineland As Integer = 2

    <Browsable(True), Category("文本设置"), Description("选中状态."), DefaultValue(GetType(Boolean), "False")> _
Public Property BSCheck() As Boolean
        Get
            Return _Check
        End Get
        Set(ByVal value As Boolean)
            ' The field is assigned before the events are raised, so handlers read the new value.
            If Not _Check = value Then
                _Check = value
                RaiseEvent BSChange()
                RaiseEvent BSCheckChange()
                Invalidate()
            End If
            ' The timer restarts on every assignment, even an unchanged one, and the tick handler
            ' then just clamps and stops at the current end.
            Timer1.Start()
        End Set
    End Property
    Dim _Check As Boolean = False
    Private Sub BSCheckBoxX_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Drawing(e.Graphics)
    End Sub

    Public Sub Drawing(ByVal g As Graphics)
        Dim NewPosition = Position
        ' The track is inset by half the border plus one pixel so the stroke fits inside the
        ' control. LineLand / 2 is floating division, and the result is converted to Integer for
        ' Offset. With the defaults (LineLand 2, size 70x30, Position 0,0) the track is placed at
        ' 2,2 with size 65x25.
        NewPosition.Offset(LineLand / 2 + 1, LineLand / 2 + 1)
        Dim NewSize = New Size(Size.Width - LineLand - 3, Size.Height - LineLand - 3)
        WindowUI.GDIHelper.InitializeGraphics(g)
        Dim rect = New Rectangle(NewPosition, NewSize)
        Dim wrect As New RoundRectangle(rect, New CornerRadius(Radian))
        If BSCheck Then
            WindowUI.GDIHelper.FillRectangle(g, wrect, mFocusBackColor)
            WindowUI.GDIHelper.DrawPathOuterBorder(g, wrect, FocusLineColor, LineLand)
        Else
            WindowUI.GDIHelper.FillRectangle(g, wrect, mBackColor)
            WindowUI.GDIHelper.DrawPathOuterBorder(g, wrect, LineColor, LineLand)
        End If
        ' The knob is a circle whose diameter follows Height, shifted right by fulloffset. It
        ' ignores Position. With the defaults it starts at 4,4 with diameter 30-4-5 = 21.
        Dim Fullrect As New Rectangle(LineLand + 2 + fulloffset, LineLand + 2, Height - LineLand * 2 - 5, Height - LineLand * 2 - 5)
        WindowUI.GDIHelper.FillEllipse(g, Fullrect, FullColor)
    End Sub

    ''' <summary>
    ''' Horizontal knob shift in pixels, owned by the timer. It ranges from 0 (unchecked end) to the
    ''' clamp computed in Timer1_Tick.
    ''' </summary>
    Dim fulloffset As Integer = 0
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If BSCheck Then
            fulloffset += 5
            ' With the defaults the limit is fulloffset + 4 + 26 > 70, that is fulloffset > 40.
            ' The offset steps 5, 10, ..., 40, then 45, which is clamped back to 40 before the
            ' timer stops. That takes nine ticks, leaving the knob's right edge at 4+40+21 = 65.
            If fulloffset + (LineLand / 2 + 1) * 2 + (Height - LineLand * 2) > Width Then
                fulloffset = Width - (LineLand / 2 + 1) * 2 - (Height - LineLand * 2)
                Timer1.Stop()
            End If
        Else
            fulloffset -= 5
            ' Going back, the offset steps down by 5 until it passes below zero. It is then pinned
            ' at 0 and the timer stops.
            If fulloffset < 0 Then
                fulloffset = 0
                Timer1.Stop()
            End If
        End If
        Invalidate()
    End Sub

    Private Sub BSCheckBoxX_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ' Going through the property rather than the field raises both events, repaints and starts
        ' the slide animation.
        BSCheck = Not BSCheck
    End Sub
End Class
