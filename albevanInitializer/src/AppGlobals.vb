''' <summary>
''' Shares one English-configured commons instance and the logged-in user name across the
''' application.
''' </summary>
Module AppGlobals
    Public commons As New BibCommons.albevanCommons(BibCommons.albevanCommons.CURRENT_LANGUAGE.ENGLISH)
    Public loggedUser As String = "jwp"
End Module
