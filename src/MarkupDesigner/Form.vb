''' <summary>
''' The main window. Editor holds the document as a tree whose nodes carry one element object each
''' in Tag; Grid edits the selected one, and Dropper is the hidden list that drop-down getters fill.
''' </summary>
Public Class Form
    Public Styles As TreeNode
    Public ProjectDirectory As String = CurDir()

    ''' <summary>
    ''' The content entered for each node of the document.
    ''' </summary>
    Private Contents As New Dictionary(Of TreeNode, String)

    Public Sub New()
        InitializeComponent()
        ElementList.SelectedIndex = 0
        NewDocument()
    End Sub

    ''' <summary>
    ''' Empties the document; only the styling node remains.
    ''' </summary>
    Private Sub NewDocument()
        Editor.SelectedNode = Nothing
        Editor.Nodes.Clear()
        Contents.Clear()
        Grid.SelectedObject = Nothing
        Styles = AddElement(Editor.Nodes, New styling)
    End Sub

    Private Function AddElement(ByVal Nodes As TreeNodeCollection, ByVal Element As Object) As TreeNode
        Dim Node As TreeNode = Nodes.Add(Element.GetType.Name)
        Node.Tag = Element
        ShowNode(Node)
        Return Node
    End Function

    ''' <summary>
    ''' The node's text is the class name, followed by the id once it is set and the content once
    ''' it is entered.
    ''' </summary>
    Private Sub ShowNode(ByVal Node As TreeNode)
        Dim id As String = ReadAttribute(Node.Tag, "id")
        Node.Text = Node.Tag.GetType.Name & If(String.IsNullOrEmpty(id), "", " " & id) & If(Contents.ContainsKey(Node), ": " & Contents(Node), "")
    End Sub

    ''' <summary>
    ''' An element's property by name whatever its case; Nothing when the element lacks it.
    ''' </summary>
    Private Function Attribute(ByVal Element As Object, ByVal Name As String) As Reflection.PropertyInfo
        Return Element.GetType.GetProperty(Name, Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
    End Function

    Private Function ReadAttribute(ByVal Element As Object, ByVal Name As String) As String
        Dim Prop As Reflection.PropertyInfo = Attribute(Element, Name)
        If Prop Is Nothing Then Return Nothing
        Return CStr(Prop.GetValue(Element, Nothing))
    End Function

    ''' <summary>
    ''' Sets the property when the element has it; other elements are left as they are.
    ''' </summary>
    Private Sub WriteAttribute(ByVal Element As Object, ByVal Name As String, ByVal Value As String)
        Dim Prop As Reflection.PropertyInfo = Attribute(Element, Name)
        If Prop IsNot Nothing Then Prop.SetValue(Element, Value, Nothing)
    End Sub

    Private Function AllNodes(ByVal Nodes As TreeNodeCollection) As List(Of TreeNode)
        Dim Found As New List(Of TreeNode)
        For Each Node As TreeNode In Nodes
            Found.Add(Node)
            Found.AddRange(AllNodes(Node.Nodes))
        Next
        Return Found
    End Function

    Private Sub AddIds(ByVal Nodes As TreeNodeCollection, ByVal List As ComboBox)
        For Each Node As TreeNode In AllNodes(Nodes)
            Dim id As String = ReadAttribute(Node.Tag, "id")
            If Not String.IsNullOrEmpty(id) Then List.Items.Add(id)
        Next
    End Sub

    ''' <summary>
    ''' Adds the id of every element in the tree whose id is set.
    ''' </summary>
    Public Sub GetObjectsList(ByVal Editor As TreeView, ByVal List As ComboBox)
        AddIds(Editor.Nodes, List)
    End Sub

    ''' <summary>
    ''' Adds each class name used by the tree's elements, once.
    ''' </summary>
    Public Sub GetObjectsClass(ByVal Editor As TreeView, ByVal List As ComboBox)
        For Each Node As TreeNode In AllNodes(Editor.Nodes)
            Dim Classes As String = ReadAttribute(Node.Tag, "_class")
            If Classes Is Nothing Then Continue For
            For Each Name As String In Classes.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                If Not List.Items.Contains(Name) Then List.Items.Add(Name)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Adds the id of each style element under Styles.
    ''' </summary>
    Public Sub GetObjectStyles(ByVal Styles As TreeNode, ByVal List As ComboBox)
        For Each Node As TreeNode In AllNodes(Styles.Nodes)
            If TypeOf Node.Tag Is style AndAlso Not String.IsNullOrEmpty(CType(Node.Tag, style).id) Then List.Items.Add(CType(Node.Tag, style).id)
        Next
    End Sub

    ''' <summary>
    ''' Adds the ids of the elements under the selected node.
    ''' </summary>
    Public Sub GetObjectsUse(ByVal List As ComboBox)
        If Editor.SelectedNode IsNot Nothing Then AddIds(Editor.SelectedNode.Nodes, List)
    End Sub

    Private Sub Editor_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs) Handles Editor.AfterSelect
        Grid.SelectedObject = e.Node.Tag
    End Sub

    Private Sub Grid_PropertyValueChanged(ByVal s As Object, ByVal e As PropertyValueChangedEventArgs) Handles Grid.PropertyValueChanged
        If Editor.SelectedNode IsNot Nothing Then ShowNode(Editor.SelectedNode)
    End Sub

    Private Sub NewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewButton.Click
        NewDocument()
    End Sub

    ''' <summary>
    ''' Removes the selected element with its children; the styling node stays.
    ''' </summary>
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        If Editor.SelectedNode Is Nothing OrElse Editor.SelectedNode Is Styles Then Exit Sub
        Editor.SelectedNode.Remove()
        Grid.SelectedObject = If(Editor.SelectedNode Is Nothing, Nothing, Editor.SelectedNode.Tag)
    End Sub

    ''' <summary>
    ''' Creates the chosen class under the selected node, or at the root when none is selected.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        Dim Element As Object = Activator.CreateInstance(GetType(Form).Assembly.GetType("Markup_Designer." & ElementList.Text))
        Dim Node As TreeNode = AddElement(If(Editor.SelectedNode Is Nothing, Editor.Nodes, Editor.SelectedNode.Nodes), Element)
        Editor.SelectedNode = Node
        Grid.SelectedObject = Element
    End Sub

    ''' <summary>
    ''' Opens Contentinput on the selected element's content; OK keeps the text with its node.
    ''' </summary>
    Private Sub ContentButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentButton.Click
        If Editor.SelectedNode Is Nothing Then Exit Sub
        Using dlg As New Contentinput
            If Contents.ContainsKey(Editor.SelectedNode) Then dlg.Content = Contents(Editor.SelectedNode)
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Contents(Editor.SelectedNode) = dlg.Content
            ShowNode(Editor.SelectedNode)
        End Using
    End Sub

    ''' <summary>
    ''' Opens FontDialog; OK sets font, size, colour and the filled-in times on the selected element,
    ''' as far as it has them.
    ''' </summary>
    Private Sub FontButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontButton.Click
        If Editor.SelectedNode Is Nothing Then Exit Sub
        Using dlg As New FontDialog
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            Dim Element As Object = Editor.SelectedNode.Tag
            WriteAttribute(Element, "font", dlg.FontPath)
            WriteAttribute(Element, "fontSize", dlg.emSize.Value & "px")
            WriteAttribute(Element, "color", "rgb(" & dlg.Color.R & "," & dlg.Color.G & "," & dlg.Color.B & ")")
            If dlg.Begin.MaskCompleted Then WriteAttribute(Element, "begin", dlg.Begin.Text)
            If dlg.Ende.MaskCompleted Then
                WriteAttribute(Element, "End", dlg.Ende.Text)
                WriteAttribute(Element, "EndTime", dlg.Ende.Text)
            End If
            Grid.Refresh()
        End Using
    End Sub
End Class
