''' <summary>
''' The main window: its Sticky Notes page holds the title, text, top-most state and colours that
''' every new note copies when it loads.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Same as the note's New Notes button.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim note As Sticky_Notes = New Sticky_Notes()
        note.Show()
        note.Focus()
    End Sub

    ''' <summary>
    ''' TextBox2, TextBox3 and TextBox7 are colour swatches: a click picks a new colour for the one
    ''' clicked, and Cancel leaves it as it was.
    ''' </summary>
    Private Sub TextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.Click, TextBox3.Click, TextBox7.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CType(sender, TextBox).BackColor = ColorDialog1.Color
        End If
    End Sub
End Class
