' Reads and writes key values in INI files through the Win32 ANSI profile functions. The
' four-argument GetINI and WriteINI take an explicit path. The shorter overloads fix the file to
' Config.ini in the application's startup folder and, for reads, use an empty default. Reads go
' through a fixed 1000-character buffer, and the returned text is cut back to the value itself.
' Writes pass the Win32 result straight back, so callers test for zero to detect failure.
Imports System.Runtime.InteropServices
Public Class BSini
    ''' <summary>
    ''' 从INI文件的指定节中读取指定键的字符串值。
    ''' </summary>
    ''' <param name="lpApplicationName">包含要取得其键的节名的字符串。节名是ini文件内的[seation]节中记录，不带方括弧</param>
    ''' <param name="lpKeyName">包含要检索的键的名字的字符串。如果此参数为NULL，则所有在段的所有键名的列表复制到缓冲区。</param>
    ''' <param name="lpDefault">包含缺省的字符串的字符串变量，在未找到指定的键时返回</param>
    ''' <param name="lpReturnedString">接收读取结果的字符串缓冲区</param>
    ''' <param name="nSize">为lpReturnedString参数指向的字符串缓冲区的大小，以字符为单位。</param>
    ''' <param name="lpFileName">指向ini文件的全路径</param>
    ''' <returns>复制到缓冲区中的字符数（不含结尾的NULL）。</returns>
    Private Declare Ansi Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" _
           (ByVal lpApplicationName As String, _
            ByVal lpKeyName As String, _
            ByVal lpDefault As String, _
            ByVal lpReturnedString As String, _
            ByVal nSize As Int32, _
            ByVal lpFileName As String) As Int32
    ''' <summary>
    ''' WritePrivateProfileString函数把一个键和它的值拷贝到appname节的ini文件。如果ini文件中没有appname节，函数创建它。 
    ''' </summary>
    ''' <param name="lpApplicationName">包含要拷贝键和值的节名的字符串。它不用包含方括弧，函数将加上方括弧。</param>
    ''' <param name="lpKeyName">包含要写入的键的名字的字符串。它不用包含等号。</param>
    ''' <param name="lpString">包含要写入值的字符串</param>
    ''' <param name="lpFileName">包含文件名的字符串。如果没有包含一个路径，文件名将假设在windows目录中</param>
    ''' <returns>如果函数没有成功，返回零。使用GetLastError函数获得扩展的错误信息。</returns>
    Private Declare Ansi Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" _
        (ByVal lpApplicationName As String, ByVal lpKeyName As String, _
        ByVal lpString As String, ByVal lpFileName As String) As Int32
    ''' <summary>
    ''' 从INI文件读取一个指定字段的值。
    ''' </summary>
    ''' <param name="mypath">INI文件 的绝对路径</param>
    ''' <param name="Section">INI文件中的节</param>
    ''' <param name="AppName">INI文件中节内的关键字</param>
    ''' <param name="lpDefault">如果INI文件中未查找到指定字段，返回此默认字符串</param>
    ''' <returns>返回INI文件中指定字段的值</returns>
    Public Shared Function GetINI(ByVal mypath As String, ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String) As String
        Dim strTemp As String
        ' strTemp starts as Nothing, and LSet pads it to 1000 spaces, so the API gets a writable
        ' buffer of that many characters; longer values are truncated.
        strTemp = LSet(strTemp, 1000)
        ' With Declare and a ByVal String, the API writes into the buffer; it stores the value and
        ' a terminating null and leaves the rest of the spaces untouched.
        GetPrivateProfileString(Section, AppName, lpDefault, strTemp, Len(strTemp), mypath)
        ' Trim removes the trailing spaces but not the null, so Mid drops that last character; for
        ' example, "abc" + null + 996 spaces trims to "abc" + null and returns "abc", and a
        ' missing key with an empty default returns "".
        Return Mid(strTemp.Trim, 1, Len(strTemp.Trim) - 1)
    End Function
    ''' <summary>
    ''' 向INI文件中指定段落写入指定Key的Value
    ''' </summary>
    ''' <param name="mypath">INI文件 的绝对路径</param>
    ''' <param name="Section">INi文件中的节</param>
    ''' <param name="AppName">INi文件中节内的关键字</param>
    ''' <param name="lpDefault"> INi文件中节内的关键字的新值</param>
    ''' <returns>写入成功返回非零值，失败返回零</returns>
    Public Shared Function WriteINI(ByVal mypath As String, ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String) As Long
        ' The Int32 result widens to Long; zero means the write failed.
        Return WritePrivateProfileString(Section, AppName, lpDefault, mypath)
    End Function
    Public Shared Function GetINI(ByVal Section As String, ByVal AppName As String) As String
        ' The file path is tied to the executable's folder, not to the current working directory.
        Return GetINI(Application.StartupPath & "\Config.ini", Section, AppName, "")
    End Function
    Public Shared Function WriteINI(ByVal Section As String, ByVal AppName As String, ByVal lpDefault As String) As Long
        Return WriteINI(Application.StartupPath & "\Config.ini", Section, AppName, lpDefault)
    End Function
End Class
