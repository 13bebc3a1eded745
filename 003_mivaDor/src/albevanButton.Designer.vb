Partial Class albevanButton
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picButton As System.Windows.Forms.PictureBox
End Class
