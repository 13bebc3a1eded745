<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanMenuItem
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picShownPicture As System.Windows.Forms.PictureBox
    Friend WithEvents lblLinkMenu As System.Windows.Forms.LinkLabel
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblDescription As System.Windows.Forms.LinkLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picShownPicture = New System.Windows.Forms.PictureBox()
        Me.lblLinkMenu = New System.Windows.Forms.LinkLabel()
        Me.lblDescription = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'picShownPicture
        '
        Me.picShownPicture.Dock = System.Windows.Forms.DockStyle.Left
        Me.picShownPicture.Name = "picShownPicture"
        Me.picShownPicture.Size = New System.Drawing.Size(32, 40)
        Me.picShownPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'lblLinkMenu
        '
        Me.lblLinkMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLinkMenu.Name = "lblLinkMenu"
        Me.lblLinkMenu.Size = New System.Drawing.Size(168, 20)
        '
        'lblDescription
        '
        Me.lblDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDescription.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblDescription.Name = "lblDescription"
        '
        'albevanMenuItem
        '
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblLinkMenu)
        Me.Controls.Add(Me.picShownPicture)
        Me.Size = New System.Drawing.Size(200, 40)
        Me.ResumeLayout(False)

    End Sub
End Class
