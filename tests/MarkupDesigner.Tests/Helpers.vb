Imports System.Windows.Forms.Design

''' <summary>
''' Stands in for the property grid's editor service: it shows the editor's dialog or drop-down
''' control, lets the test act on it as a user would, and reports how the dialog ended.
''' </summary>
Public Class FakeEditorService
    Implements IServiceProvider, IWindowsFormsEditorService

    Private ReadOnly Act As Action(Of System.Windows.Forms.Control)

    Public Sub New(ByVal Act As Action(Of System.Windows.Forms.Control))
        Me.Act = Act
    End Sub

    Public Function GetService(ByVal serviceType As Type) As Object Implements IServiceProvider.GetService
        Return If(serviceType Is GetType(IWindowsFormsEditorService), Me, Nothing)
    End Function

    Public Function ShowDialog(ByVal dialog As System.Windows.Forms.Form) As System.Windows.Forms.DialogResult Implements IWindowsFormsEditorService.ShowDialog
        dialog.Show()
        Act(dialog)
        Return dialog.DialogResult
    End Function

    Public Sub DropDownControl(ByVal control As System.Windows.Forms.Control) Implements IWindowsFormsEditorService.DropDownControl
        Act(control)
    End Sub

    Public Sub CloseDropDown() Implements IWindowsFormsEditorService.CloseDropDown
    End Sub
End Class

''' <summary>
''' Base of the tests that work in the program's own main window, the instance that the element
''' classes reach as Form. Each test gets it shown with a new document and disposes it at the end.
''' </summary>
Public MustInherit Class MainWindowTest
    Implements IDisposable

    Protected Window As Markup_Designer.Form

    Protected Function Open() As Markup_Designer.Form
        Window = Markup_Designer.My.MyProject.Forms.Form
        Window.Show()
        Window.NewButton.PerformClick()
        Return Window
    End Function

    ''' <summary>
    ''' Adds an element of the named class under the selected node, as the Add button does.
    ''' </summary>
    Protected Function Add(ByVal ClassName As String) As System.Windows.Forms.TreeNode
        Window.ElementList.SelectedItem = ClassName
        Window.AddButton.PerformClick()
        Return Window.Editor.SelectedNode
    End Function

    ''' <summary>
    ''' Once a dialog of type T is open, answers it as a user would, from inside its modal loop.
    ''' </summary>
    Protected Sub Answer(Of T As System.Windows.Forms.Form)(ByVal Act As Action(Of T))
        Dim Handler As EventHandler = Nothing
        Handler = Sub(sender, e)
                      Dim Dialog = System.Windows.Forms.Application.OpenForms.OfType(Of T).FirstOrDefault(Function(Open) Open.Visible)
                      If Dialog Is Nothing Then Exit Sub
                      RemoveHandler System.Windows.Forms.Application.Idle, Handler
                      Act(Dialog)
                  End Sub
        AddHandler System.Windows.Forms.Application.Idle, Handler
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Window IsNot Nothing Then Window.Dispose()
    End Sub
End Class
