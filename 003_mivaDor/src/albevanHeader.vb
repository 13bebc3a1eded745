Public Class albevanHeader
    Shared albevanHeader_IC_AllobjectList As New System.Collections.Generic.List(Of WeakReference) ' liste de type weakreference definie dans l'espace de nom systeme.collection.generic
    Const This_ClassName As String = "albevanHeader"

    Dim m_isMouseInLbl_MENU_area As Boolean 'To know if the mouse is on label Menu area.
    Dim m_isMouseDown As Boolean
    Dim m_fileLOG_name As String  ' LOG file name

    Dim currentMouseX As Integer
    Dim currentMouseY As Integer

#Region "Custom Events"
    Public Event closed()
    Public Event reduced()
    Public Event moveControl(ByVal albevanHeader As albevanHeader, ByVal X As Long, ByVal Y As Long)

#End Region

#Region "properties GET AND SET HANDLING"

    ''' <summary>
    ''' Toggles maximize and minimize together but never close. The getter reads only lblMaximize2,
    ''' so it can disagree with isActiveMinimize.
    ''' </summary>
    Property isShowControlBox As Boolean
        Get
            Return Me.lblMaximize2.Visible
        End Get
        Set(value As Boolean)
            Me.lblMaximize2.Visible = value
            Me.lblMinimize.Visible = value

        End Set
    End Property
    ''' <summary>
    ''' WithEvents lets handler methods bind to the parent form's events through Handles clauses.
    ''' </summary>
    Private WithEvents p_ParentDialog As Form
    Property parentDialog As Form
        Get
            Return p_ParentDialog
        End Get
        Set(ByVal dialog As Form)

            ' The field must be set first because the AddHandler lines read it back through
            ' parentDialog. Assigning Nothing therefore throws at the first AddHandler.
            p_ParentDialog = dialog
            ' Handlers are added on every assignment and none are removed here. Assigning the same
            ' form twice runs each handler twice per event, and a previous form keeps its
            ' handlers.
            AddHandler parentDialog.Paint, AddressOf Me.CustomHeader_Paint
            AddHandler parentDialog.MouseMove, AddressOf form_mouseMove

        End Set

    End Property

    ''' <summary>
    ''' Only the top panel is recoloured. The UserControl's own BackColor is shadowed and left
    ''' unchanged.
    ''' </summary>
    Public Overloads Property BackColor As Color
        Get
            Return Me.panelTop.BackColor
        End Get
        Set(value As Color)
            Me.panelTop.BackColor = value
        End Set
    End Property

    Property mainPictureName As String

    Property isLoadmainPicture As Boolean

    Property isLoadLeftPicture As Boolean

    ''' <summary>
    ''' Shadows the inherited Font by name with a plain stored value. Child label fonts are not
    ''' changed by it.
    ''' </summary>
    Property Font As Font

    Property titleAutosize As Boolean

    Property titleDock As DockStyle

    Property titleAnchor As AnchorStyles

    Property titleLocation As Point


    Overloads Property ForeColor As System.Drawing.Color
        Get
            Return lblTitle.ForeColor
        End Get


        Set(value As System.Drawing.Color)
            lblTitle.ForeColor = value
        End Set
    End Property

#End Region

#Region "Inherited Properties GET AND SET HANDLING"
    ''' <summary>
    ''' Stored as panelMain's background image, not on a PictureBox.
    ''' </summary>
    Property HeaderPicture As Image
        Set(ByVal value As Image)

            Me.panelMain.BackgroundImage = value
        End Set
        Get
            Return Me.panelMain.BackgroundImage
        End Get

    End Property
    Property title As String
        Set(ByVal value As String)
            Me.lblTitle.Text = value
        End Set
        Get
            Return Me.lblTitle.Text
        End Get

    End Property

#End Region

    Property isActiveMinimize() As Boolean
        Set(ByVal value As Boolean)
            Me.lblMinimize.Visible = value
        End Set
        Get
            Return Me.lblMinimize.Visible
        End Get
    End Property

    Property isActiveClose() As Boolean
        Set(ByVal value As Boolean)
            Me.lblClose1.Visible = value
        End Set
        Get
            Return Me.lblClose1.Visible
        End Get
    End Property
    ''' <summary>
    ''' Shares lblMaximize2.Visible with isShowControlBox.
    ''' </summary>
    Property isActiveMaximize() As Boolean
        Get
            Return Me.lblMaximize2.Visible
        End Get
        Set(value As Boolean)
            Me.lblMaximize2.Visible = value
        End Set
    End Property


    Property albevan_Title_TextAlign As ContentAlignment
        Get
            Return Me.lblTitle.TextAlign
        End Get
        Set(value As ContentAlignment)
            Me.lblTitle.TextAlign = value
        End Set
    End Property


End Class
