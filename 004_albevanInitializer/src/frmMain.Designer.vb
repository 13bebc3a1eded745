<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblCheckingFolderAccess As System.Windows.Forms.CheckBox
    Friend WithEvents chkGeneralSettings As System.Windows.Forms.CheckBox
    Friend WithEvents lblWait As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents chkFont As System.Windows.Forms.CheckBox
    Friend WithEvents TimerCloser As System.Windows.Forms.Timer
    Friend WithEvents chkCheckMySQlFolder As System.Windows.Forms.CheckBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblUS As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
