<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SpellForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.WordsListBox = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'WordsListBox
        '
        Me.WordsListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WordsListBox.Name = "WordsListBox"
        '
        'SpellForm
        '
        Me.ClientSize = New System.Drawing.Size(200, 300)
        Me.Controls.Add(Me.WordsListBox)
        Me.Name = "SpellForm"
        Me.Text = "Spell"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WordsListBox As System.Windows.Forms.ListBox
End Class
