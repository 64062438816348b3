Namespace BS.Framework.WindowUI
''' <summary>
''' Field order must follow the native POINT layout.
''' </summary>
Friend Structure POINTAPI
    Public x As Integer
    Public y As Integer
End Structure
End Namespace
