''' <summary>
''' Holds the settings of a command button: an access level, a function id, an XP-style flag and two
''' linked back-colour flags. The back-colour setters keep one rule. isUseParentFormBackColor may be
''' True only while isApplyDefaultBackColor is True. Turning the first on also turns the second on,
''' and turning the second off also turns the first off.
''' </summary>
Public Class albevanCommandButton

#Region "Constantes"

    ''' <summary>
    ''' Constant representing the Class's name
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Me_NAME As String = "albevanCommand"

    ''' <summary>
    ''' The values rise with the breadth of access: -1 ignores rights, 0 gives none, 1 reads and 2
    ''' writes. This lets levels be compared as numbers, so a test such as &gt;= READ_LEVEL admits
    ''' both read and write.
    ''' </summary>
    Public Enum LEVEL_ACCES_CONTANT
        IGNORE_RIGHT = -1
        NO_RIGHT = 0
        READ_LEVEL = 1
        WRITE_LEVEL = 2
    End Enum

#End Region

#Region "Global variables of the Class"

    Private p_isButtonState_On As Boolean
    Private p_Level_Access As LEVEL_ACCES_CONTANT
    Private p_idFunction As Integer
    Private p_parentForm As Form
    Private p_isUseParentFormBackColor As Boolean
    Private p_isApplyDefaultBackColor As Boolean 'determine if the AccessAid function used by the control must consider
    'the formBackColor property of each control or the current parent form's backcolor
    Private p_isActif_XpStyle As Boolean
#End Region

#Region "Controls Properties"

    Public Property isUseParentFormBackColor() As Boolean
        Get
            Return Me.p_isUseParentFormBackColor
        End Get
        Set(ByVal value As Boolean)
            Me.p_isUseParentFormBackColor = value
            ' Only True is passed on. Setting this to False leaves p_isApplyDefaultBackColor as it
            ' was.
            If value = True Then Me.p_isApplyDefaultBackColor = True
        End Set
    End Property

    Public Property isApplyDefaultBackColor() As Boolean
        Get
            Return Me.p_isApplyDefaultBackColor
        End Get
        Set(ByVal value As Boolean)
            ' Example: both flags True, then isApplyDefaultBackColor = False.
            ' p_isUseParentFormBackColor drops to False first, so the pair ends False/False, never
            ' True/False.
            If value = False Then Me.p_isUseParentFormBackColor = False
            Me.p_isApplyDefaultBackColor = value

        End Set
    End Property

    Public Property albevan_Level_Access() As LEVEL_ACCES_CONTANT
        Get
            Return Me.p_Level_Access
        End Get
        Set(ByVal value As LEVEL_ACCES_CONTANT)
            Me.p_Level_Access = value
        End Set
    End Property


    Public Property albevan_IdFunction() As Integer
        Get
            Return Me.p_idFunction
        End Get
        Set(ByVal value As Integer)
            Me.p_idFunction = value
        End Set
    End Property

    Public Property isActif_XpStyle() As Boolean
        Get
            Return Me.p_isActif_XpStyle
        End Get
        Set(ByVal value As Boolean)
            Me.p_isActif_XpStyle = value
        End Set
    End Property


#End Region

End Class
