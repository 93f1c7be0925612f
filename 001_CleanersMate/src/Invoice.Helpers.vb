' Supports the invoice and quote form by reading and writing the OLE DB database named in
' My.Settings and copying the results into the form's bound controls. When the details dialog
' opened by Open_Invoice_Details closes, the details grid is reloaded and Update_Invoice_Totals
' works out the item total, delivery and VAT into the total boxes. Update_Appointment then reads
' the total text back, together with the client block and the detail lines, and passes it to
' Save_Appointment_Update for each linked future appointment. passClientID and passInvoiceTypeID
' (1 invoice, otherwise quote) are shared state read by most methods. Parse_Amount and
' Show_Item_Text are shared handlers for binding parse and grid cell formatting.
Imports CleanersMate.utils
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports System.Net.Mail
Imports CleanersMate.DialogEmail
Imports DevExpress.XtraPrinting
Imports System.Web.Mail
Imports DevExpress.XtraReports.UI


Partial Public Class Invoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies invoice number, client, phones, total and detail lines onto every appointment linked
    ''' to this invoice that starts after today. Any error, including one rethrown by
    ''' Save_Appointment_Update, ends up in the message box below. Appointments already saved before
    ''' a failure keep their new text.
    ''' </summary>
    Public Sub Update_Appointment()
        'Updates any appointments linked to this invoice
        Dim strSql As String = ""
        Dim dtReader As New DataTable
        ' The date literal uses #MM/dd/yyyy# with the invariant culture so the database reads it
        ' as month first whatever the machine locale. The > comparison leaves out appointments
        ' dated today, since today's literal means midnight.
        Try
            'Get the appointments linked to this invoice
            '----------------------------

            strSql = "SELECT appAppointmentID, appInvoiceID, appStartDate FROM tblAppointment " & _
            "WHERE appInvoiceID = ?"
            'Only update appointments in the future
            strSql = strSql & "  AND (appStartDate > #" & Now.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"

            Dim strConnection As String = My.Settings.cleanersmateConnectionString
            'Execute Query
            '----------------------------
            Dim adapDr As New OleDbDataAdapter(strSql, strConnection)
            ' The ? marker is positional, so the value is bound by the order it is added. CInt
            ' throws on an empty or non-numeric ID, and the Catch below reports it.
            adapDr.SelectCommand.Parameters.AddWithValue("?", CInt(InvInvoiceIDTextBox.Text))
            ' Fill opens and closes its own connection.
            adapDr.Fill(dtReader)

            ' With no future appointments, the client lookup and all updates are skipped.
            If dtReader.Rows.Count > 0 Then
                Dim strSubject As String = ""
                Dim strLocation As String = ""
                Dim strDescription As String = ""

                Dim strClients() As String
                Dim strClient As String = rtxtClient.Text
                Dim strInvoice As String = InvInvoiceNumberTextBox.Text
                Dim dblPrice As Double

                'set the invoice total
                strSubject = strInvoice & " - "
                ' The box holds the FormatCurrency text written by Update_Invoice_Totals. The
                ' implicit conversion relies on VB's string-to-Double parsing of that currency
                ' text.
                dblPrice = InvInvoiceTotalTextBox.Text

                'Get client name
                If strClient <> "" Then
                    ' The client box separates lines with line feeds. For "Acme Ltd\nMr J
                    ' Smith\nTown" the subject gains "Acme Ltd - Town". A one-line client repeats
                    ' that line on both sides of the dash.
                    strClients = strClient.Split(vbLf)
                    strSubject = strSubject & strClients(0) & " - " & strClients(UBound(strClients))

                    'The whole client for the location
                    strClient = Replace(strClient, vbLf, ", ")
                    'Location field gets the client
                    strLocation = strClient
                    ' Location and description are only filled when the client box has text.
                    ' Otherwise both are saved as empty strings.
                    strDescription = lblTitle.Text & " Total: " & FormatCurrency(dblPrice) & vbCrLf & vbCrLf & Get_Invoice_Details()
                End If

                'Subject gets client telephone numbers
                '----------------------------------

                Dim oleDbConnection As OleDbConnection
                Dim strConnectionstring As String = My.Settings.cleanersmateConnectionString
                oleDbConnection = New OleDbConnection(strConnectionstring)

                Dim oleDbComm As OleDbCommand
                Dim strClientSQL As String
                Dim strHomeTel As String


                Using oleDbConnection
                    ' With no client ID, no phone numbers are added to the subject.
                    If InvClientIDTextBox.Text <> "" Then
                        oleDbConnection.Open()
                        strClientSQL = "SELECT tblClient.* " & _
                                        "FROM tblClient " & _
                                        "WHERE cliClientID = ?"

                        Dim reader As OleDbDataReader

                        oleDbComm = New OleDbCommand(strClientSQL, oleDbConnection)
                        oleDbComm.Parameters.AddWithValue("?", CInt(InvClientIDTextBox.Text))
                        reader = oleDbComm.ExecuteReader()

                        Using reader
                            Do While reader.Read()
                                ' Each part is added only when that column has text. Home "0123"
                                ' plus mobile "0777" gives "Home: 0123 Mobile: 0777". A lone work
                                ' number starts with a space.
                                strHomeTel = IIf(reader("cliHomeTel").ToString = "", "", "Home: " & reader("cliHomeTel").ToString)
                                strHomeTel = strHomeTel & IIf(reader("cliWorkTel").ToString = "", "", " Work: " & reader("cliWorkTel").ToString)
                                strHomeTel = strHomeTel & IIf(reader("cliMobile").ToString = "", "", " Mobile: " & reader("cliMobile").ToString)
                                ' Each matching row appends one phone segment. A client with no
                                ' phones still adds a trailing " - ".
                                strSubject = strSubject & " - " & strHomeTel

                            Loop
                        End Using

                        oleDbConnection.Close()
                        oleDbConnection.Dispose()
                    End If
                End Using

                'Update appointment
                Dim intAppointmentId As Integer
                ' All linked future appointments get the same subject, location and description.
                ' Only the ID differs.
                For Each row As DataRow In dtReader.Rows
                    intAppointmentId = row("appAppointmentID")
                    Save_Appointment_Update(intAppointmentId, strSubject, strLocation, strDescription)
                Next

            End If

            adapDr.Dispose()
            strConnection = Nothing


        Catch ex As Exception
            ' ex.ToString shows the stack trace along with the message.
            MessageBox.Show(ex.ToString, "Error Updating Appointments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

        End Try
        ' Runs after the Try block whether or not it failed.
        dtReader.Dispose()

    End Sub

    ''' <summary>
    ''' Writes the value returned by utils.Get_Client_Invoice_Total into the client's total spend
    ''' column. Nothing happens for a client ID of 0 or less, or a returned total of 0 or less, so
    ''' the column keeps its old value in those cases.
    ''' </summary>
    Public Sub Update_Client_Invoice_Total()
        'Updates the client total spend
        Dim strConnection As String
        Dim dblInvoiceTotal As Double
        If passClientID > 0 Then
            Try
                dblInvoiceTotal = utils.Get_Client_Invoice_Total(passClientID)
                If dblInvoiceTotal > 0 Then
                    'Update the invoice total
                    Dim strSql As String = "UPDATE tblClient" & " " & _
                                "SET cliClientTotalSpend = " & dblInvoiceTotal & _
                                " WHERE cliClientID = " & passClientID

                    strConnection = My.Settings.cleanersmateConnectionString
                    Using ooleConnect As New OleDbConnection(strConnection)
                        ooleConnect.Open()
                        Dim oolecmdUpdate = New OleDbCommand(strSql, ooleConnect)
                        oolecmdUpdate.ExecuteNonQuery()
                        oolecmdUpdate.dispose()
                    End Using
                    ' End Update Invoice
                    ' ----------------------
                    strConnection = Nothing
                End If
            Catch ex As Exception
                MessageBox.Show(ex.ToString, "Error Updating Client Total Spend", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Builds one line per grid row as "service - column 4 text", joined by new lines with no
    ''' trailing one. An empty grid gives "". Update_Appointment uses this text as part of the
    ''' description.
    ''' </summary>
    Public Function Get_Invoice_Details() As String

        Dim strLine As String
        Dim strDetail As String = ""
        For Each myrow As DataGridViewRow In TblInvoiceDetailsDataGridView.Rows
            strLine = myrow.Cells("detDetailsServiceID").FormattedValue
            strLine = strLine & " - " & myrow.Cells("DataGridViewTextBoxColumn4").FormattedValue
            If strDetail = "" Then
                strDetail = strLine
            Else
                strDetail = strDetail & vbNewLine & strLine
            End If
        Next
        Return strDetail

    End Function
    ''' <summary>
    ''' Any error here is passed on to the caller, and the appointment is left as it was.
    ''' </summary>
    Public Sub Save_Appointment_Update(ByVal iNumber As Integer, ByVal mySubject As String, ByVal myLocation As String, ByVal myDescription As String)
        'Saves the appointment subject, location and description
        Try


            ' The three ? markers are bound in order: subject, location, description. Nothing
            ' becomes "", so no parameter is null. The appointment ID is an Integer, so
            ' concatenating it only adds digits to the SQL. The Catch rethrows with Throw, which
            ' keeps the stack, and the caller handles the error.
            Dim strConnection As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String

            Dim cnn As OleDbConnection
            cnn = New OleDbConnection
            Using cnn

                cnn.ConnectionString = strConnection
                cnn.Open()

                strSQL = "UPDATE tblAppointment" & " " & _
                                                        "SET appSubject = ?"

                strSQL = strSQL & ", appLocation = ?"
                strSQL = strSQL & ", appDescription = ?"

                strSQL = strSQL & " WHERE appAppointmentID = " & iNumber

                Dim cmd As New OleDbCommand(strSQL, cnn)
                cmd.Parameters.AddWithValue("?", If(mySubject, ""))
                cmd.Parameters.AddWithValue("?", If(myLocation, ""))
                cmd.Parameters.AddWithValue("?", If(myDescription, ""))

                cmd.ExecuteNonQuery()
                cnn.Close()
                cnn.Dispose()
            End Using
        Catch ex As Exception
            Throw
        End Try

    End Sub
    ''' <summary>
    ''' Reloads the whole details table into the dataset so the grid shows rows added or changed by
    ''' the details dialog.
    ''' </summary>
    Public Sub Update_Invoice_Details()
        TblInvoiceDetailsTableAdapter.Fill(CleanersmateDataSet.tblInvoiceDetails)
        TblInvoiceDetailsDataGridView.Refresh()
    End Sub
    ''' <summary>
    ''' Lists each row's service text followed by a new line, so a non-empty summary ends in a line
    ''' break. An empty grid clears the box.
    ''' </summary>
    Public Sub Update_Details_Summary()
        Dim strServices As String = ""
        For Each myrow As DataGridViewRow In TblInvoiceDetailsDataGridView.Rows
            strServices = strServices & myrow.Cells("detDetailsServiceID").FormattedValue & vbNewLine
        Next
        InvServicesSummaryTextBox.Text = strServices

    End Sub

    ''' <summary>
    ''' Both this method and Add_Del_Buttons_Show set AddNewItem, so whichever runs last decides
    ''' that button's state.
    ''' </summary>
    Public Sub Navigator_Buttons_Show(ByVal blnShow As Boolean)
        BindingNavigatorAddNewItem.Enabled = blnShow
        BindingNavigatorMoveFirstItem.Enabled = blnShow
        BindingNavigatorMoveLastItem.Enabled = blnShow
        BindingNavigatorMoveNextItem.Enabled = blnShow
        BindingNavigatorMovePreviousItem.Enabled = blnShow
        BindingNavigatorPositionItem.Enabled = blnShow

    End Sub
    Public Sub Add_Del_Buttons_Show(ByVal blnShow As Boolean)
        BindingNavigatorAddNewItem.Enabled = blnShow
        BindingNavigatorDeleteItem.Enabled = blnShow

    End Sub

    ''' <summary>
    ''' Prepares a new record: it takes the client from passClientID, sets both dates to now, and
    ''' applies the quote/invoice type.
    ''' </summary>
    Public Sub Set_New_defaults()
        InvClientIDTextBox.Text = passClientID

        invInvoiceCreated_dtNullDateTimePicker.Value = Now
        InvInvoiceSent_dtNullDateTimePicker.Value = Now

        'Set print flag off and on
        InvPrintDeliveryCheckBox.Checked = False
        ' Setting False and then True forces at least one CheckedChanged event, even when the box
        ' was already ticked, and leaves it ticked.
        InvPrintDeliveryCheckBox.Checked = True

        ' The source list offers only rows whose archive flag is false.
        PlInvoiceSourceBindingSource.Filter = "plSourceArchive = " & "FALSE"

        Try
            InvInvoiceTypeIDTextBox.Text = passInvoiceTypeID
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' A new record has nothing to schedule yet, so the button is disabled while it is shown.
        If stpbtnSchedule.Visible = True Then stpbtnSchedule.Enabled = False


    End Sub

    ''' <summary>
    ''' Sets captions and tooltips for invoices (1) or quotes (2). Any other type ID only copies the
    ''' ID, and the captions stay as they were.
    ''' </summary>
    Public Sub Set_InvoiceType()
        InvInvoiceTypeIDTextBox.Text = passInvoiceTypeID
        Select Case passInvoiceTypeID
            Case 1 'is invoice
                Me.Text = "Invoice"
                BindingNavigatorCountItem.Text = "of {0} Invoices"
                BindingNavigatorAddNewItem.ToolTipText = "Add New Invoice"
                BindingNavigatorDeleteItem.ToolTipText = "Delete this Invoice"
                TblInvoiceBindingNavigatorSaveItem.ToolTipText = "Save this Invoice"
                stpbtnPrint.ToolTipText = "Print this Invoice"
                InvInvoiceIDLabel.text = "Invoice No:"
                InvInvoiceCommentsLabel.Text = "Invoice Comments"
                lblTitle.Text = "Invoice"
                ' Only quotes show the convert button and its separator.
                stpbtnConvert.Visible = False
                stpsepConvert.Visible = False

            Case 2 ' is quote
                Me.Text = "Quote"
                BindingNavigatorCountItem.Text = "of {0} Quotes"
                BindingNavigatorAddNewItem.ToolTipText = "Add New Quote"
                BindingNavigatorDeleteItem.ToolTipText = "Delete this Quote"
                TblInvoiceBindingNavigatorSaveItem.ToolTipText = "Save this Quote"
                stpbtnPrint.ToolTipText = "Print this Quote"
                InvInvoiceIDLabel.text = "Quote Num:"
                InvInvoiceCommentsLabel.Text = "Quote Comments"
                lblTitle.Text = "Quote"
                stpbtnConvert.Visible = True
                stpsepConvert.Visible = True
        End Select
        ' Mono's navigator writes its count text after the RefreshItems handler: it writes the same.
        TblInvoiceBindingNavigator.CountItemFormat = BindingNavigatorCountItem.Text

    End Sub

    ''' <summary>
    ''' Adds the detail totals stored for this invoice, adds delivery, applies VAT when the VAT box
    ''' is enabled, and writes currency text into the sub total, VAT and total boxes.
    ''' </summary>
    Public Sub Update_Invoice_Totals()
        Dim dblSubTotal, dblInvoiceTotal, dblVat, dblVATTotal As Double

        Dim strSql As String
        Dim dtGetTotals As DataTable
        dtGetTotals = New DataTable

        dblInvoiceTotal = 0

        ' An invoice with no ID yet, such as an unsaved new record, skips the query and counts
        ' items as 0.
        If Me.InvInvoiceIDTextBox.Text <> "" Then

            strSql = "SELECT Sum(tblInvoiceDetails.detDetailsTotal) AS detTotal " & _
                     "FROM tblInvoiceDetails " & _
                     "WHERE tblInvoiceDetails.detInvoiceID = ?"

            Try
                Dim strConnection As String = My.Settings.cleanersmateConnectionString
                'Execute Query
                '----------------------------
                Dim adapDr As New OleDbDataAdapter(strSql, strConnection)
                adapDr.SelectCommand.Parameters.AddWithValue("?", CInt(Me.InvInvoiceIDTextBox.Text))
                adapDr.Fill(dtGetTotals)

                If dtGetTotals.Rows.Count > 0 Then
                    ' Sum over no detail rows returns one row holding DBNull. Assigning that to a
                    ' Double throws, the empty Catch absorbs it, and the items total stays 0.
                    dblInvoiceTotal = dtGetTotals.Rows(0)("detTotal")
                End If


                adapDr.Dispose()
                strConnection = Nothing
            Catch ex As Exception
            End Try
        End If

        'Now do VAT
        '----------------------

        If InVatTotalTextBox.Enabled Then
            ' An existing rate in the box wins. Otherwise the rate comes from Get_VAT_Value and is
            ' stored in the box for next time.
            If InvVATValueTextBox.Text <> "" Then
                dblVat = InvVATValueTextBox.Text
            Else
                dblVat = Convert.ToDouble(Get_VAT_Value())
                InvVATValueTextBox.Text = dblVat

            End If

        Else
            ' With VAT disabled the rate is shown as 0, dblVat stays 0, and no VAT is added below.
            InvVATValueTextBox.Text = 0
        End If

        If InvVATValueTextBox.Text <> "" Then
            ' An empty rate box leaves the label as it was.
            lblTax.Text = "VAT @ " & InvVATValueTextBox.Text & "%"
        End If

        ' VAT is charged on items plus delivery. Example: items 100, delivery 20, VAT 20 gives 120
        ' * 0.20 = 24 VAT and a total of 144. While the box holds no amount, the delivery charge the
        ' invoice keeps (its row's, which the box shows again once it is left or saved) is counted.
        dblSubTotal = dblInvoiceTotal
        ' A blank or non-numeric delivery box falls back to the current invoice row's stored
        ' charge, with DBNull read as a number by CheckDBNull.
        If IsNumeric(InvInvoiceDeliveryChargeTextBox.Text) Then
            dblSubTotal += InvInvoiceDeliveryChargeTextBox.Text
        Else
            dblSubTotal += CheckDBNull(TblInvoiceBindingSource.Current("invInvoiceDeliveryCharge"), enumObjectType.DblType)
        End If

        'Now calculate VAT total
        '------------------------------
        If InVatTotalTextBox.Enabled Then
            dblVATTotal = (dblSubTotal) * (dblVat / 100)

            'Add VAT to the items and delivery charge amount
            dblSubTotal = dblSubTotal + dblVATTotal
        End If

        ' The sub total box shows items only. With the example above it gets 100, while the total
        ' box gets 144.
        InvInvoiceSubTotalTextBox.Text = FormatCurrency(dblInvoiceTotal)
        ' When VAT is disabled, dblVATTotal is still 0 and the box shows a zero amount.
        InVatTotalTextBox.Text = FormatCurrency(dblVATTotal)


        'Now show the total including VAT
        '------------------------------
        InvInvoiceTotalTextBox.Text = FormatCurrency(dblSubTotal)

        dtGetTotals.Dispose()

    End Sub

    ''' <summary>
    ''' Shared by the four amount boxes: once a box has been validated, its error icon is removed.
    ''' </summary>
    Private Sub Clear_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvInvoiceDeliveryChargeTextBox.Validated, InvInvoiceTotalTextBox.Validated, InvInvoiceSubTotalTextBox.Validated, InVatTotalTextBox.Validated
        errProv.SetError(sender, "")
    End Sub

    Private Sub Numeric_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles InvInvoiceDeliveryChargeTextBox.Validating, InvInvoiceTotalTextBox.Validating, InvInvoiceSubTotalTextBox.Validating, InVatTotalTextBox.Validating
        ' sender is late bound, so any control with a Text property works. e.Cancel is never set,
        ' so focus can still leave the box.
        If Not IsNumeric(sender.Text) Then
            errProv.SetError(sender, "Please Enter an Amount!")
        End If
    End Sub
    ''' <summary>
    ''' Reads an amount shown in currency back into its bound column, as Windows' Binding does and
    ''' Mono's doesn't.
    ''' </summary>
    Friend Shared Sub Parse_Amount(ByVal sender As Object, ByVal e As ConvertEventArgs)
        ' Only string values headed for a Decimal column and accepted by IsNumeric are converted,
        ' for example "144" becomes 144D. Anything else is passed through unchanged.
        If e.DesiredType Is GetType(Decimal) AndAlso TypeOf e.Value Is String AndAlso IsNumeric(e.Value) Then e.Value = CDec(e.Value)
    End Sub
    ''' <summary>
    ''' Shows a combo box column's item text for its value, as Windows' grid does and Mono's doesn't.
    ''' </summary>
    Friend Shared Sub Show_Item_Text(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
        ' Non-combo columns and empty cells keep their value.
        Dim column = TryCast(CType(sender, DataGridView).Columns(e.ColumnIndex), DataGridViewComboBoxColumn)
        If column Is Nothing OrElse e.Value Is Nothing Then Exit Sub
        ' Searches the column's BindingSource rows one by one for a ValueMember equal to the cell
        ' value. The DataSource must be a BindingSource of DataRowView, or CType throws. Equals
        ' also requires the same boxed type, so an Int16 never matches an Int32.
        Dim item = CType(column.DataSource, BindingSource).Cast(Of DataRowView).FirstOrDefault(Function(r) r(column.ValueMember).Equals(e.Value))
        ' FormattingApplied tells the grid the value is final. When no row matches, the raw value
        ' stays.
        If item IsNot Nothing Then e.Value = item(column.DisplayMember) : e.FormattingApplied = True
    End Sub
    ''' <summary>
    ''' Builds the multi-line client block from the database. It runs only when the box is empty or
    ''' overWrite is True. The RIGHT JOIN keeps the client when there is no matching title row.
    ''' </summary>
    Private Sub Get_Client_Data(ByVal overWrite As Boolean)

        Dim sbAddress As String = ""

        'Updates the client info from client database
        If rtxtClient.Text = "" Or overWrite = True Then

            Try
                Dim strConnection As String = My.Settings.cleanersmateConnectionString


                Dim strSqlClient As String = "SELECT tblClient.*, plTitle.plTitleValue " & _
                                             "FROM  plTitle RIGHT JOIN tblClient ON plTitle.plTitleId = tblClient.cliTitleID " & _
                                             "WHERE cliClientID = " & passClientID

                Using oleDbConnection As New OleDbConnection(strConnection)
                    oleDbConnection.Open()

                    Dim OleDbCmd As New OleDbCommand(strSqlClient, oleDbConnection)

                    Using reader As OleDbDataReader = OleDbCmd.ExecuteReader()

                        Do While reader.Read()

                            Dim strBusiness As String
                            Dim strClient As String
                            Dim strTitle As String
                            Dim strLastName As String

                            Dim strAdd1 As String
                            Dim strTown As String
                            Dim strCounty As String
                            Dim strPostCode As String


                            strBusiness = reader("cliBusinessName").ToString

                            strTitle = reader("plTitleValue").ToString
                            If strTitle <> "" Then
                                strTitle = strTitle & " "
                            End If
                            strClient = reader("cliClientFirstName").ToString
                            If strClient <> "" Then
                                strClient = strClient & " "
                            End If
                            strLastName = reader("cliClientLastName").ToString

                            sbAddress = sbAddress & IIf(strBusiness = "", "", strBusiness & vbNewLine)
                            ' A title of "Mr" with first name "John" and no last name gives "Mr
                            ' John " with a trailing space.
                            Dim strTitleName As String = IIf(strTitle = "", "", strTitle) & IIf(strClient = "", "", strClient) & IIf(strLastName = "", "", strLastName)

                            sbAddress = sbAddress & IIf(strTitleName = "", "", strTitleName & vbNewLine)


                            strAdd1 = reader("cliAdd1").ToString
                            Dim strAdd2 As String = reader("cliAdd2").ToString
                            Dim strAdd3 As String = reader("cliAdd3").ToString

                            strTown = reader("cliTown").ToString
                            strCounty = reader("cliCounty").ToString
                            strPostCode = reader("cliPostCode").ToString

                            ' Empty parts are skipped, and the post code gets no line break after
                            ' it. With no post code, the block ends in a line break, and the phone
                            ' block below then follows a blank line.
                            sbAddress = sbAddress & IIf(strAdd1 = "", "", strAdd1 & vbNewLine) & IIf(strAdd2 = "", "", strAdd2 & vbNewLine) & IIf(strAdd3 = "", "", strAdd3 & vbNewLine) & IIf(strTown = "", "", strTown & vbNewLine) & IIf(strCounty = "", "", strCounty & vbNewLine) & IIf(strPostCode = "", "", strPostCode)

                            'Tel numbers
                            '0-----------------------
                            Dim strTelNumbers As String

                            strTelNumbers = IIf(reader("cliHomeTel").ToString = "", "", "Home: " & reader("cliHomeTel").ToString & vbNewLine)
                            strTelNumbers = strTelNumbers & IIf(reader("cliWorkTel").ToString = "", "", "Work: " & reader("cliWorkTel").ToString & vbNewLine)
                            strTelNumbers = strTelNumbers & IIf(reader("cliMobile").ToString = "", "", "Mobile: " & reader("cliMobile").ToString)

                            If strTelNumbers <> "" Then
                                ' The phone block is separated by one more line break.
                                sbAddress = sbAddress & vbNewLine & strTelNumbers
                            End If


                            ' Their reference is filled from the client only when the user has
                            ' left it empty.
                            If InvInvoiceTheirRefTextBox.Text = "" Then InvInvoiceTheirRefTextBox.Text = reader("cliClientRef").ToString


                        Loop
                    End Using
                    oleDbConnection.Close()
                    oleDbConnection.Dispose()
                    OleDbCmd.Dispose()
                    strConnection = Nothing
                    strSqlClient = Nothing
                End Using

                ' Assigned after the reader closes. When no client row matches, the box is
                ' cleared. When an error occurs, the box is left as it was.
                rtxtClient.Text = sbAddress

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Retrieving Client Information")
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Fills the three phone labels for passClientID. If the client is missing, the labels keep
    ''' their text. Empty numbers still show their "Home:", "Work:" or "Mobile:" prefix.
    ''' </summary>
    Public Sub Get_Client_Tel()
        'Updates the client info from client database
        Try
            Dim strConnection As String = My.Settings.cleanersmateConnectionString
            Dim strSqlClient As String = "SELECT cliClientID, cliHomeTel, cliWorkTel, cliMobile FROM tblClient" & _
                                        " WHERE cliClientID = " & passClientID
            Dim dtClient As New DataTable
            Dim adapClient As New OleDbDataAdapter(strSqlClient, strConnection)
            adapClient.Fill(dtClient)
            If dtClient.Rows.Count > 0 Then
                lblTel.Text = "Home: " & CheckDBNull(dtClient.Rows(0)("cliHomeTel"), enumObjectType.StrType)
                lblWorkTel.Text = "Work: " & CheckDBNull(dtClient.Rows(0)("cliWorkTel"), enumObjectType.StrType)
                lblMobile.Text = "Mobile: " & CheckDBNull(dtClient.Rows(0)("cliMobile"), enumObjectType.StrType)
            End If
            adapClient.Dispose()
            strConnection = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Retrieving Client Telephone Numbers")
        End Try
    End Sub

    ''' <summary>
    ''' Reloads every invoice, then filters to the current client and type. For a new record it
    ''' sorts by ascending ID and moves to the last row, so the highest ID becomes current.
    ''' </summary>
    Public Sub ReLoad_Invoice()
        TblInvoiceTableAdapter.Fill(CleanersmateDataSet.tblInvoice)
        TblInvoiceBindingSource.Filter = "invClientID = " & passClientID & " AND invInvoiceTypeID = " & passInvoiceTypeID

        If blnNewRecord Then
            TblInvoiceBindingSource.RemoveSort()
            TblInvoiceBindingSource.Sort = "invInvoiceID"
            TblInvoiceBindingSource.MoveLast()
        End If

    End Sub

    Public Sub Open_Invoice_Details(ByVal intInvoiceDetailsID As Integer)

        ' Throws if the invoice has no ID yet, before any dialog opens.
        Dim inv As Integer = Convert.ToInt32(InvInvoiceIDTextBox.Text)
        Dim InvDetails As New InvoiceDetails(inv, intInvoiceDetailsID)
        Dim dlgResult As DialogResult
        Try
            ' An error from the dialog is swallowed. dlgResult then stays at its default (None),
            ' and neither branch below runs.
            dlgResult = InvDetails.ShowDialog(Me)
        Catch ex As Exception
        Finally
            InvDetails.Dispose()
        End Try

        ' OK refreshes the grid, totals and summary. Yes does the same refresh, sets the summary
        ' to a single space and saves the invoice without the Save_Invoice flag. Any other result
        ' changes nothing.
        Select Case dlgResult
            Case Windows.Forms.DialogResult.OK
                'Update invoice totals after returning from invoice details
                PlServiceTableAdapter.Fill(CleanersmateDataSet.plService)
                Update_Invoice_Details()
                Update_Invoice_Totals()
                Update_Details_Summary()

                blnAddressChanged = True
            Case Windows.Forms.DialogResult.Yes

                'Add a new invoice item
                PlServiceTableAdapter.Fill(CleanersmateDataSet.plService)
                Update_Invoice_Details()
                Update_Invoice_Totals()
                Me.InvServicesSummaryTextBox.Text = " "

                blnAddressChanged = True
                Save_Invoice(False)

        End Select

    End Sub
    ''' <summary>
    ''' Sets the invoice number to start number plus sequence, or just the sequence when the start
    ''' setting is 0 or less. With start 1000 and sequence 7 the number is 1007. A new sequence is
    ''' drawn only when the type's sequence box is empty, so an existing record keeps its number.
    ''' </summary>
    Public Sub Set_Invoice_Number()

        Dim intseqInv As Integer
        Dim intSeqQuo As Integer
        Dim intStartNum As Integer


        ' Type 1 uses the invoice start setting and sequence box. Every other type uses the quote
        ' ones.
        If passInvoiceTypeID = 1 Then
            intStartNum = Get_Settings_Int_Value("tblSetInvStartNum")
        Else
            intStartNum = Get_Settings_Int_Value("tblSetQuoStartNum")
        End If

        If passInvoiceTypeID = 1 Then
            If InvSeqInvTextBox.Text = "" Then
                intseqInv = utils.GetNextSequenceNumber(passInvoiceTypeID)
                InvSeqInvTextBox.Text = intseqInv
            Else
                intseqInv = Convert.ToInt32(InvSeqInvTextBox.Text)
            End If
        Else
            If InvSeqQuoTextBox.Text = "" Then
                intSeqQuo = utils.GetNextSequenceNumber(passInvoiceTypeID)
                InvSeqQuoTextBox.Text = intSeqQuo
            Else
                intSeqQuo = Convert.ToInt32(InvSeqQuoTextBox.Text)
            End If
        End If

        'intseq set in tblsetting
        If intStartNum > 0 Then
            ' Reads the sequence from the box, not the local variable, so a kept value and a newly
            ' drawn one are handled the same way.
            If passInvoiceTypeID = 1 Then
                InvInvoiceNumberTextBox.Text = intStartNum + Convert.ToInt32(InvSeqInvTextBox.Text)
            Else
                InvInvoiceNumberTextBox.Text = intStartNum + Convert.ToInt32(InvSeqQuoTextBox.Text)
            End If
        Else
            If passInvoiceTypeID = 1 Then
                InvInvoiceNumberTextBox.Text = Convert.ToInt32(InvSeqInvTextBox.Text)
            Else
                InvInvoiceNumberTextBox.Text = Convert.ToInt32(InvSeqQuoTextBox.Text)
            End If

        End If


    End Sub



End Class
