''' <summary>
''' Covers the window's other sections: the trash can, backups, web book links, import, settings,
''' the board, the update check and the pages handed to the shell. Each test starts from a fresh
''' folder, either directly or through WithStickies. Several tests leave a section and come back, so
''' its list and count are built again from the files on disk. Relaunch is used where a setting
''' written to disk must be read back by a new start in the same folder.
''' </summary>
Public Class SectionTests
    ''' <summary>
    ''' Closes first, then selects the named sticky in the library list and trashes it.
    ''' </summary>
    Private Shared Sub Trash(main As Stickies_Main, name As String)
        Click(main, main.Menu_Main_cmdClose)
        main.List_Library.Text = name
        Click(main, main.Field_Library_bTrash)
    End Sub

    <Fact>
    Public Sub Job16_TrashCanListsPreviewsRestoresRemovesEmptiesAndSearches()
        Dim main = LibraryTests.WithStickies("A", "B")
        Trash(main, "A.rtf")
        Trash(main, "B.rtf")
        Click(main, main.Menu_Main_View_cmdTrash)
        ' The label counts the files now in the trash folder.
        Assert.Equal("Trash Can - 2 Stickies", main.Field_Trash.Text)
        main.List_Trash.Text = "A.rtf"
        ' Preview shows the trashed sticky's text in the balloon without restoring it.
        Click(main, main.Field_Trash_bPreview)
        Assert.Equal("Text of A", Balloon(main).TrimEnd())
        Click(main, main.Menu_Main_Edit_cmdSearch)
        Submit(main, "Z")
        Assert.Equal("Sticky Z.rtf Not Found", Balloon(main))
        ' Submitted again without reopening the search, after the not-found warning. A found name
        ' is selected in the trash list.
        Submit(main, "B")
        Assert.Equal("B.rtf", main.List_Trash.Text)
        ' Remove deletes the selected file from the trash, so only the other one is listed.
        Click(main, main.Field_Trash_bRemove)
        Assert.Equal(New String() {"A.rtf"}, main.List_Trash.Items.Cast(Of String)())
        ' Restore moves the sticky back, returns to the library and selects it there with its text
        ' intact.
        Click(main, main.Field_Trash_bRestore)
        Assert.Equal("Library", Current_Group)
        Assert.Equal("A.rtf", main.List_Library.Text)
        Assert.Equal("Text of A", Library("A.rtf").TrimEnd())
        Trash(main, "A.rtf")
        Click(main, main.Menu_Main_View_cmdTrash)
        ' Emptying deletes every trash file. Reopening the trash then shows the placeholder line.
        Click(main, main.Field_Trash_bEmpty)
        Assert.Empty(Directory.GetFiles(DataFile("Trash")))
        Click(main, main.Menu_Main_View_cmdTrash)
        Assert.Equal("> Trash Can Empty", main.List_Trash.Text)
    End Sub

    <Fact>
    Public Sub Job17_BackupsCreateListOpenRestoreRemoveExportFindAndCloseBack()
        Dim main = LibraryTests.WithStickies("Keep")
        ' Backup folders are named by the day in this form, so the test builds today's name the
        ' same way.
        Dim today = Date.Today.ToString("dd MMMM yyyy")
        Click(main, main.Menu_Main_View_cmdBackups)
        Assert.Equal("Backup Utility - 0 Backups", main.Field_Backups.Text)
        ' In the backups view, the main menu's Create takes a backup. Each library file is copied
        ' into a folder for today, and that folder opens showing its files.
        Click(main, main.Menu_Main_cmdCreate)
        Assert.Equal(File.ReadAllText(DataFile("Library/Keep.rtf")), File.ReadAllText(DataFile("Backups/" & today & "/Keep.rtf")))
        Assert.Equal(New String() {"Keep.rtf"}, main.List_Backups_Files.Items.Cast(Of String)())
        Assert.True(main.Field_Backups_pFiles.Visible)
        ' A second backup on the same day is refused.
        Click(main, main.Menu_Main_cmdCreate)
        Assert.StartsWith("A Backup has already been taken today", Balloon(main))

        Click(main, main.Menu_Main_cmdClose)
        Assert.Equal("", Current_Backup)
        ' Closing the open backup empties Current_Backup. The count, now one, uses the singular.
        Assert.Equal("Backup Utility - 1 Backup", main.Field_Backups.Text)
        ' Opens today's backup directly, which makes it the current backup.
        Click(main, main.Field_Backups_bToday)
        Assert.Equal(today, Current_Backup)
        Click(main, main.Menu_Main_Edit_cmdSearch)
        Submit(main, "Keep")
        Assert.Equal("Keep.rtf", main.List_Backups_Files.Text)
        ' Restoring copies the backed-up file into the library under a Restored_ prefix.
        Click(main, main.Field_Backups_bRestore)
        Assert.Equal("Text of Keep", Library("Restored_Keep.rtf").TrimEnd())
        ' Remove deletes the selected file from the backup folder.
        Click(main, main.Field_Backups_bRemove)
        Assert.False(File.Exists(DataFile("Backups/" & today & "/Keep.rtf")))

        Click(main, main.Field_Backups_bClose)
        ' Searching by date uses the calendar panel. Picking today selects its folder and shows
        ' its files.
        Click(main, main.Field_Backups_bSearch)
        Assert.True(main.Field_Input_pCalendar.Visible)
        main.Field_Input_tCalendar.Value = Date.Today
        Click(main, main.Field_Input_bSelect)
        Assert.Equal(today, main.List_Backups_Folders.Text)
        Assert.True(main.Field_Backups_pFiles.Visible)
        Click(main, main.Field_Input_bCancel)

        Dim target = Directory.CreateDirectory(Path.Combine(Environment.CurrentDirectory, "out")).FullName
        Answer(main, Sub(dialog) ChooseFolder(dialog, target))
        ' Export copies the whole day folder into the target as a folder of the same name.
        Click(main, main.Field_Backups_bExport)
        Assert.True(Directory.Exists(Path.Combine(target, today)))
        ' Delete removes the day folder, and the count drops back to zero.
        Click(main, main.Field_Backups_bDelete)
        Assert.False(Directory.Exists(DataFile("Backups/" & today)))
        Assert.Equal("Backup Utility - 0 Backups", main.Field_Backups.Text)
        Click(main, main.Menu_Main_cmdClose)
        Assert.Equal("Library", Current_Group)

        ' at start, a backup is taken only with AutoBackup on and stickies in the library
        File.WriteAllText(DataFile("Settings/AutoBackup.txt"), "0")
        ' Relaunch keeps the same folder, so the sticky is still in the library and the saved
        ' setting is read at start.
        Relaunch()
        Assert.False(Directory.Exists(DataFile("Backups/" & today)))
        File.WriteAllText(DataFile("Settings/AutoBackup.txt"), "1")
        Relaunch()
        Assert.True(File.Exists(DataFile("Backups/" & today & "/Keep.rtf")))
    End Sub

    <Fact>
    Public Sub Job18_WebBookAddEditDeleteOpen_AndLinksFromASticky()
        NewFolder()
        Dim main = Launch()
        Click(main, main.Menu_Main_View_cmdWebBooks)
        ' In the web book view, Create asks for a link in the input box. The first link is stored
        ' in its own numbered text file.
        Click(main, main.Menu_Main_cmdCreate)
        Submit(main, "http://example.org")
        Assert.Equal("http://example.org", File.ReadAllText(DataFile("WebBooks/Link 1.txt")))
        Assert.Equal("Web Book - 1 Link", main.Field_WebBooks.Text)
        ' Edit fills the input with the selected link, and submitting overwrites the same file and
        ' list entry.
        Click(main, main.Field_WebBooks_bEdit)
        Assert.Equal("http://example.org", main.Field_Input_tInput.Text)
        Submit(main, "www.example.net")
        Assert.Equal("www.example.net", File.ReadAllText(DataFile("WebBooks/Link 1.txt")))
        Assert.Equal("www.example.net", main.List_WebBooks.Text)
        ' opening a link is the shell's work, which Mono does not do: its refusal is warned about
        Click(main, main.Field_WebBooks_bOpen)
        Assert.StartsWith("Veldetia Stickies could not open the selected link", Balloon(main))
        ' Deleting the only link removes its file and brings back the placeholder line.
        Click(main, main.Field_WebBooks_bDelete)
        Assert.Empty(Directory.GetFiles(DataFile("WebBooks")))
        Assert.Equal("> No Links (double click me to add one)", main.List_WebBooks.Text)

        Click(main, main.Menu_Main_cmdClose)
        Click(main, main.Menu_Main_cmdCreate)
        main.Field_Sticky_Document.Text = "see www.example.com and http://example.org or https://example.net"
        ' With no selection in the sticky, adding to the web book is refused.
        Click(main, main.Field_Sticky_cmdWebBook)
        Assert.StartsWith("You have not selected a web link", Balloon(main))
        ' Selects characters 4 to 18, which is exactly the first link in the text.
        main.Field_Sticky_Document.Select(4, 15)
        Click(main, main.Field_Sticky_cmdWebBook)
        Assert.Equal("www.example.com", File.ReadAllText(DataFile("WebBooks/Link 1.txt")))
        ' Selects the third link, starting at 46 and 19 characters long. It is opened through the
        ' shell rather than stored.
        main.Field_Sticky_Document.Select(46, 19)
        Click(main, main.Field_Sticky_cmdLink)
        Assert.StartsWith("Veldetia Stickies could not open the selected link", Balloon(main))
        ' Selects the second link, starting at 24 and 18 characters long, and adds it as a second
        ' entry.
        main.Field_Sticky_Document.Select(24, 18)
        Click(main, main.Field_Sticky_cmdWebBook)

        ' every new link, from a sticky or after a delete, has a file of its own
        Click(main, main.Menu_Main_View_cmdWebBooks)
        Assert.Equal("Web Book - 2 Links", main.Field_WebBooks.Text)
        main.List_WebBooks.Text = "www.example.com"
        ' The first link is deleted and a new one added. The count stays two, and the two files
        ' hold different links, so the new link did not overwrite the remaining one.
        Click(main, main.Field_WebBooks_bDelete)
        Click(main, main.Menu_Main_cmdCreate)
        Submit(main, "http://example.net")
        Assert.Equal("Web Book - 2 Links", main.Field_WebBooks.Text)
        Assert.Equal({"http://example.net", "http://example.org"}, Directory.GetFiles(DataFile("WebBooks")).Select(Function(link) File.ReadAllText(link)).OrderBy(Function(link) link))
    End Sub

    <Fact>
    Public Sub WebBookLinks_NeedHttpOrWwwInEitherCase()
        NewFolder()
        Dim main = Launch()
        Click(main, main.Menu_Main_View_cmdWebBooks)
        ' Each candidate is offered in turn. Only one that begins with http, https or www in any
        ' letter case is accepted.
        For Each link In {"ftp://example.org", "http://a.example", "HTTP://B.EXAMPLE", "www.c.example", "WWW.D.EXAMPLE", "https://e.example"}
            Click(main, main.Menu_Main_cmdCreate)
            Submit(main, link)
            ' A refused link leaves the input open, so it is cancelled before the next Create.
            If Flag_InputStatus Then Click(main, main.Field_Input_bCancel)
        Next
        ' The one beginning with ftp is the only link missing. The ordinal sort puts the
        ' upper-case entries first.
        Assert.Equal({"HTTP://B.EXAMPLE", "WWW.D.EXAMPLE", "http://a.example", "https://e.example", "www.c.example"}, main.List_WebBooks.Items.Cast(Of String)().OrderBy(Function(link) link, StringComparer.Ordinal))
    End Sub

    <Fact>
    Public Sub Job19_ImportQueuesRemovesResetsAndStarts_NamingEachFile_FailuresStay()
        NewFolder()
        Dim main = Launch()
        Dim folder = Environment.CurrentDirectory
        Dim rtf = Path.Combine(folder, "a.rtf"), text = Path.Combine(folder, "b.txt"), other = Path.Combine(folder, "c.txt")
        ' The first file is a minimal RTF document, and the other two are plain text.
        File.WriteAllText(rtf, "{\rtf1 rich words}")
        File.WriteAllText(text, "plain words")
        File.WriteAllText(other, "other words")
        Click(main, main.Menu_Main_File_cmdImport)
        ' Start is disabled while the queue is empty.
        Assert.False(main.Field_Import_bStart.Enabled)
        For Each file In {rtf, text, other}
            ' Each add opens a modal file dialog, so each answer is queued just before its click.
            Answer(main, Sub(dialog) ChooseFile(dialog, file))
            Click(main, main.Field_Import_bAdd)
        Next
        Assert.Equal("Import Stickies: 3 Files In Queue", main.Field_Import.Text)
        ' The queue lists full paths, so the third file is selected and removed by its path.
        main.List_Import.Text = other
        Click(main, main.Field_Import_bRemove)
        Assert.Equal("Import Stickies: 2 Files In Queue", main.Field_Import.Text)

        Dim names As New Queue(Of String)({"Rich", "Plain"})
        Dim name As Action(Of Form) = Sub(prompt)
                                          ' Each file being imported asks for a name in its own
                                          ' prompt. While more than one name is left, the reply
                                          ' queues the next reply before answering. With two
                                          ' names, the first reply arms the second and the second
                                          ' arms nothing.
                                          If names.Count > 1 Then Answer(main, name)
                                          Find(Of TextBox)(prompt).Text = names.Dequeue()
                                          Press(prompt, "OK")
                                      End Sub
        Answer(main, name)
        Click(main, main.Field_Import_bStart)
        ' The RTF file is read as rich text and the plain file as text, each saved under its given
        ' name.
        Assert.Equal("rich words", Library("Rich.rtf").TrimEnd())
        Assert.Equal("plain words", Library("Plain.rtf").TrimEnd())
        Assert.Equal("Library", Current_Group)

        Click(main, main.Menu_Main_File_cmdImport)
        Answer(main, Sub(dialog) ChooseFile(dialog, rtf))
        Click(main, main.Field_Import_bAdd)
        ' The name given is already in the library, so this import fails.
        Answer(main, Sub(prompt)
                         Find(Of TextBox)(prompt).Text = "Rich"
                         Press(prompt, "OK")
                     End Sub)
        Click(main, main.Field_Import_bStart)
        Assert.StartsWith("There were some errors", Balloon(main))
        ' The failed file stays in the queue, and the count of one uses the singular.
        Assert.Equal("Import Stickies: 1 File In Queue", main.Field_Import.Text)
        ' Reset clears the queue, including the failed file.
        Click(main, main.Field_Import_bReset)
        Assert.Equal("Import Stickies: No Files In Queue", main.Field_Import.Text)
    End Sub

    <Fact>
    Public Sub Job20_SettingsShowWhatIsSaved_SaveWritesEachChange()
        NewFolder()
        Dim main = Launch()
        Click(main, main.Menu_Main_View_cmdSettings)
        ' Five switches matched by position with the five settings files.
        Dim switches = {main.Field_Settings_bAutoSaving, main.Field_Settings_bAutoBackup, main.Field_Settings_bInFront, main.Field_Settings_bStartup, main.Field_Settings_cmdUpdate}
        Dim files = {"AutoSave", "AutoBackup", "InFront", "Startup", "Update"}
        ' A fresh install starts with every switch on.
        Assert.All(switches, Sub(box) Assert.True(box.Checked))
        For Each box In switches
            box.Checked = False
        Next
        Click(main, main.Menu_Main_cmdSave)
        ' Saving writes 0 into each setting's file for an unchecked switch.
        Assert.All(files, Sub(name) Assert.Equal("0", File.ReadAllText(DataFile("Settings/" & name & ".txt"))))
        Assert.Null(StartTests.RunKey().GetValue("Veldetia Stickies"))
        ' With keep-in-front off, the window is no longer topmost.
        Assert.False(main.TopMost)

        main = Relaunch()
        Click(main, main.Menu_Main_View_cmdSettings)
        ' The relaunch reads the saved settings back, so every switch starts unchecked.
        Assert.All(switches, Sub(box) Assert.False(box.Checked))
        main.Field_Settings_bInFront.Checked = True
        main.Field_Settings_bStartup.Checked = True
        main.Field_Settings_bSecuritySwitch.Checked = True
        main.Field_Settings_tPassword.Text = "pw"
        Click(main, main.Menu_Main_File_cmdSave)
        Assert.Equal("1", File.ReadAllText(DataFile("Settings/InFront.txt")))
        Assert.True(main.TopMost)
        Assert.NotNull(StartTests.RunKey().GetValue("Veldetia Stickies"))
        ' With the security switch on, the typed password is saved to its file.
        Assert.Equal("pw", File.ReadAllText(DataFile("Control/Password.txt")))

        Click(main, main.Menu_Main_View_cmdSettings)
        ' Turning security off empties both the password file and the password held in the module.
        main.Field_Settings_bSecuritySwitch.Checked = False
        Click(main, main.Menu_Main_cmdSave)
        Assert.Equal("", File.ReadAllText(DataFile("Control/Password.txt")))
        Assert.Equal("", Security_Password)
    End Sub

    <Fact>
    Public Sub Job22_BoardAddShowsTheSticky_WrapEditRemove_AndAGoneFileIsCleared()
        Dim main = LibraryTests.WithStickies("Pin")
        Click(main, main.Menu_Main_View_cmdBoard)
        ' Empty board slots show their placeholder images.
        Assert.All({main.Field_Board_img1, main.Field_Board_img2, main.Field_Board_img6}, Sub(placeholder) Assert.True(placeholder.Visible))
        ' A right mouse-down on the second slot makes it the slot the board menu acts on. Both the
        ' later add and the later remove touch that slot's file.
        Run(main, "Field_Board_img2_MouseDown", Nothing, New MouseEventArgs(MouseButtons.Right, 1, 2, 2, 0))
        Click(main, main.Field_Board_cmdAdd)
        ' The add panel's list offers the library's stickies by file name.
        Assert.Contains("Pin.rtf", main.Field_Input_Board_txtSticky.Items.Cast(Of String)())
        main.Field_Input_Board_txtSticky.Text = "Pin.rtf"
        Click(main, main.Field_Input_bSelect)
        ' The slot's file stores the chosen sticky's path. The slot shows its text in place of the
        ' placeholder.
        Assert.Equal("C:/Veldetia/Stickies/Library/Pin.rtf", File.ReadAllText(DataFile("Board/2.txt")))
        Assert.Equal("Text of Pin", main.Field_Board_txt2.Text.TrimEnd())
        Assert.False(main.Field_Board_img2.Visible)
        Click(main, main.Field_Board_cmdWrap)
        Assert.False(main.Field_Board_txt2.WordWrap)
        ' Edit opens the pinned sticky in the editor as the current sticky.
        Click(main, main.Field_Board_cmdEdit)
        Assert.Equal("Sticky", Current_Group)
        Assert.Equal("Pin.rtf", Current_Sticky)

        Click(main, main.Menu_Main_View_cmdBoard)
        ' Remove empties the slot's file and shows the placeholder again.
        Click(main, main.Field_Board_cmdRemove)
        Assert.Equal("", File.ReadAllText(DataFile("Board/2.txt")))
        Assert.True(main.Field_Board_img2.Visible)

        ' Slot 3 is pointed at a sticky that does not exist. Showing the board again clears that
        ' slot's file.
        File.WriteAllText(DataFile("Board/3.txt"), "C:/Veldetia/Stickies/Library/Gone.rtf")
        Click(main, main.Menu_Main_cmdClose)
        Click(main, main.Menu_Main_View_cmdBoard)
        Assert.Equal("", File.ReadAllText(DataFile("Board/3.txt")))
        Assert.True(main.Field_Board_img3.Visible)
    End Sub

    <Fact>
    Public Sub Job24_UpdateCheckLoadsThePage_AndReportsFromItsTitle()
        NewFolder()
        Dim main = Launch()
        Click(main, main.Menu_Main_View_cmdSettings)
        ' Starts the check, which loads the update page into the settings browser.
        Click(main, main.Field_Settings_Update_cmdUpdate)
        ' Mono's WebBrowser has no engine, so the page never completes: its completion with no
        ' page title is what an offline check hears
        Run(main, "Field_Settings_Update_Browser_DocumentCompleted", main.Field_Settings_Update_Browser, New WebBrowserDocumentCompletedEventArgs(Nothing))
        ' A completed load with no page title produces the offline warning.
        Assert.Equal("You need to be connected to the internet to check for updates!", Balloon(main))
    End Sub

    <Fact>
    Public Sub Job25_FeedbackAndDonationHandTheirPagesToTheShell()
        NewFolder()
        Dim main = Launch()
        ' the shell's open verb does not run under Mono: the hand-off is made and refused
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() main.Menu_Main_View_cmdFeedback.PerformClick())
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() main.Menu_Main_View_cmdDonation.PerformClick())
    End Sub
End Class
