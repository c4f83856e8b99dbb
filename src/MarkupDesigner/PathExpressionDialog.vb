' Builds a path expression in SelectControl from a radio choice of type, id or class, an item
' picked in [Control], and an optional attribute test from EventProperty and Value. The radio
' handlers refill [Control], and the selection and text handlers rewrite SelectControl.
' PropertyPathExpressionDialog shows this dialog modally from a property grid. On OK it returns
' SelectControl's text; otherwise it returns the unchanged value.
Imports System.ComponentModel

Public Class PathExpressionDialog

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Replaces SelectControl's text with only the base expression, which drops any attribute test
    ''' added earlier. With Type checked and "Button" picked the result is "//button"; with id
    ''' checked and "main" it is "id('main')". If no radio is checked, the text is left alone.
    ''' </summary>
    Private Sub Control_SelectedIndexChanged(sender As Object, e As EventArgs) Handles [Control].SelectedIndexChanged
        If TypeRadio.Checked Then
            SelectControl.Text = "//" & [Control].Text.ToLower
            Exit Sub
        End If
        If idRadio.Checked Then
            SelectControl.Text = "id('" & [Control].Text & "')"
            Exit Sub
        End If
        If classRadio.Checked Then
            SelectControl.Text = "class('" & [Control].Text & "')"
            Exit Sub
        End If

    End Sub

    Private Sub EventProperty_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EventProperty.SelectedIndexChanged
        If TypeRadio.Checked Then
            SelectControl.Text = "//" & [Control].Text.ToLower
        ElseIf idRadio.Checked Then
            SelectControl.Text = "id('" & [Control].Text & "')"
        ElseIf classRadio.Checked Then
            SelectControl.Text = "class('" & [Control].Text & "')"
        End If

        SelectControl.Text = SelectControl.Text.Split("["c)(0) & "[@" & EventProperty.Text & "='" & Value.Text & "']"
    End Sub

    ''' <summary>
    ''' Uses the same logic as the EventProperty handler, so typing in Value updates the attribute
    ''' test as each character changes.
    ''' </summary>
    Private Sub Value_TextChanged(sender As Object, e As EventArgs) Handles Value.TextChanged
        If TypeRadio.Checked Then
            SelectControl.Text = "//" & [Control].Text.ToLower
        ElseIf idRadio.Checked Then
            SelectControl.Text = "id('" & [Control].Text & "')"
        ElseIf classRadio.Checked Then
            SelectControl.Text = "class('" & [Control].Text & "')"
        End If
        SelectControl.Text = SelectControl.Text.Split("["c)(0) & "[@" & EventProperty.Text & "='" & Value.Text & "']"

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a radio is unchecked, so only the newly checked radio refills
    ''' [Control].
    ''' </summary>
    Private Sub idRadio_CheckedChanged(sender As Object, e As EventArgs) Handles idRadio.CheckedChanged
        If idRadio.Checked Then
            With [Control].Items
                .Clear()
                Form.GetObjectsList(Form.Editor, [Control])
            End With

        End If
    End Sub

    Private Sub classRadio_CheckedChanged(sender As Object, e As EventArgs) Handles classRadio.CheckedChanged
        If classRadio.Checked Then
            With [Control].Items
                .Clear()
                Form.GetObjectsClass(Form.Editor, [Control])
            End With

        End If
    End Sub

    ''' <summary>
    ''' Gives a fixed three-item list; the Type expression lowercases the pick, so "Div" becomes
    ''' "//div".
    ''' </summary>
    Private Sub TypeRadio_CheckedChanged(sender As Object, e As EventArgs) Handles TypeRadio.CheckedChanged
        If TypeRadio.Checked Then
            With [Control].Items
                .Clear()
                .Add("Div")
                .Add("Button")
                .Add("add code")
            End With
        End If
    End Sub
End Class

Public Class PropertyPathExpressionDialog
    Inherits Drawing.Design.UITypeEditor

    Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Modal style makes the property grid show an ellipsis button that opens EditValue.
    ''' </summary>
    Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As Drawing.Design.UITypeEditorEditStyle

        Return System.Drawing.Design.UITypeEditorEditStyle.Modal

    End Function

    Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object

        ' Find the Windows Form Editor Service.
        Dim svc As System.Windows.Forms.Design.IWindowsFormsEditorService = _
            CType(provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService)), System.Windows.Forms.Design.IWindowsFormsEditorService)

        'Bail if we didn't get anything.
        If svc Is Nothing Then Return value

        ' The current value is not passed into the dialog. SelectControl.Text is read before Using
        ' disposes the dialog.
        Using dlg As New PathExpressionDialog

            ' Display the dialog- if the user clicks OK,
            ' return the path expression they built.
            If svc.ShowDialog(dlg) = System.Windows.Forms.DialogResult.OK Then
                Return dlg.SelectControl.Text
            Else
                ' Otherwise, return the original value.
                Return value
            End If
        End Using
    End Function

End Class
