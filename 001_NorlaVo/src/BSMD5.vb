''' <summary>
''' Computes MD5 digests as 32-character lowercase hex strings, either of a whole file's bytes or of
''' a string encoded with the system default encoding, and returns an empty string on any failure.
''' </summary>
Public Class BSMD5
    Public Shared Function Getmd5(ByVal Path As String) As String
        Try
            ' FileShare.ReadWrite lets the file be hashed while another process still has it open
            ' for writing.
            Using pStream As New IO.FileStream(Path, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                ' The upper bound is Length minus one, so the buffer holds exactly the file's
                ' bytes, all loaded into memory.
                Dim ReadBuffer(pStream.Length - 1) As Byte
                pStream.Read(ReadBuffer, 0, pStream.Length)
                pStream.Close()
                Dim pMD5 As System.Security.Cryptography.MD5 = New System.Security.Cryptography.MD5CryptoServiceProvider()
                Dim pHash() As Byte = pMD5.ComputeHash(ReadBuffer)
                ' Dropping the hyphens and lowercasing turns the 16 hash bytes into 32 hex
                ' characters.
                Return BitConverter.ToString(pHash).Replace("-", "").ToLower
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Public Shared Function Getstrmd5(ByVal Value As String) As String
        Try
            Dim pMD5 As System.Security.Cryptography.MD5 = New System.Security.Cryptography.MD5CryptoServiceProvider()
            ' On .NET Framework, Encoding.Default is the machine's ANSI code page, so non-ASCII
            ' text can hash differently on other machines.
            Dim pHash() As Byte = pMD5.ComputeHash(System.Text.Encoding.Default.GetBytes(Value))
            Return BitConverter.ToString(pHash).Replace("-", "").ToLower
        Catch ex As Exception
            Return ""
        End Try
    End Function
End Class
