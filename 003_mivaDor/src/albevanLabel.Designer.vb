Partial Class albevanLabel
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblFooter As System.Windows.Forms.Label
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents lblTextData As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblColor As System.Windows.Forms.Label

    'Required by the Windows Designer
    Private components As System.ComponentModel.IContainer
End Class
