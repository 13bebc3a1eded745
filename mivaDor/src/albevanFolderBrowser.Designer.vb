Partial Class albevanFolderBrowser
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents TextBackup As System.Windows.Forms.TextBox
    Friend WithEvents btnSelectFolder As mivaDor.albevanButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.panelMain = New System.Windows.Forms.Panel()
        Me.TextBackup = New System.Windows.Forms.TextBox()
        Me.btnSelectFolder = New mivaDor.albevanButton()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.panelMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.TextBackup)
        Me.panelMain.Controls.Add(Me.btnSelectFolder)
        Me.panelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMain.Name = "panelMain"
        '
        'TextBackup
        '
        Me.TextBackup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBackup.Name = "TextBackup"
        '
        'btnSelectFolder
        '
        Me.btnSelectFolder.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btnSelectFolder.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSelectFolder.Name = "btnSelectFolder"
        Me.btnSelectFolder.Size = New System.Drawing.Size(24, 22)
        '
        'albevanFolderBrowser
        '
        Me.Controls.Add(Me.panelMain)
        Me.Name = "albevanFolderBrowser"
        Me.Size = New System.Drawing.Size(250, 22)
        Me.panelMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
