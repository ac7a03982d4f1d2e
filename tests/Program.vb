Imports System.Reflection
Imports SyraNor.My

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

    ''' <summary>A new, empty working folder: the data folder "C:/Veldetia/Stickies/" lands in it.</summary>
    Public Function NewFolder() As String
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
        For i = 0 To Fields.Length - 1
            Fields(i).SetValue(Nothing, Copy(FirstValues(i)))
        Next
        Dim folder = Path.Combine(Path.GetTempPath(), "SyraNor." & Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Return folder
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

    Public Sub DoubleClick(main As Stickies_Main, handler As String)
        Run(main, handler, Nothing, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Settle(main)
    End Sub

    Public Function Balloon(main As Stickies_Main) As String
        Return main.Taskbar.BalloonTipText
    End Function
End Module
