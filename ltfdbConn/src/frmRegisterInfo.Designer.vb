<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRegisterInfo
    Inherits mivaDor.albevanTemplate

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelTop As System.Windows.Forms.Panel
    Friend WithEvents AlbevanHeader1 As mivaDor.albevanHeader
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents panelMain As System.Windows.Forms.Panel
    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblChoice As System.Windows.Forms.Label
    Friend WithEvents mnuHelp As mivaDor.albevanMenuItem
    Friend WithEvents txtSerial As System.Windows.Forms.TextBox
    Friend WithEvents lblUs As System.Windows.Forms.Label
    Friend WithEvents panelBarTop As System.Windows.Forms.Panel
    Friend WithEvents lblTitleBar As System.Windows.Forms.Label
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents mnuAskForAtrialKey As mivaDor.albevanMenuItem
End Class
