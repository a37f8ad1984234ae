<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FtpSettingForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ServerLabel = New System.Windows.Forms.Label()
        Me.ServerTextBox = New System.Windows.Forms.TextBox()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.UserTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'ServerLabel
        '
        Me.ServerLabel.AutoSize = True
        Me.ServerLabel.Location = New System.Drawing.Point(12, 15)
        Me.ServerLabel.Name = "ServerLabel"
        Me.ServerLabel.Text = "FTP server"
        '
        'ServerTextBox
        '
        Me.ServerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.SpellChecker.My.MySettings.Default, "FtpServer", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ServerTextBox.Location = New System.Drawing.Point(90, 12)
        Me.ServerTextBox.Name = "ServerTextBox"
        Me.ServerTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'UserLabel
        '
        Me.UserLabel.AutoSize = True
        Me.UserLabel.Location = New System.Drawing.Point(12, 43)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Text = "User name"
        '
        'UserTextBox
        '
        Me.UserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.SpellChecker.My.MySettings.Default, "FtpUser", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.UserTextBox.Location = New System.Drawing.Point(90, 40)
        Me.UserTextBox.Name = "UserTextBox"
        Me.UserTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'PasswordLabel
        '
        Me.PasswordLabel.AutoSize = True
        Me.PasswordLabel.Location = New System.Drawing.Point(12, 71)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Text = "Password"
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.SpellChecker.My.MySettings.Default, "FtpPassword", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PasswordTextBox.Location = New System.Drawing.Point(90, 68)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordTextBox.Size = New System.Drawing.Size(200, 20)
        '
        'FtpSettingForm
        '
        Me.ClientSize = New System.Drawing.Size(304, 100)
        Me.Controls.Add(Me.ServerLabel)
        Me.Controls.Add(Me.ServerTextBox)
        Me.Controls.Add(Me.UserLabel)
        Me.Controls.Add(Me.UserTextBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Name = "FtpSettingForm"
        Me.Text = "FTP settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ServerLabel As System.Windows.Forms.Label
    Friend WithEvents ServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents UserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
End Class
