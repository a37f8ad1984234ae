''' <summary>
''' Shows the current file as a web page.
''' </summary>
Public Class BrowserForm

    Public Sub BrowseNewFile(FileName As String)
        WebBrowser.Navigate(FileName)
    End Sub

End Class
