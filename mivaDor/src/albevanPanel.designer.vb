<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanPanel
    Inherits System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private WithEvents scaleWatcherAgent As System.Windows.Forms.Timer
End Class
