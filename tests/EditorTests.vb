''' <summary>
''' Drives the sticky editor end to end. Each test starts through Editor, which gives a fresh
''' program in an empty folder and a new sticky holding the given text. The tests then use the
''' shared Click, Submit, Type and Answer helpers and check the document, the clipboard or the
''' taskbar balloon. A dialog opened inside a click blocks that click, so its reply is queued with
''' Answer before the click. Each click lets the window's slides settle before the next assertion
''' reads state.
''' </summary>
Public Class EditorTests
    ''' <summary>
    ''' Restarts into a new empty folder, launches, and creates a sticky from the main menu. The
    ''' text is set straight on the document, so the sticky is never typed into or saved and has no
    ''' file name.
    ''' </summary>
    Private Shared Function Editor(text As String) As Stickies_Main
        NewFolder()
        Dim main = Launch()
        Click(main, main.Menu_Main_cmdCreate)
        main.Field_Sticky_Document.Text = text
        Return main
    End Function

    <Fact>
    Public Sub Job06_FormattingToolbarAndZoomPage()
        Dim main = Editor("make this bold")
        Dim document = main.Field_Sticky_Document
        ' each toolbar button in its own place on the strip, left to right
        Dim buttons = main.Menu_Sticky.Items.Cast(Of ToolStripItem)().Where(Function(item) TypeOf item IsNot ToolStripSeparator).ToList()
        ' Starts at the second button because each one is compared with the one before it. Main
        ' placement means it did not drop into the overflow, and a left edge at or past the
        ' previous right edge means the two do not overlap.
        For i = 1 To buttons.Count - 1
            Assert.True(buttons(i).Placement = ToolStripItemPlacement.Main AndAlso buttons(i).Bounds.Left >= buttons(i - 1).Bounds.Right, buttons(i).Name)
        Next
        ' Selects the first four characters. Each style button toggles, so a second bold click on
        ' the same selection turns bold off again.
        document.Select(0, 4)
        Click(main, main.Field_Sticky_cmdBold)
        Assert.True(document.SelectionFont.Bold, "bold")
        Click(main, main.Field_Sticky_cmdBold)
        Assert.False(document.SelectionFont.Bold, "not bold")
        Click(main, main.Field_Sticky_cmdItalic)
        Assert.True(document.SelectionFont.Italic, "italic")
        Click(main, main.Field_Sticky_cmdUnderline)
        document.Select(0, 4)
        Assert.True(document.SelectionFont.Underline, "underline")
        Click(main, main.Field_Sticky_cmdCentre)
        Assert.Equal(HorizontalAlignment.Center, document.SelectionAlignment)
        Click(main, main.Field_Sticky_cmdRight)
        Assert.Equal(HorizontalAlignment.Right, document.SelectionAlignment)
        Click(main, main.Field_Sticky_cmdLeft)
        Assert.Equal(HorizontalAlignment.Left, document.SelectionAlignment)
        Click(main, main.Field_Sticky_cmdList)
        ' Mono's editor keeps no bullets or indents: that the list is begun is what shows
        Assert.Equal(10, document.BulletIndent)
        Click(main, main.Field_Sticky_bWordWrap)
        Assert.False(document.WordWrap, "wrap")
        Click(main, main.Field_Sticky_bSelectAll)
        Assert.Equal(document.TextLength, document.SelectionLength)

        ' The font dialog runs modally inside the click, so the reply is queued first. Its timer
        ' finds the dialog and picks size 20 from the dialog's first list box.
        Answer(main, Sub(dialog)
                         Dim sizes = dialog.Controls.OfType(Of ListBox)().First()
                         sizes.SelectedIndex = sizes.FindStringExact("20")
                         Press(dialog, "OK")
                     End Sub)
        document.Select(5, 4)
        Click(main, main.Field_Sticky_cmdSelectFont)
        ' The same characters are selected again after the dialog, so the size that is read
        ' belongs to the word that was styled.
        document.Select(5, 4)
        Assert.Equal(20.0F, document.SelectionFont.Size)
        Answer(main, Sub(dialog)
                         main.Dialog_Colour.Color = Drawing.Color.Red ' the colour picked in the dialog
                         Press(dialog, "OK")
                     End Sub)
        Click(main, main.Field_Sticky_cmdFontColour)
        document.Select(5, 4)
        ' Compared by ARGB value because Color equality also weighs whether a colour is named,
        ' which a selection colour need not keep.
        Assert.Equal(Drawing.Color.Red.ToArgb(), document.SelectionColor.ToArgb())

        Click(main, main.Field_Sticky_cmdZoom)
        Assert.True(main.Field_Input_pZoom.Visible)
        Click(main, main.Field_Input_bZoomIn)
        ' Each step moves the factor by a tenth: in once gives 1.1, then out twice gives 0.9. The
        ' last argument compares to two decimal places.
        Assert.Equal(1.1F, document.ZoomFactor, 2)
        Click(main, main.Field_Input_bZoomOut)
        Click(main, main.Field_Input_bZoomOut)
        Assert.Equal(0.9F, document.ZoomFactor, 2)
        Click(main, main.Field_Input_bResetZoom)
        Assert.Equal(1.0F, document.ZoomFactor)
    End Sub

    <Fact>
    Public Sub Job07_InsertTheCalendarsDate_AndAnImageFromAFile()
        Dim main = Editor("Due: ")
        ' An empty selection at position five puts the caret after the existing text, so the date
        ' is inserted at the end.
        main.Field_Sticky_Document.Select(5, 0)
        Click(main, main.Field_Sticky_bDate)
        Assert.True(main.Field_Input_pCalendar.Visible)
        main.Field_Input_tCalendar.Value = New Date(2026, 3, 5)
        Click(main, main.Field_Input_bSelect)
        ' The picked day is written as a two-digit day, the full month name and a four-digit year.
        Assert.Equal("Due: 05 March 2026", main.Field_Sticky_Document.Text)

        ' Mono's clipboard carries no pictures, so the paste itself cannot be seen here: the
        ' picture is read from the chosen file, and a file that is no picture is refused.
        Dim picture = Path.Combine(Environment.CurrentDirectory, "dot.png")
        ' A four-by-four bitmap saved as PNG gives a real picture file in the working folder.
        Using image As New Drawing.Bitmap(4, 4)
            image.Save(picture, Drawing.Imaging.ImageFormat.Png)
        End Using
        Answer(main, Sub(dialog) ChooseFile(dialog, picture))
        Click(main, main.Field_Sticky_bImage)
        Assert.Equal(picture, main.Dialog_Open.FileName)
        Assert.DoesNotContain("cannot insert", Balloon(main))
        ' The same path is overwritten with text, so the second insert gets a file that cannot be
        ' read as a picture.
        File.WriteAllText(picture, "not a picture")
        Answer(main, Sub(dialog) ChooseFile(dialog, picture))
        Click(main, main.Field_Sticky_bImage)
        Assert.StartsWith("Veldetia Stickies cannot insert that image", Balloon(main))
    End Sub

    <Fact>
    Public Sub Job08_WordCountBalloon()
        ' A double space and a line feed both separate words, so three words are counted. Empty
        ' text counts zero.
        Dim main = Editor("one  two" & vbLf & "three")
        Click(main, main.Field_Sticky_bWordCount)
        Assert.Equal("3 Words in this Sticky", Balloon(main))
        main.Field_Sticky_Document.Text = ""
        Click(main, main.Field_Sticky_bWordCount)
        Assert.Equal("0 Words in this Sticky", Balloon(main))
    End Sub

    <Fact>
    Public Sub Job09_SearchFindsTextThenTheNextOne_AndWarnsWhenNone()
        Dim main = Editor("cat dog cat")
        Click(main, main.Field_Sticky_cmdSearch)
        Assert.Equal("Search Sticky", Current_InputPurpose)
        ' Submitting the same text again continues after the last match: the first is at 0 and the
        ' second at 8. A third submit finds none left, and a word absent from the text gets a
        ' different warning.
        Submit(main, "cat")
        Assert.Equal(0, main.Field_Sticky_Document.SelectionStart)
        Submit(main, "cat")
        Assert.Equal(8, main.Field_Sticky_Document.SelectionStart)
        Submit(main, "cat")
        Assert.Equal("No More Occurances Found In This Sticky...", Balloon(main))
        Submit(main, "bird")
        Assert.Equal("Could Not Find That Text In This Sticky...", Balloon(main))

        ' leaving the sticky with part of its text selected
        main.Field_Sticky_Document.Select(4, 3)
        Click(main, main.Menu_Main_cmdClose)
        Click(main, main.Menu_Main_cmdClose)
        Assert.Equal("Library", Current_Group)
    End Sub

    <Fact>
    Public Sub Job27_ClipboardAndHistoryFromTheMenusAndTheContextMenu()
        Dim main = Editor("alpha beta")
        Dim document = main.Field_Sticky_Document
        ' Type appends at the end, and text is compared after TrimEnd so trailing whitespace does
        ' not count. Undo and redo are tried from both the Edit menu and the main menu.
        Type(main, "!")
        Click(main, main.Menu_Main_Edit_cmdUndo)
        Assert.Equal("alpha beta", document.Text.TrimEnd())
        Click(main, main.Menu_Main_Edit_cmdRedo)
        Assert.Equal("alpha beta!", document.Text.TrimEnd())
        Click(main, main.Menu_Main_cmdUndo)
        Assert.Equal("alpha beta", document.Text.TrimEnd())
        Click(main, main.Menu_Main_cmdRedo)
        Assert.Equal("alpha beta!", document.Text.TrimEnd())

        document.Select(0, 5)
        Click(main, main.Menu_Main_Edit_cmdCopy)
        Assert.Equal("alpha", Clipboard.GetText())
        ' After the mark, the text has eleven characters, so six characters from position five
        ' take the space, the second word and the mark. Cutting them leaves the first word.
        document.Select(5, 6)
        Click(main, main.Field_Sticky_bCut)
        Assert.Equal(" beta!", Clipboard.GetText())
        Assert.Equal("alpha", document.Text.TrimEnd())
        document.Select(0, 0)
        Click(main, main.Field_Sticky_bPaste)
        Assert.Equal(" beta!alpha", document.Text.TrimEnd())
        document.Select(0, 6)
        Click(main, main.Field_Sticky_bCopy)
        ' The context-menu copy and the Edit menu cut act on the same first six characters, and
        ' the Edit paste puts them back at the caret.
        Click(main, main.Menu_Main_Edit_cmdCut)
        Assert.Equal("alpha", document.Text.TrimEnd())
        Click(main, main.Menu_Main_Edit_cmdPaste)
        Assert.Equal(" beta!alpha", document.Text.TrimEnd())
    End Sub
End Class
