' Keeps the quote-lines grid's footer totals and bulk-discount rows in step with the quote's total
' area, and writes the quote and its lines to the database. Painting the footer matches the area
' against the discount tiers and adds or removes tagged summaries through AddBulkDiscount. The
' custom summary handler then turns those tags into totals, using two form fields as running sums.
' Saving numbers the quote, flattens the checked packages and plans into text boxes, writes bound
' values and updates the quote, then moves a new quote's lines to the database's ID and updates
' the lines.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Container
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmQuoteMaster
    Inherits System.Windows.Forms.Form

#Region "GLOBAL_VARIABLES"
#End Region

    ''' <summary>
    ''' Adds or removes a discount's footer summaries by name. Each tag is the comma-joined
    ''' "type,amount,name": type 1 totals the discount, 2 totals the amount to pay, and 100 and 200
    ''' are text labels on qitLocation. Adding is skipped for any column that already holds a
    ''' summary tagged with this name, so the repeated calls made from footer painting do not pile
    ''' up duplicates.
    ''' </summary>
    Public Sub AddBulkDiscount(ByVal Name As String, ByVal Amount As Double, ByVal Removing As Boolean)
        Dim ItemExists As Boolean = False
        Dim BulkDiscountItem As String = "1," & Amount & "," & Name
        Dim YouPayItem As String = "2," & Amount & "," & Name

        Try
            For Each BnData As DevExpress.XtraGrid.Views.BandedGrid.GridBand In grdvwQuoteLines.Bands
                If BnData.Tag <> Nothing Then
                    ' Only bands tagged below 3, or the band named bndData, are scanned, so a band
                    ' tagged 10 gets its labels only when it is bndData.
                    If (BnData.Tag < 3) Or BnData.Name = "bndData" Then

                        For Each Column As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn In BnData.Columns
                            For Each Summary As DevExpress.XtraGrid.GridColumnSummaryItem In Column.Summary
                                If Summary.Tag <> Nothing Then
                                    Dim InfoArray As String() = Summary.Tag.ToString().Split(",")
                                    ' Matching is on the third comma field of the tag, so a
                                    ' summary of any type with the same name counts as existing.
                                    If InfoArray(2) = Name Then

                                        ItemExists = True

                                        If ItemExists And Removing Then 'aready exists and remove it
                                            ' The collection is changed inside its own For Each,
                                            ' which is why the loop is left straight after; at
                                            ' most one matching summary per column goes per call.
                                            grdvwQuoteLines.Columns(Column.FieldName).Summary.Remove(Summary)
                                        End If
                                        Exit For
                                    End If
                                End If
                            Next
                            If ItemExists = False And Removing = False Then
                                ' Bands tagged 1 get a currency pair, the discount (type 1) and
                                ' the amount to pay (type 2), both given values by
                                ' grdvwQuoteLines_CustomSummaryCalculate.
                                If BnData.Tag = 1 Then
                                    Dim gridColumnSummaryItem_1 As New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, Column.FieldName, "{0:c2}")
                                    gridColumnSummaryItem_1.Tag = BulkDiscountItem
                                    grdvwQuoteLines.Columns(Column.FieldName).Summary.Add(gridColumnSummaryItem_1)

                                    gridColumnSummaryItem_1 = New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, Column.FieldName, "{0:c2}")
                                    gridColumnSummaryItem_1.Tag = YouPayItem
                                    grdvwQuoteLines.Columns(Column.FieldName).Summary.Add(gridColumnSummaryItem_1)
                                End If
                                If BnData.Tag = 10 And Column.FieldName = "qitLocation" Then
                                    ' Here the display format is the text itself, so the footer
                                    ' shows the discount name and "You Pay" beside the totals; no
                                    ' value is computed for types 100 and 200.
                                    Dim gridColumnSummaryItem_1 As New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, Column.FieldName, Name)
                                    gridColumnSummaryItem_1.Tag = "100," & Amount & "," & Name
                                    grdvwQuoteLines.Columns(Column.FieldName).Summary.Add(gridColumnSummaryItem_1)

                                    gridColumnSummaryItem_1 = New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Custom, Column.FieldName, "You Pay")
                                    gridColumnSummaryItem_1.Tag = "200," & Amount & "," & Name
                                    grdvwQuoteLines.Columns(Column.FieldName).Summary.Add(gridColumnSummaryItem_1)
                                End If
                            End If
                            ' Reset for each column so that one column's match does not stop the
                            ' summaries being added to the next.
                            ItemExists = False
                        Next
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Adding Bulk Discounts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub imgRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgRefresh.Click
        Get_Client_Data(True)
    End Sub

    Private Sub imgHelpGoTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelpGoTo.Click
        Me.ToolTip1.Show("You can edit the lines in this box." & vbCrLf & "The address shown here is what appears on your invoice/quote.", rtxtClient)
    End Sub

    Private Sub grdvwQuoteLines_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles grdvwQuoteLines.InitNewRow
        ' New lines take the current quote's ID; for an unsaved quote, Set_Saved_Quote_ID later
        ' moves them to the ID the database gives.
        Me.grdvwQuoteLines.SetRowCellValue(e.RowHandle, "qitQuoteID", Me.passQuoteID)
    End Sub

    ''' <summary>
    ''' Loads the items of a maintenance plan and looks for a matching "Package&lt;ID&gt;" column in
    ''' bndPackages. Each item's scan overwrites blnExists, so the result reflects the last item
    ''' read: with items for packages 3 and 5 and only Package3 shown, it returns False. A plan with
    ''' no items gives False.
    ''' </summary>
    Function CheckPackageExists(ByVal MaintID As Integer) As Boolean
        Dim dt As New DataTable
        Dim row As DataRow
        Dim sField As String = ""
        Dim blnExists As Boolean = False

        Try
            Dim strConn As String = My.Settings.cleanersmateConnectionString
            Dim strSQL As String = "SELECT * FROM tblMaintenanceItem WHERE tblMaintenanceItemMaintenanceID = " & MaintID
            Dim objDataAdapter As OleDbDataAdapter = New OleDbDataAdapter(strSQL, strConn)

            objDataAdapter.Fill(dt)
            For Each row In dt.Rows
                sField = "Package" & row("tblMaintenanceItemPackageID").ToString
                For Each col As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn In bndPackages.Columns
                    If col.FieldName = sField Then
                        blnExists = True
                        Exit For
                    Else
                        blnExists = False
                    End If
                Next
            Next

            objDataAdapter.Dispose()
            strConn = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Checking Package Exists", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return blnExists
    End Function

    ''' <summary>
    ''' Gives a quote its number once, while it has no sequence number; a quote that has one keeps
    ''' both numbers on later saves. With a start number of 1000 and a next sequence of 7 the quote
    ''' number is 1007; with a start of 0 or less it is just 7.
    ''' </summary>
    Public Sub Set_Invoice_Number()
        'we leave the invoice seqence number
        If QuoSeqQuoTextBox.Text = "" Then
            Dim intStartNum As Integer = utils.Get_Settings_Int_Value("tblSetQuoStartNum")
            Dim intNextSeq As Integer
            If QuoSeqQuoTextBox.Text = "" Then
                intNextSeq = utils.GetNextSequenceNumber(2) 'Get the new next Sequence Number
                QuoSeqQuoTextBox.Text = intNextSeq
            Else
                intNextSeq = Convert.ToInt32(QuoSeqQuoTextBox.Text)
            End If

            If intStartNum > 0 Then
                QuoQuoteNumberTextBox.Text = (intStartNum + Convert.ToInt32(QuoSeqQuoTextBox.Text)).ToString
            Else
                QuoQuoteNumberTextBox.Text = Convert.ToInt32(QuoSeqQuoTextBox.Text).ToString
            End If
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' On failure Save_Quote has already shown the error and the form stays open for another
        ' try.
        If Save_Quote() Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Order matters: the quote row must be in the database before Set_Saved_Quote_ID reads its ID,
    ''' and the lines are updated only after they point at that ID. The selection text boxes are
    ''' filled before the bindings are written. Returns False after showing the error; a failure
    ''' after the quote update leaves the quote saved and its lines not.
    ''' </summary>
    Function Save_Quote() As Boolean
        Try
            Call Set_Invoice_Number()
            Save_Selections(chkdPackages, QuoPackagesTextBox, "tblPackageID")
            Save_Selections(chkdMaintenancePlans, QuoMaintPlansTextBox, "tblMaintenanceID")

            Me.Validate()
            ' Boxes filled in code were not validated, and Mono's EndEdit writes only validated ones.
            For Each quoteBinding As Binding In Me.TblQuoteBindingSource.CurrencyManager.Bindings : quoteBinding.WriteValue() : Next
            Me.TblQuoteBindingSource.EndEdit()
            Me.TblQuoteTableAdapter.Update(Me.CleanersmateDataSet.tblQuote)
            Me.TblQuoteItemBindingSource.EndEdit()
            ' Only the first save of a new quote needs this, because Set_Saved_Quote_ID clears
            ' newQuote.
            If newQuote Then Set_Saved_Quote_ID()
            Me.TblQuoteItemTableAdapter.Update(Me.CleanersmateDataSet.tblQuoteItem)

            Return True
        Catch ex As Exception
            MessageBox.Show(Err.Number & " - Error Occurred during save of Quote - " & ex.Message, "Save Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' A new quote and its lines carry the ID the dataset gave it, which need not be the one the
    ''' database gave the saved quote: both are pointed at the saved quote's ID.
    ''' </summary>
    Sub Set_Saved_Quote_ID()
        Using cnn As New OleDbConnection(My.Settings.cleanersmateConnectionString)
            cnn.Open()
            ' The client's highest quote ID is taken as the one just inserted. With no matching
            ' quote ExecuteScalar gives DBNull, CInt throws, and Save_Quote reports it.
            Dim cmd As New OleDbCommand("SELECT MAX(quoQuoteID) FROM tblQuote WHERE quoClientID = ?", cnn)
            cmd.Parameters.AddWithValue("?", passClientID)
            Dim savedID As Integer = CInt(cmd.ExecuteScalar())
            ' Selected with the old passQuoteID, which must still hold the dataset's ID here. Say
            ' the dataset gave 12 and the database 57: every line with qitQuoteID 12 becomes 57
            ' and is inserted with it by the item update.
            For Each drowItem As DataRow In Me.CleanersmateDataSet.tblQuoteItem.Select("qitQuoteID = " & passQuoteID)
                drowItem("qitQuoteID") = savedID
            Next
            Dim drowQuote As DataRow = CType(TblQuoteBindingSource.Current, DataRowView).Row
            drowQuote("quoQuoteID") = savedID
            ' Accepting the change marks the quote row unchanged, so the new key is not sent back
            ' as an edit by a later Update.
            drowQuote.AcceptChanges()
            passQuoteID = savedID
            ' The filter has to follow the new ID, or the lines just moved would drop out of the
            ' grid.
            TblQuoteItemBindingSource.Filter = "qitQuoteID = " & CStr(passQuoteID)
            newQuote = False
        End Using
    End Sub

    ''' <summary>
    ''' Writes the IDs of the checked items into txtBox as a comma list in list order: checked 3 and
    ''' 8 give "3,8", and none gives an empty box. Each item is cast to DataRowView and read through
    ''' IDField; indeterminate items are left out.
    ''' </summary>
    Sub Save_Selections(ByVal chkList As DevExpress.XtraEditors.CheckedListBoxControl, ByVal txtBox As System.Windows.Forms.TextBox, ByVal IDField As String)
        Dim sCheckedItems As String = ""
        Dim ii As Integer
        Dim iPos As Integer

        For ii = 0 To chkList.ItemCount - 1
            Dim drv As System.Data.DataRowView
            drv = DirectCast(chkList.GetItem(ii), System.Data.DataRowView)

            iPos = CInt(drv(IDField))

            If chkList.GetItemCheckState(ii) = System.Windows.Forms.CheckState.Checked Then
                'save the selection
                sCheckedItems = sCheckedItems & iPos.ToString & ","
            End If
        Next ii

        If sCheckedItems = "" Then
            txtBox.Text = ""
        Else
            txtBox.Text = sCheckedItems.Remove(sCheckedItems.Length - 1)
        End If
    End Sub

    ''' <summary>
    ''' Tagged summaries go through Start, Calculate once per row, then Finalize. BulkDiscount and
    ''' YouPay are form fields used as running totals, cleared at Start so each pass begins from
    ''' nothing.
    ''' </summary>
    Private Sub grdvwQuoteLines_CustomSummaryCalculate(ByVal sender As Object, ByVal e As DevExpress.Data.CustomSummaryEventArgs) Handles grdvwQuoteLines.CustomSummaryCalculate
        If e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Start Then
            Me.BulkDiscount = Nothing
            Me.YouPay = Nothing
        End If

        If e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Calculate Then
            Try
                ' Summaries without a tag yield an empty string and are ignored.
                Dim sValue As String = utils.CheckDBNull(CType(e.Item, DevExpress.XtraGrid.GridSummaryItem).Tag, utils.enumObjectType.StrType)
                If sValue <> "" Then
                    Dim arrStringArray As String() = sValue.Split(",")
                    Dim intPercentage As Double = Convert.ToDouble(arrStringArray(1))
                    Dim intType As Integer = Convert.ToUInt32(arrStringArray(0))
                    Dim strDesc As String = Convert.ToString(arrStringArray(2))
                    Select Case intType
                        Case 1
                            ' With a line value of 200 and 10 percent, this adds 20 to the
                            ' discount.
                            Me.BulkDiscount += Convert.ToDecimal(e.FieldValue) * intPercentage / 100
                        Case 2
                            ' The same line adds 180 to the amount to pay, its value less its
                            ' discount.
                            Me.YouPay += Convert.ToDecimal(e.FieldValue) - (Convert.ToDecimal(e.FieldValue) * intPercentage / 100)
                        Case 100
                            'this field is just the text field
                    End Select
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Displaying Calculating Summary Values", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

        If e.SummaryProcess = DevExpress.Data.CustomSummaryProcess.Finalize Then
            Try
                Dim sValue As String = utils.CheckDBNull(CType(e.Item, DevExpress.XtraGrid.GridSummaryItem).Tag, utils.enumObjectType.StrType)
                If sValue <> "" Then
                    Dim arrStringArray As String() = sValue.Split(",")
                    Dim intType As Object = Convert.ToUInt32(arrStringArray(0))
                    Dim strDesc As Object = Convert.ToString(arrStringArray(2))

                    ' Types 100 and 200 get no total, so their footer shows only the format text.
                    ' Errors in this step are dropped without a message.
                    Select Case intType
                        Case 1

                            e.TotalValue = Me.BulkDiscount
                        Case 2

                            e.TotalValue = Me.YouPay
                        Case 100
                            'this field is just the text field
                    End Select
                End If
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs as each footer cell paints. On the total area cell, when QuoteFeaturesID is 1 or 2, the
    ''' area is checked against every bulk discount tier. Tiers whose range holds it get their
    ''' summaries added and are recorded in ftrTable; the rest are removed from both. So painting
    ''' also changes which summaries exist.
    ''' </summary>
    Private Sub grdvwQuoteLines_CustomDrawFooterCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.FooterCellCustomDrawEventArgs) Handles grdvwQuoteLines.CustomDrawFooterCell
        Dim Area As Decimal = Decimal.Zero
        Dim Percent As Double
        Try
            If QuoteFeaturesID = 1 Or QuoteFeaturesID = 2 Then
                If e.Column.FieldName = "calcTotalArea" Then
                    ' The area is read from the cell's displayed text; text that does not parse as
                    ' a number throws and is reported below.
                    Area = Decimal.Parse(e.Info.DisplayText)
                    ' A zero or negative area skips the tier check, so summaries added earlier
                    ' stay in place.
                    If Area > Decimal.Zero Then
                        Dim discountID As Integer
                        Dim MoreThan As Integer = 0
                        Dim LessThan As Integer = 0
                        For Each r As System.Data.DataRow In BulkDiscount_DT.Rows
                            discountID = utils.CheckDBNull(r("tblBulkDiscountID"), utils.enumObjectType.IntType)
                            MoreThan = utils.CheckDBNull(r("tblBulkDiscountMore"), utils.enumObjectType.IntType)
                            LessThan = utils.CheckDBNull(r("tblBulkDiscountLess"), utils.enumObjectType.IntType)
                            Percent = utils.CheckDBNull(r("tblBulkDiscountAmt"), utils.enumObjectType.DblType)
                            Dim DisName As String = utils.CheckDBNull(r("tblBulkDiscountName"), utils.enumObjectType.StrType)
                            ' Both bounds are inclusive: an area of 150 falls in a 100–150 tier
                            ' and also in a 150–300 tier, so both are applied.
                            If Area >= MoreThan And Area <= LessThan Then
                                AddBulkDiscount(DisName, Percent, False)
                                If Not ftrTable.ContainsKey(discountID) Then
                                    ftrTable.Add(discountID, DisName)
                                End If
                            Else
                                AddBulkDiscount(DisName, Percent, True)
                                If ftrTable.ContainsKey(discountID) Then
                                    ftrTable.Remove(discountID)
                                End If
                            End If
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Checking Bulk Discounts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Try
            ' Colours the cell by the summaries it holds: discount cells use BackColor2 and
            ' amount-to-pay cells use Honeydew. Each tagged summary sets e.Handled in turn, so the
            ' last one in the column decides whether default painting also runs. Errors here are
            ' swallowed.
            For Each gridColumnSummaryItem As DevExpress.XtraGrid.GridColumnSummaryItem In e.Column.Summary
                If gridColumnSummaryItem.Tag <> Nothing Then
                    Dim InfoArray As String() = gridColumnSummaryItem.Tag.ToString().Split(",")
                    Dim intType As Object = Convert.ToUInt32(InfoArray(0))

                    Select Case intType
                        Case 1
                            Dim Handle As Boolean = e.Handled
                            e.Handled = True
                            e.Appearance.BackColor = e.Appearance.BackColor2
                            e.Appearance.DrawBackground(e.Cache, e.Bounds)
                            e.Appearance.DrawString(e.Cache, e.Info.DisplayText, e.Bounds)
                        Case 2
                            Dim Handle As Boolean = e.Handled
                            e.Handled = True
                            e.Appearance.BackColor = Color.Honeydew
                            e.Appearance.DrawBackground(e.Cache, e.Bounds)
                            e.Appearance.DrawString(e.Cache, e.Info.DisplayText, e.Bounds)
                        Case Else
                            e.Handled = False
                    End Select
                End If
            Next
        Catch ex As Exception
        End Try

        'this is for the text field
        Try
            ' Label cells are drawn 100 pixels wider so the discount name and "You Pay" text can
            ' run past the column's width.
            If e.Column.FieldName = "qitLocation" Then
                Dim Handle As Boolean = e.Handled
                e.Handled = True
                Dim rect As System.Drawing.Rectangle = e.Bounds
                rect.Width += 100
                e.Appearance.BackColor = e.Appearance.BackColor2
                e.Appearance.DrawBackground(e.Cache, rect)
                e.Appearance.DrawString(e.Cache, e.Info.DisplayText, rect)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnDeleteRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteRow.Click
        ' Deleted lines leave the database only when Save_Quote runs the item adapter's Update.
        Me.grdvwQuoteLines.DeleteSelectedRows()
    End Sub

    ''' <summary>
    ''' Reapplies every package on each check: checked items call AddPackageColumns with False,
    ''' unchecked ones with True, and indeterminate ones are skipped. The columns are then refitted
    ''' and the layout refreshed.
    ''' </summary>
    Private Sub chkdPackages_ItemCheck(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles chkdPackages.ItemCheck
        Try
            Dim ii As Integer
            Dim iPos As Integer
            For ii = 0 To chkdPackages.ItemCount - 1
                Dim drv As System.Data.DataRowView
                drv = DirectCast(chkdPackages.GetItem(ii), System.Data.DataRowView)

                iPos = CInt(drv("tblPackageID"))

                If chkdPackages.GetItemCheckState(ii) = System.Windows.Forms.CheckState.Checked Then
                    AddPackageColumns(iPos, False)
                ElseIf chkdPackages.GetItemCheckState(ii) = System.Windows.Forms.CheckState.Unchecked Then
                    AddPackageColumns(iPos, True)
                End If
            Next ii

            Me.grdvwQuoteLines.BestFitColumns()
            Me.grdvwQuoteLines.LayoutChanged()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Applying Packages", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
