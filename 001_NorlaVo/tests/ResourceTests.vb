''' <summary>
''' Exercises the custom controls and notice dialogs the way a user would. Each control is placed on
''' a shown form, its protected event methods are raised through Raise, and its private parts are
''' read through Member. The test then checks the control's state, or counts colours in a snapshot
''' of it. The dialogs go through Answer, which clicks a named button from the Shown handler and
''' inspects the drawing only after ShowDialog has returned. Pixel checks compare colours within a
''' tolerance, and they use the silver placeholder picture to find where pictures were drawn.
''' </summary>
Public Class ImgAButtonTests
    <Fact>
    Public Sub ShowsNormalHoverPressedAndNormalPictures()
        Using form As New Form(), button As New BSImgAButton()
            ' Only the pressed picture is assigned. The normal and hover pictures must already be
            ' present, as the next two asserts check.
            button.CBtnanxia = New Bitmap(4, 4)
            form.Controls.Add(button)
            form.Show()
            Assert.NotNull(button.CBtnzhengchang)
            Assert.NotNull(button.CBtnjinru)
            Assert.Same(button.CBtnzhengchang, button.BackgroundImage)
            Raise(button, "OnMouseEnter", EventArgs.Empty)
            Assert.Same(button.CBtnjinru, button.BackgroundImage)
            ' Click() gives a left press at (5,5).
            Raise(button, "OnMouseDown", Click())
            Assert.Same(button.CBtnanxia, button.BackgroundImage)
            ' Leaving goes straight back to the normal picture from the pressed one, with no
            ' mouse-up raised.
            Raise(button, "OnMouseLeave", EventArgs.Empty)
            Assert.Same(button.CBtnzhengchang, button.BackgroundImage)
        End Using
    End Sub
End Class

Public Class MusicTests
    <Fact>
    Public Sub BothSoundsStartPlaying()
        ' Each call must report True; the test does not wait for playback to end.
        Assert.True(BSMusic.Trueduang())
        Assert.True(BSMusic.Errorduang())
    End Sub
End Class

Public Class QueryTextBoxTests
    <Fact>
    Public Sub EnterOncePerPressAndTheButtonRaiseTheQuery()
        Using form As New Form(), query As New BSQueryTextBox()
            form.Controls.Add(query)
            form.Show()
            Dim queries As Integer = 0
            AddHandler query.BSQuery_MouseClick, Sub() queries += 1
            ' The inner TextBox is fetched by its property name because the key events must be
            ' raised on it, not on the composite control.
            Dim box As TextBox = Member(Of TextBox)(query, "TextEdit1")
            Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            ' A second Enter key-down without a key-up between, as from holding the key, must not
            ' raise the query again.
            Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal(1, queries)
            ' The key-up re-arms Enter, so the next key-down counts: 2.
            Raise(box, "OnKeyUp", New KeyEventArgs(Keys.Enter))
            Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal(2, queries)
            ' A click on Panel3 raises the same BSQuery_MouseClick event as Enter, making 3.
            Raise(Member(Of Control)(query, "Panel3"), "OnMouseClick", Click())
            Assert.Equal(3, queries)
        End Using
    End Sub

    <Fact>
    Public Sub AnIconSetBeforeLoadIsKept()
        Using form As New Form(), query As New BSQueryTextBox(), icon As New Bitmap(16, 16)
            ' The icon is set before the control is added and shown, and it must still be the same
            ' object afterwards.
            query.BSIcoImage = icon
            form.Controls.Add(query)
            form.Show()
            Assert.Same(icon, query.BSIcoImage)
        End Using
    End Sub

    <Fact>
    Public Sub HintHidesWhileFocusedOrFilledAndShowsWhenLeftEmpty()
        Using form As New Form(), query As New BSQueryTextBox()
            form.Controls.Add(query)
            form.Show()
            Dim box As TextBox = Member(Of TextBox)(query, "TextEdit1")
            Dim hint As Label = Member(Of Label)(query, "Label1")
            ' Losing focus while empty shows the hint, even as the first event.
            Raise(box, "OnLostFocus", EventArgs.Empty)
            Assert.True(hint.Visible)
            Raise(box, "OnGotFocus", EventArgs.Empty)
            Assert.False(hint.Visible)
            Raise(box, "OnLostFocus", EventArgs.Empty)
            Assert.True(hint.Visible)
            ' Filled text hides the hint without any focus change. Text of only a space counts as
            ' empty and shows the hint again.
            query.BSText = "text"
            Assert.False(hint.Visible)
            query.BSText = " "
            Assert.True(hint.Visible)
        End Using
    End Sub
End Class

Public Class StatisticalCardTests
    <Fact>
    Public Sub DrawsIconTextsDividerAndTheArrowOnlyWhenAsked()
        Using card As New BSStatisticalCard()
            ' The pixel areas below are fixed for this size.
            card.Size = New Size(406, 203)
            card.BSTextTopStr = "Title"
            card.BSTextColorTop = Color.Red
            card.BSTextTopStrNumber = "1234"
            card.BSTextColorTopNumber = Color.Lime
            card.BSTextBottomStr = "Low"
            card.BSTextBottomValue = "11"
            card.BSTextColorBottom = Color.Blue
            card.BSTextBottomStrtop1 = "One"
            card.BSTextBottomValuetop1 = "22"
            card.BSTextColorBottomtop1 = Color.Magenta
            card.BSTextBottomStrtop2 = "Two"
            card.BSTextBottomValuetop2 = "33"
            card.BSTextColorBottomtop2 = Color.Cyan
            Dim all As New Rectangle(0, 0, 406, 203)
            Using bmp As Bitmap = Snapshot(card)
                ' The divider runs from (20, 153) to (386, 153).
                Assert.Equal(Color.FromArgb(232, 232, 232).ToArgb(), bmp.GetPixel(200, 153).ToArgb())
                ' The title and the number above the divider, the lower pair below it, the two
                ' upper pairs side by side above it.
                Assert.True(Count(bmp, Color.Red, New Rectangle(20, 0, 100, 60), 60) > 0)
                ' A tolerance of 60 lets blended text edges count toward the colour.
                Assert.True(Count(bmp, Color.Lime, New Rectangle(20, 40, 150, 60), 60) > 0)
                Assert.True(Count(bmp, Color.Blue, New Rectangle(20, 154, 100, 40), 60) > 0)
                Assert.True(Count(bmp, Color.Magenta, New Rectangle(20, 100, 100, 53), 60) > 0)
                Assert.True(Count(bmp, Color.Cyan, New Rectangle(60, 100, 200, 53), 60) > 0)
                ' With the arrow off there are 256 silver pixels, as many as one 16x16 picture.
                Assert.Equal(256, Count(bmp, Placeholder, all))
            End Using
            card.BSjiantouonfoo = True
            Using bmp As Bitmap = Snapshot(card)
                ' Turning BSjiantouonfoo on adds the same amount again: 512 = 2 × 256.
                Assert.Equal(512, Count(bmp, Placeholder, all))
            End Using
        End Using
    End Sub
End Class

Public Class DialogTests
    ''' <summary>
    ''' Opens the dialog as a caller does, draws it once shown and clicks the button. The drawing
    ''' is checked after the dialog has closed, so a failure can't stop its modal loop.
    ''' </summary>
    Private Shared Function Answer(ByVal dialog As Form, ByVal button As String) As DialogResult
        Dim shown As Bitmap = Nothing
        Dim result As DialogResult
        Using dialog
            ' The handler runs inside the modal loop after the dialog first appears, so the
            ' snapshot shows it painted, and PerformClick ends ShowDialog with that button's
            ' result.
            AddHandler dialog.Shown, Sub()
                                         shown = Snapshot(dialog)
                                         Member(Of Button)(dialog, button).PerformClick()
                                     End Sub
            result = dialog.ShowDialog()
        End Using
        Using shown
            ' The 25x25 icon at (20,20), its scaled edges blended, the title at (50,20) and the
            ' message at (50,70).
            Assert.Equal(17 * 17, Count(shown, Placeholder, New Rectangle(24, 24, 17, 17)))
            ' Not all 2400 pixels of the strip are white, so something was drawn there; the same
            ' check covers the message below.
            Assert.True(Count(shown, Color.White, New Rectangle(50, 20, 120, 20)) < 20 * 120)
            Assert.True(Count(shown, Color.White, New Rectangle(50, 70, 120, 20)) < 20 * 120)
        End Using
        Return result
    End Function

    <Fact>
    Public Sub NoticesPaintAndCloseWithOK()
        Assert.Equal(DialogResult.OK, Answer(New 成功通知信息("Saved", "Done"), "BsButton1"))
        Assert.Equal(DialogResult.OK, Answer(New 提示通知信息("Note", "Read"), "BsButton1"))
        Assert.Equal(DialogResult.OK, Answer(New 错误通知信息("Error", "Failed"), "BsButton1"))
    End Sub

    <Fact>
    Public Sub ConfirmReturnsOKOrNo()
        Assert.Equal(DialogResult.OK, Answer(New 确认继续通知("Go on", "Sure"), "BsButton1"))
        ' BsButton2 on the confirm dialog gives No rather than OK.
        Assert.Equal(DialogResult.No, Answer(New 确认继续通知("Go on", "Sure"), "BsButton2"))
    End Sub

    <Fact>
    Public Sub TemplateFormOpensWithPicturesAndItsButtonsReachCallers()
        Using form As New 新建信息模板()
            ' The picture button has its normal, hover and pressed pictures as soon as the form is
            ' constructed, before it is shown.
            Assert.NotNull(form.BsImgAButton1.BackgroundImage)
            Assert.NotNull(form.BsImgAButton1.CBtnjinru)
            Assert.NotNull(form.BsImgAButton1.CBtnanxia)
            Dim clicks As String = ""
            AddHandler form.BsButton1.Click, Sub() clicks &= "save "
            AddHandler form.BsButton2.Click, Sub() clicks &= "cancel "
            AddHandler form.Shown, Sub()
                                       form.BsButton1.PerformClick()
                                       form.BsButton2.PerformClick()
                                       Raise(form.BsImgAButton1, "OnClick", EventArgs.Empty)
                                   End Sub
            ' All three clicks run in one Shown handler. The form must end with No, and both
            ' button clicks must reach the caller's handlers in order.
            Assert.Equal(DialogResult.No, form.ShowDialog())
            Assert.Equal("save cancel ", clicks)
        End Using
    End Sub
End Class
