Partial Class albevanLabel
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents lblFooter As System.Windows.Forms.Label
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents lblTextData As System.Windows.Forms.LinkLabel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblColor As System.Windows.Forms.Label

    'Required by the Windows Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.panelMain = New System.Windows.Forms.Panel()
        Me.lblColor = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblTextData = New System.Windows.Forms.LinkLabel()
        Me.lblFooter = New System.Windows.Forms.Label()
        Me.panelMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.Controls.Add(Me.lblColor)
        Me.panelMain.Controls.Add(Me.lblTitle)
        Me.panelMain.Controls.Add(Me.lblTextData)
        Me.panelMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelMain.Name = "panelMain"
        '
        'lblColor
        '
        Me.lblColor.Location = New System.Drawing.Point(4, 6)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Size = New System.Drawing.Size(10, 10)
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(20, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(100, 22)
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTextData
        '
        Me.lblTextData.Location = New System.Drawing.Point(126, 0)
        Me.lblTextData.Name = "lblTextData"
        Me.lblTextData.Size = New System.Drawing.Size(170, 22)
        '
        'lblFooter
        '
        Me.lblFooter.BackColor = System.Drawing.Color.Silver
        Me.lblFooter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblFooter.Name = "lblFooter"
        Me.lblFooter.Size = New System.Drawing.Size(300, 1)
        '
        'albevanLabel
        '
        Me.Controls.Add(Me.panelMain)
        Me.Controls.Add(Me.lblFooter)
        Me.Name = "albevanLabel"
        Me.Size = New System.Drawing.Size(300, 23)
        Me.panelMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
