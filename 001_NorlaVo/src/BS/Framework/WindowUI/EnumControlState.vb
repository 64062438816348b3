Namespace BS.Framework.WindowUI
''' <summary>
''' Trạng thái của Control.
''' </summary>
Friend Enum EnumControlState

    ''' <summary>Không có trạng thái nào.</summary>
    None = 0

    ''' <summary>Trạng thái mặc định.</summary>
    [Default] = 1

    ''' <summary>Trạng thái được chọn.</summary>
    HeightLight = 2

    ''' <summary>Trạng thái focus.</summary>
    Focused = 3
End Enum
End Namespace
