''' <summary>
''' Drives the program's start and main window through shared test helpers, each test beginning from
''' a fresh data folder and then checking files under it, the current user's startup Run key, shared
''' state such as Current_Group and the flags, and control properties. The tests cover a first
''' install against later launches, upgrades from older version files, password locking, the tray
''' icon and its menu, opacity stepping on the window surface, and which section and File and Edit
''' commands each menu choice brings up. Later launches inside one test use Relaunch, and the usage
''' count carries over between launches.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Job01_FirstLaunchInstallsAndOpensLibrary_LaterLaunchCountsUsageAndHides()
        NewFolder()
        ' Removing the startup value first, with no error if it is absent, means the registry
        ' assertion below can only pass if the launch itself registered the program.
        RunKey(True).DeleteValue("Veldetia Stickies", False)
        Dim main = Launch()
        Assert.Equal("5.2.0", File.ReadAllText(DataFile("Control/Version.txt")))
        For Each name In {"Control", "Settings", "Library", "Backups", "Trash", "WebBooks"}
            Assert.True(Directory.Exists(DataFile(name)), name)
        Next
        ' Slots 1 through 6 each need their own board file, so the loop checks Board/1.txt to
        ' Board/6.txt.
        For slot = 1 To 6
            Assert.True(File.Exists(DataFile("Board/" & slot & ".txt")))
        Next
        Assert.True(main.Visible)
        Assert.Equal("Library", Current_Group)
        Assert.Equal(0, main.Field_Library.Left)
        Assert.StartsWith("Welcome to Veldetia Stickies", Balloon(main))
        Assert.NotNull(RunKey().GetValue("Veldetia Stickies"))
        ' The count read here is the baseline, and the next launch must raise it by exactly one.
        Dim usage = CInt(File.ReadAllText(DataFile("Control/Usage.txt")))

        main = Relaunch()
        Assert.Equal(usage + 1, CInt(File.ReadAllText(DataFile("Control/Usage.txt"))))
        ' Unlike the first install, a later launch leaves the window hidden and AutoSave on.
        Assert.False(main.Visible)
        Assert.True(Flag_AutoSave)

        ' a data folder that cannot be written is reported once, and the start ends there
        NewFolder()
        File.WriteAllText("C:", "")
        ' Each failure box is counted and answered with OK, so exactly one report and no version
        ' file together show the start stopped before installing.
        Dim reports = 0
        Answer(main, Sub(box)
                         reports += 1
                         Press(box, "OK")
                     End Sub)
        Launch()
        Assert.Equal(1, reports)
        Assert.False(File.Exists(DataFile("Control/Version.txt")))
    End Sub

    ''' <summary>
    ''' Opens the current user's Run key read-only unless writable is True, and the registry API
    ''' returns Nothing if that key does not exist.
    ''' </summary>
    Public Shared Function RunKey(Optional writable As Boolean = False) As Microsoft.Win32.RegistryKey
        Return Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", writable)
    End Function

    <Fact>
    Public Sub Job02_UpgradesEachOldVersionTo520_KeepingStickies_AndReinstallsAnyOther()
        ' Each pass seeds the same old data with a different version string, and 3.9.9 is the one
        ' string the test expects to reinstall instead of upgrade.
        For Each version In {"4.0.0", "4.1.0", "5.0.0", "5.1.0", "3.9.9"}
            NewFolder()
            For Each folder In {"Control", "Settings", "Library"}
                Directory.CreateDirectory(DataFile(folder))
            Next
            File.WriteAllText(DataFile("Control/Version.txt"), version)
            ' Both switches start off so the assertions below can tell which ones the upgrade
            ' turned on.
            File.WriteAllText(DataFile("Settings/AutoSave.txt"), "0")
            File.WriteAllText(DataFile("Settings/Update.txt"), "0")
            File.WriteAllText(DataFile("Library/Old.rtf"), "{\rtf1 old}")
            Dim main = Launch()
            Assert.Equal("5.2.0", File.ReadAllText(DataFile("Control/Version.txt")))
            Assert.True(main.Visible, version)
            Assert.True(File.Exists(DataFile("Board/6.txt")), version)
            ' any other version reinstalls: the library starts empty
            Assert.Equal(version <> "3.9.9", File.Exists(DataFile("Library/Old.rtf")))
            ' before 5 the settings are rebuilt with every switch on; 5.0.0 gains the Update switch on
            Assert.Equal(If(version.StartsWith("5"), "0", "1"), File.ReadAllText(DataFile("Settings/AutoSave.txt")))
            ' Traced: 5.1.0 keeps AutoSave 0 and Update 0, 5.0.0 keeps AutoSave 0 while Update
            ' becomes 1, and 4.0.0, 4.1.0 and 3.9.9 end with both set to 1.
            Assert.Equal(If(version = "5.1.0", "0", "1"), File.ReadAllText(DataFile("Settings/Update.txt")))
        Next
    End Sub

    <Fact>
    Public Sub Job21_APasswordStartsOnSecurity_TheRightOneUnlocks_AWrongOneWarns()
        NewFolder()
        Dim main = Launch()
        Click(main, main.Menu_Main_View_cmdSettings)
        main.Field_Settings_bSecuritySwitch.Checked = True
        main.Field_Settings_tPassword.Text = "secret"
        Click(main, main.Menu_Main_cmdSave)
        ' Saving with the security switch on writes the password text unchanged to
        ' Control/Password.txt.
        Assert.Equal("secret", File.ReadAllText(DataFile("Control/Password.txt")))

        main = Relaunch()
        Assert.Equal("Security", Current_Group)
        ' Showing the window from the tray while locked still leaves the main menu disabled.
        DoubleClick(main, "Taskbar_MouseDoubleClick")
        Assert.False(main.Menu_Main.Enabled)
        main.Field_Security_tInput.Text = "guess"
        Click(main, main.Field_Security_cmdSubmit)
        Assert.Equal("Incorrect Password, Please Try Again...", Balloon(main))
        Assert.Equal("Security", Current_Group)
        main.Field_Security_tInput.Text = "secret"
        ' Pressing Enter, character 13, in the input box unlocks the same way as the Submit
        ' button, and Settle runs before the group is checked.
        Run(main, "Field_Security_tInput_KeyPress", main.Field_Security_tInput, New KeyPressEventArgs(ChrW(13)))
        Settle(main)
        Assert.Equal("Library", Current_Group)

        ' The tray Lock command returns to Security and sets Flag_Locked, and the right password
        ' then re-enables the menu.
        Click(main, main.Field_Taskbar_cmdLock)
        Assert.Equal("Security", Current_Group)
        Assert.True(Flag_Locked)
        main.Field_Security_tInput.Text = "secret"
        Click(main, main.Field_Security_cmdSubmit)
        Assert.Equal("Library", Current_Group)
        Assert.True(main.Menu_Main.Enabled)
    End Sub

    <Fact>
    Public Sub Job23_TrayDoubleClickShowsAndHides_ItsMenuHomeCreateOpenLockExit()
        NewFolder()
        Dim main = Launch()
        DoubleClick(main, "Taskbar_MouseDoubleClick")
        Assert.False(main.Visible)
        DoubleClick(main, "Taskbar_MouseDoubleClick")
        Assert.True(main.Visible)
        Click(main, main.Field_Taskbar_cmdCreate)
        Assert.Equal("Sticky", Current_Group)
        Click(main, main.Field_Taskbar_cmdOpen)
        Assert.Equal("Library", Current_Group)
        main.Hide()
        Click(main, main.Field_Taskbar_cmdHome)
        Assert.True(main.Visible)
        ' With no password set, opening the tray menu disables Lock, and once a password is set
        ' the next opening enables it.
        Run(main, "Context_Taskbar_Opening", Nothing, New ComponentModel.CancelEventArgs())
        Assert.False(main.Field_Taskbar_cmdLock.Enabled)
        Security_Password = "set"
        Run(main, "Context_Taskbar_Opening", Nothing, New ComponentModel.CancelEventArgs())
        Assert.True(main.Field_Taskbar_cmdLock.Enabled)
        Click(main, main.Field_Taskbar_cmdExit)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub Job26_ClickingTheWindowSurfaceStepsItsOpacity()
        NewFolder()
        Dim main = Launch()
        ' Each left click lowers opacity by a quarter, and the click after 0.25 wraps back to 1.0,
        ' with equality checked to two decimal places.
        For Each expected In {0.75, 0.5, 0.25, 1.0}
            Run(main, "Stickies_Main_MouseClick", main, New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
            Assert.Equal(expected, main.Opacity, 2)
        Next
    End Sub

    <Fact>
    Public Sub Job28_ViewAndFileMenusReachEachSection_WithTheirCommands_CloseStepsBackThenHides()
        NewFolder()
        Dim main = Launch()
        ' Create, Open, Save and Search as Graphics_SwitchInterfaces enables them
        Dim sections = New Dictionary(Of ToolStripItem, String) From {
            {main.Menu_Main_View_cmdWebBooks, "WebBooks TTFF"}, {main.Menu_Main_View_cmdBoard, "Board FFFF"},
            {main.Menu_Main_View_cmdBackups, "Backups TTFT"}, {main.Menu_Main_View_cmdTrash, "Trash FTFT"},
            {main.Menu_Main_View_cmdSettings, "Settings FFTF"}, {main.Menu_Main_File_cmdImport, "Import TFFF"},
            {main.Menu_Main_cmdClose, "Library TTFT"}, {main.Menu_Main_File_cmdCreate, "Sticky TTTT"}}
        ' Each value holds the expected group and four letters for Create, Open, Save and Search
        ' in that order, T meaning enabled, so "Trash FTFT" has only Create and Search enabled.
        For Each item In sections
            Click(main, item.Key)
            Dim commands = String.Concat({main.Menu_Main_File_cmdCreate, main.Menu_Main_File_cmdOpen, main.Menu_Main_File_cmdSave, main.Menu_Main_Edit_cmdSearch}.Select(Function(command) If(command.Enabled, "T", "F")))
            Assert.Equal(item.Value, Current_Group & " " & commands)
            ' The active section's panel must end at Left 0 after the click.
            Assert.Equal(0, main.Field.Controls("Field_" & Current_Group).Left)
        Next
        ' a section picked while a slide is still running: every panel still comes to rest
        main.Menu_Main_View_cmdTrash.PerformClick()
        Run(main, "Graphics_Tick", Nothing, EventArgs.Empty)
        Click(main, main.Menu_Main_View_cmdSettings)
        ' Apart from Field_Input, every panel other than Field_Settings must rest at Left 320, so
        ' no panel is left partway through its slide.
        Assert.Equal({"Field_Settings"}, main.Field.Controls.Cast(Of Control)().Where(Function(panel) panel IsNot main.Field_Input AndAlso panel.Left <> 320).Select(Function(panel) panel.Name))
        Click(main, main.Menu_Main_cmdClose)
        Assert.Equal("Library", Current_Group)
        ' Close steps back to Library from another section, and closing again from Library hides
        ' the window.
        Click(main, main.Menu_Main_cmdClose)
        Assert.False(main.Visible)
        DoubleClick(main, "Taskbar_MouseDoubleClick")
        ' Exit from the File menu leaves the window hidden.
        Click(main, main.Menu_Main_File_cmdExit)
        Assert.False(main.Visible)
    End Sub
End Class
