<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanAdsCTRL
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Name = "WebBrowser1"
        '
        'albevanAdsCTRL
        '
        Me.Controls.Add(Me.WebBrowser1)
        Me.Name = "albevanAdsCTRL"
        Me.Size = New System.Drawing.Size(300, 250)
        Me.ResumeLayout(False)

    End Sub
End Class
