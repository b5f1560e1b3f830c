<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sticky_Notes
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sticky_Notes))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.StickyRichText = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NewNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClearNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NoteTopMostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.YesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.DateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DateTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeFontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeFontColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.EditTitleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.TitleColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.NoteColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NoteBackColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TitleBackColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveNotetxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LoadNotetxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripLabel1, Me.ToolStripButton3})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(188, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "New Notes"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Note Options"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(99, 22)
        Me.ToolStripLabel1.Text = "Stick Note Name"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Exit Note"
        '
        'StickyRichText
        '
        Me.StickyRichText.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.StickyRichText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.StickyRichText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StickyRichText.Font = New System.Drawing.Font("Monotype Corsiva", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StickyRichText.Location = New System.Drawing.Point(0, 25)
        Me.StickyRichText.Name = "StickyRichText"
        Me.StickyRichText.Size = New System.Drawing.Size(188, 148)
        Me.StickyRichText.TabIndex = 2
        Me.StickyRichText.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewNoteToolStripMenuItem, Me.ExitNoteToolStripMenuItem, Me.ClearNoteToolStripMenuItem, Me.NoteTopMostToolStripMenuItem, Me.ToolStripSeparator1, Me.EditToolStripMenuItem, Me.FontToolStripMenuItem, Me.ToolStripSeparator5, Me.EditTitleToolStripMenuItem, Me.ToolStripSeparator6, Me.NoteColorToolStripMenuItem, Me.ToolStripSeparator9, Me.SaveNotetxtToolStripMenuItem, Me.LoadNotetxtToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(156, 270)
        '
        'NewNoteToolStripMenuItem
        '
        Me.NewNoteToolStripMenuItem.Image = CType(resources.GetObject("NewNoteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewNoteToolStripMenuItem.Name = "NewNoteToolStripMenuItem"
        Me.NewNoteToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.NewNoteToolStripMenuItem.Text = "New Note"
        '
        'ExitNoteToolStripMenuItem
        '
        Me.ExitNoteToolStripMenuItem.Image = CType(resources.GetObject("ExitNoteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitNoteToolStripMenuItem.Name = "ExitNoteToolStripMenuItem"
        Me.ExitNoteToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ExitNoteToolStripMenuItem.Text = "Exit Note"
        '
        'ClearNoteToolStripMenuItem
        '
        Me.ClearNoteToolStripMenuItem.Image = CType(resources.GetObject("ClearNoteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClearNoteToolStripMenuItem.Name = "ClearNoteToolStripMenuItem"
        Me.ClearNoteToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.ClearNoteToolStripMenuItem.Text = "Clear Note"
        '
        'NoteTopMostToolStripMenuItem
        '
        Me.NoteTopMostToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YesToolStripMenuItem, Me.NoToolStripMenuItem})
        Me.NoteTopMostToolStripMenuItem.Name = "NoteTopMostToolStripMenuItem"
        Me.NoteTopMostToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.NoteTopMostToolStripMenuItem.Text = "Note Top Most"
        '
        'YesToolStripMenuItem
        '
        Me.YesToolStripMenuItem.Name = "YesToolStripMenuItem"
        Me.YesToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.YesToolStripMenuItem.Text = "Yes"
        '
        'NoToolStripMenuItem
        '
        Me.NoToolStripMenuItem.Name = "NoToolStripMenuItem"
        Me.NoToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.NoToolStripMenuItem.Text = "No"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(173, 6)
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator2, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.SelectAllToolStripMenuItem, Me.ToolStripSeparator3, Me.DateToolStripMenuItem, Me.TimeToolStripMenuItem, Me.DateTimeToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = CType(resources.GetObject("UndoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = CType(resources.GetObject("RedoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.RedoToolStripMenuItem.Text = "Redo"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(131, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.CutToolStripMenuItem.Text = "Cut "
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Image = CType(resources.GetObject("SelectAllToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(131, 6)
        '
        'DateToolStripMenuItem
        '
        Me.DateToolStripMenuItem.Image = CType(resources.GetObject("DateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DateToolStripMenuItem.Name = "DateToolStripMenuItem"
        Me.DateToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.DateToolStripMenuItem.Text = "Date"
        '
        'TimeToolStripMenuItem
        '
        Me.TimeToolStripMenuItem.Image = CType(resources.GetObject("TimeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TimeToolStripMenuItem.Name = "TimeToolStripMenuItem"
        Me.TimeToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.TimeToolStripMenuItem.Text = "Time"
        '
        'DateTimeToolStripMenuItem
        '
        Me.DateTimeToolStripMenuItem.Image = CType(resources.GetObject("DateTimeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DateTimeToolStripMenuItem.Name = "DateTimeToolStripMenuItem"
        Me.DateTimeToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.DateTimeToolStripMenuItem.Text = "Date/Time"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeFontToolStripMenuItem, Me.ChangeFontColorToolStripMenuItem})
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.FontToolStripMenuItem.Text = "Font"
        '
        'ChangeFontToolStripMenuItem
        '
        Me.ChangeFontToolStripMenuItem.Name = "ChangeFontToolStripMenuItem"
        Me.ChangeFontToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ChangeFontToolStripMenuItem.Text = "Change Font"
        '
        'ChangeFontColorToolStripMenuItem
        '
        Me.ChangeFontColorToolStripMenuItem.Name = "ChangeFontColorToolStripMenuItem"
        Me.ChangeFontColorToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ChangeFontColorToolStripMenuItem.Text = "Change Font Color"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(173, 6)
        '
        'EditTitleToolStripMenuItem
        '
        Me.EditTitleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.ToolStripSeparator4, Me.TitleColorToolStripMenuItem})
        Me.EditTitleToolStripMenuItem.Name = "EditTitleToolStripMenuItem"
        Me.EditTitleToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.EditTitleToolStripMenuItem.Text = "Edit Title"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 21)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(157, 6)
        '
        'TitleColorToolStripMenuItem
        '
        Me.TitleColorToolStripMenuItem.Name = "TitleColorToolStripMenuItem"
        Me.TitleColorToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.TitleColorToolStripMenuItem.Text = "Title Color"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(173, 6)
        '
        'NoteColorToolStripMenuItem
        '
        Me.NoteColorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoteBackColorToolStripMenuItem, Me.TitleBackColorToolStripMenuItem})
        Me.NoteColorToolStripMenuItem.Name = "NoteColorToolStripMenuItem"
        Me.NoteColorToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.NoteColorToolStripMenuItem.Text = "Note Color"
        '
        'NoteBackColorToolStripMenuItem
        '
        Me.NoteBackColorToolStripMenuItem.Name = "NoteBackColorToolStripMenuItem"
        Me.NoteBackColorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.NoteBackColorToolStripMenuItem.Text = "Note Back Color"
        '
        'TitleBackColorToolStripMenuItem
        '
        Me.TitleBackColorToolStripMenuItem.Name = "TitleBackColorToolStripMenuItem"
        Me.TitleBackColorToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.TitleBackColorToolStripMenuItem.Text = "Title Back Color"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(173, 6)
        '
        'SaveNotetxtToolStripMenuItem
        '
        Me.SaveNotetxtToolStripMenuItem.Image = CType(resources.GetObject("SaveNotetxtToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveNotetxtToolStripMenuItem.Name = "SaveNotetxtToolStripMenuItem"
        Me.SaveNotetxtToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.SaveNotetxtToolStripMenuItem.Text = "Save  Note"
        '
        'LoadNotetxtToolStripMenuItem
        '
        Me.LoadNotetxtToolStripMenuItem.Image = CType(resources.GetObject("LoadNotetxtToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoadNotetxtToolStripMenuItem.Name = "LoadNotetxtToolStripMenuItem"
        Me.LoadNotetxtToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.LoadNotetxtToolStripMenuItem.Text = "Load  Note"
        '
        'Sticky_Notes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(188, 173)
        Me.ControlBox = False
        Me.Controls.Add(Me.StickyRichText)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Sticky_Notes"
        Me.ShowInTaskbar = False
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StickyRichText As System.Windows.Forms.RichTextBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NewNoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitNoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DateTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeFontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeFontColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditTitleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TitleColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoteColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoteBackColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TitleBackColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveNotetxtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadNotetxtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearNoteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoteTopMostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
