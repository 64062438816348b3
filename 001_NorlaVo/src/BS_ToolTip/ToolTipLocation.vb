Namespace BS_ToolTip
''' <summary>
''' Tùy chỉnh hiển thị vị trí của ToolTip.
''' </summary>
''' <remarks></remarks>
Public Enum ToolTipLocation
    ''' <summary>Vị trí của ToolTip được quyết định dựa trên vị trí của Control và không gian xung quanh.</summary>
    ''' <remarks></remarks>
    Auto = 0

    ''' <summary>ToolTip nằm tại vị trí đầu con trỏ của con chuột.</summary>
    ''' <remarks></remarks>
    MousePointer = 1

    ''' <summary>ToolTip nằm tại vị trí chỉ định.</summary>
    ''' <remarks></remarks>
    CustomScreen = 2

    ''' <summary>ToolTip nằm tại vị trí của Client (Window).</summary>
    ''' <remarks></remarks>
    CustomClient = 3
End Enum
End Namespace
