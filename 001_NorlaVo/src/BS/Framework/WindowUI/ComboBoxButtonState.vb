Namespace BS.Framework.WindowUI
''' <summary>
''' Trạng thái của ComboBox Button.
''' </summary>
''' <remarks></remarks>
Friend Enum ComboBoxButtonState
    ''' <summary>
    ''' Không có trạng thái gì cả.
    ''' </summary>
    ''' <remarks></remarks>
    STATE_SYSTEM_NONE = 0

    ''' <summary>
    ''' Ân nút.
    ''' </summary>
    ''' <remarks></remarks>
    STATE_SYSTEM_INVISIBLE = &H8000

    ''' <summary>
    ''' Nút đang được nhấn.
    ''' </summary>
    ''' <remarks></remarks>
    STATE_SYSTEM_PRESSED = &H8
End Enum
End Namespace
