''' <summary>
''' Argument of albevanAdsCTRL.DocumentCompleted: the Url of the document that finished loading.
''' </summary>
Public Class DocumentCompletedEventArgs
    Inherits WebBrowserDocumentCompletedEventArgs

    Public Sub New(ByVal url As Uri)
        MyBase.New(url)
    End Sub
End Class
