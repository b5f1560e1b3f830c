''' <summary>
''' Drives each Sticky_Notes feature through its own buttons, menu items and mouse events, as a user
''' would. OpenNote gets a note from the main window, Answer with Result or Pick closes the colour,
''' font and file dialogs that a click opens, and Raise feeds mouse moves to the title. All tests
''' share the default Form1, and notes from earlier tests stay open, so each test works on the note
''' it opened and counts forms instead of assuming a total. Files a test writes get fresh names in
''' the temp folder and are deleted before the test ends.
''' </summary>
Public Class StickyNotesTests

    ''' <summary>
    ''' A GUID name keeps files apart between tests and runs; the file is not created here, and the
    ''' cancel test relies on that.
    ''' </summary>
    Private Shared Function NewTextFile() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
    End Function

    <Fact>
    Public Sub NewNoteTakesMainWindowValuesNotThisNotes()
        Dim main As Form1 = Global.WindowsApplication1.My.Forms.Form1
        Dim note As Sticky_Notes = OpenNote()
        note.StickyRichText.Text = "this note"
        note.StickyRichText.BackColor = Color.Red
        main.StickyText.Text = "main text"
        ' These change after the note opened, so a note opened from it must show the main window's
        ' current values, not this note's red back colour and text.
        main.StickCheckBox3.Checked = False
        For Each item As ToolStripItem In {note.ToolStripButton1, note.NewNoteToolStripMenuItem}
            ' Counting before and after shows that each click opens exactly one note, and the last
            ' open note is the new one.
            Dim count As Integer = Application.OpenForms.OfType(Of Sticky_Notes)().Count()
            item.PerformClick()
            Assert.Equal(count + 1, Application.OpenForms.OfType(Of Sticky_Notes)().Count())
            Dim opened As Sticky_Notes = Application.OpenForms.OfType(Of Sticky_Notes)().Last()
            Assert.True(opened.Visible)
            Assert.Equal("main text", opened.StickyRichText.Text)
            Assert.Equal(main.TextBox2.BackColor, opened.StickyRichText.BackColor)
            Assert.False(opened.TopMost)
        Next
    End Sub

    <Fact>
    Public Sub NoteOptionsButtonShowsTheMenu()
        Dim note As Sticky_Notes = OpenNote()
        note.ToolStripButton2.PerformClick()
        Assert.True(note.ContextMenuStrip1.Visible)
        note.ContextMenuStrip1.Close()
    End Sub

    <Fact>
    Public Sub ExitNoteHidesTheNoteAndKeepsIt()
        Dim note As Sticky_Notes = OpenNote()
        note.StickyRichText.Text = "kept"
        For Each item As ToolStripItem In {note.ToolStripButton3, note.ExitNoteToolStripMenuItem}
            note.Show()
            item.PerformClick()
            Assert.False(note.Visible)
            ' Exit hides the note rather than closing it: the note is not disposed and its text is
            ' still there.
            Assert.False(note.IsDisposed)
            Assert.Equal("kept", note.StickyRichText.Text)
        Next
    End Sub

    <Fact>
    Public Sub DraggingTheTitleMovesTheNoteByTheCursorOffset()
        Dim note As Sticky_Notes = OpenNote()
        Application.DoEvents()
        ' The title strip and its label both drive the drag, and start is read again for each
        ' because the first pass moved the note.
        For Each title As Object In {note.ToolStrip1, note.ToolStripLabel1}
            Dim start As Point = note.Location
            ' Moves with no button held only record the cursor point, here finally (30, 20), and
            ' leave the note where it is.
            Raise(title, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 5, 0))
            Raise(title, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 30, 20, 0))
            Assert.Equal(start, note.Location)
            ' With the left button held, the note moves by the cursor minus the recorded point:
            ' (34, 22) − (30, 20) = (4, 2).
            Raise(title, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 34, 22, 0))
            Assert.Equal(start + New Size(4, 2), note.Location)
            ' The recorded point stays (30, 20) during the drag, so this move adds (31 − 30, 20 −
            ' 20) = (1, 0) to the current place, giving (5, 2) in all.
            Raise(title, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 31, 20, 0))
            Assert.Equal(start + New Size(5, 2), note.Location)
        Next
    End Sub

    <Fact>
    Public Sub ClearNoteEmptiesTextAndTopMostItemsSetTopMost()
        Dim note As Sticky_Notes = OpenNote()
        note.StickyRichText.Text = "text"
        note.ClearNoteToolStripMenuItem.PerformClick()
        Assert.Equal("", note.StickyRichText.Text)
        note.NoToolStripMenuItem.PerformClick()
        Assert.False(note.TopMost)
        note.YesToolStripMenuItem.PerformClick()
        Assert.True(note.TopMost)
    End Sub

    <Fact>
    Public Sub EditItemsUndoRedoCutCopyPasteSelectAll()
        Dim note As Sticky_Notes = OpenNote()
        Dim text As RichTextBox = note.StickyRichText
        text.Text = "abc"
        note.SelectAllToolStripMenuItem.PerformClick()
        Assert.Equal("abc", text.SelectedText)
        ' Copy puts the whole selection on the clipboard. The later cut of "ab" replaces it, and
        ' that is what the paste at index 1 puts back, giving "cab".
        note.CopyToolStripMenuItem.PerformClick()
        Assert.Equal("abc", Clipboard.GetText())
        text.Select(0, 2)
        note.CutToolStripMenuItem.PerformClick()
        Assert.Equal("c", text.Text)
        note.UndoToolStripMenuItem.PerformClick()
        Assert.Equal("abc", text.Text)
        note.RedoToolStripMenuItem.PerformClick()
        Assert.Equal("c", text.Text)
        text.Select(1, 0)
        note.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("cab", text.Text.TrimEnd())
    End Sub

    <Fact>
    Public Sub DateAndTimeItemsAppendStampsAtTheEnd()
        Dim note As Sticky_Notes = OpenNote()
        note.StickyRichText.Text = "due "
        ' The caret is at the start, yet the pattern puts every stamp after "due ", so the items
        ' append at the end.
        note.StickyRichText.Select(0, 0)
        note.DateToolStripMenuItem.PerformClick()
        note.TimeToolStripMenuItem.PerformClick()
        note.DateTimeToolStripMenuItem.PerformClick()
        ' Dates read MM-dd-yyyy, stamps follow each other with no separator, and the date-time
        ' item joins date and time with a hyphen.
        Dim today As String = Date.Today.ToString("MM-dd-yyyy")
        Assert.Matches("^due " & today & "\d\d:\d\d:\d\d" & today & "-\d\d:\d\d:\d\d$", note.StickyRichText.Text)
    End Sub

    <Fact>
    Public Sub ChangeFontAndFontColorComeFromTheDialogs()
        Dim note As Sticky_Notes = OpenNote()
        Dim font As New Font(FontFamily.GenericSansSerif, 20, FontStyle.Bold)
        note.FontDialog1.Font = font
        ' FontDialog1 opens with the preset font, and OK applies it to the text.
        Answer(AddressOf note.ChangeFontToolStripMenuItem.PerformClick, Result(DialogResult.OK))
        Assert.Equal(font, note.StickyRichText.Font)
        Answer(AddressOf note.ChangeFontToolStripMenuItem.PerformClick, Sub(f)
                                                                            ' The font list is the ListBox that holds the font's
                                                                            ' name. Moving its selection on by one, wrapping
                                                                            ' with Mod, changes the dialog's choice before
                                                                            ' Cancel discards it.
                                                                            Dim fonts As ListBox = AllControls(f).OfType(Of ListBox)().First(Function(l) l.Items.Cast(Of Object)().Any(Function(i) i.ToString() = font.Name))
                                                                            fonts.SelectedIndex = (fonts.SelectedIndex + 1) Mod fonts.Items.Count
                                                                            f.DialogResult = DialogResult.Cancel
                                                                        End Sub)
        Assert.Equal(font, note.StickyRichText.Font)
        Assert.NotEqual(Size.Empty, TextRenderer.MeasureText("call bank", note.StickyRichText.Font))
        note.ColorDialog1.Color = Color.Green
        Answer(AddressOf note.ChangeFontColorToolStripMenuItem.PerformClick, Result(DialogResult.OK))
        Assert.Equal(Color.Green, note.StickyRichText.ForeColor)
        note.FontDialog1.Font = New Font(FontFamily.GenericSerif, 8)
        Answer(AddressOf note.ChangeFontToolStripMenuItem.PerformClick, Result(DialogResult.Cancel))
        Assert.Equal(font, note.StickyRichText.Font)
        note.ColorDialog1.Color = Color.Pink
        Answer(AddressOf note.ChangeFontColorToolStripMenuItem.PerformClick, Result(DialogResult.Cancel))
        Assert.Equal(Color.Green, note.StickyRichText.ForeColor)
    End Sub

    <Fact>
    Public Sub EditTitleSetsTitleOnClickAndTitleColorSetsItsColour()
        Dim note As Sticky_Notes = OpenNote()
        note.ToolStripTextBox1.Text = "Renamed"
        ' Typing alone doesn't rename the note; clicking the box copies its text to the title
        ' label.
        Assert.NotEqual("Renamed", note.ToolStripLabel1.Text)
        note.ToolStripTextBox1.PerformClick()
        Assert.Equal("Renamed", note.ToolStripLabel1.Text)
        note.ColorDialog1.Color = Color.Purple
        Answer(AddressOf note.TitleColorToolStripMenuItem.PerformClick, Result(DialogResult.OK))
        Assert.Equal(Color.Purple, note.ToolStripLabel1.ForeColor)
        note.ColorDialog1.Color = Color.Pink
        Answer(AddressOf note.TitleColorToolStripMenuItem.PerformClick, Result(DialogResult.Cancel))
        Assert.Equal(Color.Purple, note.ToolStripLabel1.ForeColor)
    End Sub

    <Fact>
    Public Sub NoteAndTitleBackColorSetTextAndStripBackColour()
        Dim note As Sticky_Notes = OpenNote()
        note.ColorDialog1.Color = Color.Khaki
        Answer(AddressOf note.NoteBackColorToolStripMenuItem.PerformClick, Result(DialogResult.OK))
        Assert.Equal(Color.Khaki, note.StickyRichText.BackColor)
        note.ColorDialog1.Color = Color.Salmon
        Answer(AddressOf note.TitleBackColorToolStripMenuItem.PerformClick, Result(DialogResult.OK))
        Assert.Equal(Color.Salmon, note.ToolStrip1.BackColor)
        note.ColorDialog1.Color = Color.Black
        Answer(AddressOf note.NoteBackColorToolStripMenuItem.PerformClick, Result(DialogResult.Cancel))
        Answer(AddressOf note.TitleBackColorToolStripMenuItem.PerformClick, Result(DialogResult.Cancel))
        Assert.Equal(Color.Khaki, note.StickyRichText.BackColor)
        Assert.Equal(Color.Salmon, note.ToolStrip1.BackColor)
    End Sub

    <Fact>
    Public Sub SaveNoteOverwritesTheFileAndLoadNoteReplacesTheText()
        Dim note As Sticky_Notes = OpenNote()
        Dim path As String = NewTextFile()
        ' The old content is longer than "saved", so leftover characters would show if the save
        ' didn't replace the whole file.
        IO.File.WriteAllText(path, "a longer old content")
        note.StickyRichText.Text = "saved"
        ' Save opens a file dialog, answered by typing the path and pressing Save, and then a
        ' second modal form, closed with OK.
        Answer(AddressOf note.SaveNotetxtToolStripMenuItem.PerformClick, Pick(path, "Save"), Result(DialogResult.OK))
        Assert.Equal("saved", IO.File.ReadAllText(path))
        note.StickyRichText.Text = "other"
        ' Load opens only the file dialog, and the file's text replaces "other".
        Answer(AddressOf note.LoadNotetxtToolStripMenuItem.PerformClick, Pick(path, "Open"))
        Assert.Equal("saved", note.StickyRichText.Text)
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub CancelInSaveOrLoadLeavesNoteAndFiles()
        Dim note As Sticky_Notes = OpenNote()
        Dim path As String = NewTextFile()
        note.StickyRichText.Text = "kept"
        ' Cancel in the save dialog writes nothing, so the path still doesn't exist.
        Answer(AddressOf note.SaveNotetxtToolStripMenuItem.PerformClick, Pick(path, "Cancel"))
        Assert.False(IO.File.Exists(path))
        IO.File.WriteAllText(path, "file")
        Answer(AddressOf note.LoadNotetxtToolStripMenuItem.PerformClick, Pick(path, "Cancel"))
        Assert.Equal("kept", note.StickyRichText.Text)
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub SaveNoteThatCannotBeWrittenSaysSo()
        ' Answer asserts that both answers were used, so the failed save must open a modal form
        ' after the file dialog.
        Dim note As Sticky_Notes = OpenNote()
        ' No one, root included, may create a file in /proc; the second answer closes the message.
        Answer(AddressOf note.SaveNotetxtToolStripMenuItem.PerformClick, Pick("/proc/note.txt", "Save"), Result(DialogResult.OK))
    End Sub
End Class
