Partial Class albevanButton
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picButton As System.Windows.Forms.PictureBox

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picButton = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'picButton
        '
        Me.picButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picButton.Name = "picButton"
        Me.picButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'albevanButton
        '
        Me.Controls.Add(Me.picButton)
        Me.Name = "albevanButton"
        Me.Size = New System.Drawing.Size(32, 32)
        Me.ResumeLayout(False)

    End Sub
End Class
