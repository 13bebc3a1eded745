Imports System.ComponentModel
Imports System.Runtime.CompilerServices
''' <summary>
''' Double-clicking this control in the designer opens a handler for onMenuClicked, the default
''' event.
''' </summary>
<DefaultEvent("onMenuClicked")> _
Public Class albevanMenuItem

    ''' <summary>
    ''' NAME OF THE INSTANCE
    ''' </summary>
    Private Const NAME As String = "LTFMENU ITEM"

    ''' <summary>
    ''' The values rise from no right to write access, and IGNORE_RIGHT sits below NO_RIGHT at -1.
    ''' </summary>
    Public Enum LEVEL_ACCES_CONTANT
        IGNORE_RIGHT = -1
        NO_RIGHT = 0
        READ_LEVEL = 1
        WRITE_LEVEL = 2
    End Enum

    ''' <summary>
    ''' ID OF THE MENU ITEM
    ''' </summary>
    Private idMenuItem As Integer

    ''' <summary>
    ''' THE MINIMUM ACCCES LEVEL FOR THIS MENU TO BE DISPLAYED
    ''' </summary>
    Private level_Acces As LEVEL_ACCES_CONTANT

    Private m_IsAutoCheckingAccessRight As Boolean

    Private basicURL As String

    Private microLink As String

    Private isRightDeclared As Boolean

    Private m_IsAutoAddBasicURL As Boolean

    Private m_DisableLinkColor As Color
    ''' <summary>
    ''' Occurs when [on menu clicked].
    ''' </summary>
    Public Event onMenuClicked()


    ''' <summary>
    ''' This decides how the image fits picShownPicture. For example, Zoom keeps the image's aspect
    ''' ratio inside the box.
    ''' </summary>
    Public Property pictureSizeMode() As PictureBoxSizeMode
        Get
            Return Me.picShownPicture.SizeMode
        End Get
        Set(ByVal value As PictureBoxSizeMode)
            Me.picShownPicture.SizeMode = value
        End Set
    End Property


    Public Property DisabledLinkColor() As Color
        Get
            Return Me.m_DisableLinkColor
        End Get
        Set(ByVal value As Color)
            Me.m_DisableLinkColor = value
        End Set
    End Property


    ''' <summary>
    ''' Gets or sets the color of the background of this control.
    ''' </summary>
    ''' <value>
    ''' The color of the background of this control.
    ''' </value>
    Public Overloads Property BackColor() As Color
        Get
            ' This reads only the description label. The setter keeps it equal to the link label.
            Return Me.lblDescription.BackColor
        End Get
        Set(ByVal value As Color)
            ' Both labels take the color, but the picture box keeps its own, which is set through
            ' albevan_PictureBackColor.
            Me.lblDescription.BackColor = value
            Me.lblLinkMenu.BackColor = value
        End Set
    End Property


    ''' <summary>
    ''' Overloads hides the inherited member, and only the link label is aligned, not the
    ''' description.
    ''' </summary>
    Public Overloads Property TextAlign() As ContentAlignment
        Get
            Return Me.lblLinkMenu.TextAlign
        End Get
        Set(ByVal value As ContentAlignment)
            Me.lblLinkMenu.TextAlign = value
        End Set
    End Property

    ''' <summary>
    ''' This sizes the picture box to its image, not this control.
    ''' </summary>
    Public Overloads Property AutoSize() As Boolean
        Get
            Return Me.picShownPicture.AutoSize
        End Get
        Set(ByVal value As Boolean)
            Me.picShownPicture.AutoSize = value
        End Set
    End Property

    Public Overloads Property RightToLeft() As Windows.Forms.RightToLeft
        Get
            Return Me.lblLinkMenu.RightToLeft
        End Get
        Set(ByVal value As Windows.Forms.RightToLeft)
            Me.lblLinkMenu.RightToLeft = value
        End Set
    End Property


    ''' <summary>
    ''' Only the description label takes this color, and the link label is left as it is.
    ''' </summary>
    Public Overloads Property ForeColor() As Color
        Get
            Return Me.lblDescription.ForeColor
        End Get
        Set(ByVal value As Color)
            Me.lblDescription.ForeColor = value
        End Set
    End Property

    Public Property albevan_PictureBackColor() As Color
        Get
            Return Me.picShownPicture.BackColor
        End Get
        Set(ByVal value As Color)
            Me.picShownPicture.BackColor = value
        End Set
    End Property

    Public Property albevan_IsShowDescription() As Boolean
        Get
            Return Me.lblDescription.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.lblDescription.Visible = value
        End Set
    End Property

    Public Property albevan_Description() As String
        Get
            Return Me.lblDescription.Text
        End Get
        Set(ByVal value As String)
            Me.lblDescription.Text = value
        End Set
    End Property

    Public Property albevan_IsAutoAddBasicURL() As Boolean
        Get
            Return Me.m_IsAutoAddBasicURL
        End Get
        Set(ByVal value As Boolean)
            Me.m_IsAutoAddBasicURL = value
        End Set
    End Property

    Public Property albevan_BasicUrl() As String
        Get
            Return Me.basicURL
        End Get
        Set(ByVal value As String)
            Me.basicURL = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the albevan link.
    ''' </summary>
    ''' <value>
    ''' The albevan link.
    ''' </value>
    Public Property albevan_Link() As String

        Get
            Return Me.microLink
        End Get
        Set(ByVal value As String)
            Me.microLink = value
        End Set
    End Property

    Public Property linkBehavior() As LinkBehavior
        Get
            Return Me.lblLinkMenu.LinkBehavior
        End Get
        Set(ByVal value As LinkBehavior)
            Me.lblLinkMenu.LinkBehavior = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the is active generate file post access.
    ''' </summary>
    ''' <value>
    ''' The is active generate file post access.
    ''' </value>
    Public Property albevan_IsGenerateFileAccessRight() As Boolean
        Get
            Return Me.m_IsAutoCheckingAccessRight
        End Get
        Set(ByVal value As Boolean)
            Me.m_IsAutoCheckingAccessRight = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets a value indicating whether [is active menu post access].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [is active menu post access]; otherwise, <c>false</c>.
    ''' </value>
    Public Property albevan_IsActiveAutoCheckingAccessRight() As Boolean
        Get
            Return Me.isRightDeclared
        End Get
        Set(ByVal value As Boolean)
            Me.isRightDeclared = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the level post access.
    ''' </summary>
    ''' <value>
    ''' The level of acces.
    ''' </value>
    Public Property albevan_Level_Access() As LEVEL_ACCES_CONTANT

        Get
            ' A new item starts at NO_RIGHT, the zero value of the enum, until this is set.
            Return Me.level_Acces
        End Get
        Set(ByVal value As LEVEL_ACCES_CONTANT)
            Me.level_Acces = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the ID menu item.
    ''' </summary>
    ''' <value>
    ''' The ID menu item.
    ''' </value>
    Public Property albevan_IdFunction() As Integer
        Get
            ' A new item has ID 0 until this is set.
            Return Me.idMenuItem
        End Get
        Set(ByVal value As Integer)
            Me.idMenuItem = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the size of the albevan Picture.
    ''' </summary>
    ''' <value>
    ''' The size of the albevan Picture.
    ''' </value>
    Public Property albevan_ShownPictureSize() As Size

        Get
            Return Me.picShownPicture.Size
        End Get
        Set(ByVal value As Size)
            ' While AutoSize is on, the picture box sizes itself to its image, so a size set here
            ' may not hold.
            Me.picShownPicture.Size = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the albevan picture.
    ''' </summary>
    ''' <value>
    ''' The albevan picture.
    ''' </value>
    Public Property albevan_ShownPicture() As Image

        Get
            Return Me.picShownPicture.Image
        End Get
        Set(ByVal value As Image)
            Me.picShownPicture.Image = value
            RemoveHandler Me.picShownPicture.Paint, AddressOf Me.drawPicturePaint
            AddHandler Me.picShownPicture.Paint, AddressOf Me.drawPicturePaint
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the menu text.
    ''' </summary>
    ''' <value>
    ''' The menu text.
    ''' </value>
    Public Property albevan_MenuText() As String

        Get
            Return Me.lblLinkMenu.Text
        End Get
        Set(ByVal value As String)
            Me.lblLinkMenu.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the menu link color.
    ''' </summary>
    ''' <value>
    ''' The menu link color.
    ''' </value>
    Public Property albevan_LinkMenuForeColor() As Color

        Get
            Return Me.lblLinkMenu.LinkColor
        End Get
        Set(ByVal value As Color)
            Me.lblLinkMenu.LinkColor = value
        End Set
    End Property

    ''' <summary>
    ''' Only the link label's font changes, and the description label keeps its own.
    ''' </summary>
    Public Overloads Property Font() As Font
        Get
            Return Me.lblLinkMenu.Font
        End Get
        Set(ByVal value As Font)
            Me.lblLinkMenu.Font = value
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets a value indicating whether [is show left picture].
    ''' </summary>
    ''' <value>
    ''' <c>true</c> if [is show left picture]; otherwise, <c>false</c>.
    ''' </value>
    Public Property albevan_IsShowLeftPicture() As Boolean

        Get
            Return Me.picShownPicture.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.picShownPicture.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Only the link label is disabled, while the picture and the description label stay enabled.
    ''' </summary>
    Public Overloads Property Enabled() As Boolean
        Get
            Return Me.lblLinkMenu.Enabled
        End Get
        Set(ByVal value As Boolean)
            Me.lblLinkMenu.Enabled = value

        End Set
    End Property

    Private Sub lblLinkMenu_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblLinkMenu.LinkClicked
        RaiseEvent onMenuClicked()
    End Sub

    ''' <summary>
    ''' Paints the picture greyed while the item is disabled.
    ''' </summary>
    Private Sub drawPicturePaint(ByVal sender As Object, ByVal e As PaintEventArgs)
        If Not Me.Enabled AndAlso Me.picShownPicture.Image IsNot Nothing Then
            e.Graphics.Clear(Me.picShownPicture.BackColor)
            ControlPaint.DrawImageDisabled(e.Graphics, Me.picShownPicture.Image, 0, 0, Me.picShownPicture.BackColor)
        End If
    End Sub
End Class
