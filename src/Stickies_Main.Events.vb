' Connects the form's controls and tray menu to handler routines defined elsewhere in the partial
' class, so each handler here stays a thin bridge. Board slots 1 to 6 each have a text box and an
' image whose MouseDown records the slot number in Current_Board, unless Flag_InputStatus is set.
' The security panel unlocks only when the typed text equals Security_Password. Unlocking clears
' Flag_Locked, re-enables Graphics and switches to the Library field. The tray menu toggles, shows
' or hides the window and enables Lock only when a password exists.
Option Strict On
Imports Microsoft.Win32

Partial Public Class Stickies_Main
    Inherits System.Windows.Forms.Form

    '=========================================
    ' Fields
    '=========================================

    Private Sub Field_Backups_bDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_bDelete.Click
        oBackups_BackupRemove()
    End Sub
    Private Sub Field_Backups_bExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_bExport.Click
        oBackups_Export()
    End Sub
    Private Sub Field_Backups_bToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_bToday.Click
        oBackups_Today()
    End Sub
    Private Sub Field_Backups_bSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Backups_bSearch.Click
        ' Current_Backup is emptied before Click_Search runs, so the search starts with no backup
        ' selected.
        Current_Backup = ""
        Click_Search()
    End Sub
    Private Sub Field_Board_cmdAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Board_cmdAdd.Click
        oBoard_Add()
    End Sub
    Private Sub Field_Board_txt1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_txt1.MouseDown
        ' While Flag_InputStatus is True the chosen slot is frozen, so clicking another board
        ' during input leaves Current_Board unchanged. Slots are kept as the strings "1" to "6",
        ' and the text box and image of a slot set the same value.
        If Flag_InputStatus = False Then Current_Board = "1"
    End Sub
    Private Sub Field_Board_txt2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_txt2.MouseDown
        If Flag_InputStatus = False Then Current_Board = "2"
    End Sub
    Private Sub Field_Board_txt3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_txt3.MouseDown
        If Flag_InputStatus = False Then Current_Board = "3"
    End Sub
    Private Sub Field_Board_txt4_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_txt4.MouseDown
        If Flag_InputStatus = False Then Current_Board = "4"
    End Sub
    Private Sub Field_Board_txt5_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_txt5.MouseDown
        If Flag_InputStatus = False Then Current_Board = "5"
    End Sub
    Private Sub Field_Board_txt6_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_txt6.MouseDown
        If Flag_InputStatus = False Then Current_Board = "6"
    End Sub
    Private Sub Field_Board_cmdRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Board_cmdRemove.Click
        oBoard_Remove()
    End Sub
    Private Sub Field_Board_cmdWrap_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Board_cmdWrap.Click
        oBoard_Wrap()
    End Sub
    Private Sub Field_Board_cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Board_cmdEdit.Click
        oBoard_Edit()
    End Sub
    Private Sub Field_Board_img1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Board_img1.DoubleClick
        ' MouseDown fires before DoubleClick, so Current_Board already names this slot when the
        ' menu opens. The menu appears at a fixed offset from the form's top-left corner in screen
        ' coordinates: a form at (100, 50) puts it at (250, 250).
        Context_Board.Show(Location.X + 150, Location.Y + 200)
    End Sub
    Private Sub Field_Board_img1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_img1.MouseDown
        ' Same guard as the matching text box, so pressing either the picture or the text of slot
        ' 1 selects it.
        If Flag_InputStatus = False Then Current_Board = "1"
    End Sub
    Private Sub Field_Board_img2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Board_img2.DoubleClick
        Context_Board.Show(Location.X + 150, Location.Y + 200)
    End Sub
    Private Sub Field_Board_img2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_img2.MouseDown
        If Flag_InputStatus = False Then Current_Board = "2"
    End Sub
    Private Sub Field_Board_img3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Board_img3.DoubleClick
        Context_Board.Show(Location.X + 150, Location.Y + 200)
    End Sub
    Private Sub Field_Board_img3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_img3.MouseDown
        If Flag_InputStatus = False Then Current_Board = "3"
    End Sub
    Private Sub Field_Board_img4_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Board_img4.DoubleClick
        Context_Board.Show(Location.X + 150, Location.Y + 200)
    End Sub
    Private Sub Field_Board_img4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_img4.MouseDown
        If Flag_InputStatus = False Then Current_Board = "4"
    End Sub
    Private Sub Field_Board_img5_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Board_img5.DoubleClick
        Context_Board.Show(Location.X + 150, Location.Y + 200)
    End Sub
    Private Sub Field_Board_img5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_img5.MouseDown
        If Flag_InputStatus = False Then Current_Board = "5"
    End Sub
    Private Sub Field_Board_img6_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Board_img6.DoubleClick
        Context_Board.Show(Location.X + 150, Location.Y + 200)
    End Sub
    Private Sub Field_Board_img6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Field_Board_img6.MouseDown
        If Flag_InputStatus = False Then Current_Board = "6"
    End Sub
    Private Sub Field_Security_bSubmit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Security_cmdSubmit.Click
        ' Plain case-sensitive string equality against the stored password. On a mismatch the user
        ' gets a tray warning and the typed text stays selected, so the next keystroke replaces
        ' it.
        If Field_Security_tInput.Text = Security_Password Then
            Flag_Locked = False
            Graphics.Enabled = True
            Graphics_SwitchField("Library")
        Else
            oAlerts_Taskbar("Warning", "Incorrect Password, Please Try Again...")
            Field_Security_tInput.Focus()
            Field_Security_tInput.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Enter unlocks exactly like the Submit button, with the same three steps in the same order,
    ''' but a wrong password here gives no warning and keeps the text.
    ''' </summary>
    Private Sub Field_Security_tInput_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Field_Security_tInput.KeyPress
        ' The Enter key sends a carriage return.
        If e.KeyChar = ControlChars.Cr Then

            ' Any other key falls through untouched and is typed into the box as usual.
            If Field_Security_tInput.Text = Security_Password Then

                Flag_Locked = False
                Graphics.Enabled = True
                ' Graphics is re-enabled before the field switch, so the Library view is usable as
                ' soon as it appears.
                Graphics_SwitchField("Library")
            End If
        End If
    End Sub
    Private Sub Field_Security_iImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Security_iImage.Click
        ' Clicking the lock image returns focus to the password box and selects its contents,
        ' ready for retyping.
        Field_Security_tInput.Focus()
        Field_Security_tInput.SelectAll()
    End Sub
    Private Sub List_Trash_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_Trash.MouseDoubleClick
        ' The selected item's text decides the action. An empty selection or a row containing ">"
        ' is ignored, and any other entry is opened from the trash.
        If List_Trash.Text.Contains(">") Or List_Trash.Text = "" Then
            Exit Sub
        Else
            oTrash_Open()
        End If
    End Sub
    Private Sub Field_Trash_bPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Trash_bPreview.Click
        ' Unlike the double-click path, the Preview button calls oTrash_Open without checking the
        ' selection first.
        oTrash_Open()
    End Sub
    Private Sub Field_Trash_bRestore_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Trash_bRestore.Click
        oTrash_FileRestore()
    End Sub
    Private Sub Field_Trash_bRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Trash_bRemove.Click
        oTrash_FileDelete()
    End Sub
    Private Sub Field_Trash_bEmpty_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Trash_bEmpty.Click
        oTrash_Clear()
    End Sub
    Private Sub List_WebBooks_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles List_WebBooks.MouseDoubleClick
        ' Double-clicking an empty selection or a ">" row starts a new item through Click_Create.
        ' Any other row is opened through Click_Open.
        If List_WebBooks.Text = "" Or List_WebBooks.Text.Contains(">") Then
            Click_Create()
        Else
            Click_Open()
        End If
    End Sub
    Private Sub Field_WebBooks_bOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_WebBooks_bOpen.Click
        oWebBook_Open()
    End Sub
    Private Sub Field_WebBooks_bEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_WebBooks_bEdit.Click
        ' The Edit button is routed to Click_Cut rather than to an oWebBook_ routine.
        Click_Cut()
    End Sub
    Private Sub Field_WebBooks_bDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_WebBooks_bDelete.Click
        oWebBook_Remove()
    End Sub
    Private Sub Input_bSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Input_bSelect.Click
        oInput_Submit()
    End Sub
    Private Sub Input_bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Input_bCancel.Click
        ' Cancel closes the input box without submitting anything.
        Graphics_SwitchInputBox("Close")
    End Sub
    Private Sub Field_Input_bZoomIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Input_bZoomIn.Click
        oSticky_ZoomIn()
    End Sub
    Private Sub Field_Input_bZoomOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Input_bZoomOut.Click
        oSticky_ZoomOut()
    End Sub
    Private Sub Field_Input_bResetZoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Input_bResetZoom.Click
        oSticky_ZoomReset()
    End Sub
    Private Sub Field_Input_tInput_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Field_Input_tInput.KeyPress
        ' Enter in the input box submits, the same as the Select button, so both paths end in
        ' oInput_Submit.
        If e.KeyChar = ControlChars.Cr Then
            oInput_Submit()
        End If
    End Sub

    '===========================================
    ' Taskbar Menu
    '===========================================
    Private Sub Taskbar_BalloonTipClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles Taskbar.BalloonTipClicked
        ' Only a balloon whose text contains the new-version notice opens the web page. Clicks on
        ' other balloon messages do nothing.
        If Taskbar.BalloonTipText.Contains("There is a new version of Veldetia Stickies") Then Process.Start("www.stickies-home.example/stickies.html")
    End Sub
    Private Sub Taskbar_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Taskbar.MouseDoubleClick
        ' Double-clicking the tray icon toggles the window: hidden when visible, shown when not.
        If Me.Visible = True Then
            Graphics_Hide()
        Else
            Graphics_Show()
        End If
    End Sub
    Private Sub Taskbar_bHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdHome.Click
        Graphics_Show()
    End Sub
    Private Sub Taskbar_bExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdExit.Click
        ' Application.Exit closes every form and ends the message loop, so it needs no separate
        ' hide step.
        Application.Exit()
    End Sub
    Private Sub Taskbar_bLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdLock.Click
        ' Lock only switches to the Security field. Access then depends on the password check in
        ' the submit and Enter handlers.
        Graphics_SwitchField("Security")
    End Sub
    Private Sub Taskbar_bCreate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdCreate.Click
        ' The window is shown before Click_Create, so creation starts with the main form visible.
        Graphics_Show()
        Click_Create()
    End Sub
    Private Sub Taskbar_bOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Field_Taskbar_cmdOpen.Click
        Graphics_Show()
        ' Open brings the window forward and goes straight to the Library field, whichever field
        ' was showing before.
        Graphics_SwitchField("Library")
    End Sub
    Private Sub Context_Taskbar_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Context_Taskbar.Opening
        ' Re-checked each time the tray menu opens, so setting or clearing the password takes
        ' effect the next time the menu is shown. With no password, Lock is greyed out, because
        ' nothing could unlock the Security field.
        If Security_Password = "" Then
            Field_Taskbar_cmdLock.Enabled = False
        Else
            Field_Taskbar_cmdLock.Enabled = True
        End If
    End Sub
End Class
