''' <summary>
''' Counts down, then closes another form. On Load, and only if isActiveAutoCloseAgent is True, it
''' resets the counter, shows message followed by duration in lblTitle and starts TimerAutoClose.
''' Each tick adds one, shows what is left, and at duration sets form_ToClose's DialogResult and
''' closes it. form_ToClose, message, duration, labelForcolor and the flag must be set before the
''' form loads.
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

#Region "Handlers"

    Private Sub albevanAutoClose_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' With the flag off the timer never starts, so form_ToClose is never closed from here.
        If Me.isActiveAutoCloseAgent Then
            Me.currentTimerSeconds = 0
            Me.lblTitle.ForeColor = Me.labelForcolor
            Me.lblTitle.Text = Me.message & " " & Me.duration
            Me.TimerAutoClose.Start()
        End If
    End Sub

    ''' <summary>
    ''' Counts the seconds; after duration seconds, closes form_ToClose with dialogResult.
    ''' </summary>
    Private Sub TimerAutoClose_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerAutoClose.Tick
        Me.currentTimerSeconds += 1
        Me.lblTitle.Text = Me.message & " " & (Me.duration - Me.currentTimerSeconds)
        ' Because the test is >=, a duration of 0 still closes on the first tick. The counter
        ' becomes 1, the label briefly shows message followed by -1, and 1 >= 0 holds.
        If Me.currentTimerSeconds >= Me.duration Then
            Me.TimerAutoClose.Stop()
            ' Set before Close so code that reads form_ToClose.DialogResult gets the value chosen
            ' here.
            Me.form_ToClose.DialogResult = Me.dialogResult
            Me.form_ToClose.Close()
        End If
    End Sub

#End Region

End Class
