Partial Class albevanFileBrowser
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnSelectFolder As System.Windows.Forms.Button
    Friend WithEvents TxtBackup As System.Windows.Forms.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TxtBackup = New System.Windows.Forms.TextBox()
        Me.btnSelectFolder = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TxtBackup
        '
        Me.TxtBackup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtBackup.Name = "TxtBackup"
        '
        'btnSelectFolder
        '
        Me.btnSelectFolder.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSelectFolder.Name = "btnSelectFolder"
        Me.btnSelectFolder.Size = New System.Drawing.Size(30, 22)
        Me.btnSelectFolder.Text = "..."
        '
        'albevanFileBrowser
        '
        Me.Controls.Add(Me.TxtBackup)
        Me.Controls.Add(Me.btnSelectFolder)
        Me.Name = "albevanFileBrowser"
        Me.Size = New System.Drawing.Size(250, 22)
        Me.ResumeLayout(False)

    End Sub
End Class
