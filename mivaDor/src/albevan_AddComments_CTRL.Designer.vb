<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevan_AddComments_CTRL
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AlbevanMenuItem1 As albevanMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AlbevanMenuItem1 = New mivaDor.albevanMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'AlbevanMenuItem1
        '
        Me.AlbevanMenuItem1.Dock = System.Windows.Forms.DockStyle.Top
        Me.AlbevanMenuItem1.Name = "AlbevanMenuItem1"
        '
        'albevan_AddComments_CTRL
        '
        Me.Controls.Add(Me.AlbevanMenuItem1)
        Me.Name = "albevan_AddComments_CTRL"
        Me.Size = New System.Drawing.Size(200, 40)
        Me.ResumeLayout(False)

    End Sub
End Class
