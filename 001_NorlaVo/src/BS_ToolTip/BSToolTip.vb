' Defines two event-argument classes for a custom tooltip: one carries a writable popup size, and
' the other gives paint handlers a graphics surface and a target rectangle that are fixed when it
' is constructed.
Imports System.Drawing.Design
Imports System.ComponentModel
Imports System.ComponentModel.Design



Namespace BS_ToolTip


    Public Class PopupEventArgs : Inherits EventArgs
        Public Property Size As Size

    End Class

    Public Class DrawEventArgs : Inherits EventArgs
        ''' <summary>Gets the graphics used to paint.</summary>
        Public ReadOnly Property Graphics() As Graphics
            Get
                Return _g
            End Get
        End Property

        ''' <summary>Gets the rectangle in which to paint.</summary>
        Public ReadOnly Property Rectangle() As Rectangle
            Get
                Return _rect
            End Get
        End Property
        Dim _g As Graphics
        Dim _rect As Rectangle

        ''' <summary>
        ''' Both values are stored exactly as given, with no check for a null graphics object or an
        ''' empty rectangle.
        ''' </summary>
        Public Sub New(ByVal g As Graphics, ByVal rect As Rectangle)
            _g = g
            _rect = rect
        End Sub
    End Class

End Namespace
