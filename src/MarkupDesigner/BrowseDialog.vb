Imports System.IO
Public Class BrowseDialog
    ''' <summary>
    ''' Project folder shown in the tree, copied on each load from the main form's ProjectDirectory.
    ''' </summary>
    Public ProjectDirectory As String
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Browse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProjectDirectory = My.Forms.Form.ProjectDirectory
        ' Clearing the root's children first keeps a reopened dialog from listing every folder
        ' twice.
        Explorer.Nodes("dvddisc").Nodes.Clear()
        Explorer.Nodes("dvddisc").Text = "dvddisc ('" & ProjectDirectory & "')"
        ' The ADV_OBJ folder is created if it is missing, so it always appears in the tree.
        If Not Directory.Exists(ProjectDirectory & "\ADV_OBJ") Then
            Directory.CreateDirectory(ProjectDirectory & "\ADV_OBJ")
        End If
        FillDirectories(Explorer.Nodes("dvddisc"), ProjectDirectory)
    End Sub

    ''' <summary>
    ''' Recurses depth-first and adds files under each subfolder's node, so files lying directly in
    ''' the folder passed at the top level are not listed.
    ''' </summary>
    Private Function FillDirectories(ByVal TreeNode As TreeNode, ByVal DirectoryPath As String) As Boolean
        Dim Dirs As String() = Directory.GetDirectories(DirectoryPath)
        Dim Files As String()
        For Each Dir As String In Dirs
            Dim newNode As TreeNode
            ' The last segment after either slash kind becomes the node's key and text, so
            ' "C:\proj\ADV_OBJ" gives "ADV_OBJ".
            Dim Parts() As String = Dir.Split("\"c, "/"c)
            newNode = TreeNode.Nodes.Add(Parts(Parts.Length - 1), Parts(Parts.Length - 1), 0)
            FillDirectories(newNode, Dir)
            Files = Directory.GetFiles(Dir)
            Dim FileName As String, imageindex As Integer
            For Each FileName In Files
                ' Icon index comes from the lowercased extension, so "Menu.XMU" gets 2; a name
                ' with no dot keeps index 0.
                imageindex = 0
                If FileName.ToLower.EndsWith(".xmu") Then
                    imageindex = 2
                ElseIf FileName.ToLower.EndsWith(".xpl") Then
                    imageindex = 1
                ElseIf FileName.ToLower.EndsWith(".js") Then
                    imageindex = 3
                ElseIf FileName.Contains(".") Then
                    imageindex = 5
                End If
                newNode.Nodes.Add(Path.GetFileName(FileName), Path.GetFileName(FileName), imageindex)
            Next
        Next
        Return True
    End Function

    ''' <summary>
    ''' Holds whatever the text box contains, whether typed or filled in by a double-click.
    ''' </summary>
    Public ReadOnly Property Filename() As String
        Get
            Return txtFilename.Text
        End Get
    End Property

    Private Sub Explorer_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Explorer.DoubleClick
        txtFilename.Text = AddTreeParent(Explorer.SelectedNode, "file:///dvddisc")
        ' The root stands for the disc itself; its text also names the project folder.
        If Explorer.SelectedNode.Parent IsNot Nothing Then txtFilename.Text &= "/" & Explorer.SelectedNode.Text
    End Sub

    ''' <summary>
    ''' Returns the ancestors' path without the node itself; any node whose text starts with
    ''' "dvddisc" ends the walk as the root.
    ''' </summary>
    Private Function AddTreeParent(ByVal Node As TreeNode, ByVal Input As String) As String
        If Node.Text.StartsWith("dvddisc") Then
            Return Input
        Else
            If Not Node.Parent.Text.StartsWith("dvddisc") Then
                Return AddTreeParent(Node.Parent, Input) & "/" & Node.Parent.Text
            End If
            Return Input
        End If
    End Function
End Class
