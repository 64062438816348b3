' Native window-position layout; flags holds SWP_ bits that mark which position or size fields to
' ignore.
Namespace BS.Framework.WindowUI
Friend Structure WINDOWPOS
    Public hwnd As IntPtr
    Public hWndInsertAfter As IntPtr
    Public x As Integer
    Public y As Integer
    Public cx As Integer
    Public cy As Integer
    Public flags As UInteger
End Structure
End Namespace
