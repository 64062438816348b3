Namespace BS.Framework.WindowUI
''' <summary>
''' Two colours of a gradient, with optional blend factors and positions (Nothing when unused).
''' </summary>
Friend Class GradientColor
    Public ReadOnly First As Color
    Public ReadOnly Second As Color
    Public ReadOnly Factors As Single()
    Public ReadOnly Positions As Single()

    Public Sub New(ByVal first As Color, ByVal second As Color, ByVal factors As Single(), ByVal positions As Single())
        Me.First = first
        Me.Second = second
        Me.Factors = factors
        Me.Positions = positions
    End Sub
End Class
End Namespace
