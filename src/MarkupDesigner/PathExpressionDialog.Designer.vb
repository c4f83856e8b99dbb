<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PathExpressionDialog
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SelectGroupbox = New System.Windows.Forms.GroupBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Value = New System.Windows.Forms.TextBox()
        Me.EventProperty = New System.Windows.Forms.ComboBox()
        Me.SelectControl = New System.Windows.Forms.TextBox()
        Me.Control = New System.Windows.Forms.ComboBox()
        Me.TypeRadio = New System.Windows.Forms.RadioButton()
        Me.classRadio = New System.Windows.Forms.RadioButton()
        Me.idRadio = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SelectGroupbox.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(68, 156)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'SelectGroupbox
        '
        Me.SelectGroupbox.Controls.Add(Me.Label55)
        Me.SelectGroupbox.Controls.Add(Me.Value)
        Me.SelectGroupbox.Controls.Add(Me.EventProperty)
        Me.SelectGroupbox.Controls.Add(Me.SelectControl)
        Me.SelectGroupbox.Controls.Add(Me.Control)
        Me.SelectGroupbox.Controls.Add(Me.TypeRadio)
        Me.SelectGroupbox.Controls.Add(Me.classRadio)
        Me.SelectGroupbox.Controls.Add(Me.idRadio)
        Me.SelectGroupbox.Location = New System.Drawing.Point(12, 12)
        Me.SelectGroupbox.Name = "SelectGroupbox"
        Me.SelectGroupbox.Size = New System.Drawing.Size(205, 120)
        Me.SelectGroupbox.TabIndex = 13
        Me.SelectGroupbox.TabStop = False
        Me.SelectGroupbox.Text = "Select:"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(76, 68)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(13, 13)
        Me.Label55.TabIndex = 20
        Me.Label55.Text = "="
        '
        'Value
        '
        Me.Value.Location = New System.Drawing.Point(93, 66)
        Me.Value.Name = "Value"
        Me.Value.Size = New System.Drawing.Size(100, 20)
        Me.Value.TabIndex = 19
        '
        'EventProperty
        '
        Me.EventProperty.FormattingEnabled = True
        Me.EventProperty.Items.AddRange(New Object() {"state:focused", "state:value", "state:actioned", "state:enabled", "state:pointer", "style:x", "style:y", "style:width", "style:height", "style:zindex", "style:position", "style:navUp", "style:navDown", "style:navLeft", "style:navRight", "style:backgroundImage", "style:backgroundFrame", "style:backgroundColor", "style:opacity", "style:display", "style:visible"})
        Me.EventProperty.Location = New System.Drawing.Point(72, 42)
        Me.EventProperty.Name = "EventProperty"
        Me.EventProperty.Size = New System.Drawing.Size(121, 21)
        Me.EventProperty.TabIndex = 18
        '
        'SelectControl
        '
        Me.SelectControl.Location = New System.Drawing.Point(6, 92)
        Me.SelectControl.Name = "SelectControl"
        Me.SelectControl.Size = New System.Drawing.Size(187, 20)
        Me.SelectControl.TabIndex = 17
        '
        'Control
        '
        Me.Control.FormattingEnabled = True
        Me.Control.Location = New System.Drawing.Point(72, 15)
        Me.Control.Name = "Control"
        Me.Control.Size = New System.Drawing.Size(121, 21)
        Me.Control.TabIndex = 16
        '
        'TypeRadio
        '
        Me.TypeRadio.AutoSize = True
        Me.TypeRadio.Location = New System.Drawing.Point(6, 65)
        Me.TypeRadio.Name = "TypeRadio"
        Me.TypeRadio.Size = New System.Drawing.Size(45, 17)
        Me.TypeRadio.TabIndex = 11
        Me.TypeRadio.TabStop = True
        Me.TypeRadio.Text = "type"
        Me.TypeRadio.UseVisualStyleBackColor = True
        '
        'classRadio
        '
        Me.classRadio.AutoSize = True
        Me.classRadio.Location = New System.Drawing.Point(6, 42)
        Me.classRadio.Name = "classRadio"
        Me.classRadio.Size = New System.Drawing.Size(49, 17)
        Me.classRadio.TabIndex = 10
        Me.classRadio.TabStop = True
        Me.classRadio.Text = "class"
        Me.classRadio.UseVisualStyleBackColor = True
        '
        'idRadio
        '
        Me.idRadio.AutoSize = True
        Me.idRadio.Location = New System.Drawing.Point(6, 19)
        Me.idRadio.Name = "idRadio"
        Me.idRadio.Size = New System.Drawing.Size(33, 17)
        Me.idRadio.TabIndex = 9
        Me.idRadio.TabStop = True
        Me.idRadio.Text = "id"
        Me.idRadio.UseVisualStyleBackColor = True
        '
        'PathExpressionDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(226, 197)
        Me.Controls.Add(Me.SelectGroupbox)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PathExpressionDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Path Expression Dialog"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SelectGroupbox.ResumeLayout(False)
        Me.SelectGroupbox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents SelectGroupbox As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Value As System.Windows.Forms.TextBox
    Friend WithEvents EventProperty As System.Windows.Forms.ComboBox
    Friend WithEvents Control As System.Windows.Forms.ComboBox
    Friend WithEvents TypeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents classRadio As System.Windows.Forms.RadioButton
    Friend WithEvents idRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SelectControl As System.Windows.Forms.TextBox

End Class
