''' <summary>
''' Declares the shared header class with an empty body.
''' </summary>
Public Class albevanSharedHeader

End Class
