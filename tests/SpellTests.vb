Imports System.Reflection
Imports Xunit

Public Class SpellTests

    <Fact>
    Public Sub ListsEachMisspelledWordOnceAndNoMarkup()
        ' "quoet" is inside a tag and "nbsp" inside an entity, so both are dropped; "Paris"
        ' passes; "wrold" appears twice but is listed once.
        Dim FileName As String = UI.WriteFile("spell.htm", "<blockquote class=""quoet"">Thiss pages&nbsp;of wrold, Paris and wrold.</blockquote>")
        UI.Run(Sub()
                   My.Forms.MainForm.SetNewFile(FileName)
                   Assert.Equal({"Thiss", "wrold"}, UI.Child(Of SpellForm).WordsListBox.Items.Cast(Of String))
               End Sub)
    End Sub

    <Fact>
    Public Sub ClickOnAWordSelectsItInTheEditor()
        Dim FileName As String = UI.WriteFile("click.htm", "<p>Thiss wrold</p>")
        UI.Run(Sub()
                   My.Forms.MainForm.SetNewFile(FileName)
                   Dim Words As ListBox = UI.Child(Of SpellForm).WordsListBox
                   Words.SelectedIndex = 1
                   ' OnClick is protected, so reflection raises the Click event the handler
                   ' listens to; selecting an item alone doesn't raise it.
                   GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Words, {EventArgs.Empty})
                   Assert.Equal("wrold", UI.Child(Of EditForm).EditTextBox.SelectedText)
               End Sub)
    End Sub

End Class
