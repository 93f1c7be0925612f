' Lets the user compose and send an SMS, either as a receipt to one number or in bulk to the
' clients in a passed DataTable. The constructor stores the mode and data, and Load lays out the
' form for that mode. For bulk sends, Shown calls Load_Bulk_Numbers to build a comma-separated
' number list and read the credit balance, and it enables Send only when the credits cover the
' count. btnSend_Click checks the sender name and message, sends through the text module and shows
' the returned HTML in richResults. For bulk sends it then calls Save_Marketing_Record, which logs
' one marketing row and links it to each client whose number formatted successfully.
Imports System.Math
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports System.drawing.printing

Public Class frmSendSMS

    Dim passMobileNumber As String
    Dim passClientName As String
    Dim passType As Int16
    'receipt|bulk
    Dim passDT As DataTable

    ''' <summary>
    ''' Counts only numbers that survived formatting in Load_Bulk_Numbers; it is compared with
    ''' intResult in frmSendSMS_Shown.
    ''' </summary>
    Dim totNumbers As Integer  'store the total numbers to send texts to
    ''' <summary>
    ''' Stays 0 when the balance reply is empty or non-numeric, so any non-empty bulk list then
    ''' fails the credit check.
    ''' </summary>
    Dim intResult As Integer   'store result of Balance query 
    Private waitSize As Size

    ''' <summary>
    ''' A receipt (SMSType 1) goes to MobileNumber, shown as ClientName; bulk (2) goes to the Mobile
    ''' column of DT's client rows, which also get the marketing links.
    ''' </summary>
    Public Sub New(ByVal MobileNumber As String, ByVal ClientName As String, ByVal SMSType As Integer, ByVal DT As DataTable)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        passMobileNumber = MobileNumber
        passClientName = ClientName
        passType = SMSType
        passDT = DT
    End Sub

    Private Sub txtMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessage.TextChanged
        'show number of characters so far
        lblChars.Text = "You have used " & txtMessage.TextLength & " characters."
        ' The warning only recolours the label; the Send button still sends the full text. For
        ' example, 161 characters shows red and 160 shows dark blue.
        If txtMessage.TextLength > 160 Then
            lblChars.ForeColor = Color.Red
        Else
            lblChars.ForeColor = Color.DarkBlue
        End If
    End Sub

    Private Sub frmSendSMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            txtFrom.Text = utils.CheckDBNull(utils.Get_Settings_Value("tblSettxtFrom"), utils.enumObjectType.StrType)
            txtNumber.Text = passMobileNumber
            txtTo.Text = passClientName
            ' Any type other than 1 takes the bulk layout here, but btnSend_Click only acts on
            ' types 1 and 2.
            If passType = 1 Then
                'single
                lblBulkInfo.Visible = False
                Me.Width = 313
            Else
                'bulk
                lblBulkInfo.Visible = True
                Me.Width = 621
                txtTo.Visible = False
                txtNumber.Visible = False
                richNumbers.Visible = True
                lblTo.Text = "Numbers:"
                lblNumber.Visible = False
            End If
        Catch ex As Exception
            MessageBox.Show("Error initialising SMS form:" & ControlChars.CrLf & ex.Message, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' The Send button is disabled on entry and only frmSendSMS_Shown re-enables it. richNumbers is
    ''' appended to and never cleared here, so the list relies on this running once per form.
    ''' </summary>
    Public Sub Load_Bulk_Numbers()
        'takes in a datatable of clients and loads numbers into 
        Dim waitDialog As Object
        Dim mNum, mStrFormatted As String
        Dim totRows As Integer = passDT.Rows.Count
        ' waitDialog is declared As Object, so caption and hide are resolved late at run time.
        waitDialog = New DevExpress.Utils.WaitDialogForm("Formatting Mobile Numbers...", "Please Wait", Me.waitSize, Me)

        btnSend.Enabled = False
        totNumbers = 0

        Try
            If totRows > 0 Then
                For Each row As DataRow In passDT.Rows
                    mNum = utils.CheckDBNull(row("Mobile"), utils.enumObjectType.StrType)
                    ' Rows with an empty or null Mobile are skipped and are not counted.
                    If mNum <> "" Then
                        mStrFormatted = utils.FormatMobileNumber(mNum)
                        ' A formatted result of one character or less counts as invalid and is
                        ' dropped. Valid numbers "a" then "b" build "a,b", with no leading comma.
                        If Len(mStrFormatted) > 1 Then
                            'mobile is good!
                            If richNumbers.Text = "" Then
                                richNumbers.Text &= mStrFormatted
                            Else
                                richNumbers.Text &= "," & mStrFormatted
                            End If
                            totNumbers = totNumbers + 1
                        End If
                    End If
                Next
            End If

            'now get the balance, store in global var
            waitDialog.caption = "Checking SMS balance"
            intResult = 0
            ' The balance is read after the numbers are formatted, so both values are ready when
            ' frmSendSMS_Shown compares them.
            Dim strCredits As String = CleanersMate.text.creditBalance_txtLocal()
            If strCredits <> "" AndAlso IsNumeric(strCredits) Then
                intResult = Convert.ToInt32(strCredits)
            End If
            waitDialog.hide()

        Catch ex As Exception
            ' On an error, totNumbers keeps the count reached so far, and the send button stays
            ' disabled until frmSendSMS_Shown decides.
            waitDialog.hide()
            MessageBox.Show(ex.Message, "Error Formatting Mobile Numbers")
        End Try

    End Sub

#Region "Form Control Events"
    Private Sub txtFrom_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFrom.TextChanged
        lblFromValid.Text = txtFrom.TextLength & " Used. " & "(3-11 Required)"
        ' Only the lower bound is shown in red; btnSend_Click enforces both bounds.
        If txtFrom.TextLength < 3 Then
            lblFromValid.ForeColor = Color.Red
        Else
            lblFromValid.ForeColor = Color.Green
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Dim res, content As String
        res = ""
        Dim waitDialog As Object
        waitDialog = New DevExpress.Utils.WaitDialogForm("Sending Text...", "Please Wait", Me.waitSize, Me)

        Try
            If passType = 1 Then
                'send receipt
                If txtFrom.TextLength > 2 And txtFrom.TextLength < 12 Then
                    ' An empty number also reaches the message-required prompt.
                    If txtNumber.Text <> "" And txtMessage.Text <> "" Then
                        content = txtMessage.Text  'don't encode
                        res = CleanersMate.text.SendSMS_txtLocal(False, txtFrom.Text, content, txtNumber.Text, "")
                    Else
                        MessageBox.Show("Please enter a Message to send!", "Message Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Else
                    MessageBox.Show("The From name must be between 3 and 11 characters.", "From Name Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If

            If passType = 2 Then
                'send bulk
                If txtFrom.TextLength > 2 And txtFrom.TextLength < 12 Then
                    If richNumbers.Text <> "" And txtMessage.Text <> "" Then
                        content = txtMessage.Text  'don't encode
                        ' The whole comma-separated list goes to the send call in one request.
                        res = CleanersMate.text.SendSMS_txtLocal(False, txtFrom.Text, content, richNumbers.Text, "")
                    Else
                        MessageBox.Show("Please enter a Message to send!", "Message Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                Else
                    MessageBox.Show("The From name must be between 3 and 11 characters.", "From Name Required", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If

            waitDialog.hide()

            ' res stays empty when validation failed, so the form only changes once the send call
            ' returned text.
            If res <> "" Then
                'show result in richtext
                richResults.Document.HtmlText = res
                ' Disabling Send stops a second send and a second set of marketing records.
                btnSend.Enabled = False
                Me.Width = 621
                If passType = 2 Then
                    ' This runs whenever any result text comes back; the content of res is not
                    ' inspected first.
                    Save_Marketing_Record()
                End If
            End If

        Catch ex As Exception
            waitDialog.hide()
            MessageBox.Show(ex.Message, "Error Sending SMS")
        End Try
    End Sub

    Public Sub Save_Marketing_Record()
        Dim clientMobile, mobNum As String
        Dim dt As New DataTable
        Dim waitDialog As Object
        waitDialog = New DevExpress.Utils.WaitDialogForm("Saving Marketing Record...", "Please Wait", Me.waitSize, Me)

        Try
            'save the selected clients that have been sent texts to the marketing table
            'insert new marketing record:
            Dim marketingName As String  'mrkName, get message sent? (don't code!)
            'check message length - mrkName field holds 150 chars max
            If Len(txtMessage.Text) > 120 Then
                ' The name is cut to 120 characters plus "...", so a 200-character message is
                ' stored as 123 characters.
                marketingName = txtMessage.Text.Substring(0, 120) & "..."
            Else
                marketingName = txtMessage.Text
            End If


            'mrkDate is current timestamp = now()

            'get the marketing type id for SMS
            Dim marketingtypeID As Integer
            Dim strSQLMarktype As String = "SELECT * FROM plMarketingType WHERE plMarketingTypeValue = 'SMS'"

            'create the DB adapter
            Dim connString As String = My.Settings.cleanersmateConnectionString
            Dim da As New OleDb.OleDbDataAdapter(strSQLMarktype, connString)

            da.Fill(dt)

            ' If no 'SMS' type row exists, marketingtypeID stays 0 and the else branch shows the
            ' error.
            If dt.Rows.Count > 0 Then
                marketingtypeID = utils.CheckDBNull(dt.Rows(0)("plMarketingTypeID"), utils.enumObjectType.IntType)
            End If

            If marketingtypeID > 0 Then

                Using conn As New OleDb.OleDbConnection(connString)
                    conn.Open()

                    Dim SQLInsert As String
                    ' The type id is an Integer concatenated into the SQL, while the name and date
                    ' go through positional ? parameters.
                    SQLInsert = "INSERT INTO tblMarketing (mrkName, mrkDate, mrkMarketingTypeID, LastInsert) VALUES (" & _
                    "?, ?, " & marketingtypeID & ", -1)"
                    Dim comm As Object = New OleDb.OleDbCommand(SQLInsert, conn)
                    ' OleDb binds ? placeholders by position, so the parameters must be added in
                    ' the order mrkName, then mrkDate.
                    comm.Parameters.AddWithValue("@mrkName", marketingName)
                    comm.Parameters.Add("@mrkDate", OleDb.OleDbType.Date).Value = Now()
                    comm.ExecuteNonQuery()
                    comm.dispose()
                End Using
                da.Dispose()
                connString = Nothing

                'get new marketing id
                'get the latest marketingID to use in linking table
                Dim mrkID As Integer = 0
                ' The new id is read before Reset_Table_Identity is called on the table, and the
                ' link rows depend on it being positive.
                mrkID = utils.Get_Table_Identity("tblMarketing", "mrkMarketingID")
                utils.Reset_Table_Identity("tblMarketing")

                Dim lnkDataView As DataRowView

                If mrkID > 0 Then
                    ' This applies the same empty and length filter as Load_Bulk_Numbers, so links
                    ' are made only for the clients whose numbers were sent.
                    For Each row As DataRow In passDT.Rows
                        clientMobile = utils.CheckDBNull(row("Mobile"), utils.enumObjectType.StrType)
                        If clientMobile <> "" Then
                            mobNum = utils.FormatMobileNumber(clientMobile)
                            If Len(mobNum) > 1 Then
                                'insert lnkClientMarketing row using LnkClientMarketingBindingSource.AddNew()
                                lnkDataView = LnkClientMarketingBindingSource.AddNew()
                                ' Each AddNew leaves a pending row on the binding source, and
                                ' these are written in one batch below.
                                lnkDataView.Item("lnkCliMrkClientID") = row("ClientID")

                                lnkDataView.Item("lnkCliMrkMarkID") = mrkID
                            End If
                        End If

                    Next
                    'end edit
                    LnkClientMarketingBindingSource.EndEdit()
                    LnkClientMarketingTableAdapter.Update(CleanersmateDataSet.lnkClientMarketing)

                End If
            Else
                MessageBox.Show("No Marketing Type can be found for 'SMS'" & ControlChars.CrLf & _
                                "No marketing records can be created", "Error Creating Marketing Records", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            waitDialog.hide()


        Catch ex As Exception
            waitDialog.hide()
            ' ex.Message is not shown, so the cause of the failure is lost to the user.
            MessageBox.Show("Error Saving Marketing Records", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Runs after Load, so the form is visible behind the wait dialog while numbers and credits are
    ''' gathered.
    ''' </summary>
    Private Sub frmSendSMS_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Dim ex As Exception
        Try
            'check for credit balance if txtFrom is available, after the form is loaded
            If passType = 2 Then
                ''bulk sms
                ''get the number of credits
                Call Load_Bulk_Numbers()

                ' With 50 valid numbers and 40 credits, the send is blocked and the label turns
                ' red. With 0 numbers and 0 credits the test is false, so Send is enabled, and
                ' btnSend_Click then reports the empty list.
                If intResult < totNumbers Then
                    'show error
                    MessageBox.Show("You only have " & intResult & " credits remaining." & ControlChars.CrLf & _
                                    "You need at least " & totNumbers & " credits to send this message.", _
                                    "Not Enough Credits Left", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    lblNumberList.ForeColor = Color.Red
                    lblNumberList.Text = "You have " & totNumbers & " valid numbers and " & intResult & " credits!"
                    btnSend.Enabled = False
                Else
                    lblNumberList.ForeColor = Color.Green
                    lblNumberList.Text = "You have " & totNumbers & " valid numbers and " & intResult & " credits."
                    btnSend.Enabled = True
                End If

            End If
        Catch ex
            MessageBox.Show("Error Displaying Credits", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub lnkICO_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkICO.LinkClicked
        ' Process.Start with a web address hands it to the system's default browser, and no result
        ' is checked.
        System.Diagnostics.Process.Start("http://www.ico.gov.uk/for_the_public/topic_specific_guides/marketing/texts.aspx")
    End Sub
End Class
