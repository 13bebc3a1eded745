Imports System.Runtime.CompilerServices
Imports System.Windows.Forms.Form
''' <summary>
''' This is a container that lays albevanObjectProperties views out in FlowLayoutPanel1 under an
''' optional title bar.
''' </summary>
Public Class albevanObjectViewContainers

    ''' <summary>
    ''' NAME OF THE INSTANCE
    ''' </summary>
    Private Const NAME As String = "LTFOBJVCONT"

    ''' <summary>
    ''' COLLECTION OF LTFOBJECTPROERTY IN THIS CONTAINER
    ''' </summary>
    Private objectViewcollection_ As Collection

    ''' <summary>
    ''' Shared property indicating that 
    ''' objets will be transformed to the flowLayout mode
    ''' </summary>
    Private isFlowLayoutMode_ As Boolean

    Public Property title() As String
        Get
            Return Me.lblTitle.Text
        End Get
        Set(ByVal value As String)
            Me.lblTitle.Text = value
        End Set
    End Property

    ''' <summary>
    ''' This counts the controls in FlowLayoutPanel1, not the items of objectViewcollection.
    ''' </summary>
    Public ReadOnly Property count() As Integer
        Get
            Return Me.FlowLayoutPanel1.Controls.Count
        End Get
    End Property

    ''' <summary>
    ''' GET/SET COLLECTION OF ObjectView object.
    ''' </summary>
    Public Property objectViewcollection() As Collection
        Get
            Return Me.objectViewcollection_
        End Get
        Set(ByVal value As Collection)

            ' Nothing is accepted and simply skips the loop below.
            Me.objectViewcollection_ = value

            If Me.objectViewcollection_ IsNot Nothing Then
                ' Every item must be a albevanObjectProperties, because any other type throws
                ' InvalidCastException here.
                For Each Obj As albevanObjectProperties In value
                    ' Setting Parent adds the view to FlowLayoutPanel1 and removes it from any
                    ' earlier parent.
                    Obj.Parent = Me.FlowLayoutPanel1
                    Obj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle


                Next
            End If
            Me.FlowLayoutPanel1.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' GET/SET ViewMode
    ''' </summary>
    Public Property isFlowLayoutMode() As Boolean
        Get
            Return Me.isFlowLayoutMode_
        End Get
        Set(ByVal value As Boolean)
            Me.isFlowLayoutMode_ = value

            If value Then
                Me.FlowLayoutPanel1.FlowDirection = FlowDirection.LeftToRight
                Me.FlowLayoutPanel1.WrapContents = True
                Me.FlowLayoutPanel1.AutoScroll = True
                Me.FlowLayoutPanel1.Top = 0
                Me.FlowLayoutPanel1.Height = Me.panelMain.Height
                Me.FlowLayoutPanel1.Left = 0
                Me.FlowLayoutPanel1.Width = Me.panelMain.Width
                Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                ' Without Top or Bottom in the anchor, only the width follows panelMain later on,
                ' and the height stays at the value copied above.
                Me.FlowLayoutPanel1.Anchor = AnchorStyles.Left Or AnchorStyles.Right
            End If
        End Set
    End Property

    Public Property isShowTitle() As Boolean
        Get
            Return Me.panelTop.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.panelTop.Visible = value
        End Set
    End Property

End Class
