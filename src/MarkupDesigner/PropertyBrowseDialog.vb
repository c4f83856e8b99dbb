Imports System.ComponentModel

''' <summary>
''' Property-grid editor that opens BrowseDialog modally to pick a file name.
''' </summary>
Public Class PropertyBrowseDialog
    Inherits Drawing.Design.UITypeEditor

    Sub New()
        MyBase.New()
    End Sub

    Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As Drawing.Design.UITypeEditorEditStyle

        Return System.Drawing.Design.UITypeEditorEditStyle.Modal

    End Function

    Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object

        ' Find the Windows Form Editor Service.
        Dim svc As System.Windows.Forms.Design.IWindowsFormsEditorService = _
            CType(provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService)), System.Windows.Forms.Design.IWindowsFormsEditorService)

        'Bail if we didn't get anything.
        If svc Is Nothing Then Return value

        Using dlg As New BrowseDialog

            ' Prefilled with the current file name so the user edits it rather than starting blank.
            dlg.txtFilename.Text = value

            ' Display the dialog- if the user clicks OK,
            ' return the file they chose.
            If svc.ShowDialog(dlg) = System.Windows.Forms.DialogResult.OK Then
                ' Only an OK result replaces the value; any other result keeps the original object.
                Return dlg.txtFilename.Text
            Else
                ' Otherwise, return the original value.
                Return value
            End If
        End Using
    End Function

End Class
