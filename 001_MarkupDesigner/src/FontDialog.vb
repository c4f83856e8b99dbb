Imports System.IO
Public Class FontDialog
    Public Color As Drawing.Color
    Public FontPath As String
    Public Font As Drawing.Font
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Color = pxColor.BackColor
        FontPath = Environment.GetFolderPath(Environment.SpecialFolder.Fonts) & "\" & Fonts.SelectedItem
        Dim superfont As String = CType(Fonts.SelectedItem, String)
        ' The family name is the file name before its first dot, so "arial.ttf" gives "arial". The
        ' size is in pixels, at least 1.
        Font = New Font(superfont.Split("."c)(0), Convert.ToSingle(emSize.Value), FontStyle.Regular, GraphicsUnit.Pixel)
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FontDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim files As String() = System.IO.Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.Fonts))
        For Each file As String In files
            ' Only files whose extension is exactly lowercase .ttf are listed.
            If Path.GetExtension(file) = ".ttf" Then
                Fonts.Items.Add(Path.GetFileName(file))
            End If
        Next
        Fonts.SelectedIndex = 0
    End Sub

    Private Sub ColorBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorBrowse.Click
        With ColorDialog
            ' The picker always opens on white, and its colour is copied back even after cancel.
            .Color = Drawing.Color.White
            .ShowDialog()
        End With
        pxColor.BackColor = ColorDialog.Color
    End Sub
End Class
