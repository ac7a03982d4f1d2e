' Handles what the main form's shared input box submits, and the actions on boards, web links and
' startup. Current_InputPurpose chooses which handler oInput_Submit runs. Current_Board picks one
' of six board slots, each with its own file and text box. Web links live one per file and are
' found through the WebLink and WebFile arrays, which match by index. Most actions end by
' refreshing the affected list so it matches what is on disk, and every failure or rejected input
' is shown through oAlerts_Taskbar.
Imports System.Drawing.Image
Imports System.Drawing.Printing
Partial Public Class Stickies_Main
    Inherits System.Windows.Forms.Form

#Region "Boards"

    Private Sub oBoard_Remove()
        ' Each board number from 1 to 6 has its own file, and that file is given empty text. Any
        ' other value writes nothing, but the board list is still refreshed.
        Select Case Current_Board
            Case 1
                oLog_Replace("C:/Veldetia/Stickies/Board/1.txt", "")
            Case 2
                oLog_Replace("C:/Veldetia/Stickies/Board/2.txt", "")
            Case 3
                oLog_Replace("C:/Veldetia/Stickies/Board/3.txt", "")
            Case 4
                oLog_Replace("C:/Veldetia/Stickies/Board/4.txt", "")
            Case 5
                oLog_Replace("C:/Veldetia/Stickies/Board/5.txt", "")
            Case 6
                oLog_Replace("C:/Veldetia/Stickies/Board/6.txt", "")
        End Select
        oList_Refresh("Board")
    End Sub

    Private Sub oBoard_Add()
        ' Only the input box is opened here. The name is added later, when a submit with
        ' Current_InputPurpose "Board" runs oInput_AddSticky.
        Graphics_SwitchInputBox("Board")
        Field_Input_Board_txtSticky.Text = ""
    End Sub

    Private Sub oBoard_Wrap()
        ' Flips WordWrap on the text box of the current board only. A board number outside 1 to 6
        ' changes nothing.
        Select Case Current_Board
            Case 1
                If Field_Board_txt1.WordWrap = True Then
                    Field_Board_txt1.WordWrap = False
                Else
                    Field_Board_txt1.WordWrap = True
                End If
            Case 2
                If Field_Board_txt2.WordWrap = True Then
                    Field_Board_txt2.WordWrap = False
                Else
                    Field_Board_txt2.WordWrap = True
                End If
            Case 3
                If Field_Board_txt3.WordWrap = True Then
                    Field_Board_txt3.WordWrap = False
                Else
                    Field_Board_txt3.WordWrap = True
                End If
            Case 4
                If Field_Board_txt4.WordWrap = True Then
                    Field_Board_txt4.WordWrap = False
                Else
                    Field_Board_txt4.WordWrap = True
                End If
            Case 5
                If Field_Board_txt5.WordWrap = True Then
                    Field_Board_txt5.WordWrap = False
                Else
                    Field_Board_txt5.WordWrap = True
                End If
            Case 6
                If Field_Board_txt6.WordWrap = True Then
                    Field_Board_txt6.WordWrap = False
                Else
                    Field_Board_txt6.WordWrap = True
                End If
        End Select
    End Sub

#End Region

#Region "WebLinks"

    ''' <summary>
    ''' The first "Link N.txt" from one past Count_WebBooks that no file holds yet, so with 3 links
    ''' it is "Link 4.txt" unless that one is taken. Every new link lands in a file of its own.
    ''' </summary>
    Private Function oWebBook_NewFile() As String
        Dim File_Page As Single = Count_WebBooks + 1
        Do While My.Computer.FileSystem.FileExists(Location_WebBooks & "Link " & File_Page & ".txt")
            File_Page = File_Page + 1
        Loop
        Return Location_WebBooks & "Link " & File_Page & ".txt"
    End Function

    Private Sub oWebBook_Save()
        Try
            ' The append flag has no effect on the result, because oWebBook_NewFile always returns
            ' a file that does not exist yet. If the write throws, the box is not closed and the
            ' list is not refreshed, so the typed link stays in the box for another try.
            My.Computer.FileSystem.WriteAllText(oWebBook_NewFile(), Field_Input_tInput.Text, True)
            Graphics_SwitchInputBox("Close")
            oList_Refresh("WebBooks")
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies could not save this Web Link right now, please reopen the web book and try again")
        End Try
    End Sub

    Private Sub oWebBook_Open()
        ' A blank selection or an entry containing ">" is never passed to the shell.
        If List_WebBooks.Text.Contains(">") Or List_WebBooks.Text = "" Then
            Exit Sub
        Else
            Try
                ' Process.Start hands the selected text to the shell, which opens it with the
                ' default handler for that kind of address.
                Process.Start(List_WebBooks.SelectedItem)
            Catch ex As Exception
                oAlerts_Taskbar("Warning", "Veldetia Stickies could not open the selected link, please check it and try again")
            End Try
        End If
    End Sub

    Private Sub oWebBook_Edit()
        Try
            ' This sets Current_WebBook to the file of the selected link. If nothing matches, the
            ' previous value stays and that file is rewritten instead.
            oWebBook_DetermineFile()
            ' Current_WebBook is a path under "C:/Veldetia/Stickies/". Deleting first means the
            ' appending write below produces only the new text.
            My.Computer.FileSystem.DeleteFile("C:/Veldetia/Stickies/" & Current_WebBook)
            My.Computer.FileSystem.WriteAllText("C:/Veldetia/Stickies/" & Current_WebBook, Field_Input_tInput.Text, True)
            oList_Refresh("WebBooks")
            Current_InputPurpose = ""
            Graphics_SwitchInputBox("Close")
        Catch ex As Exception
            oAlerts_Taskbar("Warning", "Veldetia Stickies could not edit your Web Link, please try again")
            oList_Refresh("WebBooks")
        End Try
    End Sub

    Private Sub oWebBook_Copy()
        ' The guard also keeps Clipboard.SetText from ever getting an empty string, which it
        ' rejects with an exception.
        If List_WebBooks.Text.Contains(">") Or List_WebBooks.Text = "" Then
            oAlerts_Taskbar("Warning", "Please select an item and try again")
        Else
            Clipboard.SetText(List_WebBooks.Text)
        End If
    End Sub

    Private Sub oWebBook_DetermineFile()
        ' Scans indices 1 to 100 of WebLink, the same indices WebFile uses. The first exact match
        ' wins, so if two entries hold the same address, only the lower index is ever edited or
        ' removed.
        If Not List_WebBooks.Text = "" Then
            Dim counter As Single = 1
            Do While counter < 101
                If WebLink(counter) = List_WebBooks.Text Then
                    Current_WebBook = WebFile(counter)
                    Exit Sub
                End If
                counter = counter + 1
            Loop
        End If
    End Sub

    Private Sub oWebBook_Remove()
        If List_WebBooks.Text.Contains(">") Or List_WebBooks.Text = "" Then
            oAlerts_Taskbar("Warning", "Please select an item and try again")
            Exit Sub
        Else
            Try
                oWebBook_DetermineFile()
                My.Computer.FileSystem.DeleteFile("C:/Veldetia/Stickies/" & Current_WebBook)
                oList_Refresh("WebBooks")
            Catch ex As Exception
                oAlerts_Taskbar("Warning", "Veldetia Stickies could not remove the selected link, please try again")
                oList_Refresh("WebBooks")
            End Try
        End If
    End Sub

#End Region

#Region "Inputs"

    Private Sub oInput_Submit()
        ' Current_InputPurpose decides what the one input box means. A purpose not listed here
        ' makes Submit do nothing. "Search Backups" (folders) and "Search Backup" (files) are
        ' different cases.
        Select Case Current_InputPurpose
            Case "New WebBook"
                oInput_New_WebBook()
            Case "Edit WebBook"
                oInput_Edit_WebBook()
            Case "Rename Sticky"
                oInput_Rename_Sticky()
            Case "Save New Sticky"
                oInput_Save_New_Sticky()
            Case "Search Backups"
                oInput_Search_Backups()
            Case "Search Backup"
                oInput_Search_Backup()
            Case "Search Library"
                oInput_Search_Library()
            Case "Search Trash"
                oInput_Search_Trash()
            Case "Insert Date"
                oInput_Insert_Date()
            Case "Search Sticky"
                oInput_Search_Sticky()
            Case "Board"
                oInput_AddSticky()
        End Select
    End Sub

    Private Sub oInput_Search_Sticky()
        ' SearchItem 0 means search from the start of the sticky. Any other value means continue
        ' after the current selection.
        If SearchItem = 0 Then
            Dim StartPos As Integer = InStr(1, Field_Sticky_Document.Text, Field_Input_tInput.Text, CompareMethod.Binary)
            If StartPos = 0 Then
                oAlerts_Taskbar("Warning", "Could Not Find That Text In This Sticky...")
                Exit Sub
            Else
                ' InStr counts from 1 and Select counts from 0, so the found position is reduced
                ' by one.
                Field_Sticky_Document.Select(StartPos - 1, Field_Input_tInput.Text.Length)
                SearchItem = 1
            End If
        Else
            ' SelectionStart + 1 is the 1-based position of the current match, and +1 more skips
            ' past it. For example, a match selected at index 4 makes the next search start at
            ' position 6. The search is case-sensitive.
            Dim StartPos As Integer = InStr(Field_Sticky_Document.SelectionStart + 2, Field_Sticky_Document.Text, Field_Input_tInput.Text, CompareMethod.Binary)
            If StartPos = 0 Then
                oAlerts_Taskbar("Warning", "No More Occurances Found In This Sticky...")
                ' Resetting to 0 makes the next submit begin again from the top of the sticky.
                SearchItem = 0
                Exit Sub
            Else
                Field_Sticky_Document.Select(StartPos - 1, Field_Input_tInput.Text.Length)
            End If
        End If
        Field_Sticky_Document.ScrollToCaret()
        Field_Sticky_Document.Focus()
    End Sub

    Private Sub oInput_Search_Library()
        If Not Field_Input_tInput.Text = "" Then
            ' Names are typed without the extension, so ".rtf" is added before an exact,
            ' case-sensitive match against the list items. Setting Text selects the matching item.
            If List_Library.Items.Contains(Field_Input_tInput.Text & ".rtf") Then
                List_Library.Text = Field_Input_tInput.Text & ".rtf"
                Graphics_SwitchInputBox("Close")
            Else
                oAlerts_Taskbar("Warning", "Sticky " & Field_Input_tInput.Text & ".rtf Not Found")
            End If
        End If
    End Sub

    Private Sub oInput_Search_Backup()
        If Not Field_Input_tInput.Text = "" Then
            If List_Backups_Files.Items.Contains(Field_Input_tInput.Text & ".rtf") Then
                Graphics_SwitchInputBox("Close")
                List_Backups_Files.Text = Field_Input_tInput.Text & ".rtf"
            Else
                oAlerts_Taskbar("Warning", "Sticky " & Field_Input_tInput.Text & " Not Found")
            End If
        End If
    End Sub

    Private Sub oInput_Search_Backups()
        ' The backup folder name comes from the calendar field, not the text field, and the box
        ' stays open here.
        If Not Field_Input_tCalendar.Text = "" Then
            If List_Backups_Folders.Items.Contains(Field_Input_tCalendar.Text) Then
                ' Current_Backup is set before oBackups_Open runs, and the folder list is selected
                ' only after it returns.
                Current_Backup = Field_Input_tCalendar.Text
                oBackups_Open()
                List_Backups_Folders.Text = Current_Backup
            Else
                oAlerts_Taskbar("Warning", "Backup from " & Field_Input_tCalendar.Text & " Not Found")
            End If
        End If
    End Sub

    Private Sub oInput_Search_Trash()
        If Not Field_Input_tInput.Text = "" Then
            If List_Trash.Items.Contains(Field_Input_tInput.Text & ".rtf") Then
                List_Trash.Text = Field_Input_tInput.Text & ".rtf"
                Graphics_SwitchInputBox("Close")
            Else
                oAlerts_Taskbar("Warning", "Sticky " & Field_Input_tInput.Text & ".rtf Not Found")
            End If
        End If
    End Sub

    Private Sub oInput_Insert_Date()
        ' Outside the Sticky group nothing is inserted and the box stays open. Otherwise the date
        ' replaces the selection, or goes in at the caret if nothing is selected.
        If Current_Group = "Sticky" Then
            Field_Sticky_Document.SelectedText = Field_Input_tCalendar.Text
            Graphics_SwitchInputBox("Close")
        End If
    End Sub

    Private Sub oInput_Save_New_Sticky()
        ' Empty names and names containing "..." are refused. The text is selected so that typing
        ' replaces it.
        If Field_Input_tInput.Text = "" Or Field_Input_tInput.Text.Contains("...") Then
            oAlerts_Taskbar("Warning", "Please Enter a Valid Sticky Name")
            Field_Input_tInput.Focus()
            Field_Input_tInput.SelectAll()
        ElseIf List_Library.Items.Contains(Field_Input_tInput.Text & ".rtf") Then
            oAlerts_Taskbar("Warning", "Please try a different name, a sticky already exists with this name")
            Field_Input_tInput.Focus()
            Field_Input_tInput.SelectAll()
        Else
            oSticky_SaveAs()
            Graphics_SwitchInputBox("Close")
        End If
    End Sub

    Private Sub oInput_Rename_Sticky()
        ' Uses the same checks as saving a new sticky. Only an empty or "..." name leaves focus
        ' where it is. Closing the box is left to oLibrary_Rename.
        If Field_Input_tInput.Text = "" Or Field_Input_tInput.Text.Contains("...") Then
            oAlerts_Taskbar("Warning", "Please Enter a Valid Sticky Name")
        ElseIf List_Library.Items.Contains(Field_Input_tInput.Text & ".rtf") Then
            oAlerts_Taskbar("Warning", "Please try a different name, a sticky already exists with this name")
            Field_Input_tInput.Focus()
            Field_Input_tInput.SelectAll()
        Else
            oLibrary_Rename()
        End If
    End Sub

    Private Sub oInput_Edit_WebBook()
        If Field_Input_tInput.Text.Contains("http://") Or Field_Input_tInput.Text.Contains("HTTP://") Or Field_Input_tInput.Text.Contains("https://") Or Field_Input_tInput.Text.Contains("HTTPS://") Or Field_Input_tInput.Text.Contains("WWW.") Or Field_Input_tInput.Text.Contains("www.") Then
            oWebBook_Edit()
        Else
            oAlerts_Taskbar("Warning", "Please make sure you enter a valid URL (including http://www.")
        End If
    End Sub

    Private Sub oInput_New_WebBook()
        If Field_Input_tInput.Text.Contains("http://") Or Field_Input_tInput.Text.Contains("HTTP://") Or Field_Input_tInput.Text.Contains("https://") Or Field_Input_tInput.Text.Contains("HTTPS://") Or Field_Input_tInput.Text.Contains("WWW.") Or Field_Input_tInput.Text.Contains("www.") Then
            oWebBook_Save()
        Else
            oAlerts_Taskbar("Warning", "Please make sure you enter a valid URL (including http://www.")
        End If
    End Sub

    Private Sub oInput_AddSticky()
        ' No ".rtf" is added here, so the typed name must match the list item exactly, extension
        ' included. If it does not, nothing happens and no alert is shown.
        If List_Library.Items.Contains(Field_Input_Board_txtSticky.Text) Then
            ' Here the board number is compared with strings, while oBoard_Remove and oBoard_Wrap
            ' compare it with numbers. The board file gets the sticky's library path in place of
            ' its old text.
            Select Case Current_Board
                Case "1"
                    oLog_Replace("C:/Veldetia/Stickies/Board/1.txt", "C:/Veldetia/Stickies/Library/" & Field_Input_Board_txtSticky.Text)
                Case "2"
                    oLog_Replace("C:/Veldetia/Stickies/Board/2.txt", "C:/Veldetia/Stickies/Library/" & Field_Input_Board_txtSticky.Text)
                Case "3"
                    oLog_Replace("C:/Veldetia/Stickies/Board/3.txt", "C:/Veldetia/Stickies/Library/" & Field_Input_Board_txtSticky.Text)
                Case "4"
                    oLog_Replace("C:/Veldetia/Stickies/Board/4.txt", "C:/Veldetia/Stickies/Library/" & Field_Input_Board_txtSticky.Text)
                Case "5"
                    oLog_Replace("C:/Veldetia/Stickies/Board/5.txt", "C:/Veldetia/Stickies/Library/" & Field_Input_Board_txtSticky.Text)
                Case "6"
                    oLog_Replace("C:/Veldetia/Stickies/Board/6.txt", "C:/Veldetia/Stickies/Library/" & Field_Input_Board_txtSticky.Text)
            End Select
            oList_Refresh("Board")
            Graphics_SwitchInputBox("Close")
        End If
    End Sub

#End Region

#Region "Load"

    Private Sub Stickies_Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All lists are loaded before any alert, update check or starting screen is shown.
        oList_Refresh("Library")
        oList_Refresh("Trash")
        oList_Refresh("Import")
        oList_Refresh("WebBooks")
        oList_Refresh("Backups")
        oList_Refresh("Settings")
        If Flag_NewUser = True Then
            oAlerts_Taskbar("Information", "Welcome to Veldetia Stickies 5.1, You can access me anytime by double clicking my icon!")
        End If
        If Flag_Update = True Then
            Field_Settings_Update_Browser.Navigate("www.updates.example/access/downloads/stickies/global/latest.html")
        End If
        ' With a password set, the form starts on the Security screen instead of the Library.
        If Security_Password = "" Then
            Graphics_Reset("Library")
        Else
            Graphics_Reset("Security")
        End If
        ' The automatic backup runs after the starting screen is chosen, and Graphics is enabled
        ' only at the very end.
        If Flag_AutoBackup = True Then oBackups_AutoBackup()
        Graphics.Enabled = True
    End Sub

    Private Sub oAlerts_Taskbar(ByVal Type As String, ByVal Message As String)
        Try
            ' A type other than "Info", "Information" or "Warning" keeps whatever icon the last
            ' alert used.
            Select Case Type
                Case "Info", "Information"
                    Taskbar.BalloonTipIcon = ToolTipIcon.Info
                Case "Warning"
                    Taskbar.BalloonTipIcon = ToolTipIcon.Warning
            End Select
            Taskbar.BalloonTipText = Message
            ' The 100 ms timeout is a request; Windows applies its own minimum display time. Any
            ' exception is ignored, so a failed alert never interrupts the action that raised it.
            Taskbar.ShowBalloonTip(100)
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
