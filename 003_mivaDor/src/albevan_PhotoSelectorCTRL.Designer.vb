<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevan_PhotoSelectorCTRL
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picSelectedImage As System.Windows.Forms.PictureBox
    Friend WithEvents panelCommandPanel As System.Windows.Forms.Panel
    Friend WithEvents lblSelectPhoto As System.Windows.Forms.LinkLabel
    Friend WithEvents lblRemovePicture As System.Windows.Forms.LinkLabel

End Class
