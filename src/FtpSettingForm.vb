''' <summary>
''' Edits the FTP server, user name and password, which are bound to My.Settings and saved when
''' the window closes.
''' </summary>
Public Class FtpSettingForm

    Private Sub FtpSettingForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        My.Settings.Save()
    End Sub

End Class
