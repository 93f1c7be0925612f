Imports System.Data.OleDb
''' <summary>
''' Lists one client's invoices for a date range and prints or emails them as a statement. The grid
''' and the report use different SELECTs but share the WHERE built by Get_Filter.
''' </summary>
Public Class frmClientStatement

#Region " Variables "

    ''' <summary>
    ''' Zero means no client and closes the form on load. The ID is concatenated into every query's
    ''' WHERE clause.
    ''' </summary>
    Dim passClientID As Integer
    Dim passClientName As String
    'The current year
    Dim intThisYear As Integer = Year(Date.Now)

    ''' <summary>
    ''' Holds the date part of the title. Get_Filter sets it from the checked option and Build_Title
    ''' overrides it for a month or year. It persists between calls.
    ''' </summary>
    Dim strTitleExtra As String = ""

    ''' <summary>
    ''' These are handed to Send_Email, which may run on another thread. btnEmail_Click must set all
    ''' four before it calls Check_Email.
    ''' </summary>
    Dim emlSubject As String
    Dim emlMessage As String
    Dim emlAttLoc As String
    Dim emlAddress As String

    ''' <summary>
    ''' Lets Send_Email, running on a worker thread, call Show_Wait on the UI thread through Invoke.
    ''' </summary>
    Private Delegate Sub Show_WaitDelegate(ByVal blnShow As Boolean, ByVal strWait As String)

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Public Sub New
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub New(ByVal intClientID As Integer, ByVal strClientName As String)
        InitializeComponent()
        passClientID = intClientID
        passClientName = strClientName
    End Sub

#End Region

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub frmClientStatement_Load
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub frmClientStatement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            'determine if there is a ClientID passed, if not exit the form to avoid a crash
            If passClientID = 0 Then
                ' Close does not leave this handler, so the lists below are still filled.
                Do_Close()
            End If

            'Add in the Months
            For i As Integer = 1 To 12
                ' The year is arbitrary because only the month name is formatted. January is index
                ' 0, so SelectedIndex + 1 is the month number elsewhere.
                Dim mon As New Date(2001, i, 1)
                cboMonth.Items.Add(mon.ToString("MMMM"))
            Next

            'Add in the years - Only go back 10 years...
            For i As Integer = 0 To 10
                ' Index i holds year intThisYear - i, newest first. Build_Month and Build_Title
                ' turn SelectedIndex back into a year the same way, so this order must not change.
                ' 0 to 10 gives 11 entries, matching MaxDropDownItems.
                cboYear.Items.Add(intThisYear - i)
            Next

        Catch ex As Exception
            ' Any failure leaves the lists as filled so far, with no message.
            Exit Sub
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Public Sub Show_Wait
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub Show_Wait(ByVal blnShow As Boolean, Optional ByVal strWait As String = "")

        ' An empty strWait keeps the previous text, so hiding the label does not reset its
        ' message.
        lblWait.Visible = blnShow
        If strWait <> "" Then
            lblWait.Text = strWait
        End If

    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Public Sub Do_Close
    'Closes this form
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub Do_Close()
        Me.Close()
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub GridView1_CustomDrawCell
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub GridView1_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs)
        ' For a master row with no detail rows, the expand button in the first visible column is
        ' removed by giving it an empty rectangle.
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        If e.Column.VisibleIndex = 0 AndAlso View.IsMasterRowEmpty(e.RowHandle) Then
            TryCast(e.Cell, DevExpress.XtraGrid.Views.Grid.ViewInfo.GridCellInfo).CellButtonRect = Rectangle.Empty
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub imgMonthClear_Click
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub imgMonthClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgMonthClear.Click
        ' With a year still selected, this widens the range to the whole year.
        ' The clear image takes no focus: the month list takes it, so that a picker left active does
        ' not take the dates the year sets for dates picked by hand.
        cboMonth.Select()
        cboMonth.SelectedIndex = -1
        Build_Month()
        Display_Selection()
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub btnStatement_Click
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub btnStatement_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStatement.Click
        Display_Selection()
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Public Sub Display_Selection
    'Creates a filter and then displays the invoices
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub Display_Selection()
        ' Get_Filter runs before Build_Title because it sets strTitleExtra, which Build_Title then
        ' uses or replaces.
        Me.Cursor = Cursors.WaitCursor

        Try
            Dim strSQL As String
            strSQL = "SELECT tblInvoice.invInvoiceCreated_dt AS [Invoice Date], tblInvoice.invInvoiceNumber AS [Invoice], tblInvoice.invInvoiceTotal AS [Total] FROM tblInvoice"

            'call Get_Filter - which will add all applicable parts onto the main SQL
            'Call Show_Results to refresh the grid to view the selection data
            ShowResults(Get_Filter(strSQL))

            'Build the title for the print and email based on selected dates
            Build_Title()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Building Statement Filter", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Function Get_Filter
    'dynamically builds a filter statement
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Function Get_Filter(ByVal strFilter As String) As String
        Dim strWhere As String = " WHERE "
        Dim tempSQL As String = strFilter
        Try
            'Invoice Date filters
            If rdoGreater.Checked Then
                ' Only the date part is written, as MM/dd/yyyy because a #...# literal is read
                ' month first. One day is added, so picking 10 March gives > #03/11/yyyy# and
                ' invoices dated 10 March are left out.
                tempSQL = tempSQL & strWhere & "(tblInvoice.invInvoiceCreated_dt > #" & dtMoreThan.Value.AddDays(1).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"
                ' After the first condition the joiner becomes AND, so the client condition
                ' appended last attaches correctly with or without a date condition.
                strWhere = " AND "
                ' strTitleExtra is only assigned here when a date option is checked. With None
                ' checked, Build_Title clears it.
                strTitleExtra = " Invoices Since " & dtMoreThan.Value.ToString("dd MM yyyy")
            End If

            If rdoLess.Checked Then
                ' The literal is midnight at the start of the chosen day, so invoices dated that
                ' day are excluded.
                tempSQL = tempSQL & strWhere & "(tblInvoice.invInvoiceCreated_dt < #" & dtLessThan.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"
                strWhere = " AND "
                strTitleExtra = " Invoices Before " & dtLessThan.Value.ToString("dd MM yyyy")

            End If

            If rdoBetween.Checked = True Then
                ' Between includes both ends. The start is midnight; the end keeps the time that
                ' Build_Month set for a month or year, and a date set by hand runs to its last second.
                tempSQL = tempSQL & strWhere & "(tblInvoice.invInvoiceCreated_dt Between #" & dtMoreThan.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# AND #" & dtLessThan.Value.ToString(If(cboYear.SelectedIndex > -1, "MM/dd/yyyy HH:mm:ss", "MM/dd/yyyy '23:59:59'"), System.Globalization.CultureInfo.InvariantCulture) & "#)"
                strWhere = " AND "
                strTitleExtra = " Invoices Between " & dtMoreThan.Value.ToString("dd MM yyyy") & " and " & dtLessThan.Value.ToString("dd MM yyyy")
            End If

            'Add the ClientID filter
            tempSQL = tempSQL & strWhere & "(tblInvoice.invInvoiceTypeID = 1) AND (tblInvoice.invClientID = " & passClientID & ")"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Building SQL Filter", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Neither the grid SQL nor Get_SQL has a WHERE, so the conditions can be appended here. On
        ' an exception the SQL as built so far is returned.
        Return tempSQL
    End Function

#Region "JOB GRID BUILD"

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub ShowResults
    'used to load the invoice data to the grid
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub ShowResults(ByVal strSQL As String)
        ' Cleared first so that a failed load leaves an empty grid instead of the previous
        ' results.
        dgvResults.DataSource = Nothing
        dgvResults.Refresh()
        Try
            Dim dtJob As DataTable = utils.Create_DataTable(strSQL)
            dgvResults.DataSource = dtJob
            Dim strRight As String
            For x As Integer = 0 To dgvResults.Columns.Count - 1
                ' Hides columns whose last two header characters are ID. The grid query's aliases
                ' contain none, so all three columns show.
                strRight = utils.fncRight(dgvResults.Columns(x).HeaderText, 2)
                If strRight = "ID" Then
                    dgvResults.Columns(x).Visible = False
                End If
            Next
            dgvResults.Refresh()

            ' Print and email start disabled in the designer and only become available when the
            ' query returned rows.
            If dgvResults.RowCount > 0 Then
                btnPrint.Enabled = True
                btnEmail.Enabled = True
            Else
                btnPrint.Enabled = False
                btnEmail.Enabled = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Invoices", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "JOB SELECTION"

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub SalesRadio_CheckedChanged
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub SalesRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoLess.CheckedChanged, rdoBetween.CheckedChanged, rdoGreater.CheckedChanged, rdoNone.CheckedChanged
        ' This fires for the option being unchecked as well as the one being checked, so Set_Dates
        ' may run twice per change.
        Set_Dates()
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Public Sub Set_Dates
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub Set_Dates()
        If rdoGreater.Checked Then
            dtLessThan.Enabled = False
            dtMoreThan.Enabled = True
        ElseIf rdoLess.Checked Then
            dtLessThan.Enabled = True
            dtMoreThan.Enabled = False
        ElseIf rdoBetween.Checked Then
            dtLessThan.Enabled = True
            dtMoreThan.Enabled = True
        ElseIf rdoNone.Checked Then
            dtLessThan.Enabled = False
            dtMoreThan.Enabled = False
            ' None clears month and year so Build_Title stops using them.
            cboYear.SelectedIndex = -1
            cboMonth.SelectedIndex = -1
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub dtMoreThan_EnabledChanged
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub dtMoreThan_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtMoreThan.EnabledChanged
        ' A month or year choice only survives while both pickers are enabled, that is, with
        ' Between. Mono disables the form, and so its pickers, under a dialog, such as the preview.
        If dtMoreThan.Enabled = False And Me.Enabled Then
            cboMonth.SelectedIndex = -1
            cboYear.SelectedIndex = -1
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub dtLessThan_EnabledChanged
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub dtLessThan_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtLessThan.EnabledChanged
        If dtLessThan.Enabled = False And Me.Enabled Then
            cboMonth.SelectedIndex = -1
            cboYear.SelectedIndex = -1
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub Dates_CloseUp
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub Dates_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtLessThan.CloseUp, dtMoreThan.CloseUp, dtLessThan.ValueChanged, dtMoreThan.ValueChanged
        ' Mono raises no CloseUp: a date changed while its picker is the active control (picked
        ' from its calendar or typed) is set by hand; Build_Month sets them from a combo.
        If CType(sender, Control).GetContainerControl().ActiveControl IsNot sender Then Exit Sub
        'If the user sets dates manually deselect months and years
        cboMonth.SelectedIndex = -1
        ' Manual dates clear the month and year so the title falls back to the date text from
        ' Get_Filter.
        cboYear.SelectedIndex = -1
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub cboMonth_SelectionChangeCommitted
    'Builds the month AND year date filter
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub cboMonth_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMonth.SelectionChangeCommitted
        If cboMonth.SelectedIndex > -1 Then
            'if no year selected use this year
            If cboYear.SelectedIndex = -1 Then
                ' Index 0 is the current year.
                cboYear.SelectedIndex = 0
            End If

            Build_Month()
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub cboYear_SelectionChangeCommitted
    'Just calls the Build month proc
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub cboYear_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboYear.SelectionChangeCommitted
        If cboYear.SelectedIndex > -1 Then
            Build_Month()
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub Build_Month
    'Builds the month AND year date filter 
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub Build_Month()
        Try
            If cboYear.SelectedIndex > -1 And cboMonth.SelectedIndex > -1 Then
                ' Checking Between before setting values only ever enables the pickers. Disabling
                ' one would fire an EnabledChanged handler that clears the month and year this
                ' method reads.
                rdoBetween.Checked = True
                ' The year is intThisYear minus the year index and the month is the index + 1.
                ' Year index 2 with month index 1 gives 1 February of two years ago.
                Dim dtMore As New Date(intThisYear - cboYear.SelectedIndex, cboMonth.SelectedIndex + 1, 1)
                Dim dtLess As New Date(intThisYear - cboYear.SelectedIndex, cboMonth.SelectedIndex + 1, 1, 23, 59, 59)
                ' Adding a month and stepping back a day gives the last day of any month. 1 Feb
                ' 23:59:59 becomes 1 Mar, then 28 Feb, or 29 Feb in a leap year.
                dtLess = dtLess.AddMonths(1).AddDays(-1)

                dtMoreThan.Value = dtMore
                dtLessThan.Value = dtLess
            Else
                If cboYear.SelectedIndex > -1 And cboMonth.SelectedIndex = -1 Then
                    Dim dtMore As New Date(intThisYear - cboYear.SelectedIndex, 1, 1)
                    Dim dtLess As New Date(intThisYear - cboYear.SelectedIndex, 1, 1)
                    ' With only a year, the upper bound is the last second of 31 December of that
                    ' year.
                    dtLess = dtLess.AddYears(1).AddSeconds(-1)

                    dtMoreThan.Value = dtMore
                    dtLessThan.Value = dtLess
                End If
            End If
            ' This also runs when no year is selected. The pickers then keep their values and the
            ' list is refreshed using Between.
            dtMoreThan.Enabled = True
            dtLessThan.Enabled = True
            rdoBetween.Checked = True

            ' Display_Selection calls Build_Title, which reads the month and year indexes, so they
            ' must still be selected at this point.
            Display_Selection()

        Catch ex As Exception
            MessageBox.Show("An error ocurred please try selecting your dates again", "Error setting Date Range", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

#End Region

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Public Sub Build_Title
    'Builds the title for use on the print and email reports
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub Build_Title()
        If cboMonth.SelectedIndex > -1 Then

            Dim dt As New Date(2001, cboMonth.SelectedIndex + 1, 1)
            ' - binds tighter than &, so the year is worked out before it is joined. This assumes
            ' a year is selected whenever a month is, which cboMonth_SelectionChangeCommitted
            ' keeps true.
            strTitleExtra = "Invoices for " & dt.ToString("MMMM") & " " & intThisYear - cboYear.SelectedIndex

        ElseIf cboYear.SelectedIndex > -1 Then
            strTitleExtra = "Invoices for " & intThisYear - cboYear.SelectedIndex

        ElseIf rdoNone.Checked Then
            strTitleExtra = ""

        End If
        ' The user may edit the title before printing. The report takes txtTitle as it stands, and
        ' the next Display_Selection overwrites it.
        txtTitle.Text = "Client Statement: " & passClientName & " - " & strTitleExtra
    End Sub

#Region "PRINT"

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub btnPrint_Click
    'Creates and prints the report
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim strConn As String
        Dim rptClientStatement As New DevExpress.XtraReports.UI.XtraReport
        Dim dsReport As New DataSet
        strConn = My.Settings.cleanersmateConnectionString

        rptClientStatement = New repClientStatement

        Try
            Dim oleAdapter As OleDbDataAdapter
            Dim strSQL As String
            '---------------------------------------------------------------------------------------------
            'START modified to bind report data to the grid
            '---------------------------------------------------------------------------------------------
            'get the SQL Used to create the grid from Get_SQL
            strSQL = Get_SQL()

            ' The filter is rebuilt from the controls as they are now, not from the last grid
            ' query. The report's first calculated field is then set to txtTitle as a quoted
            ' literal, with apostrophes doubled so a title containing one stays a single string.
            strSQL = Get_Filter(strSQL)

            'build the report data adapter
            oleAdapter = New OleDbDataAdapter(strSQL, strConn)
            'fill the dataset (DS) using the adaptor
            oleAdapter.Fill(dsReport, "qryInvoiceReport")
            'set the report data source to the Dataset (DS)

            rptClientStatement.DataSource = dsReport
            '---------------------------------------------------------------------------------------------
            'END modified to bind report data to the grid
            '---------------------------------------------------------------------------------------------

            'START modified to set the report title
            '---------------------------------------------------------------------------------------------
            rptClientStatement.CalculatedFields(0).Expression = "'" & Replace(txtTitle.Text, "'", "''") & "'"
            '---------------------------------------------------------------------------------------------
            'END modified to set the report title
            '---------------------------------------------------------------------------------------------

            'CHANGE TO SUPPORT PAGE ZOOM
            '---------------------------------------------------------------------------------------------
            Dim rpt As New DevExpress.XtraReports.UI.ReportPrintTool(rptClientStatement)
            ' The document is built before the preview window is sized and zoomed to 85%.
            rpt.Report.CreateDocument(False)
            rpt.PreviewForm.Width = 930
            rpt.PreviewForm.Height = 720
            rpt.PreviewForm.SaveState = False
            rpt.PreviewForm.PrintControl.Zoom = 0.85

            '==================================================================================================
            'DISPLAY THE PREVIEW
            '==================================================================================================
            rpt.ShowPreviewDialog()

            oleAdapter.Dispose()
            oleAdapter = Nothing

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Opening Report")
        Finally
            dsReport.Dispose()
            dsReport = Nothing
            strConn = Nothing
        End Try
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Public Function Get_SQL
    'Builds the generic report SQL
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Public Function Get_SQL() As String

        Dim strSQL As String
        strSQL = "SELECT tblInvoice.invClientID, tblInvoice.invInvoiceTypeID, tblInvoice.invInvoiceCreated_dt, tblInvoice.invInvoiceNumber, tblInvoice.invServicesSummary, tblInvoice.invInvoiceTotal, plPaymentTerms.plPaymentTermsValue, plPaymentTerms.plPaymentTermsPaid, tblSettings.tblSetCompName, tblSettings.tblSetCompTel, tblSettings.tblSetCompFax, tblSettings.tblSetCompEmail, tblSettings.tblSetAddSummary, tblSettings.tblSetInvlogo FROM tblSettings, tblInvoice INNER JOIN plPaymentTerms ON tblInvoice.invInvoiceTermsID = plPaymentTerms.plPaymentTermsID"
        Return strSQL
    End Function

#End Region

#Region "EMAIL"

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Public Sub Check_Email
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub Check_Email()
        ' A setting of -1 sends on the UI thread. Otherwise a separate thread is used.
        If utils.Get_Settings_Int_Value("tblSetOE") = -1 Then
            Send_Email_Old()
        Else
            Dim Thread1 As New System.Threading.Thread(New System.Threading.ThreadStart(AddressOf Send_Email))
            ' The apartment state can only be set before Start.
            Thread1.SetApartmentState(System.Threading.ApartmentState.STA)
            ' Check_Email returns at once, so the caller's Finally hides the wait label while this
            ' thread shows it again.
            Thread1.Start()
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Public Sub Send_Email
    'Generates the email for sending.
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub Send_Email()
        If emlAddress <> "" Then

            Try
                ' Send_Email runs off the UI thread, so the label is only touched through Invoke.
                Me.Invoke(New Show_WaitDelegate(AddressOf Me.Show_Wait), True, "Generating Email...")

                Dim mapi As New SendFileTo.MAPI()

                '-------------------------------------
                'Add Attachment
                '-------------------------------------
                If emlAttLoc <> "" Then
                    mapi.AddAttachment(emlAttLoc)
                End If

                '-------------------------------------
                'Add Address, subject and message
                '-------------------------------------
                mapi.AddRecipientTo(emlAddress)

                mapi.SendMailPopup(emlSubject, emlMessage)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Generating Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Try
                    ' If the form has closed while the mail window was open, Invoke fails, and
                    ' that failure is ignored.
                    Me.Invoke(New Show_WaitDelegate(AddressOf Me.Show_Wait), False, "")
                Catch ex As Exception

                End Try

            End Try
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Public Sub Send_Email_Old
    'Generates the email for sending on the current thread.
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Public Sub Send_Email_Old()
        If txtEmail.Text <> "" Then

            Try
                Me.Cursor = Cursors.WaitCursor
                Show_Wait(True, "Generating Email...")

                Dim mapi As New SendFileTo.MAPI()

                '-------------------------------------
                'Add Attachment
                '-------------------------------------
                If emlAttLoc <> "" Then
                    mapi.AddAttachment(emlAttLoc)
                End If

                '-------------------------------------
                'Add Address, subject and message
                '-------------------------------------
                mapi.AddRecipientTo(txtEmail.Text)

                mapi.SendMailPopup(emlSubject, emlMessage)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Generating Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.Cursor = Cursors.Default
                Show_Wait(False, "")
            End Try
        End If
    End Sub

    '----------------------------------------------------------------------------------------------------------------------------------------------
    'Private Sub btnEmail_Click
    'Creates and PDF version of the report and then emails it.
    '----------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub btnEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        Dim strConn As String
        Dim dsReport As New DataSet
        Dim rptClientStatement As New DevExpress.XtraReports.UI.XtraReport
        strConn = My.Settings.cleanersmateConnectionString
        rptClientStatement = New repClientStatement

        If txtEmail.Text <> "" Then

            Try
                ' Every export writes the same file, so each one replaces the last.
                Dim strSaveLoc As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Reports\ClientStatement.pdf"
                utils.Create_Data_Folder(strSaveLoc, " Reports Folder", True)

                Me.Cursor = Cursors.WaitCursor
                'SHOW PLEASE WAIT
                Show_Wait(True, "Creating Statement...")

                Dim oleAdapter As OleDbDataAdapter
                Dim strSQL As String
                '---------------------------------------------------------------------------------------------
                'START modified to bind report data to the grid
                '---------------------------------------------------------------------------------------------
                'get the SQL Used to create the grid from Get_SQL
                strSQL = Get_SQL()

                ' The filter is rebuilt from the current controls. The title below is quoted with
                ' apostrophes doubled, as in btnPrint_Click.
                strSQL = Get_Filter(strSQL)

                'build the report data adapter
                oleAdapter = New OleDbDataAdapter(strSQL, strConn)
                'fill the dataset (DS) using the adaptor
                oleAdapter.Fill(dsReport, "qryInvoiceReport")
                'set the report data source to the Dataset (DS)
                rptClientStatement.DataSource = dsReport
                '---------------------------------------------------------------------------------------------
                'END modified to bind report data to the grid
                '---------------------------------------------------------------------------------------------

                'START modified to set the report title
                '---------------------------------------------------------------------------------------------
                rptClientStatement.CalculatedFields(0).Expression = "'" & Replace(txtTitle.Text, "'", "''") & "'"
                '---------------------------------------------------------------------------------------------
                'END modified to set the report title
                '---------------------------------------------------------------------------------------------

                '==================================================================================================
                'CREATE, PATH FILENAME.PDF
                'SAVE IT
                '==================================================================================================
                rptClientStatement.ExportToPdf(strSaveLoc)

                '==================================================================================================
                'SEND IT
                '==================================================================================================
                Dim strMessage As String
                Dim strSubject As String = ""
                ' The message body is always empty. Only the subject comes from the form.
                strMessage = ""

                strSubject = txtEmailSubject.Text

                emlSubject = strSubject
                emlMessage = strMessage
                emlAttLoc = strSaveLoc
                emlAddress = txtEmail.Text

                ' In threaded mode this returns before the mail is composed.
                Check_Email()

                oleAdapter.Dispose()
                oleAdapter = Nothing
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Generating Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Me.Cursor = Cursors.Default
                Show_Wait(False, "")
            End Try
        Else
            MessageBox.Show("No Email Address has been supplied.", "Email Address Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub
#End Region

End Class
