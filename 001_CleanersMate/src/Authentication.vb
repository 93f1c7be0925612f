' Declares integer-coded enums for license status, evaluation-dialog choice and text encoding, and
' reads one application setting stored under a fixed GUID key. Any exception raised while reading
' that setting is swallowed.
Imports System.Configuration
Imports System.Security.Cryptography

Friend Enum AuthenticatedLicenseStatus As Integer
    Unvalidated = 0
    Unauthenticated = 1
    Valid = 2
    InvalidComputer = 3
    InvalidProduct = 4
    InvalidKey = 5
    InvalidSignature = 6
End Enum

Friend Enum EvaluationDialogResult As Integer
    [Exit] = 0
    [Continue] = 1
    InstallLicense = 2
End Enum

Friend Enum TextEncoding As Integer
    Hex = 0
    Base32 = 1
End Enum

Class Authentication
    Private Const HEADER_KEY As String = "81A8ADC6-6269-40BC-8D6A-17BD99501A13" 'Конфигурационный ключ, хранящийся в exe-файле

    Public Shared ReadOnly Property Sign() As String
        Get
            Dim valueReturn As String = String.Empty
            Try
                ' A missing key gives Nothing rather than an empty string. The initial empty value
                ' survives only when the lookup throws.
                valueReturn = ConfigurationManager.AppSettings(HEADER_KEY)
            Catch ex As Exception

            End Try

            Return valueReturn
        End Get
    End Property

    Shared Sub Authenticaion()

    End Sub

End Class
