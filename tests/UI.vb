Imports System.Threading
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as its Sub Main does, on one thread of its own, and runs each test on that
''' thread: My.Forms and My.Application hold one instance a thread.
''' </summary>
Module UI

    Private Main As MainForm

    Public Sub Run(Test As Action)
        If Main Is Nothing Then
            Dim Loaded As New ManualResetEvent(False)
            Dim Thread As New Thread(Sub()
                                         Main = My.Forms.MainForm
                                         AddHandler Main.Load, Sub() Loaded.Set()
                                         My.Application.Run(New String() {})
                                     End Sub)
            Thread.SetApartmentState(ApartmentState.STA)
            Thread.IsBackground = True
            Thread.Start()
            Loaded.WaitOne()
        End If
        Main.Invoke(Test)
    End Sub

    ''' <summary>The MDI child of the given type; call it inside Run.</summary>
    Public Function Child(Of T As Form)() As T
        Return My.Forms.MainForm.MdiChildren.OfType(Of T)().Single()
    End Function

    ''' <summary>Writes a file in a temporary folder of the tests and returns its full path.</summary>
    Public Function WriteFile(Name As String, Text As String) As String
        Dim FileName As String = IO.Path.Combine(IO.Path.GetTempPath(), "SpellCheckerTests", Name)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(FileName))
        IO.File.WriteAllText(FileName, Text)
        Return FileName
    End Function

End Module
