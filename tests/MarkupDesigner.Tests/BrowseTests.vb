Imports System.IO

Public Class BrowseTests
    Inherits MainWindowTest

    ''' <summary>
    ''' Each test object builds its own folder name under the temp path, made unique by a GUID with
    ''' no dashes, so separate runs don't see each other's files.
    ''' </summary>
    Private ReadOnly Project As String = Path.Combine(Path.GetTempPath(), "dvddisc-" & Guid.NewGuid.ToString("N"))

    ''' <summary>
    ''' A project folder with ADV_OBJ missing and one other folder holding each kind of file.
    ''' </summary>
    Private Sub MakeProject()
        Directory.CreateDirectory(Path.Combine(Project, "Menu"))
        ' Four of these names have different extensions and one has none, so the icon check in the
        ' first test can cover each kind; the files stay empty because only their names matter.
        For Each Name As String In {"a.xmu", "b.xpl", "c.js", "d.png", "readme"}
            File.WriteAllText(Path.Combine(Project, "Menu", Name), "")
        Next
        ' Open shows the main window and starts a new document; the project folder is pointed at
        ' only after the files exist.
        Open().ProjectDirectory = Project
    End Sub

    Private Sub DoubleClick(ByVal Dialog As BrowseDialog, ByVal Node As System.Windows.Forms.TreeNode)
        Dialog.Explorer.SelectedNode = Node
        ' OnDoubleClick is protected, so it is called by reflection on the TreeView to raise
        ' DoubleClick as a user would; the node is selected first so the handler sees it.
        Dialog.Explorer.GetType.GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Dialog.Explorer, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub ListsTheProjectFoldersWithTheirIconsAndGivesTheDvddiscAddress()
        MakeProject()
        File.WriteAllText(Path.Combine(Project, "top.xmu"), "")
        Using Dialog As New BrowseDialog
            Dialog.Show()
            ' ADV_OBJ was never created, so showing the dialog is expected to make it, which is
            ' why it appears beside Menu.
            Assert.True(Directory.Exists(Path.Combine(Project, "ADV_OBJ")))
            Assert.Equal(6, Dialog.ImageList.Images.Count)
            Dim Root = Dialog.Explorer.Nodes("dvddisc")
            ' top.xmu sits in the project root but is not expected among the root's children,
            ' which should be only the two folders; they are sorted because tree order is not
            ' asserted.
            Assert.Equal(New String() {"ADV_OBJ", "Menu"}, Root.Nodes.Cast(Of System.Windows.Forms.TreeNode).Select(Function(Node) Node.Text).OrderBy(Function(Text) Text).ToArray)
            Dim Menu = Root.Nodes("Menu")
            Assert.Equal(0, Menu.ImageIndex)
            ' Expected icon indexes in the same order as the names: the Menu folder and the
            ' extensionless readme share index 0, and each known extension has its own index.
            Assert.Equal(New Integer() {2, 1, 3, 5, 0}, {"a.xmu", "b.xpl", "c.js", "d.png", "readme"}.Select(Function(Name) Menu.Nodes(Name).ImageIndex).ToArray)

            DoubleClick(Dialog, Menu.Nodes("c.js"))
            ' The project folder maps to the dvddisc root, with forward slashes between the parts.
            Assert.Equal("file:///dvddisc/Menu/c.js", Dialog.Filename)
        End Using
    End Sub

    <Fact>
    Public Sub EditorReturnsTheDoubleClickedFileOnOkAndTheOldValueOnCancel()
        MakeProject()
        Directory.CreateDirectory(Path.Combine(Project, "ADV_OBJ"))
        File.WriteAllText(Path.Combine(Project, "ADV_OBJ", "main.xmu"), "")
        Dim Editor As New PropertyBrowseDialog
        Dim Pick As Action(Of System.Windows.Forms.Control) =
            Sub(Dialog)
                Dim Browse = CType(Dialog, BrowseDialog)
                DoubleClick(Browse, Browse.Explorer.Nodes("dvddisc").Nodes("ADV_OBJ").Nodes("main.xmu"))
                Browse.OK_Button.PerformClick()
            End Sub
        ' FakeEditorService runs Pick inside ShowDialog and returns the dialog's own DialogResult,
        ' so OK gives back the double-clicked file's address in place of old.xmu.
        Assert.Equal("file:///dvddisc/ADV_OBJ/main.xmu", Editor.EditValue(Nothing, New FakeEditorService(Pick), "old.xmu"))

        Dim Cancel As Action(Of System.Windows.Forms.Control) =
            Sub(Dialog)
                Dim Browse = CType(Dialog, BrowseDialog)
                DoubleClick(Browse, Browse.Explorer.Nodes("dvddisc").Nodes("ADV_OBJ").Nodes("main.xmu"))
                Browse.Cancel_Button.PerformClick()
            End Sub
        ' The same pick followed by Cancel must be thrown away, leaving the value that was passed
        ' in.
        Assert.Equal("old.xmu", Editor.EditValue(Nothing, New FakeEditorService(Cancel), "old.xmu"))
    End Sub
End Class
