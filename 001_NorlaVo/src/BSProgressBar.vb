''' <summary>
''' Draws an animated strip of five square dots that slide to the right across the control. On each
''' tick, a timer adds 10 to a shared millisecond counter, mytime, and repaints. Each paint asks
''' every BSProgressBarPoint to compute and draw its own x position from that counter. The points
''' report when they pass the right edge, and the bar then rewinds the counter and all points
''' together so the sweep repeats. Load must build the points before the first paint uses them.
''' </summary>
Public Class BSProgressBar

    ''' <summary>
    ''' Elapsed animation time in milliseconds, shared by every dot; only Timer1_Tick advances it,
    ''' and a reset or BSStops sets it back to 0.
    ''' </summary>
    Dim mytime As Single = 0
    Private mypoint() As BSProgressBarPoint

    Private Sub BSProgressBar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '初始化五个点的对象
        ReDim mypoint(4)
        For i = 0 To mypoint.Length - 1
            mypoint(i) = New BSProgressBarPoint(i)

        Next
    End Sub

    Private Sub BSProgressBar_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        '循环画点

        For i = 0 To mypoint.Length - 1

            mypoint(i).ShowPoint(e, mytime, i, Me.Width, Me.Height, BSBackColor, BSSize)

        Next

        '控制时钟
        If mypoint.Sum(Function(p) p.chongzhijishu) >= 4 Then
            ' Each dot counts its own pass in chongzhijishu. Once four of this bar's five dots
            ' have passed the right edge, all dots restart from their staggered start.
            mytime = 0
            For i = 0 To mypoint.Length - 1

                mypoint(i).ChushiHua()

            Next

        End If

    End Sub

    Private Sub BSProgressBar_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Refresh()

    End Sub

    Public Sub BSStart()
        Timer1.Enabled = True
        ' The 10 ms interval matches the 10 that Timer1_Tick adds to mytime, so mytime can be read
        ' as milliseconds.
        Timer1.Interval = 10
    End Sub

    Public Sub BSStops()
        Timer1.Enabled = False
        mytime = 0
        ' New points have cleared pass flags, so the next BSStart begins again from the staggered
        ' start positions.
        ReDim mypoint(4)
        For i = 0 To mypoint.Length - 1
            mypoint(i) = New BSProgressBarPoint(i)
        Next

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        mytime = mytime + 10

        Refresh()
    End Sub

    Private _BSBackColor As Color = Color.White
    ''' <summary>
    ''' 设置进度条背景颜色
    ''' </summary>
    Public Property BSBackColor() As Color
        Get
            Return _BSBackColor
        End Get
        Set(ByVal value As Color)
            _BSBackColor = value
            ' Repaints at once so a new value shows without waiting for a timer tick.
            Me.Refresh()
        End Set
    End Property

    Private _BSSize As Size = New Size(10, 10)
    ''' <summary>
    ''' 设置小绿点大小
    ''' </summary>
    Public Property BSSize() As Size
        Get
            Return _BSSize
        End Get
        Set(ByVal value As Size)
            _BSSize = value
            Me.Refresh()
        End Set
    End Property
End Class

Public Class BSProgressBarPoint

    ''' <summary>
    ''' Delay in ms between successive dots' speed-up phases; it is multiplied by the dot's index.
    ''' </summary>
    Private jiasujiange As Single = 150
    ''' <summary>
    ''' Base speed in pixels per second.
    ''' </summary>
    Private yidongsudu As Single = 100
    Private jiange As Single = 30
    Private myxuhao As Single = 0
    Private qishi_x As Single = 0
    Private S1 As Single = 0
    Private S2 As Single = 0
    Private S3 As Single = 0
    Public chongzhijishu As Long = 0
    Private chongzhi As Boolean = False

    Public Sub New(ByVal xuhao As Single)


        myxuhao = xuhao
        ' Dot 0 starts at x 0 and dot 2 at -60, so later dots trail in from off the left edge.
        qishi_x = -1 * jiange * xuhao
    End Sub

    Public Sub ShowPoint(ByRef e As System.Windows.Forms.PaintEventArgs, ByRef mytime As Single, ByVal mynumber As Long, ByVal kuan As Long, ByVal gao As Long, ByVal mycolor As Color, ByVal daxiao As Size)

        '窗体运行到（myxuhao*jiasujiange）时 开始加速

        If (myxuhao * jiasujiange) <= mytime And mytime <= jiasujiange * 4 + 200 + myxuhao * jiasujiange Then
            ' This first burst applies while mytime lies in 150i to 800+150i and adds 0.2 pixel
            ' per ms, so the dot moves at triple speed. For dot 1 at mytime 500: S1 = -30 + 50 =
            ' 20, S2 = 0.2 × 350 = 70, giving x = 90. After the window, S2 keeps its last value.
            S2 = ((mytime - (myxuhao * jiasujiange)) / 1000 * yidongsudu) * 2
        End If


        ' The second burst starts at 1700+150i ms, after a stretch at base speed.
        If jiasujiange * 4 + 1100 + myxuhao * jiasujiange <= mytime And mytime <= jiasujiange * 4 + 11000 + myxuhao * jiasujiange + jiasujiange * 4 Then
            S3 = ((mytime - (jiasujiange * 4 + 1100 + myxuhao * jiasujiange)) / 1000 * yidongsudu) * 2
        End If


        S1 = qishi_x + yidongsudu * (mytime / 1000)

        If chongzhi = False Then
            Try
                Dim x As Single = S1 + S2 + S3
                Dim y As Single = 0
                Using dotBrush As New SolidBrush(mycolor)
                    e.Graphics.FillRectangle(dotBrush, x, y, daxiao.Width, daxiao.Height)
                End Using
            Catch ex As Exception

            End Try

        End If

        ' Only the first crossing counts, so each dot adds at most 1 to the bar's sum; a dot that
        ' has passed the edge is no longer drawn.
        If S1 + S2 + S3 > kuan Then
            If chongzhi = False Then
                chongzhi = True
                chongzhijishu = chongzhijishu + 1
            End If
        End If

    End Sub

    Public Sub ChushiHua()
        ' S2 and S3 are only assigned inside their windows, so zeroing them stops a dot from
        ' carrying its old bursts into the next sweep.
        S1 = 0
        S2 = 0
        S3 = 0
        chongzhijishu = 0
        chongzhi = False
    End Sub

End Class
