''' <summary>
''' User control for entering a comment, tied to a category id and a product name.
''' </summary>
Public Class albevan_AddComments_CTRL

    Private Const Me_NAME As String = "CMT CTRL"

    Private p_Comment As String

#Region "Controls property"

#Region "Mode property"

    Private p_isShowDescription As Boolean


    ''' <summary>
    ''' set or get if the description label is visible.
    ''' </summary>
    ''' <value>set True to make description label visible, False instead</value>
    ''' <returns>True if Description label is visible, False instead</returns>
    ''' <remarks></remarks>
    Public Property isShowDescription() As Boolean
        Get
            Return Me.p_isShowDescription
        End Get
        Set(ByVal value As Boolean)
            Me.p_isShowDescription = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' This field is Public, so callers can write it directly and bypass the idCategory setter.
    ''' </summary>
    Public p_idCategory As Integer
#Region "Content properties"


    ''' <summary>
    ''' set or get the Category
    ''' </summary>
    ''' <value>a string that identify the category, ex: po_invoice, int_invoice ...</value>
    ''' <returns>a string that identify the category, ex: po_invoice, int_invoice ...</returns>
    ''' <remarks></remarks>
    Public Property idCategory() As Integer
        Get
            Return Me.p_idCategory
        End Get
        Set(ByVal value As Integer)
            Me.p_idCategory = value
        End Set
    End Property

    ''' <summary>
    ''' set or get the Product_Name
    ''' </summary>
    ''' <value>the product_name concerned, use for obtain the appropriate font's name from the table lov_flex_form_item</value>
    ''' <returns>a string that identify the category</returns>
    ''' <remarks>use for obtain the appropriate font's name from the table lov_flex_form_item</remarks>
    Public Property product_Name() As String


#End Region

#End Region


#Region "private methods of the control"

    ''' <summary>
    ''' InitializeComponent must run first so the designer-created menu item and timer exist before
    ''' any later setup uses them.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

#End Region


End Class
