Imports Xunit
Imports CleanersMate

''' <summary>
''' The test e-mail of frmSendEmail: the chosen template, its tags filled, sent through the mail
''' component to the SMTP server that the settings name.
''' </summary>
Public Class SendEmailTests

    <Fact>
    Public Sub The_test_email_reaches_the_SMTP_server_of_the_settings()
        ' The test SMTP server records each message it receives, and MessageBoxes records each box
        ' shown, so both can be checked after the form has closed.
        Using data As New TestData(), smtp As New SmtpServer(), boxes As New MessageBoxes()
            data.Run("UPDATE tblSettings SET tblSetSMTPHost = '127.0.0.1', tblSetSMTPPort = " & smtp.Port & ", tblSetSMTPFrom = 'office@example.com'")
            data.Run("INSERT INTO tblEmail (emlSubject, emlBody) VALUES ('Hello <ClientFirst>', 'Dear <ClientTitle> <ClientLast>, your windows are due.')")
            ' The template just inserted has the highest ID, and gblSelectedEmail picks it; the
            ' flag is set back to 0 afterwards, so later tests start without a selection.
            utils.gblSelectedEmail = CInt(utils.Create_DataTable("SELECT MAX(emlEmailID) FROM tblEmail").Rows(0)(0))
            Chilkat.MailMan.UnlockForTests()

            Using form As New frmSendEmail()
                ' The address is typed and the test mail sent from Shown, so the click runs inside
                ' ShowDialog's modal loop, where the form is fully loaded.
                AddHandler form.Shown, Sub()
                                           form.emlTo.Text = "john.smith@example.com"
                                           form.btnTestEmail.PerformClick()
                                       End Sub
                form.ShowDialog()
            End Using
            utils.gblSelectedEmail = 0

            Dim message As String = Assert.Single(smtp.Messages)
            Assert.Contains("To: john.smith@example.com", message)
            Assert.Contains("From: office@example.com", message)
            Assert.Contains("Subject: Hello John", message)
            ' The client tags in both subject and body are expected to be filled in, not left as
            ' tags.
            Assert.Contains("Dear Mr Smith, your windows are due.", message)
            Assert.Contains("Success: Email sent successfully.", boxes.Shown.Last())
        End Using
    End Sub
End Class
