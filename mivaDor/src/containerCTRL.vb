' Declares a class carrying a location tag constant, and a module whose two public helper objects
' are shared by all code in the project.
Imports BibCommons

Public Class containerCTRL


#Region "VARS"

    Private Const c_WHERE_AM_I As String = "CONTAINER"

#End Region


End Class

Module SharedServices
    Public commons As New albevanCommons(albevanCommons.CURRENT_LANGUAGE.ENGLISH)
    Public _fileSystemObject As New ClassFile
End Module
