Partial Class albevanHeader
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Designer
    'Requise par le Concepteur de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents lblClose1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblMaximize2 As System.Windows.Forms.LinkLabel
    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblMinimize As System.Windows.Forms.LinkLabel

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.panelMain = New System.Windows.Forms.Panel()
        Me.panelTop = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblMinimize = New System.Windows.Forms.LinkLabel()
        Me.lblMaximize2 = New System.Windows.Forms.LinkLabel()
        Me.lblClose1 = New System.Windows.Forms.LinkLabel()
        Me.panelTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'panelMain
        '
        Me.panelMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.panelMain.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelMain.Name = "panelMain"
        Me.panelMain.Size = New System.Drawing.Size(30, 30)
        '
        'panelTop
        '
        Me.panelTop.Controls.Add(Me.lblTitle)
        Me.panelTop.Controls.Add(Me.lblMinimize)
        Me.panelTop.Controls.Add(Me.lblMaximize2)
        Me.panelTop.Controls.Add(Me.lblClose1)
        Me.panelTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelTop.Name = "panelTop"
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMinimize
        '
        Me.lblMinimize.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblMinimize.Name = "lblMinimize"
        Me.lblMinimize.Size = New System.Drawing.Size(24, 30)
        Me.lblMinimize.Text = "-"
        '
        'lblMaximize2
        '
        Me.lblMaximize2.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblMaximize2.Name = "lblMaximize2"
        Me.lblMaximize2.Size = New System.Drawing.Size(24, 30)
        Me.lblMaximize2.Text = "[ ]"
        '
        'lblClose1
        '
        Me.lblClose1.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblClose1.Name = "lblClose1"
        Me.lblClose1.Size = New System.Drawing.Size(24, 30)
        Me.lblClose1.Text = "X"
        '
        'albevanHeader
        '
        Me.Controls.Add(Me.panelTop)
        Me.Controls.Add(Me.panelMain)
        Me.Name = "albevanHeader"
        Me.Size = New System.Drawing.Size(400, 30)
        Me.panelTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
