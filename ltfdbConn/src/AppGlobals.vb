' Shares one base URL and single helper instances, with commons set to Italian, across the
' project.
Imports BibCommons

Module AppGlobals
    Public Const BASIC_URL As String = "http://www.belvevel.example/"

    Public commons As New albevanCommons(albevanCommons.CURRENT_LANGUAGE.ITALIAN)
    Public fso As New ClassFile
    Public dte As New ClassDate
End Module
