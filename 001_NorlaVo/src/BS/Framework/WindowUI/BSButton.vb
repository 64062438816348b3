Imports System.ComponentModel

Namespace BS.Framework.WindowUI
''' <summary>
''' The dialogs' rounded button. It paints one of three looks: Default at rest, HeightLight under
''' the pointer and Focused while pressed; each fills with its control colour, outlines with its
''' BSLine_ colour and writes Text in its text colour.
''' </summary>
Public Class BSButton
    Inherits Button

    ''' <summary>
    ''' QUXIAO (取消) selects the cancel palette; None leaves the colours as they are set.
    ''' </summary>
    Public Enum BSCOLORTYPR
        None = 0
        QUXIAO = 1
    End Enum

    ''' <summary>
    ''' Changed only through SetState, so every change of look also repaints.
    ''' </summary>
    Private _state As EnumControlState = EnumControlState.Default
    Private _BSColorMode As BSCOLORTYPR = BSCOLORTYPR.None

    <Category("BS"), DefaultValue(GetType(BSCOLORTYPR), "None")>
    Public Property BSColorMode() As BSCOLORTYPR
        Get
            Return _BSColorMode
        End Get
        Set(ByVal value As BSCOLORTYPR)
            _BSColorMode = value
            ' QUXIAO overwrites all nine colours, so colours set before it are lost. Set single
            ' colours after BSColorMode to keep them.
            If value = BSCOLORTYPR.QUXIAO Then
                BSDefaultControlColor = Color.FromArgb(255, 255, 255)
                BSDefaultTxtColor = Color.FromArgb(95, 95, 95)
                BSHeightLightControlColor = Color.FromArgb(255, 255, 255)
                BSHeightLightTxtColor = Color.FromArgb(64, 169, 255)
                BSFocusedControlColor = Color.FromArgb(255, 255, 255)
                BSFocusedTxtColor = Color.FromArgb(9, 109, 207)
                BSLine_DefaultControlColor = Color.FromArgb(217, 217, 217)
                BSLine_HeightLightControlColor = Color.FromArgb(64, 169, 255)
                BSLine_FocusedControlColor = Color.FromArgb(9, 109, 207)
            End If
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' These defaults give the blue look: the fill and outline share one colour, and the text is
    ''' white.
    ''' </summary>
    <Category("BS")> Public Property BSDefaultControlColor As Color = Color.FromArgb(24, 144, 255)
    <Category("BS")> Public Property BSDefaultTxtColor As Color = Color.White
    <Category("BS")> Public Property BSHeightLightControlColor As Color = Color.FromArgb(64, 169, 255)
    <Category("BS")> Public Property BSHeightLightTxtColor As Color = Color.White
    <Category("BS")> Public Property BSFocusedControlColor As Color = Color.FromArgb(9, 109, 207)
    <Category("BS")> Public Property BSFocusedTxtColor As Color = Color.White
    <Category("BS")> Public Property BSLine_DefaultControlColor As Color = Color.FromArgb(24, 144, 255)
    <Category("BS")> Public Property BSLine_HeightLightControlColor As Color = Color.FromArgb(64, 169, 255)
    <Category("BS")> Public Property BSLine_FocusedControlColor As Color = Color.FromArgb(9, 109, 207)

    Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
        SetState(EnumControlState.HeightLight)
        MyBase.OnMouseEnter(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        SetState(EnumControlState.Default)
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        ' Only a left press shows the pressed look; other buttons keep the current look.
        If e.Button = MouseButtons.Left Then SetState(EnumControlState.Focused)
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        ' On release the look depends on where the pointer is. For example, press inside, drag out
        ' and release: the location falls outside ClientRectangle, so the button goes back to
        ' Default.
        SetState(If(ClientRectangle.Contains(e.Location), EnumControlState.HeightLight, EnumControlState.Default))
        MyBase.OnMouseUp(e)
    End Sub

    Private Sub SetState(ByVal state As EnumControlState)
        _state = state
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim fill As Color = BSDefaultControlColor
        Dim line As Color = BSLine_DefaultControlColor
        Dim txt As Color = BSDefaultTxtColor
        If _state = EnumControlState.HeightLight Then
            fill = BSHeightLightControlColor
            line = BSLine_HeightLightControlColor
            txt = BSHeightLightTxtColor
        ElseIf _state = EnumControlState.Focused Then
            fill = BSFocusedControlColor
            line = BSLine_FocusedControlColor
            txt = BSFocusedTxtColor
        End If
        Dim g As Graphics = e.Graphics
        ' Clearing with the parent's background makes the corners outside the rounded path blend
        ' into the parent. With no parent it falls back to the button's own BackColor.
        g.Clear(If(Parent Is Nothing, BackColor, Parent.BackColor))
        GDIHelper.InitializeGraphics(g)
        ' Width - 1 and Height - 1 keep the one-pixel outline's right and bottom edges inside the
        ' client area. Radius 4 gives corner arcs 8 px across, and RoundRectangle clamps them to
        ' the shorter side; a 75x23 button gets a 74x22 path with d = 8.
        Dim roundRect As New RoundRectangle(New Rectangle(0, 0, Width - 1, Height - 1), 4)
        GDIHelper.FillRectangle(g, roundRect, fill)
        GDIHelper.DrawPathBorder(g, roundRect, line)
        ' The text is centred on the whole client rectangle, drawn over the fill and outline.
        TextRenderer.DrawText(g, Text, Font, ClientRectangle, txt, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
    End Sub
End Class
End Namespace
