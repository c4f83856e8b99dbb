Imports System.ComponentModel

''' <summary>
''' Property-grid editor that opens AdvancedColorDialog modally; colours travel as strings both
''' ways.
''' </summary>
Public Class PropertyColorDialog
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

        Using dlg As New AdvancedColorDialog
            ' The grid passes an Object, so it is converted to a string before the dialog shows it.
            dlg.Color = CStr(value)

            ' Display the dialog- if the user clicks OK,
            ' return the color they chose. 
            If svc.ShowDialog(dlg) = System.Windows.Forms.DialogResult.OK Then
                ' Only an OK result replaces the value; cancelling leaves the grid's value as it was.
                Return dlg.Color
            Else
                ' Otherwise, return the original color.
                Return value
            End If
        End Using
    End Function

End Class
