Namespace BS.Framework.WindowUI
''' <summary>
''' Thông tin của ComboBox.
''' </summary>
''' <remarks></remarks>
Friend Structure ComboBoxInfo
    ''' <summary>
    ''' Kích thước cấu trúc ComboBox.
    ''' </summary>
    ''' <remarks></remarks>
    Public cbSize As Integer

    ''' <summary>
    ''' Vùng chữ nhật chứa trường văn bản của ComboBox.
    ''' </summary>
    ''' <remarks></remarks>
    Public rcItem As RECT

    ''' <summary>
    ''' Vùng chữ nhật chứa nút của ComboBox.
    ''' </summary>
    ''' <remarks></remarks>
    Public rcButton As RECT

    ''' <summary>
    ''' Trạng thái nút của ComboBox.
    ''' </summary>
    ''' <remarks></remarks>
    Public stateButton As ComboBoxButtonState

    ''' <summary>
    ''' Windows Handle đến ComboBox.
    ''' </summary>
    ''' <remarks></remarks>
    Public hwndCombo As IntPtr

    ''' <summary>
    ''' Windows Handle đến TextBox trong ComboBox.
    ''' </summary>
    ''' <remarks></remarks>
    Public hwndEdit As IntPtr

    ''' <summary>
    ''' Windows Handle đến ListBox của ComboBox.
    ''' </summary>
    ''' <remarks></remarks>
    Public hwndList As IntPtr
End Structure
End Namespace
