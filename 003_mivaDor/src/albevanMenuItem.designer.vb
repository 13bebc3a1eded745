<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanMenuItem
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picShownPicture As System.Windows.Forms.PictureBox
    Friend WithEvents lblLinkMenu As System.Windows.Forms.LinkLabel
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblDescription As System.Windows.Forms.LinkLabel
End Class
