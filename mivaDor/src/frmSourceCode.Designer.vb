<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSourceCode
    Inherits frmModel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents panelFooter As System.Windows.Forms.Panel
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents txtSourceCode As System.Windows.Forms.TextBox
    Friend WithEvents btnCopyToClipboard As System.Windows.Forms.Button
End Class
