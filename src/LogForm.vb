Imports System.IO

''' <summary>
''' Shows the program's log, the file that My.Application.Log writes.
''' </summary>
Public Class LogForm

    Private Sub LogForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Writer As Logging.FileLogTraceListener = My.Application.Log.DefaultFileLogWriter
        ' Flushing first makes entries still buffered in the listener part of the file read below.
        Writer.Flush()
        If File.Exists(Writer.FullLogFileName) Then
            ' Sharing read and write lets this open succeed while the log writer still holds the
            ' file open.
            Using Reader As New StreamReader(New FileStream(Writer.FullLogFileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
                LogTextBox.Text = Reader.ReadToEnd()
            End Using
        End If
    End Sub

End Class
