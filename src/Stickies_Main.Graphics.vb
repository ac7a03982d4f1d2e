' Slides the main form's full-size panels sideways and the input box up or down, all stepped by
' the Graphics timer. Graphics_SwitchField names the incoming and outgoing panels in
' Graphics_OpenGroup and Graphics_CloseGroup. On each tick Graphics_Open moves the incoming panel
' 20 px left toward X 0, and Graphics_Close moves the outgoing panel 20 px right toward X 320.
' Each clears its group name once its panel is in place; the incoming panel's arrival also sets
' Current_Group. Graphics_SwitchInputBox picks an input panel and flips Flag_InputStatus, after
' which Graphics_MoveInputBox moves the box 5 px per tick. Flag_Locked, set when the Security
' panel arrives, halts the tick work and further switches.
Partial Public Class Stickies_Main
    Inherits System.Windows.Forms.Form

#Region " Private Subprocedures "
    ''' <summary>
    ''' Drives every animation; while Flag_Locked is set, a tick changes nothing.
    ''' </summary>
    Private Sub Graphics_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Graphics.Tick
        If Flag_Locked = False Then
            ' A hidden form stops the timer, but the rest of this tick still runs.
            If Visible = False Then Graphics.Enabled = False
            If Flag_InputMove = True Then Graphics_MoveInputBox()
            ' Both panels step only while both group names are set. A full 320 px slide takes 16
            ' moving calls, and a 17th call finds the panel at its mark and clears the name.
            If Graphics_OpenGroup <> "" And Graphics_CloseGroup <> "" Then
                Graphics_Open() : Graphics_Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Starts a slide to the named field and refreshes that field's list. Switching to the field
    ''' already shown starts no slide, but the refresh and menu reset still happen.
    ''' </summary>
    Private Sub Graphics_SwitchField(ByVal Field_Name As String)
        ' A slide still running is finished at once, so Current_Group is up to date and the next
        ' slide starts with both panels at rest.
        Do While Graphics_OpenGroup <> "" And Graphics_CloseGroup <> "" : Graphics_Open() : Graphics_Close() : Loop
        If Flag_Locked = False Then
            If Current_Group <> Field_Name Then
                Graphics_CloseGroup = Current_Group
                Graphics_OpenGroup = Field_Name
            End If
            Select Case Field_Name
                ' The toolbar is laid out again: under Mono its first layout can leave the items that
                ' came back from its overflow stacked over one another.
                Case "Sticky" : Field_Sticky_Document.Focus() : Menu_Sticky.PerformLayout()
                Case "Library" : oList_Refresh("Library")
                Case "Settings" : oList_Refresh("Settings")
                ' Clearing Current_Backup before the refresh means the Backups list opens with no
                ' backup chosen.
                Case "Backups" : Current_Backup = "" : oList_Refresh("Backups")
                Case "WebBooks" : oList_Refresh("WebBooks")
                Case "Import" : oList_Refresh("Import")
                Case "Trash" : oList_Refresh("Trash")
                Case "Board" : oList_Refresh("Board")
            End Select
            ' The menu state is set at once, before the slide has visibly finished.
            Graphics_SwitchInterfaces(Field_Name)
        End If
    End Sub
    ''' <summary>
    ''' Every command starts disabled and the field then enables only what it supports, so a name
    ''' not listed here leaves all the file and edit commands off.
    ''' </summary>
    Private Sub Graphics_SwitchInterfaces(ByVal Field_Name As String)
        'Assert Interfaces As Disabled
        Menu_Main_cmdCreate.Enabled = False
        Menu_Main_cmdOpen.Enabled = False
        Menu_Main_cmdSave.Enabled = False
        Menu_Main_File_cmdCreate.Enabled = False
        Menu_Main_File_cmdOpen.Enabled = False
        Menu_Main_File_cmdSave.Enabled = False
        Menu_Main_cmdUndo.Enabled = False
        Menu_Main_cmdRedo.Enabled = False
        Menu_Main_Edit_cmdUndo.Enabled = False
        Menu_Main_Edit_cmdRedo.Enabled = False
        Menu_Main_Edit_cmdCopy.Enabled = False
        Menu_Main_Edit_cmdCut.Enabled = False
        Menu_Main_Edit_cmdPaste.Enabled = False
        Menu_Main_Edit_cmdSearch.Enabled = False
        ' The main menu and the taskbar buttons are on by default; only Security turns them off
        ' below.
        Menu_Main.Enabled = True
        Field_Taskbar_cmdCreate.Enabled = True
        Field_Taskbar_cmdOpen.Enabled = True

        Select Case Field_Name
            Case "Welcome"
                Menu_Main_cmdCreate.Enabled = True
                Menu_Main_File_cmdCreate.Enabled = True
            Case "Sticky"
                Menu_Main_cmdCreate.Enabled = True
                Menu_Main_cmdOpen.Enabled = True
                Menu_Main_cmdSave.Enabled = True
                Menu_Main_File_cmdCreate.Enabled = True
                Menu_Main_File_cmdOpen.Enabled = True
                Menu_Main_File_cmdSave.Enabled = True
                Menu_Main_cmdUndo.Enabled = True
                Menu_Main_cmdRedo.Enabled = True
                Menu_Main_Edit_cmdUndo.Enabled = True
                Menu_Main_Edit_cmdRedo.Enabled = True
                Menu_Main_Edit_cmdCopy.Enabled = True
                Menu_Main_Edit_cmdCut.Enabled = True
                Menu_Main_Edit_cmdPaste.Enabled = True
                Menu_Main_Edit_cmdSearch.Enabled = True
            Case "Library"
                Menu_Main_cmdCreate.Enabled = True
                Menu_Main_cmdOpen.Enabled = True
                Menu_Main_File_cmdCreate.Enabled = True
                Menu_Main_File_cmdOpen.Enabled = True
                Menu_Main_Edit_cmdCopy.Enabled = True
                Menu_Main_Edit_cmdCut.Enabled = True
                Menu_Main_Edit_cmdSearch.Enabled = True
            Case "Settings"
                Menu_Main_cmdSave.Enabled = True
                Menu_Main_File_cmdSave.Enabled = True
            Case "Backups"
                Menu_Main_cmdCreate.Enabled = True
                Menu_Main_cmdOpen.Enabled = True
                Menu_Main_File_cmdCreate.Enabled = True
                Menu_Main_File_cmdOpen.Enabled = True
                Menu_Main_Edit_cmdSearch.Enabled = True
            Case "WebBooks"
                Menu_Main_cmdCreate.Enabled = True
                Menu_Main_cmdOpen.Enabled = True
                Menu_Main_File_cmdCreate.Enabled = True
                Menu_Main_File_cmdOpen.Enabled = True
                Menu_Main_Edit_cmdCopy.Enabled = False
                Menu_Main_Edit_cmdCut.Enabled = False
                Menu_Main_Edit_cmdPaste.Enabled = False
                Menu_Main_Edit_cmdSearch.Enabled = False
            Case "Import"
                Menu_Main_cmdCreate.Enabled = True
                Menu_Main_File_cmdCreate.Enabled = True
            Case "Trash"
                Menu_Main_cmdOpen.Enabled = True
                Menu_Main_File_cmdOpen.Enabled = True
                Menu_Main_Edit_cmdSearch.Enabled = True
            ' With the lock screen showing, the whole main menu and both taskbar buttons are off,
            ' so nothing can start another field from them.
            Case "Security"
                Menu_Main.Enabled = False
                Field_Taskbar_cmdCreate.Enabled = False
                Field_Taskbar_cmdOpen.Enabled = False
            ' Board keeps only the defaults: the menu and taskbar are on, and the file and edit
            ' commands are off.
            Case "Board"

        End Select
    End Sub
    ''' <summary>
    ''' Each call flips Flag_InputStatus, so calls must alternate between showing and closing. One
    ''' call with "Text" raises the box, and the next call, often "Close", lowers it.
    ''' </summary>
    Private Sub Graphics_SwitchInputBox(ByVal Purpose As String)
        Field_Input_pCalendar.Visible = False
        Field_Input_pText.Visible = False
        Field_Input_pZoom.Visible = False
        ' Zoom turns Select off again below, so every other purpose keeps both buttons usable.
        Field_Input_bSelect.Enabled = True
        Field_Input_bCancel.Enabled = True
        Field_Input_pBoard.Visible = False
        Select Case Purpose
            Case "Text" : Field_Input_pText.Visible = True
            Case "Calendar" : Field_Input_pCalendar.Visible = True
            Case "Zoom" : Field_Input_pZoom.Visible = True : Field_Input_bSelect.Enabled = False : Field_Input_bZoomIn.Focus()
            ' Close shows no panel; it clears the entered text and the purpose so the next opening
            ' starts empty.
            Case "Close" : Field_Input.Text = "" : Current_InputPurpose = ""
            Case "Board" : Field_Input_pBoard.Visible = True : Current_InputPurpose = "Board"
        End Select
        ' The value flipped here decides which way Graphics_MoveInputBox moves the box on the
        ' coming ticks.
        If Flag_InputStatus = True Then Flag_InputStatus = False Else Flag_InputStatus = True
        Flag_InputMove = True
    End Sub
    ''' <summary>
    ''' Moves the incoming panel 20 px left on each call. Its X must be a multiple of 20 from 0 to
    ''' 320, or it never equals 0 and the slide never ends. For example, X 320 reaches 0 after 16
    ''' calls, and the 17th call records the arrival.
    ''' </summary>
    Private Sub Graphics_Open()
        Select Case Graphics_OpenGroup
            Case "Library"
                If Field_Library.Location.X <> 0 Then Field_Library.Location = New Point(Field_Library.Location.X - 20, Field_Library.Location.Y) Else Current_Group = "Library" : Graphics_OpenGroup = ""
            Case "Sticky"
                If Field_Sticky.Location.X <> 0 Then Field_Sticky.Location = New Point(Field_Sticky.Location.X - 20, Field_Sticky.Location.Y) Else Current_Group = "Sticky" : Graphics_OpenGroup = ""
            Case "Settings"
                If Field_Settings.Location.X <> 0 Then Field_Settings.Location = New Point(Field_Settings.Location.X - 20, Field_Settings.Location.Y) Else Current_Group = "Settings" : Graphics_OpenGroup = ""
            Case "Backups"
                If Field_Backups.Location.X <> 0 Then Field_Backups.Location = New Point(Field_Backups.Location.X - 20, Field_Backups.Location.Y) Else Current_Group = "Backups" : Graphics_OpenGroup = ""
            Case "Trash"
                If Field_Trash.Location.X <> 0 Then Field_Trash.Location = New Point(Field_Trash.Location.X - 20, Field_Trash.Location.Y) Else Current_Group = "Trash" : Graphics_OpenGroup = ""
            Case "WebBooks"
                If Field_WebBooks.Location.X <> 0 Then Field_WebBooks.Location = New Point(Field_WebBooks.Location.X - 20, Field_WebBooks.Location.Y) Else Current_Group = "WebBooks" : Graphics_OpenGroup = ""
            Case "Import"
                If Field_Import.Location.X <> 0 Then Field_Import.Location = New Point(Field_Import.Location.X - 20, Field_Import.Location.Y) Else Current_Group = "Import" : Graphics_OpenGroup = ""
            Case "Security"
                ' The password box is cleared on every step. Arrival sets Flag_Locked, which stops
                ' the tick's work and blocks Graphics_SwitchField until the flag is cleared.
                If Field_Security.Location.X <> 0 Then Field_Security_tInput.Text = "" : Field_Security.Location = New Point(Field_Security.Location.X - 20, Field_Security.Location.Y) Else Current_Group = "Security" : Graphics_OpenGroup = "" : Flag_Locked = True
            Case "Board"
                If Field_Board.Location.X <> 0 Then Field_Board.Location = New Point(Field_Board.Location.X - 20, Field_Board.Location.Y) Else Current_Group = "Board" : Graphics_OpenGroup = ""
        End Select
    End Sub
    ''' <summary>
    ''' Mirrors Graphics_Open: the outgoing panel moves 20 px right until it sits at X 320, off to
    ''' the side.
    ''' </summary>
    Private Sub Graphics_Close()
        ' An open input box is sent down on the first step. That call flips Flag_InputStatus to
        ' False, so later steps skip this line.
        If Flag_InputStatus = True Then Graphics_SwitchInputBox("Close")
        Select Case Graphics_CloseGroup
            Case "Library"
                If Field_Library.Location.X <> 320 Then Field_Library.Location = New Point(Field_Library.Location.X + 20, Field_Library.Location.Y) Else Graphics_CloseGroup = ""
            Case "Sticky"
                ' Once the sticky panel is fully out of view, its contents are cleared.
                If Field_Sticky.Location.X <> 320 Then Field_Sticky.Location = New Point(Field_Sticky.Location.X + 20, Field_Sticky.Location.Y) Else Graphics_CloseGroup = "" : oSticky_Clear()
            Case "Settings"
                If Field_Settings.Location.X <> 320 Then Field_Settings.Location = New Point(Field_Settings.Location.X + 20, Field_Settings.Location.Y) Else Graphics_CloseGroup = ""
            Case "Backups"
                If Field_Backups.Location.X <> 320 Then Field_Backups.Location = New Point(Field_Backups.Location.X + 20, Field_Backups.Location.Y) Else Graphics_CloseGroup = ""
            Case "Trash"
                If Field_Trash.Location.X <> 320 Then Field_Trash.Location = New Point(Field_Trash.Location.X + 20, Field_Trash.Location.Y) Else Graphics_CloseGroup = ""
            Case "WebBooks"
                If Field_WebBooks.Location.X <> 320 Then Field_WebBooks.Location = New Point(Field_WebBooks.Location.X + 20, Field_WebBooks.Location.Y) Else Graphics_CloseGroup = ""
            Case "Import"
                If Field_Import.Location.X <> 320 Then Field_Import.Location = New Point(Field_Import.Location.X + 20, Field_Import.Location.Y) Else Graphics_CloseGroup = ""
            Case "Security"
                If Field_Security.Location.X <> 320 Then Field_Security.Location = New Point(Field_Security.Location.X + 20, Field_Security.Location.Y) Else Graphics_CloseGroup = ""
            Case "Board"
                If Field_Board.Location.X <> 320 Then Field_Board.Location = New Point(Field_Board.Location.X + 20, Field_Board.Location.Y) Else Graphics_CloseGroup = ""
        End Select
    End Sub
    ''' <summary>
    ''' Moves the box 5 px per tick: up to Y 298 when Flag_InputStatus is True, down to Y 368
    ''' otherwise. That is 14 steps over the 70 px gap, so the start Y must differ from the target
    ''' by a multiple of 5.
    ''' </summary>
    Private Sub Graphics_MoveInputBox()
        Select Case Flag_InputStatus
            Case True
                ' On arrival at the top, the movement stops and focus goes to the first matching
                ' control of the visible panel: the text box, then the calendar, then zoom-in. The
                ' board panel gets no focus here.
                If Field_Input.Location.Y <> 298 Then Field_Input.Location = New Point(Field_Input.Location.X, Field_Input.Location.Y - 5) Else Flag_InputStatus = True : Flag_InputMove = False : If Field_Input_pText.Visible = True Then Field_Input_tInput.Focus() : Field_Input_tInput.SelectAll() Else If Field_Input_pCalendar.Visible = True Then Field_Input_tCalendar.Focus() Else If Field_Input_pZoom.Visible = True Then Field_Input_bZoomIn.Focus()
            Case Else
                ' On arrival at the bottom, the movement stops and the box stays closed until
                ' Graphics_SwitchInputBox is called again.
                If Field_Input.Location.Y <> 368 Then Field_Input.Location = New Point(Field_Input.Location.X, Field_Input.Location.Y + 5) Else Flag_InputStatus = False : Flag_InputMove = False
        End Select
    End Sub
    ''' <summary>
    ''' Cycles the window through 1, 0.75, 0.5 and 0.25 and then back to 1. Steps of 0.25 are exact
    ''' in binary floating point, so the equality test does hit 0.25.
    ''' </summary>
    Private Sub Graphics_ToggleOpacity()
        If Me.Opacity = 0.25 Then Me.Opacity = 1 Else Me.Opacity = Me.Opacity - 0.25
    End Sub
#End Region

End Class
