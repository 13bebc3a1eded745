Partial Class albevanFolderBrowser
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Designer
    Private IC_Blueprint As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents TextBackup As System.Windows.Forms.TextBox
    Friend WithEvents btnSelectFolder As mivaDor.albevanButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
