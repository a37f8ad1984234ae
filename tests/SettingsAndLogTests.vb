Imports Xunit

Public Class SettingsAndLogTests

    <Fact>
    Public Sub FtpSettingsAreSavedWhenTheWindowCloses()
        UI.Run(Sub()
                   My.Forms.MainForm.FTPSettingToolStripButton.PerformClick()
                   Dim Settings As FtpSettingForm = UI.Child(Of FtpSettingForm)
                   Settings.ServerTextBox.Text = "localhost"
                   ' TickCount makes the user name differ from run to run, so a value saved
                   ' earlier can't pass the check.
                   Settings.UserTextBox.Text = "user" & Environment.TickCount
                   Settings.PasswordTextBox.Text = "secret"
                   Settings.Close()
                   ' Reload reads the stored settings back, so the asserts check what Close saved
                   ' and not just the bound values.
                   My.Settings.Reload()
                   Assert.Equal("localhost", My.Settings.FtpServer)
                   Assert.Equal(Settings.UserTextBox.Text, My.Settings.FtpUser)
                   Assert.Equal("secret", My.Settings.FtpPassword)
               End Sub)
    End Sub

    <Fact>
    Public Sub LogWindowShowsAMessageThatClosedItself()
        UI.Run(Sub()
                   ' The test expects this empty search to write its message into the log file,
                   ' which LogForm then reads.
                   My.Forms.MainForm.SearchWord("")
                   My.Forms.MainForm.ShowLogToolStripButton.PerformClick()
                   Assert.Contains("Attempt to search empty string", UI.Child(Of LogForm).LogTextBox.Text)
                   UI.Child(Of LogForm).Close()
               End Sub)
    End Sub

End Class
