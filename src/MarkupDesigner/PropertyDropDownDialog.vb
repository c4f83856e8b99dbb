Imports System.ComponentModel

''' <summary>
''' Property-grid editor that drops down a list of the items in Form.Dropper, which the getter of
''' the property being edited has just filled.
''' </summary>
Public Class PropertyDropDownDialog
    Inherits Drawing.Design.UITypeEditor

    Sub New()
        MyBase.New()
    End Sub

    Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As Drawing.Design.UITypeEditorEditStyle

        Return System.Drawing.Design.UITypeEditorEditStyle.DropDown

    End Function

    Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object

        ' Find the Windows Form Editor Service.
        Dim svc As System.Windows.Forms.Design.IWindowsFormsEditorService = _
            CType(provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService)), System.Windows.Forms.Design.IWindowsFormsEditorService)

        'Bail if we didn't get anything.
        If svc Is Nothing Then Return value

        Dim List As New ListBox
        For Each Item As Object In Form.Dropper.Items
            List.Items.Add(Item)
        Next
        ' A click picks an item and closes the drop-down.
        AddHandler List.Click, Sub() svc.CloseDropDown()
        svc.DropDownControl(List)

        ' Closing without a pick keeps the value.
        If List.SelectedItem Is Nothing Then Return value
        Return List.SelectedItem
    End Function

End Class
