<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanMessageCTRL
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents picInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblGoBack As System.Windows.Forms.LinkLabel
    Friend WithEvents AlbevanMenuItem1 As albevanMenuItem

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblGoBack = New System.Windows.Forms.LinkLabel()
        Me.AlbevanMenuItem1 = New mivaDor.albevanMenuItem()
        Me.SuspendLayout()
        '
        'lblMessage
        '
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGoBack
        '
        Me.lblGoBack.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblGoBack.Name = "lblGoBack"
        Me.lblGoBack.Size = New System.Drawing.Size(300, 20)
        '
        'AlbevanMenuItem1
        '
        Me.AlbevanMenuItem1.Dock = System.Windows.Forms.DockStyle.Bottom
        '
        'albevanMessageCTRL
        '
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblGoBack)
        Me.Controls.Add(Me.AlbevanMenuItem1)
        Me.Size = New System.Drawing.Size(300, 150)
        Me.ResumeLayout(False)

    End Sub
End Class
