' Fills each panel of the main form from folders and small text files on disk, and connects the
' form's menus, toolbar, context menu and panel buttons to the routines that act on them.
' oList_Refresh does the filling, keyed by a panel name. For each list panel it clears the list,
' reads the matching folder, stores the item count in a shared counter, and sets a header with
' singular or plural wording. When the list is empty it adds a placeholder line that begins with
' ">". The double-click handlers test for that ">" to tell a placeholder from a real item, so the
' two must change together. The backups panel keeps its view in Current_Backup: empty shows backup
' folders, a folder name shows that folder's files.
Imports System.IO

Partial Public Class Stickies_Main
    Inherits System.Windows.Forms.Form

#Region "Lists"

    ''' <summary>
    ''' Refreshes the one panel named by WhichList. A key that matches no Case leaves everything
    ''' unchanged. Each list branch clears its list before adding, so calling this repeatedly never
    ''' duplicates entries.
    ''' </summary>
    Private Sub oList_Refresh(ByVal WhichList As String)
        Select Case WhichList
            Case "Library"
                Try
                    ' Clearing first also drops any earlier placeholder, so the count taken below
                    ' covers only the files just read.
                    List_Library.Items.Clear()

                    ' Only the file name is stored, without the folder path, in the order
                    ' Directory.GetFiles returns them. Subfolders of the library are not listed.
                    For Each Sticky As String In Directory.GetFiles(Location_Library)
                        Dim File_Sticky = New FileInfo(Sticky)
                        List_Library.Items.Add(File_Sticky.Name)
                    Next

                    ' The count is read before any placeholder is added, so an empty folder gives
                    ' 0 rather than 1.
                    Count_Stickies = List_Library.Items.Count

                    ' With 3 files the header reads "Sticky Library - 3 Stickies". With 1 it uses
                    ' the singular "Sticky", and with 0 it shows the empty wording next to the
                    ' placeholder.
                    Select Case Count_Stickies
                        Case 0
                            ' The leading ">" is what List_Library_MouseDoubleClick looks for to
                            ' turn a double-click on this line into creating a sticky.
                            List_Library.Items.Add("> Library Empty (double click me to add a Sticky)")

                            Field_Library.Text = "Sticky Library - 0 Stickies"
                        Case 1
                            Field_Library.Text = "Sticky Library - 1 Sticky"
                        Case Else
                            Field_Library.Text = "Sticky Library - " & Count_Stickies & " Stickies"
                    End Select

                    ' There is at least one item here, either a file or the placeholder, so index
                    ' 0 always exists.
                    List_Library.SelectedIndex = 0

                Catch ex As Exception
                    ' The list is read once more only when rebuilding the folders brought back a
                    ' missing one.
                    Dim Missing As Boolean = Not Directory.Exists(Location_Library)
                    ' Any exception in the Try block lands here, not only a missing folder. The
                    ' splash form's directory loader rebuilds the folders, and Close is then
                    ' called on the splash form.
                    Stickies_Splash.oLoad_Directories()
                    Stickies_Splash.Close()

                    ' The retry cannot repeat without end. Suppose the library folder had been
                    ' deleted: Missing is True, the rebuild recreates it, and the second pass
                    ' runs. If that pass fails again, the folder now exists, so Missing is False
                    ' and no further call is made.
                    If Missing And Directory.Exists(Location_Library) Then oList_Refresh("Library")
                End Try
            Case "Trash"
                Try
                    List_Trash.Items.Clear()

                    For Each Sticky As String In Directory.GetFiles(Location_Trash)
                        Dim File_Sticky = New FileInfo(Sticky)
                        List_Trash.Items.Add(File_Sticky.Name)
                    Next

                    ' As with the library, the count is taken before the placeholder is added.
                    Count_Trash = List_Trash.Items.Count

                    Select Case Count_Trash
                        Case 0
                            ' Unlike the library and backup placeholders, this line invites no
                            ' action when double-clicked.
                            List_Trash.Items.Add("> Trash Can Empty")

                            Field_Trash.Text = "Trash Can - 0 Stickies"
                        Case 1
                            Field_Trash.Text = "Trash Can - 1 Sticky"
                        Case Else
                            Field_Trash.Text = "Trash Can - " & Count_Trash & " Stickies"
                    End Select

                    List_Trash.SelectedIndex = 0

                Catch ex As Exception
                    ' The list is read once more only when rebuilding the folders brought back a
                    ' missing one.
                    Dim Missing As Boolean = Not Directory.Exists(Location_Trash)
                    Stickies_Splash.oLoad_Directories()
                    Stickies_Splash.Close()

                    ' The retry runs only once for the same reason as the library branch: after
                    ' the rebuild the folder exists, so a second failure finds Missing False.
                    If Missing And Directory.Exists(Location_Trash) Then oList_Refresh("Trash")
                End Try
            Case "Backups"
                ' oBackups_Generate runs on every backups refresh, before either view is built.
                oBackups_Generate()

                ' Current_Backup picks the view. An empty string lists the backup folders. Any
                ' other value is taken as the name of a folder under Location_Backups, and that
                ' folder's files are listed.
                Select Case Current_Backup
                    Case ""
                        List_Backups_Folders.Items.Clear()
                        Field_Backups_pFiles.Visible = False

                        ' Each backup is a subfolder of Location_Backups, and only its name is
                        ' shown.
                        Dim Backups As String() = Directory.GetDirectories(Location_Backups)
                        List_Backups_Folders.Items.Clear()

                        For Each Backup As String In Backups
                            Dim Folder_Backup = New DirectoryInfo(Backup)
                            List_Backups_Folders.Items.Add(Folder_Backup.Name)
                        Next

                        Field_Backups_pFiles.Text = "Current Backup: None"

                        ' The count excludes the placeholder added for the empty case.
                        Count_Backups = List_Backups_Folders.Items.Count

                        Select Case Count_Backups
                            Case 0
                                ' Double-clicking this placeholder reaches Click_Create through
                                ' List_Backups_Folders_MouseDoubleClick, because the line contains
                                ' ">".
                                List_Backups_Folders.Items.Add("> No Backups (double click me to create one)")

                                Field_Backups.Text = "Backup Utility - 0 Backups"
                            Case 1
                                Field_Backups.Text = "Backup Utility - 1 Backup"
                            Case Else
                                Field_Backups.Text = "Backup Utility - " & Count_Backups & " Backups"
                        End Select

                        ' If a folder named exactly like Current_Date is listed, it is selected by
                        ' setting the list's Text. Otherwise the first entry is selected, which is
                        ' the placeholder when there are no backups.
                        If List_Backups_Folders.Items.Contains(Current_Date) Then
                            List_Backups_Folders.Text = Current_Date
                        Else
                            List_Backups_Folders.SelectedIndex = 0
                        End If

                        Field_Backups_pFiles.Visible = False
                    Case Else
                        List_Backups_Files.Items.Clear()

                        ' The path is joined by plain concatenation, so Location_Backups must end
                        ' with a path separator for this to name the folder inside it. This branch
                        ' has no Try, so a missing folder raises the exception to the caller.
                        For Each Backup As String In Directory.GetFiles(Location_Backups & Current_Backup)
                            Dim Folder_Backup = New FileInfo(Backup)
                            List_Backups_Files.Items.Add(Folder_Backup.Name)
                        Next

                        Field_Backups_pFiles.Text = "Current Backup: " & Current_Backup
                        Field_Backups_pFiles.Visible = True
                        ' SendToBack puts the information panel behind the files panel that was
                        ' just made visible.
                        Field_Backups_pInformation.SendToBack()
                End Select
            Case "WebBooks"
                Try
                    ' Each file in the WebBooks folder holds one link. Its contents go into the
                    ' list and into the WebLink and WebFile arrays.
                    List_WebBooks.Items.Clear()
                    ' File_Page starts at 1, so the n-th file lands in array slot n but at list
                    ' index n-1. For example, the second file becomes list item 1 and fills
                    ' WebLink(2) and WebFile(2).
                    Dim File_Page As Single = 1

                    For Each Page As String In Directory.GetFiles(Location_WebBooks)
                        Dim File_Info = New FileInfo(Page)

                        ' oLog_Load gets the folder-prefixed name, not the full path from
                        ' GetFiles. It leaves its result in the shared Log_Data field, which the
                        ' next two lines read before the next call overwrites it.
                        oLog_Load("WebBooks/" & File_Info.Name)
                        List_WebBooks.Items.Add(Log_Data)
                        WebLink(File_Page) = Log_Data
                        WebFile(File_Page) = "WebBooks/" & File_Info.Name

                        File_Page = File_Page + 1
                    Next

                    ' The count is taken before the placeholder is added, so an empty folder
                    ' reports 0 links.
                    Count_WebBooks = List_WebBooks.Items.Count

                    Select Case Count_WebBooks
                        Case 0
                            List_WebBooks.Items.Add("> No Links (double click me to add one)")

                            Field_WebBooks.Text = "Web Book - 0 Links"
                        Case 1
                            Field_WebBooks.Text = "Web Book - 1 Link"
                        Case Else
                            Field_WebBooks.Text = "Web Book - " & Count_WebBooks & " Links"
                    End Select

                    List_WebBooks.SelectedIndex = 0
                Catch ex As Exception
                    Stickies_Splash.oLoad_Directories()
                    Stickies_Splash.Close()

                    oList_Refresh("WebBooks")
                End Try
            Case "Import"
                ' The import queue is filled by other routines, and this branch does not read the
                ' disk. The placeholder is removed first so the count covers only queued items.
                ' For example, two queued files plus the placeholder give a count of 2 and the
                ' header "2 Files In Queue".
                If List_Import.Items.Contains("> Queue Empty (double click me to add an item)") Then List_Import.Items.Remove("> Queue Empty (double click me to add an item)")
                ' Start and Remove are enabled by default and are disabled only in the empty case
                ' below.
                Field_Import_bStart.Enabled = True
                Field_Import_bRemove.Enabled = True

                Count_Import = List_Import.Items.Count

                Select Case Count_Import
                    Case 0
                        ' With nothing queued, both buttons are disabled. The placeholder is added
                        ' back, and the next refresh removes it again before counting.
                        Field_Import_bStart.Enabled = False
                        Field_Import_bRemove.Enabled = False

                        Field_Import.Text = "Import Stickies: No Files In Queue"
                        List_Import.Items.Add("> Queue Empty (double click me to add an item)")
                    Case 1
                        Field_Import.Text = "Import Stickies: 1 File In Queue"
                    Case Else
                        Field_Import.Text = "Import Stickies: " & Count_Import & " Files In Queue"
                End Select

                ' Index 0 exists because an empty queue has just received the placeholder.
                List_Import.SelectedIndex = 0
            Case "Settings"
                ' The settings controls are reloaded from the current flags every time this panel
                ' is refreshed, so edits not yet stored in the flags are overwritten. The password
                ' box is blanked so that it shows Security_Password only when one is set.
                Field_Settings_tPassword.Text = ""
                ' The settings tabs always reopen on the first tab.
                Field_Settings_pSettings.SelectTab(0)

                If Flag_AutoBackup = True Then
                    Field_Settings_bAutoBackup.Checked = True
                Else
                    Field_Settings_bAutoBackup.Checked = False
                End If

                If Flag_AutoSave = True Then
                    Field_Settings_bAutoSaving.Checked = True
                Else
                    Field_Settings_bAutoSaving.Checked = False
                End If

                If Flag_InFront = True Then
                    Field_Settings_bInFront.Checked = True
                Else
                    Field_Settings_bInFront.Checked = False
                End If

                If Flag_Startup = True Then
                    Field_Settings_bStartup.Checked = True
                Else
                    Field_Settings_bStartup.Checked = False
                End If

                If Flag_Update = True Then
                    Field_Settings_cmdUpdate.Checked = True
                Else
                    Field_Settings_cmdUpdate.Checked = False
                End If

                ' An empty Security_Password counts as no password. Any other value turns the
                ' switch on and shows the stored value. Changing Checked also raises
                ' Field_Settings_bSecuritySwitch_CheckedChanged, which sets the password box's
                ' text and enabled state as well.
                If Security_Password = "" Then
                    Field_Settings_bSecuritySwitch.Checked = False
                Else
                    Field_Settings_bSecuritySwitch.Checked = True
                    Field_Settings_tPassword.Text = Security_Password
                End If
            Case "Board"
                ' The board has six slots, each pairing a rich text box with an image. All slots
                ' are reset here, and each one then shows either its loaded file or its image,
                ' never both.
                Field_Board_txt1.Text = ""
                Field_Board_txt2.Text = ""
                Field_Board_txt3.Text = ""
                Field_Board_txt4.Text = ""
                Field_Board_txt5.Text = ""
                Field_Board_txt6.Text = ""

                Field_Board_img1.Visible = False
                Field_Board_img2.Visible = False
                Field_Board_img3.Visible = False
                Field_Board_img4.Visible = False
                Field_Board_img5.Visible = False
                Field_Board_img6.Visible = False

                ' The sticky drop-down is rebuilt from the library list's current contents, not
                ' from disk.
                Field_Input_Board_txtSticky.Items.Clear()

                ' The library list is walked from its last item to its first by selecting each
                ' index and reading Text. Items A, B, C therefore reach the drop-down as C, B, A,
                ' and the library ends with index 0 selected. If the library holds only its
                ' placeholder, that line is copied too.
                Dim oCount As Single = List_Library.Items.Count

                Do While oCount > 0
                    List_Library.SelectedIndex = oCount - 1

                    Field_Input_Board_txtSticky.Items.Add(List_Library.Text)
                    oCount -= 1
                    ' Blanking the drop-down's Text on each pass leaves no name shown in it after
                    ' the loop.
                    Field_Input_Board_txtSticky.Text = ""
                Loop

                oCount = 1

                ' oCount runs from 1 to 6, one pass per board slot, and the Select below picks the
                ' slot's controls.
                Do While oCount < 7
                    Select Case oCount
                        Case 1
                            ' Board/1.txt holds the path of the rich text file for slot 1. An
                            ' empty value means the slot is unused, so its image is shown instead.
                            oLog_Load("Board/1.txt")

                            If Log_Data = "" Then
                                Field_Board_img1.Visible = True
                            Else
                                Try
                                    ' The stored path goes through Dialog_Open.FileName before
                                    ' loading. LoadFile with RichText throws for a missing file or
                                    ' for content that is not RTF.
                                    Dialog_Open.FileName = Log_Data

                                    Field_Board_txt1.LoadFile(Dialog_Open.FileName, RichTextBoxStreamType.RichText)
                                Catch ex As Exception
                                    ' On failure, oLog_Replace is given an empty value for this
                                    ' slot, using an absolute path rather than the relative Board/
                                    ' name passed to oLog_Load. The slot's image is then shown.
                                    oLog_Replace("C:/Veldetia/Stickies/Board/1.txt", "")
                                    Field_Board_img1.Visible = True
                                End Try
                            End If
                        Case 2
                            oLog_Load("Board/2.txt")

                            If Log_Data = "" Then
                                Field_Board_img2.Visible = True
                            Else
                                Try
                                    Dialog_Open.FileName = Log_Data
                                    Field_Board_txt2.LoadFile(Dialog_Open.FileName, RichTextBoxStreamType.RichText)
                                Catch ex As Exception
                                    ' Slots 2 to 6 follow the same steps as slot 1, each with its
                                    ' own Board file, text box and image.
                                    oLog_Replace("C:/Veldetia/Stickies/Board/2.txt", "")
                                    Field_Board_img2.Visible = True
                                End Try
                            End If
                        Case 3
                            oLog_Load("Board/3.txt")

                            If Log_Data = "" Then
                                Field_Board_img3.Visible = True
                            Else
                                Try
                                    Dialog_Open.FileName = Log_Data
                                    Field_Board_txt3.LoadFile(Dialog_Open.FileName, RichTextBoxStreamType.RichText)
                                Catch ex As Exception
                                    oLog_Replace("C:/Veldetia/Stickies/Board/3.txt", "")
                                    Field_Board_img3.Visible = True
                                End Try
                            End If
                        Case 4
                            oLog_Load("Board/4.txt")

                            If Log_Data = "" Then
                                Field_Board_img4.Visible = True
                            Else
                                Try
                                    Dialog_Open.FileName = Log_Data
                                    Field_Board_txt4.LoadFile(Dialog_Open.FileName, RichTextBoxStreamType.RichText)
                                Catch ex As Exception
                                    oLog_Replace("C:/Veldetia/Stickies/Board/4.txt", "")
                                    Field_Board_img4.Visible = True
                                End Try
                            End If
                        Case 5
                            oLog_Load("Board/5.txt")

                            If Log_Data = "" Then
                                Field_Board_img5.Visible = True
                            Else
                                Try
                                    Dialog_Open.FileName = Log_Data
                                    Field_Board_txt5.LoadFile(Dialog_Open.FileName, RichTextBoxStreamType.RichText)
                                Catch ex As Exception
                                    oLog_Replace("C:/Veldetia/Stickies/Board/5.txt", "")
                                    Field_Board_img5.Visible = True
                                End Try
                            End If
                        Case 6
                            oLog_Load("Board/6.txt")

                            If Log_Data = "" Then
                                Field_Board_img6.Visible = True
                            Else
                                Try
                                    Dialog_Open.FileName = Log_Data
                                    Field_Board_txt6.LoadFile(Dialog_Open.FileName, RichTextBoxStreamType.RichText)
                                Catch ex As Exception
                                    oLog_Replace("C:/Veldetia/Stickies/Board/6.txt", "")
                                    Field_Board_img6.Visible = True
                                End Try
                            End If
                    End Select
                    ' Moving to the next slot. After slot 6, oCount reaches 7 and the loop ends.
                    oCount += 1
                Loop
        End Select
    End Sub

#End Region

#Region "Menu"

    ''' <summary>
    ''' Many handlers below send the same action to one shared Click_ or o-prefixed routine, so the
    ''' main menu, File menu, Edit menu, toolbar and context menu all behave alike.
    ''' </summary>
    Private Sub Menu_Main_bCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_cmdCreate.Click
        Click_Create()
    End Sub

    Private Sub Menu_Main_bOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_cmdOpen.Click
        Click_Open()
    End Sub

    Private Sub Menu_Main_bSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_cmdSave.Click
        Click_Save()
    End Sub

    Private Sub Menu_Main_bUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_cmdUndo.Click
        ' Undo and Redo act directly on the sticky's rich text box, with no shared routine in
        ' between.
        Field_Sticky_Document.Undo()
    End Sub

    Private Sub Menu_Main_bRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_cmdRedo.Click
        Field_Sticky_Document.Redo()
    End Sub

    Private Sub Menu_Main_bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_cmdClose.Click
        Click_Close()
    End Sub

    Private Sub Menu_Main_File_bImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_File_cmdImport.Click
        ' Graphics_SwitchField is passed the same key strings that oList_Refresh selects on.
        Graphics_SwitchField("Import")
    End Sub

    Private Sub Menu_Main_File_bExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_File_cmdExit.Click
        ' Exit calls Graphics_Hide and does not call Close on the form.
        Graphics_Hide()
    End Sub

    Private Sub Menu_Main_File_bCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_File_cmdCreate.Click
        Click_Create()
    End Sub

    Private Sub Menu_Main_File_bOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_File_cmdOpen.Click
        Click_Open()
    End Sub

    Private Sub Menu_Main_File_bSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_File_cmdSave.Click
        Click_Save()
    End Sub

    Private Sub Menu_Main_Edit_bCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_Edit_cmdCopy.Click
        Click_Copy()
    End Sub

    Private Sub Menu_Main_Edit_bCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_Edit_cmdCut.Click
        Click_Cut()
    End Sub

    Private Sub Menu_Main_Edit_bPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_Edit_cmdPaste.Click
        Field_Sticky_Document.Paste()
    End Sub

    Private Sub Menu_Main_Edit_bSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_Edit_cmdSearch.Click
        Click_Search()
    End Sub

    Private Sub Menu_Main_Edit_bUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_Edit_cmdUndo.Click
        Field_Sticky_Document.Undo()
    End Sub

    Private Sub Menu_Main_Edit_bRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_Edit_cmdRedo.Click
        Field_Sticky_Document.Redo()
    End Sub

    Private Sub Menu_Main_View_bTrash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_View_cmdTrash.Click
        Graphics_SwitchField("Trash")
    End Sub

    Private Sub Menu_Main_View_bBackups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_View_cmdBackups.Click
        Graphics_SwitchField("Backups")
    End Sub

    Private Sub Menu_Main_View_bSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_View_cmdSettings.Click
        Graphics_SwitchField("Settings")
    End Sub

    Private Sub Menu_Main_View_bFeedback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_View_cmdFeedback.Click
        ' Process.Start with a web address opens it in the system's default browser.
        System.Diagnostics.Process.Start("http://www.notes-author.example/contact.html")
    End Sub

    Private Sub Menu_Main_View_bDonation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_View_cmdDonation.Click
        System.Diagnostics.Process.Start("http://www.notes-author.example/donate")
    End Sub

    Private Sub Menu_Main_View_cmdWebBooks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_View_cmdWebBooks.Click
        Graphics_SwitchField("WebBooks")
    End Sub

    Private Sub Menu_Main_View_cmdBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_Main_View_cmdBoard.Click
        Graphics_SwitchField("Board")
    End Sub

#End Region

#Region "Sticky"

    ''' <summary>
    ''' In Windows Forms, MouseClick on the form fires only for clicks on areas not covered by child
    ''' controls. Clicks inside the editor do not toggle opacity.
    ''' </summary>
    Private Sub Stickies_Main_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        Graphics_ToggleOpacity()
    End Sub

#Region "Toolbar"

    Private Sub Sticky_bBold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdBold.Click
        oSticky_Bold()
    End Sub

    Private Sub Sticky_bItalic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdItalic.Click
        oSticky_Italic()
    End Sub

    Private Sub Sticky_bUnderline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdUnderline.Click
        oSticky_Underline()
    End Sub

    Private Sub Sticky_bLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdLeft.Click
        oSticky_Left()
    End Sub

    Private Sub Sticky_bCentre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdCentre.Click
        oSticky_Centre()
    End Sub

    Private Sub Sticky_bRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdRight.Click
        oSticky_Right()
    End Sub

    Private Sub Sticky_bSelectFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdSelectFont.Click
        oSticky_FontSelect()
    End Sub

    Private Sub Sticky_bFontColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdFontColour.Click
        oSticky_FontColour()
    End Sub

    Private Sub Sticky_bList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdList.Click
        oSticky_List()
    End Sub

    Private Sub Sticky_bLessIndent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdLessIndent.Click
        oSticky_IndentLess()
    End Sub

    Private Sub Sticky_bMoreIndent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdMoreIndent.Click
        oSticky_IndentMore()
    End Sub

    Private Sub Sticky_bLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdLink.Click
        oSticky_OpenLink()
    End Sub

    Private Sub Sticky_bWebBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdWebBook.Click
        oSticky_AddWebLink()
    End Sub

    Private Sub Sticky_bZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdZoom.Click
        ' Zoom is not applied here. It opens the input box keyed "Zoom".
        Graphics_SwitchInputBox("Zoom")
    End Sub

    Private Sub Sticky_bSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdSearch.Click
        Click_Search()
    End Sub

    Private Sub Sticky_bPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdPrint.Click
        ' oPrint and oTrash take a source key. The toolbar passes "Sticky", and the library
        ' buttons pass "Library".
        oPrint("Sticky")
    End Sub

    Private Sub Sticky_bSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdSaveAs.Click
        Click_SaveAs()
    End Sub

    Private Sub Sticky_bTrash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_cmdTrash.Click
        oTrash("Sticky")
    End Sub

#End Region

#Region "Context Strip"

    Private Sub Field_Sticky_bCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_bCopy.Click
        Click_Copy()
    End Sub

    Private Sub Field_Sticky_bCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_bCut.Click
        Click_Cut()
    End Sub

    Private Sub Field_Sticky_bPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_bPaste.Click
        Field_Sticky_Document.Paste()
    End Sub

    Private Sub Field_Sticky_bImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_bImage.Click
        oSticky_InsertImage()
    End Sub

    Private Sub Field_Sticky_bDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_bDate.Click
        oSticky_InsertDate()
    End Sub

    Private Sub Field_Sticky_bSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_bSelectAll.Click
        oSticky_SelectAll()
    End Sub

    Private Sub Field_Sticky_bWordWrap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_bWordWrap.Click
        oSticky_WordWrap()
    End Sub

    Private Sub Field_Sticky_bWordCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Sticky_bWordCount.Click
        oSticky_WordCount()
    End Sub

#End Region

#End Region

#Region "Library"

    Private Sub List_Library_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Library.MouseDoubleClick
        ' A selection containing ">" or no selection at all means create. Anything else opens the
        ' selected sticky. Windows file names cannot contain ">", so a real library entry never
        ' matches the placeholder test.
        If List_Library.Text.Contains(">") Or List_Library.Text = "" Then
            Click_Create()
        Else
            Click_Open()
        End If
    End Sub

    Private Sub Field_Library_bOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Library_bOpen.Click
        Click_Open()
    End Sub

    Private Sub Field_Library_bExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Library_bExport.Click
        oLibrary_Export()
    End Sub

    Private Sub Field_Library_bPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Library_bPrint.Click
        oPrint("Library")
    End Sub

    Private Sub Field_Library_bClone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Library_bClone.Click
        oLibrary_Clone()
    End Sub

    Private Sub Field_Library_bRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Library_bRename.Click
        Click_Cut()
    End Sub

    Private Sub Field_Library_bTrash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Library_bTrash.Click
        oTrash("Library")
    End Sub

#End Region

#Region "Import"

    ''' <summary>
    ''' Any double-click in the import queue calls Click_Create, whichever item is under the cursor.
    ''' </summary>
    Private Sub List_Import_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Import.MouseDoubleClick
        Click_Create()
    End Sub

    Private Sub Field_Import_bAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Import_bAdd.Click
        oImport_Browse()
    End Sub

    Private Sub Field_Import_bRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Import_bRemove.Click
        oImport_Remove()
    End Sub

    Private Sub Field_Import_bStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Import_bStart.Click
        oImport_Start()
    End Sub

    Private Sub Field_Import_bReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Import_bReset.Click
        oImport_Reset()
    End Sub

#End Region

#Region "Settings"

    ''' <summary>
    ''' Switching off blanks and disables the password box. Switching on refills it from
    ''' Security_Password and gives it focus. Neither branch changes Security_Password itself.
    ''' </summary>
    Private Sub Field_Settings_bSecuritySwitch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Settings_bSecuritySwitch.CheckedChanged
        Select Case Field_Settings_bSecuritySwitch.Checked
            Case False
                Field_Settings_tPassword.Text = ""
                Field_Settings_tPassword.Enabled = False
            Case True
                Field_Settings_tPassword.Text = Security_Password
                Field_Settings_tPassword.Enabled = True

                Field_Settings_tPassword.Focus()
        End Select
    End Sub

    Private Sub Field_Settings_Update_bUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Settings_Update_cmdUpdate.Click
        ' The result is not returned here. It is examined in the browser's DocumentCompleted
        ' handler once the page loads.
        Field_Settings_Update_Browser.Navigate("www.notes-author.example/access/downloads/stickies/global/latest.html")
    End Sub

    ''' <summary>
    ''' The page title is the only signal used. A title without "Stickies" is treated as no
    ''' connection. Three of the listed titles raise a new-version alert, the fourth reports up to
    ''' date, and any other title containing "Stickies" gives no message. The no-connection and
    ''' up-to-date messages appear only while Current_Group is "Settings", but new-version alerts
    ''' appear from any panel.
    ''' </summary>
    Private Sub Field_Settings_Update_Browser_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles Field_Settings_Update_Browser.DocumentCompleted
        If Field_Settings_Update_Browser.DocumentTitle.Contains("Stickies") Then
            Select Case Field_Settings_Update_Browser.DocumentTitle
                Case "Stickies 5.0.0"
                    oAlerts_Taskbar("Information", "There is a new version of Veldetia Stickies, Version: " & Field_Settings_Update_Browser.DocumentTitle & " (Click Me to View)")
                Case "Stickies 5.0.1"
                    oAlerts_Taskbar("Information", "There is a new version of Veldetia Stickies, Version: " & Field_Settings_Update_Browser.DocumentTitle & " (Click Me to View)")
                Case "Stickies 5.1.0"
                    oAlerts_Taskbar("Information", "There is a new version of Veldetia Stickies Available, " & " " & Field_Settings_Update_Browser.DocumentTitle & " (Click Me to View)")
                Case "Stickies 5.2.0"
                    If Current_Group = "Settings" Then
                        oAlerts_Taskbar("Information", "Veldetia Stickies is up to date")
                    End If
            End Select
        Else
            If Current_Group = "Settings" Then
                oAlerts_Taskbar("Warning", "You need to be connected to the internet to check for updates!")
            End If
        End If
    End Sub

#End Region

#Region "Backup"

    Private Sub List_Backups_Folders_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Backups_Folders.MouseDoubleClick
        ' A placeholder or an empty selection leads to creating a backup. A real folder name is
        ' stored in Current_Backup before Click_Open runs.
        If List_Backups_Folders.Text.Contains(">") Or List_Backups_Folders.Text = "" Then
            Click_Create()
        Else
            Current_Backup = List_Backups_Folders.Text
            Click_Open()
        End If
    End Sub

    Private Sub Field_Backups_bRestore_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_bRestore.Click
        oBackups_FileRestore()
    End Sub

    Private Sub Field_Backups_bRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_bRemove.Click
        oBackups_FileRemove()
    End Sub

    Private Sub Field_Backups_bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_bClose.Click
        ' Clearing Current_Backup makes the next refresh take the folder-list branch. For example,
        ' closing a backup named after a date returns to the list of all backup folders, with
        ' today's folder selected if one exists.
        Current_Backup = ""
        oList_Refresh("Backups")
    End Sub

    Private Sub Field_Backups_bOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_bOpen.Click
        Click_Open()
    End Sub

    Private Sub Field_Backups_bCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        oBackups_Create()
    End Sub

#End Region

End Class
