Imports System.Data.OleDb
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Drawing
Imports CleanersMate.utils

Partial Public Class Invoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the current quote into a new invoice (type 1) and copies its service lines onto it.
    ''' Returns True only when every step ran without an exception. InvInvoiceIDTextBox must hold an
    ''' integer. Its conversion sits outside the Try, so bad text reaches the caller as an
    ''' exception.
    ''' </summary>
    Public Function Convert_To_Invoice(ByVal BS As BindingSource) As Boolean
        Dim Quote_ID As Integer
        Dim Invoice_ID As Integer
        Dim Row_Index As Integer
        Dim blnDone As Boolean

        Quote_ID = Convert.ToInt32(InvInvoiceIDTextBox.Text)

        blnDone = False

        If Quote_ID > 0 Then
            Try
                'need to create a new Invoice with all details etc copied in
                'call the copy current record routine with Change to Invoice Type
                CopyCurrentRecordToNewRecord(BS, "invInvoiceTypeID", 1)
                ' The copied row must be committed and written before Get_Last_Invoice_ID runs, or
                ' the database would not yet hold the new invoice's ID.
                BS.EndEdit()
                TblInvoiceTableAdapter.Update(CleanersmateDataSet.tblInvoice)

                'get the new invoice number
                Invoice_ID = utils.Get_Last_Invoice_ID()
                'set a new Invoice Number off the New ID
                Set_New_Invoice_Number(Invoice_ID)

                'now run through Invoice Detail lines and save against new record:
                passInvoiceID = Quote_ID
                ' passInvoiceID still holds the quote's ID here, so the detail list being copied
                ' below belongs to the quote.
                Do_Set_Form(False)
                'now loop through the invoice details and amend that of the Quote ID for the new one
                For Row_Index = 0 To TblInvoiceDetailsBindingSource.Count - 1
                    ' AddNew moves Position to the row it just added, so Position must be set back
                    ' before each copy to make the next original line current.
                    TblInvoiceDetailsBindingSource.Position = Row_Index
                    'call copy current with update of ID
                    CopyCurrentRecordToNewRecord(TblInvoiceDetailsBindingSource, "detInvoiceID", Invoice_ID)
                Next

                'and save new records to the db
                TblInvoiceDetailsBindingSource.EndEdit()
                TblInvoiceDetailsTableAdapter.Update(CleanersmateDataSet.tblInvoiceDetails)

                ' Set_New_Invoice_Number shows its own errors and does not rethrow. A failure
                ' inside it still reaches this line.
                blnDone = True
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error in Convert to Invoice", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        If blnDone Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Appends a copy of bs.Current and leaves the new row as Current, still in edit until EndEdit.
    ''' Auto-increment and read-only columns are skipped so the database assigns the key. An empty
    ''' strChangeField means no column is overridden. Errors are shown, then rethrown.
    ''' </summary>
    Private Shared Sub CopyCurrentRecordToNewRecord(ByVal bs As BindingSource, _
                                                    Optional ByVal strChangeField As String = "", _
                                                    Optional ByVal intChangeValue As Integer = 0)
        Dim strDR As DataRow
        Dim indexRecord As Integer
        Dim myViewRow As DataRowView
        Dim column As DataColumn

        Try
            strDR = CType(bs.Current, DataRowView).Row
            myViewRow = CType(bs.AddNew, DataRowView)
            ' Mono's AddNew leaves the position on the row that was current, so EndEdit would miss the copy.
            bs.Position = bs.Count - 1

            For indexRecord = 0 To strDR.Table.Columns.Count - 1
                column = strDR.Table.Columns(indexRecord)
                ' Ignore auto-increment and read-only fields.
                If column.AutoIncrement = False AndAlso column.ReadOnly = False Then
                    If strChangeField <> "" And column.ColumnName = strChangeField Then
                        myViewRow(indexRecord) = intChangeValue
                    Else
                        Select Case column.ColumnName
                            ' A copy is treated as newly created and sent, so it gets the current
                            ' time rather than the source's dates.
                            Case "invInvoiceSent_dt"
                                myViewRow(indexRecord) = Now()
                            Case "invInvoiceCreated_dt"
                                myViewRow(indexRecord) = Now()
                            Case "LastInsert"
                                myViewRow(indexRecord) = True
                            Case Else
                                myViewRow(indexRecord) = strDR(indexRecord)
                        End Select
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error in CopyCurrentRecord", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The printed number is the start-number setting plus the next sequence number. For example, a
    ''' start of 1000 and sequence 5 give "1005". The sequence is written to the row first, during
    ''' the declaration below.
    ''' </summary>
    Private Sub Set_New_Invoice_Number(ByVal InvoiceID As Object)
        'routine to set a new Invoice Number in place of the current one
        Dim intAdd As Integer = Set_New_Sequence_Number(InvoiceID)
        Dim intStartNum As Integer = Get_Settings_Int_Value("tblSetInvStartNum")
        ' The Integer sum is converted implicitly to a String before it is stored.
        Dim strNum As String = intStartNum + intAdd

        Try
            Dim strConnectionString As String = My.Settings.cleanersmateConnectionString
            Dim newCommand, newConnection As Object
            Dim newStrSQL As String = "Update tblInvoice " & _
                "SET invInvoiceNumber = ? " & _
                "WHERE invInvoiceID = ?"
            newConnection = New OleDbConnection(strConnectionString)
            Try
                newConnection.Open()
                newCommand = New OleDbCommand(newStrSQL, newConnection)
                ' OleDb binds "?" parameters by position, not name, so they must be added in the same
                ' order as the placeholders.
                newCommand.Parameters.AddWithValue("?", strNum)
                newCommand.Parameters.AddWithValue("?", InvoiceID)
                newCommand.ExecuteNonQuery()
                newConnection.Close()
            Finally
                newConnection.Dispose()
            End Try
            strConnectionString = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Setting New Invoice Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the next sequence number to the invoice row and returns it. It returns that number
    ''' even when the update failed, because the Catch only shows the error.
    ''' </summary>
    Private Function Set_New_Sequence_Number(ByVal InvoiceID As Object) As Integer
        Dim intNextSeq As Integer = utils.GetNextSequenceNumber(1)

        'routine to set a new Invoice Sequence Number in place of the current one
        Try
            Dim strConnectionString As String = My.Settings.cleanersmateConnectionString
            Dim newCommand, newConnection As Object
            Dim newStrSQL As String = "Update tblInvoice SET invSeqInv = ?" & _
                " WHERE invInvoiceID = ?"
            newConnection = New OleDbConnection(strConnectionString)
            Try
                newConnection.Open()
                newCommand = New OleDbCommand(newStrSQL, newConnection)
                newCommand.Parameters.AddWithValue("?", intNextSeq)
                newCommand.Parameters.AddWithValue("?", InvoiceID)
                newCommand.ExecuteNonQuery()
                newConnection.Close()
            Finally
                newConnection.Dispose()
            End Try
            strConnectionString = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Setting New Invoice Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return intNextSeq
    End Function

    ''' <summary>
    ''' With isDelete True the required-field checks and numbering are skipped, because the current
    ''' row has already been removed. Returns False on a failed check or on any exception.
    ''' </summary>
    Public Function Save_Invoice(Optional ByVal isDelete As Boolean = False) As Boolean
        'check for completion of key fields: Source and Terms:
        If InvInvoiceSourceIDComboBox.Text = "" And Not isDelete Then
            MessageBox.Show("Please Select a Source", "Required Field", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            InvInvoiceSourceIDComboBox.Select()
            Return False

        End If
        If InvInvoiceTermsIDComboBox.Text = "" And Not isDelete Then
            MessageBox.Show("Please Select Terms", "Required Field", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            InvInvoiceTermsIDComboBox.Select()
            Return False
        End If

        Try
            If Not isDelete Then
                'live record - need to apply new numbers if required
                Set_Invoice_Number()
                ' A toolbar button takes no focus, so the delivery box's LostFocus has not yet counted its last key.
                If InvInvoiceDeliveryChargeTextBox.Focused Then Update_Invoice_Totals()
            End If

            ' Validate and EndEdit push pending control edits into the row. Update would send
            ' stale values without them.
            Me.Validate()
            ' Mono's EndEdit writes no box to the row: the boxes filled in code and the one being typed in.
            For Each b As Binding In TblInvoiceBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            Me.TblInvoiceBindingSource.EndEdit()
            Me.TblInvoiceTableAdapter.Update(CleanersmateDataSet.tblInvoice)

            ' btnCancel and the delete handler read this to return OK instead of Cancel, even
            ' after later edits are abandoned.
            blnRecordSaved = True 'note record is saved for exit purposes

            ' Linked appointments are checked only when the address box was edited after load or
            ' after the last save.
            If blnAddressChanged Then
                Check_Appointments()
            End If

            ' Values filled in by the database on insert are not in the bound row, so a new record
            ' is reloaded.
            If blnNewRecord Then
                'These come from the insert in the binding source and should be pulled fresh from the database:
                ReLoad_Invoice()
            End If

            'reset the client invoice total on the Main Form.
            If Me.Owner.Name = "Main" Then
                Update_Client_Invoice_Total()
            End If

            ' Cleared only on success, so a failed save keeps the address change pending.
            blnAddressChanged = False
            Return True

        Catch ex As Exception
            MessageBox.Show(Err.Number & " - Error Occurred during save of Invoices - " & ex.Message, "Save Failed", _
                    MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

    End Function

    Private Sub TblInvoiceBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TblInvoiceBindingNavigatorSaveItem.Click
        If Save_Invoice() Then
            Navigator_Buttons_Show(True)
        End If
    End Sub

    ''' <summary>
    ''' Loads the lookup and data tables, limits the view to one client and sets the screen up for
    ''' the licence level. A passClientID of -1 asks the user to pick a client. A value of 0 takes
    ''' the client from the bound text box. Any positive value is used as given.
    ''' </summary>
    Private Sub Invoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's Binding drops the designer's formattingEnabled, and reads no amount in currency.
        For Each b As Binding In TblInvoiceBindingSource.CurrencyManager.Bindings : b.FormattingEnabled = True : AddHandler b.Parse, AddressOf Parse_Amount : Next
        AddHandler TblInvoiceDetailsDataGridView.CellFormatting, AddressOf Show_Item_Text
        ' Mono drops the lines' relation, bound before the invoices were ready; the lines would then
        ' list the invoices themselves, and clear their filter.
        TblInvoiceDetailsBindingSource.DataMember = "tblInvoicetblInvoiceDetails"
        'This line of code loads data into the 'CleanersmateDataSet.tblAppointment' table. You can move, or remove it, as needed.
        Me.TblAppointmentTableAdapter.Fill(Me.CleanersmateDataSet.tblAppointment)
        'This line of code loads data into the 'CleanersmateDataSet.plInvoiceSource' table. You can move, or remove it, as needed.
        Me.PlInvoiceSourceTableAdapter.Fill(Me.CleanersmateDataSet.plInvoiceSource)
        'This line of code loads data into the 'CleanersmateDataSet.plService' table. You can move, or remove it, as needed.
        Me.PlServiceTableAdapter.Fill(Me.CleanersmateDataSet.plService)
        'This line of code loads data into the 'CleanersmateDataSet.plPaymentTerms' table. You can move, or remove it, as needed.
        Me.PlPaymentTermsTableAdapter.Fill(Me.CleanersmateDataSet.plPaymentTerms)
        'This line of code loads data into the 'CleanersmateDataSet.tblInvoiceDetails' table. You can move, or remove it, as needed.
        Me.TblInvoiceDetailsTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoiceDetails)
        'This line of code loads data into the 'CleanersmateDataSet.tblInvoice' table. You can move, or remove it, as needed.
        Me.TblInvoiceTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoice)

        If passClientID > -1 Then
            Set_InvoiceType()
            'Set this up so it only shows invoices for that client:
            Do_Client_Filter()
            Do_Set_Form(False)
        End If

        'Check VAT flag:
        If Not Check_VAT() Then
            InVatTotalTextBox.Enabled = False
        Else
            'add value for [VAT]
            If InvVATValueTextBox.Text <> "" Then
                lblTax.Text = "VAT @ " & InvVATValueTextBox.Text & "%"
            End If
        End If

        Try
            If passClientID = -1 Then
                Using frmSC As New frmSelectClient
                    If frmSC.ShowDialog = Windows.Forms.DialogResult.OK Then
                        If gblSelectedClient > 0 Then
                            passClientID = gblSelectedClient
                            Set_InvoiceType()

                            'Set this up so it only shows invoices for that client:
                            Do_Client_Filter()
                            Do_Set_Form(True)

                            InvClientIDTextBox.Text = Convert.ToString(passClientID)
                            Get_Client_Data(True)
                        Else
                            ' No client chosen, so there is nothing to show. The result closes the
                            ' dialog on Mono too, where Close is refused while bound boxes don't
                            ' validate.
                            Me.DialogResult = Windows.Forms.DialogResult.Cancel
                            Me.Close()
                        End If
                    Else
                        Me.DialogResult = Windows.Forms.DialogResult.Cancel
                        Me.Close()
                    End If
                End Using
            Else
                If passClientID > 0 Then
                    InvClientIDTextBox.Text = Convert.ToString(passClientID)
                Else
                    ' Implicit conversion from the bound text, so that text must hold a whole
                    ' number.
                    passClientID = InvClientIDTextBox.Text
                End If
                Get_Client_Data(False)
            End If
            If passClientID > 0 Then
                Get_Client_Tel()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Setting Client Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Me.Cursor = Cursors.Default

        ' Scheduling is offered only in the plus or evaluation editions. It is hidden when the
        ' calendar itself opened this form.
        If utils.gblIsPlus Or gblIsEval Then
            If Me.Owner.Name = "frmAppointment" Then
                'hide this button as we're already running from a calendar
                stpbtnSchedule.Visible = False
                stpsepSchedule.Visible = False
                'also hide the Add/Delete buttons as we don't want the user to mess with things
                Add_Del_Buttons_Show(False)
            Else
                stpbtnSchedule.Visible = True
                stpsepSchedule.Visible = True
                Add_Del_Buttons_Show(True)
            End If
        Else
            stpbtnSchedule.Visible = False
            stpsepSchedule.Visible = False
            Add_Del_Buttons_Show(True)
        End If
        Set_Regional()

        ' Text placed in rtxtClient during load raises TextChanged, which sets this flag. Clearing
        ' it here means only later edits count as an address change.
        blnAddressChanged = False
    End Sub

    Private Sub TblInvoiceBindingNavigator_ItemClicked(ByVal sender As System.Object, _
            ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) _
            Handles TblInvoiceBindingNavigator.ItemClicked
        ' Mono's navigator leaves a row without writing its boxes to it.
        For Each b As Binding In TblInvoiceBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
        If e.ClickedItem Is BindingNavigatorAddNewItem Then
            'move to new record
            Me.TblInvoiceBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the row that was current.
            Me.TblInvoiceBindingSource.Position = Me.TblInvoiceBindingSource.Count - 1
            blnNewRecord = True

            Set_New_defaults()
        Else
            ' Any navigator item other than Add re-enables scheduling, which is only meaningful
            ' when the button is shown.
            If stpbtnSchedule.Visible Then
                stpbtnSchedule.Enabled = True
            End If
        End If
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles BindingNavigatorDeleteItem.Click
        If MessageBox.Show("Are you sure you want to delete this " & lblTitle.Text, "Delete " & lblTitle.Text, _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim strConnectionString As String
            ' Read before RemoveCurrent, because the bound boxes then show another record.
            Dim invoiceNumber As String = InvInvoiceNumberTextBox.Text
            Dim invoiceID As String = InvInvoiceIDTextBox.Text

            TblInvoiceBindingSource.RemoveCurrent()

            ' The appointment unlinking below runs whether or not this save succeeded.
            If Save_Invoice(True) Then
                'Display the success message:
                ToolTip1.Show(lblTitle.Text & " Number: " & invoiceNumber & " has been successfully deleted!" & vbCrLf, imgRefresh)
            End If

            'We also need to update any tblAppointments that are linked to this tblInvoice
            'to take away the link so they can stay in the scheduling and be invoiced with another invoice.
            strConnectionString = My.Settings.cleanersmateConnectionString
            Dim strSQL As String

            Dim conn As New OleDbConnection(strConnectionString)
            Try
                Dim oleCommand As Object
                Dim oleConnection As OleDbConnection = conn
                oleConnection.ConnectionString = strConnectionString
                oleConnection.Open()

                ' An appInvoiceID of 0 means the appointment is unlinked. The vbCrLf is SQL
                ' whitespace outside the quotes, so the marker text is joined straight onto the
                ' old description.
                strSQL = "UPDATE tblAppointment SET appInvoiceID = 0"
                strSQL &= ", appDescription = 'INVOICE DELETED!'" & vbCrLf & " + [appDescription]"
                strSQL &= " WHERE appInvoiceID = ?"

                oleCommand = New OleDbCommand(strSQL, oleConnection)
                oleCommand.Parameters.AddWithValue("?", CInt(invoiceID))

                oleCommand.ExecuteNonQuery()

                oleConnection.Close()
                oleConnection.Dispose()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Updating linked Appointments", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                conn.Dispose()
            End Try

            ' When the last record is deleted, the form closes. It returns OK if anything was
            ' saved during this session.
            If Me.TblInvoiceBindingSource.Count = 0 Then
                If blnRecordSaved Then
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                Else
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                End If
                Me.Hide()
            End If

            blnNewRecord = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If blnRecordSaved Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
        Me.Hide()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Save_Invoice() Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Hide()
        End If
    End Sub

    Private Sub NewToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        If Save_Invoice() Then
            Open_Invoice_Details(0)
        End If
    End Sub

    Private Sub TblInvoiceDetailsDataGridView_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
            Handles TblInvoiceDetailsDataGridView.MouseDoubleClick
        If TblInvoiceDetailsDataGridView.Rows.Count > 0 Then
            Open_Invoice_Details(Convert.ToInt32(TblInvoiceDetailsDataGridView.CurrentRow.Cells(0).Value))
        End If
    End Sub

    Private Sub DeleteToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteToolStripButton.Click
        If Me.TblInvoiceDetailsDataGridView.SelectedRows.Count > 0 Then
            If MessageBox.Show("Are you sure you want to delete the selected service?", "Delete Service?", _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = _
                                Windows.Forms.DialogResult.Yes Then
                ' Removing the grid row removes its bound row. Update then writes the deletion at
                ' once, not on the next save.
                ' The grid's current row is the binding source's; Mono's grid would drop only its own row.
                TblInvoiceDetailsBindingSource.RemoveCurrent()
                Me.TblInvoiceDetailsTableAdapter.Update(Me.CleanersmateDataSet.tblInvoiceDetails)
                Update_Invoice_Totals()
            End If
        End If
        ' This also runs when the user answers No, or when nothing was selected.
        If TblInvoiceDetailsBindingSource.Count = 0 Then
            InvServicesSummaryTextBox.Text = " "
            Save_Invoice()
        End If
    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        If Me.TblInvoiceDetailsDataGridView.RowCount > 0 Then
            Open_Invoice_Details(Convert.ToInt32(TblInvoiceDetailsDataGridView.CurrentRow.Cells(0).Value))
        End If
    End Sub

    Private Sub InvInvoiceDeliveryChargeTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
            Handles InvInvoiceDeliveryChargeTextBox.KeyPress
        ' KeyPress fires before the typed character reaches Text, so this total can lag one key
        ' behind. LostFocus recalculates it from the final value.
        Update_Invoice_Totals()
    End Sub

    Private Sub InvInvoiceDeliveryChargeTextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles InvInvoiceDeliveryChargeTextBox.LostFocus
        ' Mono disables the form under a dialog opened over it (the print preview), and the VAT
        ' switch would then read off; the totals were counted when the invoice was saved before it.
        If Me.Enabled Then Update_Invoice_Totals()
    End Sub

    Private Sub stpbtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpbtnPrint.Click
        ' The report reads through its own connection, not the DataSet, so the invoice must be
        ' saved first or the printout would show old data.
        If Save_Invoice() Then
            Dim strConnectionString As String
            Dim tx As DevExpress.XtraReports.UI.XtraReport
            Dim ds As New System.Data.DataSet

            'Establish a connection to the database
            strConnectionString = My.Settings.cleanersmateConnectionString
            If Check_VAT() Then
                tx = New repTaxInvoice
            Else
                tx = New repInvoice
            End If

            'Open DB and Build DataSet
            Try
                Dim strSQL As String = "SELECT * FROM qryInvoiceReport" & " WHERE invInvoiceID = ?"
                Dim AdapTableMain As New OleDbDataAdapter(strSQL, strConnectionString)
                AdapTableMain.SelectCommand.Parameters.AddWithValue("?", Convert.ToInt32(InvInvoiceIDTextBox.Text))
                AdapTableMain.Fill(ds, "qryInvoiceReport")

                'patching into the printing services here:
                CType(tx, XtraReport).Report.DataSource = ds

                If Is_Licensed() Then
                    CType(tx.Watermark, PageWatermark).Text = ""
                Else
                    ' An unlicensed copy has this preview command hidden.
                    CType(tx, XtraReport).PrintingSystem.SetCommandVisibility(CType(26, PrintingSystemCommand), CommandVisibility.None)
                End If

                Dim printTool1 As New ReportPrintTool(tx)

                ' False builds the pages in the foreground, so the document is complete before the
                ' preview opens.
                printTool1.Report.CreateDocument(False)
                printTool1.PreviewForm.Width = 850
                printTool1.PreviewForm.Height = 720
                ' Keeps the fixed preview size from being stored as saved form state.
                printTool1.PreviewForm.SaveState = False

                printTool1.ShowPreviewDialog()
                printTool1.Dispose()

                AdapTableMain.Dispose()
                AdapTableMain = Nothing

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Opening Report")
            Finally
                ds.Dispose()
                ds = Nothing
                tx.Dispose()
                strConnectionString = Nothing
            End Try
        End If
    End Sub

    Private Sub TblInvoiceDetailsDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
            Handles TblInvoiceDetailsDataGridView.CellContentClick
        ' Column 8 is tied to the grid's column order, and moving that column breaks this check.
        ' Cell 0 holds the detail ID that is passed on. Zero is used for a new line.
        If Me.TblInvoiceDetailsDataGridView.CurrentCell.ColumnIndex = 8 Then
            Open_Invoice_Details(Convert.ToInt32(TblInvoiceDetailsDataGridView.CurrentRow.Cells(0).Value))
        End If
    End Sub

    Private Sub imgRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRefresh.Click
        Get_Client_Data(True)
    End Sub

    Private Sub TblInvoiceBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles TblInvoiceBindingNavigator.RefreshItems
        ' Type 1 is invoices and type 2 is quotes. Any other value leaves the label unchanged.
        Select Case passInvoiceTypeID
            Case 1
                BindingNavigatorCountItem.Text = "of " & Me.TblInvoiceBindingSource.Count & " Invoices"
            Case 2
                BindingNavigatorCountItem.Text = "of " & Me.TblInvoiceBindingSource.Count & " Quotes"
        End Select
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles BindingNavigatorAddNewItem.Click
        Get_Client_Data(False)
        blnNewRecord = True
        ' Disabled here rather than where ItemClicked adds the row: Mono raises no Click for a disabled item.
        Navigator_Buttons_Show(False)
    End Sub

    Private Sub imgHelpGoTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelpGoTo.Click
        ToolTip1.Show("You can edit the lines in this box." & vbCrLf & _
                      "The address shown here is what appears on your invoice/quote.", rtxtClient)
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles BindingNavigatorMoveFirstItem.Click
        ' Navigating away means Save_Invoice must not reload as if a new record were just
        ' inserted.
        blnNewRecord = False
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles BindingNavigatorMovePreviousItem.Click
        blnNewRecord = False
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles BindingNavigatorMoveNextItem.Click
        blnNewRecord = False
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles BindingNavigatorMoveLastItem.Click
        blnNewRecord = False
    End Sub

    Private Sub stpbtnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpbtnConvert.Click
        If Save_Invoice() Then
            If Convert_To_Invoice(TblInvoiceBindingSource) Then
                MessageBox.Show("Conversion completed, please check your invoices for this Client", "Conversion Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub stpbtnSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpbtnSchedule.Click
        'performs a save in line with created qry appointment
        If Save_Invoice() Then
            gblAppClientID = 0
            gblAppInvoiceID = Convert.ToInt32(InvInvoiceIDTextBox.Text)

            'now call the form:
            Dim frmC As New frmCalendar
            Try
                frmC.ShowDialog()
            Finally
                frmC.Dispose()
                ' The globals are cleared even if the calendar throws, so later calendar openings
                ' are not tied to this invoice.
                gblAppInvoiceID = 0
                gblAppClientID = 0
            End Try
        End If
    End Sub

    Private Sub rtxtClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtxtClient.TextChanged
        blnAddressChanged = True
    End Sub

    Private Sub InvInvoiceTermsIDComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles InvInvoiceTermsIDComboBox.SelectedIndexChanged
        ' Fills in the paid date only when it is empty and the chosen terms count as paid. An
        ' existing date is never overwritten or cleared. `And` evaluates both sides.
        Try
            'Set the invoice paid field if this payment terms are conditional:
            If Not InvInvoiceTermsIDComboBox.SelectedValue Is Nothing And _
                InvInvoicePaid_dtNullDateTimePicker.Value Is Nothing Then
                If Get_PaymentTerms_Paid(CInt(InvInvoiceTermsIDComboBox.SelectedValue)) Then
                    InvInvoicePaid_dtNullDateTimePicker.Value = Now()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
