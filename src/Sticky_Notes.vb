''' <summary>
''' A borderless-style note window that the user drags by its title strip and edits through toolbar
''' buttons and a context menu. Its text, title, stay-on-top setting and colours are copied from the
''' default instance of Form1 when the note loads. The strip and its label share one drag algorithm,
''' built on the pt and locked fields, so either one can move the window. New notes are separate
''' instances that each read Form1's current values. Closing a note only hides it.
''' </summary>
Public Class Sticky_Notes
    ''' <summary>
    ''' Last pointer position in the coordinates of whichever control raised MouseMove, shared by
    ''' both drag handlers so a drag can carry on from one to the other.
    ''' </summary>
    Dim pt As Point = New Point()
    ''' <summary>
    ''' Both drag handlers move the window only while this is False.
    ''' </summary>
    Dim locked As Boolean = False


    Private Sub ToolStrip1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStrip1.MouseMove
        ' While the left button is up, pt just follows the cursor, so pt holds the point where the
        ' button went down when a drag begins. While the button is held, the window moves by the
        ' offset from pt. That shifts the control under the pointer by the same amount, so pt is
        ' restored to its old value. Example: pt=(10,5) and e=(14,8) give p=(4,3); the form moves
        ' 4 right and 3 down, and pt becomes (14,8)-(4,3)=(10,5).
        If locked = False Then
            Dim p As Size = New Size((e.X - pt.X), (e.Y - pt.Y))
            If (e.Button <> Windows.Forms.MouseButtons.Left) Then
                pt = e.Location
            Else
                Me.Location = Me.Location + p
                pt = e.Location - p
            End If
        End If

    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click 'New Note
        ' The new note's Load reads Form1 at that moment, so it copies Form1's fields and not this
        ' note's edited title, colours or text.
        Dim note As Sticky_Notes = New Sticky_Notes()
        note.Show()
        note.Focus()
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ContextMenuStrip1.Visible = True
        ' Show takes screen coordinates, so the menu opens at the cursor rather than relative to
        ' the button.
        ContextMenuStrip1.Show(Control.MousePosition.X, Control.MousePosition.Y)

    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Hiding keeps this form instance and its text in memory; nothing here disposes it.
        Me.Hide()
    End Sub
    Private Sub ToolStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ToolStrip1.ItemClicked

    End Sub

    Private Sub Sticky_Notes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Title, text and colours come from controls on Form1's default instance. The TextBox
        ' BackColor values act as carriers for the chosen colours, and the title's fore colour is
        ' taken from TextBox7's BackColor.
        ToolStripLabel1.Text = Form1.TextBoxStickyName.Text
        StickyRichText.Text = Form1.StickyText.Text
        ' TopMost is set in both branches so it always mirrors the checkbox.
        If Form1.StickCheckBox3.Checked = True Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
        StickyRichText.BackColor = Form1.TextBox2.BackColor
        ToolStrip1.BackColor = Form1.TextBox3.BackColor
        ToolStripLabel1.ForeColor = Form1.TextBox7.BackColor

    End Sub

    Private Sub Sticky_Notes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click

    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    Private Sub NewNoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewNoteToolStripMenuItem.Click
        ' Same behaviour as the toolbar's new-note button.
        Dim note As Sticky_Notes = New Sticky_Notes()
        note.Show()
        note.Focus()
    End Sub
    Private Sub ExitNoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitNoteToolStripMenuItem.Click
        Me.Hide()
    End Sub
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        StickyRichText.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        StickyRichText.Redo()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        StickyRichText.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        StickyRichText.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        StickyRichText.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        StickyRichText.SelectAll()
    End Sub

    Private Sub DateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateToolStripMenuItem.Click
        ' Reassigning Text rebuilds the box as plain text, so formatting applied to parts of the
        ' text is lost. The date is appended with no separator.
        StickyRichText.Text = StickyRichText.Text & DateString
    End Sub

    Private Sub TimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeToolStripMenuItem.Click
        StickyRichText.Text = StickyRichText.Text & TimeString
    End Sub

    Private Sub DateTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimeToolStripMenuItem.Click
        ' Produces the date and time joined by a hyphen, appended directly after the existing
        ' text.
        StickyRichText.Text = StickyRichText.Text & DateString & "-" & TimeString
    End Sub

    Private Sub ChangeFontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeFontToolStripMenuItem.Click
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The font applies to the whole box and not to the current selection.
            StickyRichText.Font = New Font(FontDialog1.Font, FontDialog1.Font.Style)
        End If

    End Sub

    Private Sub ChangeFontColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeFontColorToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The colour applies to all of the text, not just the selection.
            StickyRichText.ForeColor = ColorDialog1.Color
        End If

    End Sub
    Private Sub BoldToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The new style replaces the old one rather than combining with it, so choosing Bold after
        ' Italic leaves only bold.
        StickyRichText.Font = New Font(StickyRichText.Font, FontStyle.Bold)

    End Sub

    Private Sub ItalicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StickyRichText.Font = New Font(StickyRichText.Font, FontStyle.Italic)

    End Sub

    Private Sub UnderlineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StickyRichText.Font = New Font(StickyRichText.Font, FontStyle.Underline)

    End Sub

    Private Sub RegularToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        StickyRichText.Font = New Font(StickyRichText.Font, FontStyle.Regular)

    End Sub

    Private Sub StrickeOutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        StickyRichText.Font = New Font(StickyRichText.Font, FontStyle.Strikeout)

    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.Click
        ' The title updates when the text box is clicked, not as the user types, so it shows
        ' whatever the box held at that click.
        ToolStripLabel1.Text = ToolStripTextBox1.Text

    End Sub

    Private Sub TitleColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleColorToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ToolStripLabel1.ForeColor = ColorDialog1.Color
        End If

    End Sub


    Private Sub ClearNoteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearNoteToolStripMenuItem.Click
        ' Undo may be able to bring the text back, since the box itself is not reset.
        StickyRichText.Text = ""

    End Sub

    Private Sub YesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesToolStripMenuItem.Click
        ' This overrides the stay-on-top value copied from Form1 at load, and only for this note.
        Me.TopMost = True
    End Sub

    Private Sub NoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoToolStripMenuItem.Click
        Me.TopMost = False
    End Sub

    Private Sub NoteBackColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoteBackColorToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The note body colour changes, but the strip's colour is set separately by the title
            ' colour items.
            StickyRichText.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub TitleBackColorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleBackColorToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ToolStrip1.BackColor = ColorDialog1.Color
        End If

    End Sub

    Private Sub LoadNotetxtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadNotetxtToolStripMenuItem.Click
        ' Cancelling the dialog exits before any read, so the current text stays untouched.
        Dim file As New OpenFileDialog()

        file.Filter = "Text Files (*.txt)|*.txt"
        file.Title = "Open Text"
        file.CheckPathExists = True
        If file.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            ' The Using block closes the reader even when reading throws. A successful read
            ' replaces the whole note text.
            Using sr As System.IO.StreamReader = New System.IO.StreamReader(file.FileName)
                StickyRichText.Text = sr.ReadToEnd()
            End Using
        Catch ex As Exception
            ' Read errors are shown with the dialog title as the caption, and the note keeps its
            ' previous text.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, file.Title)
        End Try
    End Sub

    Private Sub ToolStripLabel1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ToolStripLabel1.MouseMove
        ' Same algorithm as the strip's handler, so dragging works with the pointer over the title
        ' label too.
        If locked = False Then
            Dim p As Size = New Size((e.X - pt.X), (e.Y - pt.Y))
            If (e.Button <> Windows.Forms.MouseButtons.Left) Then
                pt = e.Location
            Else
                Me.Location = Me.Location + p
                pt = e.Location - p
            End If
        End If
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Opacity = 10
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Opacity = 50
    End Sub

    Private Sub NoteOpacityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NoteEnebleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Enabled = True
    End Sub

    Private Sub NoteDisebleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Enabled = False

    End Sub

    Private Sub ClockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Show and Normal together bring Form1 back even if it was hidden or minimized before its
        ' second tab is selected.
        Form1.Show()
        Form1.WindowState = FormWindowState.Normal
        Form1.TabControl1.SelectedTab = Form1.TabPage2
    End Sub

    Private Sub SaveNotetxtToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveNotetxtToolStripMenuItem.Click
        ' The dialog prompts the user to choose the path of the .txt file to write.
        Dim file As New SaveFileDialog()
        file.Filter = "Text Files (*.txt)|*.txt"
        file.Title = "Save Text"
        file.CheckPathExists = True
        ' Cancelling returns without writing anything.
        If file.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            ' The False argument overwrites an existing file rather than appending. Only the plain
            ' Text is written, so fonts and colours are not saved.
            My.Computer.FileSystem.WriteAllText(file.FileName, StickyRichText.Text, False)
        Catch ex As Exception
            ' Write failures are reported in a message box, and the note text is left unchanged.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, file.Title)
        End Try
    End Sub
End Class
