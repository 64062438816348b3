' Shows a short random code of digits and capital letters on a rounded, bordered panel and makes a
' new one on each click. The constructor, the CodeCount setter, a mouse click and BSRandomCode
' each refill BS_RandomCode through GetRandomCode and then invalidate. OnPaint then goes through
' DrawBorder, which paints the background and borders before CreateImage draws the characters on
' top.
Imports System.ComponentModel
Imports NorlaVo.BS.Framework.WindowUI

<ToolboxItem(True)> _
Partial Public Class BSCode
    Inherits MyPanel

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As IContainer)
        MyClass.New()

        If (Not (container) Is Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()

        ' _CodeCount's initializer has already run by this point, so the first code has 4
        ' characters.
        BS_RandomCode = GetRandomCode(CodeCount)

        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Size = New System.Drawing.Size(60, 30)


    End Sub

    <System.ComponentModel.Description("验证码数量"), System.ComponentModel.DefaultValue(4)>
    <System.ComponentModel.Browsable(True)>
    <System.ComponentModel.Category("TXProperties")>
    Public Property CodeCount() As Integer
        Get
            Return _CodeCount
        End Get
        Set(ByVal value As Integer)
            _CodeCount = value

            ' A count of 0 or less yields an empty code, because the generator's loop then never
            ' runs.
            BS_RandomCode = GetRandomCode(_CodeCount)

            Invalidate()
        End Set
    End Property
    <Description("圆角的半径值"), Browsable(True), DefaultValue(1), Category("TXProperties")>
    Public Property CornerRadius() As Integer
        Get
            Return _CornerRadius
        End Get
        Set(ByVal value As Integer)
            _CornerRadius = value
            Invalidate()
        End Set
    End Property
    Private _CornerRadius As Integer = 1

    <Browsable(True), Description("边框的高亮色"), Category("TXProperties")>
    Public Property HeightLightBolorColor() As Color
        Get
            Return _HeightLightBolorColor
        End Get
        Set(ByVal value As Color)
            _HeightLightBolorColor = value
            Invalidate()
        End Set
    End Property
    Private _HeightLightBolorColor As Color = Color.FromArgb(0, 125, 255)

    Dim HeightLightControlColor = New GradientColor(Color.FromArgb(140, 67, 165, 220), Color.FromArgb(67, 165, 220), Nothing, Nothing)

    Public BS_RandomCode As String = ""

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        DrawBorder(e.Graphics)

        ' 执行您的绘制操作
    End Sub


    Protected Overrides Sub OnSizeChanged(e As EventArgs)
        MyBase.OnSizeChanged(e)

    End Sub
    Protected Overrides Sub OnCreateControl()
        MyBase.OnCreateControl()
        Text = If(Text = Name, String.Empty, Text)
    End Sub
    Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
        ' The code is made before MyBase.OnMouseClick raises MouseClick, so handlers of that event
        ' already see the new code.
        BS_RandomCode = GetRandomCode(CodeCount)
        Invalidate()
        MyBase.OnMouseClick(e)
    End Sub

    Public Sub BSRandomCode()
        BS_RandomCode = GetRandomCode(CodeCount)
        Invalidate()
    End Sub

    Private Sub DrawBorder(ByVal g As System.Drawing.Graphics)
        GDIHelper.InitializeGraphics(g)
        ' The fixed fill covers the whole surface, so BackColor shows only as the first border
        ' stroke and not as the background.
        g.Clear(ColorTranslator.FromHtml("#E4E8F3"))
        Dim rect As Rectangle = New Rectangle(0, 0, Me.Width - 1, Me.Height - 1)
        Dim roundRect = New RoundRectangle(rect, _CornerRadius)
        GDIHelper.DrawPathBorder(g, roundRect, BackColor)
        GDIHelper.DrawPathBorder(g, roundRect, HeightLightBolorColor)
        GDIHelper.DrawPathOuterBorder(g, roundRect, HeightLightBolorColor, 1)
        CreateImage(BS_RandomCode, g)

    End Sub

    Dim _CodeCount As Integer = 4
    Private Function GetRandomCode(ByVal CodeCount As Integer) As String
        Dim allChar As String = "0,1,2,3,4,5,6,7,8,9,A,B,C,D,E,F,G,H,I,J,K,L,M,N,P,Q,R,S,T,U,V,W,X,Y,Z"
        Dim allCharArray As String() = allChar.Split(","c)
        Dim randomCode As String = ""
        Dim lastIndex As Integer = -1
        Dim rand As Random = New Random()

        For i As Integer = 0 To CodeCount - 1
            Dim t As Integer
            If lastIndex <> -1 Then
                ' From the second character on, each draw reseeds from the clock. Draws within one
                ' tick share a seed and so repeat the index, which the duplicate check below then
                ' redraws.
                rand = New Random(CInt(DateTime.Now.Ticks Mod Integer.MaxValue))
            End If
            ' The index runs from 1 to 31, so only '1' through 'W' can be picked.
            t = rand.[Next](31) + 1

            If t > allCharArray.Length - 1 Then
                t = allCharArray.Length - 1
            End If

            ' A repeat of the previous index redoes the slot. With '3A' at i = 2 and 'A' drawn
            ' again, i drops to 1, the code is cut to '3', 'A' goes back on and Next returns i to
            ' 2, so neighbouring characters never match.
            If lastIndex = t Then
                i -= 1
                randomCode = Strings.Left(randomCode, i)
            End If
            lastIndex = t
            randomCode += allCharArray(t)
        Next

        Return randomCode
    End Function


    Private Sub CreateImage(ByVal checkCode As String, g As Graphics)
        Dim iwidth As Integer = checkCode.Length * 14
        Dim image = New Bitmap(iwidth, 21)
        Dim codeFont = New Font("Arial", 10.0F)
        Dim letterBrush = New SolidBrush(Color.Black)
        Dim digitBrush = New SolidBrush(Color.FromArgb(166, 8, 8))

        Dim codeChars As Char() = checkCode.ToCharArray()
        For i As Integer = 0 To codeChars.Length - 1
            ' Digits are drawn in dark red and letters in black, 12 px apart starting at x = 3. At
            ' the default 60x30 size, y is 30/2 - 8 = 7 and four characters start at x = 3, 15, 27
            ' and 39.
            If codeChars(i) >= "0"c AndAlso codeChars(i) <= "9"c Then
                g.DrawString(codeChars(i).ToString(), codeFont, digitBrush, 3 + i * 12, Me.Height / 2 - 8)
            Else
                g.DrawString(codeChars(i).ToString(), codeFont, letterBrush, 3 + i * 12, Me.Height / 2 - 8)
            End If
        Next
        image.Dispose()
        codeFont.Dispose()
        letterBrush.Dispose()
        digitBrush.Dispose()
    End Sub

End Class
