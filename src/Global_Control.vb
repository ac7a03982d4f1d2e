' Holds the program's shared state and its file helpers. The state is a set of folder paths rooted
' at one application folder, plus public flags, counters and current-selection strings that other
' code reads and writes. The helpers are thin wrappers over My.Computer.FileSystem for folders,
' files and text logs. oLog_Load puts its text in Log_Data rather than returning it, so callers
' read that field after the call. The folder helpers ignore errors, while move, rename, delete and
' load let errors reach the caller.
Imports System.IO
Imports Microsoft.Win32

Module Global_Control
#Region "Variables"
    Public Location_Application As String = "C:/Veldetia/Stickies/"
    ''' <summary>
    ''' Each folder path is joined from Location_Application once, when the module starts, so
    ''' changing Location_Application later does not change these strings.
    ''' </summary>
    Public Location_Control As String = Location_Application & "Control/"
    Public Location_Library As String = Location_Application & "Library/"
    Public Location_Settings As String = Location_Application & "Settings/"
    Public Location_WebBooks As String = Location_Application & "WebBooks/"
    Public Location_Backups As String = Location_Application & "Backups/"
    Public Location_Trash As String = Location_Application & "Trash/"

    Public Log_Data As String
    Public Temp As String
    Public Flag_Locked As Boolean
    Public Flag_CanLock As Boolean
    Public Flag_NewUser As Boolean
    Public Flag_InFront As Boolean
    Public Flag_AutoSave As Boolean
    Public Flag_AutoBackup As Boolean
    Public Flag_Startup As Boolean
    Public Flag_Update As Boolean
    Public Flag_InputStatus As Boolean
    Public Flag_InputMove As Boolean
    Public Graphics_OpenGroup As String = ""
    Public Graphics_CloseGroup As String = ""
    Public Graphics_Counter As Single
    ''' <summary>
    ''' An upper bound of 100 gives 101 slots, indices 0 to 100.
    ''' </summary>
    Public WebLink(100) As String
    Public WebFile(100) As String

    Public Current_Version As String
    Public Current_Group As String
    Public Current_InputPurpose As String
    Public Current_Sticky As String
    Public Current_WebBook As String
    Public Current_News As String
    Public Current_Backup As String
    Public Current_Date As String
    Public Current_Board As String
    Public Count_WebBooks As Single
    Public Count_News As Single
    Public Count_Trash As Single
    Public Trash_Iteration As Single = 1
    Public Count_Stickies As Single
    Public Count_Import As Single
    Public Count_Backups As Single
    Public Count_Usage As Single

    Public SearchItem As Single
    Public Security_Password As String
#End Region

#Region "directory"
    Public Sub oDirectory_Create(ByVal Location As String)
        Try
            My.Computer.FileSystem.CreateDirectory(Location)
        Catch ex As Exception
        End Try
    End Sub
    Public Sub oDirectory_Delete(ByVal Location As String)
        Try
            ' Removes the folder and everything inside it; any failure, such as a missing folder,
            ' is ignored.
            My.Computer.FileSystem.DeleteDirectory(Location, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
        End Try
    End Sub
    Public Sub oDirectory_Replace(ByVal Location As String)
        Try
            ' Replace always leaves an empty folder: if the delete throws, for example because the
            ' folder is absent, the catch still creates it, and an error from that create is not
            ' caught.
            My.Computer.FileSystem.DeleteDirectory(Location, FileIO.DeleteDirectoryOption.DeleteAllContents)
            My.Computer.FileSystem.CreateDirectory(Location)
        Catch ex As Exception
            My.Computer.FileSystem.CreateDirectory(Location)
        End Try
    End Sub

#End Region

#Region "file"
    Public Sub oFile_Move(ByVal Move_From As String, ByVal Move_To As String)
        My.Computer.FileSystem.MoveFile(Move_From, Move_To)
    End Sub

#End Region

#Region "log"
    Public Sub oLog_Create(ByVal Location As String, ByVal Value As String)
        Try
            ' Append False overwrites any existing file with Value.
            My.Computer.FileSystem.WriteAllText(Location, Value, False)
        Catch ex As Exception
            ' A file that cannot be written is reported to the caller.
            Throw
        End Try
    End Sub
    Public Sub oLog_Replace(ByVal Location As String, ByVal Value As String)
        Try
            My.Computer.FileSystem.DeleteFile(Location)
            ' The file was just deleted, so append mode still leaves only Value. If either step
            ' throws, the catch writes in append mode and creates the file when it is absent.
            My.Computer.FileSystem.WriteAllText(Location, Value, True)
        Catch ex As Exception
            My.Computer.FileSystem.WriteAllText(Location, Value, True)
        End Try
    End Sub
    Public Sub oLog_Rename(ByVal Location As String, ByVal NewName As String)
        ' Both names are relative to Location_Library. CopyFile without overwrite throws if
        ' NewName already exists, before the original is touched.
        My.Computer.FileSystem.CopyFile(Location_Library & Location, Location_Library & NewName)
        My.Computer.FileSystem.DeleteFile(Location_Library & Location)
    End Sub
    Public Sub oLog_Delete(ByVal Location As String)
        ' Location is used as given, not prefixed, and the file goes to the Recycle Bin with every
        ' dialog shown.
        My.Computer.FileSystem.DeleteFile(Location, FileIO.UIOption.AllDialogs, FileIO.RecycleOption.SendToRecycleBin)
    End Sub
    Public Sub oLog_Load(ByVal Location As String)
        Dim tempData As String
        Dim tempPath As String
        Dim tempReader As StreamReader

        ' Location is relative to Location_Application, not to Location_Library as in oLog_Rename.
        tempPath = Location_Application & Location
        tempReader = New StreamReader(tempPath)
        tempData = tempReader.ReadToEnd

        tempReader.Close()
        Log_Data = tempData

    End Sub

#End Region
    Public Sub oStartupOn(ByVal name As String, ByVal path As String)
        ' Opens the current user's Run key as writable; Windows starts the programs listed there
        ' at logon, and a value with the same name is overwritten.
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
        key.SetValue(name, path)
        key.Close()
    End Sub
End Module
