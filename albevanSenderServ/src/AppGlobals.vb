' Holds shared state for the whole program: helpers built once when the module loads, flags, and a
' folder path.
Imports System.Reflection

Module AppGlobals

    Public p_eventLogFolder As String = ""
    Public instanceNumber As Integer
    Private Const ModuleName As String = "dec"
    Public commons As BibCommons.albevanCommons = New BibCommons.albevanCommons(BibCommons.albevanCommons.CURRENT_LANGUAGE.FRENCH)
    Public FileHelper As BibCommons.ClassFile = New BibCommons.ClassFile()
    Public DateHelper As BibCommons.ClassDate = New BibCommons.ClassDate()
    Public isLightVersion As Boolean = True

    ''' <summary>
    ''' The underlying integers are 1, 0 and 3, not in sequence, so any stored or compared number
    ''' must match these exactly.
    ''' </summary>
    Public Enum SENDING_STATUS As Integer
        SUCCESS = 1
        FAILED = 0
        NONE = 3
    End Enum

End Module
