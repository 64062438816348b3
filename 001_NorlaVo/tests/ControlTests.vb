Public Class ControlTests
    <Fact>
    Public Sub BSCheckBoxXClickFlipsCheckAndRaisesEachEventOnce()
        Using box As New BSCheckBoxX()
            Dim changes As Integer = 0
            Dim checkChanges As Integer = 0
            Dim seen As Boolean = True
            AddHandler box.BSChange, Sub() changes += 1
            AddHandler box.BSCheckChange, Sub()
                                              checkChanges += 1
                                              seen = box.BSCheck
                                          End Sub
            Raise(box, "OnMouseClick", Click())
            Assert.True(box.BSCheck)
            Assert.Equal(1, changes)
            Assert.Equal(1, checkChanges)
            Assert.False(seen)
        End Using
    End Sub
End Class
