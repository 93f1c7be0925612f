' Stand-in for Chilkat's mail component (ChilkatDotNet2, Chilkat.MailMan), which can't be had here.
' It sends through System.Net.Mail to the SMTP server it is given. Its unlock code is a licence
' check that stays in force: no code passes it, so it stays locked and refuses to send, unless a
' test has unlocked it through UnlockForTests.
Imports System.Net
Imports System.Net.Mail

Namespace Chilkat

    Public Class MailMan

        Private Shared unlockedByTest As Boolean = False
        Private smtp As SmtpClient

        Public Property SmtpHost As String = ""
        Public Property SmtpUsername As String = ""
        Public Property SmtpPassword As String = ""
        Public Property SmtpPort As Integer = 25
        Public Property LastErrorText As String = ""

        ''' <summary>
        ''' For tests only: unlocks the component in this process, as no unlock code can.
        ''' </summary>
        Friend Shared Sub UnlockForTests()
            unlockedByTest = True
        End Sub

        ''' <summary>
        ''' The licence check: every unlock code is refused, so the component stays locked.
        ''' </summary>
        Public Function UnlockComponent(ByVal unlockCode As String) As Boolean
            If Not unlockedByTest Then
                LastErrorText = "The unlock code is not valid: the component stays locked."
            End If
            Return unlockedByTest
        End Function

        Public Function SendEmail(ByVal email As Email) As Boolean
            If Not unlockedByTest Then
                LastErrorText = "The component is locked: call UnlockComponent first."
                Return False
            End If
            Try
                If smtp Is Nothing Then
                    smtp = New SmtpClient(SmtpHost, SmtpPort)
                    If SmtpUsername <> "" Then
                        smtp.Credentials = New NetworkCredential(SmtpUsername, SmtpPassword)
                    End If
                End If
                Using message As MailMessage = email.ToMailMessage()
                    smtp.Send(message)
                End Using
                LastErrorText = ""
                Return True
            Catch ex As Exception
                LastErrorText = "Failed to send the e-mail to " & SmtpHost & ":" & SmtpPort & ControlChars.CrLf & ex.Message
                If ex.InnerException IsNot Nothing Then LastErrorText &= ControlChars.CrLf & ex.InnerException.Message
                Return False
            End Try
        End Function

        Public Function CloseSmtpConnection() As Boolean
            If smtp IsNot Nothing Then
                smtp.Dispose()
                smtp = Nothing
            End If
            Return True
        End Function
    End Class
End Namespace
