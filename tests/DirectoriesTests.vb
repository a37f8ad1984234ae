Imports System.IO
Imports Xunit

Public Class DirectoriesTests

    <Fact>
    Public Sub ExpandingAFolderListsItsContentAndChoosingAFileOpensIt()
        ' The file sits in a "tree" folder under the tests' temporary folder, and an empty "sub"
        ' folder is made beside it.
        Dim FileName As String = UI.WriteFile(Path.Combine("tree", "a.htm"), "<p>From the tree</p>")
        Dim Folder As String = Path.GetDirectoryName(FileName)
        Directory.CreateDirectory(Path.Combine(Folder, "sub"))
        UI.Run(Sub()
                   Dim Nodes As TreeNodeCollection = UI.Child(Of DirectoriesForm).DirectoriesTreeView.Nodes
                   ' Chain gets every ancestor from the root down, such as C:\, C:\T, C:\T\tree
                   ' for C:\T\tree, because each node's Name is its full path.
                   Dim Chain As New List(Of String)
                   Dim Current As String = Folder
                   While Current IsNot Nothing
                       Chain.Insert(0, Current)
                       Current = Path.GetDirectoryName(Current)
                   End While
                   Dim Node As TreeNode = Nothing
                   For Each FolderPath In Chain
                       Node = Nodes(FolderPath)
                       ' Expanding raises BeforeExpand, which swaps the placeholder for the
                       ' folder's content, so the next lookup by path finds the child.
                       Node.Expand()
                       Nodes = Node.Nodes
                   Next
                   ' Folders come before files.
                   Assert.Equal({"sub", "a.htm"}, Nodes.Cast(Of TreeNode).Select(Function(N) N.Text))
                   ' The unexpanded "sub" still holds only its empty placeholder.
                   Assert.Equal({""}, Nodes("" & Path.Combine(Folder, "sub")).Nodes.Cast(Of TreeNode).Select(Function(N) N.Text))
                   ' Setting SelectedNode raises AfterSelect, which hands the file to SetNewFile.
                   Node.TreeView.SelectedNode = Nodes(FileName)
                   Assert.Equal(FileName, My.Forms.MainForm.ToolStripStatusLabel.Text)
                   Assert.Equal("<p>From the tree</p>", UI.Child(Of EditForm).EditTextBox.Text)
               End Sub)
    End Sub

End Class
