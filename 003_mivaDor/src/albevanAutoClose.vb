''' <summary>
''' Self-closing notice control; TimerAutoClose drives the countdown toward closing form_ToClose.
''' </summary>
Public Class albevanAutoClose

#Region "Constantes"

    ''' <summary>
    ''' Constant representing the Form's name 
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Me_NAME As String = "albevanAutoClose"

#End Region

#Region "Global variables of the Form"

    Dim currentTimerSeconds As Integer
    Dim defaultDuration As Integer
    Dim cible_form As Form
    Dim p_message As String
    Dim p_dialogResult As System.Windows.Forms.DialogResult
#End Region

#Region "Access methods and properties"

    Public Property dialogResult As System.Windows.Forms.DialogResult

    Public Property message As String

    ''' <summary>
    ''' Shadows hides Control.ForeColor only for callers typed as albevanAutoClose.
    ''' </summary>
    Public Shadows Property ForeColor As Color

    Public Property labelForcolor As Color

    Public Property isActiveAutoCloseAgent As Boolean

    Public Property form_ToClose As Form

    Public Property duration As Integer

#End Region


End Class
