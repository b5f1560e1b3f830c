''' <summary>
''' Test helpers: open a note as the program does, answer the modal dialogs that a click opens,
''' and raise a control's own events.
''' </summary>
Friend Module Helpers

    ''' <summary>
    ''' Opens a note as a user does: the main window's New Sticky Note button.
    ''' </summary>
    Friend Function OpenNote() As Sticky_Notes
        Global.WindowsApplication1.My.Forms.Form1.Show()
        Global.WindowsApplication1.My.Forms.Form1.Button1.PerformClick()
        Return Application.OpenForms.OfType(Of Sticky_Notes)().Last()
    End Function

    ''' <summary>
    ''' Runs click while a timer hands each modal form that opens, in turn, to the next answer. The
    ''' answer runs after the tick, so a dialog that it opens in turn gets the next tick.
    ''' </summary>
    Friend Sub Answer(ByVal click As Action, ByVal ParamArray answers As Action(Of Form)())
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().ToList().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f))
                                   If dialog IsNot Nothing AndAlso answered.Count < answers.Length Then
                                       answered.Add(dialog)
                                       dialog.BeginInvoke(answers(answered.Count - 1), dialog)
                                   End If
                               End Sub
        timer.Start()
        Try
            click()
        Finally
            timer.Dispose()
        End Try
        Assert.Equal(answers.Length, answered.Count)
    End Sub

    Friend Function Result(ByVal value As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = value
    End Function

    ''' <summary>
    ''' Answers Mono's file dialog: types the path into its empty file-name box and presses the
    ''' button with that text ("Open", "Save" or "Cancel").
    ''' </summary>
    Friend Function Pick(ByVal path As String, ByVal button As String) As Action(Of Form)
        Return Sub(f)
                   Dim all As List(Of Control) = AllControls(f)
                   all.OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = path
                   all.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
               End Sub
    End Function

    Friend Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each c As Control In parent.Controls
            all.Add(c)
            all.AddRange(AllControls(c))
        Next
        Return all
    End Function

    ''' <summary>
    ''' Calls the target's protected On... method, as the control does for a real event.
    ''' </summary>
    Friend Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub
End Module
