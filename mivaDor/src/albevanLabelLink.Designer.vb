Partial Class albevanLabelLink
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents picLine As System.Windows.Forms.PictureBox
    Friend WithEvents lblLinkDescription As System.Windows.Forms.LinkLabel
    Friend WithEvents lblLinkText As System.Windows.Forms.LinkLabel
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.picLine = New System.Windows.Forms.PictureBox()
        Me.lblLinkText = New System.Windows.Forms.LinkLabel()
        Me.lblLinkDescription = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'picLine
        '
        Me.picLine.BackColor = System.Drawing.Color.Silver
        Me.picLine.Dock = System.Windows.Forms.DockStyle.Top
        Me.picLine.Name = "picLine"
        Me.picLine.Size = New System.Drawing.Size(250, 1)
        '
        'lblLinkText
        '
        Me.lblLinkText.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblLinkText.Name = "lblLinkText"
        Me.lblLinkText.Size = New System.Drawing.Size(250, 20)
        '
        'lblLinkDescription
        '
        Me.lblLinkDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLinkDescription.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblLinkDescription.Name = "lblLinkDescription"
        '
        'albevanLabelLink
        '
        Me.Controls.Add(Me.lblLinkDescription)
        Me.Controls.Add(Me.lblLinkText)
        Me.Controls.Add(Me.picLine)
        Me.Name = "albevanLabelLink"
        Me.Size = New System.Drawing.Size(250, 45)
        Me.ResumeLayout(False)

    End Sub
End Class
