''' <summary>
''' Starts the program the way My.Application does (the splash form, which installs or loads and
''' then opens Stickies_Main), each time in a new empty working folder with the module state of a
''' fresh process.
''' </summary>
Public Module Program
    Private ReadOnly Fields As FieldInfo() = GetType(Stickies_Splash).Assembly.GetType("SyraNor.Global_Control").GetFields(BindingFlags.Public Or BindingFlags.Static)
    Private ReadOnly FirstValues As Object() = Fields.Select(Function(f) Copy(f.GetValue(Nothing))).ToArray()

    Private Function Copy(value As Object) As Object
        If TypeOf value Is Array Then Return CType(value, Array).Clone()
        Return value
    End Function

    ''' <summary>Ends the last run: its forms are closed and the module state is a fresh process's.</summary>
    Public Sub Restart()
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        For i = 0 To Fields.Length - 1
            Fields(i).SetValue(Nothing, Copy(FirstValues(i)))
        Next
    End Sub

    ''' <summary>A new, empty working folder: the data folder "C:/Veldetia/Stickies/" lands in it.</summary>
    Public Function NewFolder() As String
        Restart()
        Dim folder = Path.Combine(Path.GetTempPath(), "SyraNor." & Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Return folder
    End Function

    ''' <summary>A later launch in the same working folder.</summary>
    Public Function Relaunch() As Stickies_Main
        Restart()
        Return Launch()
    End Function

    Public Function DataFile(name As String) As String
        Return Path.Combine(Environment.CurrentDirectory, "C:/Veldetia/Stickies", name)
    End Function

    ''' <summary>Shows the splash and lets it run until it has closed itself.</summary>
    Public Function Launch() As Stickies_Main
        Dim splash = MyProject.Forms.Stickies_Splash
        splash.Show()
        Dim until = Date.Now.AddSeconds(20)
        While Not splash.IsDisposed AndAlso Date.Now < until
            Application.DoEvents()
        End While
        Assert.True(splash.IsDisposed, "the splash did not close")
        Dim main = MyProject.Forms.Stickies_Main
        Settle(main)
        Return main
    End Function

    ''' <summary>Runs the window's Graphics timer until every slide has come to rest.</summary>
    Public Sub Settle(main As Stickies_Main)
        For i = 1 To 200
            Application.DoEvents()
            Run(main, "Graphics_Tick", Nothing, EventArgs.Empty)
            If Graphics_OpenGroup = "" AndAlso Graphics_CloseGroup = "" AndAlso Not Flag_InputMove Then Exit For
        Next
    End Sub

    ''' <summary>Calls one of the window's own private handlers or methods.</summary>
    Public Function Run(main As Stickies_Main, method As String, ParamArray args As Object()) As Object
        Try
            Return GetType(Stickies_Main).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>A menu item or button click, as the user's click reaches it, then the slides.</summary>
    Public Sub Click(main As Stickies_Main, item As ToolStripItem)
        item.PerformClick()
        Settle(main)
    End Sub

    Public Sub Click(main As Stickies_Main, button As Button)
        button.PerformClick()
        Settle(main)
    End Sub

    ''' <summary>Types into the slide-up input box and submits it with Enter.</summary>
    Public Sub Submit(main As Stickies_Main, text As String)
        main.Field_Input_tInput.Text = text
        Run(main, "Field_Input_tInput_KeyPress", main.Field_Input_tInput, New KeyPressEventArgs(ChrW(13)))
        Settle(main)
    End Sub

    ''' <summary>Types at the end of the sticky being edited.</summary>
    Public Sub Type(main As Stickies_Main, text As String)
        main.Field_Sticky_Document.Select(main.Field_Sticky_Document.TextLength, 0)
        main.Field_Sticky_Document.SelectedText = text
    End Sub

    Public Sub DoubleClick(main As Stickies_Main, handler As String)
        Run(main, handler, Nothing, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Settle(main)
    End Sub

    Public Function Balloon(main As Stickies_Main) As String
        Return main.Taskbar.BalloonTipText
    End Function

    ''' <summary>The text of a sticky in the library.</summary>
    Public Function Library(name As String) As String
        Using box As New RichTextBox
            box.LoadFile(DataFile("Library/" & name))
            Return box.Text
        End Using
    End Function

    ''' <summary>Answers the next dialog or prompt the program opens, as the user would.</summary>
    Public Sub Answer(main As Stickies_Main, reply As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each form In Application.OpenForms.Cast(Of Form)().ToList()
                    If form IsNot main AndAlso Not TypeOf form Is Stickies_Splash AndAlso form.Visible AndAlso Not form.GetType().Name.Contains("Balloon") Then
                        timer.Dispose()
                        reply(form)
                        Return
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    Public Function Find(Of T As Control)(parent As Control, Optional text As String = Nothing) As T
        For Each child As Control In parent.Controls
            If TypeOf child Is T AndAlso (text Is Nothing OrElse child.Text = text) Then Return CType(child, T)
            Dim found = Find(Of T)(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Public Sub Press(dialog As Form, button As String)
        Find(Of Button)(dialog, button).PerformClick()
    End Sub

    ''' <summary>Types a path into a file dialog's name box and opens it.</summary>
    Public Sub ChooseFile(dialog As Form, path As String)
        dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        Press(dialog, "Open")
    End Sub

    ''' <summary>Picks a folder in the folder dialog's tree and presses OK.</summary>
    Public Sub ChooseFolder(dialog As Form, path As String)
        Dim tree = Find(Of TreeView)(dialog)
        Dim node = tree.Nodes(0).Nodes(0) ' My Computer, then the file system's root
        For Each part In path.Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
            node.Expand()
            node = node.Nodes.Cast(Of TreeNode)().First(Function(child) child.Text = part)
        Next
        tree.SelectedNode = node
        Press(dialog, "OK")
    End Sub
End Module
