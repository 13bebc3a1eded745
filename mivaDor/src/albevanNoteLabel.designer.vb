<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanNoteLabel
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picInformation As System.Windows.Forms.PictureBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lblLine As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picInformation = New System.Windows.Forms.PictureBox()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'picInformation
        '
        Me.picInformation.Dock = System.Windows.Forms.DockStyle.Left
        Me.picInformation.Size = New System.Drawing.Size(24, 30)
        Me.picInformation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'lblInfo
        '
        Me.lblInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLine
        '
        Me.lblLine.BackColor = System.Drawing.Color.Silver
        Me.lblLine.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblLine.Size = New System.Drawing.Size(250, 1)
        '
        'albevanNoteLabel
        '
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.picInformation)
        Me.Controls.Add(Me.lblLine)
        Me.Size = New System.Drawing.Size(250, 31)
        Me.ResumeLayout(False)

    End Sub
End Class
