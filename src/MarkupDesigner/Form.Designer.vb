<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.NewButton = New System.Windows.Forms.ToolStripButton
        Me.DeleteButton = New System.Windows.Forms.ToolStripButton
        Me.ElementList = New System.Windows.Forms.ToolStripComboBox
        Me.AddButton = New System.Windows.Forms.ToolStripButton
        Me.ContentButton = New System.Windows.Forms.ToolStripButton
        Me.FontButton = New System.Windows.Forms.ToolStripButton
        Me.SplitContainer = New System.Windows.Forms.SplitContainer
        Me.Editor = New System.Windows.Forms.TreeView
        Me.Grid = New System.Windows.Forms.PropertyGrid
        Me.Dropper = New System.Windows.Forms.ComboBox
        Me.ToolStrip.SuspendLayout()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewButton, Me.DeleteButton, Me.ElementList, Me.AddButton, Me.ContentButton, Me.FontButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip.TabIndex = 0
        '
        'NewButton
        '
        Me.NewButton.Image = Global.Markup_Designer.My.Resources.Resources.New_Icon
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(51, 22)
        Me.NewButton.Text = "New"
        '
        'DeleteButton
        '
        Me.DeleteButton.Image = Global.Markup_Designer.My.Resources.Resources.Delete
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(60, 22)
        Me.DeleteButton.Text = "Delete"
        '
        'ElementList
        '
        Me.ElementList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ElementList.Items.AddRange(New Object() {"CueElement", "DefsElement", "LinkElement", "MetaElement", "ParallelElement", "SmilSequence", "SmilElement", "StyledElement", "FormattingAttributes", "StyleAttributes", "ElementAttributes", "OBJ", "_object", "_event", "animate", "area", "button", "input", "param", "span", "style", "styling", "timing", "LineBreak"})
        Me.ElementList.Name = "ElementList"
        Me.ElementList.Size = New System.Drawing.Size(150, 25)
        '
        'AddButton
        '
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(33, 22)
        Me.AddButton.Text = "Add"
        '
        'ContentButton
        '
        Me.ContentButton.Name = "ContentButton"
        Me.ContentButton.Size = New System.Drawing.Size(54, 22)
        Me.ContentButton.Text = "Content"
        '
        'FontButton
        '
        Me.FontButton.Name = "FontButton"
        Me.FontButton.Size = New System.Drawing.Size(35, 22)
        Me.FontButton.Text = "Font"
        '
        'SplitContainer
        '
        Me.SplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer.Name = "SplitContainer"
        '
        'SplitContainer.Panel1
        '
        Me.SplitContainer.Panel1.Controls.Add(Me.Editor)
        '
        'SplitContainer.Panel2
        '
        Me.SplitContainer.Panel2.Controls.Add(Me.Grid)
        Me.SplitContainer.Size = New System.Drawing.Size(784, 537)
        Me.SplitContainer.SplitterDistance = 300
        Me.SplitContainer.TabIndex = 1
        '
        'Editor
        '
        Me.Editor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Editor.HideSelection = False
        Me.Editor.Location = New System.Drawing.Point(0, 0)
        Me.Editor.Name = "Editor"
        Me.Editor.Size = New System.Drawing.Size(300, 537)
        Me.Editor.TabIndex = 0
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 0)
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(480, 537)
        Me.Grid.TabIndex = 0
        '
        'Dropper
        '
        Me.Dropper.Location = New System.Drawing.Point(0, 0)
        Me.Dropper.Name = "Dropper"
        Me.Dropper.Size = New System.Drawing.Size(121, 21)
        Me.Dropper.TabIndex = 2
        Me.Dropper.Visible = False
        '
        'Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.SplitContainer)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.Dropper)
        Me.Name = "Form"
        Me.Text = "Markup Designer"
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel2.ResumeLayout(False)
        Me.SplitContainer.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NewButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ElementList As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents AddButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContentButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FontButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents Editor As System.Windows.Forms.TreeView
    Friend WithEvents Grid As System.Windows.Forms.PropertyGrid
    Friend WithEvents Dropper As System.Windows.Forms.ComboBox
End Class
