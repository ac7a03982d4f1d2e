Public Class StartTests
    <Fact>
    Public Sub Job01_FirstLaunchInstallsAndOpensLibrary_LaterLaunchCountsUsageAndHides()
        NewFolder()
        Dim main = Launch()
        Assert.Equal("5.2.0", File.ReadAllText(DataFile("Control/Version.txt")))
        For Each name In {"Control", "Settings", "Library", "Backups", "Trash", "WebBooks"}
            Assert.True(Directory.Exists(DataFile(name)), name)
        Next
        For slot = 1 To 6
            Assert.True(File.Exists(DataFile("Board/" & slot & ".txt")))
        Next
        Assert.True(main.Visible)
        Assert.Equal("Library", Current_Group)
        Assert.Equal(0, main.Field_Library.Left)
        Assert.StartsWith("Welcome to Veldetia Stickies", Balloon(main))
        Dim usage = CInt(File.ReadAllText(DataFile("Control/Usage.txt")))

        ' a later launch: a new process has the module state it started with
        Dim folder = Environment.CurrentDirectory
        NewFolder()
        Environment.CurrentDirectory = folder
        main = Launch()
        Assert.Equal(usage + 1, CInt(File.ReadAllText(DataFile("Control/Usage.txt"))))
        Assert.False(main.Visible)
        Assert.True(Flag_AutoSave)
    End Sub
End Class
