''' <summary>
''' Runs start-up from the splash form: once it is shown, it reads a stored version string and then
''' either installs, upgrades or loads the data folder before opening Stickies_Main. Every file read
''' goes through oLoad_Log, which puts the text in the shared Log_Data, so callers use Log_Data
''' right after the read and treat a thrown exception as a missing file. The install and upgrade
''' paths write a newer version and then call oInitiateLoad again. A fresh install therefore passes
''' from no version to 5.0.0 to 5.2.0 before loading. Loading creates missing folders, reads
''' settings and boards, counts the run and then chooses how the main form appears.
''' </summary>
Public Class Stickies_Splash
    Private Sub Stickies_Splash_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        oInitiateLoad()
    End Sub
    Public Sub oInitiateLoad()
        Try
            'vversion display checking
            oLoad_Log("Control/Version.txt")
        Catch ex As Exception
            ' A missing or unreadable version file means nothing usable is installed, and
            ' oInstall_Everything finishes the whole start-up itself through its own oInitiateLoad
            ' call.
            oInstall_Everything()
            ' Leaving here keeps the Select below from acting on whatever Log_Data held before the
            ' failed read.
            Exit Sub 'vthis all makes sure that if the version isnt there then we re-install the program
        End Try
        ' Log_Data is overwritten by every later read, so the version text is kept here first.
        Current_Version = Log_Data

        ' Each older version maps to an upgrade that rewrites the version and re-enters this
        ' method. For example, "4.1.0" runs the "<5" upgrade, the next pass reads "5.2.0" and
        ' loads normally. Any unknown text triggers a full reinstall.
        Select Case Log_Data
            'Move forward if needed, depending on current version
            Case "4.0.0"
                oInstall_Update("<5")
            Case "4.1.0"
                oInstall_Update("<5")
            Case "5.0.0"
                oInstall_Update(">5")
            Case "5.1.0"
                ' "5.1.0" only has its version rewritten, because the "5.2.0" branch of
                ' oInstall_Update does no other work.
                oInstall_Update("5.2.0")
            Case "5.2.0"
                ' Directories come first so that the Settings and Board folders exist before
                ' oLoad_Settings recreates files inside them.
                oLoad_Directories()
                oLoad_Settings()
                oLoad_UpdateUsage()
                oLoad_Complete()
            Case Else
                oInstall_Everything()
        End Select
    End Sub
    Public Sub oLoad_Settings()
        'vnow we start the loading procedure
        'veveryday settings loading
        Flag_AutoBackup = False
        ' The flags start off, so a settings file that holds any number other than 1 leaves its
        ' option disabled.
        Flag_AutoSave = False
        Flag_InFront = False
        Flag_Startup = False
        'vset the security password
        Try
            Security_Password = ""
            oLoad_Log("Control/Password.txt")
            ' An empty file leaves the password as the empty string. A missing file is recreated
            ' empty in the Catch.
            If Log_Data = "" Then
                'Nothing
            Else
                Security_Password = Log_Data
            End If
        Catch ex As Exception
            oLog_Replace("C:/Veldetia/Stickies/Control/Password.txt", "")
        End Try
        'vset the autobackup
        Try
            oLoad_Log("Settings/AutoBackup.txt")
            ' Log_Data is text compared with a number, so VB converts it. "1" turns the option on,
            ' and non-numeric content throws and falls into the Catch below.
            If Log_Data = 1 Then
                Flag_AutoBackup = True
            End If
        Catch ex As Exception
            ' An unreadable or missing setting defaults to on, and its file is rewritten as "1" so
            ' the next run reads it cleanly.
            Flag_AutoBackup = True
            oLog_Replace("C:/Veldetia/Stickies/Settings/AutoBackup.txt", "1")
        End Try
        'vset the autosave
        Try
            oLoad_Log("Settings/AutoSave.txt")
            If Log_Data = 1 Then
                Flag_AutoSave = True
            End If
        Catch ex As Exception
            Flag_AutoSave = True
            oLog_Replace("C:/Veldetia/Stickies/Settings/AutoSave.txt", "1")
        End Try
        'vset the infront
        Try
            oLoad_Log("Settings/InFront.txt")
            If Log_Data = 1 Then
                Flag_InFront = True
            End If
        Catch ex As Exception
            Flag_InFront = True
            oLog_Replace("C:/Veldetia/Stickies/Settings/InFront.txt", "1")
        End Try
        'vset the update
        Try
            oLoad_Log("Settings/Update.txt")
            If Log_Data = 1 Then
                Flag_Update = True
            End If
        Catch ex As Exception
            Flag_Update = True
            oLog_Replace("C:/Veldetia/Stickies/Settings/Update.txt", "1")
        End Try
        'vset the startup
        Try
            oLoad_Log("Settings/Startup.txt")
            If Log_Data = 1 Then
                Flag_Startup = True
            End If
        Catch ex As Exception
            ' Defaulting start-up to on also registers the entry assembly path for start-up, not
            ' just the flag.
            Flag_Startup = True
            oLog_Replace("C:/Veldetia/Stickies/Settings/Startup.txt", "1")
            oStartupOn("Veldetia Stickies", Reflection.Assembly.GetEntryAssembly.Location)
        End Try
        'boards (incase of corruption)
        Try
            ' The board's text is not used here. The read only detects a missing or unreadable
            ' board, which the Catch replaces with an empty file.
            oLoad_Log("Board/1.txt")
            If Log_Data = "" Then

            End If
        Catch ex As Exception
            oLog_Create("C:/Veldetia/Stickies/Board/1.txt", "")
        End Try
        Try
            oLoad_Log("Board/2.txt")
            If Log_Data = "" Then

            End If
        Catch ex As Exception
            oLog_Create("C:/Veldetia/Stickies/Board/2.txt", "")
        End Try
        Try
            oLoad_Log("Board/3.txt")
            If Log_Data = "" Then

            End If
        Catch ex As Exception
            oLog_Create("C:/Veldetia/Stickies/Board/3.txt", "")
        End Try
        Try
            oLoad_Log("Board/4.txt")
            If Log_Data = "" Then

            End If
        Catch ex As Exception
            oLog_Create("C:/Veldetia/Stickies/Board/4.txt", "")
        End Try
        Try
            oLoad_Log("Board/5.txt")
            If Log_Data = "" Then

            End If
        Catch ex As Exception
            oLog_Create("C:/Veldetia/Stickies/Board/5.txt", "")
        End Try
        Try
            oLoad_Log("Board/6.txt")
            If Log_Data = "" Then

            End If
        Catch ex As Exception
            oLog_Create("C:/Veldetia/Stickies/Board/6.txt", "")
        End Try
    End Sub
    Public Sub oLoad_Directories()
        'vmake sure that all of the directories are there

        If My.Computer.FileSystem.DirectoryExists("C:/Veldetia/Stickies/Library") = False Then
            ' Only absent folders are created, so existing libraries, backups and boards stay as
            ' they are.
            oDirectory_Create("C:/Veldetia/Stickies/Library/")
        End If
        If My.Computer.FileSystem.DirectoryExists("C:/Veldetia/Stickies/Backups") = False Then
            oDirectory_Create("C:/Veldetia/Stickies/Backups/")
        End If
        If My.Computer.FileSystem.DirectoryExists("C:/Veldetia/Stickies/WebBooks") = False Then
            oDirectory_Create("C:/Veldetia/Stickies/WebBooks/")
        End If
        If My.Computer.FileSystem.DirectoryExists("C:/Veldetia/Stickies/Trash") = False Then
            oDirectory_Create("C:/Veldetia/Stickies/Trash/")
        End If
        If My.Computer.FileSystem.DirectoryExists("C:/Veldetia/Stickies/Settings") = False Then
            oDirectory_Create("C:/Veldetia/Stickies/Settings/")
        End If
        If My.Computer.FileSystem.DirectoryExists("C:/Veldetia/Stickies/Board") = False Then
            oDirectory_Create("C:/Veldetia/Stickies/Board/")
        End If
    End Sub
    Public Sub oLoad_UpdateUsage()
        'vupdates the amount of times the app has been used
        Try
            oLoad_Log("Control/Usage.txt")
            ' The stored text is converted to a number and incremented. For example, "7" is
            ' written back as 8.
            Count_Usage = Log_Data
            Count_Usage += 1
            oLog_Replace("C:/Veldetia/Stickies/Control/Usage.txt", Count_Usage)
        Catch ex As Exception
            ' Conversion or read failures land here, and the file is created with whatever
            ' Count_Usage currently holds.
            oLog_Create("C:/Veldetia/Stickies/Control/Usage.txt", Count_Usage)
        End Try
    End Sub
    Public Sub oLoad_Complete()
        'vloads Stickies_Main
        Select Case Flag_NewUser
            Case False
                'vloads Stickies_Main form to the left and depends on the topmost settings.
                If Flag_InFront Then
                    Stickies_Main.TopMost = True
                End If
                Stickies_Main.ShowInTaskbar = False
                Stickies_Main.WindowState = FormWindowState.Minimized
                ' Show followed by Hide creates and loads the form while keeping it off screen and
                ' out of the taskbar.
                Stickies_Main.Show()
                Stickies_Main.Hide()
                Me.Close()
            Case True
                ' A new user, as set by the install and upgrade paths, sees the main form in a
                ' normal window in the taskbar.
                Stickies_Main.ShowInTaskbar = True
                Stickies_Main.WindowState = FormWindowState.Normal
                Stickies_Main.Show()
                Me.Close()
        End Select
    End Sub
    Public Sub oLoad_Log(ByVal Location As String)
        Dim Entire_Log As String
        Dim Read_Log As IO.StreamReader
        Dim Location_Final As String

        ' Reads are relative to Location_Application, while writes elsewhere in this class use
        ' full paths.
        Location_Final = Location_Application & Location

        ' A missing file throws here, before Log_Data is assigned, and every caller relies on that
        ' exception.
        Read_Log = New IO.StreamReader(Location_Final)
        Entire_Log = Read_Log.ReadToEnd
        Read_Log.Close()

        Log_Data = Entire_Log
    End Sub
    Public Sub oInstall_Update(ByVal VersionRange As String)
        'vwhen we update
        oLog_Replace("C:/Veldetia/Stickies/Control/Version.txt", "5.2.0") 'thus the most important step
        Select Case VersionRange
            Case "<5"
                Try
                    'vcreate passwords
                    oLog_Create("C:/Veldetia/Stickies/Control/Password.txt", "")
                Catch ex As Exception

                End Try
                Try
                    ' Settings is wiped and rebuilt with every option set to "1" and start-up
                    ' registered.
                    oDirectory_Delete("C:/Veldetia/Stickies/Settings/")

                    oDirectory_Create("C:/Veldetia/Stickies/Settings/")
                    oDirectory_Create("C:/Veldetia/Stickies/Board/")

                    oLog_Create("C:/Veldetia/Stickies/Settings/AutoSave.txt", "1")
                    oLog_Create("C:/Veldetia/Stickies/Settings/AutoBackup.txt", "1")
                    oLog_Create("C:/Veldetia/Stickies/Settings/InFront.txt", "1")
                    oLog_Create("C:/Veldetia/Stickies/Settings/Startup.txt", "1")
                    oLog_Create("C:/Veldetia/Stickies/Settings/Update.txt", "1")
                    oStartupOn("Veldetia Stickies", Reflection.Assembly.GetEntryAssembly.Location)
                Catch ex As Exception
                    ' If the rebuild fails partway, the load routines recreate missing folders and
                    ' fill in default settings, and then the upgrade continues.
                    oLoad_Directories()
                    oLoad_Settings()
                End Try
                Try
                    oDirectory_Create("C:/Veldetia/Stickies/WebBooks/")
                Catch ex As Exception
                    ' Failing to create WebBooks falls back to a full reinstall, which loads again
                    ' itself.
                    oInstall_Everything()
                    Exit Sub
                End Try
            Case ">5"
                ' This brings a 5.0.0 install up to date by adding the Board folder and the Update
                ' setting, which oInstall_Everything does not create.
                oDirectory_Create("C:/Veldetia/Stickies/Board/")
                oLog_Create("C:/Veldetia/Stickies/Settings/Update.txt", "1")
            Case "5.2.0"

        End Select

        ' Marks the run as a new user so that oLoad_Complete shows the main form, then re-enters
        ' the version check, which now reads "5.2.0".
        Flag_NewUser = True
        oInitiateLoad()
    End Sub
    Public Sub oInstall_Everything()
        'vinstalls the whole thing, if code has to rewrite this is why.

        'vreplace the directory its in.
        Try
            ' If replacing the root folder fails, the code falls back to creating it.
            oDirectory_Replace("C:/Veldetia/Stickies/")
        Catch ex As Exception
            oDirectory_Create("C:/Veldetia/Stickies/")
        End Try

        Try
            oDirectory_Create("C:/Veldetia/Stickies/Control/")
            oDirectory_Create("C:/Veldetia/Stickies/Settings/")
            oDirectory_Create("C:/Veldetia/Stickies/Backups/")
            oDirectory_Create("C:/Veldetia/Stickies/Library/")
            oDirectory_Create("C:/Veldetia/Stickies/Trash/")
            oDirectory_Create("C:/Veldetia/Stickies/WebBooks/")
        Catch ex As Exception
            ' Any failure to create a folder ends the application, because later steps need these
            ' folders.
            MsgBox("Veldetia Stickies Cannot Install on Your System, Please Contact Me Online For Further Help (www.notes-support.example)")
            Application.Exit()
            Exit Sub
        End Try
        Try
            ' Version 5.0.0 is written on purpose, so the next oInitiateLoad pass runs the ">5"
            ' upgrade, which adds Board and Update.txt.
            oLog_Create("C:/Veldetia/Stickies/Control/Version.txt", "5.0.0")
            oLog_Create("C:/Veldetia/Stickies/Control/Usage.txt", "0")
            oLog_Create("C:/Veldetia/Stickies/Control/Password.txt", "")
        Catch ex As Exception
            MsgBox("Veldetia Stickies Cannot Install on Your System, Please Contact Me Online For Further Help (www.notes-support.example)")
            Application.Exit()
            Exit Sub
        End Try
        Try
            oLog_Create("C:/Veldetia/Stickies/Settings/AutoSave.txt", "1")
            oLog_Create("C:/Veldetia/Stickies/Settings/AutoBackup.txt", "1")
            oLog_Create("C:/Veldetia/Stickies/Settings/InFront.txt", "1")
            oLog_Create("C:/Veldetia/Stickies/Settings/Startup.txt", "1")
            ' Start-up defaults to on, so the entry assembly is registered to run at start-up
            ' right away.
            oStartupOn("Veldetia Stickies", Reflection.Assembly.GetEntryAssembly.Location)
        Catch ex As Exception
            MsgBox("Veldetia Stickies Cannot Install on Your System, Please Contact Me Online For Further Help (www.notes-support.example)")
            Application.Exit()
            Exit Sub
        End Try

        ' The recursive call reads the new version, upgrades, and finally loads and shows the main
        ' form as for a new user.
        Flag_NewUser = True
        oInitiateLoad()
    End Sub
End Class
