' Main MDI window that hosts the browser, editor, spelling and directory child forms and routes
' work between them. The status label doubles as shared state: it holds the current file path,
' which is set when a file is chosen and then read by the editor reload, the external-launch
' buttons and the clipboard copy. Each child is kept in a field and reopened through OpenAsMDI
' whenever it is no longer among MdiChildren, so calls from other forms can reach a child even
' after the user has closed it.
Imports System.IO

Public Class MainForm

    Private BF As BrowserForm
    Private EF As EditForm
    Private SF As SpellForm
    Private DF As DirectoriesForm

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = Me.Text + " (" + My.Application.Info.Version.ToString + ")"

        ' Each field is replaced by whatever OpenAsMDI returns, so later identity checks against
        ' MdiChildren compare with the opened instance.
        BF = BF.OpenAsMDI()
        EF = EF.OpenAsMDI()
        SF = SF.OpenAsMDI()
        DF = DF.OpenAsMDI()

    End Sub

    Public Sub SetNewFile(FileName As String)

        If My.Computer.FileSystem.FileExists(FileName) Then
            ' The label is updated before the extension check, so an extensionless file still
            ' becomes the current path even though no child loads it.
            ToolStripStatusLabel.Text = FileName

            Dim ext As String = Path.GetExtension(FileName)
            If ext = "" Then Return
            ' Closed children are detected by reference identity and reopened before use, so both
            ' BrowseNewFile and EditNewFile always target a live instance.
            If Not Me.MdiChildren.Any(Function(X) X Is BF) Then BF = BF.OpenAsMDI()
            If Not Me.MdiChildren.Any(Function(X) X Is EF) Then EF = EF.OpenAsMDI()

            BF.BrowseNewFile(FileName)
            EF.EditNewFile(FileName)
        Else
            AutoClosingMessageBox.Show(FileName + vbCrLf + "Not exists", Nothing, 1000, MessageBoxButtons.OK, DialogResult.None)
        End If


    End Sub

    Public Sub Spell(SpellingTXT As String)
        If Not Me.MdiChildren.Any(Function(X) X Is SF) Then SF = SF.OpenAsMDI()
        SF.Check(SpellingTXT)
    End Sub

    Public Sub SearchWord(Txt As String)

        ' Nothing or empty text stops here with a notice, so the editor is neither opened nor
        ' searched.
        If String.IsNullOrEmpty(Txt) Then
            AutoClosingMessageBox.Show("Attempt to search empty string", Nothing, 1000, MessageBoxButtons.OK, DialogResult.None)
            Return
        End If

        If Not Me.MdiChildren.Any(Function(X) X Is EF) Then
            EF = EF.OpenAsMDI()
            ' A freshly reopened editor is loaded from the label's path first, so the search runs
            ' over the current file rather than an empty editor.
            EF.EditNewFile(Me.ToolStripStatusLabel.Text)
        End If

        EF.Search(Txt)

    End Sub

    Private Sub ShowFilesToolStripButton_Click(sender As Object, e As EventArgs) Handles ShowFilesToolStripButton.Click

        ' If the form is still open it is restored from minimized or maximized state and raised,
        ' rather than opened a second time.
        If Not Me.MdiChildren.Any(Function(X) X Is DF) Then
            DF = DF.OpenAsMDI()
        Else
            DF.WindowState = FormWindowState.Normal
            DF.BringToFront()
        End If

    End Sub

    Private Sub BrowserToolStripButton_Click(sender As Object, e As EventArgs) Handles BrowserToolStripButton.Click
        If Not Me.MdiChildren.Any(Function(X) X Is BF) Then
            BF = BF.OpenAsMDI()
        Else
            BF.WindowState = FormWindowState.Normal
            BF.BringToFront()
        End If

    End Sub

    Private Sub SpellToolStripButton_Click(sender As Object, e As EventArgs) Handles SpellToolStripButton.Click

        If Not Me.MdiChildren.Any(Function(X) X Is SF) Then
            SF = SF.OpenAsMDI()
        Else
            SF.WindowState = FormWindowState.Normal
            SF.BringToFront()
        End If

    End Sub

    Private Sub EditToolStripButton_Click(sender As Object, e As EventArgs) Handles EditToolStripButton.Click

        If Not Me.MdiChildren.Any(Function(X) X Is EF) Then
            EF = EF.OpenAsMDI()
        Else
            EF.WindowState = FormWindowState.Normal
            EF.BringToFront()
        End If

    End Sub

    Private Sub FFToolStripButton_Click(sender As Object, e As EventArgs) Handles FFToolStripButton.Click
        ' The path is wrapped in quotes so that spaces in it do not split it into several
        ' arguments.
        Process.Start("explorer.exe", ControlChars.Quote & Me.ToolStripStatusLabel.Text & ControlChars.Quote)
    End Sub

    Private Sub NotepadPlusToolStripButton_Click(sender As Object, e As EventArgs) Handles NotepadPlusToolStripButton.Click

        ' Launches a fixed executable path, with the current file quoted as its argument.
        Process.Start("C:\Program Files (x86)\Notepad++\notepad++.exe", ControlChars.Quote & Me.ToolStripStatusLabel.Text & ControlChars.Quote)

    End Sub

    Private Sub ToolStripStatusLabel_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel.Click

        Clipboard.SetText(Me.ToolStripStatusLabel.Text)

    End Sub

    Private Sub WindowCascadeToolStripButton_Click(sender As Object, e As EventArgs) Handles WindowCascadeToolStripButton.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub WindowsVerticalToolStripButton_Click(sender As Object, e As EventArgs) Handles WindowsVerticalToolStripButton.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub WindowsHorizontalToolStripButton_Click(sender As Object, e As EventArgs) Handles WindowsHorizontalToolStripButton.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub OpenHtmToolStripButton_Click(sender As Object, e As EventArgs) Handles OpenHtmToolStripButton.Click

        Dim filedialog As New OpenFileDialog()

        With filedialog
            .Title = "Browse html files"
            .Filter = "htm files (*.htm)|*.htm|html files (*.html)|*.html|All files (*.*)|*.*"
            ' Filter indexes are 1-based, so 3 selects the third pair, "All files".
            .FilterIndex = 3
            .CheckFileExists = True
            .CheckPathExists = True
            .Multiselect = False
        End With

        If filedialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            Me.ToolStripStatusLabel.Text = filedialog.FileName
            SetNewFile(filedialog.FileName)
        End If
    End Sub

    Private Sub FTPSettingToolStripButton_Click(sender As Object, e As EventArgs) Handles FTPSettingToolStripButton.Click

        ' A new instance is created on each click and not kept in a field, so repeated clicks can
        ' open several copies.
        Dim FF As New FtpSettingForm
        FF.OpenAsMDI()

    End Sub

    Private Sub ShowLogToolStripButton_Click(sender As Object, e As EventArgs) Handles ShowLogToolStripButton.Click

        Dim LOG As New LogForm
        LOG.OpenAsMDI()

    End Sub

End Class
