<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanFolderBrowser2
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Designer
    'Requise par le Concepteur de Windows Forms
    Private IC_Blueprint As System.ComponentModel.IContainer

    Friend WithEvents btnSelectFolder As System.Windows.Forms.Button
    Friend WithEvents txtSelectedFolder As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
