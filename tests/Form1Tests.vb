<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, as the assembly attribute above sets, since they all work on the
''' default Form1 instance and one shared settings object.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub NewNoteButtonOpensNoteWithMainWindowValues()
        ' My.Forms.Form1 is the default instance, so values set here are still there in later
        ' tests that use it.
        Dim main As Form1 = Global.WindowsApplication1.My.Forms.Form1
        main.Show()
        main.TextBoxStickyName.Text = "Shopping"
        main.StickyText.Text = "milk" & vbCrLf & "bread"
        main.StickCheckBox3.Checked = True
        main.TextBox2.BackColor = Color.Yellow
        main.TextBox3.BackColor = Color.Orange
        main.TextBox7.BackColor = Color.Navy
        ' The new note copies the main window's values as it loads: TextBox2 becomes its text back
        ' colour, TextBox3 its title strip back colour and TextBox7 its title text colour.
        Dim note As Sticky_Notes = OpenNote()
        Assert.True(note.Visible)
        Assert.Equal("Shopping", note.ToolStripLabel1.Text)
        Assert.Equal("milk" & vbCrLf & "bread", note.StickyRichText.Text)
        Assert.True(note.TopMost)
        Assert.Equal(Color.Yellow, note.StickyRichText.BackColor)
        Assert.Equal(Color.Orange, note.ToolStrip1.BackColor)
        Assert.Equal(Color.Navy, note.ToolStripLabel1.ForeColor)
    End Sub

    <Fact>
    Public Sub SwatchClickSetsAndKeepsColourOnOkAndLeavesItOnCancel()
        Dim main As Form1 = Global.WindowsApplication1.My.Forms.Form1
        main.Show()
        Dim swatches As TextBox() = {main.TextBox2, main.TextBox3, main.TextBox7}
        Dim colours As Color() = {Color.Teal, Color.Olive, Color.Maroon}
        For i As Integer = 0 To 2
            Dim swatch As TextBox = swatches(i)
            main.ColorDialog1.Color = colours(i)
            ' The click opens ColorDialog1 modally with the preset colour, and Answer's timer sets
            ' its DialogResult to OK, which closes it as a press of OK would.
            Answer(Sub() Raise(swatch, "OnClick", EventArgs.Empty), Result(DialogResult.OK))
            Assert.Equal(colours(i), swatch.BackColor)
            ' Pink reaches the swatch only if Cancel is applied.
            main.ColorDialog1.Color = Color.Pink
            Answer(Sub() Raise(swatch, "OnClick", EventArgs.Empty), Result(DialogResult.Cancel))
            Assert.Equal(colours(i), swatch.BackColor)
        Next
        Dim settings As Global.WindowsApplication1.My.MySettings = Global.WindowsApplication1.My.MySettings.Default
        ' The swatches' back colours are held in settings in the order TextBox2, TextBox3,
        ' TextBox7, so a picked colour is stored with no further step.
        Assert.Equal(colours, {settings.StickyNoteBackColor, settings.StickynoteTitleBackColor, settings.StickyNoteTitleColor})
    End Sub

    <Fact>
    Public Sub TopMostChoiceIsKeptInSettings()
        Dim main As Form1 = Global.WindowsApplication1.My.Forms.Form1
        main.Show()
        For Each value As Boolean In {False, True}
            main.StickCheckBox3.Checked = value
            Assert.Equal(value, Global.WindowsApplication1.My.MySettings.Default.StickNotesTopMost)
        Next
        ' Every value, the defaults as well, is kept by the exit's save for the next start.
        Dim settings As Global.WindowsApplication1.My.MySettings = Global.WindowsApplication1.My.MySettings.Default
        Dim kept As Dictionary(Of String, Object) = settings.PropertyValues.Cast(Of Configuration.SettingsPropertyValue)().ToDictionary(Function(v) v.Name, Function(v) v.PropertyValue)
        ' OnShutdown is called through reflection to raise Shutdown, whose handler gives each
        ' setting its own value. A fresh MySettings then reads what Save wrote, and every value,
        ' defaults included, must match.
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Global.WindowsApplication1.My.MyProject.Application, Nothing)
        settings.Save()
        Dim nextStart As New Global.WindowsApplication1.My.MySettings()
        For Each name As String In kept.Keys
            Assert.Equal(kept(name), nextStart(name))
        Next
    End Sub
End Class
