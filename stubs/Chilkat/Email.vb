' Stand-in for Chilkat's e-mail object (ChilkatDotNet2, Chilkat.Email), which can't be had here:
' the message that the MailMan stand-in sends through System.Net.Mail.
Imports System.Net.Mail

Namespace Chilkat

    Public Class Email

        Private ReadOnly recipientNames As New List(Of String)
        Private ReadOnly recipientAddresses As New List(Of String)
        Private ReadOnly attachments As New List(Of String)

        Public Property Subject As String = ""
        Public Property Body As String = ""
        Public Property From As String = ""

        Public Sub AddTo(ByVal friendlyName As String, ByVal emailAddress As String)
            recipientNames.Add(friendlyName)
            recipientAddresses.Add(emailAddress)
        End Sub

        Public Sub AddFileAttachment(ByVal path As String)
            attachments.Add(path)
        End Sub

        ''' <summary>
        ''' The addresses are checked here, when the MailMan sends, so a bad one ends in its
        ''' LastErrorText.
        ''' </summary>
        Friend Function ToMailMessage() As MailMessage
            Dim message As New MailMessage()
            message.From = New MailAddress(From)
            For i As Integer = 0 To recipientAddresses.Count - 1
                message.To.Add(New MailAddress(recipientAddresses(i), recipientNames(i)))
            Next
            message.Subject = Subject
            message.Body = Body
            For Each path As String In attachments
                message.Attachments.Add(New Attachment(path))
            Next
            Return message
        End Function
    End Class
End Namespace
