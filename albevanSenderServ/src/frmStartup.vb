''' <summary>
''' Declares the public frmStartup class with an empty body that defines no members or logic.
''' </summary>
Public Class frmStartup

End Class
