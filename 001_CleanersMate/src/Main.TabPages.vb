Imports System.Data.OleDb
Imports DevExpress.XtraScheduler

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Start Up"
    ''' <summary>
    ''' Fills the lists behind the pages, sets the calendar from the settings and shows the buttons
    ''' of the edition in use, as the Client form does.
    ''' </summary>
    Private Sub Do_Load()
        Me.TblClientTableAdapter.Fill(Me.CleanersmateDataSet.tblClient)
        Me.PlServiceTableAdapter.Fill(Me.CleanersmateDataSet.plService)
        Me.PlInvoiceSourceTableAdapter.Fill(Me.CleanersmateDataSet.plInvoiceSource)
        Me.PlTotalAmtTableAdapter.Fill(Me.CleanersmateDataSet.plTotalAmt)
        Me.PlResourcesTableAdapter.Fill(Me.CleanersmateDataSet.plResources)
        Me.TblAppointmentTableAdapter.Fill(Me.CleanersmateDataSet.tblAppointment)

        ' The invoice and quote lists share the list of both, split by invInvoiceTypeID: 1 for
        ' invoices and 2 for quotes, newest first.
        TblInvoiceBindingSource.Filter = "invInvoiceTypeID = 1"
        tblQuoteBindingSource.Filter = "invInvoiceTypeID = 2"
        TblInvoiceBindingSource.Sort = "invInvoiceCreated_dt DESC"
        tblQuoteBindingSource.Sort = "invInvoiceCreated_dt DESC"
        TblClientBindingSource.Sort = "cliClientLastName, cliClientFirstName"
        For Each grid As DataGridView In {TblClientDataGridView, TblInvoiceDataGridView}
            AddHandler grid.CellFormatting, AddressOf Invoice.Show_Item_Text
        Next

        ' Nothing is chosen on the merge page until the user picks it. On Mono the type list, which
        ' can be typed in, keeps the text of its first row after its fill, so that is cleared too.
        cboMergeType.SelectedIndex = -1
        cboMergeType.Text = ""
        cboMergeSource.SelectedIndex = -1
        cboMergeService.SelectedIndex = -1
        cboMergeTotalAmt.SelectedIndex = -1

        ' Invoices, quotes and their sales are not in the free edition; the calendar needs Plus.
        stpTabInvoices.Visible = Not gblIsFree
        stpTabQuotes.Visible = Not gblIsFree
        stpTabSales.Visible = Not gblIsFree
        stpMainCalendar.Visible = gblIsPlus Or gblIsEval
        stpMainFranchise.Visible = gblIsFranchise Or gblIsEval
        lblReportVATTotal.Visible = Check_VAT()

        Set_Calendar_Settings()

        stpTabSearch.Checked = True
        tabMain.SelectedTab = pgeSearch
    End Sub

    ''' <summary>
    ''' Shows the company and the user logged in.
    ''' </summary>
    Private Sub Get_User_Data()
        Dim strUser As String = Get_User_Value(glbIntUser, "tblUsersName")

        rtxCompany.Text = Get_Settings_Value("tblSetCompName") & vbCrLf & Get_Settings_Value("tblSetAddSummary") & _
                          vbCrLf & vbCrLf & "Logged in as: " & strUser
        Me.Text = "CleanersMate - " & strUser
        ' The logo uploaded in the settings is shown beside the company; without one the designer's picture stays.
        Dim logo As Object = Create_DataTable("SELECT tblSetLogo FROM tblSettings").Rows(0).Item("tblSetLogo")
        If TypeOf logo Is Byte() AndAlso CType(logo, Byte()).Length > 0 Then imgLogo.Image = Drawing.Image.FromStream(New IO.MemoryStream(CType(logo, Byte())))
    End Sub

    Private Sub Build_Date_Lists()

        Dim NewDate As DateTime

        ' The year lists count back from this year: index 0 is this year.
        intThisYear = Year(Now())

        For intMonthLoop As Integer = 1 To 12
            ' Only the month name is used, so any year will do.
            NewDate = New DateTime(2001, intMonthLoop, 1)
            cboMergeMonth.Items.Add(NewDate.ToString("MMMM"))
            cboRepMonth.Items.Add(NewDate.ToString("MMMM"))
            cboSalesMonth.Items.Add(NewDate.ToString("MMMM"))
        Next

        For intYearLoop As Integer = 0 To 10
            cboMergeYear.Items.Add(intThisYear - intYearLoop)
            cboRepYear.Items.Add(intThisYear - intYearLoop)
            cboSalesYear.Items.Add(intThisYear - intYearLoop)
        Next
    End Sub

    ''' <summary>
    ''' The region and tax rate are asked for once, while the settings hold no region.
    ''' </summary>
    Private Sub Check_Regional_Settings()
        If Get_Settings_Value("tblSetRegionID") = "" Then
            Using frmReg As New frmRegion
                frmReg.ShowDialog(Me)
            End Using
        End If
    End Sub

    Sub Set_Regional()

        Dim cRegion As Integer = 0

        ' The region ID picks which label set is read from regions.xml. If that fails, the
        ' designer texts stay.
        cRegion = Get_Settings_Int_Value("tblSetRegionID")
        If myXMLSettings Is Nothing Then
            myXMLSettings = New clsXMLSettings
        End If

        Try
            Dim filePath As String = Application.StartupPath & "\Data\regions.xml"
            myXMLSettings.SettingsFile = filePath

            Me.myXMLSettings.GetLabelValue("lblPostCode", cRegion)
            Me.lblSearchPostcode.Text = myXMLSettings.LabelValue & ":"
            Me.lblMergePostCode.Text = myXMLSettings.LabelValue & ":"
            Me.DataGridViewTextBoxColumn24.HeaderText = myXMLSettings.LabelValue

            Me.myXMLSettings.GetLabelValue("lblTown", cRegion)
            Me.DataGridViewTextBoxColumn22.HeaderText = myXMLSettings.LabelValue

            Me.myXMLSettings.GetLabelValue("lblTax", cRegion)
            Me.rdoRepVATHide.Text = "Excluding " & myXMLSettings.LabelValue
            Me.rdoRepVATShow.Text = "Including " & myXMLSettings.LabelValue

        Catch ex As Exception
            MessageBox.Show("Unable to set Language Properties. Default labels will be used", "Error Setting Regional Values")
        End Try

    End Sub
#End Region

#Region "Navigation"
    Private Sub stpTab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpTabSearch.Click, stpTabClients.Click, stpTabInvoices.Click, stpTabQuotes.Click, stpTabMerge.Click, stpTabReports.Click, stpTabSales.Click, stpMainCalendar.Click
        Dim pages() As TabPage = {pgeSearch, pgeClients, pgeInvoices, pgeQuotes, pgeMerge, pgeReports, pgeSales, pgeCalendar}
        Dim buttons() As ToolStripButton = {stpTabSearch, stpTabClients, stpTabInvoices, stpTabQuotes, stpTabMerge, stpTabReports, stpTabSales, stpMainCalendar}

        ' Each button shows its page and stays pressed while the page is shown.
        For intLoop As Integer = 0 To buttons.Length - 1
            buttons(intLoop).Checked = buttons(intLoop) Is sender
            If buttons(intLoop) Is sender Then
                tabMain.SelectedTab = pages(intLoop)
            End If
        Next

        If sender Is stpMainCalendar Then
            Refresh_Calendar()
        End If
    End Sub

    Private Sub stpMainSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpMainSettings.Click
        Using frmSet As New frmSettings
            ' Yes means clients were imported while the settings were open.
            If frmSet.ShowDialog(Me) = Windows.Forms.DialogResult.Yes Then
                Refresh_Lists()
            End If
        End Using
        ' The company, region, tax, client types, employees, appointments and calendar settings may
        ' have changed. The type lists lose their choice while the types are read again (on Mono the
        ' search list picks its first row on the way, which would search by it), so no search runs and
        ' each list is given back its type; the merge list, which keeps its first row's text, is
        ' cleared if none.
        Dim objSearchType As Object = cboTypeSearch.SelectedValue
        Dim objMergeType As Object = cboMergeType.SelectedValue
        RemoveHandler cboTypeSearch.SelectedIndexChanged, AddressOf cboTypeSearch_SelectedIndexChanged
        Me.PlClientTypeTableAdapter.Fill(Me.CleanersmateDataSet.plClientType)
        If objSearchType IsNot Nothing Then cboTypeSearch.SelectedValue = objSearchType
        AddHandler cboTypeSearch.SelectedIndexChanged, AddressOf cboTypeSearch_SelectedIndexChanged
        If objMergeType IsNot Nothing Then
            cboMergeType.SelectedValue = objMergeType
        Else
            cboMergeType.SelectedIndex = -1
            cboMergeType.Text = ""
        End If
        Refresh_Calendar()
        Set_Calendar_Settings()
        Get_User_Data()
        Set_Regional()
        lblReportVATTotal.Visible = Check_VAT()
    End Sub

    Private Sub stpMainFranchise_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpMainFranchise.Click
        Using frmFran As New frmFranchise
            frmFran.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' The client and invoice lists are read again after a form that may have changed them.
    ''' </summary>
    Private Sub Refresh_Lists()
        Me.TblClientTableAdapter.Fill(Me.CleanersmateDataSet.tblClient)
        Me.QryMainInvoiceListTableAdapter.Fill(Me.CleanersmateDataSet.qryMainInvoiceList)
    End Sub

    ''' <summary>
    ''' The calendar is read again each time it is shown, and after the settings, as a client, an
    ''' invoice or the settings may have booked, moved or changed an appointment, or an employee, since.
    ''' </summary>
    Private Sub Refresh_Calendar()
        Me.PlResourcesTableAdapter.Fill(Me.CleanersmateDataSet.plResources)
        Me.TblAppointmentTableAdapter.Fill(Me.CleanersmateDataSet.tblAppointment)
        ResourcesPopupCheckedListBoxControl1.FillResources()
    End Sub

    ''' <summary>
    ''' The calendar's working hours, view and employees as the Calendar Settings keep them.
    ''' </summary>
    Private Sub Set_Calendar_Settings()
        calCalendar.WorkTime = New TimeOfDayInterval(CDate(Get_Settings_Value("tblSetCalWorkStart")).TimeOfDay, CDate(Get_Settings_Value("tblSetCalWorkEnd")).TimeOfDay)
        calCalendar.ActiveViewType = Get_Settings_Int_Value("tblSetCalView")
        chkEmployees.Checked = (Get_Settings_Int_Value("tblSetCalShowUsers") <> 0)
    End Sub
#End Region

#Region "Search and Go To"
    ''' <summary>
    ''' Lists the clients that match every search box filled in: any part of a name, business,
    ''' telephone number or address, the start of a post code, and the client type.
    ''' </summary>
    Private Sub do_Search()
        Dim strSQL As String = "SELECT * FROM qrySearchResults"
        Dim strWHERE As String = " WHERE "
        Dim cnn As New OleDbConnection(My.Settings.cleanersmateConnectionString)
        Dim cmd As New OleDbCommand("", cnn)
        Dim intFound As Integer

        Cursor = Cursors.WaitCursor
        Try
            If txtNameSearch.Text <> "" Then
                strSQL &= strWHERE & "([Last Name] LIKE ? OR [First Name] LIKE ?)"
                cmd.Parameters.AddWithValue("?", "%" & txtNameSearch.Text & "%")
                cmd.Parameters.AddWithValue("?", "%" & txtNameSearch.Text & "%")
                strWHERE = " AND "
            End If
            If txtBusinessSearch.Text <> "" Then
                strSQL &= strWHERE & "(cliClientID IN (SELECT cliClientID FROM tblClient WHERE cliBusinessName LIKE ?))"
                cmd.Parameters.AddWithValue("?", "%" & txtBusinessSearch.Text & "%")
                strWHERE = " AND "
            End If
            If txtTelSearch.Text <> "" Then
                strSQL &= strWHERE & "([Home Tel] LIKE ? OR [Work Tel] LIKE ? OR Mobile LIKE ?)"
                For intLoop As Integer = 1 To 3
                    cmd.Parameters.AddWithValue("?", "%" & txtTelSearch.Text & "%")
                Next
                strWHERE = " AND "
            End If
            If txtAddressSearch.Text <> "" Then
                strSQL &= strWHERE & "([Address 1] LIKE ? OR [Address 2] LIKE ? OR Town LIKE ?)"
                For intLoop As Integer = 1 To 3
                    cmd.Parameters.AddWithValue("?", "%" & txtAddressSearch.Text & "%")
                Next
                strWHERE = " AND "
            End If
            If txtPostCodeSearch.Text <> "" Then
                strSQL &= strWHERE & "(PostCode LIKE ?)"
                cmd.Parameters.AddWithValue("?", txtPostCodeSearch.Text & "%")
                strWHERE = " AND "
            End If
            If cboTypeSearch.SelectedIndex > -1 Then
                strSQL &= strWHERE & "(plClientTypeID = ?)"
                cmd.Parameters.AddWithValue("?", cboTypeSearch.SelectedValue)
            End If
            cmd.CommandText = strSQL & " ORDER BY [Last Name], [First Name]"

            cnn.Open()
            intFound = PopulateListView(lstSearchResults, cmd.ExecuteReader())
            ' The client ID, the type ID and the created date are kept for the program, not shown.
            FormatListView(lstSearchResults, True, True, True, False)
            lblResults.Text = intFound & " Clients Found"
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Searching for Clients", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            cnn.Close()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Do_SearchClear()
        txtNameSearch.Text = ""
        txtBusinessSearch.Text = ""
        txtTelSearch.Text = ""
        txtAddressSearch.Text = ""
        txtPostCodeSearch.Text = ""
        cboTypeSearch.SelectedIndex = -1
        lstSearchResults.Clear()
        lblResults.Text = "Search Results"
    End Sub

    Private Sub SearchText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNameSearch.KeyPress, txtBusinessSearch.KeyPress, txtTelSearch.KeyPress, txtAddressSearch.KeyPress, txtPostCodeSearch.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            do_Search()
        End If
    End Sub

    Private Sub GoText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClientGo.KeyPress, txtInvoiceGo.KeyPress, txtQuoteGo.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Do_GoTo(sender)
        End If
    End Sub

    Private Sub Do_GoToClear()
        txtClientGo.Text = ""
        txtInvoiceGo.Text = ""
        txtQuoteGo.Text = ""
    End Sub

    ''' <summary>
    ''' Opens the record whose reference is typed: Enter in a box goes by that box, the Find button
    ''' by the first box filled in. A client opens on its own form, an invoice or quote on the
    ''' invoice form among its client's invoices or quotes.
    ''' </summary>
    Private Sub Do_GoTo(ByVal sender As Object)
        Dim txtGo As TextBox = TryCast(sender, TextBox)
        Dim dt As DataTable

        If txtGo Is Nothing Then
            For Each txtBox As TextBox In New TextBox() {txtClientGo, txtInvoiceGo, txtQuoteGo}
                If txtGo Is Nothing AndAlso txtBox.Text.Trim <> "" Then
                    txtGo = txtBox
                End If
            Next
        End If
        If txtGo Is Nothing OrElse txtGo.Text.Trim = "" Then
            MessageBox.Show("Please type a Client Reference, an Invoice Number or a Quote Number.", "Reference Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Try
            ' LIKE without wildcards matches the reference whatever its case, as Access does.
            If txtGo Is txtClientGo Then
                dt = Get_Data("SELECT cliClientID FROM tblClient WHERE cliClientRef LIKE ?", txtGo.Text.Trim)
                If dt.Rows.Count > 0 Then
                    Open_Client_Form(CInt(dt.Rows(0)("cliClientID")), "")
                    Exit Sub
                End If
            Else
                Dim intTypeID As Integer = If(txtGo Is txtInvoiceGo, 1, 2)
                dt = Get_Data("SELECT invInvoiceID, invClientID FROM tblInvoice WHERE invInvoiceNumber LIKE ? AND invInvoiceTypeID = ?", txtGo.Text.Trim, intTypeID)
                If dt.Rows.Count > 0 Then
                    Open_Invoice_Form(CInt(dt.Rows(0)("invClientID")), CInt(dt.Rows(0)("invInvoiceID")), intTypeID)
                    Exit Sub
                End If
            End If
            MessageBox.Show("No record has the reference " & txtGo.Text.Trim & ".", "Reference not Found", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Finding the Record", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Clients"
    ''' <summary>
    ''' Opens the client on the Client form, or a new client for ID 0. An ID that is no longer in
    ''' the database is reported instead.
    ''' </summary>
    Private Sub Open_Client_Form(ByVal intClientID As Integer, Optional ByVal txtClientRef As String = "")
        Me.Cursor = Cursors.WaitCursor
        Dim myCount As Int32 = 0

        If intClientID > 0 Then
            Try
                myCount = Get_Data("SELECT COUNT(*) FROM tblClient WHERE cliClientID = ?", intClientID).Rows(0)(0)
            Catch ex As Exception
                MessageBox.Show(ex.ToString, "Error Checking if Client Exists", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        Try
            If intClientID = 0 Or myCount > 0 Then
                Using frmClientReUse As New Client(intClientID, txtClientRef)
                    frmClientReUse.ShowDialog(Me)
                End Using
                Refresh_Lists()
            Else
                MessageBox.Show("The Client ID cannot be found, the Client may have been deleted.", "Client not Found", _
                        MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the chosen client with their invoices, and unlinks their appointments as the
    ''' Client form does.
    ''' </summary>
    Private Sub stpClientDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpClientDelete.Click
        If TblClientBindingSource.Current Is Nothing Then Exit Sub

        If MessageBox.Show("Are you sure you want to delete this Client, and All associated Invoices?", "Delete Client and Invoices?", _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            Dim intClientID As Integer = CInt(CType(TblClientBindingSource.Current, DataRowView)("cliClientID"))
            Try
                TblClientBindingSource.RemoveCurrent()
                Me.TblClientTableAdapter.Update(Me.CleanersmateDataSet.tblClient)
                Run_SQL("UPDATE tblAppointment SET appClientID = 0, appDescription = 'CLIENT DELETED!' & [appDescription] WHERE appClientID = ?", intClientID)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Deleting Client", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Refresh_Lists()
        End If
    End Sub
#End Region

#Region "Invoices and Quotes"
    Private Sub Open_Invoice_Form(ByVal intClientID As Integer, ByVal intInvoiceID As Integer, ByVal intInvoiceTypeID As Integer)
        Using frmInvoice As New Invoice(intClientID, intInvoiceID, intInvoiceTypeID)
            frmInvoice.ShowDialog(Me)
        End Using
        Refresh_Lists()
    End Sub

    ''' <summary>
    ''' Opens the invoice or quote chosen in the list among its client's.
    ''' </summary>
    Private Sub Edit_Invoice(ByVal bs As BindingSource, ByVal intInvoiceTypeID As Integer)
        If bs.Current Is Nothing Then Exit Sub
        Dim row As DataRowView = CType(bs.Current, DataRowView)
        Open_Invoice_Form(CInt(row("invClientID")), CInt(row("invInvoiceID")), intInvoiceTypeID)
    End Sub

    ''' <summary>
    ''' Deletes the chosen invoice or quote with its lines, and unlinks its appointments as the
    ''' Invoice form does.
    ''' </summary>
    Private Sub Delete_Invoice(ByVal bs As BindingSource, ByVal strTitle As String)
        If bs.Current Is Nothing Then Exit Sub
        Dim row As DataRowView = CType(bs.Current, DataRowView)

        If MessageBox.Show("Are you sure you want to delete " & strTitle & " " & CheckDBNull(row("invInvoiceNumber")) & "?", "Delete " & strTitle, _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim intInvoiceID As Integer = CInt(row("invInvoiceID"))
            Try
                Run_SQL("DELETE FROM tblInvoice WHERE invInvoiceID = ?", intInvoiceID)
                Run_SQL("UPDATE tblAppointment SET appInvoiceID = 0, appDescription = 'INVOICE DELETED!' & [appDescription] WHERE appInvoiceID = ?", intInvoiceID)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Deleting " & strTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            Refresh_Lists()
        End If
    End Sub

    Private Sub stpbtnInvNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpbtnInvNew.Click
        ' A client ID of -1 makes the invoice form ask which client the invoice is for.
        Open_Invoice_Form(-1, 0, 1)
    End Sub

    Private Sub stpbtnInvEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpbtnInvEdit.Click
        Edit_Invoice(TblInvoiceBindingSource, 1)
    End Sub

    Private Sub stpbtnInvDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpbtnInvDelete.Click
        Delete_Invoice(TblInvoiceBindingSource, "Invoice")
    End Sub

    Private Sub stpbtnQuoNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpbtnQuoNew.Click
        Open_Invoice_Form(-1, 0, 2)
    End Sub

    Private Sub stpbtnQuoEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpbtnQuoEdit.Click
        Edit_Invoice(tblQuoteBindingSource, 2)
    End Sub

    Private Sub stpbtnQuoDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpbtnQuoDelete.Click
        Delete_Invoice(tblQuoteBindingSource, "Quote")
    End Sub

    Private Sub TblInvoiceDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblInvoiceDataGridView.CellContentClick
        ' Only the open icon opens the invoice.
        If e.RowIndex > -1 AndAlso e.ColumnIndex = colOpen.Index Then
            Edit_Invoice(TblInvoiceBindingSource, 1)
        End If
    End Sub

    Private Sub TblInvoiceDataGridView_CellMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles TblInvoiceDataGridView.CellMouseDoubleClick
        If e.RowIndex > -1 Then
            Edit_Invoice(TblInvoiceBindingSource, 1)
        End If
    End Sub

    Private Sub TblQuoteDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblQuoteDataGridView.CellContentClick
        If e.RowIndex > -1 AndAlso e.ColumnIndex = DataGridViewImageColumn1.Index Then
            Edit_Invoice(tblQuoteBindingSource, 2)
        End If
    End Sub

    Private Sub TblQuoteDataGridView_CellMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles TblQuoteDataGridView.CellMouseDoubleClick
        If e.RowIndex > -1 Then
            Edit_Invoice(tblQuoteBindingSource, 2)
        End If
    End Sub
#End Region

#Region "Mail Merge"
    ''' <summary>
    ''' Lists the clients (those who take mail) that meet every criterion chosen: client type,
    ''' invoice source, service bought, total spend band, the start of the post code, an email
    ''' address or a mobile number, and the date of their last invoice.
    ''' </summary>
    Private Sub Display_Merge_Selection()
        Dim strSQL As String = "SELECT qryClientMailMerge.* FROM qryClientMailMerge LEFT JOIN qryLastInvoiceDate ON qryClientMailMerge.ClientID = qryLastInvoiceDate.invClientID"
        Dim strWHERE As String = " WHERE "
        Dim strText As String = "Clients"
        Dim cnn As New OleDbConnection(My.Settings.cleanersmateConnectionString)
        Dim cmd As New OleDbCommand("", cnn)

        Cursor = Cursors.WaitCursor
        Try
            If cboMergeType.SelectedIndex > -1 And cboMergeType.Text <> "" Then
                strSQL &= strWHERE & "(qryClientMailMerge.cliClientTypeID = ?)"
                cmd.Parameters.AddWithValue("?", cboMergeType.SelectedValue)
                strText &= " of Type: '" & cboMergeType.Text & "'"
                strWHERE = " AND "
            End If
            If cboMergeSource.SelectedIndex > -1 Then
                strSQL &= strWHERE & "(qryClientMailMerge.ClientID IN (SELECT invClientID FROM qryInvoiceSources WHERE invInvoiceSourceID = ?))"
                cmd.Parameters.AddWithValue("?", cboMergeSource.SelectedValue)
                strText &= " from Source: '" & cboMergeSource.Text & "'"
                strWHERE = " AND "
            End If
            If cboMergeService.SelectedIndex > -1 Then
                strSQL &= strWHERE & "(qryClientMailMerge.ClientID IN (SELECT invClientID FROM qryClientServices WHERE detDetailsServiceID = ?))"
                cmd.Parameters.AddWithValue("?", cboMergeService.SelectedValue)
                strText &= " who had the Service: '" & cboMergeService.Text & "'"
                strWHERE = " AND "
            End If
            If cboMergeTotalAmt.SelectedIndex > -1 Then
                Dim drvSpend As DataRowView = CType(cboMergeTotalAmt.SelectedItem, DataRowView)
                strSQL &= strWHERE & "(qryClientMailMerge.TotalSpend Between ? AND ?)"
                cmd.Parameters.AddWithValue("?", CheckDBNull(drvSpend("plTotalAmtMinValue"), enumObjectType.DblType))
                cmd.Parameters.AddWithValue("?", CheckDBNull(drvSpend("plTotalAmtMaxValue"), enumObjectType.DblType))
                strText &= " with a Total Spend of '" & cboMergeTotalAmt.Text & "'"
                strWHERE = " AND "
            End If
            If txtMergePostCode.Text <> "" Then
                strSQL &= strWHERE & "(qryClientMailMerge.PostCode LIKE ?)"
                cmd.Parameters.AddWithValue("?", txtMergePostCode.Text & "%")
                strText &= " in '" & txtMergePostCode.Text & "'"
                strWHERE = " AND "
            End If
            If chkMergeEmail.Checked Then
                strSQL &= strWHERE & "(qryClientMailMerge.Email <> '')"
                strText &= " with an Email Address"
                strWHERE = " AND "
            End If
            If chkMergeMobile.Checked Then
                strSQL &= strWHERE & "(qryClientMailMerge.Mobile <> '')"
                strText &= " with a Mobile Number"
                strWHERE = " AND "
            End If
            ' The dates are compared as the franchise summary compares them: later than the picked
            ' day, earlier than it, or between the first day and the last.
            If rdo1Greater.Checked Then
                strSQL &= strWHERE & "(qryLastInvoiceDate.LastOfinvInvoiceCreated_dt > ?)"
                cmd.Parameters.AddWithValue("?", dtMoreThan.Value.Date.AddDays(1))
                strText &= " with a last Invoice Later than: '" & dtMoreThan.Value.ToShortDateString & "'"
            ElseIf rdo2Less.Checked Then
                strSQL &= strWHERE & "(qryLastInvoiceDate.LastOfinvInvoiceCreated_dt < ?)"
                cmd.Parameters.AddWithValue("?", dtLessThan.Value.Date)
                strText &= " with a last Invoice Earlier than: '" & dtLessThan.Value.ToShortDateString & "'"
            ElseIf rdo3Between.Checked Then
                strSQL &= strWHERE & "(qryLastInvoiceDate.LastOfinvInvoiceCreated_dt Between ? AND ?)"
                cmd.Parameters.AddWithValue("?", dtMoreThan.Value.Date)
                cmd.Parameters.AddWithValue("?", dtLessThan.Value)
                strText &= " with a last Invoice Between: '" & dtMoreThan.Value.ToShortDateString & "' and '" & dtLessThan.Value.ToShortDateString & "'"
            End If
            cmd.CommandText = strSQL & " ORDER BY qryClientMailMerge.LastName, qryClientMailMerge.FirstName"

            MergeDT = New DataTable
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(MergeDT)

            dgvMergeResults.DataSource = MergeDT
            ' The IDs are kept for the merge, not shown.
            For intLoop As Integer = 0 To dgvMergeResults.Columns.Count - 1
                If dgvMergeResults.Columns(intLoop).HeaderText.EndsWith("ID") Then
                    dgvMergeResults.Columns(intLoop).Visible = False
                End If
            Next
            lblMergeResults.Text = MergeDT.Rows.Count & " Clients Found"
            lblMergeSelection.Text = "Current Selection: " & strText
            btnMergeDoc.Enabled = MergeDT.Rows.Count > 0
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Selecting Clients", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMergeGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMergeGet.Click
        Display_Merge_Selection()
    End Sub

    Private Sub MergeCriteria_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMergeType.DropDownClosed, cboMergeSource.DropDownClosed, cboMergeService.DropDownClosed, cboMergeTotalAmt.DropDownClosed, chkMergeEmail.CheckedChanged, txtMergePostCode.LostFocus
        Display_Merge_Selection()
    End Sub

    Private Sub imgMergeSourceClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMergeSourceClear.Click
        ' Set twice: on Mono the first -1 moves a bound list to its first item.
        cboMergeSource.SelectedIndex = -1
        cboMergeSource.SelectedIndex = -1
        Display_Merge_Selection()
    End Sub

    Private Sub imgMergeServiceClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMergeServiceClear.Click
        cboMergeService.SelectedIndex = -1
        cboMergeService.SelectedIndex = -1
        Display_Merge_Selection()
    End Sub

    Private Sub imgMergeSpendClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMergeSpendClear.Click
        cboMergeTotalAmt.SelectedIndex = -1
        cboMergeTotalAmt.SelectedIndex = -1
        Display_Merge_Selection()
    End Sub

    Private Sub imgMergePostCodeClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMergePostCodeClear.Click
        txtMergePostCode.Text = ""
        Display_Merge_Selection()
    End Sub

    Private Sub imgMarketMonthClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMarketMonthClear.Click
        cboMergeMonth.SelectedIndex = -1
        Build_Merge_Month()
    End Sub

    Private Sub MergeInvRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo1Greater.CheckedChanged, rdo2Less.CheckedChanged, rdo3Between.CheckedChanged, rdo4None.CheckedChanged
        ' The pickers in use are enabled; None also clears the month and year.
        dtMoreThan.Enabled = rdo1Greater.Checked Or rdo3Between.Checked
        dtLessThan.Enabled = rdo2Less.Checked Or rdo3Between.Checked
        If rdo4None.Checked Then
            cboMergeYear.SelectedIndex = -1
            cboMergeMonth.SelectedIndex = -1
        End If
    End Sub

    Private Sub cboMergeMonth_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMergeMonth.SelectionChangeCommitted
        If cboMergeMonth.SelectedIndex > -1 Then
            ' A month without a year is a month of this year.
            If cboMergeYear.SelectedIndex = -1 Then
                cboMergeYear.SelectedIndex = 0
            End If
            Build_Merge_Month()
        End If
    End Sub

    Private Sub cboMergeYear_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMergeYear.SelectionChangeCommitted
        If cboMergeYear.SelectedIndex > -1 Then
            Build_Merge_Month()
        End If
    End Sub

    ''' <summary>
    ''' Turns the month and year chosen (or the year alone) into the dates between which the last
    ''' invoice falls, and lists the clients again.
    ''' </summary>
    Private Sub Build_Merge_Month()
        Try
            If cboMergeYear.SelectedIndex > -1 Then
                Dim dMin As Date
                Dim dMax As Date
                If cboMergeMonth.SelectedIndex > -1 Then
                    dMin = New Date(intThisYear - cboMergeYear.SelectedIndex, cboMergeMonth.SelectedIndex + 1, 1)
                    dMax = dMin.AddMonths(1).AddSeconds(-1)
                Else
                    dMin = New Date(intThisYear - cboMergeYear.SelectedIndex, 1, 1)
                    dMax = dMin.AddYears(1).AddSeconds(-1)
                End If
                rdo3Between.Checked = True
                dtMoreThan.Value = dMin
                dtLessThan.Value = dMax
            End If
            Display_Merge_Selection()
        Catch ex As Exception
            MessageBox.Show("An error ocurred please try selecting your dates again", "Error setting Date Range", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Hands the clients listed to the mail merge form, which writes, emails or texts them.
    ''' </summary>
    Private Sub btnMergeDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMergeDoc.Click
        If MergeDT Is Nothing OrElse MergeDT.Rows.Count = 0 Then
            MessageBox.Show("Please select the Clients first.", "No Clients Selected", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Using frmMerge As New frmMailMerge(MergeDT)
            frmMerge.ShowDialog(Me)
        End Using
    End Sub
#End Region

#Region "Reports"
    Private Sub btnReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReports.Click
        Prepare_Reports()
    End Sub

    Private Sub RepRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoRepGreater.CheckedChanged, rdoRepLess.CheckedChanged, rdoRepBetween.CheckedChanged, rdoRepNone.CheckedChanged
        Set_Report_Dates()
    End Sub

    Private Sub cboRepMonth_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRepMonth.SelectionChangeCommitted
        If cboRepMonth.SelectedIndex > -1 Then
            If cboRepYear.SelectedIndex = -1 Then
                cboRepYear.SelectedIndex = 0
            End If
            Build_Report_Month()
        End If
    End Sub

    Private Sub cboRepYear_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboRepYear.SelectionChangeCommitted
        If cboRepYear.SelectedIndex > -1 Then
            Build_Report_Month()
        End If
    End Sub

    Private Sub imgRepMonthClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRepMonthClear.Click
        ' The clear image takes no focus: the month list takes it, so that a picker left active does
        ' not take the dates the year sets for dates picked by hand.
        cboRepMonth.Select()
        cboRepMonth.SelectedIndex = -1
        Build_Report_Month()
    End Sub

    ''' <summary>
    ''' A date picked by hand, or a picker put out of use, replaces the month and year chosen. Mono
    ''' raises no CloseUp: a date changed while its picker is the active control is picked by hand;
    ''' and it disables the window, and so its pickers, under a dialog, which puts neither out of use.
    ''' </summary>
    Private Sub RepDates_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtRepLessThan.CloseUp, dtRepMoreThan.CloseUp, dtRepLessThan.ValueChanged, dtRepMoreThan.ValueChanged
        If CType(sender, Control).GetContainerControl().ActiveControl IsNot sender Then Exit Sub
        cboRepMonth.SelectedIndex = -1
        cboRepYear.SelectedIndex = -1
    End Sub

    Private Sub RepDates_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtRepLessThan.EnabledChanged, dtRepMoreThan.EnabledChanged
        If Not CType(sender, DateTimePicker).Enabled And Me.Enabled Then
            cboRepMonth.SelectedIndex = -1
            cboRepYear.SelectedIndex = -1
        End If
    End Sub
#End Region

#Region "Calendar"
    ''' <summary>
    ''' Appointments are made and changed in the program's own appointment form.
    ''' </summary>
    Private Sub calCalendar_EditAppointmentFormShowing(ByVal sender As Object, ByVal e As AppointmentFormEventArgs) Handles calCalendar.EditAppointmentFormShowing
        Using frmApp As New frmAppointment(calCalendar, e.Appointment, e.OpenRecurrenceForm)
            e.DialogResult = frmApp.ShowDialog(Me)
        End Using
        e.Handled = True
    End Sub

    Private Sub SchedulerStorage1_AppointmentsChanged(ByVal sender As Object, ByVal e As PersistentObjectsEventArgs) Handles SchedulerStorage1.AppointmentsChanged, SchedulerStorage1.AppointmentsDeleted, SchedulerStorage1.AppointmentsInserted
        Try
            Me.TblAppointmentBindingSource.EndEdit()
            Me.TblAppointmentTableAdapter.Update(Me.CleanersmateDataSet.tblAppointment)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Saving Appointments", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub chkEmployees_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEmployees.CheckedChanged
        ' With employees shown, each has a column of their own and may be hidden from the list.
        If chkEmployees.Checked Then
            calCalendar.GroupType = SchedulerGroupType.Resource
        Else
            calCalendar.GroupType = SchedulerGroupType.None
        End If
        ResourcesPopupCheckedListBoxControl1.Enabled = chkEmployees.Checked
    End Sub

    Private Sub calbtnPrint_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles calbtnPrint.ItemClick
        ' The print form starts on the calendar's view and date, with employees as shown here.
        Using frmPrint As New frmCalendarPrint(Me.SchedulerStorage1, calCalendar.ActiveViewType, calCalendar.Start, chkEmployees.Checked)
            frmPrint.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnCalEditResources_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalEditResources.Click
        Using frmRes As New frmResourcesEdit
            frmRes.ShowDialog(Me)
        End Using
        Me.PlResourcesTableAdapter.Fill(Me.CleanersmateDataSet.plResources)
        ResourcesPopupCheckedListBoxControl1.FillResources()
    End Sub
#End Region

#Region "Data"
    Public Function Create_CSV_Source(ByVal strFileLoc As String, ByVal dt As DataTable) As Boolean
        Try
            Dim sw As New System.IO.StreamWriter(strFileLoc)
            DataTableHelper.ProduceCSV(dt, sw, True)
            sw.Close()

            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating CSV")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The rows that the SQL selects, with its ? parameters given in order.
    ''' </summary>
    Private Function Get_Data(ByVal strSQL As String, ByVal ParamArray values() As Object) As DataTable
        Dim dt As New DataTable
        Using cnn As New OleDbConnection(My.Settings.cleanersmateConnectionString)
            Dim cmd As New OleDbCommand(strSQL, cnn)
            For Each value As Object In values
                cmd.Parameters.AddWithValue("?", value)
            Next
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Sub Run_SQL(ByVal strSQL As String, ByVal ParamArray values() As Object)
        Using cnn As New OleDbConnection(My.Settings.cleanersmateConnectionString)
            cnn.Open()
            Dim cmd As New OleDbCommand(strSQL, cnn)
            For Each value As Object In values
                cmd.Parameters.AddWithValue("?", value)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub
#End Region

End Class
