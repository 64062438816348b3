' Produces one machine identifier and caches it for the rest of the process. GetNetWork first asks
' WMI for IP-enabled network adapters and takes the first non-empty MAC address other than one
' excluded value. If none qualifies or the query throws, it falls back to an Id kept under the
' current user's registry, and generates and saves a random digit string when none exists yet.
' GetId and SetId share one key path and create that key on first use. If the registry steps
' throw, an unsaved random value is used instead.
Imports System.Runtime.InteropServices
Imports System.Management
Imports System.Security.Cryptography
Imports System
Public Class BSHardWare
    Private Shared cachedId As String = ""
    Public Shared Function GetNetWork() As String
        ' Once any path has filled the cache, later calls skip WMI and the registry, so the value
        ' stays fixed for the process even if adapters change.
        If cachedId <> "" Then Return cachedId
        Try
            Dim sql As New ManagementObjectSearcher("select      *      from      Win32_NetworkAdapterConfiguration")
            Dim result As ManagementObject
            For Each result In sql.Get()
                If CBool(result("IPEnabled")) Then
                    ' Each value goes through PropertyText, so a missing MAC becomes an empty
                    ' string and is skipped; the long hyphenated value is excluded only by exact
                    ' match.
                    If PropertyText(result("MACAddress")) <> "" And PropertyText(result("MACAddress")) <> "4D-69-63-72-6F-73-6F-66-74-20-50-72-6F-78-79-20-4D-61-63-20-41-64-64-72-65-73-73" Then
                        cachedId = PropertyText(result("MACAddress"))
                        Return cachedId
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
        Try
            If GetId() <> "" Then

                cachedId = GetId()
                Return cachedId
            Else
                Dim ra As New Random
                ' Random.Next excludes its upper bound, so this joins an 8-digit and a 5-digit
                ' number into a 13-digit string; for example, 12345678 and 54321 give
                ' 1234567854321.
                SetId(ra.Next(10000000, 99999999).ToString & ra.Next(10000, 99999).ToString)
                ' Reading back through GetId makes the cached value the one actually stored in the
                ' registry.
                cachedId = GetId()
                Return cachedId
            End If
        Catch ex As Exception
            GoTo L1
        End Try
        Return cachedId
L1:
        Dim rr As New Random
        ' This fallback is only 8 digits and is never written to the registry, so every process
        ' that reaches it gets a new value.
        cachedId = rr.Next(10000000, 99999999).ToString
        Return cachedId
    End Function
    Private Shared Function PropertyText(ByVal Value) As String
        Dim s As String = ""
        Try
            ' VarType of Nothing reports Object, so a null WMI property yields an empty string;
            ' any conversion error falls through to the final empty return.
            Select Case VarType(Value)
                Case VariantType.Object
                    s = ""
                ' String arrays are joined in order with no separator.
                Case VariantType.String + VariantType.Array
                    Dim X As Integer = 0
                    Dim Y As Integer = Value.Length() - 1
                    For X = 0 To Y
                        s = s & Value(X)
                    Next X
                Case Else
                    s = Value
            End Select
            Return Trim(s)
        Catch
        End Try
        Return ""
    End Function
    Private Shared Function GetId() As String
        Dim id As String = ""
        Dim currentUser As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser
        Dim keyPath As String = "Software\SampleVendor\Client"
        ' The key is opened writable and created when absent, so even a read leaves the key in
        ' place.
        Dim reg As Microsoft.Win32.RegistryKey = currentUser.OpenSubKey(keyPath, True)
        If reg Is Nothing Then reg = currentUser.CreateSubKey(keyPath)
        If reg.GetValue("Id") Is Nothing Then
            id = ""
        Else
            id = reg.GetValue("Id")
        End If
        Return id
    End Function
    Private Shared Sub SetId(ByVal PassId As String)
        Dim currentUser As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser
        Dim keyPath As String = "Software\SampleVendor\Client"
        Dim reg As Microsoft.Win32.RegistryKey = currentUser.OpenSubKey(keyPath, True)
        If reg Is Nothing Then reg = currentUser.CreateSubKey(keyPath)
        reg.SetValue("Id", PassId)
    End Sub
End Class
