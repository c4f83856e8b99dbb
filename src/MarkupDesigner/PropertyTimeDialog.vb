Imports System.ComponentModel

''' <summary>
''' Property-grid editor that opens TimeDialog modally; times travel as hh:mm:ss:ff text.
''' </summary>
Public Class PropertyTimeDialog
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

        Using dlg As New TimeDialog
            ' A new element's time is Nothing, which the masked box does not take.
            dlg.Time.Text = Convert.ToString(value)

            ' Display the dialog- if the user clicks OK,
            ' return the time they entered.
            If svc.ShowDialog(dlg) = System.Windows.Forms.DialogResult.OK Then
                Return dlg.Time.Text
            Else
                ' Otherwise, return the original value.
                Return value
            End If
        End Using
    End Function

End Class
