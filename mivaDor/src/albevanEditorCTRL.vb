''' <summary>
''' Use when you want to avoid the System.Windows.Form.WebBrowser control's
''' limited EditMode property values which only include "text/html;charset=UTF-8"
''' or "text/plain; charset=UTF-8". The EditModes don't offer much flexibility and 
''' controls are very obviously lacking. This written control offers better styling 
''' options (fonts, font sizes and stylesheet selection) for moderately complex HTML 
''' editing with formatting controls and source view.
''' </summary>
''' <remarks></remarks>
Partial Public Class albevanEditorCTRL

    ''' <summary>
    ''' Member variables, Methods, and Enumerations
    ''' </summary>
    ''' <remarks></remarks>
#Region "Member variables, Methods, Constants, and Enumerations"

    Private Const EDITOR_CODE As String = "EDT"
    Private m_isShowCommand As Boolean   'isShowCommand
    Private m_fonts() As FontFamily


    Private Enum Exec As Integer
        ''' <summary>
        ''' Must match the OLECMDID value the browser expects for optical zoom.
        ''' </summary>
        OLECMDID_OPTICAL_ZOOM = 63
    End Enum

    Private Enum ExecOpt As Integer
        OLECMDEXECOPT_DODEFAULT = 0
        OLECMDEXECOPT_PROMPTUSER = 1
        OLECMDEXECOPT_DONTPROMPTUSER = 2
        OLECMDEXECOPT_SHOWHELP = 3
    End Enum

#End Region

    ''' <summary>
    ''' Properties and Event Handlers
    ''' </summary>
    ''' <remarks></remarks>
#Region "Properties and Event Handlers"

    Public Property isShowCommandPanel As Boolean
        Get
            Return m_isShowCommand
        End Get
        Set(ByVal Value As Boolean)
            m_isShowCommand = Value
            ' Only ToolStrip1 is toggled; tsFont stays visible either way.
            ToolStrip1.Visible = m_isShowCommand
        End Set
    End Property

    Public Property fonts As FontFamily()
        Get
            Return m_fonts
        End Get
        Set(ByVal Value As FontFamily())
            m_fonts = Value
        End Set
    End Property

    Public Property documentStream As System.IO.MemoryStream
        Get
            Return wb.DocumentStream
        End Get
        Set(ByVal value As System.IO.MemoryStream)
            ' Loading a stream replaces the document asynchronously, so isEditable may not be
            ' usable until loading completes.
            wb.DocumentStream = value
        End Set
    End Property

    Public Property ScrollBarsEnabled As Boolean
        Get
            Return wb.ScrollBarsEnabled
        End Get
        Set(ByVal value As Boolean)
            wb.ScrollBarsEnabled = value
        End Set
    End Property
    Public ReadOnly Property document As HtmlDocument
        Get
            Return wb.Document()
        End Get
    End Property

    Public Property isEditable As Boolean
        Get
            ' Only an attribute value of "true", in any case, counts as editable, so "inherit" or
            ' an absent attribute reads as read-only. This throws if no document has loaded yet,
            ' because Body is then unavailable.
            Return String.Equals(document.Body.GetAttribute("contentEditable"), "true", StringComparison.OrdinalIgnoreCase)
        End Get
        Set(ByVal Value As Boolean)
            ' Writes "false" explicitly rather than removing the attribute, so the getter reads
            ' False afterwards.
            document.Body.SetAttribute("contentEditable", If(Value, "true", "false"))
        End Set
    End Property

#End Region

End Class
