''' <summary>
''' A message box that closes itself once its time is up, written to the program's log too.
''' </summary>
Public Class AutoClosingMessageBox

    ''' <summary>Shows Text; returns DefaultResult when Timeout ms pass before a button is clicked.</summary>
    Public Shared Function Show(Text As String, Caption As String, Timeout As Integer, Buttons As MessageBoxButtons, DefaultResult As DialogResult) As DialogResult
        My.Application.Log.WriteEntry(Text)
        Dim TimedOut As Boolean = False
        Dim Count As Integer = Application.OpenForms.Count
        Using Timer As New Timer With {.Interval = Timeout}
            AddHandler Timer.Tick, Sub()
                                       Timer.Stop()
                                       TimedOut = True
                                       ' The message box is the form that opened last.
                                       If Application.OpenForms.Count > Count Then Application.OpenForms(Application.OpenForms.Count - 1).Close()
                                   End Sub
            Timer.Start()
            Dim Result As DialogResult = MessageBox.Show(Text, Caption, Buttons)
            Return If(TimedOut, DefaultResult, Result)
        End Using
    End Function

End Class
