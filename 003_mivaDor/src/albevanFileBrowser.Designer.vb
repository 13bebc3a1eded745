Partial Class albevanFileBrowser
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Designer
    Private IC_Blueprint As System.ComponentModel.IContainer

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnSelectFolder As System.Windows.Forms.Button
    Friend WithEvents TxtBackup As System.Windows.Forms.TextBox
End Class
