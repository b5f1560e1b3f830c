<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests

    <Fact>
    Public Sub NewNoteButtonOpensNoteWithMainWindowValues()
        Dim main As Form1 = Global.WindowsApplication1.My.Forms.Form1
        main.Show()
        main.TextBoxStickyName.Text = "Shopping"
        main.StickyText.Text = "milk" & vbCrLf & "bread"
        main.StickCheckBox3.Checked = True
        main.TextBox2.BackColor = Color.Yellow
        main.TextBox3.BackColor = Color.Orange
        main.TextBox7.BackColor = Color.Navy
        main.Button1.PerformClick()
        Dim note As Sticky_Notes = Application.OpenForms.OfType(Of Sticky_Notes)().Last()
        Assert.Equal("Shopping", note.ToolStripLabel1.Text)
        Assert.Equal("milk" & vbCrLf & "bread", note.StickyRichText.Text)
        Assert.True(note.TopMost)
        Assert.Equal(Color.Yellow, note.StickyRichText.BackColor)
        Assert.Equal(Color.Orange, note.ToolStrip1.BackColor)
        Assert.Equal(Color.Navy, note.ToolStripLabel1.ForeColor)
        note.Close()
    End Sub
End Class
