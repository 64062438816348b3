' Native list-view hit-test layout: pt is the input point, and the flags and index fields come
' back filled.
Namespace BS.Framework.WindowUI
Friend Structure LVHITTESTINFO
    Public pt As POINTAPI
    Public flags As Integer
    Public iItem As Integer
    Public iSubItem As Integer
End Structure
End Namespace
