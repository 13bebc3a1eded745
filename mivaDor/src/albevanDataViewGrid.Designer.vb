<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanDataViewGrid
    Inherits System.Windows.Forms.DataGridView

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
