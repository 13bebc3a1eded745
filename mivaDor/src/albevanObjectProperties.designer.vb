<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanObjectProperties
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitle As System.Windows.Forms.LinkLabel
    Friend WithEvents picShown As System.Windows.Forms.PictureBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents WebBrowser As System.Windows.Forms.WebBrowser

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.LinkLabel()
        Me.picShown = New System.Windows.Forms.PictureBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Size = New System.Drawing.Size(150, 20)
        '
        'picShown
        '
        Me.picShown.Dock = System.Windows.Forms.DockStyle.Left
        Me.picShown.Size = New System.Drawing.Size(64, 80)
        Me.picShown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'lblMessage
        '
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'albevanObjectProperties
        '
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.picShown)
        Me.Controls.Add(Me.lblTitle)
        Me.Size = New System.Drawing.Size(150, 100)
        Me.ResumeLayout(False)

    End Sub
End Class
