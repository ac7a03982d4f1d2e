''' <summary>
''' Checks the sticky library: listing and counting, saving under checked names, opening with save
''' and autosave, search, rename, clone, export, print and trash. WithStickies builds the usual
''' start by creating and saving each named sticky through the same menus and name prompt a user
''' would, which leaves one .rtf file per name. Results are read from the window's lists and labels,
''' from the balloon text, or from the files through DataFile and Library.
''' </summary>
Public Class LibraryTests
    ''' <summary>A started program whose library holds the given stickies, each with its own text.</summary>
    Public Shared Function WithStickies(ParamArray names As String()) As Stickies_Main
        ' Starts from a new folder, so the library holds only the stickies made here.
        NewFolder()
        Dim main = Launch()
        For Each name In names
            Click(main, main.Menu_Main_cmdCreate)
            main.Field_Sticky_Document.Text = "Text of " & name
            ' Saving an unnamed sticky opens the name prompt. The submitted name is stored with an
            ' .rtf extension.
            Click(main, main.Menu_Main_cmdSave)
            Submit(main, name)
        Next
        Return main
    End Function

    <Fact>
    Public Sub Job03_LibraryListsStickiesWithCount_EmptyShowsPlaceholderThatStartsASticky()
        NewFolder()
        Dim main = Launch()
        Assert.Equal("Sticky Library - 0 Stickies", main.Field_Library.Text)
        Assert.Equal("> Library Empty (double click me to add a Sticky)", main.List_Library.Text)
        ' Calls the handler directly with a left double click. On the placeholder, this opens a
        ' new sticky.
        DoubleClick(main, "List_Library_MouseDoubleClick")
        Assert.Equal("Sticky", Current_Group)

        ' WithStickies starts a fresh folder and disposes the earlier forms, so main must be
        ' replaced by the new window.
        main = WithStickies("One", "Two")
        Assert.Equal("Sticky Library - 2 Stickies", main.Field_Library.Text)
        Assert.Equal({"One.rtf", "Two.rtf"}, main.List_Library.Items.Cast(Of String)().OrderBy(Function(n) n))

        ' a library folder that cannot be read leaves the list empty rather than reading it forever
        Directory.Delete(DataFile("Library"), True)
        ' A plain file now stands where the library folder was, so listing that folder fails.
        File.WriteAllText(DataFile("Library"), "")
        ' Going to the trash and closing back makes the library list be built again from the
        ' broken folder.
        Click(main, main.Menu_Main_View_cmdTrash)
        Click(main, main.Menu_Main_cmdClose)
        Assert.Equal("Library", Current_Group)
        Assert.Empty(main.List_Library.Items)
    End Sub

    <Fact>
    Public Sub Job04_CreateThenSaveAsWritesTheStickyAndSelectsIt()
        NewFolder()
        Dim main = Launch()
        Click(main, main.Menu_Main_File_cmdCreate)
        Assert.Equal("Sticky", Current_Group)
        Assert.Equal("", main.Field_Sticky_Document.Text)
        main.Field_Sticky_Document.Text = "shopping list"
        ' The sticky has no name yet, so Save asks for one in the input box instead of writing.
        Click(main, main.Menu_Main_File_cmdSave)
        Assert.Equal("Save New Sticky", Current_InputPurpose)
        Submit(main, "Shopping")
        Assert.Contains("shopping list", Library("Shopping.rtf"))
        Assert.Equal("Library", Current_Group)
        Assert.Equal("Shopping.rtf", main.List_Library.Text)
    End Sub

    <Fact>
    Public Sub SaveAsAndRename_RefuseAnEmptyName_ThreeDots_AndANameInTheLibrary()
        Dim main = WithStickies("Taken", "Other")
        Click(main, main.Menu_Main_cmdCreate)
        main.Field_Sticky_Document.Text = "new"
        Click(main, main.Field_Sticky_cmdSaveAs)
        ' Each of three names must be refused: empty, one with three dots, and one already taken.
        ' Nothing is written, so the library still has two files.
        Refused(main, "", "Sticky Name ...", "Taken")
        Assert.Equal("Sticky", Current_Group)
        Assert.Equal(2, Directory.GetFiles(DataFile("Library")).Length)

        Click(main, main.Menu_Main_cmdClose)
        Click(main, main.Menu_Main_cmdClose)
        ' Setting a list box's Text selects the item with that text.
        main.List_Library.Text = "Other.rtf"
        Click(main, main.Field_Library_bRename)
        Refused(main, "", "a...b", "Taken")
        Assert.True(File.Exists(DataFile("Library/Other.rtf")))
    End Sub

    ''' <summary>Each name, submitted in the name prompt, is refused with its warning.</summary>
    Private Shared Sub Refused(main As Stickies_Main, ParamArray names As String())
        For Each name In names
            ' Cleared first, so the warning that is checked comes from this submit and not from an
            ' earlier one.
            main.Taskbar.BalloonTipText = ""
            Submit(main, name)
            ' The taken name expects the clash warning. Any other name expects the validity
            ' warning.
            Assert.Contains(If(name = "Taken", "already exists", "Valid Sticky Name"), Balloon(main))
        Next
    End Sub

    <Fact>
    Public Sub Job05_OpenEditSave_AndAutoSaveOnLeavingOnlyWhenOn()
        Dim main = WithStickies("Diary")
        main.List_Library.Text = "Diary.rtf"
        Click(main, main.Field_Library_bOpen)
        Assert.Equal("Text of Diary", main.Field_Sticky_Document.Text.TrimEnd())
        Assert.Equal("Current Sticky - Diary.rtf", main.Field_Sticky.Text)
        Type(main, " saved")
        ' With nothing selected, this button warns and sets a warning icon. The Info icon checked
        ' after the save then shows that the save itself set it.
        Click(main, main.Field_Sticky_cmdWebBook)
        Assert.Equal(ToolTipIcon.Warning, main.Taskbar.BalloonTipIcon)
        Click(main, main.Menu_Main_cmdSave)
        Assert.EndsWith(" saved", Library("Diary.rtf").TrimEnd())
        Assert.Equal(ToolTipIcon.Info, main.Taskbar.BalloonTipIcon)

        Type(main, " autosaved")
        ' Autosave is on here, so closing the edited sticky writes it and reports this in the
        ' balloon.
        Click(main, main.Menu_Main_cmdClose)
        Assert.EndsWith(" saved autosaved", Library("Diary.rtf").TrimEnd())
        Assert.Equal("Sticky: Diary.rtf Autosaved", Balloon(main))

        ' Switches the module flag off directly. Closing then leaves the file as it was last
        ' saved.
        Flag_AutoSave = False
        main.List_Library.Text = "Diary.rtf"
        Click(main, main.Menu_Main_cmdOpen)
        Type(main, " lost")
        Click(main, main.Menu_Main_cmdClose)
        Assert.DoesNotContain("lost", Library("Diary.rtf"))
    End Sub

    <Fact>
    Public Sub Job10_LibrarySearchSelectsTheSticky_OrWarnsNotFound()
        Dim main = WithStickies("Alpha", "Beta")
        Click(main, main.Menu_Main_Edit_cmdSearch)
        Submit(main, "Beta")
        Assert.Equal("Beta.rtf", main.List_Library.Text)
        Click(main, main.Menu_Main_Edit_cmdSearch)
        Submit(main, "Gamma")
        ' The not-found warning names the search text with .rtf added.
        Assert.Equal("Sticky Gamma.rtf Not Found", Balloon(main))
    End Sub

    <Fact>
    Public Sub Job11_RenameFromCutAndContextMenu()
        Dim main = WithStickies("Old")
        main.List_Library.Text = "Old.rtf"
        ' In the library, Edit Cut renames the selected sticky through the name prompt. The file
        ' moves, keeps its text and stays selected.
        Click(main, main.Menu_Main_Edit_cmdCut)
        Submit(main, "New")
        Assert.False(File.Exists(DataFile("Library/Old.rtf")))
        Assert.Equal("Text of Old", Library("New.rtf").TrimEnd())
        Assert.Equal("New.rtf", main.List_Library.Text)
        Click(main, main.Field_Library_bRename)
        Submit(main, "Newer")
        Assert.True(File.Exists(DataFile("Library/Newer.rtf")))
    End Sub

    <Fact>
    Public Sub Job12_CloneCopiesAsClonedAndSelectsIt()
        Dim main = WithStickies("Plan")
        main.List_Library.Text = "Plan.rtf"
        ' The clone is a copy under the same name with a Cloned_ prefix, and it becomes the
        ' selection.
        Click(main, main.Field_Library_bClone)
        Assert.Equal(Library("Plan.rtf"), Library("Cloned_Plan.rtf"))
        Assert.Equal("Cloned_Plan.rtf", main.List_Library.Text)
    End Sub

    <Fact>
    Public Sub Job13_ExportCopiesTheStickyToTheChosenFolder()
        Dim main = WithStickies("Trip")
        Dim target = Directory.CreateDirectory(Path.Combine(Environment.CurrentDirectory, "out")).FullName
        main.List_Library.Text = "Trip.rtf"
        ' The folder dialog runs modally inside the click, so its answer is queued first.
        ' ChooseFolder then walks the tree down to the target.
        Answer(main, Sub(dialog) ChooseFolder(dialog, target))
        Click(main, main.Field_Library_bExport)
        Assert.Equal(File.ReadAllText(DataFile("Library/Trip.rtf")), File.ReadAllText(Path.Combine(target, "Trip.rtf")))
        Assert.Equal("Sticky Exported Successfully", Balloon(main))
    End Sub

    <Fact>
    Public Sub Job14_PrintHandsTheStickyToTheShell_OrAsksForOne()
        Dim main = WithStickies("Memo")
        main.List_Library.Text = "Memo.rtf"
        Click(main, main.Field_Library_bPrint)
        ' the shell's print verb does not run under Mono: the hand-off was made and failed
        Assert.StartsWith("Print Failed", Balloon(main))
        ' A new sticky that was never saved has no file, so printing it is refused.
        Click(main, main.Menu_Main_cmdCreate)
        Click(main, main.Field_Sticky_cmdPrint)
        Assert.Equal("Please save this Sticky before attempting to print", Balloon(main))

        ' With no names, the library is empty and nothing is selected to print.
        main = WithStickies()
        Click(main, main.Field_Library_bPrint)
        Assert.Equal("Please Select a Sticky to Print and Try Again", Balloon(main))
    End Sub

    <Fact>
    Public Sub Job15_TrashMovesTheSticky_AClashGetsANumberedName()
        Dim main = WithStickies("Junk")
        main.List_Library.Text = "Junk.rtf"
        Click(main, main.Field_Library_bTrash)
        Assert.True(File.Exists(DataFile("Trash/Junk.rtf")))
        Assert.False(File.Exists(DataFile("Library/Junk.rtf")))

        ' A second sticky with the same name is saved and then trashed from the sticky view. The
        ' trash already holds that name, so this copy gets a 1_ prefix and the window returns to
        ' the library.
        Click(main, main.Menu_Main_cmdCreate)
        main.Field_Sticky_Document.Text = "again"
        Click(main, main.Menu_Main_cmdSave)
        Submit(main, "Junk")
        main.List_Library.Text = "Junk.rtf"
        Click(main, main.Menu_Main_cmdOpen)
        Click(main, main.Field_Sticky_cmdTrash)
        Assert.Equal("Library", Current_Group)
        Assert.True(File.Exists(DataFile("Trash/1_Junk.rtf")))
        Assert.Empty(Directory.GetFiles(DataFile("Library")))

        ' a sticky whose file has gone is warned about, and nothing lands in the trash
        main = WithStickies("Gone")
        ' The file is deleted behind the list, which still has the name selected when trash is
        ' pressed.
        File.Delete(DataFile("Library/Gone.rtf"))
        Click(main, main.Field_Library_bTrash)
        Assert.Equal("Error Occured, please try again...", Balloon(main))
        Assert.Empty(Directory.GetFiles(DataFile("Trash")))
    End Sub
End Class
