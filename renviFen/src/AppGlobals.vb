''' <summary>
''' Shares BibCommons helper instances, one built with the French language option, and a flag that
''' starts True, across the whole application.
''' </summary>
Module AppGlobals
    Private Const mMODULE_NAME As String = "dec"
    Public commons As New BibCommons.albevanCommons(BibCommons.albevanCommons.CURRENT_LANGUAGE.FRENCH)
    Public fso As New BibCommons.ClassFile
    Public dte As New BibCommons.ClassDate
    Public isLightVersion As Boolean = True
End Module
