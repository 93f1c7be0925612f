' Builds the invoice reports for the main form: it turns the year, month, date-range, category and
' VAT choices into Access SQL, runs the queries over OleDb, and passes the grouped totals to the
' graph routines and summary labels. Build_Report_Month and Set_Report_Dates keep the date
' pickers, the date-mode radio buttons and the year and month combos in step, and Prepare_Reports
' reads all of them when it builds its WHERE clauses. A year index counts back from intThisYear,
' and a month index counts from 0 for January. Category reports (client type, source, service) go
' through Create_Report_Type_Data, which sets one value for each lookup-list entry. Invoice-total
' reports are grouped by day or month and sent to the date or label chart helpers.
#Region "Imports"
Imports System.Data.OleDb
Imports System.Data.DBConcurrencyException
Imports System.Data.SqlClient
Imports System.Windows.Forms.SendKeys
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Scroll
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ImageListBoxControl
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraTab
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler.Reporting
Imports NullDateTimePicker
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Imports DevExpress.XtraRichEdit
Imports Word = Microsoft.Office.Interop.Word
Imports ZedGraph
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraPrintingLinks
Imports System.Web.Mail
Imports ClickOnce
Imports DevExpress.XtraRichEdit.Commands
#End Region
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Global Variables for Reports"

#End Region
#Region "Set Report Criteria Details"
    ''' <summary>
    ''' Fills the date pickers from the year and month combos and switches to Between mode. The
    ''' lower picker gets the first day of the period and the upper picker gets the first day of the
    ''' next period. For example, with year index 2 and month index 2, the range runs from 1 March
    ''' of intThisYear-2 to 1 April of intThisYear-2. With only a year chosen, the range runs from 1
    ''' January of that year to 1 January of the next.
    ''' </summary>
    Private Sub Build_Report_Month()

        ' Any exception, such as a year that DateTime rejects, is swallowed. The pickers are then
        ' left unchanged and the enable and Between steps below are skipped.
        Try
            If cboRepYear.SelectedIndex > -1 And cboRepMonth.SelectedIndex > -1 Then
                ' The two values are built the same way so that only the second one moves forward
                ' by a month or a year.
                Dim dateValue As New DateTime(intThisYear - cboRepYear.SelectedIndex, cboRepMonth.SelectedIndex + 1, 1)
                Dim dateValue2 As New DateTime(intThisYear - cboRepYear.SelectedIndex, cboRepMonth.SelectedIndex + 1, 1)
                dateValue2 = dateValue2.AddMonths(1)

                dtRepMoreThan.Value = dateValue
                dtRepLessThan.Value = dateValue2
            ElseIf cboRepYear.SelectedIndex > -1 And cboRepMonth.SelectedIndex = -1 Then
                Dim dateValue As New DateTime(intThisYear - cboRepYear.SelectedIndex, 1, 1)
                Dim dateValue2 As New DateTime(intThisYear - cboRepYear.SelectedIndex, 1, 1)
                dateValue2 = dateValue2.AddYears(1)

                dtRepMoreThan.Value = dateValue
                dtRepLessThan.Value = dateValue2
            End If

            ' These lines run even when no year is selected, so a month chosen on its own still
            ' forces Between mode without changing the pickers.
            dtRepMoreThan.Enabled = True
            dtRepLessThan.Enabled = True
            rdoRepBetween.Checked = True

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Enables only the pickers that the chosen date mode reads. Choosing None also clears the year
    ''' and month combos, so Prepare_Reports falls through to its custom-range branches instead of
    ''' the year or month ones.
    ''' </summary>
    Public Sub Set_Report_Dates()
        If rdoRepGreater.Checked Then
            dtRepLessThan.Enabled = False
            dtRepMoreThan.Enabled = True
        ElseIf rdoRepLess.Checked Then
            dtRepLessThan.Enabled = True
            dtRepMoreThan.Enabled = False
        ElseIf rdoRepBetween.Checked Then
            dtRepLessThan.Enabled = True
            dtRepMoreThan.Enabled = True
        ElseIf rdoRepNone.Checked Then
            dtRepLessThan.Enabled = False
            dtRepMoreThan.Enabled = False
            cboRepYear.SelectedIndex = -1
            cboRepMonth.SelectedIndex = -1
        End If
    End Sub

#End Region
#Region "Prepare Report Data"
    Private Sub Prepare_Reports()
        ' strSQL1 is the main grouped query. It stays empty unless a category or invoice-total
        ' option is chosen, and an empty value leads to the "No Options" message at the end.
        Dim strSQL1 As String = ""
        Dim strSQL2 As String
        ' strSQL4 is filled only for service reports. It holds a per-invoice VAT query that
        ' replaces the VAT total taken from detail lines.
        Dim strSQL4 As String = ""
        Dim strReportType As String = ""
        Dim strWHERE As String = ""
        Dim strAND_Paid As String
        Dim strAND_Archived As String = ""
        Dim intRecordCount As Integer
        ' Only the greater-than, less-than and custom-between branches set the period text. Year
        ' and month reports build their title from the combos instead.
        Dim strReportPeriod As Object = ""
        Dim strReportTitle As String = ""
        Dim strReportTotal As String = ""
        Dim strReportVATtotal As String = ""
        Dim strReportCategory As String = ""
        Dim tmpDate As New DateTime

        ' These are sums of the result table's TotalAmount and VATTotal columns. They are shown on
        ' the summary labels and used for the average per invoice.
        Dim decReportTotal, decReportVATTotal As Decimal

        strAND_Paid = ""
        ' The invoice count query gets the same period and archived source filters and, when Paid
        ' is chosen, the paid filter as well. It is used for the invoice count and the average.
        strSQL2 = "SELECT Count(repInvoiceTotals.invInvoiceID) AS CountOfinvInvoiceID"
        ' strSQL2 grows alongside strWHERE, so it always has the same date filter as the main
        ' query.
        strSQL2 += " FROM(repInvoiceTotals) "

        ' Hiding VAT sums the subtotal before VAT, and showing VAT sums the gross invoice total.
        ' Service reports overwrite this value with detail-line sums further down.
        If rdoRepVATHide.Checked = True Then
            strReportTotal = "Sum(repInvoiceTotals.invInvoiceSubTotal)"
        Else
            strReportTotal = "Sum(repInvoiceTotals.invInvoiceTotal)"
        End If


        If rdoRepGreater.Checked Then
            ' The comparison is against midnight at the start of the day after the chosen date.
            ' Picking the 10th gives "> #MM/11/yyyy#", so no invoice created on the 10th is
            ' counted. Access date literals need MM/dd/yyyy, which is why the invariant culture is
            ' used.
            strWHERE = "WHERE (repInvoiceTotals.invInvoiceCreated_dt > #" & dtRepMoreThan.Value.AddDays(1).ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"
            strSQL2 += strWHERE
            strReportPeriod = "where Invoice Date is Greater than " & dtRepMoreThan.Value.ToString("dd MM yyyy")
        End If

        If rdoRepLess.Checked Then
            ' The comparison is against midnight of the chosen date, so invoices on that date
            ' itself are excluded.
            strWHERE = "WHERE (repInvoiceTotals.invInvoiceCreated_dt < #" & dtRepLessThan.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"
            strSQL2 += strWHERE
            strReportPeriod = "where Invoice Date is Less than " & dtRepLessThan.Value.ToString("dd MM yyyy")
        End If

        If rdoRepBetween.Checked Then
            ' In Between mode the year and month combos take priority over the pickers and filter
            ' on the stored invYear and invMonth columns. For example, year index 1 and month
            ' index 4 give invYear = intThisYear-1 and invMonth = 5.
            If cboRepMonth.SelectedIndex > -1 Then
                strWHERE = "WHERE (repInvoiceTotals.invYear = " & intThisYear - cboRepYear.SelectedIndex & ") And (repInvoiceTotals.invMonth = " & cboRepMonth.SelectedIndex + 1 & ")"
                strSQL2 += strWHERE
            ElseIf cboRepYear.SelectedIndex > -1 Then
                strWHERE = "WHERE (repInvoiceTotals.invYear = " & intThisYear - cboRepYear.SelectedIndex & ")"
                strSQL2 += strWHERE
            Else
                ' Access Between includes both end dates; invoices carry the time they were made, so the
                ' end date runs to its last second.
                strWHERE = "WHERE (repInvoiceTotals.invInvoiceCreated_dt Between #" & dtRepMoreThan.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "# AND #" & dtRepLessThan.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & " 23:59:59#)"
                strSQL2 += strWHERE
                strReportPeriod = "where Invoice Date is Between " & dtRepMoreThan.Value.ToString("dd MM yyyy") & " and " & dtRepLessThan.Value.ToString("dd MM yyyy")
            End If
        End If

        'Calculate archived source is as appropriate
        If Not chkIncludeArchived.Checked Then
            strAND_Archived = " AND ((repInvoiceTotals.plSourceArchive)=No Or (repInvoiceTotals.plSourceArchive) Is Null)"
        End If

        ' With no dates, every invoice is reported. Any earlier strWHERE is replaced, but strSQL2
        ' has already had its earlier clause appended.
        If rdoRepNone.Checked Then
            strReportType = ""
            ' With no dates every invoice is reported, and the clauses appended after this one
            ' begin with AND.
            strWHERE = "WHERE (repInvoiceTotals.invInvoiceID Is Not Null)"
            strSQL2 += strWHERE
        End If
        strSQL2 += strAND_Archived

        ' The client type comes from tblClient through the invoice's client ID. Invoices whose
        ' client is missing from tblClient drop out of the inner join.
        If rdoRepClientType.Checked Then
            strReportCategory = "Client Type"
            If cboRepMonth.SelectedIndex > -1 Then
                strReportType = ""
                ' The year 2001 is only a carrier used to get the month name from "MMMM". The year
                ' shown in the title comes from the combo.
                tmpDate = New DateTime(2001, cboRepMonth.SelectedIndex + 1, 1)
                strReportTitle = "Invoice Totals by Client Type for " & tmpDate.ToString("MMMM") & " " & intThisYear - cboRepYear.SelectedIndex
            ElseIf cboRepYear.SelectedIndex > -1 Then
                strReportType = ""
                strReportTitle = "Invoice Totals by Client Type for " & intThisYear - cboRepYear.SelectedIndex
            Else
                strReportTitle = "Invoice Totals by Client Type " & strReportPeriod
            End If

            strSQL1 = "SELECT tblClient.cliClientTypeID AS IDField, " & strReportTotal & " AS TotalAmount," & _
            " Sum(repInvoiceTotals.invVatTotal) AS VATTotal" & _
            " FROM repInvoiceTotals INNER JOIN tblClient ON repInvoiceTotals.invClientID = tblClient.cliClientID " & _
            strWHERE & strAND_Archived & " GROUP BY tblClient.cliClientTypeID"

        End If

        If rdoRepInvSource.Checked Then
            strReportCategory = "Source"
            If cboRepMonth.SelectedIndex > -1 Then
                strReportType = ""
                tmpDate = New DateTime(2001, cboRepMonth.SelectedIndex + 1, 1)
                strReportTitle = "Invoice Totals by Source for " & tmpDate.ToString("MMMM") & " " & intThisYear - cboRepYear.SelectedIndex
            ElseIf cboRepYear.SelectedIndex > -1 Then
                strReportType = ""
                strReportTitle = "Invoice Totals by Source for " & intThisYear - cboRepYear.SelectedIndex
            Else
                strReportTitle = "Invoice Totals by Source " & strReportPeriod
            End If

            ' Source totals group directly on the invoice's source ID, so invoices with no source
            ' form their own group.
            strSQL1 = "SELECT  repInvoiceTotals.invInvoiceSourceID AS IDField, " & strReportTotal & " AS TotalAmount," & _
            " Sum(repInvoiceTotals.invVatTotal) AS VATTotal" & _
            " FROM repInvoiceTotals " & _
            strWHERE & strAND_Archived & " GROUP BY repInvoiceTotals.invInvoiceSourceID"
        End If


        ' Service totals are built from tblInvoiceDetails lines, so an invoice with several
        ' services adds to several groups.
        If rdoRepService.Checked Then
            strReportCategory = "Service"
            If rdoRepVATHide.Checked Then
                strReportTotal = "Sum(tblInvoiceDetails.detDetailsTotal)"
            Else
                ' With VAT shown, the line totals and line VAT are summed separately and then
                ' added together.
                strReportTotal = "(Sum(tblInvoiceDetails.detDetailsTotal) + Sum(tblInvoiceDetails.detDetailsVAT))"
            End If
            If cboRepMonth.SelectedIndex > -1 Then
                strReportType = ""
                tmpDate = New DateTime(2001, cboRepMonth.SelectedIndex + 1, 1)
                strReportTitle = "Service Totals by Service for " & tmpDate.ToString("MMMM") & " " & intThisYear - cboRepYear.SelectedIndex
            ElseIf cboRepYear.SelectedIndex > -1 Then
                strReportType = ""
                strReportTitle = "Service Totals by Service for " & intThisYear - cboRepYear.SelectedIndex
            Else
                strReportTitle = "Service Totals by Service " & strReportPeriod
            End If

            strSQL1 = "SELECT tblInvoiceDetails.detDetailsServiceID AS IDField, " & strReportTotal & " AS TotalAmount," & _
                    " Sum(tblInvoiceDetails.detDetailsVAT) AS VATTotal" & _
                    " FROM repInvoiceTotals INNER JOIN tblInvoiceDetails ON repInvoiceTotals.invInvoiceID = tblInvoiceDetails.detInvoiceID " & _
                    strWHERE & strAND_Archived & " GROUP BY tblInvoiceDetails.detDetailsServiceID"

            ' This query groups by invoice ID and so gives one invoice-level VAT figure per
            ' invoice. The sum of these figures later replaces the detail-line VAT on the summary
            ' label.
            strSQL4 = "SELECT  repInvoiceTotals.invInvoiceID AS IDField, Sum(repInvoiceTotals.invVatTotal) AS VATTotal" & _
                               " FROM repInvoiceTotals " & _
                               strWHERE & strAND_Archived & " GROUP BY repInvoiceTotals.invInvoiceID"

        End If

        'Calculate total invoice value
        If rdoRepInvoiceTotal.Checked Or rdoRepInvoiceTotalPaid.Checked Then

            ' The Paid filter applies only to the invoice-total reports and to the invoice count.
            ' Category reports ignore the Paid choice.
            If rdoRepInvoiceTotalPaid.Checked Then
                strAND_Paid = " AND ([Status]='Paid')"
                ' " (Paid) " is placed inside the title, for example "Invoice Totals (Paid) by Day
                ' for …".
                strReportVATtotal = " (Paid) "
                strSQL2 += strAND_Paid
            End If

            ' A chosen month gives one row per invDay. A chosen year alone gives one row per
            ' invMonth, and these rows become date points on the graph.
            If cboRepMonth.SelectedIndex > -1 Then
                strReportType = "Month"

                strSQL1 = "SELECT repInvoiceTotals.invDay, " & strReportTotal & " AS TotalAmount," & _
                    " Sum(repInvoiceTotals.invVatTotal) AS VATTotal" & _
                    " FROM repInvoiceTotals " & _
                        strWHERE & strAND_Archived & strAND_Paid & " GROUP BY repInvoiceTotals.invDay"

                tmpDate = New DateTime(2001, cboRepMonth.SelectedIndex + 1, 1)
                strReportTitle = "Invoice Totals" & strReportVATtotal & "by Day for " & tmpDate.ToString("MMMM") & " " & intThisYear - cboRepYear.SelectedIndex
            ElseIf cboRepYear.SelectedIndex > -1 Then
                strReportType = "Year"
                strSQL1 = "SELECT repInvoiceTotals.invMonth, " & strReportTotal & " AS TotalAmount," & _
                    " Sum(repInvoiceTotals.invVatTotal) AS VATTotal" & _
                    " FROM repInvoiceTotals " & _
                        strWHERE & strAND_Archived & strAND_Paid & " GROUP BY repInvoiceTotals.invMonth"

                strReportTitle = "Invoice Totals" & strReportVATtotal & "by Month for " & intThisYear - cboRepYear.SelectedIndex
            Else
                If rdoRepBetween.Checked Then
                    ' DateDiff with DateInterval.Month counts month boundaries crossed, not
                    ' elapsed time. From the 1st of January to the 20th of March gives 2, so the
                    ' range is grouped by day. From the 1st of January to the 1st of May gives 4,
                    ' so it is grouped by month.
                    If DateDiff(DateInterval.Month, dtRepMoreThan.Value, dtRepLessThan.Value, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) < 4 Then
                        strReportType = "CustomDay"
                    Else
                        strReportType = "CustomMonth"
                    End If
                ElseIf rdoRepGreater.Checked Then
                    ' Greater-than has no upper bound, so the span is measured from the lower date
                    ' to the current time.
                    If DateDiff(DateInterval.Month, dtRepMoreThan.Value, Date.Now, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) < 4 Then
                        strReportType = "CustomDay"
                    Else
                        strReportType = "CustomMonth"
                    End If
                ElseIf rdoRepLess.Checked Or rdoRepNone.Checked Then
                    ' Less-than and None have no lower bound, so they are always grouped by month.
                    strReportType = "CustomMonth"
                End If

                If strReportType = "CustomMonth" Then
                    ' Grouping on invYear and invMonth together with the formatted label keeps
                    ' months of different years apart, even when they share a label such as "Jan".
                    strSQL1 = "SELECT " & strReportTotal & " AS TotalAmount," & _
                    " Sum(repInvoiceTotals.invVatTotal) AS VATTotal, " & _
                    "Format([invInvoiceCreated_dt],'mmm yyyy') AS FormatDate FROM(repInvoiceTotals) " & strWHERE & strAND_Archived & strAND_Paid & " GROUP BY repInvoiceTotals.invYear, repInvoiceTotals.invMonth, " & _
                    "Format([invInvoiceCreated_dt],'mmm yyyy')"

                    strReportTitle = "Invoice Totals" & strReportVATtotal & strReportPeriod
                Else
                    ' Day grouping also includes year and month. This keeps the same day number in
                    ' different months apart, and the "dd mmm" label tells them apart on the axis.
                    strSQL1 = "SELECT " & strReportTotal & " AS TotalAmount," & _
                        " Sum(repInvoiceTotals.invVatTotal) AS VATTotal, " & _
                        "Format([invInvoiceCreated_dt],'dd mmm') AS FormatDate FROM(repInvoiceTotals) " & strWHERE & strAND_Archived & strAND_Paid & " GROUP BY repInvoiceTotals.invYear, repInvoiceTotals.invMonth, repInvoiceTotals.invDay, " & _
                        "Format([invInvoiceCreated_dt],'dd mmm')"

                    strReportTitle = "Invoice Totals" & strReportVATtotal & strReportPeriod
                End If
            End If
        End If


        'Only run command if report command has been generated 
        If strSQL1 <> "" Then
            'Create and open connection
            Dim cnnMailDB As New System.Data.OleDb.OleDbConnection(My.Settings.cleanersmateConnectionString)
            ' Both queries fill named tables in this one DataSet: "Results" always and
            ' "VATResults" for service reports.
            Dim dsMail As New DataSet
            Dim blnResult As Boolean = False


            'Open the database and insert record

            Try
                cnnMailDB.Open()

                Dim cmdGetReportResults As New OleDb.OleDbCommand(strSQL1, cnnMailDB)

                Dim objDataAdapterResults As New System.Data.OleDb.OleDbDataAdapter
                objDataAdapterResults.SelectCommand = cmdGetReportResults
                ' The connection is already open, so Fill uses it and leaves it open for the next
                ' commands.
                objDataAdapterResults.Fill(dsMail, "Results")


                If strSQL4 <> "" Then
                    Dim cmdGetReportVATResults As New OleDb.OleDbCommand(strSQL4, cnnMailDB)
                    Dim objDataAdapterVATResults As New System.Data.OleDb.OleDbDataAdapter
                    objDataAdapterVATResults.SelectCommand = cmdGetReportVATResults
                    objDataAdapterVATResults.Fill(dsMail, "VATResults")
                End If

                ' The flag is set once the result tables are filled. If the count query after it
                ' fails, the tables are still used and intRecordCount stays 0.
                blnResult = True


                Dim cmdInvoiceCount As New OleDbCommand(strSQL2, cnnMailDB)

                ' ExecuteScalar returns the single COUNT value for the filtered invoices.
                intRecordCount = CInt(cmdInvoiceCount.ExecuteScalar)

                cnnMailDB.Close()
                cnnMailDB.Dispose()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Selecting Report Results", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Try

            'Perform operations on populated dataset
            Dim dt As DataTable
            If blnResult Then
                dt = dsMail.Tables("Results")

                Dim ppl As New PointPairList()

                ' An empty result clears the summary, hides the graph and the summary group, and
                ' tells the user that nothing matched.
                If dt.Rows.Count > 0 Then

                    'Perform Chart Functions
                    If Not rdoRepInvoiceTotal.Checked And Not rdoRepInvoiceTotalPaid.Checked Then
                        ' Each category pairs the result rows with its lookup list. The list
                        ' supplies the labels, and the IDs are matched against IDField.
                        Select Case strReportCategory
                            Case "Client Type"
                                Create_Report_Type_Data(dt, PlClientTypeBindingSource, "plClientTypeID", "plClientTypeValue", strReportTitle, strReportCategory)
                            Case "Source"

                                ' The source list is filtered to agree with the archived option.
                                ' With archived excluded, archived sources get no column, just as
                                ' their invoices were excluded from the query.
                                If Not chkIncludeArchived.Checked Then
                                    PlInvoiceSourceBindingSource.Filter = "plSourceArchive=FALSE"
                                Else
                                    PlInvoiceSourceBindingSource.Filter = ""
                                End If

                                Create_Report_Type_Data(dt, PlInvoiceSourceBindingSource, "plSourceID", "plSourceValue", strReportTitle, strReportCategory)
                            Case "Service"
                                Create_Report_Type_Data(dt, PlServiceBindingSource, "plServiceID", "plServiceValue", strReportTitle, strReportCategory)
                        End Select
                    Else
                        ' These arrays hold one label and one value per result row. Only the
                        ' custom report types fill them.
                        Dim arrTotalAmount(1) As String
                        Dim arrDoubleTotalAMount(1) As Double
                        Dim intArrSize As Integer
                        Dim intCounter As Integer
                        Dim dblGraphXValue As Double
                        Dim dblGraphXValue2 As Double

                        'Create array to hold graph X value
                        intArrSize = dt.Rows.Count - 1
                        ReDim arrTotalAmount(intArrSize)
                        ReDim arrDoubleTotalAMount(intArrSize)

                        'Build string array of dates to plot
                        For intCounter = 0 To dt.Rows.Count - 1
                            ' Month and Year rows become XDate x-values built from the chosen year
                            ' plus the row's day or month. Custom rows keep the pre-formatted
                            ' label text instead.
                            Select Case strReportType
                                Case "Month"
                                    Dim dataValue As New XDate(intThisYear - cboRepYear.SelectedIndex, cboRepMonth.SelectedIndex + 1, CInt(utils.CheckDBNull(dt.Rows(intCounter)("invDay"), utils.enumObjectType.IntType)))
                                    dblGraphXValue = CType(dataValue, Double)
                                Case "Year"
                                    Dim dataValue As New XDate(intThisYear - cboRepYear.SelectedIndex, CInt(utils.CheckDBNull(dt.Rows(intCounter)("invMonth"), utils.enumObjectType.IntType)), 1)
                                    dblGraphXValue = CType(dataValue, Double)
                                Case "CustomMonth"
                                    arrTotalAmount(intCounter) = CStr(utils.CheckDBNull(dt.Rows(intCounter)("FormatDate"), utils.enumObjectType.StrType))
                                    arrDoubleTotalAMount(intCounter) = CDbl(utils.CheckDBNull(dt.Rows(intCounter)("TotalAmount"), utils.enumObjectType.IntType))
                                Case "CustomDay"
                                    arrTotalAmount(intCounter) = CStr(utils.CheckDBNull(dt.Rows(intCounter)("FormatDate"), utils.enumObjectType.StrType))
                                    arrDoubleTotalAMount(intCounter) = CDbl(utils.CheckDBNull(dt.Rows(intCounter)("TotalAmount"), utils.enumObjectType.IntType))
                            End Select

                            ' The total for the row is read again for the y-value of the point
                            ' list, whichever report type is chosen.
                            dblGraphXValue2 = CDbl(utils.CheckDBNull(dt.Rows(intCounter)("TotalAmount"), utils.enumObjectType.IntType))
                            ppl.Add(dblGraphXValue, dblGraphXValue2, 0)
                        Next

                        ' Custom reports are drawn from the label and value arrays on a fresh
                        ' pane. Month and Year reports pass the point list with their type.
                        If strReportType = "CustomMonth" Or strReportType = "CustomDay" Then

                            Set_New_Pane()
                            Get_Report_Data(arrDoubleTotalAMount, arrTotalAmount, strReportTitle, "Date")
                            arrTotalAmount = Nothing
                        Else
                            Get_Date_Report_Data(ppl, strReportType, strReportTitle)
                        End If
                    End If

                    grpRepSummary.Visible = True

                    ' Compute sums the whole result column. The value passes through ToString
                    ' before CDec converts it.
                    decReportTotal = CDec(dt.Compute("SUM(TotalAmount)", "").ToString)
                    decReportVATTotal = CDec(dt.Compute("SUM(VATTotal)", "").ToString)
                    lblReportTotal.Text = "Report Total:  " & FormatCurrency(decReportTotal, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

                    ' Invoice count and average are updated only when both the total and the count
                    ' are positive. Otherwise those labels keep whatever text they showed before.
                    If decReportTotal > 0 And intRecordCount > 0 Then
                        lblReportInvoices.Text = "Total Invoices:  " & intRecordCount.ToString
                        lblReportAverage.Text = "Job Average:  " & FormatCurrency(decReportTotal / intRecordCount, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                    End If

                    ' The VAT label is filled only while it is visible, so hidden-VAT layouts
                    ' never receive a VAT figure.
                    If lblReportVATTotal.Visible = True Then
                        lblReportVATTotal.Text = "Total VAT: " & FormatCurrency(decReportVATTotal, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

                        ' For service reports the VAT figure is taken from the per-invoice query.
                        ' For example, two detail lines with VAT of 2 and 3 on one invoice are
                        ' replaced by that invoice's own VAT total.
                        If strSQL4 <> "" Then
                            Dim dtv As DataTable = dsMail.Tables("VATResults")

                            If dtv.Rows.Count > 0 Then
                                decReportVATTotal = CDec(dtv.Compute("SUM(VATTotal)", "").ToString)
                                lblReportVATTotal.Text = "Total VAT: " & FormatCurrency(decReportVATTotal, 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                            End If
                        End If
                    End If

                Else
                    ' The invoice count label is not cleared here, because the summary group
                    ' holding these labels is hidden.
                    lblReportTotal.Text = ""
                    lblReportAverage.Text = ""
                    If lblReportVATTotal.Visible = True Then
                        lblReportVATTotal.Text = ""
                    End If
                    grpRepSummary.Visible = False
                    zGraph.Visible = False
                    MessageBox.Show("No results have been found for the criteria supplied.", "No Results", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
            'Set and release data table
            dt = Nothing
        Else
            MessageBox.Show("No Options have been selected", "Error - No Options", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

#End Region
#Region "Set Report Data - Type Info"
    ''' <summary>
    ''' Builds one chart column per item in the binding source, in the source's order. The label
    ''' comes from the ListValue field and the value from the result row whose IDField equals the
    ''' item's ListID, with 0 when no row matches. A row with IDField 0 then adds a trailing
    ''' "Unknown" column. Anything that throws is reported in a message box, and the chart is then
    ''' not drawn.
    ''' </summary>
    Private Sub Create_Report_Type_Data(ByVal dt As DataTable, ByVal bs As BindingSource, ByVal ListID As String, ByVal ListValue As String, ByVal Title As String, ByVal XLabel As String)
        ' A new pane is prepared before any data is gathered, so it is reset even if building the
        ' arrays fails.
        Set_New_Pane()
        Dim arrTotalAmount(1) As String
        Dim arrDoubleTotalAMount(1) As Double
        Dim intArrSize As Integer
        Dim intCounter As Integer
        Dim intColumnCounter As Integer
        Dim dblGraphXValue As Double

        Try
            'Create array to hold graph X value
            intArrSize = bs.Count - 1
            ReDim arrTotalAmount(intArrSize)
            ReDim arrDoubleTotalAMount(intArrSize)


            'Cycle through binding source and retrieve value
            For intColumnCounter = 0 To intArrSize
                ' The list item is used late-bound and indexed by field name, which needs Option
                ' Strict off.
                arrTotalAmount(intColumnCounter) = (CType(bs(intColumnCounter), Object)(ListValue)).ToString
                'Find Correct ID and Retrieve Value
                For intCounter = 0 To dt.Rows.Count - 1
                    dblGraphXValue = CDbl(utils.CheckDBNull(dt.Rows(intCounter)("IDField"), utils.enumObjectType.DblType))
                    ' The item's ID field is compared with the row's IDField through late binding.
                    If dblGraphXValue = CType(bs(intColumnCounter), Object)(ListID) Then
                        arrDoubleTotalAMount(intColumnCounter) = CDbl(utils.CheckDBNull(dt.Rows(intCounter)("TotalAmount"), utils.enumObjectType.IntType))
                        ' Setting the loop variable to its last value makes Next end the inner
                        ' loop. The zero from a non-matching row written earlier is therefore
                        ' never written over the matched total. For example, with rows with
                        ' IDField 3 and 5 and an item with ID 3, the total for 3 is stored and row
                        ' 5 is never checked.
                        intCounter = dt.Rows.Count - 1
                    Else
                        arrDoubleTotalAMount(intColumnCounter) = 0
                    End If
                    'End of Row Selection Check
                Next
            Next

            'find unknown x
            For intCounter = 0 To dt.Rows.Count - 1
                dblGraphXValue = CDbl(utils.CheckDBNull(dt.Rows(intCounter)("IDField"), utils.enumObjectType.DblType))
                ' IDField 0 stands for an invoice with no category. Only the first such row is
                ' used, because Exit For stops the search.
                If dblGraphXValue = 0 Then
                    'Add Column
                    ReDim Preserve arrDoubleTotalAMount(arrDoubleTotalAMount.Length)
                    ReDim Preserve arrTotalAmount(arrTotalAmount.Length)
                    arrTotalAmount(intArrSize + 1) = "Unknown"
                    arrDoubleTotalAMount(intArrSize + 1) = CDbl(utils.CheckDBNull(dt.Rows(intCounter)("TotalAmount"), utils.enumObjectType.IntType))
                    Exit For
                End If
            Next

            Get_Report_Data(arrDoubleTotalAMount, arrTotalAmount, Title, XLabel)


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating Type Report Data", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        ' Only the label array is released here. The numeric array goes out of scope when the
        ' method ends.
        arrTotalAmount = Nothing
    End Sub
#End Region
#Region "Graph Creation Code"
#End Region

End Class
