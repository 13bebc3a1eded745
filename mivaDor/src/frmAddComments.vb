' Holds a location tag, one instance counter shared by the whole class, and a product name and
' category id for each instance.
Option Explicit On
Option Strict On
Imports mivaDor.sharedENUM
Imports BibCommons

Public Class frmAddComments

#Region "VARS"


    Private Const C_WHERE_AM_I As String = "CMT DLG"

    Public Shared instanceNumber As Integer = 0
    Public product_Name As String
    Public idCategory As Integer

#End Region


End Class
