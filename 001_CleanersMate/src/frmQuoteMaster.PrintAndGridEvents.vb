' Event handlers for the quote form's banded grid. Checking or unchecking a maintenance plan adds
' or removes a band named after that plan. Printing saves the quote, stores the footer summary
' tags in globals, hides bands, columns and flagged rows, and shows the grid inside a report
' preview; the Finally block then undoes those changes. Unbound price and percentage columns are
' looked up from the package item lookup and the location table. Two toggle buttons keep their
' state in Tag, as 1 or 2.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.Utils

Partial Public Class frmQuoteMaster
    Inherits System.Windows.Forms.Form

#Region "Page Property Variables"

#End Region

    ''' <summary>
    ''' Walks every item in the plan list rather than only the one that changed, so the grid's plan
    ''' bands are brought into line with all check states on each check event.
    ''' </summary>
    Private Sub chkdMaintenancePlans_ItemCheck(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles chkdMaintenancePlans.ItemCheck
        Dim intIndex As Integer
        Dim intMaintenanceID As Integer
        Dim strMaintenanceName As String
        Dim band As DevExpress.XtraGrid.Views.BandedGrid.GridBand
        Dim drvPlan As DataRowView
        Try
            For intIndex = 0 To chkdMaintenancePlans.ItemCount - 1
                drvPlan = CType(chkdMaintenancePlans.GetItem(intIndex), DataRowView)
                intMaintenanceID = CInt(drvPlan("tblMaintenanceID"))
                strMaintenanceName = CStr(drvPlan("tblMaintenanceName"))
                ' Bands are found by the plan's name, so that name is what ties a checked item to
                ' its band.
                band = grdvwQuoteLines.Bands(strMaintenanceName)
                ' Checked with no band: add one. If AddMaintenanceBand returns False, the item is
                ' unchecked again so the list does not show a plan that has no band. Checked with
                ' a band, or unchecked with none, needs no action.
                If band Is Nothing And chkdMaintenancePlans.GetItemCheckState(intIndex) = CheckState.Checked Then
                    If Not AddMaintenanceBand(band, intMaintenanceID, strMaintenanceName) Then
                        MessageBox.Show("The Package associated with this Maintenance Plan has not yet been added to the grid", "Unable to add Maintenance Plan")
                        chkdMaintenancePlans.SetItemCheckState(intIndex, CheckState.Unchecked)
                    End If
                ElseIf Not band Is Nothing And chkdMaintenancePlans.GetItemCheckState(intIndex) = CheckState.Unchecked Then
                    ' Unchecked but the band still exists, so the plan's band is removed from the
                    ' grid.
                    grdvwQuoteLines.Bands.Remove(band)
                End If
                strMaintenanceName = ""
                intMaintenanceID = 0
            Next
            ' Widths are recalculated because adding or removing bands changes which columns are
            ' shown.
            grdvwQuoteLines.BestFitColumns()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating Maintenance Plans", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "Print, if statement is for hiding the hide dimensions of a pool (width, length, steps, begin height, end height). Else is for bringing those columns back into visibility"
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try

            'Save the Quote to the Database
            If Not Save_Quote() Then Exit Sub

            Dim CurCol As Integer = 0
            Dim FooterTagList As String = ""
            Dim intBaseColIndex As Integer = 0
            Dim tempstr As String = ""
            Dim strArrayStr() As String

            Dim gridSummary As GridColumnSummaryItem
            ' The number of summary items on the qitLocation footer is stored below as
            ' gblgrdFooterCount, next to the tag list built from the same collection.
            CurCol = grdvwQuoteLines.Columns("qitLocation").SummaryItem.Collection.Count

            'Build a string that contains the Tags for each summary item.
            For Each gridSummary In grdvwQuoteLines.Columns("qitLocation").SummaryItem.Collection
                ' Each summary Tag is a comma-separated string. If its first field is "200", "You
                ' Pay" is added with no comma after it. Otherwise the third field and a comma are
                ' added, so "100,a,Subtotal" adds "Subtotal,". Non-200 tags need at least three
                ' fields, or the index throws into the Catch below.
                tempstr = CheckDBNull(gridSummary.Tag, enumObjectType.StrType)
                strArrayStr = tempstr.Split(",")
                If Convert.ToString(strArrayStr(0)) = "200" Then
                    FooterTagList &= "You Pay"
                Else
                    FooterTagList &= Convert.ToString(strArrayStr(2)) & ","
                End If
            Next gridSummary

            'Store the list of tags and number of summary items in a global variable to be used to print a summary at the 
            'bottom of the report.
            gblgrdFooterTags = FooterTagList
            gblgrdFooterCount = CurCol

            ' Hidden only for the printout; the Finally block shows the band again.
            grdvwQuoteLines.Bands("bndHide").Visible = False

            ' Dimension columns are hidden only when the box is checked. The Finally block
            ' restores them under the same check.
            If chkHideDimensions.Checked Then
                ShowHideColumns(False, QuoteFeaturesID)
            End If


            ' Rows flagged qitHidePrint are left out of the printed grid. The Finally block clears
            ' this filter and resets btnHideRows to its first state to match.
            grdvwQuoteLines.ActiveFilterString = "[qitHidePrint] = FALSE"

            Using frm As New repQuoteMaster
                ' Limits the report's own data to the quote that Save_Quote has just stored.
                frm.FilterString = "quoQuoteID = " & Convert.ToString(passQuoteID)
                frm.lblHeader.Text = lblHeader.Text
                'Position the gridControl left corner from the parent left corner, having Position things this way saves space on the paper
                'Position the gridControl top corner from the parent top corner, having Position things this way saves space on the paper
                'Setting the width of the gridcontrol as the same as the width of the report, otherwise report gets a horizontal scrollbar
                'Setting the height of the gridcontrol or the gridcontrol would be big as a panel of the form
                frm.AddWinControl(Me.grdQuotes, New Point(0, 0), New Size(970, 200))
                Using rpt As New DevExpress.XtraReports.UI.ReportPrintTool(frm)
                    ' The pages are built before the preview opens. The preview's size and zoom
                    ' are fixed, and SaveState is off so the window does not keep a size from an
                    ' earlier session.
                    rpt.Report.CreateDocument(False)
                    rpt.PreviewForm.Width = 930
                    rpt.PreviewForm.Height = 720
                    rpt.PreviewForm.SaveState = False
                    rpt.PreviewForm.PrintControl.Zoom = 0.85F
                    ' The dialog is modal, so the restore steps in Finally wait until the preview
                    ' is closed. Both Using blocks then dispose the report and the print tool.
                    rpt.ShowPreviewDialog()
                End Using
            End Using

            ' Exit Sub inside Try still runs Finally. This also applies to the earlier exit when
            ' Save_Quote fails, so the restore steps run even when nothing was hidden.
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Printing Quote", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Puts the grid back to its on-screen state whether printing succeeded, failed or
            ' never started.
            grdvwQuoteLines.Bands("bndHide").Visible = True

            grdvwQuoteLines.Columns("qitHidePrint").ClearFilter()
            btnHideRows.Tag = 1
            btnHideRows.Text = "Hide Selected Rows"
            btnHideRows.LookAndFeel.UseDefaultLookAndFeel = True
            grdvwQuoteLines.Columns("qitHidePrint").ClearFilter()

            If chkHideDimensions.Checked Then
                ShowHideColumns(True, QuoteFeaturesID)
            End If
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Supplies values for the unbound calc columns one cell at a time. e.ListSourceRowIndex is
    ''' changed to a row handle to read that row's other cells.
    ''' </summary>
    Private Sub grdvwQuoteLines_CustomUnboundColumnData(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles grdvwQuoteLines.CustomUnboundColumnData
        Try
            Dim curPrice As Decimal

            If e.Column.FieldName = "calcItemPrice" Or e.Column.FieldName = "calcBasesPrice" Or _
                e.Column.FieldName = "calcPlacesPrice" Or e.Column.FieldName = "calcBacksPrice" Then
                ' Finds the package item row whose key matches this quote line's qitPackageItemID.
                ' Each of the four price columns reads its own field from that row: for example,
                ' calcBasesPrice reads plPackageItemBase. If no item matches, the price is 0.
                Dim pk As Object = repLkpItem.GetDataSourceRowByKeyValue(grdvwQuoteLines.GetRowCellValue(grdvwQuoteLines.GetRowHandle(e.ListSourceRowIndex), "qitPackageItemID"))
                Select Case e.Column.FieldName
                    Case "calcItemPrice"
                        If pk IsNot Nothing Then
                            ' The field is read as text and then converted. An empty value makes
                            ' CDec throw, and the error is shown by the Catch.
                            curPrice = CDec((TryCast(pk, DataRowView)("plPackageItemAmt").ToString()))
                        Else
                            curPrice = 0
                        End If
                    Case "calcPlacesPrice"
                        If pk IsNot Nothing Then
                            curPrice = CDec((TryCast(pk, DataRowView)("plPackageItemPlace").ToString()))
                        Else
                            curPrice = 0
                        End If
                    Case "calcBasesPrice"
                        If pk IsNot Nothing Then
                            curPrice = CDec((TryCast(pk, DataRowView)("plPackageItemBase").ToString()))
                        Else
                            curPrice = 0
                        End If
                    Case "calcBacksPrice"
                        If pk IsNot Nothing Then
                            curPrice = CDec((TryCast(pk, DataRowView)("plPackageItemBack").ToString()))
                        Else
                            curPrice = 0
                        End If
                End Select
                e.Value = curPrice
            End If

            ' Searches the location table for a row whose plPackageLocationValue equals this
            ' line's qitLocation and returns its percentage. Rows before the match set 0, so with
            ' no match the value stays 0. An empty location leaves the cell unset.
            If e.Column.FieldName = "calcLocationPcnt" Then
                Dim drwLocations As DataRow

                Dim loc As String = CheckDBNull(grdvwQuoteLines.GetRowCellValue(grdvwQuoteLines.GetRowHandle(e.ListSourceRowIndex), "qitLocation"), enumObjectType.StrType)

                If loc <> "" Then
                    ' The shared Location_DT field is pointed at the dataset's location table
                    ' again on every cell request.
                    Location_DT = CleanersmateDataSet.tblPackageLocation
                    For Each drwLocations In Location_DT.Rows
                        If CheckDBNull(drwLocations("plPackageLocationValue"), enumObjectType.StrType) = loc Then
                            e.Value = CheckDBNull(drwLocations("plPackageLocationpcnt"), enumObjectType.DblType)
                            Exit For
                        Else
                            e.Value = 0
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error!!!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub repLkpItem_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles repLkpItem.EditValueChanged
        Try
            ' fix default qitIsStairs value according to lookupedit value
            Dim stair As Boolean
            Dim itemWidth As Double
            Dim len As Double
            ' Closes the active in-place editor before the focused row's cells are changed below.
            grdvwQuoteLines.CloseEditor()
            ' Finds the data row of the package item just picked in the lookup.
            Dim pk As Object = TryCast(sender, LookUpEdit).Properties.GetDataSourceRowByKeyValue(TryCast(sender, LookUpEdit).EditValue)
            If pk IsNot Nothing Then
                stair = CBool(TryCast(pk, DataRowView)("plPackageItemStairs"))
                ' In Visual Basic, comparing a string to Nothing tests for an empty string. Blank
                ' width or length fields are skipped and stay 0.
                If TryCast(pk, DataRowView)("plPackageItemWidth").ToString <> Nothing Then
                    itemWidth = CDbl((TryCast(pk, DataRowView)("plPackageItemWidth").ToString()))
                End If
                If TryCast(pk, DataRowView)("plPackageItemLength").ToString <> Nothing Then
                    len = CDbl((TryCast(pk, DataRowView)("plPackageItemLength").ToString()))
                End If
            Else
                stair = False
                itemWidth = 0.0
                len = 0.0
            End If
            ' A stairs item copies its width and length into the line and moves focus to qitSteps
            ' so the step count can be entered next. A non-stairs item clears the stairs flag and
            ' leaves width and length alone.
            If stair Then
                grdvwQuoteLines.SetRowCellValue(grdvwQuoteLines.FocusedRowHandle, grdvwQuoteLines.Columns("qitIsStairs"), stair)
                grdvwQuoteLines.SetRowCellValue(grdvwQuoteLines.FocusedRowHandle, grdvwQuoteLines.Columns("qitWidth"), itemWidth)
                grdvwQuoteLines.SetRowCellValue(grdvwQuoteLines.FocusedRowHandle, grdvwQuoteLines.Columns("qitLength"), len)
                grdvwQuoteLines.FocusedColumn = grdvwQuoteLines.Columns("qitSteps")

            Else
                grdvwQuoteLines.SetRowCellValue(grdvwQuoteLines.FocusedRowHandle, grdvwQuoteLines.Columns("qitIsStairs"), 0)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error calculating default stairs value", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub

#Region "Toggel functionality to hide or show rows depending on label of hide row button"
    ''' <summary>
    ''' Tag 1 means all rows are shown and Tag 2 means flagged rows are filtered out. Any other Tag
    ''' value does nothing. The print handler's Finally block sets this button back to 1.
    ''' </summary>
    Private Sub btnHideRows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHideRows.Click
        Select Case btnHideRows.Tag
            Case 1
                btnHideRows.Tag = 2
                btnHideRows.Text = "Show Hidden Rows"
                btnHideRows.LookAndFeel.UseDefaultLookAndFeel = False
                btnHideRows.LookAndFeel.SkinName = "Blue"
                ' Uses the same filter as printing, so the screen shows exactly the rows that
                ' would print.
                grdvwQuoteLines.ActiveFilterString = "[qitHidePrint] = FALSE"
                grdvwQuoteLines.RefreshData()
            Case 2
                btnHideRows.Tag = 1
                btnHideRows.Text = "Hide Selected Rows"
                btnHideRows.LookAndFeel.UseDefaultLookAndFeel = True
                grdvwQuoteLines.Columns("qitHidePrint").ClearFilter()
        End Select

    End Sub
#End Region

    ''' <summary>
    ''' Tag 1 means the subtraction band is hidden and Tag 2 means it is shown. In both cases the
    ''' band stays listed in the customization form.
    ''' </summary>
    Private Sub btnShowSubtractions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowSubtractions.Click
        Select Case btnShowSubtractions.Tag
            Case 1
                btnShowSubtractions.Tag = 2
                btnShowSubtractions.Text = "Hide Subtractions"
                grdvwQuoteLines.Bands("bndSubtract").Visible = True
                grdvwQuoteLines.Bands("bndSubtract").OptionsBand.ShowInCustomizationForm = True
            Case 2
                btnShowSubtractions.Tag = 1
                btnShowSubtractions.Text = "Show Subtractions"
                grdvwQuoteLines.Bands("bndSubtract").Visible = False
                grdvwQuoteLines.Bands("bndSubtract").OptionsBand.ShowInCustomizationForm = True
        End Select

    End Sub
End Class
