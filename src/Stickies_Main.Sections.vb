Partial Public Class Stickies_Main
    Inherits System.Windows.Forms.Form

#Region "Backups"
    Private Sub oBackups_Generate()
        Dim Month As String = ""
        Select Case DateTime.Today.Month
            Case 1 : Month = "January"
            Case 2 : Month = "February"
            Case 3 : Month = "March"
            Case 4 : Month = "April"
            Case 5 : Month = "May"
            Case 6 : Month = "June"
            Case 7 : Month = "July"
            Case 8 : Month = "August"
            Case 9 : Month = "September"
            Case 10 : Month = "October"
            Case 11 : Month = "November"
            Case 12 : Month = "December"
            Case Else : Exit Sub
        End Select
        ' Pads a single-digit day with a leading zero so the day part is always two digits. For
        ' example, day 7 of month 3 gives "07 March " followed by the year, while day 12 gives "12
        ' March " followed by the year.
        If DateTime.Today.Day < 10 Then
            Current_Date = "0" & DateTime.Today.Day & " " & Month & " " & DateTime.Today.Year
        Else
            Current_Date = DateTime.Today.Day & " " & Month & " " & DateTime.Today.Year
        End If
    End Sub

    ''' <summary>
    ''' Opens today's backup if the folder list already has one, so oBackups_Generate must have set
    ''' Current_Date first. Current_Backup is set before oBackups_Open runs, so Open takes its
    ''' refresh-only branch and does not read the selection from the list.
    ''' </summary>
    Private Sub oBackups_Today()
        If List_Backups_Folders.Items.Contains(Current_Date) Then
            Current_Backup = Current_Date
            oBackups_Open()
            List_Backups_Folders.Text = Current_Date
        Else
            oAlerts_Taskbar("Warning", "You Have Not Taken a Backup Yet Today")
            ' An empty Current_Backup makes the next oBackups_Open take the backup name from the
            ' folder list selection.
            Current_Backup = ""
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected backup folder into a subfolder of the same name inside a folder the user
    ''' picks. An empty selection, or list text containing "&gt;", is treated as no selection and is
    ''' refused.
    ''' </summary>
    Private Sub oBackups_Export()
        Try
            If List_Backups_Folders.Text.Contains(">") Or List_Backups_Folders.Text = "" Then
                oAlerts_Taskbar("Warning", "Please Select a Backup to Export and Try Again")
            Else
                Dim folderBrowserDialog As New FolderBrowserDialog
                With folderBrowserDialog
                    .RootFolder = Environment.SpecialFolder.MyComputer
                    .SelectedPath = "c:\"
                    .Description = "Export Backup Where..."
                    If .ShowDialog = DialogResult.OK Then
                        Dim LocationTarget = .SelectedPath
                        ' The source path is Location_Backups joined directly to the folder name,
                        ' so Location_Backups must already end with a separator.
                        My.Computer.FileSystem.CopyDirectory(Location_Backups & List_Backups_Folders.Text, LocationTarget & "/" & List_Backups_Folders.Text & "/")
                        oAlerts_Taskbar("Info", "Backup Exported Successfully")
                    Else
                        oAlerts_Taskbar("Warning", "You did not select a valid location")
                    End If
                End With
            End If
        Catch ex As Exception
            ' Any exception from the dialog or the copy ends here as a warning. Because
            ' CopyDirectory is called without overwrite, files already at the target are one such
            ' cause.
            oAlerts_Taskbar("Warning", "Unfortunately the Export Operation has not worked, please try again!")
        End Try

    End Sub

    ''' <summary>
    ''' Allows one manual backup per day, in a folder named by Current_Date that holds a copy of the
    ''' whole library folder. If today's backup already exists, it warns and opens that backup. An
    ''' empty library gets a warning only.
    ''' </summary>
    Private Sub oBackups_Create()
        Try
            oBackups_Generate()
            If List_Backups_Folders.Items.Contains(Current_Date) Then
                oAlerts_Taskbar("Warning", "A Backup has already been taken today - please remove it before creating a new one")
                oBackups_Today()
            ElseIf Count_Stickies > 0 Then
                My.Computer.FileSystem.CreateDirectory(Location_Backups & Current_Date)
                ' CreateDirectory makes the dated folder, and CopyDirectory then copies the
                ' contents of Location_Library into it.
                My.Computer.FileSystem.CopyDirectory(Location_Library, Location_Backups & Current_Date)
                ' The list is refreshed so the new folder is there to be selected by its text.
                ' oBackups_Open then takes that selection as Current_Backup if no backup is open
                ' yet.
                oList_Refresh("Backups")
                List_Backups_Folders.Text = Current_Date
                oBackups_Open()
            Else
                oAlerts_Taskbar("Warning", "A Backup was not created because there are no Stickies in your Library")
            End If
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies could not create the backup, please try again")
        End Try
    End Sub

    ''' <summary>
    ''' Does the same copy as oBackups_Create, but without any alerts. It does nothing when the
    ''' library is empty or today's backup already exists, and it drops every exception.
    ''' </summary>
    Private Sub oBackups_AutoBackup()
        Try
            oBackups_Generate()
            If Count_Stickies > 0 Then
                ' The empty Then branch means an existing backup for today is left as it is.
                If List_Backups_Folders.Items.Contains(Current_Date) Then
                Else
                    My.Computer.FileSystem.CreateDirectory(Location_Backups & Current_Date)
                    My.Computer.FileSystem.CopyDirectory(Location_Library, Location_Backups & Current_Date)
                    oList_Refresh("Backups")
                    List_Backups_Folders.Text = Current_Date
                    oBackups_Open()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Decides which backup folder the file list shows. When Current_Backup is empty, it takes the
    ''' folder list selection plus a trailing "/". Otherwise it keeps the current value and only
    ''' refreshes the Backups lists.
    ''' </summary>
    Private Sub oBackups_Open()
        If Current_Backup = "" Then
            If List_Backups_Folders.Text.Contains(">") Or List_Backups_Folders.Text = "" Then
                oAlerts_Taskbar("Warning", "Please Select a Backup to Open and Try Again")
                Exit Sub
            Else
                Current_Backup = List_Backups_Folders.Text & "/"
                oList_Refresh("Backups")
            End If
        Else
            oList_Refresh("Backups")
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected backup folder with all its contents. It then clears Current_Backup so
    ''' the next open reads the selection again instead of pointing at the removed folder.
    ''' </summary>
    Private Sub oBackups_BackupRemove()
        Try
            If List_Backups_Folders.Text.Contains(">") Or List_Backups_Folders.Text = "" Then
                oAlerts_Taskbar("Warning", "Please Select a Backup to Remove and Try Again")
            Else
                My.Computer.FileSystem.DeleteDirectory(Location_Backups & List_Backups_Folders.Text, FileIO.DeleteDirectoryOption.DeleteAllContents)
                Current_Backup = ""
                oList_Refresh("Backups")
            End If
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies could not remove the selected backup, please try again")
        End Try
    End Sub

    ''' <summary>
    ''' Copies one file from the open backup into the library with a "Restored_" prefix, so
    ''' "Notes.rtf" becomes "Restored_Notes.rtf". If the library list already shows that name,
    ''' nothing is copied.
    ''' </summary>
    Private Sub oBackups_FileRestore()
        Try
            If List_Backups_Files.Text.Contains(">") Or List_Backups_Files.Text = "" Then
                oAlerts_Taskbar("Warning", "Please Select a Backup to Remove and Try Again")
            Else
                If List_Library.Items.Contains("Restored_" & List_Backups_Files.Text) Then
                    oAlerts_Taskbar("Warning", "There is already a Sticky with this name in the library: 'Restored_" & List_Backups_Files.Text & "'")
                Else
                    ' The source path puts "/" after Current_Backup, so this works whether
                    ' Current_Backup was stored with or without its trailing "/".
                    My.Computer.FileSystem.CopyFile(Location_Backups & Current_Backup & "/" & List_Backups_Files.Text, Location_Library & "Restored_" & List_Backups_Files.Text)
                    oAlerts_Taskbar("Information", "File: " & List_Backups_Files.Text & " Restored")
                End If
            End If
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies could not restore the selected file at this time, please try again later or export the backup and import the file")
        End Try
    End Sub

    ''' <summary>
    ''' Permanently deletes one file from the open backup folder, then refreshes the lists so it
    ''' disappears from view.
    ''' </summary>
    Private Sub oBackups_FileRemove()
        Try
            If List_Backups_Files.Text.Contains(">") Or List_Backups_Files.Text = "" Then
                oAlerts_Taskbar("Warning", "Please Select a Backup to Remove and Try Again")
            Else
                My.Computer.FileSystem.DeleteFile(Location_Backups & Current_Backup & "/" & List_Backups_Files.Text)
                oList_Refresh("Backups")
            End If
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies could not remove the selected file from the backup, please try again")
        End Try
    End Sub

#End Region

#Region "Trash"

    ''' <summary>
    ''' Shows the plain text of a trashed sticky in a taskbar alert. It does this by loading the RTF
    ''' file into Field_Sticky_Document, which replaces whatever that field held.
    ''' Dialog_Open.FileName is only used to hold the path.
    ''' </summary>
    Private Sub oTrash_Open()
        If List_Trash.Text.Contains(">") Or List_Trash.Text = "" Then
            oAlerts_Taskbar("Warning", "Please select an item and try again")
        Else
            Dialog_Open.FileName = Location_Trash & List_Trash.Text
            Field_Sticky_Document.LoadFile(Dialog_Open.FileName, RichTextBoxStreamType.RichText)
            oAlerts_Taskbar("Information", Field_Sticky_Document.Text)
        End If
    End Sub

    ''' <summary>
    ''' Moves the selected trash file back into the library under its own name, copying first and
    ''' deleting second. If a library file with that name already exists, CopyFile throws before the
    ''' delete, so the trash copy survives.
    ''' </summary>
    Private Sub oTrash_FileRestore()
        Try
            ' An open input box is closed before the trash selection is acted on.
            If Flag_InputStatus = True Then Graphics_SwitchInputBox("Close")
            If List_Trash.Text.Contains(">") Or List_Trash.Text = "" Then
                oAlerts_Taskbar("Warning", "Please Select a Sticky to Restore and Try Again")
            Else
                ' The name is saved before the view switches to the Library, so it can be selected
                ' again there afterwards.
                Dim Temp As String = List_Trash.Text
                My.Computer.FileSystem.CopyFile(Location_Trash & List_Trash.Text, Location_Library & List_Trash.Text)
                My.Computer.FileSystem.DeleteFile(Location_Trash & List_Trash.Text)
                Graphics_SwitchField("Library")
                List_Library.Text = Temp
            End If
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies could not restore the selected file at the moment")
        End Try
    End Sub

    ''' <summary>
    ''' Permanently removes the selected file from the trash folder and refreshes the trash list.
    ''' </summary>
    Private Sub oTrash_FileDelete()
        Try
            If Flag_InputStatus = True Then Graphics_SwitchInputBox("Close")
            If List_Trash.Text.Contains(">") Or List_Trash.Text = "" Then
                oAlerts_Taskbar("Warning", "Please Select a Sticky to Remove and Try Again")
            Else
                My.Computer.FileSystem.DeleteFile(Location_Trash & List_Trash.Text)
                oList_Refresh("Trash")
            End If
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies could not remove this file from the trash at this time")
        End Try
    End Sub

    ''' <summary>
    ''' Empties the trash by deleting its folder with everything in it and then making an empty
    ''' folder at the same path.
    ''' </summary>
    Private Sub oTrash_Clear()
        If Flag_InputStatus = True Then Graphics_SwitchInputBox("Close")
        Try
            My.Computer.FileSystem.DeleteDirectory(Location_Trash, FileIO.DeleteDirectoryOption.DeleteAllContents)
            My.Computer.FileSystem.CreateDirectory(Location_Trash)
            Graphics_SwitchField("Library")
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies encountered an error and will now try to rebuild the trash can")
            ' If deleting or recreating fails, Stickies_Splash.oLoad_Directories is asked to set
            ' the folders up again, and the splash form is then closed.
            Stickies_Splash.oLoad_Directories()
            Stickies_Splash.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Moves Current_Sticky from the library into the trash under a numbered name. If "1_A.rtf" and
    ''' "2_A.rtf" are already there, the file becomes "3_A.rtf". Trash_Iteration must be 1 on entry.
    ''' </summary>
    Private Sub oTrash_Iteration_Internal()
        Try
            ' A name already in the trash takes the next number. Any other failure goes back to
            ' oTrash, which warns.
            If My.Computer.FileSystem.FileExists(Location_Trash & Trash_Iteration & "_" & Current_Sticky) Then Trash_Iteration += 1 : oTrash_Iteration_Internal() : Exit Sub
            My.Computer.FileSystem.CopyFile(Location_Library & Current_Sticky, Location_Trash & Trash_Iteration & "_" & Current_Sticky)
            My.Computer.FileSystem.DeleteFile(Location_Library & Current_Sticky)
            Graphics_SwitchField("Library")
            ' Resetting to 1 after success means the next move into the trash starts counting from
            ' 1 again. The recursive call resets it too, and its caller then leaves through Exit
            ' Sub.
            Trash_Iteration = 1
        Catch ex As Exception
            ' The counter is reset before rethrowing, at every level of the recursion, so a
            ' failure never leaves a raised starting number behind.
            Trash_Iteration = 1
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as oTrash_Iteration_Internal, but the file is named by the Library list
    ''' selection instead of by Current_Sticky.
    ''' </summary>
    Private Sub oTrash_Iteration_External()
        Try
            ' A name already in the trash takes the next number. Any other failure goes back to
            ' oTrash, which warns.
            If My.Computer.FileSystem.FileExists(Location_Trash & Trash_Iteration & "_" & List_Library.Text) Then Trash_Iteration += 1 : oTrash_Iteration_External() : Exit Sub
            My.Computer.FileSystem.CopyFile(Location_Library & List_Library.Text, Location_Trash & Trash_Iteration & "_" & List_Library.Text)
            My.Computer.FileSystem.DeleteFile(Location_Library & List_Library.Text)
            Graphics_SwitchField("Library")
            Trash_Iteration = 1
        Catch ex As Exception
            Trash_Iteration = 1
            Throw
        End Try
    End Sub
#End Region

#Region "Import"
    ''' <summary>
    ''' Empties the import queue and then lets oList_Refresh redraw it.
    ''' </summary>
    Private Sub oImport_Reset()
        List_Import.Items.Clear()
        oList_Refresh("Import")
    End Sub

    ''' <summary>
    ''' Adds one chosen .rtf or .txt path to the import queue. FileName is cleared before the dialog
    ''' opens, so cancelling leaves it empty and nothing is added. A path already in the queue is
    ''' refused.
    ''' </summary>
    Private Sub oImport_Browse()
        Dialog_Open.Filter = "Rich Text Files|*.rtf|Text Files|*.txt"
        Dialog_Open.FileName = ""
        Dialog_Open.FilterIndex = 1
        Dialog_Open.ShowDialog()
        If Dialog_Open.FileName = "" Then
        ElseIf List_Import.Items.Contains(Dialog_Open.FileName) Then
            oAlerts_Taskbar("Warning", "This File Is Already In The Queue")
        Else
            List_Import.Items.Add(Dialog_Open.FileName)
            oList_Refresh("Import")
        End If
    End Sub

    ''' <summary>
    ''' Removes the selected queue entry if there is one. The list is refreshed in either case.
    ''' </summary>
    Private Sub oImport_Remove()
        If List_Import.Text <> "" Then
            List_Import.Items.Remove(List_Import.Text)
        End If
        oList_Refresh("Import")
    End Sub

    ''' <summary>
    ''' Imports every queued path; the placeholder line counts as an empty queue. Imported files are
    ''' recorded in List_Import_Done and taken out of the queue only after the loop, because
    ''' List_Import.Items cannot change while For Each walks it.
    ''' </summary>
    Private Sub oImport_Start()
        If List_Import.Items.Count = 0 Or List_Import.Items.Contains("(No files added so far, right click to add some)") Then
            oAlerts_Taskbar("Warning", "You Need to Add Files to the Queue First")
        Else
            For Each Item In List_Import.Items
                Try
                    ' The file type is judged by a substring match anywhere in the full path.
                    If Item.ToString.Contains(".rtf") Then
                        ' InputBox returns an empty string when cancelled, so cancelling is
                        ' handled the same way as an invalid name. The box is placed relative to
                        ' this form's position.
                        Dim Name = InputBox("Please Enter a Name For: " & Item, "Veldetia Stickies Import", "None", Location.X - 10, Location.Y - 170)
                        ' A name is refused if it is empty or if "Name.rtf" is already in the
                        ' Library list, which keeps CopyFile from failing on an existing file.
                        If Name = "" Or List_Library.Items.Contains(Name & ".rtf") Then
                            oAlerts_Taskbar("Warning", "You did not type a valid name, Only use numbers and letters, and do not use a name that is already in your Library!")
                        Else
                            My.Computer.FileSystem.CopyFile(Item, Location_Library & Name & ".rtf")
                            List_Import_Done.Items.Add(Item)
                            oList_Refresh("Library")
                        End If
                    End If
                Catch ex As Exception
                End Try
                If Item.ToString.Contains(".txt") Then
                    Dim FileText As String
                    Dim StickyPath As String
                    Try
                        ' Reads the whole text file into FileText and closes the reader before any
                        ' prompt appears.
                        Temp = Item
                        Dim objreader As New System.IO.StreamReader(Temp)
                        FileText = objreader.ReadToEnd()
                        objreader.Close()
                        ' Putting the text into Field_Sticky_Document lets SaveFile write it out
                        ' as an RTF sticky. Whatever the field held before is replaced.
                        Field_Sticky_Document.Text = FileText
                        Dim Name = InputBox("Please Enter a Name For: " & Item, "Veldetia Stickies Import", "None", Location.X - 10, Location.Y - 170)
                        If Name = "" Or List_Library.Items.Contains(Name & ".rtf") Then
                            oAlerts_Taskbar("Warning", "You did not type a valid name, Only use numbers and letters, and do not use a name that is already in your Library!")
                        Else
                            StickyPath = Location_Library & Name & ".rtf"
                            Field_Sticky_Document.SaveFile(StickyPath, RichTextBoxStreamType.RichText)
                            List_Import_Done.Items.Add(Item)
                        End If
                    Catch ex As Exception
                    End Try
                End If
            Next
            oImport_SortCompleted()
        End If
    End Sub

    ''' <summary>
    ''' Takes completed items out of the import queue and then clears the done list. If nothing is
    ''' left, it switches to the Library view; if failed or cancelled items remain, it warns and
    ''' leaves them queued.
    ''' </summary>
    Private Sub oImport_SortCompleted()
        For Each Item In List_Import_Done.Items
            If List_Import.Items.Contains(Item) Then List_Import.Items.Remove(Item)
        Next
        List_Import_Done.Items.Clear()
        If List_Import.Items.Count = 0 Then Graphics_SwitchField("Library") Else oAlerts_Taskbar("Warning", "There were some errors. All completed files have been removed from the list")
        oList_Refresh("Import")
    End Sub

#End Region

#Region "Settings"
    ''' <summary>
    ''' Compares each checkbox with its flag and writes that setting's file only when the two
    ''' differ, using 1 for on and 0 for off. The InFront setting also sets TopMost, and Startup
    ''' also edits the Run registry value.
    ''' </summary>
    Private Sub oSettings_Save()
        If Flag_AutoBackup = True Then
            If Field_Settings_bAutoBackup.Checked = False Then
                Flag_AutoBackup = False
                oLog_Replace(Location_Settings & "AutoBackup.txt", 0)
            End If
        Else
            If Field_Settings_bAutoBackup.Checked = True Then
                Flag_AutoBackup = True
                oLog_Replace(Location_Settings & "AutoBackup.txt", 1)
            End If
        End If
        If Flag_AutoSave = True Then
            If Field_Settings_bAutoSaving.Checked = False Then
                Flag_AutoSave = False
                oLog_Replace(Location_Settings & "AutoSave.txt", 0)
            End If
        Else
            If Field_Settings_bAutoSaving.Checked = True Then
                Flag_AutoSave = True
                oLog_Replace(Location_Settings & "AutoSave.txt", 1)
            End If
        End If
        If Flag_InFront = True Then
            If Field_Settings_bInFront.Checked = False Then
                Flag_InFront = False
                Me.TopMost = False
                oLog_Replace(Location_Settings & "InFront.txt", 0)
            End If
        Else
            If Field_Settings_bInFront.Checked = True Then
                Flag_InFront = True
                Me.TopMost = True
                oLog_Replace(Location_Settings & "InFront.txt", 1)
            End If
        End If
        If Flag_Update = True Then
            If Field_Settings_cmdUpdate.Checked = False Then
                Flag_Update = False
                oLog_Replace(Location_Settings & "Update.txt", 0)
            End If
        Else
            If Field_Settings_cmdUpdate.Checked = True Then
                Flag_Update = True
                oLog_Replace(Location_Settings & "Update.txt", 1)
            End If
        End If
        If Flag_Startup = True Then
            If Field_Settings_bStartup.Checked = False Then
                Flag_Startup = False
                oSettings_StartupOff("Veldetia Stickies")
                oLog_Replace(Location_Settings & "Startup.txt", 0)
            End If
        Else
            If Field_Settings_bStartup.Checked = True Then
                Flag_Startup = True
                ' The entry assembly's file path is what gets registered, so the registry value
                ' points at the running executable.
                oSettings_StartupOn("Veldetia Stickies", System.Reflection.Assembly.GetEntryAssembly().Location)
                oLog_Replace(Location_Settings & "Startup.txt", 1)
            End If
        End If
        ' The password file is rewritten on every save: with the text box contents when the
        ' security switch is on, and empty when it is off.
        If Field_Settings_bSecuritySwitch.Checked = True Then
            oLog_Replace(Location_Control & "Password.txt", Field_Settings_tPassword.Text)
        Else
            oLog_Replace(Location_Control & "Password.txt", "")
        End If
        ' Security_Password takes the text box value even when the switch is off, while the file
        ' on disk is set to empty.
        Security_Password = Field_Settings_tPassword.Text
        Graphics_SwitchField("Library")
    End Sub

    ''' <summary>
    ''' Writes a value under the current user's Run key, which Windows reads at logon to start the
    ''' programs listed there. OpenSubKey is passed True because the key must be writable.
    ''' </summary>
    Private Sub oSettings_StartupOn(ByVal name As String, ByVal path As String)
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        key.SetValue(name, path)
        key.Close()
    End Sub

    ''' <summary>
    ''' Passing False to DeleteValue means a value that is already missing does not throw.
    ''' </summary>
    Private Sub oSettings_StartupOff(ByVal name As String)
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        key.DeleteValue(name, False)
        key.Close()
    End Sub

#End Region

#Region "Boards"

    ''' <summary>
    ''' Opens the sticky pinned to board Current_Board, numbered 1 to 6. oLog_Load reads Board/N.txt
    ''' into Log_Data, which must start with Location_Library. Cutting that prefix off leaves the
    ''' file name, so Location_Library &amp; "Notes.rtf" becomes "Notes.rtf".
    ''' </summary>
    Private Sub oBoard_Edit()
        Try
            Log_Data = ""
            Select Case Current_Board
                Case 1
                    oLog_Load("Board/1.txt")
                    Log_Data = Log_Data.Substring(Location_Library.Length)
                    ' The sticky is opened only if that name is still in the Library list. A
                    ' shorter Log_Data makes Substring throw, and the Catch swallows it.
                    If List_Library.Items.Contains(Log_Data) Then
                        List_Library.Text = Log_Data
                        oSticky_Open()
                    End If
                Case 2
                    oLog_Load("Board/2.txt")
                    Log_Data = Log_Data.Substring(Location_Library.Length)
                    If List_Library.Items.Contains(Log_Data) Then
                        List_Library.Text = Log_Data
                        oSticky_Open()
                    End If
                Case 3
                    oLog_Load("Board/3.txt")
                    Log_Data = Log_Data.Substring(Location_Library.Length)
                    If List_Library.Items.Contains(Log_Data) Then
                        List_Library.Text = Log_Data
                        oSticky_Open()
                    End If
                Case 4
                    oLog_Load("Board/4.txt")
                    Log_Data = Log_Data.Substring(Location_Library.Length)
                    If List_Library.Items.Contains(Log_Data) Then
                        List_Library.Text = Log_Data
                        oSticky_Open()
                    End If
                Case 5
                    oLog_Load("Board/5.txt")
                    Log_Data = Log_Data.Substring(Location_Library.Length)
                    If List_Library.Items.Contains(Log_Data) Then
                        List_Library.Text = Log_Data
                        oSticky_Open()
                    End If
                Case 6
                    oLog_Load("Board/6.txt")
                    Log_Data = Log_Data.Substring(Location_Library.Length)
                    If List_Library.Items.Contains(Log_Data) Then
                        List_Library.Text = Log_Data
                        oSticky_Open()
                    End If
            End Select
        Catch ex As Exception
        End Try
    End Sub

#End Region


End Class
