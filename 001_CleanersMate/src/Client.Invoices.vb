' Lets a user keep a client record and work with that client's invoices and quotes: it validates
' and saves the client, opens, prints and copies invoices (type 1) and quotes (type 2), deletes
' the client, and opens a map of the address. Save_Clients is the gate for most actions: every
' open, new and double-click handler saves first and goes on only when it returns True.
' Copy_Invoice_Quote relies on CopyCurrentRecordToNewRecord to clone rows and on
' Get_Invoice_Number for the new number. Client_Load must fill the tables and make the client
' current before it rebinds the invoice and quote grids to the client relation. Invoices and
' quotes both live in tblInvoice and are told apart by invInvoiceTypeID.
Imports System.Data.OleDb
Imports CleanersMate.SendFileTo
Imports System.Web
Imports DevExpress.XtraReports.UI
Imports System.Text
Imports DevExpress.XtraEditors


Partial Public Class Client
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing when the client has no email address; otherwise it addresses the client,
    ''' attaches emlAttLoc if one is set, and opens a popup with emlSubject and emlMessage. The
    ''' Finally block restores the cursor and the wait display even when MAPI throws.
    ''' </summary>
    Public Sub Send_Email_Old()
        Dim mapiMail As MAPI

        If CliEmailTextBox.Text <> "" Then
            Try
                Me.Cursor = Cursors.WaitCursor
                Show_Wait(True, "Generating Email...")

                mapiMail = New MAPI
                If emlAttLoc <> "" Then mapiMail.AddAttachment(emlAttLoc)
                mapiMail.AddRecipientTo(CliEmailTextBox.Text)
                mapiMail.SendMailPopup(emlSubject, emlMessage)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Generating Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.Cursor = Cursors.Default
                Show_Wait(False)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Clones the grid's current invoice or quote. The header row is copied with a fresh created
    ''' date and saved so it gets an ID. It then gets the next sequence number for InvType and a
    ''' formatted number. Last, each detail line of the old record is copied under the new ID. An
    ''' empty grid leaves everything untouched. If a step throws, the steps already written to the
    ''' database stay written and only a message is shown.
    ''' </summary>
    Public Sub Copy_Invoice_Quote(ByVal BS As BindingSource, ByVal DG As DataGridView, ByVal InvType As Integer)
        Dim NewInvoiceNumber As Integer

        Dim Old_Invoice_ID As Integer
        Dim Detail_Row_Count As Integer

        Cursor = Cursors.WaitCursor
        If DG.RowCount > 0 Then

            Try
                ' Column 0 is read as the invoice ID, and it is taken now because the refills and
                ' MoveLast below change the current row.
                Old_Invoice_ID = CInt(DG.CurrentRow.Cells(0).Value)

                ' Passing the created-date field makes the copy stamp both its created and sent
                ' dates with Now; the 0 is ignored for date fields.
                CopyCurrentRecordToNewRecord(BS, "invInvoiceCreated_dt", 0)
                BS.EndEdit()

                ' The update stores the copied row so the database assigns its ID. The fill then
                ' reloads tblInvoice so that ID is present in the dataset.
                Me.TblInvoiceTableAdapter.Update(Me.CleanersmateDataSet.tblInvoice)
                Me.TblInvoiceTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoice)
                DG.Refresh()

                ' Removing the sort before MoveLast makes "last" follow the table's own row order,
                ' not the newest-first created-date sort set in Client_Load.
                BS.RemoveSort()
                BS.MoveLast()

                ' This ID is the key for both column updates below and becomes detInvoiceID on
                ' every copied detail line.
                NewInvoiceNumber = utils.Get_Last_Invoice_ID

                Dim newInvSequence As Integer = utils.GetNextSequenceNumber(InvType)

                ' Invoices keep their sequence in invSeqInv and quotes (any other InvType) in
                ' invSeqQuo, so each type counts separately.
                If InvType = 1 Then
                    utils.Update_Table_Value("tblInvoice", "invInvoiceID", NewInvoiceNumber, "invSeqInv", newInvSequence, "")
                Else
                    utils.Update_Table_Value("tblInvoice", "invInvoiceID", NewInvoiceNumber, "invSeqQuo", newInvSequence, "")
                End If

                Dim strInvNum As String = ""
                strInvNum = Get_Invoice_Number(NewInvoiceNumber, newInvSequence, InvType)

                ' The formatted number goes in the string argument, with 0 in the numeric slot.
                utils.Update_Table_Value("tblInvoice", "invInvoiceID", NewInvoiceNumber, "invInvoiceNumber", 0, strInvNum)

                ' Refilling after the direct table updates brings the new sequence and number into
                ' the grid's data.
                Me.TblInvoiceTableAdapter.Update(Me.CleanersmateDataSet.tblInvoice)
                Me.TblInvoiceTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoice)

                DG.Refresh()

                Me.TblInvoiceDetailsTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoiceDetails)
                ' Filtering to the old invoice's ID leaves only its lines in the binding source,
                ' so the loop below walks exactly those.
                TblInvoiceDetailsBindingSource.Filter = "detInvoiceID = " & Old_Invoice_ID

                DG.Refresh()
                BS.RemoveSort()
                BS.MoveLast()

                ' With three lines the loop runs for positions 0 to 2. With no lines the bound is
                ' -1 and nothing is copied.
                Detail_Row_Count = TblInvoiceDetailsBindingSource.Count - 1

                For row = 0 To Detail_Row_Count
                    ' The position is set before each copy because CopyCurrentRecordToNewRecord
                    ' copies whichever row is current and leaves the position on the row it added.
                    TblInvoiceDetailsBindingSource.Position = row
                    CopyCurrentRecordToNewRecord(TblInvoiceDetailsBindingSource, "detInvoiceID", NewInvoiceNumber)
                Next
                ' EndEdit commits the last added line, and the single update then writes all
                ' copied lines.
                TblInvoiceDetailsBindingSource.EndEdit()
                Me.TblInvoiceDetailsTableAdapter.Update(Me.CleanersmateDataSet.tblInvoiceDetails)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error in Copy Invoice", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Adds a row to bs and fills it from the current row, skipping autoincrement and read-only
    ''' columns, which keep the new row's defaults. A column named strChangeField is replaced
    ''' instead of copied. For invInvoiceCreated_dt the value is Now, and the field then switches to
    ''' invInvoiceSent_dt, so a sent-date column later in column order also gets Now. For
    ''' invInvoiceSent_dt the value is Now. Any other name gets intChangeValue. An exception is
    ''' reported, and the new row is left with whatever columns were filled so far.
    ''' </summary>
    Private Shared Sub CopyCurrentRecordToNewRecord(ByVal bs As BindingSource,
                                            Optional ByVal strChangeField As String = "",
                                            Optional ByVal intChangeValue As Integer = 0)
        Try
            ' The source row is captured before AddNew, because the position may move to the new
            ' row afterwards.
            Dim dr As DataRow = CType(bs.Current, DataRowView).Row
            Dim drv As DataRowView = CType(bs.AddNew, DataRowView)
            ' Mono's AddNew leaves the position on the row that was current, so EndEdit would miss the copy.
            bs.Position = bs.Count - 1
            For colIndex As Integer = 0 To dr.Table.Columns.Count - 1
                Dim dc As DataColumn = dr.Table.Columns(colIndex)

                ' Don't copy problematic columns:
                If Not dc.AutoIncrement AndAlso Not dc.ReadOnly Then
                    ' For example, if the created date is column 3 and the sent date is column 5,
                    ' both get Now. If the sent date came before the created date, it would be
                    ' copied from the source unchanged.
                    If strChangeField <> "" And dc.ColumnName = strChangeField Then
                        If strChangeField = "invInvoiceCreated_dt" Then
                            drv(colIndex) = Now()
                            strChangeField = "invInvoiceSent_dt"
                        ElseIf strChangeField = "invInvoiceSent_dt" Then
                            drv(colIndex) = Now()
                        Else
                            ' For detail lines this writes the new invoice's ID into detInvoiceID.
                            drv(colIndex) = intChangeValue
                        End If
                    Else
                        drv(colIndex) = dr(colIndex)
                    End If

                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error in CopyCurrentRecord", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the configured starting number for the type plus the sequence number; invoices read
    ''' tblSetInvStartNum and other types read tblSetQuoStartNum. For example, a start of 1000 and
    ''' sequence 5 give "1005". A start of 0 or less, or a failure reading the setting, returns the
    ''' sequence alone, so sequence 5 gives "5".
    ''' </summary>
    Private Function Get_Invoice_Number(ByVal InvoiceNumber As Integer, ByVal SequenceNumber As Integer, ByVal invType As Integer) As String
        Dim intStartNumber As Integer

        Try

            If invType = 1 Then
                intStartNumber = utils.Get_Settings_Int_Value("tblSetInvStartNum")
            Else
                intStartNumber = utils.Get_Settings_Int_Value("tblSetQuoStartNum")
            End If

            If intStartNumber > 0 Then
                Get_Invoice_Number = intStartNumber + SequenceNumber
            Else
                Get_Invoice_Number = SequenceNumber
            End If

        Catch ex As Exception
            Get_Invoice_Number = SequenceNumber
        End Try
    End Function

    ''' <summary>
    ''' Can be called from any thread: off the UI thread it re-invokes itself on the form's thread
    ''' with the same two arguments. While showing, it displays the label and animation and disables
    ''' the four email controls, so no second email is started. The label text changes only when
    ''' strWait is non-empty, so Show_Wait(False) keeps the last text. Any exception is swallowed.
    ''' </summary>
    Public Sub Show_Wait(ByVal blnShow As Boolean, Optional ByVal strWait As String = "")
        Dim parArray As Object()
        Try
            If (Me.InvokeRequired) Then
                Dim del As New Show_WaitDelegate(AddressOf Show_Wait)
                parArray = {blnShow, strWait}
                Me.Invoke(del, parArray)
            Else
                lblWait.Visible = blnShow
                btnClientEmail.Enabled = Not (blnShow)
                strpbtnEmail.Enabled = Not (blnShow)
                EmailQToolStripButton.Enabled = Not (blnShow)
                EmailToolStripButton.Enabled = Not (blnShow)
                If strWait <> "" Then lblWait.Text = strWait
                imgWaitAnim.Visible = blnShow

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns False, writing nothing, at the first failed check, in this order: last name or
    ''' business name, then client type, then source; the offending box gets focus. On success it
    ''' pushes every bound box into the row, stores empty business name and fax as null, commits,
    ''' updates the database, sets blnRecordSaved, and returns True. A database error is shown and
    ''' returns False.
    ''' </summary>
    Public Function Save_Clients() As Boolean

        ' Validate before saving
        If CliClientLastNameTextBox.Text = "" And CliBusinessNameTextBox.Text = "" Then
            MessageBox.Show("Please enter at least one of the following: Business Name or Last Name",
                            "Required Fields",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)

            CliBusinessNameTextBox.Select()
            Return False
        End If
        If CliClientTypeIdComboBox.Text = "" Then

            MessageBox.Show("Please Select a Client Type", "Required Field", MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
            CliClientTypeIdComboBox.Select()
            Return False
        End If

        If CliSourceIDComboBox.Text = "" Then
            MessageBox.Show("Please Select a Client Source", "Required Field", MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
            CliSourceIDComboBox.Select()
            Return False
        End If

        ' An empty title box is cleared to no selection and a null value, so the row's title is
        ' not left on an old choice.
        If CliTitleIDComboBox.Text = "" Then
            CliTitleIDComboBox.SelectedIndex = -1
            CliTitleIDComboBox.SelectedValue = DBNull.Value
        End If

        ' Mono's EndEdit writes no box to the row, so each is written here, before the row's own
        ' changes below (a created date only on a new client: a box can show no empty date).
        For Each b As Binding In TblClientBindingSource.CurrencyManager.Bindings
            If blnIsNew OrElse b.Control IsNot CliCreated_dtDateTimePicker Then b.WriteValue()
        Next
        ' An empty business name or fax is replaced with DBNull after the boxes are written, so
        ' the row holds null rather than whatever the empty box wrote.
        If CliBusinessNameTextBox.Text = "" Then
            Dim dr As DataRowView = TblClientBindingSource.Current
            dr("CliBusinessName") = DBNull.Value
        End If
        If CliFaxNoTextBox.Text = "" Then
            Dim dr As DataRowView = TblClientBindingSource.Current
            dr("CliFaxNo") = DBNull.Value
        End If
        Try

            ' Validate runs the Validating handlers of the focused control, such as
            ' IsNull_Validating, before the row is committed.
            Validate()
            TblClientBindingSource.EndEdit()
            TblClientTableAdapter.Update(CleanersmateDataSet.tblClient)

            blnRecordSaved = True
            ' ReLoad_Client is called only when the ID box still reads 0 after the update.
            If CliClientIDTextBox.Text = "0" Then
                ReLoad_Client()
            End If

            Return True

        Catch ex As Exception
            MessageBox.Show("Error Occurred during save of Clients - " & ex.Message, "Save Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' New invoice (type 1) or new quote (type 2), both opened with ID 0 and only after the client
    ''' saves.
    ''' </summary>
    Private Sub NewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripButton.Click
        If Save_Clients() Then Open_Invoice_Form(0, 1)
    End Sub
    Private Sub NewQToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewQToolStripButton.Click
        If Save_Clients() Then Open_Invoice_Form(0, 2)
    End Sub
    ''' <summary>
    ''' Opens the selected invoice only when the client saves and the grid has a row.
    ''' OpenQToolStripButton does the same for quotes.
    ''' </summary>
    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        If Save_Clients() = True Then
            If TblInvoiceDataGridView.RowCount > 0 Then
                Dim x As Integer = CInt(TblInvoiceDataGridView.CurrentRow.Cells(0).Value)
                Open_Invoice_Form(x, 1)
            End If
        End If

    End Sub
    Private Sub OpenQToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenQToolStripButton.Click

        If Save_Clients() = True Then
            If TblQuoteDataGridView.RowCount > 0 Then
                Dim x As Integer = CInt(TblQuoteDataGridView.CurrentRow.Cells(0).Value)
                Open_Invoice_Form(x, 2)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Printing reads the selected row's ID without saving the client first.
    ''' </summary>
    Private Sub PrintToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click
        If TblInvoiceDataGridView.RowCount > 0 Then
            Dim x As Integer = CInt(TblInvoiceDataGridView.CurrentRow.Cells(0).Value)
            Print_Invoice(x)
        End If
    End Sub
    Private Sub PrintQToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintQToolStripButton.Click
        If TblQuoteDataGridView.RowCount > 0 Then
            Dim x As Integer = CInt(TblQuoteDataGridView.CurrentRow.Cells(0).Value)
            Print_Invoice(x)
        End If
    End Sub

    ''' <summary>
    ''' Shows a modal print preview for one invoice. The tax-invoice layout is used when Check_VAT
    ''' is true and the plain layout otherwise. The data is every column of qryInvoiceReport for
    ''' RefID, loaded into a new dataset. The watermark is cleared only when licensed; otherwise one
    ''' print command is hidden. The dataset is disposed in Finally, whether or not the preview
    ''' opened.
    ''' </summary>
    Public Sub Print_Invoice(ByVal RefID As Integer)

        Dim rptReport As New XtraReport
        Dim dsReports As New System.Data.DataSet
        Dim strConn As String

        Dim myAdapter As OleDbDataAdapter

        strConn = My.Settings.cleanersmateConnectionString

        If utils.Check_VAT() Then
            rptReport = New repTaxInvoice
        Else
            rptReport = New repInvoice
        End If

        Try

            Dim strSQL As String
            ' RefID is an Integer, so the concatenation yields a bare numeric literal in the WHERE
            ' clause.
            strSQL = "SELECT * FROM qryInvoiceReport WHERE invInvoiceID = " & RefID
            myAdapter = New OleDbDataAdapter(strSQL, strConn)
            myAdapter.Fill(dsReports, "qryInvoiceReport")
            rptReport.DataSource = dsReports
            If utils.Is_Licensed() Then
                rptReport.Watermark.Text = ""
            Else
                rptReport.PrintingSystem.SetCommandVisibility(CType(26, DevExpress.XtraPrinting.PrintingSystemCommand),
                                                              DevExpress.XtraPrinting.CommandVisibility.None)
            End If

            Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(rptReport)
            ' Passing False builds every page before returning, so the preview opens on a finished
            ' document.
            printTool.Report.CreateDocument(False)

            printTool.PreviewForm.Width = 850
            printTool.PreviewForm.Height = 720
            ' With SaveState off, the preview opens at 850 by 720 each time instead of a
            ' remembered size.
            printTool.PreviewForm.SaveState = False
            printTool.ShowPreviewDialog()

            myAdapter.Dispose()
            myAdapter = Nothing
        Catch ex As System.Exception
            MessageBox.Show(ex.Message(), "Error Opening Report")
        Finally
            dsReports.Dispose()
            dsReports = Nothing
            strConn = Nothing


        End Try
    End Sub
    ''' <summary>
    ''' The invoice grid copies as type 1 and the quote grid as type 2; the type picks the sequence
    ''' column and the starting-number setting.
    ''' </summary>
    Private Sub CopyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripButton.Click
        Copy_Invoice_Quote(TblInvoiceBindingSource, TblInvoiceDataGridView, 1)
    End Sub
    Private Sub CopyQToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyQToolStripButton.Click
        Copy_Invoice_Quote(TblQuoteBindingSource, TblQuoteDataGridView, 2)
    End Sub
    ''' <summary>
    ''' A double click on a cell or on a row header saves the client, then opens the current row:
    ''' grids named for invoices open type 1, those for quotes type 2.
    ''' </summary>
    Private Sub TblInvoiceDataGridView_CellMouseDoubleClick(ByVal sender As System.Object,
                                                            ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                                                            Handles TblInvoiceDataGridView.CellMouseDoubleClick
        If Save_Clients() Then
            Dim x As Integer = CInt(TblInvoiceDataGridView.CurrentRow.Cells(0).Value)
            Open_Invoice_Form(x, 1)
        End If
    End Sub
    Private Sub TblInvoiceDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object,
                                                                 ByVal e As DataGridViewCellMouseEventArgs) _
                                                                 Handles TblInvoiceDataGridView.RowHeaderMouseDoubleClick
        If Save_Clients() Then
            Dim x As Integer = CInt(TblInvoiceDataGridView.CurrentRow.Cells(0).Value)
            Open_Invoice_Form(x, 1)
        End If
    End Sub
    Private Sub TblQuoteDataGridView_CellMouseDoubleClick(ByVal sender As System.Object,
                                                          ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
                                                          Handles TblQuoteDataGridView.CellMouseDoubleClick
        If Save_Clients() Then
            Dim x As Integer = CInt(TblQuoteDataGridView.CurrentRow.Cells(0).Value)
            Open_Invoice_Form(x, 2)
        End If
    End Sub
    Private Sub TblQuoteDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object,
                                                               ByVal e As DataGridViewCellMouseEventArgs) _
                                                               Handles TblQuoteDataGridView.RowHeaderMouseDoubleClick
        If Save_Clients() Then
            Dim x As Integer = CInt(TblQuoteDataGridView.CurrentRow.Cells(0).Value)
            Open_Invoice_Form(x, 2)
        End If
    End Sub


    ''' <summary>
    ''' Only content in column 7 opens the row, but a content click in any column still runs
    ''' Save_Clients first.
    ''' </summary>
    Private Sub TblInvoiceDataGridView_CellContentClick(ByVal sender As System.Object,
                                                        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                                                        Handles TblInvoiceDataGridView.CellContentClick
        If Save_Clients() Then
            Select Case TblInvoiceDataGridView.CurrentCell.ColumnIndex
                Case 7
                    Dim x As Integer = CInt(TblInvoiceDataGridView.CurrentRow.Cells(0).Value)
                    Open_Invoice_Form(x, 1)
            End Select
        End If
    End Sub
    Private Sub TblQuoteDataGridView_CellContentClick(ByVal sender As System.Object,
                                                      ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                                                      Handles TblQuoteDataGridView.CellContentClick
        If Save_Clients() Then
            Select Case TblQuoteDataGridView.CurrentCell.ColumnIndex
                Case 7
                    Dim x As Integer = CInt(TblQuoteDataGridView.CurrentRow.Cells(0).Value)
                    Open_Invoice_Form(x, 2)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' After a save, passes 0 when the client has no invoices and -1 when it has some;
    ''' Open_Invoice_Form decides what each means. strpbtnQuotes does the same for quotes.
    ''' </summary>
    Private Sub strpbtnInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strpbtnInvoice.Click
        If Save_Clients() = True Then

            If TblInvoiceDataGridView.RowCount = 0 Then
                Open_Invoice_Form(0, 1)
            Else
                Open_Invoice_Form(-1, 1)
            End If
        End If
    End Sub
    Private Sub strpbtnQuotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strpbtnQuotes.Click
        If Save_Clients() Then
            If TblQuoteDataGridView.RowCount = 0 Then
                Open_Invoice_Form(0, 2)
            Else
                Open_Invoice_Form(-1, 2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' After confirmation, removes the current client from the binding source and calls
    ''' Save_Clients. Save_Clients validates whichever client is current after the removal, and only
    ''' if that passes is the deletion written. The client's appointments are then moved to client
    ''' 0, and the form hides with DialogResult OK. A failure in the appointment update is reported
    ''' but still closes with OK.
    ''' </summary>
    Private Sub strpbtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strpbtnDelete.Click

        If MessageBox.Show("Are you sure you want to delete this Client, and All associated Invoices?",
                           "Delete Client and Invoices?",
                           MessageBoxButtons.YesNo,
                           MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then

            ' The ID is read before RemoveCurrent, because afterwards the box shows another
            ' client.
            Dim intClientID As Integer = CInt(CliClientIDTextBox.Text)

            TblClientBindingSource.RemoveCurrent()
            If Save_Clients() Then
                Dim MyConnection As System.Data.OleDb.OleDbConnection
                Dim strConn As String
                Dim strSQLupdate As String

                strConn = My.Settings.cleanersmateConnectionString
                MyConnection = New System.Data.OleDb.OleDbConnection(strConn)

                Try
                    Dim cmdUpdate As Object
                    Dim myConnection2 As System.Data.OleDb.OleDbConnection = MyConnection
                    myConnection2.ConnectionString = strConn
                    myConnection2.Open()
                    ' Each appointment that pointed at this client is set to client 0 and gets
                    ' CLIENT DELETED! placed before its description, so the appointment is kept
                    ' but marked.
                    strSQLupdate = "UPDATE tblAppointment SET appClientID = 0"
                    strSQLupdate += ", appDescription = 'CLIENT DELETED!'" & vbLf & " & [appDescription]"
                    strSQLupdate += " WHERE appClientID = " & intClientID


                    cmdUpdate = New System.Data.OleDb.OleDbCommand(strSQLupdate, myConnection2)
                    cmdUpdate.ExecuteNonQuery()
                    myConnection2.Close()
                    myConnection2.Dispose()
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Error Updating linked Appointments", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    MyConnection.Dispose()
                End Try
                ' Hiding with OK lets the caller that showed this form as a dialog see that a
                ' client was removed.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Hide()

            End If
        End If
    End Sub

    ''' <summary>
    ''' The email fields are cleared, so Check_Email starts with no subject, message or attachment
    ''' left from an earlier email.
    ''' </summary>
    Private Sub strpbtnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles strpbtnEmail.Click
        emlSubject = ""
        emlMessage = ""
        emlAttLoc = ""

        Check_Email()

    End Sub


    ''' <summary>
    ''' Order matters here. Bindings and grid formatting are set first, then the lookup and data
    ''' tables are filled, then the client is made current. A passClientRef that is not found closes
    ''' the form. A passClientID of 0 adds a new row with defaults. Any other ID is found by ID.
    ''' Only then are the invoice and quote relations rebound and filtered. The edition flags decide
    ''' last which buttons and tabs show.
    ''' </summary>
    Private Sub Client_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's Binding drops the designer's formattingEnabled, and reads no amount in currency.
        For Each b As Binding In TblClientBindingSource.CurrencyManager.Bindings : b.FormattingEnabled = True : AddHandler b.Parse, AddressOf Invoice.Parse_Amount : Next
        For Each grid As DataGridView In {TblInvoiceDataGridView, TblQuoteDataGridView, TblQuoteMasterDataGridView} : AddHandler grid.CellFormatting, AddressOf Invoice.Show_Item_Text : Next
        ' Mono sizes a list's rows by the designer's ItemHeight, which Windows leaves to the font, and draws no
        ' text taller than its row: these two get the rows Mono gives their font, as Client Type has.
        For Each list As ComboBox In {CliTitleIDComboBox, CliSourceIDComboBox} : list.ItemHeight = list.Font.Height + 2 : Next

        Me.TblPackageTypeTableAdapter.Fill(Me.CleanersmateDataSet.tblPackageType)

        Me.TblQuoteTableAdapter1.Fill(Me.CleanersmateDataSet.tblQuote)
        Me.QryMarketingSummaryTableAdapter.Fill(Me.CleanersmateDataSet.qryMarketingSummary)
        Me.PlPaymentTermsTableAdapter.Fill(Me.CleanersmateDataSet.plPaymentTerms)
        Me.PlSourceTableAdapter.Fill(Me.CleanersmateDataSet.plSource)
        Me.PlClientTypeTableAdapter.Fill(Me.CleanersmateDataSet.plClientType)
        Me.PlTitleTableAdapter.Fill(Me.CleanersmateDataSet.plTitle)
        Me.TblInvoiceTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoice)
        ' Quotes are filled into tblInvoice as well; the type filters below split the one table
        ' into the two grids.
        Me.TblQuoteTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoice)

        Me.TblClientTableAdapter.Fill(Me.CleanersmateDataSet.tblClient)
        ClientDuplicatesBindingSource.Filter = "cliClientFirstName = 'xxxx'"

        ' A client reference takes precedence over passClientID when both are set.
        If passClientRef <> "" Then
            Dim intPos As Integer
            intPos = TblClientBindingSource.Find("cliClientRef", passClientRef)
            If intPos = -1 Then
                Me.Close()
            Else
                TblClientBindingSource.Position = intPos
            End If
        Else
            If passClientID = 0 Then
                TblClientBindingSource.AddNew()
                ' Mono's AddNew leaves the position on the row that was current.
                TblClientBindingSource.Position = TblClientBindingSource.Count - 1
                Set_New_defaults()
            Else
                Dim intPos As Integer
                intPos = TblClientBindingSource.Find("cliClientID", passClientID)
                TblClientBindingSource.Position = intPos
            End If
        End If

        Set_Regional()
        ' Mono drops a relation bound before its parent was ready, and its grid keeps the columns it
        ' found then: both are bound again now that the client is current.
        TblInvoiceBindingSource.DataMember = "tblClienttblInvoice" : TblQuoteBindingSource.DataMember = "tblClienttblInvoice"
        TblInvoiceDataGridView.DataSource = Nothing : TblInvoiceDataGridView.DataSource = TblInvoiceBindingSource
        TblQuoteDataGridView.DataSource = Nothing : TblQuoteDataGridView.DataSource = TblQuoteBindingSource
        ' Both binding sources use the same client relation. The filters keep type 1 in the
        ' invoice grid and type 2 in the quote grid, and each sort lists the newest first.
        TblInvoiceBindingSource.Filter = "invInvoiceTypeID = 1"
        TblQuoteBindingSource.Filter = "invInvoiceTypeID = 2"
        TblInvoiceBindingSource.Sort = "invInvoiceCreated_dt DESC"
        TblQuoteBindingSource.Sort = "invInvoiceCreated_dt DESC"

        ' For a new client passClientID is 0, so the marketing summary is filtered to ID 0.
        QryMarketingSummaryBindingSource.Filter = "lnkCliMrkClientID = " & passClientID

        Make_Client_Ref()
        Update_Invoice_Total()


        Load_Access_List()


        Me.Cursor = Cursors.Default


        ' This branch reads Owner.Name, so the form must be shown with an owner when the Plus or
        ' Eval flag is set. Opened from frmAppointment, the schedule button and the add and delete
        ' buttons are hidden.
        If utils.gblIsPlus Or utils.gblIsEval Then
            If Me.Owner.Name = "frmAppointment" Then
                stpbtnSchedule.Visible = False
                stpsepSchedule.Visible = False
                Add_Del_Buttons_Show(False)

            Else
                stpbtnSchedule.Visible = True
                stpsepSchedule.Visible = True
                Add_Del_Buttons_Show(True)
            End If
        Else
            stpbtnSchedule.Visible = False
            Add_Del_Buttons_Show(True)

        End If
        ' Pro or Eval shows the quote-master button and SMS and filters quote masters to this
        ' client; other editions remove the quote-master and files tabs by key.
        If utils.gblIsPro Or utils.gblIsEval Then
            strpbtnQuoteMaster.Visible = True
            btnClientSMS.Visible = True
            TblQuoteBindingSource1.Filter = "quoClientID = " & passClientID
        Else
            strpbtnQuoteMaster.Visible = False
            btnClientSMS.Visible = False

            tabClientExtras.Controls.RemoveByKey("pgeQuoteMaster")
            tabClientExtras.Controls.RemoveByKey("pgeFiles")
        End If
        ' The free-edition setup runs last, so its hidden buttons override any visibility set
        ' above.
        If utils.gblIsFree Then
            Setup_Free_Version()
        End If

    End Sub

    ''' <summary>
    ''' Hides the invoice, quote, quote-master and statement buttons, the extras tab and SMS,
    ''' collapses the lower split panel, and shrinks the form to 500 high to fit what remains.
    ''' </summary>
    Public Sub Setup_Free_Version()
        strpbtnInvoice.Visible = False
        strpbtnQuoteMaster.Visible = False
        strpbtnQuotes.Visible = False
        strpbtnStatement.Visible = False
        tabClientExtras.Visible = False
        spltClientHoriz.Height = 430
        spltClientHoriz.Panel2Collapsed = True
        Me.Height = 500
        sepInvoices.Visible = True
        sepQuoteMaster.Visible = True
        stpsepSchedule.Visible = True
        btnClientSMS.Visible = False
    End Sub

    ''' <summary>
    ''' Only marks the blank box with an error icon; e.Cancel is not set, so focus can still leave.
    ''' The checks that block a save are in Save_Clients.
    ''' </summary>
    Private Sub IsNull_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
        CliSourceIDComboBox.Validating, CliClientTypeIdComboBox.Validating

        If sender.Text = "" Then
            errProv.SetError(sender, "Cannot be blank")
        Else
            errProv.SetError(sender, "")
        End If
    End Sub
    ''' <summary>
    ''' Same start as strpbtnEmail: all three email fields are cleared before Check_Email.
    ''' </summary>
    Private Sub btnClientEmail_Click(sender As System.Object, e As System.EventArgs) Handles btnClientEmail.Click
        emlSubject = ""
        emlMessage = ""
        emlAttLoc = ""

        Check_Email()
    End Sub
    ''' <summary>
    ''' Each listed box turns light yellow on focus; TextBox_LostFocus restores the window color, so
    ''' the two handlers must list the same controls.
    ''' </summary>
    Private Sub TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        CliClientFirstNameTextBox.GotFocus, CliClientLastNameTextBox.GotFocus,
        CliAdd1TextBox.GotFocus, CliAdd2TextBox.GotFocus, CliAdd3TextBox.GotFocus, CliTownTextBox.GotFocus,
        CliCountyTextBox.GotFocus, CliPostCodeTextBox.GotFocus,
        CliHomeTelTextBox.GotFocus, CliWorkTelTextBox.GotFocus, CliMobileTextBox.GotFocus, CliEmailTextBox.GotFocus,
        CliNotesTextBox.GotFocus, CliSourceIDComboBox.GotFocus, CliTitleIDComboBox.GotFocus,
        CliClientTypeIdComboBox.GotFocus, CliBusinessNameTextBox.GotFocus, CliFaxNoTextBox.GotFocus
        sender.backcolor = Color.LightYellow
    End Sub

    ''' <summary>
    ''' When the title text is erased, the box moves to index 1 and then to -1, ending with no title
    ''' selected. With fewer than two titles the first assignment throws, and the catch leaves the
    ''' box as it was.
    ''' </summary>
    Private Sub CliTitleIDComboBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles CliTitleIDComboBox.KeyUp
        If CliTitleIDComboBox.Text = "" Then
            Try
                CliTitleIDComboBox.SelectedIndex = 1
                CliTitleIDComboBox.SelectedIndex = -1
            Catch ex As Exception

            End Try
        End If
    End Sub
    Private Sub TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        CliClientFirstNameTextBox.LostFocus, CliClientLastNameTextBox.LostFocus,
        CliAdd1TextBox.LostFocus, CliAdd2TextBox.LostFocus, CliAdd3TextBox.LostFocus, CliTownTextBox.LostFocus,
        CliCountyTextBox.LostFocus, CliPostCodeTextBox.LostFocus,
        CliHomeTelTextBox.LostFocus, CliWorkTelTextBox.LostFocus, CliMobileTextBox.LostFocus,
        CliEmailTextBox.LostFocus, CliNotesTextBox.LostFocus, CliSourceIDComboBox.LostFocus,
        CliTitleIDComboBox.LostFocus, CliClientTypeIdComboBox.LostFocus, CliBusinessNameTextBox.LostFocus,
        CliFaxNoTextBox.LostFocus
        sender.backcolor = System.Drawing.SystemColors.Window
    End Sub
  
    ''' <summary>
    ''' The map link works only with a postcode. The check is repeated in
    ''' TblClientBindingSource_CurrentChanged, because moving to another client changes the text
    ''' through binding.
    ''' </summary>
    Private Sub CliPostCodeTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CliPostCodeTextBox.TextChanged
        If CliPostCodeTextBox.Text <> "" Then
            lnkViewMap.Enabled = True
        Else
            lnkViewMap.Enabled = False
        End If
    End Sub
   
    Private Sub TblClientBindingSource_CurrentChanged(sender As System.Object, e As System.EventArgs) _
        Handles TblClientBindingSource.CurrentChanged

        If CliPostCodeTextBox.Text <> "" Then
            lnkViewMap.Enabled = True
        Else
            lnkViewMap.Enabled = False
        End If

    End Sub
    Private Sub TblClientBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) _
        Handles TblClientBindingNavigatorSaveItem.Click
        Save_Clients()
    End Sub
    Private Sub lnkViewMap_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkViewMap.LinkClicked

        Try

            Dim streetAddress As String = String.Empty
            Dim town As String = String.Empty
            Dim county As String = String.Empty
            Dim pCode As String = String.Empty

            Dim mapURL As New StringBuilder

            mapURL.Append("http://maps.google.com/maps?q=")

            Dim intRegion As Integer = 0
            intRegion = utils.Get_Settings_Int_Value("tblSetRegionID")
            If intRegion = 0 Then
                If CliPostCodeTextBox.Text <> String.Empty Then
                    pCode = CliPostCodeTextBox.Text.ToString()
                    mapURL.Append(pCode)
                End If
            Else

                If CliAdd1TextBox.Text <> String.Empty Then
                    streetAddress = CliAdd1TextBox.Text.Replace(" ", "+")
                    mapURL.Append(streetAddress & ",+")
                End If

                If CliTownTextBox.Text <> String.Empty Then
                    town = CliTownTextBox.Text.Replace(" ", "+")
                    mapURL.Append(town & ",+")
                End If

                If CliCountyTextBox.Text <> String.Empty Then
                    county = CliCountyTextBox.Text.Replace(" ", "+")
                    mapURL.Append(county & ",+")
                End If

                If CliPostCodeTextBox.Text <> String.Empty Then
                    pCode = CliPostCodeTextBox.Text.ToString()
                    mapURL.Append(pCode)
                End If
            End If

            Process.Start((mapURL.ToString()))


        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString(), "Unable to Open Street Map")
        End Try

    End Sub

    ''' <summary>
    ''' The form closes with OK only after a successful save; a failed save keeps it open with the
    ''' message already shown.
    ''' </summary>
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click

        If Save_Clients() Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub
End Class
