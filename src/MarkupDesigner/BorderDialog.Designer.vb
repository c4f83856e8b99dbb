<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BorderDialog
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
        Me.Thick = New System.Windows.Forms.NumericUpDown
        Me.Kind = New System.Windows.Forms.ComboBox
        Me.Ret = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Style = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ColorImg = New System.Windows.Forms.PictureBox
        Me.Browse = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.Thick, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorImg, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(177, 83)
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
        'Thick
        '
        Me.Thick.Location = New System.Drawing.Point(13, 29)
        Me.Thick.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.Thick.Name = "Thick"
        Me.Thick.Size = New System.Drawing.Size(72, 20)
        Me.Thick.TabIndex = 1
        '
        'Kind
        '
        Me.Kind.FormattingEnabled = True
        Me.Kind.Items.AddRange(New Object() {"px", "em"})
        Me.Kind.Location = New System.Drawing.Point(91, 29)
        Me.Kind.Name = "Kind"
        Me.Kind.Size = New System.Drawing.Size(60, 21)
        Me.Kind.TabIndex = 2
        '
        'Ret
        '
        Me.Ret.Location = New System.Drawing.Point(12, 55)
        Me.Ret.Name = "Ret"
        Me.Ret.Size = New System.Drawing.Size(315, 20)
        Me.Ret.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Border Width:"
        '
        'Style
        '
        Me.Style.FormattingEnabled = True
        Me.Style.Items.AddRange(New Object() {"none", "hidden", "solid"})
        Me.Style.Location = New System.Drawing.Point(158, 28)
        Me.Style.Name = "Style"
        Me.Style.Size = New System.Drawing.Size(94, 21)
        Me.Style.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(157, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Border Style:"
        '
        'ColorImg
        '
        Me.ColorImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ColorImg.Location = New System.Drawing.Point(258, 29)
        Me.ColorImg.Name = "ColorImg"
        Me.ColorImg.Size = New System.Drawing.Size(36, 21)
        Me.ColorImg.TabIndex = 7
        Me.ColorImg.TabStop = False
        '
        'Browse
        '
        Me.Browse.Location = New System.Drawing.Point(301, 28)
        Me.Browse.Name = "Browse"
        Me.Browse.Size = New System.Drawing.Size(26, 23)
        Me.Browse.TabIndex = 8
        Me.Browse.Text = "..."
        Me.Browse.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(258, 13)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Color:"
        '
        'BorderDialog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(335, 124)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Browse)
        Me.Controls.Add(Me.ColorImg)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Style)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Ret)
        Me.Controls.Add(Me.Kind)
        Me.Controls.Add(Me.Thick)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BorderDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Border"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.Thick, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Thick As System.Windows.Forms.NumericUpDown
    Friend WithEvents Kind As System.Windows.Forms.ComboBox
    Friend WithEvents Ret As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Style As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColorImg As System.Windows.Forms.PictureBox
    Friend WithEvents Browse As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
