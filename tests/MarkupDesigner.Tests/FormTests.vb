Public Class FormTests

    <Fact>
    Public Sub StartsWithStylingNodeAndAddPutsTheChosenElementInTreeAndGrid()
        Dim Window = MainWindow.Open()
        Assert.Equal(1, Window.Editor.Nodes.Count)
        Assert.Same(Window.Styles, Window.Editor.Nodes(0))
        Assert.IsType(Of styling)(Window.Styles.Tag)

        Window.Editor.SelectedNode = Nothing
        Dim Node = MainWindow.Add(Window, "button")
        Assert.IsType(Of button)(Node.Tag)
        Assert.Null(Node.Parent)
        Assert.Same(Node.Tag, Window.Grid.SelectedObject)

        Dim Child = MainWindow.Add(Window, "span")
        Assert.Same(Node, Child.Parent)
    End Sub

    <Fact>
    Public Sub GridEditRefreshesTheNodeText()
        Dim Window = MainWindow.Open()
        Dim Node = MainWindow.Add(Window, "button")
        Assert.Equal("button", Node.Text)
        CType(Node.Tag, button).id = "b1"
        ' The grid raises PropertyValueChanged once it has set a value.
        Window.Grid.GetType.GetMethod("OnPropertyValueChanged", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Window.Grid, New Object() {New System.Windows.Forms.PropertyValueChangedEventArgs(Window.Grid.SelectedGridItem, Nothing)})
        Assert.Equal("button b1", Node.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheElementWithItsChildrenButNotStylingAndNewEmptiesTheDocument()
        Dim Window = MainWindow.Open()
        Window.Editor.SelectedNode = Window.Styles
        Window.DeleteButton.PerformClick()
        Assert.Same(Window.Styles, Window.Editor.Nodes(0))

        Window.Editor.SelectedNode = Nothing
        Dim Parent = MainWindow.Add(Window, "button")
        MainWindow.Add(Window, "span")
        Window.Editor.SelectedNode = Parent
        Window.DeleteButton.PerformClick()
        Assert.Equal(1, Window.Editor.Nodes.Count)

        Window.Editor.SelectedNode = Window.Styles
        MainWindow.Add(Window, "style")
        Window.Editor.SelectedNode = Nothing
        MainWindow.Add(Window, "span")
        Window.NewButton.PerformClick()
        Assert.Equal(1, Window.Editor.Nodes.Count)
        Assert.Equal(0, Window.Styles.Nodes.Count)
        Assert.IsType(Of styling)(Window.Editor.Nodes(0).Tag)
    End Sub
End Class
