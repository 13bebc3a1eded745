' Declares only a module code constant and no other members.
Imports BibCommons
Public Class albevanRegg
    Const MODULE_CODE As String = "--"

End Class
