<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanMessageCTRL
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents picInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblGoBack As System.Windows.Forms.LinkLabel
    Friend WithEvents AlbevanMenuItem1 As albevanMenuItem
End Class
