''' <summary>
''' A class whose only members are a module code, a product name and a numeric product key.
''' </summary>
Public Class frmRegisterInfo
    Const MODULE_CODE As String = "REG MN"


    Public product_Name As String
    Public product_Key As Integer

End Class
