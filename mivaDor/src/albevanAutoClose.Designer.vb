<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanAutoClose
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TimerAutoClose As System.Windows.Forms.Timer
    Friend WithEvents lblTitle As System.Windows.Forms.LinkLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TimerAutoClose = New System.Windows.Forms.Timer(Me.components)
        Me.lblTitle = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'TimerAutoClose
        '
        Me.TimerAutoClose.Interval = 1000
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblTitle.Name = "lblTitle"
        '
        'albevanAutoClose
        '
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "albevanAutoClose"
        Me.Size = New System.Drawing.Size(250, 22)
        Me.ResumeLayout(False)

    End Sub
End Class
