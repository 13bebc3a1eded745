<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanFolderBrowser2
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Designer
    'Requise par le Concepteur de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnSelectFolder As System.Windows.Forms.Button
    Friend WithEvents txtSelectedFolder As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtSelectedFolder = New System.Windows.Forms.TextBox()
        Me.btnSelectFolder = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'txtSelectedFolder
        '
        Me.txtSelectedFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSelectedFolder.Name = "txtSelectedFolder"
        '
        'btnSelectFolder
        '
        Me.btnSelectFolder.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSelectFolder.Name = "btnSelectFolder"
        Me.btnSelectFolder.Size = New System.Drawing.Size(30, 22)
        Me.btnSelectFolder.Text = "..."
        '
        'albevanFolderBrowser2
        '
        Me.Controls.Add(Me.txtSelectedFolder)
        Me.Controls.Add(Me.btnSelectFolder)
        Me.Name = "albevanFolderBrowser2"
        Me.Size = New System.Drawing.Size(250, 22)
        Me.ResumeLayout(False)

    End Sub
End Class
