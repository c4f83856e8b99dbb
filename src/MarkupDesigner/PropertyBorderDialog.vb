Imports System.ComponentModel

''' <summary>
''' Property-grid editor that opens BorderDialog modally and hands the border text back to the grid.
''' </summary>
Public Class PropertyBorderDialog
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

        Using dlg As New BorderDialog

            ' Prefilled so the dialog opens on the current border.
            dlg.Ret.Text = value

            ' Display the dialog- if the user clicks OK,
            ' return the border they chose.
            If svc.ShowDialog(dlg) = System.Windows.Forms.DialogResult.OK Then
                ' Cancel or close returns the original object untouched, so the grid sees no change.
                Return dlg.Ret.Text
            Else
                ' Otherwise, return the original value.
                Return value
            End If
        End Using
    End Function

End Class
