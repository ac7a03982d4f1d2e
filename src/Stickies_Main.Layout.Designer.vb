Partial Class Stickies_Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stickies_Main))
        Me.Menu_Main = New System.Windows.Forms.ToolStrip()
        Me.zSep49 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Main_File = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Menu_Main_File_cmdCreate = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_File_cmdOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_File_cmdSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep52 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Main_File_cmdImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep57 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Main_File_cmdExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_Edit = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Menu_Main_Edit_cmdUndo = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_Edit_cmdRedo = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep58 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Main_Edit_Clipboard = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_Edit_cmdCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_Edit_cmdCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_Edit_cmdPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep59 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Main_Edit_cmdSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_View = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ApplicationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_View_cmdWebBooks = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_View_cmdBoard = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep60 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Main_View_cmdBackups = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_View_cmdTrash = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_View_cmdSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep55 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Main_View_cmdFeedback = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Main_View_cmdDonation = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep61 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Main_cmdCreate = New System.Windows.Forms.ToolStripButton()
        Me.Menu_Main_cmdOpen = New System.Windows.Forms.ToolStripButton()
        Me.Menu_Main_cmdSave = New System.Windows.Forms.ToolStripButton()
        Me.zSep62 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Main_cmdUndo = New System.Windows.Forms.ToolStripButton()
        Me.Menu_Main_cmdRedo = New System.Windows.Forms.ToolStripButton()
        Me.zSep63 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Main_cmdClose = New System.Windows.Forms.ToolStripButton()
        Me.Field = New System.Windows.Forms.Panel()
        Me.Field_Input = New System.Windows.Forms.Panel()
        Me.Field_Input_Field = New System.Windows.Forms.GroupBox()
        Me.Field_Input_Field_Inner = New System.Windows.Forms.Panel()
        Me.Field_Input_pBoard = New System.Windows.Forms.Panel()
        Me.Field_Input_Board_txtSticky = New System.Windows.Forms.ComboBox()
        Me.Field_Input_pZoom = New System.Windows.Forms.Panel()
        Me.Field_Input_bResetZoom = New System.Windows.Forms.Button()
        Me.zBorder39 = New System.Windows.Forms.Panel()
        Me.Field_Input_bZoomIn = New System.Windows.Forms.Button()
        Me.zBorder40 = New System.Windows.Forms.Panel()
        Me.Field_Input_bZoomOut = New System.Windows.Forms.Button()
        Me.Field_Input_pText = New System.Windows.Forms.Panel()
        Me.Field_Input_tInput = New System.Windows.Forms.TextBox()
        Me.Field_Input_pCalendar = New System.Windows.Forms.Panel()
        Me.Field_Input_tCalendar = New System.Windows.Forms.DateTimePicker()
        Me.zBorder19 = New System.Windows.Forms.Panel()
        Me.zBorder18 = New System.Windows.Forms.Panel()
        Me.zBorder22 = New System.Windows.Forms.Panel()
        Me.zBorder17 = New System.Windows.Forms.Panel()
        Me.Field_Input_bSelect = New System.Windows.Forms.Button()
        Me.zBorder21 = New System.Windows.Forms.Panel()
        Me.Field_Input_bCancel = New System.Windows.Forms.Button()
        Me.zBorder20 = New System.Windows.Forms.Panel()
        Me.zBorder15 = New System.Windows.Forms.Panel()
        Me.zBorder14 = New System.Windows.Forms.Panel()
        Me.zBorder13 = New System.Windows.Forms.Panel()
        Me.Field_Library = New System.Windows.Forms.GroupBox()
        Me.List_Library = New System.Windows.Forms.ListBox()
        Me.Context_Library = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Field_Library_bOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep31 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Library_bExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Library_bPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep18 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Library_bClone = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Library_bRename = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Library_bTrash = New System.Windows.Forms.ToolStripMenuItem()
        Me.zBorder44 = New System.Windows.Forms.Panel()
        Me.zBorder43 = New System.Windows.Forms.Panel()
        Me.Field_Library_pInformation = New System.Windows.Forms.Panel()
        Me.Field_Library_mDescription = New System.Windows.Forms.Label()
        Me.Field_Library_iLogo = New System.Windows.Forms.PictureBox()
        Me.Field_Library_mTitle = New System.Windows.Forms.Label()
        Me.Field_Backups = New System.Windows.Forms.GroupBox()
        Me.List_Backups_Folders = New System.Windows.Forms.ListBox()
        Me.Context_Backups_Folders = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Field_Backups_bOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep56 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Backups_bExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Backups_bDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep45 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Backups_bToday = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Backups_bSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.zBorder5 = New System.Windows.Forms.Panel()
        Me.zBorder6 = New System.Windows.Forms.Panel()
        Me.zBorder7 = New System.Windows.Forms.Panel()
        Me.Field_Backups_pFiles = New System.Windows.Forms.GroupBox()
        Me.List_Backups_Files = New System.Windows.Forms.ListBox()
        Me.Context_Backups_Files = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Field_Backups_bRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Backups_bRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep48 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Backups_bClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Backups_pInformation = New System.Windows.Forms.Panel()
        Me.Field_Backups_mDescription = New System.Windows.Forms.Label()
        Me.Field_Backups_iLogo = New System.Windows.Forms.PictureBox()
        Me.Field_Backups_mTitle = New System.Windows.Forms.Label()
        Me.Field_Import = New System.Windows.Forms.GroupBox()
        Me.Menu_Import = New System.Windows.Forms.ToolStrip()
        Me.zSep50 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Import_bAdd = New System.Windows.Forms.ToolStripButton()
        Me.Field_Import_bRemove = New System.Windows.Forms.ToolStripButton()
        Me.zSep41 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Import_bStart = New System.Windows.Forms.ToolStripButton()
        Me.Field_Import_bReset = New System.Windows.Forms.ToolStripButton()
        Me.List_Import = New System.Windows.Forms.ListBox()
        Me.zBorder41 = New System.Windows.Forms.Panel()
        Me.zBorder42 = New System.Windows.Forms.Panel()
        Me.Field_Import_pInformation = New System.Windows.Forms.Panel()
        Me.Field_Import_mDescription = New System.Windows.Forms.Label()
        Me.Field_Import_iLogo = New System.Windows.Forms.PictureBox()
        Me.Field_Import_mTitle = New System.Windows.Forms.Label()
        Me.List_Import_Done = New System.Windows.Forms.ListBox()
        Me.Field_WebBooks = New System.Windows.Forms.GroupBox()
        Me.List_WebBooks = New System.Windows.Forms.ListBox()
        Me.Context_WebBooks = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Field_WebBooks_bOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep44 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_WebBooks_bEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_WebBooks_bDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.zBorder36 = New System.Windows.Forms.Panel()
        Me.zBorder35 = New System.Windows.Forms.Panel()
        Me.Field_WebBooks_pInformation = New System.Windows.Forms.Panel()
        Me.Field_WebBooks_mDescription = New System.Windows.Forms.Label()
        Me.Field_WebBooks_iLogo = New System.Windows.Forms.PictureBox()
        Me.Field_WebBooks_mTitle = New System.Windows.Forms.Label()
        Me.Field_Trash = New System.Windows.Forms.GroupBox()
        Me.List_Trash = New System.Windows.Forms.ListBox()
        Me.Context_Trash = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Field_Trash_bPreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep53 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Trash_bRestore = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Trash_bRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep54 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Trash_bEmpty = New System.Windows.Forms.ToolStripMenuItem()
        Me.zBorder37 = New System.Windows.Forms.Panel()
        Me.zBorder38 = New System.Windows.Forms.Panel()
        Me.Field_Trash_pInformation = New System.Windows.Forms.Panel()
        Me.Field_Trash_mDescription = New System.Windows.Forms.Label()
        Me.Field_Trash_iLogo = New System.Windows.Forms.PictureBox()
        Me.Field_Trash_mTitle = New System.Windows.Forms.Label()
        Me.Field_Security = New System.Windows.Forms.GroupBox()
        Me.Field_Security_cmdSubmit = New System.Windows.Forms.Button()
        Me.Field_Security_tInput = New System.Windows.Forms.TextBox()
        Me.Field_Security_iImage = New System.Windows.Forms.PictureBox()
        Me.Field_Settings = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_pInformation = New System.Windows.Forms.Panel()
        Me.Field_Settings_mDescription = New System.Windows.Forms.Label()
        Me.Field_Settings_iLogo = New System.Windows.Forms.PictureBox()
        Me.Field_Settings_mTitle = New System.Windows.Forms.Label()
        Me.Field_Settings_pSettings = New System.Windows.Forms.TabControl()
        Me.Settings_Home = New System.Windows.Forms.TabPage()
        Me.Settings_Home_Field = New System.Windows.Forms.GroupBox()
        Me.zBorder32 = New System.Windows.Forms.Panel()
        Me.Field_Settings_mStartup = New System.Windows.Forms.Label()
        Me.Field_Settings_bStartup = New System.Windows.Forms.CheckBox()
        Me.zBorder34 = New System.Windows.Forms.Panel()
        Me.Field_Settings_mInFront = New System.Windows.Forms.Label()
        Me.Field_Settings_bInFront = New System.Windows.Forms.CheckBox()
        Me.zBorder33 = New System.Windows.Forms.Panel()
        Me.Field_Settings_mAutoBackup = New System.Windows.Forms.Label()
        Me.Field_Settings_bAutoBackup = New System.Windows.Forms.CheckBox()
        Me.zBorder27 = New System.Windows.Forms.Panel()
        Me.Field_Settings_mAutoSaving = New System.Windows.Forms.Label()
        Me.Field_Settings_bAutoSaving = New System.Windows.Forms.CheckBox()
        Me.zBorder29 = New System.Windows.Forms.Panel()
        Me.zBorder31 = New System.Windows.Forms.Panel()
        Me.Field_Settings_mHome = New System.Windows.Forms.Label()
        Me.Settings_Security = New System.Windows.Forms.TabPage()
        Me.Field_Settings_Security_pSecurity = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_tPassword = New System.Windows.Forms.TextBox()
        Me.Settings_Security_mPassword = New System.Windows.Forms.Label()
        Me.zBorder26 = New System.Windows.Forms.Panel()
        Me.Settings_Security_mLock = New System.Windows.Forms.Label()
        Me.Field_Settings_bSecuritySwitch = New System.Windows.Forms.CheckBox()
        Me.zBorder28 = New System.Windows.Forms.Panel()
        Me.zBorder30 = New System.Windows.Forms.Panel()
        Me.Field_Settings_mSecurity = New System.Windows.Forms.Label()
        Me.Settings_Update = New System.Windows.Forms.TabPage()
        Me.Field_Settings_Update_pInformation = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Field_Settings_Update_mInfo = New System.Windows.Forms.Label()
        Me.Field_Settings_cmdUpdate = New System.Windows.Forms.CheckBox()
        Me.zBorder45 = New System.Windows.Forms.Panel()
        Me.zBorder46 = New System.Windows.Forms.Panel()
        Me.Field_Settings_mUpdate = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Field_Settings_Update_cmdUpdate = New System.Windows.Forms.Button()
        Me.Field_Settings_Update_mInformation = New System.Windows.Forms.Label()
        Me.Field_Settings_Update_Browser = New System.Windows.Forms.WebBrowser()
        Me.Field_Sticky = New System.Windows.Forms.GroupBox()
        Me.Field_Sticky_Document = New System.Windows.Forms.RichTextBox()
        Me.Context_Sticky = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Field_Sticky_bCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_bCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_bPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep43 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Sticky_Insert = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_bImage = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_bDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep46 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Sticky_bSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_bWordWrap = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_bWordCount = New System.Windows.Forms.ToolStripMenuItem()
        Me.zBorder1 = New System.Windows.Forms.Panel()
        Me.zBorder12 = New System.Windows.Forms.Panel()
        Me.Menu_Sticky = New System.Windows.Forms.ToolStrip()
        Me.zSep33 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Sticky_Formatting = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Field_Sticky_cmdBold = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_cmdItalic = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_cmdUnderline = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_Allignment = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Field_Sticky_cmdLeft = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_cmdCentre = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_cmdRight = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_Font = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Field_Sticky_cmdSelectFont = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_cmdFontColour = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep32 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Sticky_Lists = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Field_Sticky_cmdList = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Sticky_cmdLessIndent = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_cmdMoreIndent = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep8 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Sticky_OpenLink = New System.Windows.Forms.ToolStripDropDownButton()
        Me.Field_Sticky_cmdLink = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Sticky_cmdWebBook = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep26 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Sticky_cmdZoom = New System.Windows.Forms.ToolStripButton()
        Me.zSep42 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Sticky_cmdSearch = New System.Windows.Forms.ToolStripButton()
        Me.zSep21 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Sticky_cmdPrint = New System.Windows.Forms.ToolStripButton()
        Me.Field_Sticky_cmdSaveAs = New System.Windows.Forms.ToolStripButton()
        Me.Field_Sticky_cmdTrash = New System.Windows.Forms.ToolStripButton()
        Me.zSep9 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Board = New System.Windows.Forms.GroupBox()
        Me.Field_Board_p6 = New System.Windows.Forms.GroupBox()
        Me.Field_Board_img6 = New System.Windows.Forms.PictureBox()
        Me.Context_Board = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Field_Board_cmdAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Board_cmdEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Board_cmdRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep64 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Board_cmdWrap = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Board_txt6 = New System.Windows.Forms.RichTextBox()
        Me.Field_Board_p5 = New System.Windows.Forms.GroupBox()
        Me.Field_Board_img5 = New System.Windows.Forms.PictureBox()
        Me.Field_Board_txt5 = New System.Windows.Forms.RichTextBox()
        Me.Field_Board_p4 = New System.Windows.Forms.GroupBox()
        Me.Field_Board_img4 = New System.Windows.Forms.PictureBox()
        Me.Field_Board_txt4 = New System.Windows.Forms.RichTextBox()
        Me.Field_Board_p3 = New System.Windows.Forms.GroupBox()
        Me.Field_Board_img3 = New System.Windows.Forms.PictureBox()
        Me.Field_Board_txt3 = New System.Windows.Forms.RichTextBox()
        Me.Field_Board_p2 = New System.Windows.Forms.GroupBox()
        Me.Field_Board_img2 = New System.Windows.Forms.PictureBox()
        Me.Field_Board_txt2 = New System.Windows.Forms.RichTextBox()
        Me.Field_Board_pInformation = New System.Windows.Forms.Panel()
        Me.Field_Board_mInfo = New System.Windows.Forms.Label()
        Me.Field_Board_iImage = New System.Windows.Forms.PictureBox()
        Me.Field_Board_mTitle = New System.Windows.Forms.Label()
        Me.Field_Board_p1 = New System.Windows.Forms.GroupBox()
        Me.Field_Board_img1 = New System.Windows.Forms.PictureBox()
        Me.Field_Board_txt1 = New System.Windows.Forms.RichTextBox()
        Me.Graphics = New System.Windows.Forms.Timer(Me.components)
        Me.Taskbar = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Context_Taskbar = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Field_Taskbar_cmdHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep47 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Taskbar_cmdCreate = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Taskbar_cmdOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.zSep51 = New System.Windows.Forms.ToolStripSeparator()
        Me.Field_Taskbar_cmdLock = New System.Windows.Forms.ToolStripMenuItem()
        Me.Field_Taskbar_cmdExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Dialog_Save = New System.Windows.Forms.SaveFileDialog()
        Me.Dialog_Open = New System.Windows.Forms.OpenFileDialog()
        Me.Dialog_Font = New System.Windows.Forms.FontDialog()
        Me.Dialog_Colour = New System.Windows.Forms.ColorDialog()
        Me.Tip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Field_pNoTrans = New System.Windows.Forms.Panel()
        Me.Menu_Main.SuspendLayout()
        Me.Field.SuspendLayout()
        Me.Field_Input.SuspendLayout()
        Me.Field_Input_Field.SuspendLayout()
        Me.Field_Input_Field_Inner.SuspendLayout()
        Me.Field_Input_pBoard.SuspendLayout()
        Me.Field_Input_pZoom.SuspendLayout()
        Me.Field_Input_pText.SuspendLayout()
        Me.Field_Input_pCalendar.SuspendLayout()
        Me.Field_Library.SuspendLayout()
        Me.Context_Library.SuspendLayout()
        Me.Field_Library_pInformation.SuspendLayout()
        CType(Me.Field_Library_iLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Backups.SuspendLayout()
        Me.Context_Backups_Folders.SuspendLayout()
        Me.Field_Backups_pFiles.SuspendLayout()
        Me.Context_Backups_Files.SuspendLayout()
        Me.Field_Backups_pInformation.SuspendLayout()
        CType(Me.Field_Backups_iLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Import.SuspendLayout()
        Me.Menu_Import.SuspendLayout()
        Me.Field_Import_pInformation.SuspendLayout()
        CType(Me.Field_Import_iLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_WebBooks.SuspendLayout()
        Me.Context_WebBooks.SuspendLayout()
        Me.Field_WebBooks_pInformation.SuspendLayout()
        CType(Me.Field_WebBooks_iLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Trash.SuspendLayout()
        Me.Context_Trash.SuspendLayout()
        Me.Field_Trash_pInformation.SuspendLayout()
        CType(Me.Field_Trash_iLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Security.SuspendLayout()
        CType(Me.Field_Security_iImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Settings.SuspendLayout()
        Me.Field_Settings_pInformation.SuspendLayout()
        CType(Me.Field_Settings_iLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Settings_pSettings.SuspendLayout()
        Me.Settings_Home.SuspendLayout()
        Me.Settings_Home_Field.SuspendLayout()
        Me.zBorder32.SuspendLayout()
        Me.zBorder34.SuspendLayout()
        Me.zBorder33.SuspendLayout()
        Me.zBorder27.SuspendLayout()
        Me.Settings_Security.SuspendLayout()
        Me.Field_Settings_Security_pSecurity.SuspendLayout()
        Me.zBorder26.SuspendLayout()
        Me.Settings_Update.SuspendLayout()
        Me.Field_Settings_Update_pInformation.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Field_Sticky.SuspendLayout()
        Me.Context_Sticky.SuspendLayout()
        Me.Menu_Sticky.SuspendLayout()
        Me.Field_Board.SuspendLayout()
        Me.Field_Board_p6.SuspendLayout()
        CType(Me.Field_Board_img6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context_Board.SuspendLayout()
        Me.Field_Board_p5.SuspendLayout()
        CType(Me.Field_Board_img5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Board_p4.SuspendLayout()
        CType(Me.Field_Board_img4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Board_p3.SuspendLayout()
        CType(Me.Field_Board_img3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Board_p2.SuspendLayout()
        CType(Me.Field_Board_img2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Board_pInformation.SuspendLayout()
        CType(Me.Field_Board_iImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Field_Board_p1.SuspendLayout()
        CType(Me.Field_Board_img1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Context_Taskbar.SuspendLayout()
        Me.SuspendLayout()
        '
        'Menu_Main
        '
        Me.Menu_Main.BackColor = System.Drawing.Color.Transparent
        Me.Menu_Main.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Menu_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.zSep49, Me.Menu_Main_File, Me.Menu_Main_Edit, Me.Menu_Main_View, Me.zSep61, Me.Menu_Main_cmdCreate, Me.Menu_Main_cmdOpen, Me.Menu_Main_cmdSave, Me.zSep62, Me.Menu_Main_cmdUndo, Me.Menu_Main_cmdRedo, Me.zSep63, Me.Menu_Main_cmdClose})
        resources.ApplyResources(Me.Menu_Main, "Menu_Main")
        Me.Menu_Main.Name = "Menu_Main"
        '
        'zSep49
        '
        Me.zSep49.Name = "zSep49"
        resources.ApplyResources(Me.zSep49, "zSep49")
        '
        'Menu_Main_File
        '
        Me.Menu_Main_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Main_File_cmdCreate, Me.Menu_Main_File_cmdOpen, Me.Menu_Main_File_cmdSave, Me.zSep52, Me.Menu_Main_File_cmdImport, Me.zSep57, Me.Menu_Main_File_cmdExit})
        Me.Menu_Main_File.Image = My.Resources.Resources.ico_home
        resources.ApplyResources(Me.Menu_Main_File, "Menu_Main_File")
        Me.Menu_Main_File.Name = "Menu_Main_File"
        '
        'Menu_Main_File_cmdCreate
        '
        Me.Menu_Main_File_cmdCreate.Image = My.Resources.Resources.ico_new
        Me.Menu_Main_File_cmdCreate.Name = "Menu_Main_File_cmdCreate"
        resources.ApplyResources(Me.Menu_Main_File_cmdCreate, "Menu_Main_File_cmdCreate")
        '
        'Menu_Main_File_cmdOpen
        '
        Me.Menu_Main_File_cmdOpen.Image = My.Resources.Resources.ico_open
        Me.Menu_Main_File_cmdOpen.Name = "Menu_Main_File_cmdOpen"
        resources.ApplyResources(Me.Menu_Main_File_cmdOpen, "Menu_Main_File_cmdOpen")
        '
        'Menu_Main_File_cmdSave
        '
        Me.Menu_Main_File_cmdSave.Image = My.Resources.Resources.ico_save
        Me.Menu_Main_File_cmdSave.Name = "Menu_Main_File_cmdSave"
        resources.ApplyResources(Me.Menu_Main_File_cmdSave, "Menu_Main_File_cmdSave")
        '
        'zSep52
        '
        Me.zSep52.Name = "zSep52"
        resources.ApplyResources(Me.zSep52, "zSep52")
        '
        'Menu_Main_File_cmdImport
        '
        Me.Menu_Main_File_cmdImport.Image = My.Resources.Resources.ico_import
        Me.Menu_Main_File_cmdImport.Name = "Menu_Main_File_cmdImport"
        resources.ApplyResources(Me.Menu_Main_File_cmdImport, "Menu_Main_File_cmdImport")
        '
        'zSep57
        '
        Me.zSep57.Name = "zSep57"
        resources.ApplyResources(Me.zSep57, "zSep57")
        '
        'Menu_Main_File_cmdExit
        '
        Me.Menu_Main_File_cmdExit.Image = My.Resources.Resources.ico_cancel
        Me.Menu_Main_File_cmdExit.Name = "Menu_Main_File_cmdExit"
        resources.ApplyResources(Me.Menu_Main_File_cmdExit, "Menu_Main_File_cmdExit")
        '
        'Menu_Main_Edit
        '
        Me.Menu_Main_Edit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Main_Edit_cmdUndo, Me.Menu_Main_Edit_cmdRedo, Me.zSep58, Me.Menu_Main_Edit_Clipboard, Me.zSep59, Me.Menu_Main_Edit_cmdSearch})
        Me.Menu_Main_Edit.Image = My.Resources.Resources.ico_edit
        resources.ApplyResources(Me.Menu_Main_Edit, "Menu_Main_Edit")
        Me.Menu_Main_Edit.Name = "Menu_Main_Edit"
        '
        'Menu_Main_Edit_cmdUndo
        '
        Me.Menu_Main_Edit_cmdUndo.Image = My.Resources.Resources.ico_undo
        Me.Menu_Main_Edit_cmdUndo.Name = "Menu_Main_Edit_cmdUndo"
        resources.ApplyResources(Me.Menu_Main_Edit_cmdUndo, "Menu_Main_Edit_cmdUndo")
        '
        'Menu_Main_Edit_cmdRedo
        '
        Me.Menu_Main_Edit_cmdRedo.Image = My.Resources.Resources.ico_redo
        Me.Menu_Main_Edit_cmdRedo.Name = "Menu_Main_Edit_cmdRedo"
        resources.ApplyResources(Me.Menu_Main_Edit_cmdRedo, "Menu_Main_Edit_cmdRedo")
        '
        'zSep58
        '
        Me.zSep58.Name = "zSep58"
        resources.ApplyResources(Me.zSep58, "zSep58")
        '
        'Menu_Main_Edit_Clipboard
        '
        Me.Menu_Main_Edit_Clipboard.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Main_Edit_cmdCopy, Me.Menu_Main_Edit_cmdCut, Me.Menu_Main_Edit_cmdPaste})
        Me.Menu_Main_Edit_Clipboard.Image = My.Resources.Resources.ico_clipboard
        Me.Menu_Main_Edit_Clipboard.Name = "Menu_Main_Edit_Clipboard"
        resources.ApplyResources(Me.Menu_Main_Edit_Clipboard, "Menu_Main_Edit_Clipboard")
        '
        'Menu_Main_Edit_cmdCopy
        '
        Me.Menu_Main_Edit_cmdCopy.Image = My.Resources.Resources.ico_copy
        Me.Menu_Main_Edit_cmdCopy.Name = "Menu_Main_Edit_cmdCopy"
        resources.ApplyResources(Me.Menu_Main_Edit_cmdCopy, "Menu_Main_Edit_cmdCopy")
        '
        'Menu_Main_Edit_cmdCut
        '
        Me.Menu_Main_Edit_cmdCut.Image = My.Resources.Resources.ico_cut
        Me.Menu_Main_Edit_cmdCut.Name = "Menu_Main_Edit_cmdCut"
        resources.ApplyResources(Me.Menu_Main_Edit_cmdCut, "Menu_Main_Edit_cmdCut")
        '
        'Menu_Main_Edit_cmdPaste
        '
        Me.Menu_Main_Edit_cmdPaste.Image = My.Resources.Resources.ico_paste
        Me.Menu_Main_Edit_cmdPaste.Name = "Menu_Main_Edit_cmdPaste"
        resources.ApplyResources(Me.Menu_Main_Edit_cmdPaste, "Menu_Main_Edit_cmdPaste")
        '
        'zSep59
        '
        Me.zSep59.Name = "zSep59"
        resources.ApplyResources(Me.zSep59, "zSep59")
        '
        'Menu_Main_Edit_cmdSearch
        '
        Me.Menu_Main_Edit_cmdSearch.Image = My.Resources.Resources.ico_search
        Me.Menu_Main_Edit_cmdSearch.Name = "Menu_Main_Edit_cmdSearch"
        resources.ApplyResources(Me.Menu_Main_Edit_cmdSearch, "Menu_Main_Edit_cmdSearch")
        '
        'Menu_Main_View
        '
        Me.Menu_Main_View.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApplicationsToolStripMenuItem, Me.zSep60, Me.Menu_Main_View_cmdBackups, Me.Menu_Main_View_cmdTrash, Me.Menu_Main_View_cmdSettings, Me.zSep55, Me.Menu_Main_View_cmdFeedback, Me.Menu_Main_View_cmdDonation})
        Me.Menu_Main_View.Image = My.Resources.Resources.ico_view
        resources.ApplyResources(Me.Menu_Main_View, "Menu_Main_View")
        Me.Menu_Main_View.Name = "Menu_Main_View"
        '
        'ApplicationsToolStripMenuItem
        '
        Me.ApplicationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Main_View_cmdWebBooks, Me.Menu_Main_View_cmdBoard})
        Me.ApplicationsToolStripMenuItem.Image = My.Resources.Resources.ico_appbar
        Me.ApplicationsToolStripMenuItem.Name = "ApplicationsToolStripMenuItem"
        resources.ApplyResources(Me.ApplicationsToolStripMenuItem, "ApplicationsToolStripMenuItem")
        '
        'Menu_Main_View_cmdWebBooks
        '
        Me.Menu_Main_View_cmdWebBooks.Image = My.Resources.Resources.ico_webbook
        Me.Menu_Main_View_cmdWebBooks.Name = "Menu_Main_View_cmdWebBooks"
        resources.ApplyResources(Me.Menu_Main_View_cmdWebBooks, "Menu_Main_View_cmdWebBooks")
        '
        'Menu_Main_View_cmdBoard
        '
        Me.Menu_Main_View_cmdBoard.Image = My.Resources.Resources.ico_board
        Me.Menu_Main_View_cmdBoard.Name = "Menu_Main_View_cmdBoard"
        resources.ApplyResources(Me.Menu_Main_View_cmdBoard, "Menu_Main_View_cmdBoard")
        '
        'zSep60
        '
        Me.zSep60.Name = "zSep60"
        resources.ApplyResources(Me.zSep60, "zSep60")
        '
        'Menu_Main_View_cmdBackups
        '
        Me.Menu_Main_View_cmdBackups.Image = My.Resources.Resources.ico_backup
        Me.Menu_Main_View_cmdBackups.Name = "Menu_Main_View_cmdBackups"
        resources.ApplyResources(Me.Menu_Main_View_cmdBackups, "Menu_Main_View_cmdBackups")
        '
        'Menu_Main_View_cmdTrash
        '
        Me.Menu_Main_View_cmdTrash.Image = My.Resources.Resources.ico_trash
        Me.Menu_Main_View_cmdTrash.Name = "Menu_Main_View_cmdTrash"
        resources.ApplyResources(Me.Menu_Main_View_cmdTrash, "Menu_Main_View_cmdTrash")
        '
        'Menu_Main_View_cmdSettings
        '
        Me.Menu_Main_View_cmdSettings.Image = My.Resources.Resources.ico_settings
        Me.Menu_Main_View_cmdSettings.Name = "Menu_Main_View_cmdSettings"
        resources.ApplyResources(Me.Menu_Main_View_cmdSettings, "Menu_Main_View_cmdSettings")
        '
        'zSep55
        '
        Me.zSep55.Name = "zSep55"
        resources.ApplyResources(Me.zSep55, "zSep55")
        '
        'Menu_Main_View_cmdFeedback
        '
        Me.Menu_Main_View_cmdFeedback.Image = My.Resources.Resources.ico_mail
        Me.Menu_Main_View_cmdFeedback.Name = "Menu_Main_View_cmdFeedback"
        resources.ApplyResources(Me.Menu_Main_View_cmdFeedback, "Menu_Main_View_cmdFeedback")
        '
        'Menu_Main_View_cmdDonation
        '
        Me.Menu_Main_View_cmdDonation.Image = My.Resources.Resources.ico_coin
        Me.Menu_Main_View_cmdDonation.Name = "Menu_Main_View_cmdDonation"
        resources.ApplyResources(Me.Menu_Main_View_cmdDonation, "Menu_Main_View_cmdDonation")
        '
        'zSep61
        '
        Me.zSep61.Name = "zSep61"
        resources.ApplyResources(Me.zSep61, "zSep61")
        '
        'Menu_Main_cmdCreate
        '
        Me.Menu_Main_cmdCreate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Menu_Main_cmdCreate.Image = My.Resources.Resources.ico_new
        resources.ApplyResources(Me.Menu_Main_cmdCreate, "Menu_Main_cmdCreate")
        Me.Menu_Main_cmdCreate.Name = "Menu_Main_cmdCreate"
        '
        'Menu_Main_cmdOpen
        '
        Me.Menu_Main_cmdOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Menu_Main_cmdOpen.Image = My.Resources.Resources.ico_open
        resources.ApplyResources(Me.Menu_Main_cmdOpen, "Menu_Main_cmdOpen")
        Me.Menu_Main_cmdOpen.Name = "Menu_Main_cmdOpen"
        '
        'Menu_Main_cmdSave
        '
        Me.Menu_Main_cmdSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Menu_Main_cmdSave.Image = My.Resources.Resources.ico_save
        resources.ApplyResources(Me.Menu_Main_cmdSave, "Menu_Main_cmdSave")
        Me.Menu_Main_cmdSave.Name = "Menu_Main_cmdSave"
        '
        'zSep62
        '
        Me.zSep62.Name = "zSep62"
        resources.ApplyResources(Me.zSep62, "zSep62")
        '
        'Menu_Main_cmdUndo
        '
        Me.Menu_Main_cmdUndo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Menu_Main_cmdUndo.Image = My.Resources.Resources.ico_undo
        resources.ApplyResources(Me.Menu_Main_cmdUndo, "Menu_Main_cmdUndo")
        Me.Menu_Main_cmdUndo.Name = "Menu_Main_cmdUndo"
        '
        'Menu_Main_cmdRedo
        '
        Me.Menu_Main_cmdRedo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Menu_Main_cmdRedo.Image = My.Resources.Resources.ico_redo
        resources.ApplyResources(Me.Menu_Main_cmdRedo, "Menu_Main_cmdRedo")
        Me.Menu_Main_cmdRedo.Name = "Menu_Main_cmdRedo"
        '
        'zSep63
        '
        Me.zSep63.Name = "zSep63"
        resources.ApplyResources(Me.zSep63, "zSep63")
        '
        'Menu_Main_cmdClose
        '
        Me.Menu_Main_cmdClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Menu_Main_cmdClose.Image = My.Resources.Resources.ico_cancel
        resources.ApplyResources(Me.Menu_Main_cmdClose, "Menu_Main_cmdClose")
        Me.Menu_Main_cmdClose.Name = "Menu_Main_cmdClose"
        '
        'Field
        '
        Me.Field.BackColor = System.Drawing.Color.White
        Me.Field.Controls.Add(Me.Field_Input)
        Me.Field.Controls.Add(Me.Field_Library)
        Me.Field.Controls.Add(Me.Field_Backups)
        Me.Field.Controls.Add(Me.Field_Import)
        Me.Field.Controls.Add(Me.Field_WebBooks)
        Me.Field.Controls.Add(Me.Field_Trash)
        Me.Field.Controls.Add(Me.Field_Security)
        Me.Field.Controls.Add(Me.Field_Settings)
        Me.Field.Controls.Add(Me.Field_Sticky)
        Me.Field.Controls.Add(Me.Field_Board)
        Me.Field.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.Field, "Field")
        Me.Field.MaximumSize = New System.Drawing.Size(312, 360)
        Me.Field.MinimumSize = New System.Drawing.Size(312, 360)
        Me.Field.Name = "Field"
        '
        'Field_Input
        '
        Me.Field_Input.BackColor = System.Drawing.Color.White
        Me.Field_Input.Controls.Add(Me.Field_Input_Field)
        Me.Field_Input.Controls.Add(Me.zBorder15)
        Me.Field_Input.Controls.Add(Me.zBorder14)
        Me.Field_Input.Controls.Add(Me.zBorder13)
        resources.ApplyResources(Me.Field_Input, "Field_Input")
        Me.Field_Input.Name = "Field_Input"
        '
        'Field_Input_Field
        '
        Me.Field_Input_Field.Controls.Add(Me.Field_Input_Field_Inner)
        Me.Field_Input_Field.Controls.Add(Me.zBorder19)
        Me.Field_Input_Field.Controls.Add(Me.zBorder18)
        Me.Field_Input_Field.Controls.Add(Me.zBorder22)
        Me.Field_Input_Field.Controls.Add(Me.zBorder17)
        Me.Field_Input_Field.Controls.Add(Me.Field_Input_bSelect)
        Me.Field_Input_Field.Controls.Add(Me.zBorder21)
        Me.Field_Input_Field.Controls.Add(Me.Field_Input_bCancel)
        Me.Field_Input_Field.Controls.Add(Me.zBorder20)
        resources.ApplyResources(Me.Field_Input_Field, "Field_Input_Field")
        Me.Field_Input_Field.Name = "Field_Input_Field"
        Me.Field_Input_Field.TabStop = False
        '
        'Field_Input_Field_Inner
        '
        Me.Field_Input_Field_Inner.Controls.Add(Me.Field_Input_pBoard)
        Me.Field_Input_Field_Inner.Controls.Add(Me.Field_Input_pZoom)
        Me.Field_Input_Field_Inner.Controls.Add(Me.Field_Input_pText)
        Me.Field_Input_Field_Inner.Controls.Add(Me.Field_Input_pCalendar)
        resources.ApplyResources(Me.Field_Input_Field_Inner, "Field_Input_Field_Inner")
        Me.Field_Input_Field_Inner.Name = "Field_Input_Field_Inner"
        '
        'Field_Input_pBoard
        '
        Me.Field_Input_pBoard.Controls.Add(Me.Field_Input_Board_txtSticky)
        resources.ApplyResources(Me.Field_Input_pBoard, "Field_Input_pBoard")
        Me.Field_Input_pBoard.Name = "Field_Input_pBoard"
        '
        'Field_Input_Board_txtSticky
        '
        resources.ApplyResources(Me.Field_Input_Board_txtSticky, "Field_Input_Board_txtSticky")
        Me.Field_Input_Board_txtSticky.FormattingEnabled = True
        Me.Field_Input_Board_txtSticky.Name = "Field_Input_Board_txtSticky"
        '
        'Field_Input_pZoom
        '
        Me.Field_Input_pZoom.Controls.Add(Me.Field_Input_bResetZoom)
        Me.Field_Input_pZoom.Controls.Add(Me.zBorder39)
        Me.Field_Input_pZoom.Controls.Add(Me.Field_Input_bZoomIn)
        Me.Field_Input_pZoom.Controls.Add(Me.zBorder40)
        Me.Field_Input_pZoom.Controls.Add(Me.Field_Input_bZoomOut)
        resources.ApplyResources(Me.Field_Input_pZoom, "Field_Input_pZoom")
        Me.Field_Input_pZoom.Name = "Field_Input_pZoom"
        '
        'Field_Input_bResetZoom
        '
        resources.ApplyResources(Me.Field_Input_bResetZoom, "Field_Input_bResetZoom")
        Me.Field_Input_bResetZoom.Name = "Field_Input_bResetZoom"
        Me.Field_Input_bResetZoom.UseVisualStyleBackColor = True
        '
        'zBorder39
        '
        resources.ApplyResources(Me.zBorder39, "zBorder39")
        Me.zBorder39.Name = "zBorder39"
        '
        'Field_Input_bZoomIn
        '
        resources.ApplyResources(Me.Field_Input_bZoomIn, "Field_Input_bZoomIn")
        Me.Field_Input_bZoomIn.Image = My.Resources.Resources.ico_in
        Me.Field_Input_bZoomIn.Name = "Field_Input_bZoomIn"
        Me.Field_Input_bZoomIn.UseVisualStyleBackColor = True
        '
        'zBorder40
        '
        resources.ApplyResources(Me.zBorder40, "zBorder40")
        Me.zBorder40.Name = "zBorder40"
        '
        'Field_Input_bZoomOut
        '
        resources.ApplyResources(Me.Field_Input_bZoomOut, "Field_Input_bZoomOut")
        Me.Field_Input_bZoomOut.Image = My.Resources.Resources.ico_out
        Me.Field_Input_bZoomOut.Name = "Field_Input_bZoomOut"
        Me.Field_Input_bZoomOut.UseVisualStyleBackColor = True
        '
        'Field_Input_pText
        '
        Me.Field_Input_pText.Controls.Add(Me.Field_Input_tInput)
        resources.ApplyResources(Me.Field_Input_pText, "Field_Input_pText")
        Me.Field_Input_pText.Name = "Field_Input_pText"
        '
        'Field_Input_tInput
        '
        resources.ApplyResources(Me.Field_Input_tInput, "Field_Input_tInput")
        Me.Field_Input_tInput.Name = "Field_Input_tInput"
        '
        'Field_Input_pCalendar
        '
        Me.Field_Input_pCalendar.Controls.Add(Me.Field_Input_tCalendar)
        resources.ApplyResources(Me.Field_Input_pCalendar, "Field_Input_pCalendar")
        Me.Field_Input_pCalendar.Name = "Field_Input_pCalendar"
        '
        'Field_Input_tCalendar
        '
        resources.ApplyResources(Me.Field_Input_tCalendar, "Field_Input_tCalendar")
        Me.Field_Input_tCalendar.Name = "Field_Input_tCalendar"
        '
        'zBorder19
        '
        resources.ApplyResources(Me.zBorder19, "zBorder19")
        Me.zBorder19.Name = "zBorder19"
        '
        'zBorder18
        '
        resources.ApplyResources(Me.zBorder18, "zBorder18")
        Me.zBorder18.Name = "zBorder18"
        '
        'zBorder22
        '
        resources.ApplyResources(Me.zBorder22, "zBorder22")
        Me.zBorder22.Name = "zBorder22"
        '
        'zBorder17
        '
        resources.ApplyResources(Me.zBorder17, "zBorder17")
        Me.zBorder17.Name = "zBorder17"
        '
        'Field_Input_bSelect
        '
        resources.ApplyResources(Me.Field_Input_bSelect, "Field_Input_bSelect")
        Me.Field_Input_bSelect.Image = My.Resources.Resources.ico_tick
        Me.Field_Input_bSelect.MaximumSize = New System.Drawing.Size(30, 30)
        Me.Field_Input_bSelect.Name = "Field_Input_bSelect"
        Me.Field_Input_bSelect.UseVisualStyleBackColor = True
        '
        'zBorder21
        '
        resources.ApplyResources(Me.zBorder21, "zBorder21")
        Me.zBorder21.Name = "zBorder21"
        '
        'Field_Input_bCancel
        '
        resources.ApplyResources(Me.Field_Input_bCancel, "Field_Input_bCancel")
        Me.Field_Input_bCancel.Image = My.Resources.Resources.ico_cancel
        Me.Field_Input_bCancel.MaximumSize = New System.Drawing.Size(30, 30)
        Me.Field_Input_bCancel.MinimumSize = New System.Drawing.Size(30, 30)
        Me.Field_Input_bCancel.Name = "Field_Input_bCancel"
        Me.Field_Input_bCancel.UseVisualStyleBackColor = True
        '
        'zBorder20
        '
        resources.ApplyResources(Me.zBorder20, "zBorder20")
        Me.zBorder20.Name = "zBorder20"
        '
        'zBorder15
        '
        resources.ApplyResources(Me.zBorder15, "zBorder15")
        Me.zBorder15.Name = "zBorder15"
        '
        'zBorder14
        '
        resources.ApplyResources(Me.zBorder14, "zBorder14")
        Me.zBorder14.Name = "zBorder14"
        '
        'zBorder13
        '
        resources.ApplyResources(Me.zBorder13, "zBorder13")
        Me.zBorder13.Name = "zBorder13"
        '
        'Field_Library
        '
        Me.Field_Library.Controls.Add(Me.List_Library)
        Me.Field_Library.Controls.Add(Me.zBorder44)
        Me.Field_Library.Controls.Add(Me.zBorder43)
        Me.Field_Library.Controls.Add(Me.Field_Library_pInformation)
        resources.ApplyResources(Me.Field_Library, "Field_Library")
        Me.Field_Library.Name = "Field_Library"
        Me.Field_Library.TabStop = False
        '
        'List_Library
        '
        Me.List_Library.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Library.ContextMenuStrip = Me.Context_Library
        resources.ApplyResources(Me.List_Library, "List_Library")
        Me.List_Library.FormattingEnabled = True
        Me.List_Library.Name = "List_Library"
        '
        'Context_Library
        '
        Me.Context_Library.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Library_bOpen, Me.zSep31, Me.Field_Library_bExport, Me.Field_Library_bPrint, Me.zSep18, Me.Field_Library_bClone, Me.Field_Library_bRename, Me.Field_Library_bTrash})
        Me.Context_Library.Name = "Sticky_Context"
        resources.ApplyResources(Me.Context_Library, "Context_Library")
        '
        'Field_Library_bOpen
        '
        Me.Field_Library_bOpen.Image = My.Resources.Resources.ico_open
        Me.Field_Library_bOpen.Name = "Field_Library_bOpen"
        resources.ApplyResources(Me.Field_Library_bOpen, "Field_Library_bOpen")
        '
        'zSep31
        '
        Me.zSep31.Name = "zSep31"
        resources.ApplyResources(Me.zSep31, "zSep31")
        '
        'Field_Library_bExport
        '
        Me.Field_Library_bExport.Image = My.Resources.Resources.ico_import
        Me.Field_Library_bExport.Name = "Field_Library_bExport"
        resources.ApplyResources(Me.Field_Library_bExport, "Field_Library_bExport")
        '
        'Field_Library_bPrint
        '
        Me.Field_Library_bPrint.Image = My.Resources.Resources.ico_print
        Me.Field_Library_bPrint.Name = "Field_Library_bPrint"
        resources.ApplyResources(Me.Field_Library_bPrint, "Field_Library_bPrint")
        '
        'zSep18
        '
        Me.zSep18.Name = "zSep18"
        resources.ApplyResources(Me.zSep18, "zSep18")
        '
        'Field_Library_bClone
        '
        Me.Field_Library_bClone.Image = My.Resources.Resources.ico_copy
        Me.Field_Library_bClone.Name = "Field_Library_bClone"
        resources.ApplyResources(Me.Field_Library_bClone, "Field_Library_bClone")
        '
        'Field_Library_bRename
        '
        Me.Field_Library_bRename.Image = My.Resources.Resources.ico_rename
        Me.Field_Library_bRename.Name = "Field_Library_bRename"
        resources.ApplyResources(Me.Field_Library_bRename, "Field_Library_bRename")
        '
        'Field_Library_bTrash
        '
        Me.Field_Library_bTrash.Image = My.Resources.Resources.ico_trash
        Me.Field_Library_bTrash.Name = "Field_Library_bTrash"
        resources.ApplyResources(Me.Field_Library_bTrash, "Field_Library_bTrash")
        '
        'zBorder44
        '
        resources.ApplyResources(Me.zBorder44, "zBorder44")
        Me.zBorder44.Name = "zBorder44"
        '
        'zBorder43
        '
        resources.ApplyResources(Me.zBorder43, "zBorder43")
        Me.zBorder43.Name = "zBorder43"
        '
        'Field_Library_pInformation
        '
        Me.Field_Library_pInformation.Controls.Add(Me.Field_Library_mDescription)
        Me.Field_Library_pInformation.Controls.Add(Me.Field_Library_iLogo)
        Me.Field_Library_pInformation.Controls.Add(Me.Field_Library_mTitle)
        resources.ApplyResources(Me.Field_Library_pInformation, "Field_Library_pInformation")
        Me.Field_Library_pInformation.Name = "Field_Library_pInformation"
        '
        'Field_Library_mDescription
        '
        resources.ApplyResources(Me.Field_Library_mDescription, "Field_Library_mDescription")
        Me.Field_Library_mDescription.Name = "Field_Library_mDescription"
        '
        'Field_Library_iLogo
        '
        Me.Field_Library_iLogo.BackgroundImage = My.Resources.Resources.img_floppy
        resources.ApplyResources(Me.Field_Library_iLogo, "Field_Library_iLogo")
        Me.Field_Library_iLogo.Name = "Field_Library_iLogo"
        Me.Field_Library_iLogo.TabStop = False
        '
        'Field_Library_mTitle
        '
        resources.ApplyResources(Me.Field_Library_mTitle, "Field_Library_mTitle")
        Me.Field_Library_mTitle.Name = "Field_Library_mTitle"
        '
        'Field_Backups
        '
        Me.Field_Backups.Controls.Add(Me.List_Backups_Folders)
        Me.Field_Backups.Controls.Add(Me.zBorder5)
        Me.Field_Backups.Controls.Add(Me.zBorder6)
        Me.Field_Backups.Controls.Add(Me.zBorder7)
        Me.Field_Backups.Controls.Add(Me.Field_Backups_pFiles)
        Me.Field_Backups.Controls.Add(Me.Field_Backups_pInformation)
        resources.ApplyResources(Me.Field_Backups, "Field_Backups")
        Me.Field_Backups.Name = "Field_Backups"
        Me.Field_Backups.TabStop = False
        '
        'List_Backups_Folders
        '
        Me.List_Backups_Folders.BackColor = System.Drawing.Color.White
        Me.List_Backups_Folders.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Backups_Folders.ContextMenuStrip = Me.Context_Backups_Folders
        resources.ApplyResources(Me.List_Backups_Folders, "List_Backups_Folders")
        Me.List_Backups_Folders.FormattingEnabled = True
        Me.List_Backups_Folders.Name = "List_Backups_Folders"
        '
        'Context_Backups_Folders
        '
        Me.Context_Backups_Folders.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Backups_bOpen, Me.zSep56, Me.Field_Backups_bExport, Me.Field_Backups_bDelete, Me.zSep45, Me.Field_Backups_bToday, Me.Field_Backups_bSearch})
        Me.Context_Backups_Folders.Name = "Sticky_Context"
        resources.ApplyResources(Me.Context_Backups_Folders, "Context_Backups_Folders")
        '
        'Field_Backups_bOpen
        '
        Me.Field_Backups_bOpen.Image = My.Resources.Resources.ico_open
        Me.Field_Backups_bOpen.Name = "Field_Backups_bOpen"
        resources.ApplyResources(Me.Field_Backups_bOpen, "Field_Backups_bOpen")
        '
        'zSep56
        '
        Me.zSep56.Name = "zSep56"
        resources.ApplyResources(Me.zSep56, "zSep56")
        '
        'Field_Backups_bExport
        '
        Me.Field_Backups_bExport.Image = My.Resources.Resources.ico_import
        Me.Field_Backups_bExport.Name = "Field_Backups_bExport"
        resources.ApplyResources(Me.Field_Backups_bExport, "Field_Backups_bExport")
        '
        'Field_Backups_bDelete
        '
        Me.Field_Backups_bDelete.Image = My.Resources.Resources.ico_trash
        Me.Field_Backups_bDelete.Name = "Field_Backups_bDelete"
        resources.ApplyResources(Me.Field_Backups_bDelete, "Field_Backups_bDelete")
        '
        'zSep45
        '
        Me.zSep45.Name = "zSep45"
        resources.ApplyResources(Me.zSep45, "zSep45")
        '
        'Field_Backups_bToday
        '
        Me.Field_Backups_bToday.Image = My.Resources.Resources.ico_calendar
        Me.Field_Backups_bToday.Name = "Field_Backups_bToday"
        resources.ApplyResources(Me.Field_Backups_bToday, "Field_Backups_bToday")
        '
        'Field_Backups_bSearch
        '
        Me.Field_Backups_bSearch.Image = My.Resources.Resources.ico_search
        Me.Field_Backups_bSearch.Name = "Field_Backups_bSearch"
        resources.ApplyResources(Me.Field_Backups_bSearch, "Field_Backups_bSearch")
        '
        'zBorder5
        '
        resources.ApplyResources(Me.zBorder5, "zBorder5")
        Me.zBorder5.Name = "zBorder5"
        '
        'zBorder6
        '
        resources.ApplyResources(Me.zBorder6, "zBorder6")
        Me.zBorder6.Name = "zBorder6"
        '
        'zBorder7
        '
        Me.zBorder7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.zBorder7, "zBorder7")
        Me.zBorder7.Name = "zBorder7"
        '
        'Field_Backups_pFiles
        '
        Me.Field_Backups_pFiles.Controls.Add(Me.List_Backups_Files)
        resources.ApplyResources(Me.Field_Backups_pFiles, "Field_Backups_pFiles")
        Me.Field_Backups_pFiles.Name = "Field_Backups_pFiles"
        Me.Field_Backups_pFiles.TabStop = False
        '
        'List_Backups_Files
        '
        Me.List_Backups_Files.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Backups_Files.ContextMenuStrip = Me.Context_Backups_Files
        resources.ApplyResources(Me.List_Backups_Files, "List_Backups_Files")
        Me.List_Backups_Files.FormattingEnabled = True
        Me.List_Backups_Files.Name = "List_Backups_Files"
        '
        'Context_Backups_Files
        '
        Me.Context_Backups_Files.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Backups_bRestore, Me.Field_Backups_bRemove, Me.zSep48, Me.Field_Backups_bClose})
        Me.Context_Backups_Files.Name = "Sticky_Context"
        resources.ApplyResources(Me.Context_Backups_Files, "Context_Backups_Files")
        '
        'Field_Backups_bRestore
        '
        Me.Field_Backups_bRestore.Image = My.Resources.Resources.ico_tick
        Me.Field_Backups_bRestore.Name = "Field_Backups_bRestore"
        resources.ApplyResources(Me.Field_Backups_bRestore, "Field_Backups_bRestore")
        '
        'Field_Backups_bRemove
        '
        Me.Field_Backups_bRemove.Image = My.Resources.Resources.ico_trash
        Me.Field_Backups_bRemove.Name = "Field_Backups_bRemove"
        resources.ApplyResources(Me.Field_Backups_bRemove, "Field_Backups_bRemove")
        '
        'zSep48
        '
        Me.zSep48.Name = "zSep48"
        resources.ApplyResources(Me.zSep48, "zSep48")
        '
        'Field_Backups_bClose
        '
        Me.Field_Backups_bClose.Image = My.Resources.Resources.ico_cancel
        Me.Field_Backups_bClose.Name = "Field_Backups_bClose"
        resources.ApplyResources(Me.Field_Backups_bClose, "Field_Backups_bClose")
        '
        'Field_Backups_pInformation
        '
        Me.Field_Backups_pInformation.Controls.Add(Me.Field_Backups_mDescription)
        Me.Field_Backups_pInformation.Controls.Add(Me.Field_Backups_iLogo)
        Me.Field_Backups_pInformation.Controls.Add(Me.Field_Backups_mTitle)
        resources.ApplyResources(Me.Field_Backups_pInformation, "Field_Backups_pInformation")
        Me.Field_Backups_pInformation.Name = "Field_Backups_pInformation"
        '
        'Field_Backups_mDescription
        '
        resources.ApplyResources(Me.Field_Backups_mDescription, "Field_Backups_mDescription")
        Me.Field_Backups_mDescription.Name = "Field_Backups_mDescription"
        '
        'Field_Backups_iLogo
        '
        Me.Field_Backups_iLogo.BackgroundImage = My.Resources.Resources.img_backups
        resources.ApplyResources(Me.Field_Backups_iLogo, "Field_Backups_iLogo")
        Me.Field_Backups_iLogo.Name = "Field_Backups_iLogo"
        Me.Field_Backups_iLogo.TabStop = False
        '
        'Field_Backups_mTitle
        '
        resources.ApplyResources(Me.Field_Backups_mTitle, "Field_Backups_mTitle")
        Me.Field_Backups_mTitle.Name = "Field_Backups_mTitle"
        '
        'Field_Import
        '
        Me.Field_Import.Controls.Add(Me.Menu_Import)
        Me.Field_Import.Controls.Add(Me.List_Import)
        Me.Field_Import.Controls.Add(Me.zBorder41)
        Me.Field_Import.Controls.Add(Me.zBorder42)
        Me.Field_Import.Controls.Add(Me.Field_Import_pInformation)
        Me.Field_Import.Controls.Add(Me.List_Import_Done)
        resources.ApplyResources(Me.Field_Import, "Field_Import")
        Me.Field_Import.Name = "Field_Import"
        Me.Field_Import.TabStop = False
        '
        'Menu_Import
        '
        Me.Menu_Import.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Menu_Import, "Menu_Import")
        Me.Menu_Import.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Menu_Import.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.zSep50, Me.Field_Import_bAdd, Me.Field_Import_bRemove, Me.zSep41, Me.Field_Import_bStart, Me.Field_Import_bReset})
        Me.Menu_Import.Name = "Menu_Import"
        Me.Menu_Import.ShowItemToolTips = False
        '
        'zSep50
        '
        Me.zSep50.Name = "zSep50"
        resources.ApplyResources(Me.zSep50, "zSep50")
        '
        'Field_Import_bAdd
        '
        Me.Field_Import_bAdd.Image = My.Resources.Resources.ico_in
        resources.ApplyResources(Me.Field_Import_bAdd, "Field_Import_bAdd")
        Me.Field_Import_bAdd.Name = "Field_Import_bAdd"
        '
        'Field_Import_bRemove
        '
        Me.Field_Import_bRemove.Image = My.Resources.Resources.ico_out
        resources.ApplyResources(Me.Field_Import_bRemove, "Field_Import_bRemove")
        Me.Field_Import_bRemove.Name = "Field_Import_bRemove"
        '
        'zSep41
        '
        Me.zSep41.Name = "zSep41"
        resources.ApplyResources(Me.zSep41, "zSep41")
        '
        'Field_Import_bStart
        '
        Me.Field_Import_bStart.Image = My.Resources.Resources.ico_tick
        resources.ApplyResources(Me.Field_Import_bStart, "Field_Import_bStart")
        Me.Field_Import_bStart.Name = "Field_Import_bStart"
        '
        'Field_Import_bReset
        '
        Me.Field_Import_bReset.Image = My.Resources.Resources.ico_cancel
        resources.ApplyResources(Me.Field_Import_bReset, "Field_Import_bReset")
        Me.Field_Import_bReset.Name = "Field_Import_bReset"
        '
        'List_Import
        '
        Me.List_Import.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.List_Import, "List_Import")
        Me.List_Import.FormattingEnabled = True
        Me.List_Import.Name = "List_Import"
        '
        'zBorder41
        '
        resources.ApplyResources(Me.zBorder41, "zBorder41")
        Me.zBorder41.Name = "zBorder41"
        '
        'zBorder42
        '
        resources.ApplyResources(Me.zBorder42, "zBorder42")
        Me.zBorder42.Name = "zBorder42"
        '
        'Field_Import_pInformation
        '
        Me.Field_Import_pInformation.Controls.Add(Me.Field_Import_mDescription)
        Me.Field_Import_pInformation.Controls.Add(Me.Field_Import_iLogo)
        Me.Field_Import_pInformation.Controls.Add(Me.Field_Import_mTitle)
        resources.ApplyResources(Me.Field_Import_pInformation, "Field_Import_pInformation")
        Me.Field_Import_pInformation.Name = "Field_Import_pInformation"
        '
        'Field_Import_mDescription
        '
        resources.ApplyResources(Me.Field_Import_mDescription, "Field_Import_mDescription")
        Me.Field_Import_mDescription.Name = "Field_Import_mDescription"
        '
        'Field_Import_iLogo
        '
        Me.Field_Import_iLogo.BackgroundImage = My.Resources.Resources.img_import
        resources.ApplyResources(Me.Field_Import_iLogo, "Field_Import_iLogo")
        Me.Field_Import_iLogo.Name = "Field_Import_iLogo"
        Me.Field_Import_iLogo.TabStop = False
        '
        'Field_Import_mTitle
        '
        resources.ApplyResources(Me.Field_Import_mTitle, "Field_Import_mTitle")
        Me.Field_Import_mTitle.Name = "Field_Import_mTitle"
        '
        'List_Import_Done
        '
        Me.List_Import_Done.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.List_Import_Done, "List_Import_Done")
        Me.List_Import_Done.FormattingEnabled = True
        Me.List_Import_Done.Name = "List_Import_Done"
        '
        'Field_WebBooks
        '
        Me.Field_WebBooks.Controls.Add(Me.List_WebBooks)
        Me.Field_WebBooks.Controls.Add(Me.zBorder36)
        Me.Field_WebBooks.Controls.Add(Me.zBorder35)
        Me.Field_WebBooks.Controls.Add(Me.Field_WebBooks_pInformation)
        resources.ApplyResources(Me.Field_WebBooks, "Field_WebBooks")
        Me.Field_WebBooks.Name = "Field_WebBooks"
        Me.Field_WebBooks.TabStop = False
        '
        'List_WebBooks
        '
        Me.List_WebBooks.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_WebBooks.ContextMenuStrip = Me.Context_WebBooks
        resources.ApplyResources(Me.List_WebBooks, "List_WebBooks")
        Me.List_WebBooks.FormattingEnabled = True
        Me.List_WebBooks.Name = "List_WebBooks"
        '
        'Context_WebBooks
        '
        Me.Context_WebBooks.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_WebBooks_bOpen, Me.zSep44, Me.Field_WebBooks_bEdit, Me.Field_WebBooks_bDelete})
        Me.Context_WebBooks.Name = "Context_Trash"
        resources.ApplyResources(Me.Context_WebBooks, "Context_WebBooks")
        '
        'Field_WebBooks_bOpen
        '
        Me.Field_WebBooks_bOpen.Image = My.Resources.Resources.ico_open
        Me.Field_WebBooks_bOpen.Name = "Field_WebBooks_bOpen"
        resources.ApplyResources(Me.Field_WebBooks_bOpen, "Field_WebBooks_bOpen")
        '
        'zSep44
        '
        Me.zSep44.Name = "zSep44"
        resources.ApplyResources(Me.zSep44, "zSep44")
        '
        'Field_WebBooks_bEdit
        '
        Me.Field_WebBooks_bEdit.Image = My.Resources.Resources.ico_edit
        Me.Field_WebBooks_bEdit.Name = "Field_WebBooks_bEdit"
        resources.ApplyResources(Me.Field_WebBooks_bEdit, "Field_WebBooks_bEdit")
        '
        'Field_WebBooks_bDelete
        '
        Me.Field_WebBooks_bDelete.Image = My.Resources.Resources.ico_trash
        Me.Field_WebBooks_bDelete.Name = "Field_WebBooks_bDelete"
        resources.ApplyResources(Me.Field_WebBooks_bDelete, "Field_WebBooks_bDelete")
        '
        'zBorder36
        '
        resources.ApplyResources(Me.zBorder36, "zBorder36")
        Me.zBorder36.Name = "zBorder36"
        '
        'zBorder35
        '
        resources.ApplyResources(Me.zBorder35, "zBorder35")
        Me.zBorder35.Name = "zBorder35"
        '
        'Field_WebBooks_pInformation
        '
        Me.Field_WebBooks_pInformation.Controls.Add(Me.Field_WebBooks_mDescription)
        Me.Field_WebBooks_pInformation.Controls.Add(Me.Field_WebBooks_iLogo)
        Me.Field_WebBooks_pInformation.Controls.Add(Me.Field_WebBooks_mTitle)
        resources.ApplyResources(Me.Field_WebBooks_pInformation, "Field_WebBooks_pInformation")
        Me.Field_WebBooks_pInformation.Name = "Field_WebBooks_pInformation"
        '
        'Field_WebBooks_mDescription
        '
        resources.ApplyResources(Me.Field_WebBooks_mDescription, "Field_WebBooks_mDescription")
        Me.Field_WebBooks_mDescription.Name = "Field_WebBooks_mDescription"
        '
        'Field_WebBooks_iLogo
        '
        Me.Field_WebBooks_iLogo.BackgroundImage = My.Resources.Resources.img_webbook
        resources.ApplyResources(Me.Field_WebBooks_iLogo, "Field_WebBooks_iLogo")
        Me.Field_WebBooks_iLogo.Name = "Field_WebBooks_iLogo"
        Me.Field_WebBooks_iLogo.TabStop = False
        '
        'Field_WebBooks_mTitle
        '
        resources.ApplyResources(Me.Field_WebBooks_mTitle, "Field_WebBooks_mTitle")
        Me.Field_WebBooks_mTitle.Name = "Field_WebBooks_mTitle"
        '
        'Field_Trash
        '
        Me.Field_Trash.Controls.Add(Me.List_Trash)
        Me.Field_Trash.Controls.Add(Me.zBorder37)
        Me.Field_Trash.Controls.Add(Me.zBorder38)
        Me.Field_Trash.Controls.Add(Me.Field_Trash_pInformation)
        resources.ApplyResources(Me.Field_Trash, "Field_Trash")
        Me.Field_Trash.Name = "Field_Trash"
        Me.Field_Trash.TabStop = False
        '
        'List_Trash
        '
        Me.List_Trash.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Trash.ContextMenuStrip = Me.Context_Trash
        resources.ApplyResources(Me.List_Trash, "List_Trash")
        Me.List_Trash.FormattingEnabled = True
        Me.List_Trash.Name = "List_Trash"
        '
        'Context_Trash
        '
        Me.Context_Trash.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Trash_bPreview, Me.zSep53, Me.Field_Trash_bRestore, Me.Field_Trash_bRemove, Me.zSep54, Me.Field_Trash_bEmpty})
        Me.Context_Trash.Name = "Context_Trash"
        resources.ApplyResources(Me.Context_Trash, "Context_Trash")
        '
        'Field_Trash_bPreview
        '
        Me.Field_Trash_bPreview.Image = My.Resources.Resources.ico_open
        Me.Field_Trash_bPreview.Name = "Field_Trash_bPreview"
        resources.ApplyResources(Me.Field_Trash_bPreview, "Field_Trash_bPreview")
        '
        'zSep53
        '
        Me.zSep53.Name = "zSep53"
        resources.ApplyResources(Me.zSep53, "zSep53")
        '
        'Field_Trash_bRestore
        '
        Me.Field_Trash_bRestore.Image = My.Resources.Resources.ico_tick
        Me.Field_Trash_bRestore.Name = "Field_Trash_bRestore"
        resources.ApplyResources(Me.Field_Trash_bRestore, "Field_Trash_bRestore")
        '
        'Field_Trash_bRemove
        '
        Me.Field_Trash_bRemove.Image = My.Resources.Resources.ico_trash
        Me.Field_Trash_bRemove.Name = "Field_Trash_bRemove"
        resources.ApplyResources(Me.Field_Trash_bRemove, "Field_Trash_bRemove")
        '
        'zSep54
        '
        Me.zSep54.Name = "zSep54"
        resources.ApplyResources(Me.zSep54, "zSep54")
        '
        'Field_Trash_bEmpty
        '
        Me.Field_Trash_bEmpty.Image = My.Resources.Resources.ico_cancel
        Me.Field_Trash_bEmpty.Name = "Field_Trash_bEmpty"
        resources.ApplyResources(Me.Field_Trash_bEmpty, "Field_Trash_bEmpty")
        '
        'zBorder37
        '
        resources.ApplyResources(Me.zBorder37, "zBorder37")
        Me.zBorder37.Name = "zBorder37"
        '
        'zBorder38
        '
        resources.ApplyResources(Me.zBorder38, "zBorder38")
        Me.zBorder38.Name = "zBorder38"
        '
        'Field_Trash_pInformation
        '
        Me.Field_Trash_pInformation.Controls.Add(Me.Field_Trash_mDescription)
        Me.Field_Trash_pInformation.Controls.Add(Me.Field_Trash_iLogo)
        Me.Field_Trash_pInformation.Controls.Add(Me.Field_Trash_mTitle)
        resources.ApplyResources(Me.Field_Trash_pInformation, "Field_Trash_pInformation")
        Me.Field_Trash_pInformation.Name = "Field_Trash_pInformation"
        '
        'Field_Trash_mDescription
        '
        resources.ApplyResources(Me.Field_Trash_mDescription, "Field_Trash_mDescription")
        Me.Field_Trash_mDescription.Name = "Field_Trash_mDescription"
        '
        'Field_Trash_iLogo
        '
        Me.Field_Trash_iLogo.BackgroundImage = My.Resources.Resources.img_trash
        resources.ApplyResources(Me.Field_Trash_iLogo, "Field_Trash_iLogo")
        Me.Field_Trash_iLogo.Name = "Field_Trash_iLogo"
        Me.Field_Trash_iLogo.TabStop = False
        '
        'Field_Trash_mTitle
        '
        resources.ApplyResources(Me.Field_Trash_mTitle, "Field_Trash_mTitle")
        Me.Field_Trash_mTitle.Name = "Field_Trash_mTitle"
        '
        'Field_Security
        '
        Me.Field_Security.Controls.Add(Me.Field_Security_cmdSubmit)
        Me.Field_Security.Controls.Add(Me.Field_Security_tInput)
        Me.Field_Security.Controls.Add(Me.Field_Security_iImage)
        resources.ApplyResources(Me.Field_Security, "Field_Security")
        Me.Field_Security.Name = "Field_Security"
        Me.Field_Security.TabStop = False
        '
        'Field_Security_cmdSubmit
        '
        Me.Field_Security_cmdSubmit.Image = My.Resources.Resources.ico_tick
        resources.ApplyResources(Me.Field_Security_cmdSubmit, "Field_Security_cmdSubmit")
        Me.Field_Security_cmdSubmit.Name = "Field_Security_cmdSubmit"
        Me.Field_Security_cmdSubmit.UseVisualStyleBackColor = True
        '
        'Field_Security_tInput
        '
        resources.ApplyResources(Me.Field_Security_tInput, "Field_Security_tInput")
        Me.Field_Security_tInput.Name = "Field_Security_tInput"
        '
        'Field_Security_iImage
        '
        Me.Field_Security_iImage.BackgroundImage = My.Resources.Resources.img_key
        resources.ApplyResources(Me.Field_Security_iImage, "Field_Security_iImage")
        Me.Field_Security_iImage.Name = "Field_Security_iImage"
        Me.Field_Security_iImage.TabStop = False
        '
        'Field_Settings
        '
        Me.Field_Settings.Controls.Add(Me.Field_Settings_pInformation)
        Me.Field_Settings.Controls.Add(Me.Field_Settings_pSettings)
        resources.ApplyResources(Me.Field_Settings, "Field_Settings")
        Me.Field_Settings.Name = "Field_Settings"
        Me.Field_Settings.TabStop = False
        '
        'Field_Settings_pInformation
        '
        Me.Field_Settings_pInformation.Controls.Add(Me.Field_Settings_mDescription)
        Me.Field_Settings_pInformation.Controls.Add(Me.Field_Settings_iLogo)
        Me.Field_Settings_pInformation.Controls.Add(Me.Field_Settings_mTitle)
        resources.ApplyResources(Me.Field_Settings_pInformation, "Field_Settings_pInformation")
        Me.Field_Settings_pInformation.Name = "Field_Settings_pInformation"
        '
        'Field_Settings_mDescription
        '
        resources.ApplyResources(Me.Field_Settings_mDescription, "Field_Settings_mDescription")
        Me.Field_Settings_mDescription.Name = "Field_Settings_mDescription"
        '
        'Field_Settings_iLogo
        '
        Me.Field_Settings_iLogo.BackgroundImage = My.Resources.Resources.img_settings
        resources.ApplyResources(Me.Field_Settings_iLogo, "Field_Settings_iLogo")
        Me.Field_Settings_iLogo.Name = "Field_Settings_iLogo"
        Me.Field_Settings_iLogo.TabStop = False
        '
        'Field_Settings_mTitle
        '
        resources.ApplyResources(Me.Field_Settings_mTitle, "Field_Settings_mTitle")
        Me.Field_Settings_mTitle.Name = "Field_Settings_mTitle"
        '
        'Field_Settings_pSettings
        '
        Me.Field_Settings_pSettings.Controls.Add(Me.Settings_Home)
        Me.Field_Settings_pSettings.Controls.Add(Me.Settings_Security)
        Me.Field_Settings_pSettings.Controls.Add(Me.Settings_Update)
        resources.ApplyResources(Me.Field_Settings_pSettings, "Field_Settings_pSettings")
        Me.Field_Settings_pSettings.Name = "Field_Settings_pSettings"
        Me.Field_Settings_pSettings.SelectedIndex = 0
        '
        'Settings_Home
        '
        Me.Settings_Home.Controls.Add(Me.Settings_Home_Field)
        Me.Settings_Home.Controls.Add(Me.Field_Settings_mHome)
        resources.ApplyResources(Me.Settings_Home, "Settings_Home")
        Me.Settings_Home.Name = "Settings_Home"
        Me.Settings_Home.UseVisualStyleBackColor = True
        '
        'Settings_Home_Field
        '
        Me.Settings_Home_Field.BackColor = System.Drawing.Color.White
        Me.Settings_Home_Field.Controls.Add(Me.zBorder32)
        Me.Settings_Home_Field.Controls.Add(Me.zBorder34)
        Me.Settings_Home_Field.Controls.Add(Me.zBorder33)
        Me.Settings_Home_Field.Controls.Add(Me.zBorder27)
        Me.Settings_Home_Field.Controls.Add(Me.zBorder29)
        Me.Settings_Home_Field.Controls.Add(Me.zBorder31)
        resources.ApplyResources(Me.Settings_Home_Field, "Settings_Home_Field")
        Me.Settings_Home_Field.Name = "Settings_Home_Field"
        Me.Settings_Home_Field.TabStop = False
        '
        'zBorder32
        '
        Me.zBorder32.Controls.Add(Me.Field_Settings_mStartup)
        Me.zBorder32.Controls.Add(Me.Field_Settings_bStartup)
        resources.ApplyResources(Me.zBorder32, "zBorder32")
        Me.zBorder32.MaximumSize = New System.Drawing.Size(272, 50)
        Me.zBorder32.Name = "zBorder32"
        '
        'Field_Settings_mStartup
        '
        resources.ApplyResources(Me.Field_Settings_mStartup, "Field_Settings_mStartup")
        Me.Field_Settings_mStartup.Name = "Field_Settings_mStartup"
        '
        'Field_Settings_bStartup
        '
        resources.ApplyResources(Me.Field_Settings_bStartup, "Field_Settings_bStartup")
        Me.Field_Settings_bStartup.Name = "Field_Settings_bStartup"
        Me.Field_Settings_bStartup.UseVisualStyleBackColor = True
        '
        'zBorder34
        '
        Me.zBorder34.Controls.Add(Me.Field_Settings_mInFront)
        Me.zBorder34.Controls.Add(Me.Field_Settings_bInFront)
        resources.ApplyResources(Me.zBorder34, "zBorder34")
        Me.zBorder34.MaximumSize = New System.Drawing.Size(272, 50)
        Me.zBorder34.Name = "zBorder34"
        '
        'Field_Settings_mInFront
        '
        resources.ApplyResources(Me.Field_Settings_mInFront, "Field_Settings_mInFront")
        Me.Field_Settings_mInFront.Name = "Field_Settings_mInFront"
        '
        'Field_Settings_bInFront
        '
        resources.ApplyResources(Me.Field_Settings_bInFront, "Field_Settings_bInFront")
        Me.Field_Settings_bInFront.Name = "Field_Settings_bInFront"
        Me.Field_Settings_bInFront.UseVisualStyleBackColor = True
        '
        'zBorder33
        '
        Me.zBorder33.Controls.Add(Me.Field_Settings_mAutoBackup)
        Me.zBorder33.Controls.Add(Me.Field_Settings_bAutoBackup)
        resources.ApplyResources(Me.zBorder33, "zBorder33")
        Me.zBorder33.MaximumSize = New System.Drawing.Size(272, 50)
        Me.zBorder33.Name = "zBorder33"
        '
        'Field_Settings_mAutoBackup
        '
        resources.ApplyResources(Me.Field_Settings_mAutoBackup, "Field_Settings_mAutoBackup")
        Me.Field_Settings_mAutoBackup.Name = "Field_Settings_mAutoBackup"
        '
        'Field_Settings_bAutoBackup
        '
        resources.ApplyResources(Me.Field_Settings_bAutoBackup, "Field_Settings_bAutoBackup")
        Me.Field_Settings_bAutoBackup.Name = "Field_Settings_bAutoBackup"
        Me.Field_Settings_bAutoBackup.UseVisualStyleBackColor = True
        '
        'zBorder27
        '
        Me.zBorder27.Controls.Add(Me.Field_Settings_mAutoSaving)
        Me.zBorder27.Controls.Add(Me.Field_Settings_bAutoSaving)
        resources.ApplyResources(Me.zBorder27, "zBorder27")
        Me.zBorder27.MaximumSize = New System.Drawing.Size(272, 50)
        Me.zBorder27.Name = "zBorder27"
        '
        'Field_Settings_mAutoSaving
        '
        resources.ApplyResources(Me.Field_Settings_mAutoSaving, "Field_Settings_mAutoSaving")
        Me.Field_Settings_mAutoSaving.Name = "Field_Settings_mAutoSaving"
        '
        'Field_Settings_bAutoSaving
        '
        resources.ApplyResources(Me.Field_Settings_bAutoSaving, "Field_Settings_bAutoSaving")
        Me.Field_Settings_bAutoSaving.Name = "Field_Settings_bAutoSaving"
        Me.Field_Settings_bAutoSaving.UseVisualStyleBackColor = True
        '
        'zBorder29
        '
        resources.ApplyResources(Me.zBorder29, "zBorder29")
        Me.zBorder29.Name = "zBorder29"
        '
        'zBorder31
        '
        resources.ApplyResources(Me.zBorder31, "zBorder31")
        Me.zBorder31.Name = "zBorder31"
        '
        'Field_Settings_mHome
        '
        resources.ApplyResources(Me.Field_Settings_mHome, "Field_Settings_mHome")
        Me.Field_Settings_mHome.Name = "Field_Settings_mHome"
        '
        'Settings_Security
        '
        Me.Settings_Security.Controls.Add(Me.Field_Settings_Security_pSecurity)
        Me.Settings_Security.Controls.Add(Me.Field_Settings_mSecurity)
        resources.ApplyResources(Me.Settings_Security, "Settings_Security")
        Me.Settings_Security.Name = "Settings_Security"
        Me.Settings_Security.UseVisualStyleBackColor = True
        '
        'Field_Settings_Security_pSecurity
        '
        Me.Field_Settings_Security_pSecurity.BackColor = System.Drawing.Color.White
        Me.Field_Settings_Security_pSecurity.Controls.Add(Me.Field_Settings_tPassword)
        Me.Field_Settings_Security_pSecurity.Controls.Add(Me.Settings_Security_mPassword)
        Me.Field_Settings_Security_pSecurity.Controls.Add(Me.zBorder26)
        Me.Field_Settings_Security_pSecurity.Controls.Add(Me.zBorder28)
        Me.Field_Settings_Security_pSecurity.Controls.Add(Me.zBorder30)
        resources.ApplyResources(Me.Field_Settings_Security_pSecurity, "Field_Settings_Security_pSecurity")
        Me.Field_Settings_Security_pSecurity.Name = "Field_Settings_Security_pSecurity"
        Me.Field_Settings_Security_pSecurity.TabStop = False
        '
        'Field_Settings_tPassword
        '
        resources.ApplyResources(Me.Field_Settings_tPassword, "Field_Settings_tPassword")
        Me.Field_Settings_tPassword.Name = "Field_Settings_tPassword"
        '
        'Settings_Security_mPassword
        '
        resources.ApplyResources(Me.Settings_Security_mPassword, "Settings_Security_mPassword")
        Me.Settings_Security_mPassword.Name = "Settings_Security_mPassword"
        '
        'zBorder26
        '
        Me.zBorder26.Controls.Add(Me.Settings_Security_mLock)
        Me.zBorder26.Controls.Add(Me.Field_Settings_bSecuritySwitch)
        resources.ApplyResources(Me.zBorder26, "zBorder26")
        Me.zBorder26.MaximumSize = New System.Drawing.Size(272, 50)
        Me.zBorder26.Name = "zBorder26"
        '
        'Settings_Security_mLock
        '
        resources.ApplyResources(Me.Settings_Security_mLock, "Settings_Security_mLock")
        Me.Settings_Security_mLock.Name = "Settings_Security_mLock"
        '
        'Field_Settings_bSecuritySwitch
        '
        resources.ApplyResources(Me.Field_Settings_bSecuritySwitch, "Field_Settings_bSecuritySwitch")
        Me.Field_Settings_bSecuritySwitch.Name = "Field_Settings_bSecuritySwitch"
        Me.Field_Settings_bSecuritySwitch.UseVisualStyleBackColor = True
        '
        'zBorder28
        '
        resources.ApplyResources(Me.zBorder28, "zBorder28")
        Me.zBorder28.Name = "zBorder28"
        '
        'zBorder30
        '
        resources.ApplyResources(Me.zBorder30, "zBorder30")
        Me.zBorder30.Name = "zBorder30"
        '
        'Field_Settings_mSecurity
        '
        resources.ApplyResources(Me.Field_Settings_mSecurity, "Field_Settings_mSecurity")
        Me.Field_Settings_mSecurity.Name = "Field_Settings_mSecurity"
        '
        'Settings_Update
        '
        Me.Settings_Update.Controls.Add(Me.Field_Settings_Update_pInformation)
        Me.Settings_Update.Controls.Add(Me.Field_Settings_mUpdate)
        Me.Settings_Update.Controls.Add(Me.GroupBox7)
        Me.Settings_Update.Controls.Add(Me.Field_Settings_Update_Browser)
        resources.ApplyResources(Me.Settings_Update, "Settings_Update")
        Me.Settings_Update.Name = "Settings_Update"
        Me.Settings_Update.UseVisualStyleBackColor = True
        '
        'Field_Settings_Update_pInformation
        '
        Me.Field_Settings_Update_pInformation.BackColor = System.Drawing.Color.White
        Me.Field_Settings_Update_pInformation.Controls.Add(Me.Panel2)
        resources.ApplyResources(Me.Field_Settings_Update_pInformation, "Field_Settings_Update_pInformation")
        Me.Field_Settings_Update_pInformation.Name = "Field_Settings_Update_pInformation"
        Me.Field_Settings_Update_pInformation.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Field_Settings_Update_mInfo)
        Me.Panel2.Controls.Add(Me.Field_Settings_cmdUpdate)
        Me.Panel2.Controls.Add(Me.zBorder45)
        Me.Panel2.Controls.Add(Me.zBorder46)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'Field_Settings_Update_mInfo
        '
        resources.ApplyResources(Me.Field_Settings_Update_mInfo, "Field_Settings_Update_mInfo")
        Me.Field_Settings_Update_mInfo.Name = "Field_Settings_Update_mInfo"
        '
        'Field_Settings_cmdUpdate
        '
        resources.ApplyResources(Me.Field_Settings_cmdUpdate, "Field_Settings_cmdUpdate")
        Me.Field_Settings_cmdUpdate.Name = "Field_Settings_cmdUpdate"
        Me.Field_Settings_cmdUpdate.UseVisualStyleBackColor = True
        '
        'zBorder45
        '
        resources.ApplyResources(Me.zBorder45, "zBorder45")
        Me.zBorder45.Name = "zBorder45"
        '
        'zBorder46
        '
        resources.ApplyResources(Me.zBorder46, "zBorder46")
        Me.zBorder46.Name = "zBorder46"
        '
        'Field_Settings_mUpdate
        '
        resources.ApplyResources(Me.Field_Settings_mUpdate, "Field_Settings_mUpdate")
        Me.Field_Settings_mUpdate.Name = "Field_Settings_mUpdate"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.Field_Settings_Update_cmdUpdate)
        Me.GroupBox7.Controls.Add(Me.Field_Settings_Update_mInformation)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'Field_Settings_Update_cmdUpdate
        '
        Me.Field_Settings_Update_cmdUpdate.Image = My.Resources.Resources.ico_tick
        resources.ApplyResources(Me.Field_Settings_Update_cmdUpdate, "Field_Settings_Update_cmdUpdate")
        Me.Field_Settings_Update_cmdUpdate.Name = "Field_Settings_Update_cmdUpdate"
        Me.Field_Settings_Update_cmdUpdate.UseVisualStyleBackColor = True
        '
        'Field_Settings_Update_mInformation
        '
        resources.ApplyResources(Me.Field_Settings_Update_mInformation, "Field_Settings_Update_mInformation")
        Me.Field_Settings_Update_mInformation.Name = "Field_Settings_Update_mInformation"
        '
        'Field_Settings_Update_Browser
        '
        resources.ApplyResources(Me.Field_Settings_Update_Browser, "Field_Settings_Update_Browser")
        Me.Field_Settings_Update_Browser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Field_Settings_Update_Browser.Name = "Field_Settings_Update_Browser"
        '
        'Field_Sticky
        '
        Me.Field_Sticky.Controls.Add(Me.Field_Sticky_Document)
        Me.Field_Sticky.Controls.Add(Me.zBorder1)
        Me.Field_Sticky.Controls.Add(Me.zBorder12)
        Me.Field_Sticky.Controls.Add(Me.Menu_Sticky)
        resources.ApplyResources(Me.Field_Sticky, "Field_Sticky")
        Me.Field_Sticky.Name = "Field_Sticky"
        Me.Field_Sticky.TabStop = False
        '
        'Field_Sticky_Document
        '
        Me.Field_Sticky_Document.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Field_Sticky_Document.ContextMenuStrip = Me.Context_Sticky
        resources.ApplyResources(Me.Field_Sticky_Document, "Field_Sticky_Document")
        Me.Field_Sticky_Document.Name = "Field_Sticky_Document"
        '
        'Context_Sticky
        '
        Me.Context_Sticky.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Sticky_bCopy, Me.Field_Sticky_bCut, Me.Field_Sticky_bPaste, Me.zSep43, Me.Field_Sticky_Insert, Me.zSep46, Me.Field_Sticky_bSelectAll, Me.Field_Sticky_bWordWrap, Me.Field_Sticky_bWordCount})
        Me.Context_Sticky.Name = "Sticky_Context"
        resources.ApplyResources(Me.Context_Sticky, "Context_Sticky")
        '
        'Field_Sticky_bCopy
        '
        Me.Field_Sticky_bCopy.Image = My.Resources.Resources.ico_copy
        Me.Field_Sticky_bCopy.Name = "Field_Sticky_bCopy"
        resources.ApplyResources(Me.Field_Sticky_bCopy, "Field_Sticky_bCopy")
        '
        'Field_Sticky_bCut
        '
        Me.Field_Sticky_bCut.Image = My.Resources.Resources.ico_cut
        Me.Field_Sticky_bCut.Name = "Field_Sticky_bCut"
        resources.ApplyResources(Me.Field_Sticky_bCut, "Field_Sticky_bCut")
        '
        'Field_Sticky_bPaste
        '
        Me.Field_Sticky_bPaste.Image = My.Resources.Resources.ico_paste
        Me.Field_Sticky_bPaste.Name = "Field_Sticky_bPaste"
        resources.ApplyResources(Me.Field_Sticky_bPaste, "Field_Sticky_bPaste")
        '
        'zSep43
        '
        Me.zSep43.Name = "zSep43"
        resources.ApplyResources(Me.zSep43, "zSep43")
        '
        'Field_Sticky_Insert
        '
        Me.Field_Sticky_Insert.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Sticky_bImage, Me.Field_Sticky_bDate})
        Me.Field_Sticky_Insert.Image = My.Resources.Resources.ico_tools
        Me.Field_Sticky_Insert.Name = "Field_Sticky_Insert"
        resources.ApplyResources(Me.Field_Sticky_Insert, "Field_Sticky_Insert")
        '
        'Field_Sticky_bImage
        '
        Me.Field_Sticky_bImage.Image = My.Resources.Resources.ico_picture
        Me.Field_Sticky_bImage.Name = "Field_Sticky_bImage"
        resources.ApplyResources(Me.Field_Sticky_bImage, "Field_Sticky_bImage")
        '
        'Field_Sticky_bDate
        '
        Me.Field_Sticky_bDate.Image = My.Resources.Resources.ico_calendar
        Me.Field_Sticky_bDate.Name = "Field_Sticky_bDate"
        resources.ApplyResources(Me.Field_Sticky_bDate, "Field_Sticky_bDate")
        '
        'zSep46
        '
        Me.zSep46.Name = "zSep46"
        resources.ApplyResources(Me.zSep46, "zSep46")
        '
        'Field_Sticky_bSelectAll
        '
        Me.Field_Sticky_bSelectAll.Image = My.Resources.Resources.ico_selectall
        Me.Field_Sticky_bSelectAll.Name = "Field_Sticky_bSelectAll"
        resources.ApplyResources(Me.Field_Sticky_bSelectAll, "Field_Sticky_bSelectAll")
        '
        'Field_Sticky_bWordWrap
        '
        Me.Field_Sticky_bWordWrap.Image = My.Resources.Resources.ico_wrap
        Me.Field_Sticky_bWordWrap.Name = "Field_Sticky_bWordWrap"
        resources.ApplyResources(Me.Field_Sticky_bWordWrap, "Field_Sticky_bWordWrap")
        '
        'Field_Sticky_bWordCount
        '
        Me.Field_Sticky_bWordCount.Image = My.Resources.Resources.ico_info
        Me.Field_Sticky_bWordCount.Name = "Field_Sticky_bWordCount"
        resources.ApplyResources(Me.Field_Sticky_bWordCount, "Field_Sticky_bWordCount")
        '
        'zBorder1
        '
        resources.ApplyResources(Me.zBorder1, "zBorder1")
        Me.zBorder1.Name = "zBorder1"
        '
        'zBorder12
        '
        resources.ApplyResources(Me.zBorder12, "zBorder12")
        Me.zBorder12.Name = "zBorder12"
        '
        'Menu_Sticky
        '
        Me.Menu_Sticky.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Menu_Sticky, "Menu_Sticky")
        Me.Menu_Sticky.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Menu_Sticky.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.zSep33, Me.Field_Sticky_Formatting, Me.Field_Sticky_Allignment, Me.Field_Sticky_Font, Me.zSep32, Me.Field_Sticky_Lists, Me.zSep8, Me.Field_Sticky_OpenLink, Me.zSep26, Me.Field_Sticky_cmdZoom, Me.zSep42, Me.Field_Sticky_cmdSearch, Me.zSep21, Me.Field_Sticky_cmdPrint, Me.Field_Sticky_cmdSaveAs, Me.Field_Sticky_cmdTrash, Me.zSep9})
        Me.Menu_Sticky.Name = "Menu_Sticky"
        '
        'zSep33
        '
        Me.zSep33.Name = "zSep33"
        resources.ApplyResources(Me.zSep33, "zSep33")
        '
        'Field_Sticky_Formatting
        '
        Me.Field_Sticky_Formatting.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Sticky_Formatting.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Sticky_cmdBold, Me.Field_Sticky_cmdItalic, Me.Field_Sticky_cmdUnderline})
        resources.ApplyResources(Me.Field_Sticky_Formatting, "Field_Sticky_Formatting")
        Me.Field_Sticky_Formatting.Name = "Field_Sticky_Formatting"
        '
        'Field_Sticky_cmdBold
        '
        resources.ApplyResources(Me.Field_Sticky_cmdBold, "Field_Sticky_cmdBold")
        Me.Field_Sticky_cmdBold.Name = "Field_Sticky_cmdBold"
        '
        'Field_Sticky_cmdItalic
        '
        resources.ApplyResources(Me.Field_Sticky_cmdItalic, "Field_Sticky_cmdItalic")
        Me.Field_Sticky_cmdItalic.Name = "Field_Sticky_cmdItalic"
        '
        'Field_Sticky_cmdUnderline
        '
        resources.ApplyResources(Me.Field_Sticky_cmdUnderline, "Field_Sticky_cmdUnderline")
        Me.Field_Sticky_cmdUnderline.Name = "Field_Sticky_cmdUnderline"
        '
        'Field_Sticky_Allignment
        '
        Me.Field_Sticky_Allignment.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Sticky_Allignment.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Sticky_cmdLeft, Me.Field_Sticky_cmdCentre, Me.Field_Sticky_cmdRight})
        Me.Field_Sticky_Allignment.Image = My.Resources.Resources.ico_centre
        resources.ApplyResources(Me.Field_Sticky_Allignment, "Field_Sticky_Allignment")
        Me.Field_Sticky_Allignment.Name = "Field_Sticky_Allignment"
        '
        'Field_Sticky_cmdLeft
        '
        Me.Field_Sticky_cmdLeft.Image = My.Resources.Resources.ico_left
        Me.Field_Sticky_cmdLeft.Name = "Field_Sticky_cmdLeft"
        resources.ApplyResources(Me.Field_Sticky_cmdLeft, "Field_Sticky_cmdLeft")
        '
        'Field_Sticky_cmdCentre
        '
        Me.Field_Sticky_cmdCentre.Image = My.Resources.Resources.ico_centre
        Me.Field_Sticky_cmdCentre.Name = "Field_Sticky_cmdCentre"
        resources.ApplyResources(Me.Field_Sticky_cmdCentre, "Field_Sticky_cmdCentre")
        '
        'Field_Sticky_cmdRight
        '
        Me.Field_Sticky_cmdRight.Image = My.Resources.Resources.ico_right
        Me.Field_Sticky_cmdRight.Name = "Field_Sticky_cmdRight"
        resources.ApplyResources(Me.Field_Sticky_cmdRight, "Field_Sticky_cmdRight")
        '
        'Field_Sticky_Font
        '
        Me.Field_Sticky_Font.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Sticky_Font.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Sticky_cmdSelectFont, Me.Field_Sticky_cmdFontColour})
        Me.Field_Sticky_Font.Image = My.Resources.Resources.ico_font
        resources.ApplyResources(Me.Field_Sticky_Font, "Field_Sticky_Font")
        Me.Field_Sticky_Font.Name = "Field_Sticky_Font"
        '
        'Field_Sticky_cmdSelectFont
        '
        Me.Field_Sticky_cmdSelectFont.Image = My.Resources.Resources.ico_font
        Me.Field_Sticky_cmdSelectFont.Name = "Field_Sticky_cmdSelectFont"
        resources.ApplyResources(Me.Field_Sticky_cmdSelectFont, "Field_Sticky_cmdSelectFont")
        '
        'Field_Sticky_cmdFontColour
        '
        Me.Field_Sticky_cmdFontColour.Image = My.Resources.Resources.ico_colour
        Me.Field_Sticky_cmdFontColour.Name = "Field_Sticky_cmdFontColour"
        resources.ApplyResources(Me.Field_Sticky_cmdFontColour, "Field_Sticky_cmdFontColour")
        '
        'zSep32
        '
        Me.zSep32.Name = "zSep32"
        resources.ApplyResources(Me.zSep32, "zSep32")
        '
        'Field_Sticky_Lists
        '
        Me.Field_Sticky_Lists.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Sticky_Lists.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Sticky_cmdList, Me.zSep6, Me.Field_Sticky_cmdLessIndent, Me.Field_Sticky_cmdMoreIndent})
        Me.Field_Sticky_Lists.Image = My.Resources.Resources.ico_list
        resources.ApplyResources(Me.Field_Sticky_Lists, "Field_Sticky_Lists")
        Me.Field_Sticky_Lists.Name = "Field_Sticky_Lists"
        '
        'Field_Sticky_cmdList
        '
        Me.Field_Sticky_cmdList.Image = My.Resources.Resources.ico_list
        Me.Field_Sticky_cmdList.Name = "Field_Sticky_cmdList"
        resources.ApplyResources(Me.Field_Sticky_cmdList, "Field_Sticky_cmdList")
        '
        'zSep6
        '
        Me.zSep6.Name = "zSep6"
        resources.ApplyResources(Me.zSep6, "zSep6")
        '
        'Field_Sticky_cmdLessIndent
        '
        Me.Field_Sticky_cmdLessIndent.Image = My.Resources.Resources.ico_indentl
        Me.Field_Sticky_cmdLessIndent.Name = "Field_Sticky_cmdLessIndent"
        resources.ApplyResources(Me.Field_Sticky_cmdLessIndent, "Field_Sticky_cmdLessIndent")
        '
        'Field_Sticky_cmdMoreIndent
        '
        Me.Field_Sticky_cmdMoreIndent.Image = My.Resources.Resources.ico_indentm
        Me.Field_Sticky_cmdMoreIndent.Name = "Field_Sticky_cmdMoreIndent"
        resources.ApplyResources(Me.Field_Sticky_cmdMoreIndent, "Field_Sticky_cmdMoreIndent")
        '
        'zSep8
        '
        Me.zSep8.Name = "zSep8"
        resources.ApplyResources(Me.zSep8, "zSep8")
        '
        'Field_Sticky_OpenLink
        '
        Me.Field_Sticky_OpenLink.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Sticky_OpenLink.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Sticky_cmdLink, Me.Field_Sticky_cmdWebBook})
        Me.Field_Sticky_OpenLink.Image = My.Resources.Resources.ico_web
        resources.ApplyResources(Me.Field_Sticky_OpenLink, "Field_Sticky_OpenLink")
        Me.Field_Sticky_OpenLink.Name = "Field_Sticky_OpenLink"
        '
        'Field_Sticky_cmdLink
        '
        Me.Field_Sticky_cmdLink.Image = My.Resources.Resources.ico_web
        Me.Field_Sticky_cmdLink.Name = "Field_Sticky_cmdLink"
        resources.ApplyResources(Me.Field_Sticky_cmdLink, "Field_Sticky_cmdLink")
        '
        'Field_Sticky_cmdWebBook
        '
        Me.Field_Sticky_cmdWebBook.Image = My.Resources.Resources.ico_webbook
        Me.Field_Sticky_cmdWebBook.Name = "Field_Sticky_cmdWebBook"
        resources.ApplyResources(Me.Field_Sticky_cmdWebBook, "Field_Sticky_cmdWebBook")
        '
        'zSep26
        '
        Me.zSep26.Name = "zSep26"
        resources.ApplyResources(Me.zSep26, "zSep26")
        '
        'Field_Sticky_cmdZoom
        '
        Me.Field_Sticky_cmdZoom.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Sticky_cmdZoom.Image = My.Resources.Resources.ico_in
        resources.ApplyResources(Me.Field_Sticky_cmdZoom, "Field_Sticky_cmdZoom")
        Me.Field_Sticky_cmdZoom.Name = "Field_Sticky_cmdZoom"
        '
        'zSep42
        '
        Me.zSep42.Name = "zSep42"
        resources.ApplyResources(Me.zSep42, "zSep42")
        '
        'Field_Sticky_cmdSearch
        '
        Me.Field_Sticky_cmdSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Sticky_cmdSearch.Image = My.Resources.Resources.ico_search
        resources.ApplyResources(Me.Field_Sticky_cmdSearch, "Field_Sticky_cmdSearch")
        Me.Field_Sticky_cmdSearch.Name = "Field_Sticky_cmdSearch"
        '
        'zSep21
        '
        Me.zSep21.Name = "zSep21"
        resources.ApplyResources(Me.zSep21, "zSep21")
        '
        'Field_Sticky_cmdPrint
        '
        Me.Field_Sticky_cmdPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Sticky_cmdPrint.Image = My.Resources.Resources.ico_print
        resources.ApplyResources(Me.Field_Sticky_cmdPrint, "Field_Sticky_cmdPrint")
        Me.Field_Sticky_cmdPrint.Name = "Field_Sticky_cmdPrint"
        '
        'Field_Sticky_cmdSaveAs
        '
        Me.Field_Sticky_cmdSaveAs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Sticky_cmdSaveAs.Image = My.Resources.Resources.ico_save_as
        resources.ApplyResources(Me.Field_Sticky_cmdSaveAs, "Field_Sticky_cmdSaveAs")
        Me.Field_Sticky_cmdSaveAs.Name = "Field_Sticky_cmdSaveAs"
        '
        'Field_Sticky_cmdTrash
        '
        Me.Field_Sticky_cmdTrash.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Field_Sticky_cmdTrash.Image = My.Resources.Resources.ico_trash
        resources.ApplyResources(Me.Field_Sticky_cmdTrash, "Field_Sticky_cmdTrash")
        Me.Field_Sticky_cmdTrash.Name = "Field_Sticky_cmdTrash"
        '
        'zSep9
        '
        Me.zSep9.Name = "zSep9"
        resources.ApplyResources(Me.zSep9, "zSep9")
        '
        'Field_Board
        '
        Me.Field_Board.Controls.Add(Me.Field_Board_p6)
        Me.Field_Board.Controls.Add(Me.Field_Board_p5)
        Me.Field_Board.Controls.Add(Me.Field_Board_p4)
        Me.Field_Board.Controls.Add(Me.Field_Board_p3)
        Me.Field_Board.Controls.Add(Me.Field_Board_p2)
        Me.Field_Board.Controls.Add(Me.Field_Board_pInformation)
        Me.Field_Board.Controls.Add(Me.Field_Board_p1)
        resources.ApplyResources(Me.Field_Board, "Field_Board")
        Me.Field_Board.Name = "Field_Board"
        Me.Field_Board.TabStop = False
        '
        'Field_Board_p6
        '
        Me.Field_Board_p6.Controls.Add(Me.Field_Board_img6)
        Me.Field_Board_p6.Controls.Add(Me.Field_Board_txt6)
        resources.ApplyResources(Me.Field_Board_p6, "Field_Board_p6")
        Me.Field_Board_p6.Name = "Field_Board_p6"
        Me.Field_Board_p6.TabStop = False
        '
        'Field_Board_img6
        '
        Me.Field_Board_img6.BackgroundImage = My.Resources.Resources.img_blank
        resources.ApplyResources(Me.Field_Board_img6, "Field_Board_img6")
        Me.Field_Board_img6.ContextMenuStrip = Me.Context_Board
        Me.Field_Board_img6.Name = "Field_Board_img6"
        Me.Field_Board_img6.TabStop = False
        '
        'Context_Board
        '
        Me.Context_Board.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Board_cmdAdd, Me.Field_Board_cmdEdit, Me.Field_Board_cmdRemove, Me.zSep64, Me.Field_Board_cmdWrap})
        Me.Context_Board.Name = "Context_Board"
        resources.ApplyResources(Me.Context_Board, "Context_Board")
        '
        'Field_Board_cmdAdd
        '
        Me.Field_Board_cmdAdd.Image = My.Resources.Resources.ico_import
        Me.Field_Board_cmdAdd.Name = "Field_Board_cmdAdd"
        resources.ApplyResources(Me.Field_Board_cmdAdd, "Field_Board_cmdAdd")
        '
        'Field_Board_cmdEdit
        '
        Me.Field_Board_cmdEdit.Image = My.Resources.Resources.ico_edit
        Me.Field_Board_cmdEdit.Name = "Field_Board_cmdEdit"
        resources.ApplyResources(Me.Field_Board_cmdEdit, "Field_Board_cmdEdit")
        '
        'Field_Board_cmdRemove
        '
        Me.Field_Board_cmdRemove.Image = My.Resources.Resources.ico_cancel
        Me.Field_Board_cmdRemove.Name = "Field_Board_cmdRemove"
        resources.ApplyResources(Me.Field_Board_cmdRemove, "Field_Board_cmdRemove")
        '
        'zSep64
        '
        Me.zSep64.Name = "zSep64"
        resources.ApplyResources(Me.zSep64, "zSep64")
        '
        'Field_Board_cmdWrap
        '
        Me.Field_Board_cmdWrap.Image = My.Resources.Resources.ico_wrap
        Me.Field_Board_cmdWrap.Name = "Field_Board_cmdWrap"
        resources.ApplyResources(Me.Field_Board_cmdWrap, "Field_Board_cmdWrap")
        '
        'Field_Board_txt6
        '
        Me.Field_Board_txt6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Field_Board_txt6.ContextMenuStrip = Me.Context_Board
        resources.ApplyResources(Me.Field_Board_txt6, "Field_Board_txt6")
        Me.Field_Board_txt6.Name = "Field_Board_txt6"
        '
        'Field_Board_p5
        '
        Me.Field_Board_p5.Controls.Add(Me.Field_Board_img5)
        Me.Field_Board_p5.Controls.Add(Me.Field_Board_txt5)
        resources.ApplyResources(Me.Field_Board_p5, "Field_Board_p5")
        Me.Field_Board_p5.Name = "Field_Board_p5"
        Me.Field_Board_p5.TabStop = False
        '
        'Field_Board_img5
        '
        Me.Field_Board_img5.BackgroundImage = My.Resources.Resources.img_blank
        resources.ApplyResources(Me.Field_Board_img5, "Field_Board_img5")
        Me.Field_Board_img5.ContextMenuStrip = Me.Context_Board
        Me.Field_Board_img5.Name = "Field_Board_img5"
        Me.Field_Board_img5.TabStop = False
        '
        'Field_Board_txt5
        '
        Me.Field_Board_txt5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Field_Board_txt5.ContextMenuStrip = Me.Context_Board
        resources.ApplyResources(Me.Field_Board_txt5, "Field_Board_txt5")
        Me.Field_Board_txt5.Name = "Field_Board_txt5"
        '
        'Field_Board_p4
        '
        Me.Field_Board_p4.Controls.Add(Me.Field_Board_img4)
        Me.Field_Board_p4.Controls.Add(Me.Field_Board_txt4)
        resources.ApplyResources(Me.Field_Board_p4, "Field_Board_p4")
        Me.Field_Board_p4.Name = "Field_Board_p4"
        Me.Field_Board_p4.TabStop = False
        '
        'Field_Board_img4
        '
        Me.Field_Board_img4.BackgroundImage = My.Resources.Resources.img_blank
        resources.ApplyResources(Me.Field_Board_img4, "Field_Board_img4")
        Me.Field_Board_img4.ContextMenuStrip = Me.Context_Board
        Me.Field_Board_img4.Name = "Field_Board_img4"
        Me.Field_Board_img4.TabStop = False
        '
        'Field_Board_txt4
        '
        Me.Field_Board_txt4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Field_Board_txt4.ContextMenuStrip = Me.Context_Board
        resources.ApplyResources(Me.Field_Board_txt4, "Field_Board_txt4")
        Me.Field_Board_txt4.Name = "Field_Board_txt4"
        '
        'Field_Board_p3
        '
        Me.Field_Board_p3.Controls.Add(Me.Field_Board_img3)
        Me.Field_Board_p3.Controls.Add(Me.Field_Board_txt3)
        resources.ApplyResources(Me.Field_Board_p3, "Field_Board_p3")
        Me.Field_Board_p3.Name = "Field_Board_p3"
        Me.Field_Board_p3.TabStop = False
        '
        'Field_Board_img3
        '
        Me.Field_Board_img3.BackgroundImage = My.Resources.Resources.img_blank
        resources.ApplyResources(Me.Field_Board_img3, "Field_Board_img3")
        Me.Field_Board_img3.ContextMenuStrip = Me.Context_Board
        Me.Field_Board_img3.Name = "Field_Board_img3"
        Me.Field_Board_img3.TabStop = False
        '
        'Field_Board_txt3
        '
        Me.Field_Board_txt3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Field_Board_txt3.ContextMenuStrip = Me.Context_Board
        resources.ApplyResources(Me.Field_Board_txt3, "Field_Board_txt3")
        Me.Field_Board_txt3.Name = "Field_Board_txt3"
        '
        'Field_Board_p2
        '
        Me.Field_Board_p2.Controls.Add(Me.Field_Board_img2)
        Me.Field_Board_p2.Controls.Add(Me.Field_Board_txt2)
        resources.ApplyResources(Me.Field_Board_p2, "Field_Board_p2")
        Me.Field_Board_p2.Name = "Field_Board_p2"
        Me.Field_Board_p2.TabStop = False
        '
        'Field_Board_img2
        '
        Me.Field_Board_img2.BackgroundImage = My.Resources.Resources.img_blank
        resources.ApplyResources(Me.Field_Board_img2, "Field_Board_img2")
        Me.Field_Board_img2.ContextMenuStrip = Me.Context_Board
        Me.Field_Board_img2.Name = "Field_Board_img2"
        Me.Field_Board_img2.TabStop = False
        '
        'Field_Board_txt2
        '
        Me.Field_Board_txt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Field_Board_txt2.ContextMenuStrip = Me.Context_Board
        resources.ApplyResources(Me.Field_Board_txt2, "Field_Board_txt2")
        Me.Field_Board_txt2.Name = "Field_Board_txt2"
        '
        'Field_Board_pInformation
        '
        Me.Field_Board_pInformation.Controls.Add(Me.Field_Board_mInfo)
        Me.Field_Board_pInformation.Controls.Add(Me.Field_Board_iImage)
        Me.Field_Board_pInformation.Controls.Add(Me.Field_Board_mTitle)
        resources.ApplyResources(Me.Field_Board_pInformation, "Field_Board_pInformation")
        Me.Field_Board_pInformation.Name = "Field_Board_pInformation"
        '
        'Field_Board_mInfo
        '
        resources.ApplyResources(Me.Field_Board_mInfo, "Field_Board_mInfo")
        Me.Field_Board_mInfo.Name = "Field_Board_mInfo"
        '
        'Field_Board_iImage
        '
        Me.Field_Board_iImage.BackgroundImage = My.Resources.Resources.img_multiple
        resources.ApplyResources(Me.Field_Board_iImage, "Field_Board_iImage")
        Me.Field_Board_iImage.Name = "Field_Board_iImage"
        Me.Field_Board_iImage.TabStop = False
        '
        'Field_Board_mTitle
        '
        resources.ApplyResources(Me.Field_Board_mTitle, "Field_Board_mTitle")
        Me.Field_Board_mTitle.Name = "Field_Board_mTitle"
        '
        'Field_Board_p1
        '
        Me.Field_Board_p1.Controls.Add(Me.Field_Board_img1)
        Me.Field_Board_p1.Controls.Add(Me.Field_Board_txt1)
        resources.ApplyResources(Me.Field_Board_p1, "Field_Board_p1")
        Me.Field_Board_p1.Name = "Field_Board_p1"
        Me.Field_Board_p1.TabStop = False
        '
        'Field_Board_img1
        '
        Me.Field_Board_img1.BackgroundImage = My.Resources.Resources.img_blank
        resources.ApplyResources(Me.Field_Board_img1, "Field_Board_img1")
        Me.Field_Board_img1.ContextMenuStrip = Me.Context_Board
        Me.Field_Board_img1.Name = "Field_Board_img1"
        Me.Field_Board_img1.TabStop = False
        '
        'Field_Board_txt1
        '
        Me.Field_Board_txt1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Field_Board_txt1.ContextMenuStrip = Me.Context_Board
        resources.ApplyResources(Me.Field_Board_txt1, "Field_Board_txt1")
        Me.Field_Board_txt1.Name = "Field_Board_txt1"
        '
        'Graphics
        '
        Me.Graphics.Interval = 10
        '
        'Taskbar
        '
        Me.Taskbar.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        resources.ApplyResources(Me.Taskbar, "Taskbar")
        Me.Taskbar.ContextMenuStrip = Me.Context_Taskbar
        '
        'Context_Taskbar
        '
        Me.Context_Taskbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Field_Taskbar_cmdHome, Me.zSep47, Me.Field_Taskbar_cmdCreate, Me.Field_Taskbar_cmdOpen, Me.zSep51, Me.Field_Taskbar_cmdLock, Me.Field_Taskbar_cmdExit})
        Me.Context_Taskbar.Name = "Context_Taskbar"
        resources.ApplyResources(Me.Context_Taskbar, "Context_Taskbar")
        '
        'Field_Taskbar_cmdHome
        '
        Me.Field_Taskbar_cmdHome.Image = My.Resources.Resources.ico_stickies
        Me.Field_Taskbar_cmdHome.Name = "Field_Taskbar_cmdHome"
        resources.ApplyResources(Me.Field_Taskbar_cmdHome, "Field_Taskbar_cmdHome")
        '
        'zSep47
        '
        Me.zSep47.Name = "zSep47"
        resources.ApplyResources(Me.zSep47, "zSep47")
        '
        'Field_Taskbar_cmdCreate
        '
        Me.Field_Taskbar_cmdCreate.Image = My.Resources.Resources.ico_new
        Me.Field_Taskbar_cmdCreate.Name = "Field_Taskbar_cmdCreate"
        resources.ApplyResources(Me.Field_Taskbar_cmdCreate, "Field_Taskbar_cmdCreate")
        '
        'Field_Taskbar_cmdOpen
        '
        Me.Field_Taskbar_cmdOpen.Image = My.Resources.Resources.ico_open
        Me.Field_Taskbar_cmdOpen.Name = "Field_Taskbar_cmdOpen"
        resources.ApplyResources(Me.Field_Taskbar_cmdOpen, "Field_Taskbar_cmdOpen")
        '
        'zSep51
        '
        Me.zSep51.Name = "zSep51"
        resources.ApplyResources(Me.zSep51, "zSep51")
        '
        'Field_Taskbar_cmdLock
        '
        Me.Field_Taskbar_cmdLock.Image = My.Resources.Resources.ico_lock
        Me.Field_Taskbar_cmdLock.Name = "Field_Taskbar_cmdLock"
        resources.ApplyResources(Me.Field_Taskbar_cmdLock, "Field_Taskbar_cmdLock")
        '
        'Field_Taskbar_cmdExit
        '
        Me.Field_Taskbar_cmdExit.Image = My.Resources.Resources.ico_cancel
        Me.Field_Taskbar_cmdExit.Name = "Field_Taskbar_cmdExit"
        resources.ApplyResources(Me.Field_Taskbar_cmdExit, "Field_Taskbar_cmdExit")
        '
        'Dialog_Save
        '
        resources.ApplyResources(Me.Dialog_Save, "Dialog_Save")
        '
        'Dialog_Open
        '
        resources.ApplyResources(Me.Dialog_Open, "Dialog_Open")
        '
        'Field_pNoTrans
        '
        Me.Field_pNoTrans.BackColor = System.Drawing.Color.Transparent
        Me.Field_pNoTrans.Cursor = System.Windows.Forms.Cursors.Arrow
        resources.ApplyResources(Me.Field_pNoTrans, "Field_pNoTrans")
        Me.Field_pNoTrans.Name = "Field_pNoTrans"
        '
        'Stickies_Main
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.img_background
        Me.ControlBox = False
        Me.Controls.Add(Me.Field)
        Me.Controls.Add(Me.Field_pNoTrans)
        Me.Controls.Add(Me.Menu_Main)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Stickies_Main"
        Me.Tip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Menu_Main.ResumeLayout(False)
        Me.Menu_Main.PerformLayout()
        Me.Field.ResumeLayout(False)
        Me.Field_Input.ResumeLayout(False)
        Me.Field_Input_Field.ResumeLayout(False)
        Me.Field_Input_Field_Inner.ResumeLayout(False)
        Me.Field_Input_pBoard.ResumeLayout(False)
        Me.Field_Input_pZoom.ResumeLayout(False)
        Me.Field_Input_pText.ResumeLayout(False)
        Me.Field_Input_pText.PerformLayout()
        Me.Field_Input_pCalendar.ResumeLayout(False)
        Me.Field_Library.ResumeLayout(False)
        Me.Context_Library.ResumeLayout(False)
        Me.Field_Library_pInformation.ResumeLayout(False)
        Me.Field_Library_pInformation.PerformLayout()
        CType(Me.Field_Library_iLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Backups.ResumeLayout(False)
        Me.Context_Backups_Folders.ResumeLayout(False)
        Me.Field_Backups_pFiles.ResumeLayout(False)
        Me.Context_Backups_Files.ResumeLayout(False)
        Me.Field_Backups_pInformation.ResumeLayout(False)
        Me.Field_Backups_pInformation.PerformLayout()
        CType(Me.Field_Backups_iLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Import.ResumeLayout(False)
        Me.Field_Import.PerformLayout()
        Me.Menu_Import.ResumeLayout(False)
        Me.Menu_Import.PerformLayout()
        Me.Field_Import_pInformation.ResumeLayout(False)
        Me.Field_Import_pInformation.PerformLayout()
        CType(Me.Field_Import_iLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_WebBooks.ResumeLayout(False)
        Me.Context_WebBooks.ResumeLayout(False)
        Me.Field_WebBooks_pInformation.ResumeLayout(False)
        Me.Field_WebBooks_pInformation.PerformLayout()
        CType(Me.Field_WebBooks_iLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Trash.ResumeLayout(False)
        Me.Context_Trash.ResumeLayout(False)
        Me.Field_Trash_pInformation.ResumeLayout(False)
        Me.Field_Trash_pInformation.PerformLayout()
        CType(Me.Field_Trash_iLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Security.ResumeLayout(False)
        Me.Field_Security.PerformLayout()
        CType(Me.Field_Security_iImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Settings.ResumeLayout(False)
        Me.Field_Settings_pInformation.ResumeLayout(False)
        Me.Field_Settings_pInformation.PerformLayout()
        CType(Me.Field_Settings_iLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Settings_pSettings.ResumeLayout(False)
        Me.Settings_Home.ResumeLayout(False)
        Me.Settings_Home_Field.ResumeLayout(False)
        Me.zBorder32.ResumeLayout(False)
        Me.zBorder32.PerformLayout()
        Me.zBorder34.ResumeLayout(False)
        Me.zBorder34.PerformLayout()
        Me.zBorder33.ResumeLayout(False)
        Me.zBorder33.PerformLayout()
        Me.zBorder27.ResumeLayout(False)
        Me.zBorder27.PerformLayout()
        Me.Settings_Security.ResumeLayout(False)
        Me.Field_Settings_Security_pSecurity.ResumeLayout(False)
        Me.Field_Settings_Security_pSecurity.PerformLayout()
        Me.zBorder26.ResumeLayout(False)
        Me.zBorder26.PerformLayout()
        Me.Settings_Update.ResumeLayout(False)
        Me.Field_Settings_Update_pInformation.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.Field_Sticky.ResumeLayout(False)
        Me.Field_Sticky.PerformLayout()
        Me.Context_Sticky.ResumeLayout(False)
        Me.Menu_Sticky.ResumeLayout(False)
        Me.Menu_Sticky.PerformLayout()
        Me.Field_Board.ResumeLayout(False)
        Me.Field_Board_p6.ResumeLayout(False)
        CType(Me.Field_Board_img6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context_Board.ResumeLayout(False)
        Me.Field_Board_p5.ResumeLayout(False)
        CType(Me.Field_Board_img5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Board_p4.ResumeLayout(False)
        CType(Me.Field_Board_img4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Board_p3.ResumeLayout(False)
        CType(Me.Field_Board_img3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Board_p2.ResumeLayout(False)
        CType(Me.Field_Board_img2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Board_pInformation.ResumeLayout(False)
        Me.Field_Board_pInformation.PerformLayout()
        CType(Me.Field_Board_iImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Field_Board_p1.ResumeLayout(False)
        CType(Me.Field_Board_img1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Context_Taskbar.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
