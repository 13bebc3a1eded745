Imports System
Imports System.IO.Stream
Imports System.Reflection

Imports BibCommons

Friend Module RegistrationHelper
    Const MODULE_CODE As String = "RG"

    Private rnd As New Random
    Private _emailKey As Integer = rnd.Next(14, 22)
    Private _nameKey As Integer = 177
    Private _userNumberKey As Integer = 60

End Module
