Imports System.IO

Public Class IniTests
    <Fact>
    Public Sub WriteThenGetRoundTripsKeysAndReplacesAValue()
        ' A fresh GUID-named file in the temp folder, so the first write has to create it and no
        ' earlier run can leave keys behind.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".ini")
        Try
            ' WriteINI returns a Long that is nonzero on success and zero when the file cannot be
            ' written.
            Assert.NotEqual(0L, BSini.WriteINI(path, "Server", "Host", "localhost"))
            Assert.NotEqual(0L, BSini.WriteINI(path, "User", "Name", "Ann Lee"))
            Assert.NotEqual(0L, BSini.WriteINI(path, "Server", "Port", "8080"))
            Assert.Equal("localhost", BSini.GetINI(path, "Server", "Host", "none"))
            ' Section and key match regardless of case: "user"/"NAME" finds what was written as
            ' "User"/"Name".
            Assert.Equal("Ann Lee", BSini.GetINI(path, "user", "NAME", "none"))
            BSini.WriteINI(path, "Server", "Host", "example")
            Assert.Equal("example", BSini.GetINI(path, "Server", "Host", "none"))
            Assert.Equal("8080", BSini.GetINI(path, "Server", "Port", "none"))
            Assert.Equal("none", BSini.GetINI(path, "Server", "Missing", "none"))
            Assert.Equal("none", BSini.GetINI(path, "Missing", "Host", "none"))
            ' Port, written after [User], was placed under the existing [Server] section, and
            ' replacing Host kept its place. So writes edit the file in place rather than
            ' appending a new section.
            Assert.Equal({"[Server]", "Host=example", "Port=8080", "[User]", "Name=Ann Lee"}, File.ReadAllLines(path))
        Finally
            File.Delete(path)
        End Try
        ' A missing file gives the default rather than an error.
        Assert.Equal("none", BSini.GetINI(path, "Server", "Host", "none"))
    End Sub

    <Fact>
    Public Sub ConfigOverloadsUseConfigIniInTheStartupFolder()
        ' The four-argument GetINI with this path reads the same file that the two- and
        ' three-argument overloads use.
        Dim path As String = IO.Path.Combine(Application.StartupPath, "Config.ini")
        Try
            Assert.NotEqual(0L, BSini.WriteINI("App", "Theme", "dark"))
            Assert.Equal("dark", BSini.GetINI("App", "Theme"))
            Assert.Equal("dark", BSini.GetINI(path, "App", "Theme", ""))
            ' The two-argument GetINI falls back to an empty string when the key is absent.
            Assert.Equal("", BSini.GetINI("App", "Missing"))
        Finally
            File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub ValuesAreTrimmedAndAFileThatCannotBeWrittenGivesZero()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".ini")
        Try
            File.WriteAllText(path, "; note" & vbCrLf & " [ Box ] " & vbCrLf & "  Size =  12 by 4  " & vbCrLf)
            ' Lookup ignores the spaces and the case, and the value comes back trimmed: "  12 by 4
            ' " gives "12 by 4".
            Assert.Equal("12 by 4", BSini.GetINI(path, "box", "size", ""))
            BSini.WriteINI(path, "Box", "Colour", "red")
            ' The new key is added after the last line of its section, and the untouched lines
            ' keep their original spacing exactly.
            Assert.Equal({"; note", " [ Box ] ", "  Size =  12 by 4  ", "Colour=red"}, File.ReadAllLines(path))
        Finally
            File.Delete(path)
        End Try
        ' The folder named by path does not exist, so the file cannot be created, and the write
        ' returns 0.
        Assert.Equal(0L, BSini.WriteINI(IO.Path.Combine(path, "no", "such.ini"), "A", "B", "C"))
    End Sub
End Class
