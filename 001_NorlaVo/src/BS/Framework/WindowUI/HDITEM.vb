' Mirrors the native Win32 header-control item layout. The mask bits choose which fields are read
' or filled, so field order must stay unchanged.
Namespace BS.Framework.WindowUI
Friend Structure HDITEM
    Friend mask As Integer
    Friend cxy As Integer
    Friend pszText As IntPtr
    Friend hbm As IntPtr
    Friend cchTextMax As Integer
    Friend fmt As Integer
    Friend lParam As IntPtr
    Friend iImage As Integer
    Friend iOrder As Integer
    Friend type As UInt32
    Friend pvFilter As IntPtr
End Structure
End Namespace
