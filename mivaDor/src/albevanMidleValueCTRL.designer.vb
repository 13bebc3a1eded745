<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanMidleValueCTRL
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdComparator As System.Windows.Forms.ComboBox
    Friend WithEvents lblBetween As System.Windows.Forms.Label
    Friend WithEvents txtMinValue As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxValue As System.Windows.Forms.TextBox
    Friend WithEvents lblAnd As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdComparator = New System.Windows.Forms.ComboBox()
        Me.lblAnd = New System.Windows.Forms.Label()
        Me.txtMaxValue = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'cmdComparator
        '
        Me.cmdComparator.Location = New System.Drawing.Point(0, 0)
        Me.cmdComparator.Size = New System.Drawing.Size(80, 21)
        '
        'lblAnd
        '
        Me.lblAnd.Location = New System.Drawing.Point(84, 0)
        Me.lblAnd.Size = New System.Drawing.Size(30, 21)
        Me.lblAnd.Text = "and"
        Me.lblAnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMaxValue
        '
        Me.txtMaxValue.Location = New System.Drawing.Point(118, 0)
        Me.txtMaxValue.Size = New System.Drawing.Size(80, 21)
        '
        'albevanMidleValueCTRL
        '
        Me.Controls.Add(Me.cmdComparator)
        Me.Controls.Add(Me.lblAnd)
        Me.Controls.Add(Me.txtMaxValue)
        Me.Size = New System.Drawing.Size(200, 22)
        Me.ResumeLayout(False)

    End Sub
End Class
