''' <summary>
''' Composes a border setting in Ret from the width, unit, style and colour, separated by spaces.
''' Each handler rebuilds Ret from the controls and the chosen colour rather than editing the
''' existing text.
''' </summary>
Public Class BorderDialog

    Private BorderColor As String

    '*****************************************************************************************************

    'OK BUTTON HANDLER ******************************************************************

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        'This button returns an OK dialog result to the application, closing the dialog.
        DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    '*****************************************************************************************************

    'CANCEL BUTTON HANDLER ******************************************************************

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        'This button returns a Cancel dialog result to the application, closing the dialog.
        DialogResult = DialogResult.Cancel
        ' Pressing Esc also ends up here, because Cancel_Button is the form's CancelButton.
        Me.Close()

    End Sub

    '*****************************************************************************************************

    'BROWSE BUTTON HANDLER  ******************************************************************

    Private Sub Browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse.Click
        Using dlg As New AdvancedColorDialog

            ' Any result other than Cancel is taken as acceptance.
            If dlg.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                ColorImg.BackColor = dlg.PreView.BackColor
                ' The colour's text is kept, so changing the width, unit or style afterwards keeps it.
                ' For example, width 2, unit "px", style "solid" and colour "red" give "2px solid red".
                BorderColor = dlg.Color
                Ret.Text = Thick.Value & Kind.Text & " " & Style.Text & " " & dlg.Color
            End If
        End Using

    End Sub

    '*****************************************************************************************************

    'STYLE SELECTED INDEX CHANGED HANDLER  ******************************************************************

    Private Sub Style_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Style.SelectedIndexChanged

        'Updates the return text property according to the new value.
        Ret.Text = Trim(Thick.Value & Kind.Text & " " & Style.Text & " " & BorderColor)


    End Sub

    '*****************************************************************************************************

    'KIND SELECTED INDEX CHANGED HANDLER  ******************************************************************

    Private Sub Kind_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kind.SelectedIndexChanged

        'Updates the return text property according to the new value.
        Ret.Text = Trim(Thick.Value & Kind.Text & " " & Style.Text & " " & BorderColor)


    End Sub

    '*****************************************************************************************************

    'THICK VALUE CHANGED HANDLER ******************************************************************
    Private Sub Thick_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Thick.ValueChanged

        'Updates the return text property according to the new value.
        Ret.Text = Trim(Thick.Value & Kind.Text & " " & Style.Text & " " & BorderColor)

    End Sub

End Class
