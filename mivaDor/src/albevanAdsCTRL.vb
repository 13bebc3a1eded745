''' <summary>
''' Wraps the WebBrowser1 control and raises its DocumentCompleted event again as this control's own
''' event, with this control as sender and the loaded URL in a DocumentCompletedEventArgs. The
''' DefaultEvent attribute makes that event the one the designer wires up by default. documentText
''' and document read straight from the inner browser, so they show whatever page it has loaded at
''' that moment. isEnableScroll and pageLink only store values in fields.
''' </summary>
<ComponentModel.DefaultEvent("DocumentCompleted")> _
Public Class albevanAdsCTRL

#Region "Constantes"

    Private Const Me_NAME As String = "PB CTRL"

#End Region

#Region "Global variables of the Class"
    Private p_enableScroll As Boolean
    Private p_pageLink As String
#End Region

#Region "Class events and events Handler"

    Public Event DocumentCompleted(ByVal sender As System.Object, ByVal e As DocumentCompletedEventArgs)

#End Region

#Region "Global private methods of the class"

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' The sender is replaced with Me so handlers get the wrapper control, not the inner
        ' browser.
        RaiseEvent DocumentCompleted(Me, New DocumentCompletedEventArgs(e.Url))
    End Sub




#End Region

#Region "Controls properties"

    Public ReadOnly Property documentText() As String
        Get
            Return Me.WebBrowser1.DocumentText
        End Get

    End Property

    Public ReadOnly Property document() As HtmlDocument
        Get
            Return Me.WebBrowser1.Document
        End Get
    End Property

    Public Property isEnableScroll() As Boolean
        Get
            Return Me.p_enableScroll
        End Get
        Set(ByVal value As Boolean)
            Me.p_enableScroll = value
        End Set
    End Property

    Public Property pageLink() As String
        Get
            Return Me.p_pageLink
        End Get
        Set(ByVal value As String)
            Me.p_pageLink = value
        End Set
    End Property

#End Region


End Class
