' A user control that works as an image button, swapping its background among normal, hover and
' pressed images as the mouse enters, leaves, presses and releases. On mouse down it records the
' control's screen origin in chazhi, which quyunei later uses on mouse up to decide whether the
' cursor is still over the control and the hover image should return. Setting any image property
' refreshes the control, but only the normal-image setter shows its image at once.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design

''' <summary>
''' PNG图片移动按钮
''' </summary>
<DefaultEvent("Click"), ToolboxBitmap(GetType(Button))> _
Public Class BSImgAButton
    Inherits System.Windows.Forms.UserControl

    Private zhengchang As Image = My.Resources._259_close_12rollover1
    Private jinru As Image = My.Resources._259_close_12rollover2
    Private anxia As Image = My.Resources._259_close_12rollover1
    Private strText As String = ""
    ''' <summary>
    ''' Screen position of the control's top-left corner, captured at mouse down and read only by
    ''' quyunei.
    ''' </summary>
    Private chazhi As Point

    Public Sub New()
        MyBase.New()
        '该调用是设计器所必需的。
        InitializeComponent()

    End Sub

    Public Property CBtnzhengchang() As Image
        Get
            Return zhengchang
        End Get
        Set(ByVal value As Image)
            zhengchang = value
            ' The hover and pressed images take effect only on the next mouse event.
            Me.BackgroundImage = zhengchang
            Me.Refresh()
        End Set
    End Property

    Public Property CBtnjinru() As Image
        Get
            Return jinru
        End Get
        Set(ByVal value As Image)
            jinru = value
            Me.Refresh()
        End Set
    End Property

    Public Property CBtnanxia() As Image
        Get
            Return anxia
        End Get
        Set(ByVal value As Image)
            anxia = value
            Me.Refresh()
        End Set
    End Property

    Private Sub BSImgAButton_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Me.BackgroundImage = CBtnanxia
        ' Cursor screen position minus the click's client position gives the origin; e.g. screen
        ' (500,300) with click (10,5) gives (490,295).
        chazhi.X = Cursor.Position.X - e.X
        chazhi.Y = Cursor.Position.Y - e.Y
    End Sub

    Private Sub BSImgAButton_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Me.BackgroundImage = CBtnjinru
    End Sub

    Private Sub BSImgAButton_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Me.BackgroundImage = CBtnzhengchang
    End Sub

    Private Sub BSImgAButton_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' On a release outside the control, the background image is left unchanged.
        If quyunei() Then
            Me.BackgroundImage = CBtnjinru
        End If
    End Sub

    Private Function quyunei() As Boolean
        Dim mouseMove As Point = Cursor.Position
        ' Both bounds are inclusive; with origin X 490 and width 40, screen X from 490 to 530
        ' counts as inside.
        If mouseMove.X - chazhi.X >= 0 And mouseMove.X - chazhi.X <= Me.Width Then
            If mouseMove.Y - chazhi.Y >= 0 And mouseMove.Y - chazhi.Y <= Me.Height Then
                Return True
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Shows the normal image before any mouse event has fired.
    ''' </summary>
    Private Sub BSImgAButton_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackgroundImage = CBtnzhengchang
    End Sub

End Class
