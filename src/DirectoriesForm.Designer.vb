<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DirectoriesForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DirectoriesTreeView = New System.Windows.Forms.TreeView()
        Me.SuspendLayout()
        '
        'DirectoriesTreeView
        '
        Me.DirectoriesTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DirectoriesTreeView.Name = "DirectoriesTreeView"
        '
        'DirectoriesForm
        '
        Me.ClientSize = New System.Drawing.Size(250, 300)
        Me.Controls.Add(Me.DirectoriesTreeView)
        Me.Name = "DirectoriesForm"
        Me.Text = "Directories"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DirectoriesTreeView As System.Windows.Forms.TreeView
End Class
