' Handlers on the client form that act on the current client. Closing the form can write the
' invoice total back as the client's total spend. Invoices and quotes are emailed by rendering a
' PDF report and handing the subject, body and attachment path to Check_Email through form fields.
' Other handlers open dialogs for letters, statements, the calendar, quote masters and SMS.
' Several handlers first call Save_Clients so that a new client has a stored ID. Form fields that
' persist between calls, such as passClientID, strClientName and the eml fields, link the
' handlers, and the client files folder path in CliFilesLocTextBox drives the file tree.
Imports System.Data.OleDb
Imports System.Web.Mail
Imports CleanersMate.utils
Imports System.Math
Imports CleanersMate.repInvoice
Imports CleanersMate.repTaxInvoice
Imports System.IO
Imports Ionic.Zip.ZipFile
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Nodes
Imports System.Text
Imports System.Web.HttpUtility

Partial Public Class Client
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the form, and when blnSaveInvoiceTotal is set it first stores the displayed invoice
    ''' total as the client's total spend.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' The caller gets OK whenever a record was saved during the session, even though this is
        ' the Cancel button, so a save is never reported as a cancel.
        If blnRecordSaved Then
            DialogResult = Windows.Forms.DialogResult.OK
        Else
            DialogResult = Windows.Forms.DialogResult.Cancel
        End If

        If blnSaveInvoiceTotal Then
            Try
                Dim _Connection As String
                ' An empty or non-numeric client ID throws here; the exception is swallowed by the
                ' empty Catch, so the update is skipped and the form still closes.
                Dim _ClientID As Integer = System.Convert.ToInt32(CliClientIDTextBox.Text)
                Dim _ClientTotal As Double
                ' The first character is dropped as a currency symbol: "£123.45" parses to 123.45.
                ' Unparseable text stores 0, but empty text makes Substring throw, which skips the
                ' whole update.
                If Double.TryParse(InvoiceTotalTextBox.Text.Substring(1), _ClientTotal) = False Then
                    _ClientTotal = 0
                End If

                ' Write the SQL Statement
                Dim strSQL As String = "UPDATE tblClient SET cliClientTotalSpend = ?" _
                    & " WHERE cliClientID = ?"

                ' Reads the connection string from application settings each time rather than from
                ' a form field.
                With My.Settings
                    _Connection = .cleanersmateConnectionString
                End With

                ' Do the update
                Using idbCon2 As New OleDbConnection(_Connection)
                    ' OleDb parameters are positional, so the total must be added before the
                    ' client ID to match the order of the ? marks.
                    idbCon2.Open()
                    Dim myCmd As Object
                    myCmd = New OleDbCommand(strSQL, idbCon2)
                    myCmd.Parameters.AddWithValue("?", _ClientTotal)
                    myCmd.Parameters.AddWithValue("?", _ClientID)
                    myCmd.ExecuteNonQuery()

                    ' Tidy Up
                    myCmd.dispose()
                    _Connection = Nothing
                End Using

            Catch ex As Exception
            End Try
        End If

        ' Close runs whether or not the update succeeded, because every failure above is caught.
        Me.Close()
    End Sub

    ''' <summary>
    ''' All three flags start False; other code on the form is what sets them during the session.
    ''' </summary>
    Public Sub New()

        blnSaveInvoiceTotal = False
        blnIsNew = False
        blnDuplicateKeep = False

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#Region "Parents"

#Region "Invoices"
    '**************************************************************************************
    '*                           Invoice Parent Functions
    '**************************************************************************************
    Private Sub strpbtnLetters_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles strpbtnLetters.Click

        ' Stops if the save fails, so the letter is only built for a client already stored in the
        ' database.
        If Not Save_Clients() Then Exit Sub

        Try
            ' A passClientID of 0 means the ID is not yet known, so it is taken from the bound ID
            ' text box.
            If passClientID = 0 Then
                passClientID = System.Convert.ToInt32(CliClientIDTextBox.Text)
            End If
            Dim OpenMergeLetter As New frmSingleLetter(passClientID, "")
            ' The marketing summary grid is reloaded only when the letter dialog returns OK.
            If OpenMergeLetter.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.QryMarketingSummaryTableAdapter.Fill(Me.CleanersmateDataSet.qryMarketingSummary)
                Me.QryMarketingSummaryDataGridView.Refresh()
            End If

        Catch ex As Exception
            ' A bad client ID or a failure inside the letter dialog ends up here.
            MessageBox.Show(ex.Message, "Error Opening Mail Merge", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Emails the invoice selected in the invoice grid as a PDF. A tax invoice layout is used when
    ''' Check_VAT is true.
    ''' </summary>
    Private Sub EmailToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailToolStripButton.Click

        Dim _Connection As String
        Dim _DataSet As DataSet
        Dim _InvoiceID As Integer
        Dim _AttachmentPath As String
        Dim _Report As DevExpress.XtraReports.UI.XtraReport
        Dim _FirstName, _LastName As String
        Dim _ClientName As String = ""
        Dim _InvoiceRef As String = ""

        _FirstName = ""
        _LastName = ""
        _Report = New DevExpress.XtraReports.UI.XtraReport
        _DataSet = New DataSet
        _Connection = My.Settings.cleanersmateConnectionString

        ' With no invoices the handler does nothing at all: no PDF and no message.
        If TblInvoiceDataGridView.RowCount > 0 Then

            If Check_VAT() Then
                _Report = New repTaxInvoice
            Else
                _Report = New repInvoice
            End If

            Try
                ' The PDF is written to a single fixed file under the common application data
                ' folder, so each email overwrites the previous invoice PDF.
                _AttachmentPath = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & _
                    "\CleanersMate\Reports\repInvoice.pdf"
                utils.Create_Data_Folder(_AttachmentPath, "Reports Folder", True)

                Me.Cursor = Cursors.WaitCursor
                Show_Wait(True, "Creating Invoice...")

                ' The email address is checked only after the wait display is shown; the Finally
                ' block hides it again on every path.
                If CliEmailTextBox.Text <> "" Then
                    If TblInvoiceDataGridView.RowCount > 0 Then
                        ' Column 0 of the current row holds the invoice ID and column 1 its
                        ' reference; both depend on the grid's column order.
                        _InvoiceID = System.Convert.ToInt32(TblInvoiceDataGridView.CurrentRow.Cells(0).Value)
                        _InvoiceRef = CStr(TblInvoiceDataGridView.CurrentRow.Cells(1).Value)
                        ' The full name is first and last name joined by one space, so first name
                        ' "Anne" with an empty last name gives "Anne ".
                        _ClientName = IIf(CheckDBNull(CliClientFirstNameTextBox.Text, enumObjectType.StrType) = "", "", CliClientFirstNameTextBox.Text) & " " & _
                            IIf(CheckDBNull(CliClientLastNameTextBox.Text, enumObjectType.StrType) = "", "", CliClientLastNameTextBox.Text)
                        _FirstName = IIf(CheckDBNull(CliClientFirstNameTextBox.Text, enumObjectType.StrType) = "", "", CliClientFirstNameTextBox.Text)
                        _LastName = IIf(CheckDBNull(CliClientLastNameTextBox.Text, enumObjectType.StrType) = "", "", CliClientLastNameTextBox.Text)

                        ' Load the invoice data
                        Dim _Adapter As OleDbDataAdapter
                        Dim strSQL As String = "SELECT * FROM qryInvoiceReport WHERE invInvoiceID = ?"
                        _Adapter = New OleDbDataAdapter(strSQL, _Connection)
                        _Adapter.SelectCommand.Parameters.AddWithValue("?", _InvoiceID)
                        ' Fills a fresh DataSet under the table name qryInvoiceReport, the name
                        ' the report is bound to.
                        _Adapter.Fill(_DataSet, "qryInvoiceReport")
                        _Report.DataSource = _DataSet

                        ' The watermark is cleared only when gblIsEval is False; evaluation copies
                        ' keep the report's watermark.
                        If Not gblIsEval Then
                            _Report.Watermark.Text = ""
                        End If

                        ' The PDF must exist before Check_Email runs, because emlAttLoc points at
                        ' this file.
                        _Report.ExportToPdf(_AttachmentPath)

                        ' Build the email
                        Dim _Body As String
                        Dim _Subject As String = ""
                        _Body = ""
                        ' Subject and body templates come from settings and are passed to
                        ' Replace_Email_Defaults with the invoice ID, client name, reference and
                        ' name parts.
                        _Subject = Get_Settings_Value("tblSetInvEmailSubject")
                        _Subject = Replace_Email_Defaults(_Subject, _InvoiceID, _ClientName, _InvoiceRef, _FirstName, _LastName)
                        _Body = Get_Settings_Value("tblsetInvEmailBody")
                        _Body = Replace_Email_Defaults(_Body, _InvoiceID, _ClientName, _InvoiceRef, _FirstName, _LastName)

                        ' Check_Email takes its input from these form-level fields rather than
                        ' parameters, so they must be set before the call.
                        emlSubject = _Subject
                        emlMessage = _Body
                        emlAttLoc = _AttachmentPath
                        Check_Email()

                        ' Tidy Up
                        _Adapter.Dispose()
                        _Adapter = Nothing
                    End If
                Else
                    MessageBox.Show("No Email Address has been supplied.", "Email Address Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Catch ex As Exception
                ' Any failure while loading data, exporting or emailing is shown here; the Finally
                ' block then resets the cursor and wait display and disposes the DataSet.
                MessageBox.Show(ex.Message, "Error Emailing Invoice", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.Cursor = Cursors.Default
                Show_Wait(False, "")
                _DataSet.Dispose()
                _DataSet = Nothing
                _Connection = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Emails the selected quote as a PDF, following the same steps as the invoice email but with
    ''' quote settings and a separate file name.
    ''' </summary>
    Private Sub EmailQToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailQToolStripButton.Click

        Dim _Connection As String
        Dim _DataSet As DataSet
        Dim _QuoteID As Integer
        Dim _AttachmentPath As String
        Dim _Report As DevExpress.XtraReports.UI.XtraReport
        Dim _FirstName, _LastName As String
        Dim _ClientName As String = ""
        Dim _QuoteRef As String = ""

        _FirstName = ""
        _LastName = ""
        _Report = New DevExpress.XtraReports.UI.XtraReport
        _DataSet = New DataSet
        _Connection = My.Settings.cleanersmateConnectionString

        ' With no quotes in the grid, nothing happens.
        If TblQuoteDataGridView.RowCount > 0 Then

            If Check_VAT() Then
                _Report = New repTaxInvoice
            Else
                _Report = New repInvoice
            End If

            Try
                _AttachmentPath = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & _
                    "\CleanersMate\Reports\repQuote.pdf"
                utils.Create_Data_Folder(_AttachmentPath, " Reports Folder", True)

                Me.Cursor = Cursors.WaitCursor
                Show_Wait(True, "Creating Quote...")

                If CliEmailTextBox.Text <> "" Then
                    If TblQuoteDataGridView.RowCount > 0 Then
                        ' Column 0 supplies the ID used for the report query and column 1 the
                        ' reference used in the email text.
                        _QuoteID = System.Convert.ToInt32(TblQuoteDataGridView.CurrentRow.Cells(0).Value)
                        _QuoteRef = CStr(TblQuoteDataGridView.CurrentRow.Cells(1).Value)
                        _ClientName = IIf(CheckDBNull(CliClientFirstNameTextBox.Text, enumObjectType.StrType) = "", "", CliClientFirstNameTextBox.Text) & " " & _
                            IIf(CheckDBNull(CliClientLastNameTextBox.Text, enumObjectType.StrType) = "", "", CliClientLastNameTextBox.Text)
                        _FirstName = IIf(CheckDBNull(CliClientFirstNameTextBox.Text, enumObjectType.StrType) = "", "", CliClientFirstNameTextBox.Text)
                        _LastName = IIf(CheckDBNull(CliClientLastNameTextBox.Text, enumObjectType.StrType) = "", "", CliClientLastNameTextBox.Text)

                        ' Load the quote data
                        Dim _Adapter As OleDbDataAdapter
                        ' The selected quote's ID is bound to the invInvoiceID parameter of the
                        ' same report query the invoice email uses.
                        Dim strSQL As String = "SELECT * FROM qryInvoiceReport WHERE invInvoiceID = ?"
                        _Adapter = New OleDbDataAdapter(strSQL, _Connection)
                        _Adapter.SelectCommand.Parameters.AddWithValue("?", _QuoteID)
                        _Adapter.Fill(_DataSet, "qryInvoiceReport")
                        _Report.DataSource = _DataSet

                        ' Here the watermark is cleared when Is_Licensed returns True, not through
                        ' gblIsEval.
                        If Is_Licensed() Then
                            _Report.Watermark.Text = ""
                        End If

                        _Report.ExportToPdf(_AttachmentPath)

                        ' Build the email
                        Dim _Body As String
                        Dim _Subject As String = ""
                        _Body = ""
                        ' Quote subject and body come from their own settings keys, so they can
                        ' differ from the invoice wording.
                        _Subject = Get_Settings_Value("tblSetQuoEmailSubject")
                        _Subject = Replace_Email_Defaults(_Subject, _QuoteID, _ClientName, _QuoteRef, _FirstName, _LastName)
                        _Body = Get_Settings_Value("tblsetQuoEmailBody")
                        _Body = Replace_Email_Defaults(_Body, _QuoteID, _ClientName, _QuoteRef, _FirstName, _LastName)

                        emlSubject = _Subject
                        emlMessage = _Body
                        emlAttLoc = _AttachmentPath
                        ' As with invoices, the eml fields must be filled before Check_Email runs.
                        Check_Email()

                        ' Tidy Up
                        _Adapter.Dispose()
                        _Adapter = Nothing
                    End If
                Else
                    MessageBox.Show("No Email Address has been supplied.", "Email Address Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Catch ex As Exception
                ' Errors from loading, export or email are reported under the quote title; cleanup
                ' still runs in Finally.
                MessageBox.Show(ex.Message, "Error Emailing Quote", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.Cursor = Cursors.Default
                Show_Wait(False, "")
                _DataSet.Dispose()
                _DataSet = Nothing
                _Connection = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves the current client, then adds a blank client record and resets the related grids for
    ''' it.
    ''' </summary>
    Private Sub strpbtnNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles strpbtnNew.Click

        If Not Save_Clients() Then Exit Sub

        ' Resetting passClientID to 0 marks that the new client has no stored ID yet.
        passClientID = 0

        TblClientBindingSource.AddNew()
        ' Mono's AddNew leaves the position on the row that was current.
        TblClientBindingSource.Position = TblClientBindingSource.Count - 1
        ' Set_New_defaults runs after the position moves, so the defaults apply to the new row.
        Set_New_defaults()

        ' Invoices and quotes share one table: type 1 rows go to the invoice grid and type 2 rows
        ' to the quote grid, newest first.
        TblInvoiceBindingSource.Filter = "invInvoiceTypeID = 1"
        TblQuoteBindingSource.Filter = "invInvoiceTypeID = 2"
        TblInvoiceBindingSource.Sort = "invInvoiceCreated_dt DESC"
        TblQuoteBindingSource.Sort = "invInvoiceCreated_dt DESC"

        ' With passClientID at 0 this filter keeps only marketing rows whose client ID is 0.
        QryMarketingSummaryBindingSource.Filter = "lnkCliMrkClientID = " & passClientID

        ' Make_Client_Ref and Update_Invoice_Total run last, once the new row and its filters are
        ' in place.
        Make_Client_Ref()

        Update_Invoice_Total()
    End Sub

    ''' <summary>
    ''' Opens the calendar for this client and passes the client through globals, since the form is
    ''' created without arguments.
    ''' </summary>
    Private Sub stpbtnSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpbtnSchedule.Click

        ' An unsaved client with no ID is ignored rather than raising a conversion error.
        If CliClientIDTextBox.Text = "" Then Exit Sub
        ' Invoice ID 0 means no particular invoice is linked to the appointment.
        gblAppInvoiceID = 0
        gblAppClientID = System.Convert.ToInt32(CliClientIDTextBox.Text)

        Dim frmCalendar As New CleanersMate.frmCalendar

        Try
            frmCalendar.ShowDialog()
        Finally
            frmCalendar.Dispose()
            gblAppInvoiceID = 0
            gblAppClientID = 0
        End Try


    End Sub

    ''' <summary>
    ''' Opens the client statement, passing the display name built by Build_Client_Name through
    ''' strClientName.
    ''' </summary>
    Private Sub strpbtnStatement_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles strpbtnStatement.Click

        Try
            Build_Client_Name()

            ' Unlike the letter handler, nothing is saved first, so a new unsaved client with an
            ' empty ID text box throws and the error message is shown.
            If passClientID = 0 Then
                passClientID = System.Convert.ToInt32(CliClientIDTextBox.Text)
            End If

            Dim clientStatement As New frmClientStatement(passClientID, strClientName)

            clientStatement.ShowDialog()

        Catch ex As Exception
            ' The exception text is appended directly after the fixed text, with no separator
            ' between them.
            MessageBox.Show("Error opening Client Statement" & ex.Message, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Sets strClientName to the business name when there is one; otherwise it joins title, first
    ''' and last name.
    ''' </summary>
    Sub Build_Client_Name()

        strClientName = ""

        Try
            If CliBusinessNameTextBox.Text <> "" Then
                strClientName = CliBusinessNameTextBox.Text
            Else
                ' The title is used only when one is selected: "Mrs", "Anne", "Brown" gives "Mrs
                ' Anne Brown".
                If CliTitleIDComboBox.SelectedIndex > -1 Then
                    strClientName = CliTitleIDComboBox.Text & " "
                End If
                ' Each part adds its own trailing space, so a missing last name leaves a trailing
                ' space, as in "Mrs Anne ".
                If CliClientFirstNameTextBox.Text <> "" Then
                    strClientName = strClientName & CliClientFirstNameTextBox.Text & " "
                End If
                If CliClientLastNameTextBox.Text <> "" Then
                    strClientName = strClientName & CliClientLastNameTextBox.Text
                End If
            End If

        Catch ex As Exception
            ' On failure the name is reset to empty, so callers never get a half-built value.
            strClientName = ""
            MessageBox.Show("Error occurred building Client name", "Error")
        End Try
    End Sub

#End Region


#Region "Quote Master"

    ''' <summary>
    ''' Both the Quote Master button and the New QM button open the new-quote dialog for this
    ''' client.
    ''' </summary>
    Private Sub strpbtnQuoteMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strpbtnQuoteMaster.Click, NewQMToolStripButton.Click

        Dim _dlgResult As DialogResult
        ' A client without an ID cannot have quotes, so the handler returns before creating the
        ' dialog.
        If CliClientIDTextBox.Text = "" Then Exit Sub
        Dim _ClientID As Integer = System.Convert.ToInt32(CliClientIDTextBox.Text)
        Dim QuoteMaster As New CleanersMate.frmNewQuote(_ClientID)

        Try

            If CliClientIDTextBox.Text <> "" Then
                ' If ShowDialog throws, _dlgResult stays at its default of None, so the grid is
                ' not reloaded.
                _dlgResult = QuoteMaster.ShowDialog(Me)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Opening Quote Master")
        Finally
            QuoteMaster.Dispose()
        End Try

        ' The quote table is refilled only after an OK result, so a cancelled dialog costs no
        ' database round trip.
        If _dlgResult = Windows.Forms.DialogResult.OK Then
            Me.TblQuoteTableAdapter1.Fill(Me.CleanersmateDataSet.tblQuote)
            Me.TblQuoteMasterDataGridView.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking a row opens that quote master; column 0 of the current row supplies the
    ''' quote ID.
    ''' </summary>
    Private Sub TblQuoteMasterDataGridView_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles TblQuoteMasterDataGridView.CellMouseDoubleClick
        openQuoteMaster(0, passClientID, System.Convert.ToInt32(TblQuoteMasterDataGridView.CurrentRow.Cells(0).Value))
    End Sub

    ''' <summary>
    ''' Opens an existing quote master, disposes the dialog afterwards and reloads the quote table
    ''' only on OK.
    ''' </summary>
    Sub openQuoteMaster(ByVal TypeID As Integer, ByVal ClientID As Integer, ByVal QuoteID As Integer)

        Dim _dlgResult As DialogResult
        Dim QuoteMaster As New CleanersMate.frmQuoteMaster(TypeID, ClientID, QuoteID)

        Try
            ' The form is passed as owner, so the dialog stays on top of this form while it is
            ' open.
            _dlgResult = QuoteMaster.ShowDialog(Me)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Opening Quote Master")
        Finally
            QuoteMaster.Dispose()
        End Try

        If _dlgResult = Windows.Forms.DialogResult.OK Then
            Me.TblQuoteTableAdapter1.Fill(Me.CleanersmateDataSet.tblQuote)
            Me.TblQuoteMasterDataGridView.Refresh()
        End If

    End Sub

    Private Sub OpenQMToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenQMToolStripButton.Click

        ' Returns when no row is selected, because CurrentRow would be Nothing and reading its
        ' cells would fail.
        If TblQuoteMasterDataGridView.CurrentRow Is Nothing Then Exit Sub
        openQuoteMaster(0, passClientID, System.Convert.ToInt32(TblQuoteMasterDataGridView.CurrentRow.Cells(0).Value))

    End Sub

#End Region

#Region "SMS"

    ''' <summary>
    ''' Checks that SMS credentials are set and the client's mobile number is valid, then opens the
    ''' send dialog with a sender name for the client.
    ''' </summary>
    Private Sub btnClientSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientSMS.Click

        Dim _sender As String = ""
        Dim _mobile_number As String
        Dim _UserName As String
        Dim _Password As String

        ' Get Text Local Details
        _UserName = CheckDBNull(Get_Settings_Value("tblSettxtUser"), enumObjectType.StrType)
        _Password = CheckDBNull(Get_Settings_Value("tblSettxtPass"), enumObjectType.StrType)

        Try
            ' Both a user name and a password are needed; if either is missing, the user is
            ' offered the provider's sign-up page.
            If _UserName <> "" And _Password <> "" Then

                ' Get Formatted Mobile Number
                If CliMobileTextBox.Text <> "" Then
                    ' FormatMobileNumber returns the formatted number, or one of the codes "1",
                    ' "2" or "3" that the Select below checks for.
                    _mobile_number = FormatMobileNumber(CliMobileTextBox.Text)
                Else
                    ' With no mobile number the handler jumps past everything to the end, without
                    ' showing any message.
                    GoTo SkipSMS
                End If

                ' Check it is a mobile
                Select Case _mobile_number

                    ' "1" means the number is not a mobile number; each error code shows its
                    ' message and exits before the dialog opens.
                    Case "1"
                        MessageBox.Show("The number is not a mobile phone number.", "The Mobile Number is incorrect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    Case "2"
                        MessageBox.Show("There are not enough numbers.", _
                                            "The Mobile Number is incorrect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    Case "3"
                        MessageBox.Show("An error occured formatting the mobile phone number." & vbNewLine & _
                                        "Please check the number is correct and try again", _
                                        "Mobile phone number error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                End Select

                ' Format Client Name
                If CliBusinessNameTextBox.Text <> "" Then
                    _sender = CliBusinessNameTextBox.Text
                Else
                    Dim _title As String = CliClientFirstNameTextBox.Text
                    If _title <> "" Then
                        _title = _title & " "
                    End If
                    Dim _lastname As String = CliClientLastNameTextBox.Text

                    ' The IIf calls keep parts that are already empty as empty strings; a first
                    ' name alone keeps its trailing space.
                    _sender = IIf(_title = "", "", _title) & IIf(_lastname = "", "", _lastname)

                End If

                ' Open SMS Form
                Dim SendSMS As New CleanersMate.frmSendSMS(_mobile_number, _sender, 1, Nothing)
                ' Shown modally with this form as owner; the dialog is created here and not
                ' disposed afterwards.
                SendSMS.ShowDialog(Me)

            Else
                If MsgBox("You have not yet set up an SMS account with Text Local" & vbNewLine & vbNewLine & _
                          "Would you like to do that now?", MsgBoxStyle.YesNo, "No SMS login found") = MsgBoxResult.Yes Then
                    ' Process.Start opens the page in the default browser.
                    Process.Start("http://www.txtlocal.co.uk/?tlrx=YOUR_REFERRAL_ID")
                End If
            End If

' Target of the GoTo used when there is no mobile number; the handler then ends without action.
SkipSMS:

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Initialising SMS form")
        End Try
    End Sub


#End Region

#End Region

#Region "Tab Extras"


    ''' <summary>
    ''' Creates a files folder for the client under the configured base folder, stores its path on
    ''' the client record and switches the Files tab to its folder view.
    ''' </summary>
    Private Sub lnkFileCreateFolder_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFileCreateFolder.LinkClicked

        Dim _folderName As String = ""
        Dim _baseFileFolder As String
        Dim _fileName As String = ""

        Try
            ' Save current record 
            If Not Save_Clients() Then Exit Sub

            Dim _DefaultLoc As String = utils.Get_Settings_Value("tblSetFilesLoc")

            ' An empty setting falls back to a "CleanersMate Files" folder under the user's
            ' Documents folder.
            If _DefaultLoc <> "" Then
                _baseFileFolder = _DefaultLoc & "\CleanersMate Files"
            Else
                _baseFileFolder = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & _
                    "\CleanersMate Files"
            End If

            ' Set up File Name
            If CliClientRefTextBox.Text <> "" Then
                _fileName = CliClientRefTextBox.Text & " - "
            End If

            If CliBusinessNameTextBox.Text <> "" Then
                _fileName = _fileName & CliBusinessNameTextBox.Text
            Else
                If CliClientFirstNameTextBox.Text <> "" Then
                    _fileName = _fileName & CliClientFirstNameTextBox.Text.Substring(0, 1) & " "
                End If

                If CliClientLastNameTextBox.Text <> "" Then
                    _fileName = _fileName & CliClientLastNameTextBox.Text
                End If
            End If

            ' Removes characters that Windows forbids in file names and caps the length before the
            ' name is used in a path.
            _fileName = Format_Folder_Name(_fileName)

            ' If no name parts exist the name is empty, no folder is made and the Exists check
            ' below fails, so nothing changes.
            If _fileName <> "" Then
                _folderName = _baseFileFolder & "\" & _fileName

                ' The base folder is created first so the client folder has a parent.
                If Not Directory.Exists(_baseFileFolder) Then
                    ' Now create all of the directories
                    utils.Create_Data_Folder(_baseFileFolder, " Cleaners Mate Files Folder", False)
                End If

                If Not Directory.Exists(_folderName) Then
                    ' Now create all of the directories
                    utils.Create_Data_Folder(_folderName, " Client Files Folder", False)
                End If

            End If

            ' Set Up Control
            If Directory.Exists(_folderName) Then
                ' The path is written to the current row through the binding source, so it is
                ' saved with the client record.
                Dim row1 As DataRowView = CType(Me.TblClientBindingSource.Current, DataRowView)
                row1.Item("CliFilesLoc") = _folderName
                ' Mono shows no change made to the row in its bound box.
                CliFilesLocTextBox.DataBindings(0).ReadValue()

                Me.pictFilePreview.Visible = True
                Me.pnlCreateClientFolder.Visible = False
                Me.toolFiles.Visible = True

                ' A second save stores the new folder path straight away.
                Save_Clients()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Setting up Client Files Folder")
        End Try

    End Sub

    ''' <summary>
    ''' Strips backslash, slash, colon, asterisk, question mark, double quote and the angle
    ''' brackets, then truncates to 60 characters.
    ''' </summary>
    Function Format_Folder_Name(ByVal FolderName As String) As String

        Try
            'remove inappropriate characters
            FolderName = Replace(FolderName, "\", "")
            FolderName = Replace(FolderName, "/", "")
            FolderName = Replace(FolderName, ":", "")
            FolderName = Replace(FolderName, "*", "")
            FolderName = Replace(FolderName, "?", "")
            FolderName = Replace(FolderName, Chr(34), "")
            FolderName = Replace(FolderName, "<", "")
            FolderName = Replace(FolderName, ">", "")

            ' Truncation happens after the removals, so a 70-character name with 5 removed
            ' characters still ends at 60.
            If FolderName.Length > 60 Then FolderName = FolderName.Substring(0, 60)
            Return FolderName

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Naming client Folder")
            ' An empty result tells the caller not to create a folder.
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' When the Files tab is selected, shows the file tree if the client has a folder path, or the
    ''' create-folder panel if not.
    ''' </summary>
    Private Sub tabClientExtras_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabClientExtras.SelectedIndexChanged


        ' The page is found by its key name, so renaming the pgeFiles tab page would stop this
        ' branch from running.
        If tabClientExtras.SelectedIndex = tabClientExtras.Controls.IndexOfKey("pgeFiles") Then

            If CliFilesLocTextBox.Text <> "" Then
                Me.toolFiles.Visible = True
                Me.pictFilePreview.Visible = True
                Me.pnlCreateClientFolder.Visible = False
                ' The file list is rebuilt from disk every time the tab is entered, so files added
                ' outside the program appear.
                Load_List()
            Else
                Me.toolFiles.Visible = False
                Me.pictFilePreview.Visible = False
                Me.pnlCreateClientFolder.Visible = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the file tree from the client's folder path, starting at the tree root.
    ''' </summary>
    Sub Load_List()
        'clear out the existing list of files

        Me.treeFiles.ClearNodes()

        Dim _object As Object
        _object = Me.CliFilesLocTextBox.Text
        ' The Object is converted to String when passed in, and Nothing as the parent node puts
        ' the entries at the root level.
        InitFolders(_object, Nothing)
    End Sub


#End Region

#Region "File Treelist functions"

    ''' <summary>
    ''' Adds one node per subfolder of path under pNode, then adds the files through InitFiles, all
    ''' in one unbound load batch.
    ''' </summary>
    Private Sub InitFolders(ByVal path As String, ByVal pNode As DevExpress.XtraTreeList.Nodes.TreeListNode)

        ' BeginUnboundLoad and EndUnboundLoad wrap all the node additions so the tree updates
        ' once, not after every node.
        Me.treeFiles.BeginUnboundLoad()

        Try
            ' If the folder cannot be listed, the outer Catch skips the subfolders but InitFiles
            ' is still called.
            Dim files() As String = IO.Directory.GetDirectories(path)
            For Each file As String In files
                Try
                    Dim fi As IO.DirectoryInfo = New IO.DirectoryInfo(file)
                    ' Each node stores the full path, name, last write time, the type text
                    ' "Folder" and the DirectoryInfo, in that column order.
                    Dim node As TreeListNode = Me.treeFiles.AppendNode(New Object() {file, fi.Name, fi.LastWriteTime, "Folder", fi}, pNode)
                    node.StateImageIndex = 0
                    ' HasChildren comes from HasFiles, so a folder shows an expand button only
                    ' when it has content, and Tag is set True for exactly those nodes.
                    node.HasChildren = HasFiles(file)
                    If node.HasChildren Then
                        node.Tag = True
                    End If
                Catch
                End Try
            Next
        Catch
        End Try

        ' Files are added after the subfolders, so folders are listed above files at each level.
        InitFiles(path, pNode)
        Me.treeFiles.EndUnboundLoad()

    End Sub

#End Region

End Class
