''' <summary>
''' An empty control class with no members of its own.
''' </summary>
Public Class albevanControlBoxCTRL

End Class
