''' <summary>
''' Drives the main window through its buttons and grid. A new document holds only the styling node.
''' Add puts the chosen element under the selected node, or at the top level if none is selected,
''' and shows it in the grid; Delete and New change the tree.
''' </summary>
Public Class FormTests
    Inherits MainWindowTest

    <Fact>
    Public Sub StartsWithStylingNodeAndAddPutsTheChosenElementInTreeAndGrid()
        Open()
        Assert.Equal(1, Window.Editor.Nodes.Count)
        Assert.Same(Window.Styles, Window.Editor.Nodes(0))
        Assert.IsType(Of styling)(Window.Styles.Tag)

        Window.Editor.SelectedNode = Nothing
        Dim Node = Add("button")
        Assert.IsType(Of button)(Node.Tag)
        Assert.Null(Node.Parent)
        ' The grid edits the same element object that is stored in the node's Tag.
        Assert.Same(Node.Tag, Window.Grid.SelectedObject)

        Dim Child = Add("span")
        ' The button is still selected after being added, so the span goes under it.
        Assert.Same(Node, Child.Parent)
    End Sub

    <Fact>
    Public Sub GridEditRefreshesTheNodeText()
        Open()
        Dim Node = Add("button")
        Assert.Equal("button", Node.Text)
        CType(Node.Tag, button).id = "b1"
        ' The grid raises PropertyValueChanged once it has set a value.
        Window.Grid.GetType.GetMethod("OnPropertyValueChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Window.Grid, New Object() {New System.Windows.Forms.PropertyValueChangedEventArgs(Window.Grid.SelectedGridItem, Nothing)})
        Assert.Equal("button b1", Node.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheElementWithItsChildrenButNotStylingAndNewEmptiesTheDocument()
        Open()
        Window.Editor.SelectedNode = Window.Styles
        Window.DeleteButton.PerformClick()
        ' Deleting the styling node leaves it in place as the first node.
        Assert.Same(Window.Styles, Window.Editor.Nodes(0))

        Window.Editor.SelectedNode = Nothing
        Dim Parent = Add("button")
        Add("span")
        Window.Editor.SelectedNode = Parent
        Window.DeleteButton.PerformClick()
        ' Removing the button removes its span too, leaving only styling.
        Assert.Equal(1, Window.Editor.Nodes.Count)

        Window.Editor.SelectedNode = Window.Styles
        Dim Nested = Add("style")
        Window.Editor.SelectedNode = Nothing
        Add("span")
        Window.Editor.SelectedNode = Nested
        ' New works even with a nested style selected; it empties styling and puts a new styling
        ' object first.
        Window.NewButton.PerformClick()
        Assert.Equal(1, Window.Editor.Nodes.Count)
        Assert.Equal(0, Window.Styles.Nodes.Count)
        Assert.IsType(Of styling)(Window.Editor.Nodes(0).Tag)
        Dim Root = Add("button")
        ' After New, the next element added goes in at the top level, right after styling.
        Assert.Same(Window.Editor.Nodes(1), Root)
    End Sub

    <Fact>
    Public Sub NewParamValueReadsFalseAndKeepsTrue()
        Open()
        Dim Element = CType(Add("param").Tag, param)
        ' A new param's value reads False until it is set.
        Assert.False(Element.value)
        Element.value = True
        Assert.True(Element.value)
    End Sub
End Class
