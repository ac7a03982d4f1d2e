' Drives the main window's panels and its note editor. A panel is shown by moving it to the
' origin, and the others are parked to the right at x 320, while a string group name records which
' panel is active. Each Click_ routine first closes an open input box when Flag_InputStatus is
' set, and otherwise branches on the current group, so one button can mean open, save, copy or
' search depending on the panel. Routines that need a name or a search term only open the input
' box and set Current_InputPurpose, and the typed text is read from Field_Input_tInput afterwards.
' Note files are found by joining Location_Library or Location_Trash with the selected list text,
' and failures become taskbar alerts instead of exceptions.
Partial Public Class Stickies_Main
    Inherits System.Windows.Forms.Form

#Region "Veldetia_Graphics"

    ''' <summary>
    ''' Parks every panel except Library and Security at x 320, then puts the input panel at y 368
    ''' on top. ResetType "Library" or "Security" picks which of those two sits at the origin and is
    ''' recorded in Current_Group, and "Security" also sets Flag_Locked. Any other string leaves
    ''' both of those panels where they were and leaves Current_Group unchanged.
    ''' </summary>
    Private Sub Graphics_Reset(ByVal ResetType As String)
        'Reset Locations
        Field_Settings.Location = New Point(320, 0)
        Field_Sticky.Location = New Point(320, 0)
        Field_Backups.Location = New Point(320, 0)
        Field_WebBooks.Location = New Point(320, 0)
        Field_Import.Location = New Point(320, 0)
        Field_Trash.Location = New Point(320, 0)
        Field_WebBooks.Location = New Point(320, 0)
        Field_Sticky.Location = New Point(320, 0)
        Field_Board.Location = New Point(320, 0)
        'Reset with Input on Top (In case collapse called during Input usage)
        Field_Input.BringToFront()
        Field_Input.Location = New Point(0, 368)
        'Reset which Interface is displayed on screen
        Select Case ResetType
            Case "Library"
                Field_Library.Location = New Point(0, 0)
                Current_Group = "Library"
                Field_Security.Location = New Point(320, 0)
                Graphics_SwitchInterfaces("Library")
            Case "Security"
                Field_Security.Location = New Point(0, 0)
                Current_Group = "Security"
                Field_Library.Location = New Point(320, 0)
                Graphics_SwitchInterfaces("Security")
                ' Because the lock is set here, Graphics_Show keeps returning to the Security
                ' panel until Flag_Locked is set back to False.
                Flag_Locked = True
        End Select
    End Sub

    ''' <summary>
    ''' Restores the window to a visible, normal, taskbar-listed state, then picks the panel by
    ''' Flag_Locked. When unlocked it enables Graphics and calls oSticky_Clear before showing
    ''' Library, so an edited, named note may be autosaved, and the editor starts empty on each
    ''' show.
    ''' </summary>
    Private Sub Graphics_Show()
        Me.Show()
        Me.Opacity = 1
        Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
        If Flag_Locked = True Then
            Graphics_Reset("Security")
        Else
            Graphics.Enabled = True
            oSticky_Clear()
            Graphics_Reset("Library")
        End If
    End Sub

    ''' <summary>
    ''' Hides the window and resets to Library, so the next Graphics_Show starts from Library unless
    ''' Flag_Locked is set by then; this reset leaves Flag_Locked as it is.
    ''' </summary>
    Private Sub Graphics_Hide()
        Me.Hide()
        Graphics_Reset("Library")
    End Sub

#End Region

#Region "Veldetia_Core"

    ''' <summary>
    ''' In the Sticky group this only clears the editor. From any group not listed it switches to
    ''' the Sticky panel first, so Library, Settings and the rest all land on an empty note.
    ''' </summary>
    Private Sub Click_Create()
        If Flag_InputStatus = True Then
            Graphics_SwitchInputBox("Close")
        Else
            Select Case Global_Control.Current_Group
                Case "Backups"
                    oBackups_Create()
                Case "WebBooks"
                    Graphics_SwitchInputBox("Text")
                    ' The purpose string tells the later input handling that the text is a new web
                    ' link; unlike the rename case, the placeholder is not selected.
                    Global_Control.Current_InputPurpose = "New WebBook"
                    Field_Input_tInput.Text = "Insert Web Link"
                Case "Sticky"
                    oSticky_Clear()
                Case "Import"
                    oImport_Browse()
                Case Else
                    Graphics_SwitchField("Sticky")
                    oSticky_Clear()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected item of the current group; groups with no open action, such as Sticky or
    ''' Settings, fall back to switching to the Library panel.
    ''' </summary>
    Private Sub Click_Open()
        If Flag_InputStatus = True Then
            Graphics_SwitchInputBox("Close")
        Else
            Select Case Global_Control.Current_Group
                Case "Library"
                    oSticky_Open()
                Case "Backups"
                    oBackups_Open()
                Case "WebBooks"
                    oWebBook_Open()
                Case "Trash"
                    oTrash_Open()
                Case Else
                    Graphics_SwitchField("Library")
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Only the Sticky and Settings groups react; in any other group, with no input open, the click
    ''' does nothing.
    ''' </summary>
    Private Sub Click_Save()
        If Flag_InputStatus = True Then
            Graphics_SwitchInputBox("Close")
        Else
            Select Case Global_Control.Current_Group
                Case "Sticky"
                    oSticky_Save()
                Case "Settings"
                    oSettings_Save()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Writes nothing itself: it opens the text input with purpose "Save New Sticky", and the name
    ''' is read from Field_Input_tInput afterwards, as oSticky_SaveAs does when it adds ".rtf".
    ''' oSticky_Save also lands here when the note has no name.
    ''' </summary>
    Private Sub Click_SaveAs()
        If Flag_InputStatus = True Then
            Graphics_SwitchInputBox("Close")
        Else
            If Global_Control.Current_Group = "Sticky" Then
                Graphics_SwitchInputBox("Text")
                Global_Control.Current_InputPurpose = "Save New Sticky"
                Field_Input_tInput.Text = "Sticky Name ..."
            End If
        End If
    End Sub

    ''' <summary>
    ''' In Library this clones the selected file on disk; in Sticky it copies the editor's selection
    ''' to the clipboard.
    ''' </summary>
    Private Sub Click_Copy()
        If Flag_InputStatus = True Then
            Graphics_SwitchInputBox("Close")
        Else
            Select Case Global_Control.Current_Group
                Case "Library"
                    oLibrary_Clone()
                Case "Sticky"
                    Field_Sticky_Document.Copy()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cut is reused: in Library it starts a rename, in WebBooks an edit of the selected link, and
    ''' only in Sticky does it cut text.
    ''' </summary>
    Private Sub Click_Cut()
        If Flag_InputStatus = True Then
            Graphics_SwitchInputBox("Close")
        Else
            Select Case Global_Control.Current_Group
                Case "Library"
                    ' An entry containing ">" is treated as not being a note, and empty text means
                    ' nothing is selected; either one blocks the action. The same test guards
                    ' print, trash, export, clone and open.
                    If List_Library.Text.Contains(">") Or List_Library.Text = "" Then
                        oAlerts_Taskbar("Warning", "Please Select a Sticky to Rename and Try Again")
                    Else
                        Graphics_SwitchInputBox("Text")
                        Global_Control.Current_InputPurpose = "Rename Sticky"
                        Field_Input_tInput.Text = "Rename Sticky Too.."
                        ' Selecting the placeholder lets the first keystroke replace it.
                        Field_Input_tInput.SelectAll()
                    End If
                Case "Sticky"
                    Field_Sticky_Document.Cut()
                Case "WebBooks"
                    Graphics_SwitchInputBox("Text")
                    Global_Control.Current_InputPurpose = "Edit WebBook"
                    ' The box starts with the selected link's text, selected, so the user edits
                    ' the existing link.
                    Field_Input_tInput.Text = List_WebBooks.Text
                    Field_Input_tInput.SelectAll()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Each group sets its own purpose string, which later tells the input handling what to search.
    ''' </summary>
    Private Sub Click_Search()
        If Flag_InputStatus = True Then
            Graphics_SwitchInputBox("Close")
        Else
            Select Case Global_Control.Current_Group
                Case "Sticky"
                    Graphics_SwitchInputBox("Text")
                    Global_Control.Current_InputPurpose = "Search Sticky"
                    Field_Input_tInput.Text = "Search Sticky For ..."
                Case "Library"
                    Graphics_SwitchInputBox("Text")
                    Global_Control.Current_InputPurpose = "Search Library"
                    Field_Input_tInput.Text = "Search Library For ..."
                Case "Trash"
                    Graphics_SwitchInputBox("Text")
                    Global_Control.Current_InputPurpose = "Search Trash"
                    Field_Input_tInput.Text = "Search Trash For ..."
                Case "Backups"
                    ' With no backup opened, the calendar input is shown for "Search Backups";
                    ' with one opened, a text search runs inside it.
                    If Global_Control.Current_Backup = "" Then
                        Graphics_SwitchInputBox("Calendar")
                        Global_Control.Current_InputPurpose = "Search Backups"
                    Else
                        Graphics_SwitchInputBox("Text")
                        Global_Control.Current_InputPurpose = "Search Backup"
                        Field_Input_tInput.Text = "Search Backup For ..."
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Close steps back one level. In Backups, an opened backup is closed first, and a second close
    ''' returns to Library. Elsewhere it returns to Library unless locked, and from Library the
    ''' window hides. When locked in a group other than Library or Backups, nothing happens.
    ''' </summary>
    Private Sub Click_Close()
        If Flag_InputStatus = True Then
            Graphics_SwitchInputBox("Close")
        Else
            If Global_Control.Current_Group = "Backups" Then
                If Global_Control.Current_Backup <> "" Then
                    ' After Current_Backup is cleared, the Backups list is refreshed with no
                    ' backup open.
                    Global_Control.Current_Backup = ""
                    oList_Refresh("Backups")
                Else
                    Graphics_SwitchField("Library")
                End If
            ElseIf Flag_Locked = False And Global_Control.Current_Group <> "Library" Then
                Graphics_SwitchField("Library")
            ElseIf Current_Group = "Library" Then
                Graphics_Hide()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints through the shell's "print" verb on the note file, so the application registered for
    ''' that file type does the printing with its window hidden. An exception from starting the
    ''' process shows the single printer warning.
    ''' </summary>
    Private Sub oPrint(ByVal From As String)
        If Flag_InputStatus = True Then
            Graphics_SwitchInputBox("Close")
        Else
            Try
                Dim info As New ProcessStartInfo
                info.UseShellExecute = True
                info.Verb = "print"
                info.WindowStyle = ProcessWindowStyle.Hidden
                Select Case From
                    Case "Library"
                        If List_Library.Text.Contains(">") Or List_Library.Text = "" Then
                            oAlerts_Taskbar("Warning", "Please Select a Sticky to Print and Try Again")
                        Else
                            ' The path is the library folder plus the list text, so the list text
                            ' has to be the file name with its extension.
                            info.FileName = Location_Library & List_Library.Text
                            Process.Start(info)
                            oAlerts_Taskbar("Info", "Veldetia Stickies has sent " & List_Library.Text & " to the default printer")
                        End If
                    Case "Sticky"
                        If Global_Control.Current_Sticky <> "" Then
                            ' Saving first makes the file on disk match the editor; oSticky_Save
                            ' writes only when Modified is set, and an unnamed note is refused in
                            ' the Else branch.
                            oSticky_Save()
                            info.FileName = Location_Library & Current_Sticky
                            Process.Start(info)
                            oAlerts_Taskbar("Info", "Veldetia Stickies has sent " & Global_Control.Current_Sticky & " to the printer")
                        Else
                            oAlerts_Taskbar("Warning", "Please save this Sticky before attempting to print")
                        End If
                        ' Focus returns to the editor after either a print or a refusal, but not
                        ' when the catch runs.
                        Field_Sticky_Document.Focus()
                End Select
            Catch ex As Exception
                oAlerts_Taskbar("Warning", "Print Failed: Please check that your default printer is switched on")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Moves a note file from the library folder to the trash folder under the same name. From
    ''' "Library" the list is refreshed after a successful move. From "Sticky" the editor's current
    ''' note is moved, and an unnamed note is left alone.
    ''' </summary>
    Private Sub oTrash(ByVal From As String)
        If Flag_InputStatus = True Then
            Graphics_SwitchInputBox("Close")
        Else
            Try
                Select Case From
                    Case "Library"
                        If List_Library.Text.Contains(">") Or List_Library.Text = "" Then
                            oAlerts_Taskbar("Warning", "Please Select a Sticky to Trash and Try Again")
                        Else
                            Try
                                ' Moves the file into the trash folder. If the move throws, the
                                ' iteration routine runs instead, and only its failure alerts.
                                Global_Control.oFile_Move(Location_Library & List_Library.Text, Location_Trash & List_Library.Text)
                                oList_Refresh("Library")
                            Catch ex As Exception
                                oTrash_Iteration_External()
                            End Try
                        End If
                    Case "Sticky"
                        If Current_Sticky <> "" Then
                            Try
                                Global_Control.oFile_Move(Location_Library & Current_Sticky, Location_Trash & Current_Sticky)
                            Catch ex As Exception
                                ' A failed move calls oTrash_Iteration_Internal instead; if that
                                ' returns normally, the panel still switches to Library.
                                oTrash_Iteration_Internal()
                            End Try
                            Graphics_SwitchField("Library")
                        End If
                End Select
            Catch ex As Exception
                oAlerts_Taskbar("Warning", "Error Occured, please try again...")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected note into a folder picked in a folder browser, and the library file
    ''' stays in place. Cancelling the dialog does nothing and raises no alert.
    ''' </summary>
    Private Sub oLibrary_Export()
        Try
            If List_Library.Text.Contains(">") Or List_Library.Text = "" Then
                oAlerts_Taskbar("Warning", "Please Select a Sticky to Export and Try Again")
            Else
                Dim ExportDialog As New FolderBrowserDialog
                With ExportDialog
                    .RootFolder = System.Environment.SpecialFolder.MyComputer
                    ' SelectedPath sets the folder the dialog opens at, below the MyComputer root.
                    .SelectedPath = "c:\"
                    .Description = "Export Sticky Where..."
                    If .ShowDialog() = DialogResult.OK Then
                        Dim path As String = .SelectedPath
                        ' Windows accepts "/" as a separator here. CopyFile does not overwrite, so
                        ' an existing file of the same name throws, and the alert below tells of it.
                        My.Computer.FileSystem.CopyFile(Location_Library & List_Library.Text, path & "/" & List_Library.Text)
                        oAlerts_Taskbar("Info", "Sticky Exported Successfully")
                    End If
                End With
            End If
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Unfortunately the Export Operation has not worked, please try again!")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected note beside itself with "Cloned_" in front, e.g. "Notes.rtf" becomes
    ''' "Cloned_Notes.rtf", then refreshes and selects the copy. Cloning the same note again throws,
    ''' because CopyFile does not overwrite, and the warning appears.
    ''' </summary>
    Private Sub oLibrary_Clone()
        Try
            If List_Library.Text.Contains(">") Or List_Library.Text = "" Then
                oAlerts_Taskbar("Warning", "Please Select a Sticky to Clone and Try Again")
            Else
                My.Computer.FileSystem.CopyFile(Location_Library & List_Library.Text, Location_Library & "Cloned_" & List_Library.Text)
                ' The new name is read from List_Library.Text before the refresh, which may change
                ' what the list shows.
                Dim NewSticky As String = "Cloned_" & List_Library.Text
                oList_Refresh("Library")
                List_Library.Text = NewSticky
            End If
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies did not manage to clone your Sticky. Please try again")
        End Try
    End Sub

    ''' <summary>
    ''' Passes the old name and the typed name plus ".rtf" to Global_Control.oLog_Rename, e.g.
    ''' typing "Shopping" gives "Shopping.rtf", then selects that name. The input box closes only on
    ''' success, so on failure the text stays for another try.
    ''' </summary>
    Private Sub oLibrary_Rename()
        Try
            Global_Control.oLog_Rename(List_Library.Text, Field_Input_tInput.Text & ".rtf")
            oList_Refresh("Library")
            List_Library.Text = Field_Input_tInput.Text & ".rtf"
            Graphics_SwitchInputBox("Close")
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies did not manage to rename your Sticky. Please try again")
        End Try
    End Sub

#End Region

#Region "Veldetia_Sticky"

    ''' <summary>
    ''' The panel switches to Sticky before loading. The selected library file is then loaded as
    ''' rich text, and its name goes into Current_Sticky and the caption.
    ''' </summary>
    Private Sub oSticky_Open()
        Try
            Select Case True
                ' Select Case True runs the first Case whose expression is True, so this guard is
                ' checked before loading.
                Case List_Library.Text.Contains(">") Or List_Library.Text = ""
                    oAlerts_Taskbar("Warning", "Please select a Sticky to open or create a new one")
                Case Else
                    Graphics_SwitchField("Sticky")
                    Dialog_Open.FileName = Location_Library & List_Library.Text
                    Field_Sticky_Document.LoadFile(Dialog_Open.FileName, RichTextBoxStreamType.RichText)
                    Current_Sticky = List_Library.Text
                    Field_Sticky.Text = "Current Sticky - " & Current_Sticky
                    ' Modified is cleared after loading so that the fresh content does not count
                    ' as an edit for autosave or save.
                    Field_Sticky_Document.Modified = False
            End Select
        Catch ex As Exception
            ' Any failure only refreshes the Library list, with no alert, and the panel has
            ' already switched to Sticky by then.
            oList_Refresh("Library")
        End Try
    End Sub

    ''' <summary>
    ''' Autosaves only when Flag_AutoSave is set, the note has a name and it has unsaved edits, so a
    ''' new unnamed note is discarded without a prompt. The editor is then emptied and its name,
    ''' wrap, bullets, font style and zoom are reset.
    ''' </summary>
    Private Sub oSticky_Clear()
        'Autosave & Alert if active
        If Global_Control.Flag_AutoSave = True And Current_Sticky <> "" And Field_Sticky_Document.Modified Then
            oSticky_Save()
            oAlerts_Taskbar("Information", "Sticky: " & Current_Sticky & " Autosaved")
        End If
        'Reset Sticky
        Field_Sticky_Document.Text = ""
        ' Collapses the caret to the start, so the format resets below apply at the top of the
        ' empty document.
        Field_Sticky_Document.Select(0, 0)
        Current_Sticky = ""
        Field_Sticky.Text = "Current Sticky - Unsaved Sticky"
        'Reset Format As Default
        Field_Sticky_Document.WordWrap = True
        Field_Sticky_Document.SelectionBullet = False
        If Field_Sticky_Document.SelectionFont IsNot Nothing Then
            Dim currentFont As Font = Field_Sticky_Document.SelectionFont
            Dim newFontStyle As FontStyle
            'Switch Font Styles
            If Field_Sticky_Document.SelectionFont.Bold Then
                newFontStyle = Drawing.FontStyle.Regular
            End If
            ' newFontStyle starts as Regular, the zero value of FontStyle, so the font is regular
            ' in either branch; this overload keeps family and size.
            Field_Sticky_Document.SelectionFont = New Font(currentFont, newFontStyle)
        End If
        'Change Interface To Sticky Clear
        oSticky_ZoomReset()
        ' Cleared last, because emptying the text and resetting the format count as edits, and the
        ' empty note must not look modified.
        Field_Sticky_Document.Modified = False
    End Sub

    ''' <summary>
    ''' An unnamed note cannot be written directly, so it opens the Save As input instead. A named
    ''' note overwrites its library file only when Modified is set, so repeated saves with no edits
    ''' write nothing and show no alert.
    ''' </summary>
    Private Sub oSticky_Save()
        Try
            Select Case Current_Sticky
                Case ""
                    Click_SaveAs()
                Case Else
                    If Field_Sticky_Document.Modified Then
                        ' SaveFile with only a path writes rich text, which matches how
                        ' oSticky_Open loads it.
                        Field_Sticky_Document.SaveFile(Location_Library & Current_Sticky)

                        'Change Current Sticky To Function & Show Save Alert
                        Field_Sticky_Document.Modified = False
                        oAlerts_Taskbar("Information", "Sticky: " & Current_Sticky & " Saved")
                    End If
            End Select
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies has not saved your sticky, please try again or save it as a new sticky")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the path from the typed name plus ".rtf", e.g. "Ideas" becomes Location_Library &amp;
    ''' "Ideas.rtf". It neither sets Current_Sticky nor clears Modified, and the Library panel is
    ''' shown before the new file is selected.
    ''' </summary>
    Private Sub oSticky_SaveAs()
        Try
            'Set Fullath & Filename
            Dialog_Save.FileName = Location_Library & Field_Input_tInput.Text & ".rtf"
            'Set Filetype
            Dim SaveFile As String = Field_Input_tInput.Text & ".rtf"
            'Save File
            Field_Sticky_Document.SaveFile(Dialog_Save.FileName, RichTextBoxStreamType.RichText)

            'Change Interface to Library & Update Library
            Graphics_SwitchField("Library")
            List_Library.Text = SaveFile
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies did not manage to save your new Sticky. Please try again")
        End Try
    End Sub

    ''' <summary>
    ''' Toggles bold by building a new font from the family and size, and the style becomes only
    ''' bold or regular. A selection of mixed fonts has no SelectionFont, and then nothing changes.
    ''' </summary>
    Private Sub oSticky_Bold()
        If Field_Sticky_Document.SelectionFont IsNot Nothing Then
            Dim currentFont As Font = Field_Sticky_Document.SelectionFont
            Dim newFontStyle As FontStyle
            'Switch Font Styles
            If Field_Sticky_Document.SelectionFont.Bold Then
                newFontStyle = Drawing.FontStyle.Regular
            Else
                newFontStyle = Drawing.FontStyle.Bold
            End If
            'Apply Font
            Field_Sticky_Document.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
        End If
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Same pattern as oSticky_Bold with italic: the result is only italic or regular.
    ''' </summary>
    Private Sub oSticky_Italic()
        If Field_Sticky_Document.SelectionFont IsNot Nothing Then
            Dim currentFont As Font = Field_Sticky_Document.SelectionFont
            Dim newFontStyle As FontStyle
            'Switch Font Styles
            If Field_Sticky_Document.SelectionFont.Italic Then
                newFontStyle = Drawing.FontStyle.Regular
            Else
                newFontStyle = Drawing.FontStyle.Italic
            End If
            'Apply Font
            Field_Sticky_Document.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
        End If
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Same pattern as oSticky_Bold with underline: the result is only underlined or regular.
    ''' </summary>
    Private Sub oSticky_Underline()
        If Field_Sticky_Document.SelectionFont IsNot Nothing Then
            Dim currentFont As Font = Field_Sticky_Document.SelectionFont
            Dim newFontStyle As FontStyle
            'Switch Font Styles
            If Field_Sticky_Document.SelectionFont.Underline Then
                newFontStyle = Drawing.FontStyle.Regular
            Else
                newFontStyle = Drawing.FontStyle.Underline
            End If
            'Apply Font
            Field_Sticky_Document.SelectionFont = New Font(currentFont.FontFamily, currentFont.Size, newFontStyle)
        End If
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Alignment applies to the paragraphs touched by the selection, and focus goes back to the
    ''' editor so typing can continue; oSticky_Centre and oSticky_Right follow the same pattern.
    ''' </summary>
    Private Sub oSticky_Left()
        Field_Sticky_Document.SelectionAlignment = HorizontalAlignment.Left
        Field_Sticky_Document.Focus()
    End Sub

    Private Sub oSticky_Centre()
        Field_Sticky_Document.SelectionAlignment = HorizontalAlignment.Center
        Field_Sticky_Document.Focus()
    End Sub


    Private Sub oSticky_Right()
        Field_Sticky_Document.SelectionAlignment = HorizontalAlignment.Right
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Preloads the dialog with the selection's font, or none when the selection mixes fonts, and
    ''' changes the text only when the dialog returns OK.
    ''' </summary>
    Private Sub oSticky_FontSelect()
        'Set Font on Picker
        If Field_Sticky_Document.SelectionFont IsNot Nothing Then
            Dialog_Font.Font = Field_Sticky_Document.SelectionFont
        Else
            Dialog_Font.Font = Nothing
        End If
        Dialog_Font.ShowApply = True
        'Open Dialog Font
        If Dialog_Font.ShowDialog() = DialogResult.OK Then
            Field_Sticky_Document.SelectionFont = Dialog_Font.Font
        End If
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' The picker starts at the editor's overall ForeColor, not at the selection's colour; OK
    ''' recolours only the selection.
    ''' </summary>
    Private Sub oSticky_FontColour()
        'Set Colour on Picker
        Dialog_Colour.Color = Field_Sticky_Document.ForeColor
        'Open Dialog Colour
        If Dialog_Colour.ShowDialog() = DialogResult.OK Then
            Field_Sticky_Document.SelectionColor = Dialog_Colour.Color
        End If
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Toggles bullets on the selected paragraphs, and BulletIndent is set to 10 pixels each time a
    ''' list is made.
    ''' </summary>
    Private Sub oSticky_List()
        'Has A List Already Been Created?
        If Field_Sticky_Document.SelectionBullet = True Then
            'Cancel List
            Field_Sticky_Document.SelectionBullet = False
        Else
            'Create List
            Field_Sticky_Document.BulletIndent = 10
            Field_Sticky_Document.SelectionBullet = True
        End If
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Each click moves the selected paragraphs 10 pixels left, and oSticky_IndentMore moves them
    ''' 10 pixels right.
    ''' </summary>
    Private Sub oSticky_IndentLess()
        Field_Sticky_Document.SelectionIndent = Field_Sticky_Document.SelectionIndent - 10
        Field_Sticky_Document.Focus()
    End Sub

    Private Sub oSticky_IndentMore()
        Field_Sticky_Document.SelectionIndent = Field_Sticky_Document.SelectionIndent + 10
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Runs only in the Sticky group. Loads the chosen image, puts it on the clipboard and pastes
    ''' it as a bitmap if the editor accepts that format, so the image replaces the clipboard's
    ''' earlier content and stays there.
    ''' </summary>
    Private Sub oSticky_InsertImage()
        Try
            If Global_Control.Current_Group = "Sticky" Then
                'Set Filter Types
                Dialog_Open.Filter = "JPEG Files|*.jpg|Bitmap Files|*.bmp|GIF Files|*.gif|Net Graphics|*.png"
                ' FileName is emptied first so that a cancelled dialog shows up as an empty name
                ' below.
                Dialog_Open.FileName = ""
                ' FilterIndex counts from 1, so 1 selects the JPEG entry.
                Dialog_Open.FilterIndex = 1

                'Open Dialogo to :
                'Select File
                'Assign Path
                Dialog_Open.ShowDialog()

                'Exit If No File Selected
                If Dialog_Open.FileName = "" Then
                    Exit Sub
                Else
                    'Set Path To Saved Location
                    Dim PicPath As String
                    PicPath = Dialog_Open.FileName

                    'Copy Image + 
                    Dim PicImage As Image = Image.FromFile(PicPath)
                    Clipboard.SetDataObject(PicImage)

                    'Paste Into Sticky
                    Dim PicFormat As DataFormats.Format = DataFormats.GetFormat(DataFormats.Bitmap)
                    If Field_Sticky_Document.CanPaste(PicFormat) Then
                        Field_Sticky_Document.Paste(PicFormat)
                    End If
                End If
            End If
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies cannot insert that image into your Sticky, Please try again..")
        End Try
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Only opens the calendar input with purpose "Insert Date"; the date goes into the note when
    ''' that input is handled.
    ''' </summary>
    Private Sub oSticky_InsertDate()
        Graphics_SwitchInputBox("Calendar")
        Global_Control.Current_InputPurpose = "Insert Date"
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Each click adds 0.1, e.g. 1.0 becomes 1.1, and no step is taken once the factor reaches 10.
    ''' </summary>
    Private Sub oSticky_ZoomIn()
        'Set Ceiling of 10x
        If Field_Sticky_Document.ZoomFactor < 10 Then
            'Apply Zoom & Increment Tenth
            Field_Sticky_Document.ZoomFactor += 0.1
        End If
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Each click takes away 0.1, e.g. 0.3 becomes about 0.2, and further clicks do nothing once
    ''' the factor is no longer above 0.2.
    ''' </summary>
    Private Sub oSticky_ZoomOut()
        'Set Floor at 20%
        If Field_Sticky_Document.ZoomFactor > 0.2 Then
            'Apply Zoom & Decrement Tenth
            Field_Sticky_Document.ZoomFactor -= 0.1
        End If
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Returns to 100% zoom; oSticky_Clear calls this for each new note.
    ''' </summary>
    Private Sub oSticky_ZoomReset()
        Field_Sticky_Document.ZoomFactor = 1
        Field_Sticky_Document.Focus()
    End Sub

    Private Sub oSticky_OpenLink()
        If Field_Sticky_Document.SelectedText.Contains("http://") Or Field_Sticky_Document.SelectedText.Contains("Http://") Or Field_Sticky_Document.SelectedText.Contains("https://") Or Field_Sticky_Document.SelectedText.Contains("Https://") Or Field_Sticky_Document.SelectedText.Contains("www.") Then
            ' The selected text is started through the shell, which opens a link in the default
            ' browser. Text the shell cannot open is warned about.
            Try
                Process.Start(Field_Sticky_Document.SelectedText)
            Catch ex As Exception
                oAlerts_Taskbar("Warning", "Veldetia Stickies could not open the selected link, please check it and try again")
            End Try
        Else
            oAlerts_Taskbar("Warning", "You have not selected a web link: Links should have a http or www at the start")
        End If
    End Sub

    Private Sub oSticky_AddWebLink()
        If Field_Sticky_Document.SelectedText.Contains("http://") Or Field_Sticky_Document.SelectedText.Contains("Http://") Or Field_Sticky_Document.SelectedText.Contains("https://") Or Field_Sticky_Document.SelectedText.Contains("Https://") Or Field_Sticky_Document.SelectedText.Contains("www.") Then
            ' Appends the selected text to the path returned by oWebBook_NewFile; the True
            ' argument adds to the file instead of replacing it.
            My.Computer.FileSystem.WriteAllText(oWebBook_NewFile(), Field_Sticky_Document.SelectedText, True)
            oAlerts_Taskbar("Info", "Selected Link Saved Into Web Books")
        Else
            oAlerts_Taskbar("Warning", "You have not selected a web link: Links should have a http or www at the start")
        End If
    End Sub

    Private Sub oSticky_SelectAll()
        Field_Sticky_Document.SelectAll()
        Field_Sticky_Document.Focus()
    End Sub

    Private Sub oSticky_WordCount()
        ' Splits on spaces and line breaks, leaving out empty pieces, so an empty note reports 0.
        Dim Words() As String = Field_Sticky_Document.Text.Split(New Char() {" "c, vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' UBound plus one is the array length; an empty result has UBound -1, giving 0. Tabs are
        ' not separators, so "a" and "b" joined by a tab count as one word.
        oAlerts_Taskbar("Info", UBound(Words) + 1 & " Words in this Sticky")
        Field_Sticky_Document.Focus()
    End Sub

    ''' <summary>
    ''' Flips WordWrap for the current note; oSticky_Clear sets it back to True for each new note.
    ''' </summary>
    Private Sub oSticky_WordWrap()
        If Field_Sticky_Document.WordWrap Then
            Field_Sticky_Document.WordWrap = False
        Else
            Field_Sticky_Document.WordWrap = True
        End If
        Field_Sticky_Document.Focus()
    End Sub

#End Region 'sticky field/ methods

End Class
