Imports System.IO
Public Class FontDialog
    Public Color As Drawing.Color
    Public FontPath As String
    Public Font As Drawing.Font
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Color = pxColor.BackColor
        FontPath = Environment.GetFolderPath(Environment.SpecialFolder.Fonts) & "\" & Fonts.SelectedItem
        Dim FamilyName As String
        ' The family name is read from the chosen file, since a file name such as
        ' "DejaVuSerif-Bold.ttf" need not match it. The size is in pixels, at least 1.
        Using FontFile As New Drawing.Text.PrivateFontCollection
            FontFile.AddFontFile(FontPath)
            FamilyName = FontFile.Families(0).Name
        End Using
        Font = New Font(FamilyName, Convert.ToSingle(emSize.Value), FontStyle.Regular, GraphicsUnit.Pixel)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FontDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim files As String() = System.IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.Fonts))
        For Each file As String In files
            ' Only files with the .ttf extension, in any case, are listed.
            If Path.GetExtension(file).ToLower = ".ttf" Then
                Fonts.Items.Add(Path.GetFileName(file))
            End If
        Next
        Fonts.SelectedIndex = 0
    End Sub

    Private Sub ColorBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorBrowse.Click
        With ColorDialog
            ' The picker always opens on white; cancelling it keeps the colour chosen before.
            .Color = Drawing.Color.White
            If .ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        End With
        pxColor.BackColor = ColorDialog.Color
    End Sub
End Class
