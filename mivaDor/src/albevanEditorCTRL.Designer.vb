<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class albevanEditorCTRL
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents wb As System.Windows.Forms.WebBrowser
    Private WithEvents tsFont As System.Windows.Forms.ToolStrip
    Private WithEvents tscbStyles As System.Windows.Forms.ToolStripComboBox
    Private WithEvents tscbFontName As System.Windows.Forms.ToolStripComboBox
    Private WithEvents tscbFontSize As System.Windows.Forms.ToolStripComboBox
    Private WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tssbForeColor As System.Windows.Forms.ToolStripDropDownButton
    Private WithEvents blackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents grayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents darkGrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents lightDrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents whiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents aquaMarineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents blueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents navyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents purpleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents deepPinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents violetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents pinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents darkGreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents greenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents yellowGreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents orangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents redToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents brownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents burlyWoodToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents beigeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents tssbBackColor As System.Windows.Forms.ToolStripDropDownButton
    Private WithEvents tsMnuBlack As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsBold As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsItalic As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsUnderline As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbStrikeout As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbJustifyLeft As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbJustifyCenter As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbJustifyRight As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbJustifyFull As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbSubscript As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbSuperscript As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbUnorderedList As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbOrderedList As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbIndent As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbOutdent As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbCreateLink As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbUnlink As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbCreateBookmark As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents tsbImage As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbHR As System.Windows.Forms.ToolStripButton
    Private WithEvents tsbRemoveFormat As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsOpenSource As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsZoom As System.Windows.Forms.ToolStripButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.wb = New System.Windows.Forms.WebBrowser()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'wb
        '
        Me.wb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wb.Name = "wb"
        '
        'albevanEditorCTRL
        '
        Me.Controls.Add(Me.wb)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "albevanEditorCTRL"
        Me.Size = New System.Drawing.Size(400, 300)
        Me.ResumeLayout(False)

    End Sub

End Class
