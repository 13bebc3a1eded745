Partial Class albevanHeader
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Designer
    'Requise par le Concepteur de Windows Forms
    Private IC_Blueprint As System.ComponentModel.IContainer

    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents lblClose1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblMaximize2 As System.Windows.Forms.LinkLabel
    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblMinimize As System.Windows.Forms.LinkLabel
End Class
