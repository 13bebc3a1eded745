''' <summary>
''' A form class whose only member of its own is the Me_NAME constant.
''' </summary>
Public Class frmSourceCode

    Private Const Me_NAME As String = "SCDLG"

End Class
