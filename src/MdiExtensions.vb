Imports System.Runtime.CompilerServices

Module MdiExtensions

    ''' <summary>
    ''' Shows the form as an MDI child of the program's MainForm, making a new one when the field
    ''' is Nothing or its form was closed, and returns the form that is shown.
    ''' </summary>
    <Extension()>
    Public Function OpenAsMDI(Of T As {Form, New})(F As T) As T
        If F Is Nothing OrElse F.IsDisposed Then F = New T
        F.MdiParent = My.Forms.MainForm
        F.Show()
        Return F
    End Function

End Module
