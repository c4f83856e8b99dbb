<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FontDialog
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
        Me.Fonts = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ColorBrowse = New System.Windows.Forms.Button
        Me.pxColor = New System.Windows.Forms.PictureBox
        Me.ColorDialog = New System.Windows.Forms.ColorDialog
        Me.emSize = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Ende = New System.Windows.Forms.MaskedTextBox
        Me.Begin = New System.Windows.Forms.MaskedTextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.pxColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.emSize, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(167, 143)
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
        'Fonts
        '
        Me.Fonts.FormattingEnabled = True
        Me.Fonts.Location = New System.Drawing.Point(12, 12)
        Me.Fonts.Name = "Fonts"
        Me.Fonts.Size = New System.Drawing.Size(146, 160)
        Me.Fonts.Sorted = True
        Me.Fonts.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(165, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Color:"
        '
        'ColorBrowse
        '
        Me.ColorBrowse.Location = New System.Drawing.Point(256, 12)
        Me.ColorBrowse.Name = "ColorBrowse"
        Me.ColorBrowse.Size = New System.Drawing.Size(27, 23)
        Me.ColorBrowse.TabIndex = 3
        Me.ColorBrowse.Text = "..."
        Me.ColorBrowse.UseVisualStyleBackColor = True
        '
        'pxColor
        '
        Me.pxColor.BackColor = System.Drawing.Color.White
        Me.pxColor.Location = New System.Drawing.Point(217, 13)
        Me.pxColor.Name = "pxColor"
        Me.pxColor.Size = New System.Drawing.Size(33, 22)
        Me.pxColor.TabIndex = 4
        Me.pxColor.TabStop = False
        '
        'emSize
        '
        Me.emSize.Location = New System.Drawing.Point(217, 42)
        Me.emSize.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.emSize.Name = "emSize"
        Me.emSize.Size = New System.Drawing.Size(66, 20)
        Me.emSize.TabIndex = 5
        Me.emSize.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(165, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Size (px):"
        '
        'Ende
        '
        Me.Ende.Location = New System.Drawing.Point(208, 97)
        Me.Ende.Mask = "00:00:00:00"
        Me.Ende.Name = "Ende"
        Me.Ende.Size = New System.Drawing.Size(102, 20)
        Me.Ende.TabIndex = 10
        '
        'Begin
        '
        Me.Begin.Location = New System.Drawing.Point(208, 71)
        Me.Begin.Mask = "00:00:00:00"
        Me.Begin.Name = "Begin"
        Me.Begin.Size = New System.Drawing.Size(102, 20)
        Me.Begin.TabIndex = 9
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(165, 100)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 13)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "End:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(165, 74)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(37, 13)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Begin:"
        '
        'FontDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(325, 184)
        Me.Controls.Add(Me.Ende)
        Me.Controls.Add(Me.Begin)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.emSize)
        Me.Controls.Add(Me.pxColor)
        Me.Controls.Add(Me.ColorBrowse)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Fonts)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FontDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Choose Font"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.pxColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.emSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Fonts As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColorBrowse As System.Windows.Forms.Button
    Friend WithEvents pxColor As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents emSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ende As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Begin As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
