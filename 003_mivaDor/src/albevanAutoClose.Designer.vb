<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanAutoClose
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TimerAutoClose As System.Windows.Forms.Timer
    Friend WithEvents lblTitle As System.Windows.Forms.LinkLabel
End Class
