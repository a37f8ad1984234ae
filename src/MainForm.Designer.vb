<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ShowFilesToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.BrowserToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SpellToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.EditToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.FFToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.NotepadPlusToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.WindowCascadeToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.WindowsVerticalToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.WindowsHorizontalToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenHtmToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.FTPSettingToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShowLogToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenHtmToolStripButton, Me.ToolStripSeparator4, Me.ShowFilesToolStripButton, Me.BrowserToolStripButton, Me.SpellToolStripButton, Me.EditToolStripButton, Me.ToolStripSeparator2, Me.FFToolStripButton, Me.NotepadPlusToolStripButton, Me.ToolStripSeparator1, Me.WindowCascadeToolStripButton, Me.WindowsVerticalToolStripButton, Me.WindowsHorizontalToolStripButton, Me.ToolStripSeparator3, Me.FTPSettingToolStripButton, Me.ShowLogToolStripButton, Me.ToolStripSeparator5})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(632, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "FTP"
        '
        'ShowFilesToolStripButton
        '
        Me.ShowFilesToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ShowFilesToolStripButton.Image = CType(resources.GetObject("ShowFilesToolStripButton.Image"), System.Drawing.Image)
        Me.ShowFilesToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ShowFilesToolStripButton.Name = "ShowFilesToolStripButton"
        Me.ShowFilesToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ShowFilesToolStripButton.Text = "ShowFiles"
        '
        'BrowserToolStripButton
        '
        Me.BrowserToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BrowserToolStripButton.Image = CType(resources.GetObject("BrowserToolStripButton.Image"), System.Drawing.Image)
        Me.BrowserToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BrowserToolStripButton.Name = "BrowserToolStripButton"
        Me.BrowserToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.BrowserToolStripButton.Text = "Browser"
        '
        'SpellToolStripButton
        '
        Me.SpellToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SpellToolStripButton.Image = CType(resources.GetObject("SpellToolStripButton.Image"), System.Drawing.Image)
        Me.SpellToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SpellToolStripButton.Name = "SpellToolStripButton"
        Me.SpellToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SpellToolStripButton.Text = "Spell"
        '
        'EditToolStripButton
        '
        Me.EditToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.EditToolStripButton.Image = CType(resources.GetObject("EditToolStripButton.Image"), System.Drawing.Image)
        Me.EditToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EditToolStripButton.Name = "EditToolStripButton"
        Me.EditToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.EditToolStripButton.Text = "Edit"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'FFToolStripButton
        '
        Me.FFToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FFToolStripButton.Image = CType(resources.GetObject("FFToolStripButton.Image"), System.Drawing.Image)
        Me.FFToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FFToolStripButton.Name = "FFToolStripButton"
        Me.FFToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FFToolStripButton.Text = "Firefox"
        '
        'NotepadPlusToolStripButton
        '
        Me.NotepadPlusToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NotepadPlusToolStripButton.Image = CType(resources.GetObject("NotepadPlusToolStripButton.Image"), System.Drawing.Image)
        Me.NotepadPlusToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NotepadPlusToolStripButton.Name = "NotepadPlusToolStripButton"
        Me.NotepadPlusToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NotepadPlusToolStripButton.Text = "NotepadPlusPlus"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'WindowCascadeToolStripButton
        '
        Me.WindowCascadeToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WindowCascadeToolStripButton.Image = CType(resources.GetObject("WindowCascadeToolStripButton.Image"), System.Drawing.Image)
        Me.WindowCascadeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.WindowCascadeToolStripButton.Name = "WindowCascadeToolStripButton"
        Me.WindowCascadeToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.WindowCascadeToolStripButton.Text = "Window Cascade"
        '
        'WindowsVerticalToolStripButton
        '
        Me.WindowsVerticalToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WindowsVerticalToolStripButton.Image = CType(resources.GetObject("WindowsVerticalToolStripButton.Image"), System.Drawing.Image)
        Me.WindowsVerticalToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.WindowsVerticalToolStripButton.Name = "WindowsVerticalToolStripButton"
        Me.WindowsVerticalToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.WindowsVerticalToolStripButton.Text = "Windows Vertical"
        '
        'WindowsHorizontalToolStripButton
        '
        Me.WindowsHorizontalToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WindowsHorizontalToolStripButton.Image = CType(resources.GetObject("WindowsHorizontalToolStripButton.Image"), System.Drawing.Image)
        Me.WindowsHorizontalToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.WindowsHorizontalToolStripButton.Name = "WindowsHorizontalToolStripButton"
        Me.WindowsHorizontalToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.WindowsHorizontalToolStripButton.Text = "Windows Horizontal"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 431)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(632, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.IsLink = True
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(12, 17)
        Me.ToolStripStatusLabel.Text = "-"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'OpenHtmToolStripButton
        '
        Me.OpenHtmToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenHtmToolStripButton.Image = CType(resources.GetObject("OpenHtmToolStripButton.Image"), System.Drawing.Image)
        Me.OpenHtmToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenHtmToolStripButton.Name = "OpenHtmToolStripButton"
        Me.OpenHtmToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenHtmToolStripButton.Text = "Open htm file"
        '
        'FTPSettingToolStripButton
        '
        Me.FTPSettingToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FTPSettingToolStripButton.Image = CType(resources.GetObject("FTPSettingToolStripButton.Image"), System.Drawing.Image)
        Me.FTPSettingToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FTPSettingToolStripButton.Name = "FTPSettingToolStripButton"
        Me.FTPSettingToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.FTPSettingToolStripButton.Text = "FTPSettingToolStripButton"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ShowLogToolStripButton
        '
        Me.ShowLogToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ShowLogToolStripButton.Image = CType(resources.GetObject("ShowLogToolStripButton.Image"), System.Drawing.Image)
        Me.ShowLogToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ShowLogToolStripButton.Name = "ShowLogToolStripButton"
        Me.ShowLogToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.ShowLogToolStripButton.Text = "Show Log"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "MainForm"
        Me.Text = "SpellChecker"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ShowFilesToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BrowserToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SpellToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EditToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FFToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NotepadPlusToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WindowCascadeToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents WindowsVerticalToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents WindowsHorizontalToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents OpenHtmToolStripButton As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents FTPSettingToolStripButton As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ShowLogToolStripButton As ToolStripButton
End Class
