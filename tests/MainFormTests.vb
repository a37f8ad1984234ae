Imports Xunit

Public Class MainFormTests

    <Fact>
    Public Sub StartOpensTheFourChildWindows()
        UI.Run(Sub()
                   Assert.Equal("SpellChecker (1.0.0.0)", My.Forms.MainForm.Text)
                   ' MdiChildren order isn't relied on; the titles are sorted before comparing.
                   Assert.Equal({"Browser", "Directories", "Edit", "Spell"}, My.Forms.MainForm.MdiChildren.Select(Function(F) F.Text).OrderBy(Function(T) T))
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowButtonsOpenTheirClosedWindowsAgain()
        UI.Run(Sub()
                   With My.Forms.MainForm
                       For Each Pair In {Tuple.Create(.ShowFilesToolStripButton, "Directories"), Tuple.Create(.BrowserToolStripButton, "Browser"),
                                         Tuple.Create(.SpellToolStripButton, "Spell"), Tuple.Create(.EditToolStripButton, "Edit")}
                           ' Each child is closed, checked gone, and its button must then bring
                           ' back a visible child with the same title.
                           .MdiChildren.Single(Function(F) F.Text = Pair.Item2).Close()
                           Assert.DoesNotContain(.MdiChildren, Function(F) F.Text = Pair.Item2)
                           Pair.Item1.PerformClick()
                           Assert.Contains(.MdiChildren, Function(F) F.Text = Pair.Item2 AndAlso F.Visible)
                       Next
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub LayoutButtonsArrangeTheChildren()
        UI.Run(Sub()
                   With My.Forms.MainForm
                       ' Cascading offsets each child, so every one has its own Top and Left.
                       .WindowCascadeToolStripButton.PerformClick()
                       Assert.Equal(.MdiChildren.Length, .MdiChildren.Select(Function(F) F.Top).Distinct().Count())
                       Assert.Equal(.MdiChildren.Length, .MdiChildren.Select(Function(F) F.Left).Distinct().Count())
                       ' Vertical tiling sets the children side by side: one shared Top, a
                       ' different Left each.
                       .WindowsVerticalToolStripButton.PerformClick()
                       Assert.Equal(1, .MdiChildren.Select(Function(F) F.Top).Distinct().Count())
                       Assert.Equal(.MdiChildren.Length, .MdiChildren.Select(Function(F) F.Left).Distinct().Count())
                       ' Horizontal tiling stacks them: a different Top each, one shared Left.
                       .WindowsHorizontalToolStripButton.PerformClick()
                       Assert.Equal(.MdiChildren.Length, .MdiChildren.Select(Function(F) F.Top).Distinct().Count())
                       Assert.Equal(1, .MdiChildren.Select(Function(F) F.Left).Distinct().Count())
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub StatusLabelClickCopiesThePath()
        UI.Run(Sub()
                   ' The clipboard needs an STA thread, which UI.Run provides.
                   My.Forms.MainForm.ToolStripStatusLabel.Text = "/some folder/page.htm"
                   My.Forms.MainForm.ToolStripStatusLabel.PerformClick()
                   Assert.Equal("/some folder/page.htm", Clipboard.GetText())
               End Sub)
    End Sub

    <Fact>
    Public Sub MessageClosesItselfWithTheDefaultResultUnlessClickedFirst()
        UI.Run(Sub()
                   ' Nobody clicks within 300 ms, so the box closes itself and the default Abort
                   ' comes back instead of OK.
                   Assert.Equal(DialogResult.Abort, AutoClosingMessageBox.Show("Closes by itself", Nothing, 300, MessageBoxButtons.OK, DialogResult.Abort))
                   ' The timer ticks inside the message box's modal loop on this thread, clicking
                   ' its only button after 100 ms, well before the 5000 ms timeout, so the
                   ' button's own result OK comes back.
                   Dim Click As New Timer With {.Interval = 100}
                   AddHandler Click.Tick, Sub()
                                              Click.Stop()
                                              Application.OpenForms(Application.OpenForms.Count - 1).Controls.OfType(Of Button)().Single().PerformClick()
                                          End Sub
                   Click.Start()
                   Assert.Equal(DialogResult.OK, AutoClosingMessageBox.Show("Clicked", Nothing, 5000, MessageBoxButtons.OK, DialogResult.Abort))
               End Sub)
    End Sub

End Class
