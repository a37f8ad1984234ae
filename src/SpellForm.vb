Imports System.IO
Imports System.Text.RegularExpressions
Imports WeCantSpell.Hunspell

''' <summary>
''' Lists the misspelled words of a text; a click on one finds it in the editor.
''' </summary>
Public Class SpellForm

    ' Debian's hunspell-en-us dictionary, which the build copies beside the program.
    Private Shared Dictionary As WordList

    Public Sub Check(SpellingTXT As String)
        If Dictionary Is Nothing Then Dictionary = WordList.CreateFromFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "en_US.dic"))
        ' Tags and entities are markup, not words.
        Dim Text As String = Regex.Replace(SpellingTXT, "<[^>]*>|&#?\w+;", " ")
        WordsListBox.Items.Clear()
        For Each Word As Match In Regex.Matches(Text, "\p{L}+('\p{L}+)?")
            If Not WordsListBox.Items.Contains(Word.Value) AndAlso Not Dictionary.Check(Word.Value) Then WordsListBox.Items.Add(Word.Value)
        Next
    End Sub

    Private Sub WordsListBox_Click(sender As Object, e As EventArgs) Handles WordsListBox.Click
        My.Forms.MainForm.SearchWord(WordsListBox.SelectedItem)
    End Sub

End Class
