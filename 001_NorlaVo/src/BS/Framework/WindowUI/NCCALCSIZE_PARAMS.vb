' Native WM_NCCALCSIZE parameter layout; lpPos points to a WINDOWPOS structure.
Namespace BS.Framework.WindowUI
Friend Structure NCCALCSIZE_PARAMS
    Public rectProposed As RECT
    Public rectBeforeMove As RECT
    Public rectClientBeforeMove As RECT
    Public lpPos As IntPtr
End Structure
End Namespace
