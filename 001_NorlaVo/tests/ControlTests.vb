''' <summary>
''' Checks observable behaviour of the NorlaVo controls with xUnit facts: events and state after
''' clicks, timer-driven animations, and pixels of rendered bitmaps. Each test drives a control
''' through calls that name its protected handlers and its timers, so animations advance one tick at
''' a time and are checked exactly rather than waiting on real time. Pixel checks read a Snapshot
''' bitmap of the control, mostly with a colour tolerance. SpecialEffectsPanelTests also reads the
''' private dot array by reflection and edits it in place, which sets up the edge cases directly.
''' </summary>
Public Class CheckBoxTests
    <Fact>
    Public Sub ClickFlipsCheckAndRaisesEachEventOnceAfterStoring()
        Using box As New BSCheckBoxX()
            Dim changes As Integer = 0
            Dim checkChanges As Integer = 0
            Dim seen As Boolean = False
            ' Counts each event separately, so a doubled raise of either one would fail the count
            ' of 1.
            AddHandler box.BSChange, Sub() changes += 1
            ' seen records BSCheck from inside the handler. A true value proves the new state was
            ' stored before BSCheckChange fired.
            AddHandler box.BSCheckChange, Sub()
                                              checkChanges += 1
                                              seen = box.BSCheck
                                          End Sub
            Raise(box, "OnMouseClick", Click())
            Assert.True(box.BSCheck)
            Assert.Equal(1, changes)
            Assert.Equal(1, checkChanges)
            Assert.True(seen)
        End Using
    End Sub

    <Fact>
    Public Sub KnobSlidesToFortyAndBackOverTheCheckedTrack()
        Using box As New BSCheckBoxX()
            ' At the default 70x30 the knob (FullColor, white) is 21 px wide from x = 4 + offset,
            ' centred at y 14. Mono's font scaling would widen the control, so the size is set.
            box.Size = New Size(70, 30)
            Raise(box, "OnMouseClick", Click())
            ' The knob needs nine ticks: after eight the timer still runs, and the ninth stops it.
            Tick(box, "Timer1", 8)
            Assert.True(TimerOf(box, "Timer1").Enabled)
            Tick(box, "Timer1", 1)
            Assert.False(TimerOf(box, "Timer1").Enabled)
            Using bmp As Bitmap = Snapshot(box)
                ' The knob spans x 44 to 65 once the offset is 40, so x 54 lies on the white knob.
                Assert.True(Near(bmp.GetPixel(54, 14), Color.White))
                ' x 14 lies on the track left of the knob, which shows the checked colour
                ' mFocusBackColor.
                Assert.True(Near(bmp.GetPixel(14, 14), box.mFocusBackColor))
            End Using
            ' A second click slides back in nine ticks to offset 0. The knob then spans x 4 to 25,
            ' with its centre at 14.
            Raise(box, "OnMouseClick", Click())
            Tick(box, "Timer1", 9)
            Assert.False(TimerOf(box, "Timer1").Enabled)
            Using bmp As Bitmap = Snapshot(box)
                Assert.True(Near(bmp.GetPixel(14, 14), Color.White))
                ' x 54 is now bare track in the unchecked colour mBackColor.
                Assert.True(Near(bmp.GetPixel(54, 14), box.mBackColor))
            End Using
        End Using
    End Sub
End Class

Public Class CodeTests
    ''' <summary>
    ''' Thirty-five characters: ten digits and every capital letter except O.
    ''' </summary>
    Private Const CodeSet As String = "0123456789ABCDEFGHIJKLMNPQRSTUVWXYZ"

    <Fact>
    Public Sub CodeHasCodeCountCharactersWithoutOAndNoNeighboursAlike()
        Using code As New BSCode()
            code.CodeCount = 6
            Dim first As String = code.BS_RandomCode
            Assert.Equal(6, first.Length)
            For i As Integer = 0 To first.Length - 1
                Assert.True(CodeSet.IndexOf(first(i)) >= 0)
                ' No character may equal the one before it.
                If i > 0 Then Assert.NotEqual(first(i - 1), first(i))
            Next
            ' The pauses separate each generation in time. The test then expects each new code,
            ' from a click and from BSRandomCode, to differ from the previous one.
            Threading.Thread.Sleep(30)
            Raise(code, "OnMouseClick", Click())
            Dim second As String = code.BS_RandomCode
            Assert.NotEqual(first, second)
            Threading.Thread.Sleep(30)
            code.BSRandomCode()
            Assert.NotEqual(second, code.BS_RandomCode)
        End Using
    End Sub

    <Fact>
    Public Sub TheBorderIsDrawnOverTheBackground()
        Using code As New BSCode()
            Using bmp As Bitmap = Snapshot(code)
                ' Pixel (0, 15) is on the left edge at mid-height. It must match
                ' HeightLightBolorColor within 40 per channel, so the border has to be painted
                ' after the background.
                Assert.True(Near(bmp.GetPixel(0, 15), code.HeightLightBolorColor, 40))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DigitsAreDrawnDarkRedAndLettersBlack()
        Using code As New BSCode()
            ' A fixed code makes the drawing predictable by position: digits at places 0 and 2,
            ' letters at 1 and 3.
            code.BS_RandomCode = "1A2B"
            Using bmp As Bitmap = Snapshot(code)
                ' Characters start at x 3, 15, 27 and 39, at y 7.
                For i As Integer = 0 To 3
                    ' Each character gets an 11x16 box starting at 3 + 12 × i; for example i = 2
                    ' gives x 27.
                    Dim box As New Rectangle(3 + i * 12, 7, 11, 16)
                    Dim red As Boolean = Count(bmp, Color.FromArgb(166, 8, 8), box, 40) > 0
                    Dim black As Boolean = Count(bmp, Color.Black, box, 40) > 0
                    ' Even places hold the digits 1 and 2 and must contain dark red (166, 8, 8);
                    ' odd places hold A and B and must contain black. Each place must contain only
                    ' its own colour.
                    Assert.Equal(i Mod 2 = 0, red)
                    Assert.Equal(i Mod 2 = 1, black)
                Next
            End Using
        End Using
    End Sub
End Class

Public Class FadingButtonTests
    <Fact>
    Public Sub EnteringFadesInAndLeavingFadesOutEachStoppingAtItsEnd()
        Using button As New BSImgAutoButton()
            ' The resting opacity is 0.8, compared to six decimals.
            Assert.Equal(0.8, button.BSpacity, 6)
            Raise(button, "OnMouseEnter", EventArgs.Empty)
            ' Three ticks reach 0.95, so each step is 0.05. The fourth tick reaches 1.0 and stops
            ' the timer.
            Tick(button, "Timer1", 3)
            Assert.Equal(0.95, button.BSpacity, 6)
            Tick(button, "Timer1", 1)
            Assert.Equal(1.0, button.BSpacity, 6)
            Assert.False(TimerOf(button, "Timer1").Enabled)
            ' Extra ticks after the stop leave 1.0, so the fade never overshoots.
            Tick(button, "Timer1", 2)
            Assert.Equal(1.0, button.BSpacity, 6)
            Raise(button, "OnMouseLeave", EventArgs.Empty)
            ' Six ticks are more than the fall from 1.0 needs. The value must rest at exactly 0.8
            ' with the timer off.
            Tick(button, "Timer1", 6)
            Assert.Equal(0.8, button.BSpacity, 6)
            Assert.False(TimerOf(button, "Timer1").Enabled)
        End Using
    End Sub
End Class

Public Class LabelTests
    ''' <summary>
    ''' Single-colour 16x16 bitmaps make each icon easy to find by one pixel.
    ''' </summary>
    Private Shared Function Solid(ByVal color As Color) As Bitmap
        Dim bmp As New Bitmap(16, 16)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(color)
        End Using
        Return bmp
    End Function

    <Fact>
    Public Sub LeftAlignmentLaysFromXThreeRightwardsOtherwiseFromTheRightEdge()
        Using label As New BSLabel()
            ' Every text is empty, so only the two 16 px icons take room.
            label.BSTextRightRight = ""
            label.BSIcoImageLeft = Solid(Color.Red)
            label.BSIcoImageRight = Solid(Color.Blue)
            label.TxtAlignment = ToolStripItemAlignment.Left
            Using bmp As Bitmap = Snapshot(label)
                ' With left alignment the red icon covers x 3 to 18 and the blue one follows at 19
                ' to 34, so x 10 reads red and x 26 reads blue.
                Assert.True(Near(bmp.GetPixel(10, 15), Color.Red))
                Assert.True(Near(bmp.GetPixel(26, 15), Color.Blue))
            End Using
            label.TxtAlignment = ToolStripItemAlignment.Right
            Using bmp As Bitmap = Snapshot(label)
                ' With right alignment the order reverses from the right edge: x 138 falls on
                ' blue, and x 122, 16 px to the left, falls on red.
                Assert.True(Near(bmp.GetPixel(138, 15), Color.Blue))
                Assert.True(Near(bmp.GetPixel(122, 15), Color.Red))
            End Using
        End Using
    End Sub
End Class

Public Class ProgressBarTests
    ''' <summary>
    ''' True when the pixel at (x, 5) of a fresh snapshot is red, the dot colour the test sets.
    ''' </summary>
    Private Shared Function DotAt(ByVal bar As BSProgressBar, ByVal x As Integer) As Boolean
        Using bmp As Bitmap = Snapshot(bar)
            Return Near(bmp.GetPixel(x, 5), Color.Red)
        End Using
    End Function

    <Fact>
    Public Sub StartMovesTheDotsWhichRestartAfterFourPassTheEdgeAndStopsResets()
        Using form As New Form(), bar As New BSProgressBar()
            form.Controls.Add(bar)
            form.Show()
            ' BSBackColor is the colour that DotAt looks for. Before the start a dot already sits
            ' at x 5.
            bar.BSBackColor = Color.Red
            Assert.True(DotAt(bar, 5))
            bar.BSStart()
            ' Ten ticks: dot 0 moves 10 px and 20 px more while it speeds up.
            Dim ticks As Integer = 0
            Do While ticks < 100
                Tick(bar, "Timer1", 1)
                ticks += 1
                ' At tick 10 dot 0 is at 5 + 10 + 20 = 35. Every other tick still renders and
                ' disposes a snapshot, so each tick is followed by a paint, just as at tick 10.
                If ticks = 10 Then Assert.True(DotAt(bar, 35)) Else Snapshot(bar).Dispose()
            Loop
            ' All five dots have passed x 5 by now; it is red again only once they restart.
            Do Until DotAt(bar, 5) OrElse ticks > 2000
                Tick(bar, "Timer1", 1)
                ticks += 1
            Loop
            ' The restart must come between tick 200 and tick 300.
            Assert.InRange(ticks, 200, 300)
            Tick(bar, "Timer1", 10)
            Snapshot(bar).Dispose()
            ' BSStops must turn the timer off and put a dot back at x 5.
            bar.BSStops()
            Assert.False(TimerOf(bar, "Timer1").Enabled)
            Assert.True(DotAt(bar, 5))
        End Using
    End Sub
End Class

Public Class TopBarTests
    <Fact>
    Public Sub PointerDarkensByColorDepthAndLeavingBringsBackEveryChannel()
        Using bar As New BSTopBar()
            bar.BSBackColor = Color.FromArgb(230, 230, 230)
            Raise(bar, "OnMouseEnter", EventArgs.Empty)
            ' Four ticks leave the timer running and the fifth stops it. The pixel then reads 225,
            ' which is 5 below each channel.
            Tick(bar, "jinru", 4)
            Assert.True(TimerOf(bar, "jinru").Enabled)
            Tick(bar, "jinru", 1)
            Assert.False(TimerOf(bar, "jinru").Enabled)
            Using bmp As Bitmap = Snapshot(bar)
                Assert.Equal(Color.FromArgb(225, 225, 225).ToArgb(), bmp.GetPixel(200, 20).ToArgb())
            End Using
            Raise(bar, "OnMouseLeave", EventArgs.Empty)
            ' Leaving starts likai at once, and five ticks bring back 230 with the timer off.
            Assert.True(TimerOf(bar, "likai").Enabled)
            Tick(bar, "likai", 5)
            Assert.False(TimerOf(bar, "likai").Enabled)
            Using bmp As Bitmap = Snapshot(bar)
                Assert.Equal(Color.FromArgb(230, 230, 230).ToArgb(), bmp.GetPixel(200, 20).ToArgb())
            End Using
            ' A channel clamped at 0 comes back first; the fade goes on until every channel is back.
            bar.BSBackColor = Color.FromArgb(2, 230, 230)
            Raise(bar, "OnMouseEnter", EventArgs.Empty)
            ' Five ticks take green and blue to 225, while red, 2 at the start, clamps at 0.
            Tick(bar, "jinru", 5)
            Raise(bar, "OnMouseLeave", EventArgs.Empty)
            ' Red is back at 2 after two ticks; green and blue need five.
            Tick(bar, "likai", 2)
            ' After two ticks red is back at 2, but the timer must keep running until green and
            ' blue are back too.
            Assert.True(TimerOf(bar, "likai").Enabled)
            Tick(bar, "likai", 3)
            Assert.False(TimerOf(bar, "likai").Enabled)
            Using bmp As Bitmap = Snapshot(bar)
                Assert.Equal(Color.FromArgb(2, 230, 230).ToArgb(), bmp.GetPixel(200, 20).ToArgb())
            End Using
        End Using
    End Sub
End Class

Public Class MyPanelTests
    <Fact>
    Public Sub MouseLeaveIsRaisedOnlyWhenThePointerIsOutside()
        ' The form is placed at a fixed screen location so that the cursor positions built with
        ' PointToScreen land where the test expects.
        Using form As New Form(), panel As New MyPanel(), child As New Label()
            form.StartPosition = FormStartPosition.Manual
            form.Location = New Point(100, 100)
            form.Size = New Size(300, 200)
            panel.Location = New Point(10, 10)
            panel.Controls.Add(child)
            form.Controls.Add(panel)
            form.Show()
            ' DoEvents lets the form finish showing and laying out before the cursor is moved.
            Application.DoEvents()
            Dim leaves As Integer = 0
            AddHandler panel.MouseLeave, Sub() leaves += 1
            Dim inside As Point = panel.PointToScreen(New Point(50, 20))
            Cursor.Position = inside
            ' With the pointer inside the panel, a leave from either the child or the panel must
            ' raise nothing.
            Raise(child, "OnMouseLeave", EventArgs.Empty)
            Raise(panel, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(0, leaves)
            ' Moving 200 px right and 100 px down puts the pointer outside the panel.
            Cursor.Position = New Point(inside.X + 200, inside.Y + 100)
            Raise(child, "OnMouseLeave", EventArgs.Empty)
            Raise(panel, "OnMouseLeave", EventArgs.Empty)
            ' There are two raises: the child's leave counts toward the panel as well as the
            ' panel's own, once the pointer is outside.
            Assert.Equal(2, leaves)
        End Using
    End Sub
End Class

Public Class SpecialEffectsPanelTests
    Private Shared Function Spots(ByVal panel As SpecialEffectsPanel) As SpecialEffectsPanel.SpotList()
        ' Reads the private mySpotList by reflection. Changes made through the returned array
        ' reach the panel's own dots.
        Return CType(GetType(SpecialEffectsPanel).GetField("mySpotList", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(panel), SpecialEffectsPanel.SpotList())
    End Function

    <Fact>
    Public Sub InitializationPlacesTheDotsInsideAndEachTickMovesThemBySpeed()
        Using panel As New SpecialEffectsPanel()
            panel.Size = New Size(200, 100)
            panel.SpotNumber = 5
            Assert.True(TimerOf(panel, "Timer1").Enabled)
            ' Clone copies the array, so before keeps the positions seen before the tick.
            Dim before As SpecialEffectsPanel.SpotList() = CType(Spots(panel).Clone(), SpecialEffectsPanel.SpotList())
            For i As Integer = 0 To 4
                ' In a 200x100 panel every dot must start strictly inside, 1 to 199 across and 1
                ' to 99 down.
                Assert.InRange(before(i).weizhi.X, 1, 199)
                Assert.InRange(before(i).weizhi.Y, 1, 99)
            Next
            Tick(panel, "Timer1", 1)
            For i As Integer = 0 To 4
                ' Each dot must move exactly 2 px per tick, checked to three decimals.
                Assert.Equal(2.0, panel.distance(before(i).weizhi, Spots(panel)(i).weizhi), 3)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ADotTurnsOnlyOncePengZhuangOffPastAnEdgeEvenAfterAShrink()
        Using panel As New SpecialEffectsPanel()
            panel.Size = New Size(200, 100)
            panel.SpotNumber = 1
            Dim dots As SpecialEffectsPanel.SpotList() = Spots(panel)
            ' The dot starts at 217, already past the right edge at 200, heading right.
            dots(0).weizhi = New PointF(217, 50)
            dots(0).x = 2
            dots(0).y = 0
            Tick(panel, "Timer1", 1)
            ' The first tick does not turn it; it moves on to 219.
            Assert.Equal(2.0F, dots(0).x)
            Tick(panel, "Timer1", 1)
            Assert.Equal(221.0F, dots(0).weizhi.X)
            ' The second tick moves it to 221 and turns it, so the turn comes one tick after the
            ' dot is past the edge.
            Assert.Equal(-2.0F, dots(0).x)
            ' A shrink leaves the dot far outside: it heads back in rather than turning each tick.
            dots(0).weizhi = New PointF(190, 30)
            dots(0).x = 2
            ' After the shrink, 190 is far outside the 100 px width. Three ticks go +2 (turn), −2,
            ' −2 and end at 188 heading left, so the dot turns once and then keeps heading back
            ' in.
            panel.Size = New Size(100, 50)
            Tick(panel, "Timer1", 3)
            Assert.Equal(188.0F, dots(0).weizhi.X)
            Assert.Equal(-2.0F, dots(0).x)
        End Using
    End Sub

    <Fact>
    Public Sub LinesFadeWithDistanceAndStopAtLianlineLong()
        ' distance is the straight-line length: 3 across and 4 down give 5.
        Assert.Equal(5.0, New SpecialEffectsPanel().distance(New PointF(0, 0), New PointF(3, 4)))
        Using panel As New SpecialEffectsPanel()
            panel.Size = New Size(200, 100)
            panel.SpotNumber = 2
            Dim dots As SpecialEffectsPanel.SpotList() = Spots(panel)
            Dim strength = Function(length As Single) As Integer
                               ' How far the line's midpoint has moved from the background toward
                               ' the line colour's blue channel (128), over rows 49 to 51.
                               dots(0).weizhi = New PointF(20, 50)
                               dots(1).weizhi = New PointF(20 + length, 50)
                               Using bmp As Bitmap = Snapshot(panel)
                                   ' x is the line's midpoint column, and y 80 is far below the
                                   ' line, so it samples plain background.
                                   Dim x As Integer = CInt(20 + length / 2)
                                   Dim background As Integer = bmp.GetPixel(x, 80).B
                                   Dim best As Integer = 0
                                   For y As Integer = 49 To 51
                                       best = Math.Max(best, background - bmp.GetPixel(x, y).B)
                                   Next
                                   Return best
                               End Using
                           End Function
            Dim near As Integer = strength(30)
            Dim far As Integer = strength(120)
            ' A 30 px line must show more strongly than a 120 px one.
            Assert.True(near > far, $"{near} <= {far}")
            Assert.True(far > 0)
            ' A 160 px line draws nothing, so the cut-off lies between 120 and 160 px at the
            ' default settings.
            Assert.Equal(0, strength(160))
        End Using
    End Sub
End Class
