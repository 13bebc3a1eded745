Partial Class albevanLabelLink
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents picLine As System.Windows.Forms.PictureBox
    Friend WithEvents lblLinkDescription As System.Windows.Forms.LinkLabel
    Friend WithEvents lblLinkText As System.Windows.Forms.LinkLabel
    Private components As System.ComponentModel.IContainer
End Class
