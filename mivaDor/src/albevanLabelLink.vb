''' <summary>
''' A link line made of a title link (lblLinkText), a description link (lblLinkDescription) and an
''' optional top rule (picLine). Clicking either link raises linkClicked with the control, the
''' description text and the title text, in that order. Properties map to the child labels.
''' linkDescriptionFont and Font both read the description's font but set it differently.
''' </summary>
<System.ComponentModel.DefaultEvent("linkClicked")> _
Public Class albevanLabelLink
    ''' <summary>
    ''' Shared applies per class, so this list is separate from albevanLabelCTRL's list of the same
    ''' name.
    ''' </summary>
    Shared albevanLabelLink_IC_AllobjectList As New System.Collections.Generic.List(Of WeakReference) ' liste de type weakreference definie dans l'espace de nom systeme.collection.generic
    Const This_ClassName As String = "albevanLabelLink"
    Public Event linkClicked(ByVal sender As albevanLabelLink, ByVal description As String, ByVal linkText As String)


    Property linkDescriptionFont() As Font
        Get
            Return Me.lblLinkDescription.Font
        End Get
        Set(ByVal value As Font)
            ' Rebuilds the font from its name and size only, dropping the style, so Arial 10 bold
            ' becomes Arial 10 regular.
            Me.lblLinkDescription.Font = New Font(value.Name, value.Size)
        End Set
    End Property


    'CONFIGURE UI PROPERTIES
    'On affiche ou pas la ligne horizontale du haut
    Property isShowTopLine As Boolean
        Get
            Return Me.picLine.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.picLine.Visible = value
        End Set
    End Property


    'Link Tile and description handling
    Property linkTitle As String
        Set(ByVal value As String)
            Me.lblLinkText.Text = value
        End Set
        Get
            Return Me.lblLinkText.Text
        End Get
    End Property
    Property linkDescription As String
        Set(ByVal value As String)
            Me.lblLinkDescription.Text = value
        End Set
        Get
            Return Me.lblLinkDescription.Text
        End Get
    End Property

    Property titleColor As Color
        Set(ByVal value As Color)
            Me.lblLinkText.ForeColor = value
        End Set
        Get
            Return Me.lblLinkText.ForeColor
        End Get
    End Property
    Property descriptionColor As Color
        Set(ByVal value As Color)
            Me.lblLinkDescription.ForeColor = value

            ' All link states take the same colour, so the description does not change colour when
            ' pressed or visited.
            Me.lblLinkDescription.LinkColor = value
            Me.lblLinkDescription.ActiveLinkColor = value
            Me.lblLinkDescription.VisitedLinkColor = value

        End Set
        Get
            Return Me.lblLinkDescription.ForeColor
        End Get
    End Property

#Region "Form Manage Appearance properties implementation"
    Overloads Property Font As Font
        Get
            Return Me.linkDescriptionFont
        End Get
        Set(ByVal value As Font)
            ' Assigns the font as given, keeping its style, unlike linkDescriptionFont.
            Me.lblLinkDescription.Font = value

        End Set
    End Property

#End Region

    Private Sub link_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblLinkText.LinkClicked, lblLinkDescription.LinkClicked
        ' The description comes before the title, matching the event's parameter order.
        RaiseEvent linkClicked(Me, Me.linkDescription, Me.linkTitle)
    End Sub

End Class
