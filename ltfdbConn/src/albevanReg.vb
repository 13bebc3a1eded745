' Serializable license record holding registrant, key, duration, limits and status, with start and
' expiry dates kept as binary longs.
Imports BibCommons

<Serializable()>
Public Class albevanReg

    Const MODULE_CODE As String = "DB"

    Enum LICENSE_STATUS
        ACTIVE
        DISABLED
        EXPIRED
    End Enum

    Public name As String
    Public emailAddress As String
    Public serialKey As String

    Public duration As Integer
    Public usersNumber As Integer
    Public allowed_Emails_Number As Integer

    Public status As LICENSE_STATUS

    Private expiredDate_Binary As Long

    ''' <summary>
    ''' Encoded as by Date.ToBinary; FromBinary restores the Kind, and a Local value is shifted to
    ''' the current zone's offset.
    ''' </summary>
    Public startDate_Binary As Long
    Public ReadOnly Property startDate As Date
        Get
            Return Date.FromBinary(startDate_Binary)
        End Get
    End Property

    Public ReadOnly Property expireDate As Date
        Get
            Return Date.FromBinary(expiredDate_Binary)
        End Get
    End Property


End Class
