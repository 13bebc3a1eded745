<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevan_PhotoSelectorCTRL
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picSelectedImage As System.Windows.Forms.PictureBox
    Friend WithEvents panelCommandPanel As System.Windows.Forms.Panel
    Friend WithEvents lblSelectPhoto As System.Windows.Forms.LinkLabel
    Friend WithEvents lblRemovePicture As System.Windows.Forms.LinkLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picSelectedImage = New System.Windows.Forms.PictureBox()
        Me.panelCommandPanel = New System.Windows.Forms.Panel()
        Me.lblSelectPhoto = New System.Windows.Forms.LinkLabel()
        Me.lblRemovePicture = New System.Windows.Forms.LinkLabel()
        Me.panelCommandPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'picSelectedImage
        '
        Me.picSelectedImage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picSelectedImage.Name = "picSelectedImage"
        Me.picSelectedImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'panelCommandPanel
        '
        Me.panelCommandPanel.Controls.Add(Me.lblSelectPhoto)
        Me.panelCommandPanel.Controls.Add(Me.lblRemovePicture)
        Me.panelCommandPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelCommandPanel.Name = "panelCommandPanel"
        Me.panelCommandPanel.Size = New System.Drawing.Size(200, 30)
        '
        'lblSelectPhoto
        '
        Me.lblSelectPhoto.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblSelectPhoto.Name = "lblSelectPhoto"
        Me.lblSelectPhoto.Size = New System.Drawing.Size(100, 30)
        Me.lblSelectPhoto.Text = "Select"
        '
        'lblRemovePicture
        '
        Me.lblRemovePicture.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblRemovePicture.Name = "lblRemovePicture"
        Me.lblRemovePicture.Size = New System.Drawing.Size(100, 30)
        Me.lblRemovePicture.Text = "Remove"
        '
        'albevan_PhotoSelectorCTRL
        '
        Me.Controls.Add(Me.picSelectedImage)
        Me.Controls.Add(Me.panelCommandPanel)
        Me.Name = "albevan_PhotoSelectorCTRL"
        Me.Size = New System.Drawing.Size(200, 180)
        Me.panelCommandPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
