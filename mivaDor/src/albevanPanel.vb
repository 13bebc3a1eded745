' Holds one private Boolean flag, isScalling, for the panel class.
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms.Form
Public Class albevanPanel

    Private isScalling As Boolean
End Class
