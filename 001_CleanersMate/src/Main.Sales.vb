' Draws ZedGraph bar charts of invoice totals and runs the sales report, along with the form's
' startup, search and client-opening handlers. For the report, the radio buttons, the two date
' pickers and the month and year combos build a date range, and their event handlers keep it
' consistent. A month or year choice fills the pickers. A date picked by hand or a range with a
' disabled end clears the combos. Get_Sales_Filter appends that range to the join from
' Get_Sales_SQL, and ShowSales binds the result to the grid. The CSV save and the email path
' rebuild the same query from the controls as they stand at that moment.
Imports Chilkat
Imports System.IO
Imports cm = CleanersMate
Imports System.Math
Imports ZedGraph
Imports System.Web.Mail

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Plots the points on a date axis. ReportType "Month" spans one month of the year and month
    ''' chosen in the report combos, and "Year" spans that year. Any other ReportType leaves the
    ''' axis range automatic.
    ''' </summary>
    Private Sub Get_Date_Report_Data(ByVal list As PointPairList, ByVal ReportType As String, ByVal Title As String)
        ' A fresh pane is made here so that curves and labels from an earlier chart do not carry
        ' over.
        Set_New_Pane()
        Try

            ' Get a reference to the GraphPane instance in the ZedGraphControl
            Dim mypane As GraphPane = zGraph.GraphPane
            mypane.XAxis.Title.Text = "Date"
            mypane.YAxis.Title.Text = "Amount"

            Dim myBar As BarItem = mypane.AddBar("Invoice Totals", list, Color.Blue)
            ' Fill the symbols with white
            myBar.Bar.Fill = New Fill(Color.Blue, Color.White, Color.Blue, 0.0F)

            'Indicate where to display the bar label.
            BarItem.CreateBarLabels(mypane, False, "c")

            Dim d As Date

            Select Case ReportType
                Case "Month"

                    mypane.Title.Text = Title
                    ' The year is intThisYear minus the combo index, so index 0 is intThisYear and
                    ' each later entry is one year back. Month index 0 is January.
                    mypane.XAxis.Scale.Min = New XDate(intThisYear - cboRepYear.SelectedIndex, cboRepMonth.SelectedIndex + 1, 1)
                    d = New Date(intThisYear - cboRepYear.SelectedIndex, cboRepMonth.SelectedIndex + 1, 1)
                    ' Gives the last day of the month. For month index 1 (February), the first of
                    ' February plus one month is the first of March, and minus one day is the 28th
                    ' or 29th, whose Day sets the axis maximum.
                    d = d.AddMonths(1).AddDays(-1)
                    mypane.XAxis.Scale.Max = New XDate(intThisYear - cboRepYear.SelectedIndex, cboRepMonth.SelectedIndex + 1, d.Day)

                    mypane.BarSettings.ClusterScaleWidth = 1

                Case "Year"
                    mypane.Title.Text = Title
                    ' The year range starts at 15 December of the previous year and ends at 31
                    ' December of the selected year.
                    mypane.XAxis.Scale.Min = New XDate(intThisYear - cboRepYear.SelectedIndex - 1, 12, 15)
                    mypane.XAxis.Scale.Max = New XDate(intThisYear - cboRepYear.SelectedIndex, 12, 31)

                    mypane.BarSettings.ClusterScaleWidthAuto = True

            End Select

            mypane.XAxis.Type = AxisType.Date
            mypane.XAxis.Title.FontSpec.IsBold = True

            'Show all dates
            mypane.XAxis.Scale.MajorStep = 1
            ' XDate values count in days, so this widens each end by half a day to keep the first
            ' and last bars wholly inside the axis.
            mypane.XAxis.Scale.Min -= 0.5
            mypane.XAxis.Scale.Max += 0.5

            mypane.XAxis.Scale.FontSpec.Angle = 65
            mypane.XAxis.Scale.FontSpec.Size = 12
            mypane.YAxis.Scale.FontSpec.Size = 10
            ' With MagAuto off, y-axis labels show full amounts rather than a scaled value with a
            ' magnitude multiplier. AxisChange then recomputes the scale, and the added major step
            ' leaves room above the tallest bar for its label.
            mypane.YAxis.Scale.MagAuto = False
            ' Tell ZedGraph to refigure the axes since the data have changed
            zGraph.AxisChange()

            'Some more formatting, add one major step to the y axis
            mypane.YAxis.Scale.Max = mypane.YAxis.Scale.Max + (mypane.YAxis.Scale.MajorStep)

            ' These styling steps are the same in both chart methods, so a change to one should
            ' usually be made in the other.
            mypane.Legend.IsVisible = False
            mypane.Chart.Fill = New Fill(Color.White, Color.FromArgb(255, 255, 166), 135.0F)
            mypane.Chart.Border.IsVisible = False
            mypane.XAxis.MajorTic.IsOpposite = False
            mypane.XAxis.MinorTic.IsOpposite = False
            mypane.YAxis.MajorTic.IsOpposite = False
            mypane.YAxis.MinorTic.IsOpposite = False

            'Resize graph to current screen.
            SetSize()
        Catch ex As Exception
            ' If an error occurs, the pane may be left partly set up and SetSize is skipped.
            MessageBox.Show(ex.Message, "Error Drawing Date Chart", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Makes the control visible with an empty pane. Get_Report_Data does not call this, so a
    ''' caller that wants a clean chart must call it first.
    ''' </summary>
    Private Sub Set_New_Pane()
        'Get the pane
        zGraph.Visible = True
        zGraph.GraphPane = New GraphPane
    End Sub

    ''' <summary>
    ''' Draws one bar per value in y against the text labels in x. AddBar gets no x values, so the
    ''' bars take ordinal positions that pair with TextLabels by index: x = {"A","B"} and y =
    ''' {10,20} give a bar of 10 labelled A and a bar of 20 labelled B.
    ''' </summary>
    Private Sub Get_Report_Data(ByVal y As Double(), ByVal x As String(), ByVal Title As String, ByVal XLabel As String)
        'Draw a bar chart -------------------------------------
        Try
            'Get the pane
            Dim mypane As GraphPane = zGraph.GraphPane
            mypane.Title.Text = Title
            mypane.XAxis.Title.Text = XLabel
            mypane.YAxis.Title.Text = "Amount"

            Dim myRandomClass As New Random

            'Add a bar to the list
            Dim myBar As BarItem = mypane.AddBar("Invoice Totals", Nothing, y, Color.Blue)
            'Fill the Type bars with white
            myBar.Bar.Fill = New Fill(Color.Blue, Color.White, Color.Blue, 0.0F)

            'Specify cluster scale width
            mypane.BarSettings.ClusterScaleWidth = 20

            'Indicate where to display the bar label.
            BarItem.CreateBarLabels(mypane, False, "c")

            'Dates and labels need diff treatment.
            mypane.XAxis.Scale.TextLabels = x
            ' A text axis uses TextLabels instead of numeric tick values. MajorStep 1 then labels
            ' every bar, and the steep angle keeps long labels from overlapping.
            mypane.XAxis.Type = AxisType.Text

            mypane.XAxis.Title.FontSpec.IsBold = True

            'Show all labels
            mypane.XAxis.Scale.MajorStep = 1
            mypane.XAxis.Scale.FontSpec.Angle = 80
            mypane.XAxis.Scale.FontSpec.Size = 9
            mypane.YAxis.Scale.FontSpec.Size = 10
            mypane.YAxis.Scale.MagAuto = False
            'Tell ZedGraph to refigure the axes since the data have changed
            zGraph.AxisChange()

            'Some more formatting, add one major step to the y axis
            mypane.YAxis.Scale.Max = mypane.YAxis.Scale.Max + (mypane.YAxis.Scale.MajorStep)

            mypane.Legend.IsVisible = False
            mypane.Chart.Fill = New Fill(Color.White, Color.FromArgb(255, 255, 166), 135.0F)
            mypane.Chart.Border.IsVisible = False
            mypane.XAxis.MajorTic.IsOpposite = False
            mypane.XAxis.MinorTic.IsOpposite = False
            mypane.YAxis.MajorTic.IsOpposite = False
            mypane.YAxis.MinorTic.IsOpposite = False
        Catch ex As Exception
            ' SetSize sits after the Try, so the control is resized and refreshed even when
            ' drawing fails.
            MessageBox.Show(ex.Message, "Error Drawing Type Chart", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        'Show results and resize graph to current screen.
        SetSize()
    End Sub

    ''' <summary>
    ''' Leaves a 10-pixel margin on every side. For example, a client area of 800 by 600 gives a
    ''' control at (10,10) sized 780 by 580.
    ''' </summary>
    Private Sub SetSize()
        zGraph.Location = New System.Drawing.Point(10, 10)
        ' Leave a small margin around the outside of the control
        zGraph.Size = New Size(ClientRectangle.Width - 20, ClientRectangle.Height - 20)
        Me.Refresh()
    End Sub

#Region "Sales"


    ''' <summary>
    ''' Re-runs the listing with whatever the radios, pickers and combos hold now.
    ''' </summary>
    Private Sub btnSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSales.Click
        Display_Sales_Selection()
    End Sub

    ''' <summary>
    ''' All four range radios share this handler, so any change of choice re-applies which pickers
    ''' are enabled.
    ''' </summary>
    Private Sub SalesRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSalesBetween.CheckedChanged, rdoSalesGreater.CheckedChanged, rdoSalesLess.CheckedChanged, rdoSalesNone.CheckedChanged
        Set_Sales_Dates()
    End Sub

    ''' <summary>
    ''' Clearing the month keeps any year. Build_Sales_Month then sets the whole-year range, or,
    ''' with no year, just enables both pickers and selects Between.
    ''' </summary>
    Private Sub imgSalesMonthClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSalesMonthClear.Click
        ' The clear image takes no focus: the month list takes it, so that a picker left active does
        ' not take the dates the year sets for dates picked by hand.
        cboSalesMonth.Select()
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so
        ' Build_Sales_Month is called directly.
        cboSalesMonth.SelectedIndex = -1
        Build_Sales_Month()
    End Sub


    ''' <summary>
    ''' Maps the checked radio to the enabled pickers. Disabling a picker raises its EnabledChanged
    ''' handler, which clears the combos.
    ''' </summary>
    Public Sub Set_Sales_Dates()
        'Default values are as set.
        'More than date is either disabled (with value none) or value set by user.
        If rdoSalesGreater.Checked Then
            dtSalesLessThan.Enabled = False 'this will trigger the next subs.
            dtSalesMoreThan.Enabled = True
        ElseIf rdoSalesLess.Checked Then
            dtSalesLessThan.Enabled = True
            dtSalesMoreThan.Enabled = False
        ElseIf rdoSalesBetween.Checked Then
            dtSalesLessThan.Enabled = True
            dtSalesMoreThan.Enabled = True
        ElseIf rdoSalesNone.Checked Then
            dtSalesLessThan.Enabled = False 'this will trigger the next subs.
            dtSalesMoreThan.Enabled = False 'this will trigger the next subs.
            ' Cleared here as well, because a picker that is already disabled raises no
            ' EnabledChanged event.
            cboSalesYear.SelectedIndex = -1
            cboSalesMonth.SelectedIndex = -1
        End If
    End Sub

    ''' <summary>
    ''' Any range that no longer has both ends can't match a whole month or year, so the month and
    ''' year selection is dropped. A dialog over the window, which Mono shows by disabling the
    ''' window and so its pickers, leaves them as they are.
    ''' </summary>
    Private Sub dtSalesLessThan_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtSalesLessThan.EnabledChanged
        If dtSalesLessThan.Enabled = False And Me.Enabled Then
            cboSalesMonth.SelectedIndex = -1
            cboSalesYear.SelectedIndex = -1
        End If
    End Sub

    Private Sub dtSalesMoreThan_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtSalesMoreThan.EnabledChanged
        If dtSalesMoreThan.Enabled = False And Me.Enabled Then
            cboSalesMonth.SelectedIndex = -1
            cboSalesYear.SelectedIndex = -1
        End If
    End Sub


    ''' <summary>
    ''' A date picked by hand replaces the month or year period, so the combos are cleared to stop
    ''' them showing a period that no longer matches. Mono's DateTimePicker raises no CloseUp, so a
    ''' date that changes while its picker is the active control (picked from its calendar or typed)
    ''' counts as picked by hand; a month or year choice sets the pickers from its combo.
    ''' </summary>
    Private Sub SalesDates_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtSalesLessThan.CloseUp, dtSalesMoreThan.CloseUp, dtSalesLessThan.ValueChanged, dtSalesMoreThan.ValueChanged
        ' A picker value set by Build_Sales_Month changes while a combo is the active control, so
        ' this returns early and the month and year stay selected.
        If CType(sender, Control).GetContainerControl().ActiveControl IsNot sender Then Exit Sub
        cboSalesMonth.SelectedIndex = -1
        cboSalesYear.SelectedIndex = -1
    End Sub

    Private Sub cboSalesMonth_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSalesMonth.SelectionChangeCommitted
        ' SelectionChangeCommitted is raised only by a user's choice. The code elsewhere that
        ' clears this combo therefore does not loop back here.
        If cboSalesMonth.SelectedIndex > -1 Then
            'Check Year index.
            If cboSalesYear.SelectedIndex = -1 Then
                cboSalesYear.SelectedIndex = 0 'set to this year then!
            End If
            Build_Sales_Month()
        End If
    End Sub

    ''' <summary>
    ''' A year with no month selects the whole year; with a month, it selects that month within the
    ''' new year.
    ''' </summary>
    Private Sub cboSalesYear_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSalesYear.SelectionChangeCommitted
        If cboSalesYear.SelectedIndex > -1 Then
            Build_Sales_Month()
        End If
    End Sub

    ''' <summary>
    ''' Turns the combos into a Between range and refreshes the listing. For year index 1 and month
    ''' index 2, dMin is 1 March of intThisYear-1 at midnight. dMax starts at 1 March 23:59:59,
    ''' moves to 1 April 23:59:59 and ends at 31 March 23:59:59.
    ''' </summary>
    Private Sub Build_Sales_Month()
        'Find out what the best date range is for the month and year selected.
        Try
            Dim dMax As Date
            Dim dMin As Date
            If cboSalesYear.SelectedIndex > -1 And cboSalesMonth.SelectedIndex > -1 Then
                ' Checking Between raises the radio handler, which enables both pickers, so the
                ' EnabledChanged handlers do not clear the combos that are being read.
                rdoSalesBetween.Checked = True
                dMin = New Date(intThisYear - cboSalesYear.SelectedIndex, cboSalesMonth.SelectedIndex + 1, 1)
                dMax = New Date(intThisYear - cboSalesYear.SelectedIndex, cboSalesMonth.SelectedIndex + 1, 1, 23, 59, 59)
                dMax = dMax.AddMonths(1).AddDays(-1)
                ' The end values keep their time of day, and Get_Sales_Filter uses it while a year
                ' is selected.
                dtSalesMoreThan.Value = dMin
                dtSalesLessThan.Value = dMax

            ElseIf cboSalesYear.SelectedIndex > -1 And cboSalesMonth.SelectedIndex = -1 Then

                dMin = New Date(intThisYear - cboSalesYear.SelectedIndex, 1, 1)
                dMax = New Date(intThisYear - cboSalesYear.SelectedIndex, 1, 1)
                ' In the year-only case the range runs from 1 January to the last second of
                ' 31 December of the selected year.
                dMax = dMax.AddYears(1).AddSeconds(-1)
                dtSalesMoreThan.Value = dMin
                dtSalesLessThan.Value = dMax
            End If
            ' Enabling the pickers and checking Between again covers the case where Between was
            ' already checked, so no CheckedChanged event ran.
            dtSalesMoreThan.Enabled = True
            dtSalesLessThan.Enabled = True
            rdoSalesBetween.Checked = True

            Display_Sales_Selection()

        Catch ex As Exception
            ' The actual exception is discarded, and only a generic prompt is shown.
            MessageBox.Show("An error ocurred please try selecting your dates again", "Error setting Date Range", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the query from the current controls and binds it to the grid. The cursor is restored
    ''' in Finally on both success and error.
    ''' </summary>
    Private Sub Display_Sales_Selection()
        'Retrieves the selection parameters.
        Cursor = Cursors.WaitCursor
        Dim strSQL As String
        Try
            strSQL = Get_Sales_SQL()
            strSQL = Get_Sales_Filter(strSQL)
            ShowSales(strSQL)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Building Invoice Summaries", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Selects the report columns. The inner joins keep only clients that have invoices with a
    ''' matching payment term. The left join keeps clients with no title. Status is 'Due' when
    ''' plPaymentTermsPaid is 0 and 'Paid' otherwise.
    ''' </summary>
    Function Get_Sales_SQL() As String
        'Returns a SQl String for the elements that are needed for "any"...
        Dim strSQL As String = "SELECT tblInvoice.invInvoiceCreated_dt AS [Invoice Date], tblInvoice.invInvoicePaid_dt AS [Invoice Paid], tblInvoice.invInvoiceNumber AS [Invoice], tblClient.cliClientRef AS [Client Ref], tblClient.cliBusinessName AS [Business Name], [plTitleValue] & ' ' & [cliClientLastName] AS [Client Name], tblInvoice.invInvoiceSubTotal AS [SubTotal], tblInvoice.invVatTotal AS [VAT Amt], tblInvoice.invInvoiceDeliveryCharge AS [Delivery Charge], tblInvoice.invInvoiceTotal AS [Total], tblInvoice.invVATValue AS [VAT], IIf([plPaymentTermsPaid]=0,'Due','Paid') AS [Status]"
        strSQL &= " FROM plPaymentTerms INNER JOIN ((tblClient LEFT JOIN plTitle ON tblClient.cliTitleID = plTitle.plTitleId) INNER JOIN tblInvoice ON tblClient.cliClientID = tblInvoice.invClientID) ON plPaymentTerms.plPaymentTermsID = tblInvoice.invInvoiceTermsID"
        Return strSQL
    End Function

    ''' <summary>
    ''' Each condition is preceded by strWHERE, which is " WHERE " for the first and " AND " after
    ''' that. The invoice type condition is always added last, so the result always has a WHERE
    ''' clause. Dates are written as #MM/dd/yyyy# with the invariant culture, so day 5 of month 3
    ''' becomes #03/05/…# whatever the regional settings.
    ''' </summary>
    Private Function Get_Sales_Filter(ByVal strSQL As String) As String
        'Retrieves the selection parameters.
        Dim strWHERE As String = " WHERE "

        Dim intItem As Integer
        intItem = 0

        Dim sSql As String = strSQL
        Try
            If rdoSalesGreater.Checked Then
                ' One day is added and the comparison is strict, so only invoices created after
                ' the midnight that starts the day after the picked date match. Invoices from the
                ' picked day itself do not.
                sSql &= strWHERE & "(tblInvoice.invInvoiceCreated_dt > #" & dtSalesMoreThan.Value.AddDays(1).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"
                strWHERE = " AND "
            End If
            If rdoSalesLess.Checked Then
                ' Compares against midnight at the start of the picked day, so that day's invoices
                ' are left out.
                sSql &= strWHERE & "(tblInvoice.invInvoiceCreated_dt < #" & dtSalesLessThan.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"
                strWHERE = " AND "
            End If
            ' The start date is written without a time, so the range begins at midnight of the
            ' picked day, and Between includes both ends.
            If rdoSalesBetween.Checked Then
                ' A month or year keeps the end it set; a date picked by hand (the combos cleared) runs
                ' to the last second of its day.
                sSql &= strWHERE & "(tblInvoice.invInvoiceCreated_dt Between #" & dtSalesMoreThan.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# AND #" & dtSalesLessThan.Value.ToString(If(cboSalesYear.SelectedIndex > -1, "MM/dd/yyyy HH:mm:ss", "MM/dd/yyyy '23:59:59'"), System.Globalization.CultureInfo.InvariantCulture) & "#)"
                strWHERE = " AND "
            End If

            ' The paid filter is independent of the date radios and repeats the Status expression
            ' from the select list.
            If rdoSalesShowPaid.Checked Then
                sSql &= strWHERE & "((IIf([plPaymentTermsPaid]=0,'Due','Paid'))='Paid')"
                strWHERE = " AND "
            End If

            'Exclude quotes! 06/09/2010.
            sSql &= strWHERE & "(tblInvoice.invInvoiceTypeID = 1)"

        Catch ex As Exception
            ' After an error, the SQL built so far is still returned, and the caller runs it.
            MessageBox.Show(ex.Message, "Error Building SQL Filter", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return sSql
    End Function

    ''' <summary>
    ''' Rebuilds the query from the controls instead of reusing the grid's data, so a change made
    ''' since the last listing is reflected in the export.
    ''' </summary>
    Private Function SQL_Sales_Summary() As DataTable
        Dim dt As New DataTable
        Dim sSQL As String = Get_Sales_SQL()
        sSQL = Get_Sales_Filter(sSQL)
        dt = Create_DataTable(sSQL)

        Return dt
    End Function

    ''' <summary>
    ''' The grid is unbound first so that columns from the previous result are dropped before the
    ''' new table is bound.
    ''' </summary>
    Private Sub ShowSales(ByVal strSQL As String)
        'Get Invoice listing.
        dgvSaleResults.DataSource = Nothing
        dgvSaleResults.Refresh()
        Try
            Dim dt As DataTable = Create_DataTable(strSQL)
            dgvSaleResults.DataSource = dt
            'Hide ID.
            Dim I As Integer
            Dim strMyText As String
            ' Hides each column whose header gives "ID" from fncRight with a length of 2.
            For I = 0 To dgvSaleResults.Columns.Count - 1
                strMyText = fncRight(dgvSaleResults.Columns(I).HeaderText, 2)
                If strMyText = "ID" Then
                    dgvSaleResults.Columns(I).Visible = False
                End If
            Next

            dgvSaleResults.Refresh()
            lblMergeResults.Text = dgvMergeResults.RowCount & " Invoices Found"
            'Check results.
            If dgvSaleResults.RowCount > 0 Then
                btnSalesEmail.Enabled = True
                btnSalesSaveCSV.Enabled = True
                ' Over 100 rows, the wait label stays visible with a warning about how long the
                ' report can take.
                If dgvSaleResults.RowCount > 100 Then
                    lblSalesWait.Visible = True
                    lblSalesWait.Text = "You are Creating a report for more than 100 Records." & vbCrLf & "This process may take several minutes!"
                Else
                    lblSalesWait.Visible = False
                End If

            Else
                btnSalesEmail.Enabled = False
                btnSalesSaveCSV.Enabled = False
                lblSalesWait.Visible = False
                lblSalesWait.Text = " "
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Invoices", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSalesEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalesEmail.Click
        Send_Sales_Email()
    End Sub

    ''' <summary>
    ''' Needs a non-empty address. The CSV is written, and its comma-separated path list is split
    ''' into attachments. The MAPI popup then opens with the recipient and the subject and an empty
    ''' body.
    ''' </summary>
    Public Sub Send_Sales_Email()
        'List of attachments
        Dim FilesToAttach As String()
        'Save the Merge File temporarily
        If txtSalesEmail.Text <> "" Then
            Try
                'Save CSV.
                Dim strAttachments As String
                Dim P As Integer
                strAttachments = Generate_Sales_CSV()
                ' Exit Sub inside the Try still runs Finally, so the cursor is reset and the wait
                ' label is hidden.
                If strAttachments = "" Then Exit Sub
                FilesToAttach = strAttachments.Split(CChar(","))

                Cursor = Cursors.WaitCursor
                Show_Wait(True, "Generating Email...")

                ' Every file in the list is attached before the recipient is added and the popup
                ' is shown.
                Dim mm As New SendFileTo.MAPI()
                For P = 0 To UBound(FilesToAttach)
                    mm.AddAttachment(FilesToAttach(P))
                Next

                mm.AddRecipientTo(txtSalesEmail.Text)
                mm.SendMailPopup(txtSalesEmailSubject.Text, "")

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Generating Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                Cursor = Cursors.Default
                ' Hiding the label also removes any over-100-records warning that ShowSales put
                ' there.
                Show_Wait(False)
            End Try
        Else
            MessageBox.Show("No Email Address has been supplied.", "Email Address Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' An empty strWait keeps the label's current text and changes only whether it is shown.
    ''' </summary>
    Public Sub Show_Wait(ByVal blnShow As Boolean, Optional ByVal strWait As String = "")
        lblSalesWait.Visible = blnShow
        If strWait <> "" Then
            lblSalesWait.Text = strWait
        End If
    End Sub

    ''' <summary>
    ''' The Merge folder under CommonApplicationData is always created if it is missing, whatever
    ''' MergeLoc is. The result is whatever Create_CSV_Source returns.
    ''' </summary>
    Private Function Save_CSV(ByVal passDT As DataTable, ByVal MergeLoc As String) As Boolean
        'Ensure that merge folder exists.
        Dim di As New IO.DirectoryInfo(System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Merge\")
        If di.Exists Then
            'Folder path Exists.
        Else
            di.Create()
        End If

        If Create_CSV_Source(MergeLoc, passDT) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Writes the current report to sales_summary.csv in the Merge folder and returns its path. On
    ''' failure it returns an empty string, which Send_Sales_Email treats as a reason to stop.
    ''' </summary>
    Private Function Generate_Sales_CSV() As String
        Dim CSVname As String
        Dim dtb As New DataTable
        Dim strAttachments As String = ""
        Try
            dtb = SQL_Sales_Summary()
            CSVname = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Merge\sales_summary.csv"
            If Save_CSV(dtb, CSVname) Then
                If strAttachments.Length > 0 Then
                    strAttachments &= "," & CSVname
                Else
                    strAttachments &= CSVname
                End If
            End If
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Generating CSV", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Return strAttachments
    End Function


    ''' <summary>
    ''' Asks for a file name, starting from "VATSales-", then reruns the query and writes it there.
    ''' Cancelling the dialog writes nothing.
    ''' </summary>
    Private Sub btnSalesSaveCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalesSaveCSV.Click
        Dim dt As New DataTable
        'Save the Merge File temporarily
        Try
            sveFile.DefaultExt = "csv"
            sveFile.Filter = "CSV files (*.csv)|*.csv"
            sveFile.Title = "Saving the Invoice Summary File"
            sveFile.FileName = "VATSales-"
            Dim result As DialogResult = sveFile.ShowDialog()
            If result = Windows.Forms.DialogResult.OK Then
                Me.Cursor = Cursors.WaitCursor
                dt = SQL_Sales_Summary()
                If Create_CSV_Source(sveFile.FileName, dt) Then
                    MessageBox.Show("File Saved Successfully", "File Saved", MessageBoxButtons.OK)
                End If
                Me.Cursor = Cursors.Default
            End If
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Saving Sales CSV", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Shows how the sales report is meant to be used.
    ''' </summary>
    Private Sub imgSalesHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgSalesHelp.Click
        ToolTip1.Show("This is to create your vat sales for your accountant." & vbCrLf & "It will create an excel sheet showing your invoice sales i.e. net, vat & gross figures including invoice numbers, customers and dates of sales." & vbCrLf & "All by whichever date range you select..", imgSalesHelp)
    End Sub

#End Region

    ''' <summary>
    ''' Explains that the search fields accept partial values.
    ''' </summary>
    Private Sub imgHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelp.Click
        ToolTip1.Show("Enter any combination of one or more of the search fields..." & vbCrLf & vbCrLf & _
        "You can enter partial searches in any of the fields" & vbCrLf & _
        "(e.g smi instead of Smith; BD instead of BD19 1AA)", imgHelp)
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        do_Search()
    End Sub

    ''' <summary>
    ''' The invoice list and payment terms load before the login dialog. The form closes if the
    ''' login does not return OK. After a successful login, the tab headers are shrunk to 1 pixel so
    ''' pages are switched from code, then data, dates and regional settings are set up in order.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Do this here so as to speed up forms load and display.
        Me.QryMainInvoiceListTableAdapter.Fill(Me.CleanersmateDataSet.qryMainInvoiceList)
        Me.PlPaymentTermsTableAdapter.Fill(Me.CleanersmateDataSet.plPaymentTerms)
        'Cannot open Main until we've validated the user in login.
        Dim formLogin As New frmLogin()

        Try
            If formLogin.ShowDialog = Windows.Forms.DialogResult.OK Then
                Me.PlClientTypeTableAdapter.Fill(Me.CleanersmateDataSet.plClientType)
                Me.tabMain.Appearance = System.Windows.Forms.TabAppearance.Buttons
                Me.tabMain.SizeMode = System.Windows.Forms.TabSizeMode.[Fixed]
                Me.tabMain.ItemSize = New System.Drawing.Size(0, 1)
                Me.tabMain.Alignment = System.Windows.Forms.TabAlignment.Top
                Do_Load()
                Do_SearchClear()
                Get_User_Data()
                Build_Date_Lists()
                Check_Regional_Settings()
                Set_Regional()

            Else
                ' Closing from Load ends the form once the handler returns. The Finally block and
                ' the menu lines below still run.
                Me.Close()
            End If
        Catch exError As Exception
            'Startup error.
            MessageBox.Show(exError.ToString, "An error occurred Loading CleanersMate", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            'Make sure unloading is complete
            formLogin.Dispose()
        End Try

        'Force top menu to be seen.
        Me.strpClients.Visible = True
        Me.strpInvoices.Visible = True
        Me.strpQuotes.Visible = True
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Do_SearchClear()
    End Sub

    Private Sub stpClientNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpClientNew.Click
        Open_Client_Form(0, "")
    End Sub

    Private Sub lstSearchResults_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSearchResults.MouseDoubleClick
        Dim L As Integer

        Try
            ' The first selected item's text is read as the client ID. An empty selection or text
            ' that is not a number throws and is silently ignored.
            L = CInt(Me.lstSearchResults.SelectedItems(0).Text)
            Open_Client_Form(L, "")

        Catch ex As Exception
        End Try
    End Sub

    Private Sub tmrClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClock.Tick
        ' "g" gives the current culture's short date and short time.
        Me.strplblClock.Text = Date.Now.ToString("g")
    End Sub

    Private Sub stpClientEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stpClientEdit.Click
        'Open the Client record for editing.
        Try
            ' Cell 0 of the current row is taken as the client ID, and any conversion error is
            ' silently ignored.
            If TblClientDataGridView.RowCount > 0 Then
                Dim noClientID As Integer
                noClientID = Convert.ToInt32(TblClientDataGridView.CurrentRow.Cells(0).Value)
                Open_Client_Form(noClientID, "")
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' SelectedIndexChanged is also raised by changes made in code, so setting this combo to a
    ''' valid index starts a search, while -1 does not.
    ''' </summary>
    Private Sub cboTypeSearch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTypeSearch.SelectedIndexChanged

        If Me.cboTypeSearch.SelectedIndex > -1 Then
            Me.do_Search()
        End If
    End Sub

    Private Sub btnClearGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearGo.Click
        Do_GoToClear()
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Do_GoTo(sender)
    End Sub

    Private Sub imgHelpGoTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelpGoTo.Click
        ToolTip1.Show("Type a reference and click the Find button." & vbCrLf & "or..." & vbCrLf & "Press Enter (Return) after typing a reference," & vbCrLf & "to go straight to that record.", imgHelpGoTo)

    End Sub

    Private Sub TblClientDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblClientDataGridView.CellContentClick
        If TblClientDataGridView.RowCount > 0 And e.RowIndex > -1 Then
            ' Only a click in column 12 opens the client, while a double-click anywhere on a row
            ' does.
            If TblClientDataGridView.CurrentCell.ColumnIndex = 12 Then
                Try
                    Open_Client_Form(Convert.ToInt32(TblClientDataGridView.CurrentRow.Cells(0).Value), "")
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Error opening Client", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub

    Private Sub TblClientDataGridView_CellMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles TblClientDataGridView.CellMouseDoubleClick
        If TblClientDataGridView.RowCount > 0 And e.RowIndex > -1 Then
            Try
                Open_Client_Form(Convert.ToInt32(TblClientDataGridView.CurrentRow.Cells(0).Value), "")
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error opening Client", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

End Class
