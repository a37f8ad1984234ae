Imports Xunit

Public Class FileTests

    <Fact>
    Public Sub OpenHtmFileShowsTheChosenFile()
        Dim FileName As String = UI.WriteFile("open.htm", "<p>Hello world</p>")
        UI.Run(Sub()
                   ' The open dialog blocks inside PerformClick below, so this timer, started
                   ' first, fills in and confirms the dialog from the dialog's own message loop
                   ' 500 ms later.
                   Dim Choose As New Timer With {.Interval = 500}
                   AddHandler Choose.Tick, Sub()
                                               Choose.Stop()
                                               ' The dialog is taken to be the form that opened
                                               ' last.
                                               Dim Dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                               ' The file name box is found as the combo box with
                                               ' empty text.
                                               Dialog.Controls.OfType(Of ComboBox)().First(Function(C) C.Text = "").Text = FileName
                                               Dialog.Controls.OfType(Of Button)().First(Function(B) B.Text = "Open").PerformClick()
                                           End Sub
                   Choose.Start()
                   My.Forms.MainForm.OpenHtmToolStripButton.PerformClick()
                   ' Once the dialog returns, both the status label and the editor reflect the
                   ' chosen file.
                   Assert.Equal(FileName, My.Forms.MainForm.ToolStripStatusLabel.Text)
                   Assert.Equal("<p>Hello world</p>", UI.Child(Of EditForm).EditTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingFileOrFileWithoutExtensionIsNotLoaded()
        Dim Loaded As String = UI.WriteFile("loaded.htm", "loaded")
        Dim Plain As String = UI.WriteFile("plain", "no extension")
        UI.Run(Sub()
                   My.Forms.MainForm.SetNewFile(Loaded)
                   ' A path that doesn't exist leaves the status on the earlier file.
                   My.Forms.MainForm.SetNewFile(Plain & ".missing")
                   Assert.Equal(Loaded, My.Forms.MainForm.ToolStripStatusLabel.Text)
                   ' A file without extension changes the status, yet the editor keeps the earlier
                   ' text.
                   My.Forms.MainForm.SetNewFile(Plain)
                   Assert.Equal(Plain, My.Forms.MainForm.ToolStripStatusLabel.Text)
                   Assert.Equal("loaded", UI.Child(Of EditForm).EditTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchWordSelectsTheNextOccurrenceAndReopensTheEditor()
        Dim FileName As String = UI.WriteFile("search.htm", "one two one")
        UI.Run(Sub()
                   My.Forms.MainForm.SetNewFile(FileName)
                   ' In "one two one", "one" sits at 0 and 8; each search starts after the
                   ' selection, so it finds 0, then 8, then wraps back to 0.
                   For Each Expected In {0, 8, 0}
                       My.Forms.MainForm.SearchWord("one")
                       Assert.Equal(Expected, UI.Child(Of EditForm).EditTextBox.SelectionStart)
                       Assert.Equal("one", UI.Child(Of EditForm).EditTextBox.SelectedText)
                   Next
                   UI.Child(Of EditForm).Close()
                   ' With the editor closed, a search still ends with an editor child whose text
                   ' contains "two", so the file is in it again.
                   My.Forms.MainForm.SearchWord("two")
                   Assert.Equal("two", UI.Child(Of EditForm).EditTextBox.SelectedText)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheFileAndChecksItAgain()
        Dim FileName As String = UI.WriteFile("save.htm", "<p>Hello wrold</p>")
        UI.Run(Sub()
                   My.Forms.MainForm.SetNewFile(FileName)
                   ' Only "wrold" is listed: the tag is removed before checking and "Hello"
                   ' passes.
                   Assert.Equal({"wrold"}, UI.Child(Of SpellForm).WordsListBox.Items.Cast(Of String))
                   UI.Child(Of EditForm).EditTextBox.Text = "<p>Hello world</p>"
                   ' Saving writes the file and hands it to SetNewFile again, whose check of the
                   ' new text empties the list.
                   UI.Child(Of EditForm).SaveToolStripButton.PerformClick()
                   Assert.Equal("<p>Hello world</p>", IO.File.ReadAllText(FileName))
                   Assert.Empty(UI.Child(Of SpellForm).WordsListBox.Items)
               End Sub)
    End Sub

End Class
