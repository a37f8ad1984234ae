Imports System.IO

''' <summary>
''' Edits the text of the current file, finds words in it and saves it back.
''' </summary>
Public Class EditForm

    Private FileName As String

    Public Sub EditNewFile(FileName As String)
        Me.FileName = FileName
        EditTextBox.Text = File.ReadAllText(FileName)
        My.Forms.MainForm.Spell(EditTextBox.Text)
    End Sub

    ''' <summary>Selects the next occurrence of Txt after the selection, from the top again after the last.</summary>
    Public Sub Search(Txt As String)
        Dim Index As Integer = EditTextBox.Text.IndexOf(Txt, EditTextBox.SelectionStart + EditTextBox.SelectionLength, StringComparison.Ordinal)
        If Index < 0 Then Index = EditTextBox.Text.IndexOf(Txt, StringComparison.Ordinal)
        If Index < 0 Then Return
        EditTextBox.Select(Index, Txt.Length)
        EditTextBox.ScrollToCaret()
    End Sub

    Private Sub SaveToolStripButton_Click(sender As Object, e As EventArgs) Handles SaveToolStripButton.Click
        File.WriteAllText(FileName, EditTextBox.Text)
        My.Forms.MainForm.SetNewFile(FileName)
    End Sub

End Class
