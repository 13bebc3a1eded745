<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanMidleValueCTRL
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdComparator As System.Windows.Forms.ComboBox
    Friend WithEvents lblBetween As System.Windows.Forms.Label
    Friend WithEvents txtMinValue As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxValue As System.Windows.Forms.TextBox
    Friend WithEvents lblAnd As System.Windows.Forms.Label
End Class
