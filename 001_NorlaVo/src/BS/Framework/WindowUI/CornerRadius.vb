Namespace BS.Framework.WindowUI
''' <summary>
''' One radius shared by all four corners of a RoundRectangle.
''' </summary>
Friend Structure CornerRadius
    Public ReadOnly Radius As Integer

    Public Sub New(ByVal radius As Integer)
        Me.Radius = radius
    End Sub
End Structure
End Namespace
