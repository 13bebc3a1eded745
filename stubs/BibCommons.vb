' Stand-in for the maker's BibCommons library, which can't be had here: only the members
' that this project calls (the language-aware commons and the file and date helpers).
Namespace BibCommons

    Public Class albevanCommons

        Public Enum CURRENT_LANGUAGE
            ITALIAN
            FRENCH
            ENGLISH
        End Enum

        Public Sub New(ByVal language As CURRENT_LANGUAGE)
        End Sub
    End Class

    Public Class ClassFile
    End Class

    Public Class ClassDate
    End Class

End Namespace
