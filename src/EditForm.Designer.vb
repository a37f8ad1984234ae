<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.EditTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripButton})
        Me.ToolStrip.Name = "ToolStrip"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Text = "Save"
        '
        'EditTextBox
        '
        Me.EditTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EditTextBox.HideSelection = False
        Me.EditTextBox.Multiline = True
        Me.EditTextBox.Name = "EditTextBox"
        Me.EditTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        '
        'EditForm
        '
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Controls.Add(Me.EditTextBox)
        Me.Controls.Add(Me.ToolStrip)
        Me.Name = "EditForm"
        Me.Text = "Edit"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditTextBox As System.Windows.Forms.TextBox
End Class
