''' <summary>
''' A form that declares settings for dialogs: add and update modes, the buttons used for select,
''' delete, update and add, shared style, transparency, keeping the last size and position, closing
''' with Escape, access-right checks, single instance and Tab on Enter. Each setting is an
''' auto-implemented property that only stores its value. The p_ fields are not linked to these
''' properties here. FormBorderStyle is declared Shadows, so setting it through this type does not
''' change the form's real border.
''' </summary>
Public Class frmModel_old

    Private Const Me_NAME As String = "MOD DLG"

    Private p_originalWidth As Integer
    Private p_originalHeight As Integer
    Private p_isAddMode As Boolean
    Private p_isUpdateMode As Boolean
    Private p_isAnimateForm As Boolean
    Private p_buttonSelect As Button
    Private p_buttonDelete As Button
    Private p_buttonUpdate As Button
    Private p_buttonAdd As Button
    Private p_isUseShared_Style As Boolean
    Private p_sharedSettings As sharedSettingsCLS
    Private p_IsMainDialog As Boolean
    Private p_isUse_This_Icon_For_All_Form As Boolean
    Private p_instanceID As String
    Private p_isUserTransparence As Boolean
    Private p_isKeepLastSize As Boolean
    Private p_isKeepLastPosition As Boolean
    Private p_isCloseWithEscape As Boolean
    ''' <summary>
    ''' Byte keeps the stored opacity within 0 to 255.
    ''' </summary>
    Private p_opacityLevel As Byte
    Private p_isCheckAccessRight As Boolean
    Private p_isSingleInstance As Boolean
    Private p_tab_On_enter As Boolean
    Private p_isClosing As Boolean

    Public Shadows Property FormBorderStyle As System.Windows.Forms.FormBorderStyle

    Public Property isUserTransparence As Boolean

    Public Property isKeepLastSize As Boolean

    Public Property isKeepLastPosition As Boolean

    Public Property isCloseWithEscape As Boolean

    Public Property isCheckAccessRight As Boolean

    Public Property isSingleInstance As Boolean

    ''' <summary>
    ''' This is a ReadOnly auto-property with no initializer, so it stays Nothing unless code inside
    ''' the class assigns its hidden backing field _instanceID.
    ''' </summary>
    Public ReadOnly Property instanceID As String

    Public Property albevan_isUseShared_Style As Boolean

    Public Property albevan_IsMainDialog As Boolean

    ''' <summary>
    ''' Private and ReadOnly, so only this class can supply the value, through the backing field
    ''' _sharedSettings.
    ''' </summary>
    Private ReadOnly Property sharedSettings As sharedSettingsCLS

    Public Property albevan_isUse_This_Icon_For_All_Form As Boolean

    Public Property buttonSelect As Button

    Public Property buttonDelete As Button

    Public Property buttonUpdate As Button

    Public Property buttonAdd As Button

    Public Property isAddMode As Boolean

    Public Property isUpdateMode As Boolean

    Public Property isAnimateForm As Boolean

    Public Property originalWidth As Integer

    Public Property originalHeight As Integer

    Public Property tab_On_enter As Boolean

End Class
