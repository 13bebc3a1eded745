<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picMain As System.Windows.Forms.PictureBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OuvrirMailSenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopAllServicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents StartDirectMailerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestartServicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PauseTheSenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
