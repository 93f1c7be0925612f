' Loads the email template chosen by gblSelectedEmail from tblEmail when the form loads, fills its
' merge placeholders with fixed sample client values, and shows the result for preview. The test
' button then sends that previewed subject, body and optional attachment once to the address typed
' in emlTo. It uses a Chilkat MailMan configured from stored SMTP settings. Prepare_Email enables
' the send button only when an SMTP host is stored, and the form closes after a successful send.
Imports Chilkat

Public Class frmSendEmail

    ''' <summary>
    ''' Sends the previewed message to a single recipient. An empty address shows a warning and
    ''' returns focus to the address box.
    ''' </summary>
    Private Sub btnTestEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestEmail.Click

        Dim rtnBool As Boolean
        Dim msg As Email

        If Not emlTo.Text = "" Then

            With New MailMan

                ' Nothing else can run until the component unlocks. On failure the handler exits
                ' before any SMTP setting is read.
                rtnBool = .UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")

                If rtnBool = False Then

                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Unable to unlock Email Component", "Email Component Failure", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If


                .SmtpHost = CheckDBNull(Get_Settings_Value("tblSetSMTPHost"), enumObjectType.StrType)
                .SmtpUsername = CheckDBNull(Get_Settings_Value("tblSetSMPTUser"), enumObjectType.StrType)
                .SmtpPassword = CheckDBNull(Get_Settings_Value("tblSetSMTPPass"), enumObjectType.StrType)
                .SmtpPort = CheckDBNull(Get_Settings_Int_Value("TblSetSMTPPort"), enumObjectType.IntType)

                ' A stored port of 0 falls back to 25, the standard SMTP port.
                If .SmtpPort = 0 Then .SmtpPort = 25

                msg = New Email

                msg.Subject = EmlSubjectTextBox.Text
                msg.Body = EmlBodyTextBox.Text
                msg.From = CheckDBNull(Get_Settings_Value("tblSetSMTPFrom"), enumObjectType.StrType)

                ' The display name is empty, and the address is used exactly as typed because it
                ' is only checked for being non-empty.
                msg.AddTo("", emlTo.Text)

                ' The attachment is added only when the path is non-empty and the file still
                ' exists. Otherwise the message is sent without one and no warning is shown.
                If Not EmlAttachLocTextBox.Text = "" AndAlso FileExists(EmlAttachLocTextBox.Text) Then
                    msg.AddFileAttachment(EmlAttachLocTextBox.Text)
                End If

                rtnBool = .SendEmail(msg)

                ' Chilkat's LastErrorText is shown and the connection is closed before leaving.
                ' The form stays open so the user can correct the settings and retry.
                If rtnBool = False Then
                    MessageBox.Show(.LastErrorText)
                    .CloseSmtpConnection()
                    Exit Sub
                End If


                ' A failed close after a successful send only produces a warning. The success
                ' message still follows and the form closes.
                rtnBool = .CloseSmtpConnection()

                If Not rtnBool Then

                    MessageBox.Show("Connection to SMTP server not closed cleanly.")
                End If

                MessageBox.Show("Email sent successfully." & Chr(13) & Chr(10) & "Please check your inbox.", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End With
        Else
            MessageBox.Show("Please enter a valid email address to send to.", "Email address required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            emlTo.Select()
        End If

    End Sub

    ''' <summary>
    ''' Runs only when gblSelectedEmail is above 0; otherwise the preview boxes are left untouched.
    ''' </summary>
    Private Sub Prepare_Email()

        Dim ConnectString As String

        Dim SelectEmailRecord As String

        Dim EmlSubject As String
        Dim EmlBody As String
        Dim EmlAttachLoc As String

        Dim BoolRtnCode As Boolean

        Dim DTATemplate As New DataTable
        Dim OleDAT As OleDb.OleDbDataAdapter

        Dim sbText As System.Text.StringBuilder
        Dim sbBody As System.Text.StringBuilder

        Dim sSMTP As String

        sSMTP = CheckDBNull(Get_Settings_Value("tblSetSMTPHost"), enumObjectType.StrType)

        If gblSelectedEmail > 0 Then

            ' The preview still loads without an SMTP host, but the send button is not enabled
            ' here.
            If sSMTP <> "" Then
                btnTestEmail.Enabled = True
            Else
                MessageBox.Show("You have not yet set your SMTP Providers details in the 'Settings' section." & Chr(13) & Chr(10) & "Please enter your SMTP details before attempting an Email merge", "SMTP Details Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If


            EmlSubject = ""
            EmlBody = ""
            EmlAttachLoc = ""
            BoolRtnCode = False

            Try

                ConnectString = My.Settings.cleanersmateConnectionString
                SelectEmailRecord = "SELECT * FROM tblEmail WHERE emlEmailID = ?"

                OleDAT = New OleDb.OleDbDataAdapter(SelectEmailRecord, ConnectString)
                ' OleDb binds ? parameters by position, so only the order of added parameters
                ' matters, not the name given.
                OleDAT.SelectCommand.Parameters.AddWithValue("?", gblSelectedEmail)

                OleDAT.Fill(DTATemplate)

                ' When no row matches, subject, body and attachment stay empty strings and the
                ' preview is blank.
                If DTATemplate.Rows.Count > 0 Then
                    EmlSubject = CheckDBNull(DTATemplate.Rows(0).Item("emlSubject"), enumObjectType.StrType)
                    EmlBody = CheckDBNull(DTATemplate.Rows(0).Item("emlBody"), enumObjectType.StrType)
                    EmlAttachLoc = CheckDBNull(DTATemplate.Rows(0).Item("emlAttachLoc"), enumObjectType.StrType)
                    BoolRtnCode = True
                End If

                OleDAT.Dispose()

            Catch ex As Exception
                ' After a read error, execution continues with the empty template values.
                MessageBox.Show(ex.Message, "Error Reading Email Template", MessageBoxButtons.OK, MessageBoxIcon.Error)

            End Try


            ' The 250 is only the starting capacity; the builders grow for longer text.
            sbText = New System.Text.StringBuilder(EmlSubject, 250)
            sbBody = New System.Text.StringBuilder(EmlBody, 250)

            Try

                ' Each tag is replaced in both subject and body. Replace is case-sensitive, so a
                ' tag written as <clientfirst> stays unchanged in the preview.
                sbText.Replace("<ClientTitle>", "Mr")
                sbBody.Replace("<ClientTitle>", "Mr")
                sbText.Replace("<ClientFirst>", "John")
                sbBody.Replace("<ClientFirst>", "John")
                sbText.Replace("<ClientInitial>", "J")
                sbBody.Replace("<ClientInitial>", "J")
                sbText.Replace("<ClientLast>", "Smith")
                sbBody.Replace("<ClientLast>", "Smith")

                EmlSubjectTextBox.Text = sbText.ToString
                EmlBodyTextBox.Text = sbBody.ToString

                ' The stored path is shown only if that file exists now; otherwise the attachment
                ' box keeps its current text.
                If Not EmlAttachLoc = "" AndAlso FileExists(EmlAttachLoc) Then
                    EmlAttachLocTextBox.Text = EmlAttachLoc
                End If

            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub frmSendEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Builds the preview before the form is first shown.
        Prepare_Email()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without sending anything.
        Me.Close()
    End Sub
End Class
