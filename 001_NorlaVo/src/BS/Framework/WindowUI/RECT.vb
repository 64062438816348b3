Namespace BS.Framework.WindowUI
''' <summary>
''' Field order must follow the native RECT layout: left, top, right and bottom edges.
''' </summary>
Friend Structure RECT
    Public Left As Integer
    Public Top As Integer
    Public Right As Integer
    Public Bottom As Integer
End Structure
End Namespace
