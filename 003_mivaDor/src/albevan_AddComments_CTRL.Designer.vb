<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevan_AddComments_CTRL
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AlbevanMenuItem1 As albevanMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
