<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdvancedColorDialog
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Named = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NamedOption = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Hexadecimal = New System.Windows.Forms.TextBox
        Me.HexadecimalOption = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RGBACheck = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Avalue = New System.Windows.Forms.NumericUpDown
        Me.Bvalue = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Gvalue = New System.Windows.Forms.NumericUpDown
        Me.Rvalue = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Browse = New System.Windows.Forms.Button
        Me.RGBOption = New System.Windows.Forms.RadioButton
        Me.ColorDialog = New System.Windows.Forms.ColorDialog
        Me.PreView = New System.Windows.Forms.PictureBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Avalue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rvalue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PreView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(144, 210)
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
        'Named
        '
        Me.Named.FormattingEnabled = True
        Me.Named.Items.AddRange(New Object() {"aqua", "black", "blue", "fuchsia", "gray", "green", "lime", "maroon", "navy", "olive", "purple", "red", "silver", "teal", "white", "yellow"})
        Me.Named.Location = New System.Drawing.Point(6, 43)
        Me.Named.Name = "Named"
        Me.Named.Size = New System.Drawing.Size(121, 21)
        Me.Named.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Named)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(136, 73)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Named Color"
        '
        'NamedOption
        '
        Me.NamedOption.AutoSize = True
        Me.NamedOption.Location = New System.Drawing.Point(21, 30)
        Me.NamedOption.Name = "NamedOption"
        Me.NamedOption.Size = New System.Drawing.Size(86, 17)
        Me.NamedOption.TabIndex = 2
        Me.NamedOption.Text = "Named Color"
        Me.NamedOption.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Hexadecimal)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 91)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(136, 71)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Hexadecimal"
        '
        'Hexadecimal
        '
        Me.Hexadecimal.Location = New System.Drawing.Point(6, 43)
        Me.Hexadecimal.Name = "Hexadecimal"
        Me.Hexadecimal.Size = New System.Drawing.Size(121, 20)
        Me.Hexadecimal.TabIndex = 0
        Me.Hexadecimal.Text = "#"
        '
        'HexadecimalOption
        '
        Me.HexadecimalOption.AutoSize = True
        Me.HexadecimalOption.Location = New System.Drawing.Point(21, 109)
        Me.HexadecimalOption.Name = "HexadecimalOption"
        Me.HexadecimalOption.Size = New System.Drawing.Size(86, 17)
        Me.HexadecimalOption.TabIndex = 1
        Me.HexadecimalOption.Text = "Hexadecimal"
        Me.HexadecimalOption.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RGBACheck)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Avalue)
        Me.GroupBox3.Controls.Add(Me.Bvalue)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Gvalue)
        Me.GroupBox3.Controls.Add(Me.Rvalue)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Browse)
        Me.GroupBox3.Location = New System.Drawing.Point(155, 13)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(136, 180)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "RGB/RGBA"
        '
        'RGBACheck
        '
        Me.RGBACheck.AutoSize = True
        Me.RGBACheck.Location = New System.Drawing.Point(9, 121)
        Me.RGBACheck.Name = "RGBACheck"
        Me.RGBACheck.Size = New System.Drawing.Size(56, 17)
        Me.RGBACheck.TabIndex = 10
        Me.RGBACheck.Text = "RGBA"
        Me.RGBACheck.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "A:"
        '
        'Avalue
        '
        Me.Avalue.Enabled = False
        Me.Avalue.Location = New System.Drawing.Point(28, 139)
        Me.Avalue.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Avalue.Name = "Avalue"
        Me.Avalue.Size = New System.Drawing.Size(50, 20)
        Me.Avalue.TabIndex = 8
        '
        'Bvalue
        '
        Me.Bvalue.Location = New System.Drawing.Point(28, 94)
        Me.Bvalue.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Bvalue.Name = "Bvalue"
        Me.Bvalue.Size = New System.Drawing.Size(50, 20)
        Me.Bvalue.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "B:"
        '
        'Gvalue
        '
        Me.Gvalue.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Gvalue.Location = New System.Drawing.Point(28, 68)
        Me.Gvalue.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Gvalue.Name = "Gvalue"
        Me.Gvalue.Size = New System.Drawing.Size(50, 20)
        Me.Gvalue.TabIndex = 5
        '
        'Rvalue
        '
        Me.Rvalue.Location = New System.Drawing.Point(28, 42)
        Me.Rvalue.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.Rvalue.Name = "Rvalue"
        Me.Rvalue.Size = New System.Drawing.Size(50, 20)
        Me.Rvalue.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "G:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(18, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "R:"
        '
        'Browse
        '
        Me.Browse.Location = New System.Drawing.Point(105, 153)
        Me.Browse.Name = "Browse"
        Me.Browse.Size = New System.Drawing.Size(25, 23)
        Me.Browse.TabIndex = 0
        Me.Browse.Text = "..."
        Me.Browse.UseVisualStyleBackColor = True
        '
        'RGBOption
        '
        Me.RGBOption.AutoSize = True
        Me.RGBOption.Location = New System.Drawing.Point(164, 30)
        Me.RGBOption.Name = "RGBOption"
        Me.RGBOption.Size = New System.Drawing.Size(83, 17)
        Me.RGBOption.TabIndex = 4
        Me.RGBOption.Text = "RGB/ARGB"
        Me.RGBOption.UseVisualStyleBackColor = True
        '
        'PreView
        '
        Me.PreView.Location = New System.Drawing.Point(12, 169)
        Me.PreView.Name = "PreView"
        Me.PreView.Size = New System.Drawing.Size(126, 70)
        Me.PreView.TabIndex = 5
        Me.PreView.TabStop = False
        '
        'AdvancedColorDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(302, 251)
        Me.Controls.Add(Me.PreView)
        Me.Controls.Add(Me.RGBOption)
        Me.Controls.Add(Me.HexadecimalOption)
        Me.Controls.Add(Me.NamedOption)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AdvancedColorDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Color"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.Avalue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bvalue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Gvalue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rvalue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PreView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Named As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents HexadecimalOption As System.Windows.Forms.RadioButton
    Friend WithEvents Hexadecimal As System.Windows.Forms.TextBox
    Friend WithEvents NamedOption As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Bvalue As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Gvalue As System.Windows.Forms.NumericUpDown
    Friend WithEvents RGBOption As System.Windows.Forms.RadioButton
    Friend WithEvents Rvalue As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Browse As System.Windows.Forms.Button
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents RGBACheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Avalue As System.Windows.Forms.NumericUpDown
    Friend WithEvents PreView As System.Windows.Forms.PictureBox

End Class
