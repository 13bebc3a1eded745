Imports BibCommons
Imports System.Windows.Forms

''' <remarks>
''' Le date devono essere annotate senza timezone altrimenti annualmente il
''' cambio dell'ora legale ci confonde. Venivano scambiati in RegisterDialog
''' mese giorno.
''' </remarks>
Partial Public Class albevanDBChecker

    Const MODULE_CODE As String = "DBCHK"

    Public Property parentForm As Form


    ''' <summary>
    ''' WithEvents: assigning a new form detaches Handles-bound handlers from the old form and
    ''' attaches them to the new one.
    ''' </summary>
    Private WithEvents p_parentForm As Form

    Public Property product_Key As Integer '|Solo i prodotti registrati

    Public Property product_Name As String '|vengono memorizzati nel DB del
    Public Property comKey As String '|catalogo e verificati da questa classe

    Private agreetContinue As Boolean

    Public Property isAutoStart As Boolean ' If true serialkey and product key don't be oblighed

    Private serial_Input As String
    Private email_Input As String

    Private flexibility As Integer

End Class
