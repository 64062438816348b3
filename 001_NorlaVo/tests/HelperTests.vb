Imports System.IO
Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' Sets the private shared cachedId to an empty string, so a value kept from an earlier call in
''' this process cannot answer the next GetNetWork call.
''' </summary>
Public Class HardWareTests
    Private Const KeyPath As String = "Software\SampleVendor\Client"

    Private Shared Sub ForgetCachedId()
        GetType(BSHardWare).GetField("cachedId", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, "")
    End Sub

    <Fact>
    Public Sub IdIsKeptInTheRegistryAndAStoredIdIsReturnedAsItIs()
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
            ' Keeps the current user's existing Id so the Finally block can restore it, or delete
            ' it if there was none.
            Dim before As Object = key.GetValue("Id")
            Try
                key.DeleteValue("Id", False)
                ForgetCachedId()
                Dim id As String = BSHardWare.GetNetWork()
                ' With no stored value, the new id is exactly 13 decimal digits. It is saved under
                ' Id, and a second call returns it unchanged.
                Assert.Matches("^[0-9]{13}$", id)
                Assert.Equal(id, CStr(key.GetValue("Id")))
                Assert.Equal(id, BSHardWare.GetNetWork())

                ' A stored value comes back verbatim even though it is not 13 digits.
                key.SetValue("Id", "stored-id")
                ForgetCachedId()
                Assert.Equal("stored-id", BSHardWare.GetNetWork())
            Finally
                If before Is Nothing Then key.DeleteValue("Id", False) Else key.SetValue("Id", before)
                ForgetCachedId()
            End Try
        End Using
    End Sub
End Class

Public Class MD5Tests
    <Fact>
    Public Sub FileAndTextHashAs32LowercaseHexDigits()
        Dim path As String = IO.Path.GetTempFileName()
        Try
            File.WriteAllText(path, "abc")
            ' The known MD5 of "abc"; the file and string forms must agree.
            Assert.Equal("900150983cd24fb0d6963f7d28e17f72", BSMD5.Getmd5(path))
            Assert.Equal("900150983cd24fb0d6963f7d28e17f72", BSMD5.Getstrmd5("abc"))
        Finally
            File.Delete(path)
        End Try
        ' Once the file is gone, Getmd5 returns an empty string instead of throwing.
        Assert.Equal("", BSMD5.Getmd5(path))
    End Sub
End Class
