Imports System.IO

''' <summary>
''' A tree of the drives, their folders and files; choosing a file opens it. Each node's Name
''' holds its full path, and a folder lists its content only when it is expanded.
''' </summary>
Public Class DirectoriesForm

    Private Sub DirectoriesForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each Drive As DriveInfo In My.Computer.FileSystem.Drives
            AddFolderNode(DirectoriesTreeView.Nodes, Drive.Name, Drive.Name)
        Next
    End Sub

    Private Sub AddFolderNode(Nodes As TreeNodeCollection, FolderPath As String, Text As String)
        ' The empty child makes the folder expandable until its content is listed.
        Nodes.Add(FolderPath, Text).Nodes.Add("")
    End Sub

    Private Sub DirectoriesTreeView_BeforeExpand(sender As Object, e As TreeViewCancelEventArgs) Handles DirectoriesTreeView.BeforeExpand
        If e.Node.Nodes.Count <> 1 OrElse e.Node.Nodes(0).Name <> "" Then Return
        e.Node.Nodes.Clear()
        For Each Folder As String In Directory.GetDirectories(e.Node.Name)
            AddFolderNode(e.Node.Nodes, Folder, Path.GetFileName(Folder))
        Next
        For Each FileName As String In Directory.GetFiles(e.Node.Name)
            e.Node.Nodes.Add(FileName, Path.GetFileName(FileName))
        Next
    End Sub

    Private Sub DirectoriesTreeView_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles DirectoriesTreeView.AfterSelect
        If Not Directory.Exists(e.Node.Name) Then My.Forms.MainForm.SetNewFile(e.Node.Name)
    End Sub

End Class
