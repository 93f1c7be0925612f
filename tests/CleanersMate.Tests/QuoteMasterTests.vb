Imports System.Text.RegularExpressions
Imports Xunit
Imports CleanersMate
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting.Preview

''' <summary>
''' Quote Master: package types set up in frmQuoteMasterSetup, quotes made in frmQuoteMaster (opened from
''' frmNewQuote), their prices, bulk discount and maintenance plans, saved and printed. Rows are entered
''' in the grids' new item rows, as the user types them, and left by moving the focus.
''' </summary>
Public Class QuoteMasterTests

    <Fact>
    Public Sub A_package_type_with_items_and_a_package_is_set_up_saved_and_quoted()
        ' The nested MessageBoxes class below is the one used here, since a nested type's name
        ' takes precedence inside QuoteMasterTests; it records captions and can answer by button
        ' text.
        Using data As New TestData, boxes As New MessageBoxes
            ' A new type is refused without its feature, then saved with it (and no details label).
            Dim setup As New frmQuoteMasterSetup
            ' Showing the form runs its load, which binds the grids before any cell is set.
            setup.Show()
            Dim types = setup.grdPackageType
            ' Typed into the new item row with no feature set.
            types.SetRowCellValue(GridControl.NewItemRowHandle, "plPackageTypeValue", "Windows")
            ' Moving the focus off the new item row is what tries to commit it.
            types.FocusedRowHandle = 0
            ' The focus staying on the new item row is how the refusal shows.
            Assert.Equal(GridControl.NewItemRowHandle, types.FocusedRowHandle)
            types.SetRowCellValue(GridControl.NewItemRowHandle, "plPackageTypeFeaturesID", 1)
            ' With the feature set, the same focus move commits the row.
            types.FocusedRowHandle = 0
            setup.btnSave.PerformClick()

            ' Its items and a package, entered with the type focused.
            setup = New frmQuoteMasterSetup
            ' A fresh form reloads from the database, so the saved type has its stored ID.
            setup.Show()
            types = setup.grdPackageType
            Dim windows As Integer = 0
            ' Walks the rows by handle until it reaches the saved name; focusing that handle puts
            ' the items and package entered next under it.
            While CStr(types.GetRowCellValue(windows, "plPackageTypeValue")) <> "Windows"
                windows += 1
            End While
            types.FocusedRowHandle = windows
            ' Each pair is a value and an amount; every item is committed by the focus move before
            ' the next one is typed.
            For Each item In {New Object() {"Small pane", 1.5}, New Object() {"Large pane", 3}}
                setup.grdPackageItem.SetRowCellValue(GridControl.NewItemRowHandle, "plPackageItemValue", item(0))
                setup.grdPackageItem.SetRowCellValue(GridControl.NewItemRowHandle, "plPackageItemAmt", item(1))
                setup.grdPackageItem.FocusedRowHandle = 0
            Next
            setup.grdPackages.SetRowCellValue(GridControl.NewItemRowHandle, "tblPackageName", "Inside and out")
            setup.grdPackages.SetRowCellValue(GridControl.NewItemRowHandle, "tblPackageAmt", 50)
            ' Marked as the default, so a new quote of the type prices it.
            setup.grdPackages.SetRowCellValue(GridControl.NewItemRowHandle, "tblPackageDefault", True)
            setup.grdPackages.FocusedRowHandle = 0
            setup.btnSave.PerformClick()

            ' A new dataset filled by fresh adapters shows what reached the database, not what the
            ' form still holds.
            Dim ds As New cleanersmateDataSet
            Call New cleanersmateDataSetTableAdapters.tblPackageTypeTableAdapter().Fill(ds.tblPackageType)
            Call New cleanersmateDataSetTableAdapters.tblPackageItemTableAdapter().Fill(ds.tblPackageItem)
            Call New cleanersmateDataSetTableAdapters.tblPackageTableAdapter().Fill(ds.tblPackage)
            ' Single fails if the type was saved twice or not at all.
            Dim type As DataRow = ds.tblPackageType.Select("plPackageTypeValue = 'Windows'").Single()
            ' The feature entered before the first save is still stored.
            Assert.Equal(1, type("plPackageTypeFeaturesID"))
            ' The items are read back sorted by value, so Large pane comes before Small pane.
            Assert.Equal({"Large pane", "Small pane"}, ds.tblPackageItem.Select("plPackageItemTypeID = " & type("plPackageTypeID").ToString(), "plPackageItemValue").Select(Function(r) r("plPackageItemValue")))
            Assert.Equal("Inside and out", ds.tblPackage.Select("tblPackageTypeID = " & type("plPackageTypeID").ToString()).Single()("tblPackageName"))

            ' A new quote of the type offers its items and prices its default package, under the grid's own caption for the lines.
            Using quote As New frmQuoteMaster(CInt(type("plPackageTypeID")), 0, 0)
                quote.Show()
                ' The header is built from the type's name.
                Assert.Equal("Windows Quotation", quote.lblHeader.Text)
                Assert.Equal("Location", quote.grdvwQuoteLines.Columns("qitLocation").Caption)
                ' Both items of the type are offered to the quote's lines.
                Assert.Equal(2, quote.TblPackageItemBindingSource.Count)
                ' The packages band holds a single column, the default package, captioned with its
                ' name.
                Assert.Equal("Inside and out", quote.grdvwQuoteLines.Bands("bndPackages").Columns.Single().Caption)
            End Using
            ' No box appeared through the whole setup and quote.
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub A_package_item_is_deleted_with_the_navigator_under_its_grid()
        Using data As New TestData, boxes As New MessageBoxes
            ' Two items of type 1; Rug sits at row handle 1.
            data.Run("INSERT INTO tblPackageItem (plPackageItemValue, plPackageItemAmt, plPackageItemTypeID, plPackageItemStairs) VALUES ('Carpet', 2, 1, 0), ('Rug', 3, 1, 0)")
            Using setup As New frmQuoteMasterSetup
                setup.Show()
                setup.grdPackageItem.FocusedRowHandle = 1
                Assert.Equal("Rug", setup.grdPackageItem.GetRowCellValue(1, "plPackageItemValue"))
                ' The navigator's buttons are found by tooltip; Single fails if there is no Delete
                ' button or more than one.
                FormDriving.Click(setup.TblPackageItemGridControl.EmbeddedNavigator.Items.Cast(Of ToolStripItem)().Single(Function(b) b.ToolTipText = "Delete"))
                setup.btnSave.PerformClick()
            End Using

            ' Only Carpet is left in the table.
            Assert.Equal({"Carpet"}, Rows(data, "SELECT plPackageItemValue FROM tblPackageItem").Cast(Of DataRow).Select(Function(r) r(0)))
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub A_maintenance_plan_takes_an_item_under_it_with_its_package()
        Using data As New TestData, boxes As New MessageBoxes
            Using setup As New frmQuoteMasterSetup
                setup.Show()
                ' Two new plans, and an item under the second, saved together.
                For Each plan As String In {"Weekly", "Monthly"}
                    setup.grdMaintenance.SetRowCellValue(GridControl.NewItemRowHandle, "tblMaintenanceName", plan)
                    ' Each plan is committed by the focus move before the next one is typed.
                    setup.grdMaintenance.FocusedRowHandle = 0
                Next
                ' The binding source's position of Monthly is used as its row handle, so the item
                ' entered next goes under Monthly.
                setup.grdMaintenance.FocusedRowHandle = setup.TblMaintenanceBindingSource.Find("tblMaintenanceName", "Monthly")
                Dim items = setup.grdMaintItem
                items.SetRowCellValue(GridControl.NewItemRowHandle, "tblMaintenanceItemName", "Per month")
                items.SetRowCellValue(GridControl.NewItemRowHandle, "tblMaintenanceItemSplit", 12)
                ' The item is tied to package 1.
                items.SetRowCellValue(GridControl.NewItemRowHandle, "tblMaintenanceItemPackageID", 1)
                items.FocusedRowHandle = 0
                setup.btnSave.PerformClick()
            End Using

            ' The join keeps only items whose plan is Monthly, so Single shows the item went under
            ' the second plan.
            Dim item As DataRow = Rows(data, "SELECT i.* FROM tblMaintenanceItem i JOIN tblMaintenance m ON m.tblMaintenanceID = i.tblMaintenanceItemMaintenanceID WHERE m.tblMaintenanceName = 'Monthly'").Cast(Of DataRow).Single()
            Assert.Equal("Per month", item("tblMaintenanceItemName"))
            Assert.Equal(12, CInt(item("tblMaintenanceItemSplit")))
            Assert.Equal(1, CInt(item("tblMaintenanceItemPackageID")))
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub A_maintenance_item_takes_the_package_picked_from_its_cell_whichever_was_picked_before()
        Using data As New TestData, boxes As New MessageBoxes
            ' A plan of type 1, and a second package of type 1, Premium, to pick beside Standard
            ' Clean.
            data.Run("INSERT INTO tblMaintenance (tblMaintenanceName, tblPackageTypeID) VALUES ('Annual Plan', 1); INSERT INTO tblPackage (tblPackageName, tblPackageOrder, tblPackageTypeID, tblPackageAmt) VALUES ('Premium', 2, 1, 10)")
            Shown(New frmQuoteMasterSetup, "frmSettings",
                  Sub(setup)
                      ' Switches to the maintenance tab so its grids are in use.
                      setup.PackageTabControl.SelectedTabPage = setup.tabMaintenance
                      Dim table As DataGridView = Maintenance_Items_Table(setup)
                      ' Each item named after the package picked from its Package cell's list, then Enter.
                      For Each package As String In {"Premium", "Standard Clean"}
                          ' The item is named after the package about to be picked, so the name
                          ' and the stored package can be compared.
                          setup.grdMaintItem.SetRowCellValue(GridControl.NewItemRowHandle, "tblMaintenanceItemName", package)
                          ' Row 0 of the table, in the column headed Package.
                          table.CurrentCell = table(table.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText = "Package").Index, 0)
                          ' BeginEdit(True) opens the cell's editor, a LookUpEdit hosted in the
                          ' table.
                          table.BeginEdit(True)
                          Dim packages As DevExpress.XtraEditors.LookUpEdit = table.Controls.OfType(Of DevExpress.XtraEditors.LookUpEdit)().Single()
                          ' FindStringExact gives the index of the package's display text, which
                          ' selects it.
                          packages.SelectedIndex = packages.FindStringExact(package)
                          ' ProcessDialogKey is protected, so reflection sends Enter to the editor
                          ' to end the edit.
                          GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(packages, {Keys.Enter})
                      Next
                      setup.btnSave.PerformClick()
                  End Sub)

            ' Each row prints its name and then its package's name. The halves match only if each
            ' item took the package picked for it, not the one picked for the item before.
            Assert.Equal({"Premium Premium", "Standard Clean Standard Clean"}, Rows(data, "SELECT i.tblMaintenanceItemName, p.tblPackageName FROM tblMaintenanceItem i JOIN tblPackage p ON p.tblPackageID = i.tblMaintenanceItemPackageID ORDER BY i.tblMaintenanceItemID").Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub A_maintenance_item_with_no_name_ended_with_Enter_is_kept_for_its_name()
        Using data As New TestData, boxes As New MessageBoxes
            data.Run("INSERT INTO tblMaintenance (tblMaintenanceName, tblPackageTypeID) VALUES ('Annual Plan', 1)")
            Shown(New frmQuoteMasterSetup, "frmSettings",
                  Sub(setup)
                      setup.PackageTabControl.SelectedTabPage = setup.tabMaintenance
                      Dim table As DataGridView = Maintenance_Items_Table(setup)
                      ' ProcessDialogKey is protected; reflection lets the test send Enter the way
                      ' the keyboard does.
                      Dim processDialogKey = GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                      ' A package and no name, Enter in the last cell: the dataset refuses the row, which stays new for its name.
                      setup.grdMaintItem.SetRowCellValue(GridControl.NewItemRowHandle, "tblMaintenanceItemPackageID", 1)
                      ' The last column of row 0.
                      table.CurrentCell = table(table.ColumnCount - 1, 0)
                      ' Enter in the last cell ends the row, which the dataset refuses because it
                      ' has no name.
                      processDialogKey.Invoke(table, {Keys.Enter})
                      ' The form is still open: Enter did not end the dialog.
                      Assert.True(setup.Visible)
                      ' The focus stays on the new item row, ready for the missing name.
                      Assert.Equal(GridControl.NewItemRowHandle, setup.grdMaintItem.FocusedRowHandle)
                      setup.grdMaintItem.SetRowCellValue(GridControl.NewItemRowHandle, "tblMaintenanceItemName", "Per month")
                      ' With the name filled in, the same Enter commits the row.
                      processDialogKey.Invoke(table, {Keys.Enter})
                      setup.btnSave.PerformClick()
                  End Sub)

            ' A single item was saved, with its name and package 1.
            Assert.Equal("Per month 1", String.Join(" ", Rows(data, "SELECT tblMaintenanceItemName, tblMaintenanceItemPackageID FROM tblMaintenanceItem").Cast(Of DataRow).Single().ItemArray))
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub An_item_renamed_in_the_bottom_row_is_saved_after_another_type_was_picked()
        Using data As New TestData, boxes As New MessageBoxes
            ' Two items of type 1; Kitchen 2 is the bottom row, handle 1.
            data.Run("INSERT INTO tblPackageItem (plPackageItemValue, plPackageItemTypeID) VALUES ('Lounge', 1), ('Kitchen 2', 1)")
            Shown(New frmQuoteMasterSetup, "frmSettings",
                  Sub(setup)
                      ' Carpets is the type focused when the form opens.
                      Assert.Equal("Carpets", setup.grdPackageType.GetRowCellValue(setup.grdPackageType.FocusedRowHandle, "plPackageTypeValue"))
                      ' The bottom row renamed and ended with Return: the focus stays on it, with the edit pending.
                      setup.grdPackageItem.FocusedRowHandle = 1
                      ' Renamed without any commit.
                      setup.grdPackageItem.SetRowCellValue(1, "plPackageItemValue", "Kitchen")
                      ' Moving to another type and back happens while the rename is still pending.
                      setup.grdPackageType.FocusedRowHandle = 1
                      setup.grdPackageType.FocusedRowHandle = 0
                      ' Save must still write the pending rename.
                      setup.btnSave.PerformClick()
                  End Sub)

            ' Kitchen 2 is stored as Kitchen; the rows are read in ID order.
            Assert.Equal({"Lounge", "Kitchen"}, Rows(data, "SELECT plPackageItemValue FROM tblPackageItem ORDER BY plPackageItemID").Cast(Of DataRow).Select(Function(r) r(0)))
        End Using
    End Sub

    <Fact>
    Public Sub A_maintenance_item_edited_is_saved_and_its_plans_are_shown_after_another_type_was_picked()
        Using data As New TestData, boxes As New MessageBoxes
            data.Run("INSERT INTO tblMaintenance (tblMaintenanceName, tblPackageTypeID) VALUES ('Annual', 1), ('Quarterly Plan', 1)")
            ' Annual's item has a split of 12.
            data.Run("INSERT INTO tblMaintenanceItem (tblMaintenanceItemMaintenanceID, tblMaintenanceItemName, tblMaintenanceItemSplit, tblMaintenanceItemPackageID) SELECT tblMaintenanceID, 'Monthly', 12, 1 FROM tblMaintenance WHERE tblMaintenanceName = 'Annual'")
            ' Quarterly Plan's item has a percent of 10.
            data.Run("INSERT INTO tblMaintenanceItem (tblMaintenanceItemMaintenanceID, tblMaintenanceItemName, tblMaintenanceItemPercent, tblMaintenanceItemPackageID) SELECT tblMaintenanceID, 'Deluxe less', 10, 1 FROM tblMaintenance WHERE tblMaintenanceName = 'Quarterly Plan'")
            Shown(New frmQuoteMasterSetup, "frmSettings",
                  Sub(setup)
                      setup.PackageTabControl.SelectedTabPage = setup.tabMaintenance
                      ' The item's percent changed and ended with Return: the focus stays on it, with the edit pending.
                      setup.grdMaintenance.FocusedRowHandle = 1
                      setup.grdMaintItem.FocusedRowHandle = 0
                      ' The item's percent goes from 10 to 15 while the edit is still pending.
                      setup.grdMaintItem.SetRowCellValue(0, "tblMaintenanceItemPercent", 15)
                      setup.grdPackageType.FocusedRowHandle = 1
                      setup.grdPackageType.FocusedRowHandle = 0
                      ' After the type is switched away and back, the plans grid lists Quarterly
                      ' Plan again at handle 1.
                      Assert.Equal("Quarterly Plan", setup.grdMaintenance.GetRowCellValue(1, "tblMaintenanceName"))
                      setup.btnSave.PerformClick()
                  End Sub)

            ' Only the percent item is read: Quarterly Plan's, now 15.
            Assert.Equal("Quarterly Plan Deluxe less 15", String.Join(" ", Rows(data, "SELECT m.tblMaintenanceName, i.tblMaintenanceItemName, i.tblMaintenanceItemPercent FROM tblMaintenanceItem i JOIN tblMaintenance m ON m.tblMaintenanceID = i.tblMaintenanceItemMaintenanceID WHERE i.tblMaintenanceItemPercent IS NOT NULL").Cast(Of DataRow).Single().ItemArray))
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    ''' <summary>The maintenance items grid's table, the one with a Package column.</summary>
    Private Shared Function Maintenance_Items_Table(ByVal setup As frmQuoteMasterSetup) As DataGridView
        ' Searches the hosted DataGridViews under the grid control's child controls for the one
        ' with a Package column; Single throws if none or several have one.
        Return setup.TblMaintenanceGridControl.Controls.OfType(Of Control)().SelectMany(Function(host) host.Controls.OfType(Of DataGridView)()).Single(Function(t) t.Columns.Cast(Of DataGridViewColumn)().Any(Function(c) c.HeaderText = "Package"))
    End Function

    ''' <summary>
    ''' A client, a carpet item at 2.00 a unit, a second default package of carpets at 15% on top and a
    ''' bulk discount of 10% from 30 to 100 units; gives the client's, the item's and the package's IDs.
    ''' </summary>
    Private Shared Function Arrange_Carpets(ByRef itemID As Integer, ByRef packageID As Integer) As Integer
        ' Rows are added to this dataset and written table by table with their adapters.
        Dim ds As New cleanersmateDataSet
        Dim clients As New cleanersmateDataSetTableAdapters.tblClientTableAdapter
        ' The new client row gets only a last name.
        ds.tblClient.AddtblClientRow(ds.tblClient.NewtblClientRow())
        ds.tblClient(0).cliClientLastName = "Smith"
        clients.Update(ds.tblClient)
        Dim items As New cleanersmateDataSetTableAdapters.tblPackageItemTableAdapter
        Dim item = ds.tblPackageItem.NewtblPackageItemRow()
        item.plPackageItemValue = "Carpet"
        ' 2.00 per unit of area.
        item.plPackageItemAmt = 2
        item.plPackageItemTypeID = 1
        item.plPackageItemStairs = False
        ds.tblPackageItem.AddtblPackageItemRow(item)
        items.Update(ds.tblPackageItem)
        Dim packages As New cleanersmateDataSetTableAdapters.tblPackageTableAdapter
        Dim package = ds.tblPackage.NewtblPackageRow()
        package.tblPackageName = "Deep Clean"
        ' 15, the percentage the package adds on top of a line's price.
        package.tblPackageAmt = 15
        package.tblPackageTypeID = 1
        ' Set as the default, so a new quote includes the package.
        package.tblPackageDefault = True
        ds.tblPackage.AddtblPackageRow(package)
        packages.Update(ds.tblPackage)
        Dim discount = ds.tblBulkDiscount.NewtblBulkDiscountRow()
        discount.tblBulkDiscountName = "Over 30"
        ' Bulk discount of 10% for 30 to 100 units, applied to type 1.
        discount.tblBulkDiscountMore = 30
        discount.tblBulkDiscountLess = 100
        discount.tblBulkDiscountAmt = 10
        discount.tblBulkDiscountTypeID = 1
        ds.tblBulkDiscount.AddtblBulkDiscountRow(discount)
        Call New cleanersmateDataSetTableAdapters.tblBulkDiscountTableAdapter().Update(ds.tblBulkDiscount)

        ' A new dataset, filled again, so the IDs read back are the ones the database assigned.
        ds = New cleanersmateDataSet
        clients.Fill(ds.tblClient)
        items.Fill(ds.tblPackageItem)
        packages.Fill(ds.tblPackage)
        ' Found by name; Single fails if the name is not unique.
        itemID = CInt(ds.tblPackageItem.Select("plPackageItemValue = 'Carpet'").Single()("plPackageItemID"))
        packageID = CInt(ds.tblPackage.Select("tblPackageName = 'Deep Clean'").Single()("tblPackageID"))
        ' The first client row loaded supplies the returned ID.
        Return CInt(ds.tblClient(0)("cliClientID"))
    End Function

    ''' <summary>Enters a carpet line of the given size in the quote's new item row.</summary>
    Private Shared Sub Enter_Line(ByVal quote As frmQuoteMaster, ByVal location As String, ByVal itemID As Integer, ByVal length As Double, ByVal width As Double)
        Dim lines = quote.grdvwQuoteLines
        ' Every value goes into the new item row; no row exists until the focus moves.
        lines.SetRowCellValue(GridControl.NewItemRowHandle, "qitLocation", location)
        lines.SetRowCellValue(GridControl.NewItemRowHandle, "qitPackageItemID", itemID)
        lines.SetRowCellValue(GridControl.NewItemRowHandle, "qitLength", length)
        lines.SetRowCellValue(GridControl.NewItemRowHandle, "qitWidth", width)
        ' Moving the focus to row 0 commits the line, so each call adds one line after the ones
        ' before it.
        lines.FocusedRowHandle = 0
    End Sub

    ''' <summary>The footer lines of a column as the grid draws them, after the footer has been drawn a few times.</summary>
    Private Shared Function Footer(ByVal quote As frmQuoteMaster, ByVal fieldName As String) As List(Of String)
        ' Keyed by each cell's top edge, so the lines come back from top to bottom, and a redraw
        ' at the same height replaces its line instead of adding another.
        Dim lines As New SortedDictionary(Of Integer, String)
        Dim draw As New DevExpress.XtraGrid.Views.Grid.GridView.CustomDrawFooterCellEventHandler(
            Sub(sender, e) If e.Column.FieldName = fieldName Then lines(e.Bounds.Y) = e.Info.DisplayText)
        ' Hooked only for these redraws and unhooked afterwards, so later drawing adds nothing.
        AddHandler quote.grdvwQuoteLines.CustomDrawFooterCell, draw
        ' Three rounds of refresh and message pumping give the grid time to draw its footer.
        For i As Integer = 1 To 3
            quote.grdQuotes.Refresh()
            Application.DoEvents()
        Next
        RemoveHandler quote.grdvwQuoteLines.CustomDrawFooterCell, draw
        ' For a priced package column this gives the total, then the discount, then the amount
        ' paid.
        Return lines.Values.ToList()
    End Function

    <Fact>
    Public Sub A_quote_of_two_lines_prices_its_area_and_takes_the_bulk_discount_on_the_total()
        Using data As New TestData, boxes As New MessageBoxes
            Dim itemID, packageID As Integer
            Dim clientID As Integer = Arrange_Carpets(itemID, packageID)
            ' Filled inside the dialog's handler and read after the dialog has closed.
            Dim areas, prices As New List(Of Object)
            Dim totals As New List(Of String)
            Dim list As New frmNewQuote(clientID)
            list.Show()
            ' Registered before the click, because the quote dialog blocks Create until it closes.
            OnShown(Of frmQuoteMaster)(
                Sub(quote)
                    Enter_Line(quote, "Lounge", itemID, 4.5, 3.2)
                    Enter_Line(quote, "Hall", itemID, 5, 4)
                    For line As Integer = 0 To 1
                        ' calcTotalArea is a line's area; each package's price column is named
                        ' Package followed by the package's ID.
                        areas.Add(quote.grdvwQuoteLines.GetRowCellValue(line, "calcTotalArea"))
                        prices.Add(quote.grdvwQuoteLines.GetRowCellValue(line, "Package" & packageID))
                    Next
                    ' The footer lines of the arranged package's column.
                    totals = Footer(quote, "Package" & packageID)
                    quote.btnSave.PerformClick()
                End Sub)
            ' Opens the quote dialog for the handler above to fill.
            list.btnCreate.PerformClick()

            ' 4.5 x 3.2 = 14.4 and 5 x 4 = 20 units at 2.00, with 15% on top: 33.12 and 46.00; the
            ' 34.4 units take 10% off the 79.12: 7.91, leaving 71.21.
            Assert.Equal({14.4D, 20D}, areas.Cast(Of Decimal))
            ' Area times 2.00, plus 15%: 28.80 + 4.32 = 33.12 and 40.00 + 6.00 = 46.00.
            Assert.Equal({33.12D, 46D}, prices.Cast(Of Decimal))
            ' The footer values are formatted as currency to two places, so 7.912 and 71.208 show
            ' rounded.
            Assert.Equal({String.Format("{0:c2}", 79.12D), String.Format("{0:c2}", 7.912D), String.Format("{0:c2}", 71.208D)}, totals)
            Dim ds As New cleanersmateDataSet
            Call New cleanersmateDataSetTableAdapters.tblQuoteTableAdapter().Fill(ds.tblQuote)
            Call New cleanersmateDataSetTableAdapters.tblQuoteItemTableAdapter().Fill(ds.tblQuoteItem)
            Dim saved As DataRow = ds.tblQuote.Select("quoClientID = " & clientID).Single()
            ' The packages are stored as a comma list: package 1, then the arranged default
            ' package.
            Assert.Equal("1," & packageID, saved("quoPackages"))
            ' Both lines are saved under the quote's ID.
            Assert.Equal(2, ds.tblQuoteItem.Select("qitQuoteID = " & saved("quoQuoteID").ToString()).Length)
            Assert.Equal(1, list.GridQuotes.RowCount)
            ' The list shows the saved quote's type name in its third column.
            Assert.Equal("Carpets", list.GridQuotes.Rows(0).Cells(2).FormattedValue)
            Assert.Empty(boxes.Shown)

            ' Deleted from the list, with its lines.
            boxes.Answer = "Yes"
            ' Selects the quote's row before Delete.
            list.GridQuotes.CurrentCell = list.GridQuotes.Rows(0).Cells(1)
            list.btnDelete.PerformClick()
            ' Only the delete question appeared, recorded by its caption.
            Assert.Equal({"Delete Quote?"}, boxes.Shown)
            ds = New cleanersmateDataSet
            Call New cleanersmateDataSetTableAdapters.tblQuoteTableAdapter().Fill(ds.tblQuote)
            Call New cleanersmateDataSetTableAdapters.tblQuoteItemTableAdapter().Fill(ds.tblQuoteItem)
            ' Neither the quote nor any of its lines is left.
            Assert.Equal(0, ds.tblQuote.Count + ds.tblQuoteItem.Count)
            ' Disposed by hand, since the list was not opened in a Using.
            list.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub A_hard_floors_package_takes_its_uplift_of_the_line_priced_with_its_location()
        Using data As New TestData, boxes As New MessageBoxes
            Dim itemID, packageID As Integer
            Dim clientID As Integer = Arrange_Carpets(itemID, packageID)
            ' Moves the item and the package to type 2, with 20% on top, and adds a Kitchen
            ' location of type 2 at 10%.
            data.Run("UPDATE tblPackageItem SET plPackageItemTypeID = 2; UPDATE tblPackage SET tblPackageTypeID = 2, tblPackageAmt = 20; " &
                     "INSERT INTO tblPackageLocation (plPackageLocationValue, plPackageLocationTypeID, plPackageLocationPcnt) VALUES ('Kitchen', 2, 10)")
            Using quote As New frmQuoteMaster(2, clientID, 0)
                quote.Show()
                ' The line's location, Kitchen, brings that location's 10% uplift with it.
                Enter_Line(quote, "Kitchen", itemID, 4, 5)

                ' 4 x 5 = 20 units at 2.00 is 40.00, 44.00 with the kitchen's 10%; 20% on top of that: 52.80.
                Assert.Equal(52.8D, CDec(quote.grdvwQuoteLines.GetRowCellValue(0, "Package" & packageID)))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub A_second_new_quote_of_a_client_is_saved_beside_the_first()
        Using data As New TestData, boxes As New MessageBoxes
            Dim itemID, packageID As Integer
            Dim clientID As Integer = Arrange_Carpets(itemID, packageID)
            ' Each quote is a new form for the same client, saved with its own notes.
            For Each notes As String In {"Hall and stairs", "Lounge only"}
                Using quote As New frmQuoteMaster(1, clientID, 0)
                    quote.Show()
                    quote.QuoQuoteNotesRichTextBox.Text = notes
                    quote.btnSave.PerformClick()
                End Using
            Next

            ' Both quotes are kept, in the order they were saved.
            Assert.Equal({"Hall and stairs", "Lounge only"}, Rows(data, "SELECT quoQuoteNotes FROM tblQuote ORDER BY quoQuoteID").Cast(Of DataRow).Select(Function(r) r(0)))
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub A_quote_line_takes_its_item_from_the_list_in_its_cell()
        Using data As New TestData, boxes As New MessageBoxes
            Dim itemID, packageID As Integer
            Dim clientID As Integer = Arrange_Carpets(itemID, packageID)
            Using quote As New frmQuoteMaster(1, clientID, 0)
                quote.Show()
                ' The Item cell of the new item row, clicked into: its list offers the type's items.
                Dim table As DataGridView = quote.grdQuotes.Controls(0).Controls.OfType(Of DataGridView)().Single()
                ' The column headed Item, found by header text.
                Dim column As DataGridViewColumn = table.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText = "Item")
                table.CurrentCell = table(column.Index, 0)
                ' Opens the cell's LookUpEdit, hosted in the table.
                table.BeginEdit(True)
                Dim items As DevExpress.XtraEditors.LookUpEdit = table.Controls.OfType(Of DevExpress.XtraEditors.LookUpEdit)().Single()
                ' Carpet is picked by its display text.
                items.SelectedIndex = items.FindStringExact("Carpet")
                quote.grdvwQuoteLines.SetRowCellValue(GridControl.NewItemRowHandle, "qitLength", 3)
                quote.grdvwQuoteLines.SetRowCellValue(GridControl.NewItemRowHandle, "qitWidth", 2)
                ' The focus move commits the line.
                quote.grdvwQuoteLines.FocusedRowHandle = 0

                ' 6 units at 2.00 with 15% on top.
                Assert.Equal(itemID, quote.grdvwQuoteLines.GetRowCellValue(0, "qitPackageItemID"))
                ' 3 x 2 = 6 units at 2.00 is 12.00; with 15% on top, 13.80.
                Assert.Equal(13.8D, CDec(quote.grdvwQuoteLines.GetRowCellValue(0, "Package" & packageID)))
            End Using
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub A_quote_takes_its_lines_one_after_the_other_each_ended_with_Enter()
        Using data As New TestData, boxes As New MessageBoxes
            Dim itemID, packageID As Integer
            Dim clientID As Integer = Arrange_Carpets(itemID, packageID)
            Using quote As New frmQuoteMaster(1, clientID, 0)
                quote.Show()
                Dim table As DataGridView = quote.grdQuotes.Controls(0).Controls.OfType(Of DataGridView)().Single()
                ' ProcessDialogKey is protected, so it is called by reflection to send Enter.
                Dim processDialogKey = GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                ' Each line maps column headers to the text typed; columns not named in a line are
                ' passed over with Enter alone.
                For Each line In {New Dictionary(Of String, String) From {{"Room", "Lounge"}, {"Item", "Carpet"}, {"Length", "4.5"}, {"Width", "3.2"}},
                                  New Dictionary(Of String, String) From {{"Room", "Hall"}, {"Item", "Carpet"}, {"Length", "5"}, {"Width", "4"}}}
                    ' Each cell of the new item row in turn, typed into in its editor where the line has a value, then Enter.
                    For column As Integer = 0 To table.ColumnCount - 1
                        ' Enter goes to the table itself unless the column is typed into.
                        Dim focused As Control = table
                        ' The current cell moves on with each Enter, so its header tells which
                        ' value belongs here.
                        Dim header As String = table.Columns(table.CurrentCell.ColumnIndex).HeaderText
                        If line.ContainsKey(header) Then
                            table.BeginEdit(True)
                            ' Either the table's editing control, or else the one visible ComboBox
                            ' among its controls.
                            focused = If(table.EditingControl, table.Controls.OfType(Of ComboBox)().Single(Function(c) c.Visible))
                            focused.Text = line(header)
                        End If
                        ' Enter ends the cell; after the last column the row commits and the next
                        ' line starts in the new item row.
                        processDialogKey.Invoke(focused, {Keys.Enter})
                    Next
                Next
                quote.btnSave.PerformClick()
            End Using

            ' The item typed by name was stored as its ID, and the lengths as numbers.
            Assert.Equal({"Lounge " & itemID & " 4.5 3.2", "Hall " & itemID & " 5 4"},
                         Rows(data, "SELECT qitLocation, qitPackageItemID, qitLength, qitWidth FROM tblQuoteItem ORDER BY qitItemID").Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub A_stairs_line_takes_the_steps_typed_once_its_item_is_picked()
        Using data As New TestData, boxes As New MessageBoxes
            Dim itemID, packageID As Integer
            Dim clientID As Integer = Arrange_Carpets(itemID, packageID)
            ' A Stairs item with a width of 0.9 and a length of 0.3.
            data.Run("INSERT INTO tblPackageItem (plPackageItemValue, plPackageItemAmt, plPackageItemTypeID, plPackageItemWidth, plPackageItemLength, plPackageItemStairs) VALUES ('Stairs', 3, 1, 0.9, 0.3, -1)")
            Shown(New frmQuoteMaster(1, clientID, 0), "frmNewQuote",
                  Sub(quote)
                      Dim table As DataGridView = quote.grdQuotes.Controls(0).Controls.OfType(Of DataGridView)().Single()
                      Dim processDialogKey = GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                      table.CurrentCell = table(table.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText = "Item").Index, 0)
                      table.BeginEdit(True)
                      Dim items As DevExpress.XtraEditors.LookUpEdit = table.Controls.OfType(Of DevExpress.XtraEditors.LookUpEdit)().Single()
                      items.SelectedIndex = items.FindStringExact("Stairs")
                      ' The keys typed next go to the grid, in the Steps cell; Enter to the end of the line.
                      Assert.True(table.Focused)
                      ' Picking Stairs moves the current cell to Steps, with the table focused.
                      Assert.Equal("Steps", table.Columns(table.CurrentCell.ColumnIndex).HeaderText)
                      table.BeginEdit(True)
                      table.EditingControl.Text = "12"
                      ' Enter on the editor ends the Steps cell.
                      processDialogKey.Invoke(table.EditingControl, {Keys.Enter})
                      ' Enter through the remaining columns finishes the line.
                      For column As Integer = table.CurrentCell.ColumnIndex To table.ColumnCount - 1
                          processDialogKey.Invoke(table, {Keys.Enter})
                      Next
                      quote.btnSave.PerformClick()
                  End Sub)

            ' The steps typed are stored, and the length and width come from the item.
            Assert.Equal("12 0.3 0.9", String.Join(" ", Rows(data, "SELECT qitSteps, qitLength, qitWidth FROM tblQuoteItem").Cast(Of DataRow).Single().ItemArray))
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub A_printed_quote_leaves_out_its_hidden_lines_and_labels_its_bulk_discount()
        Using data As New TestData, boxes As New MessageBoxes
            Dim itemID, packageID As Integer
            Dim clientID As Integer = Arrange_Carpets(itemID, packageID)
            Using quote As New frmQuoteMaster(1, clientID, 0)
                quote.Show()
                Enter_Line(quote, "Lounge", itemID, 4.5, 3.2)
                Enter_Line(quote, "Hall", itemID, 5, 4)
                Enter_Line(quote, "Cupboard", itemID, 2, 2)
                ' Cupboard is marked to be left out of print.
                quote.grdvwQuoteLines.SetRowCellValue(2, "qitHidePrint", True)
                quote.grdvwQuoteLines.FocusedRowHandle = 0
                ' Called only to make the grid draw its footer; the lines it returns are not used.
                Footer(quote, "qitLocation")
                Dim printed As String = ""
                ' Registered before Print, because the preview blocks until it closes.
                OnShown(Of PrintPreviewFormEx)(
                    Sub(preview)
                        ' Whitespace runs are collapsed to one space, so a phrase split across
                        ' printed lines still matches.
                        printed = Regex.Replace(String.Join(" ", preview.PrintingSystem.Pages.Select(Function(p) p.Text)), "\s+", " ")
                        preview.Close()
                    End Sub)
                quote.btnPrint.PerformClick()

                Assert.Contains("Lounge", printed)
                Assert.Contains("Hall", printed)
                Assert.DoesNotContain("Cupboard", printed)
                ' The discount's label carries its name, Over 30.
                Assert.Contains("Totals Over 30 You Pay", printed)
                ' 10% of 79.12, the Lounge and Hall lines alone. With Cupboard's 4 units (9.20) it
                ' would have been 8.832, so the hidden line is also left out of the discount.
                Assert.Contains(String.Format("{0:c2}", 7.912D), printed)
                ' The hidden line is still in the grid after printing.
                Assert.Equal("Cupboard", quote.grdvwQuoteLines.GetRowCellValue(2, "qitLocation"))
            End Using
            Assert.Empty(boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub A_maintenance_plan_is_refused_until_its_package_is_in_the_quote()
        Using data As New TestData, boxes As New MessageBoxes
            Dim itemID, packageID As Integer
            Dim clientID As Integer = Arrange_Carpets(itemID, packageID)
            Dim ds As New cleanersmateDataSet
            Dim packages As New cleanersmateDataSetTableAdapters.tblPackageTableAdapter
            packages.Fill(ds.tblPackage)
            ' Not the default, so a new quote starts without this package.
            ds.tblPackage.FindBytblPackageID(packageID).tblPackageDefault = False
            packages.Update(ds.tblPackage)
            Dim plans As New cleanersmateDataSetTableAdapters.tblMaintenanceTableAdapter
            Dim plan = ds.tblMaintenance.NewtblMaintenanceRow()
            plan.tblMaintenanceName = "Monthly"
            plan.tblPackageTypeID = 1
            plan.tblMaintenanceDefault = False
            ds.tblMaintenance.AddtblMaintenanceRow(plan)
            plans.Update(ds.tblMaintenance)
            ds.tblMaintenance.Clear()
            ' Reloaded so the plan's database ID can be read.
            plans.Fill(ds.tblMaintenance)
            Dim planItem = ds.tblMaintenanceItem.NewtblMaintenanceItemRow()
            planItem.tblMaintenanceItemMaintenanceID = CInt(ds.tblMaintenance(0)("tblMaintenanceID"))
            planItem.tblMaintenanceItemName = "Per month"
            planItem.tblMaintenanceItemSplit = 12
            ' The plan's item is tied to the package the quote lacks.
            planItem.tblMaintenanceItemPackageID = packageID
            ds.tblMaintenanceItem.AddtblMaintenanceItemRow(planItem)
            Call New cleanersmateDataSetTableAdapters.tblMaintenanceItemTableAdapter().Update(ds.tblMaintenanceItem)

            Using quote As New frmQuoteMaster(1, clientID, 0)
                quote.Show()
                ' The plan's position in the checked list, found by its ID.
                Dim monthly As Integer = IndexOf(quote.chkdMaintenancePlans, "tblMaintenanceID", ds.tblMaintenance(0)("tblMaintenanceID"))
                quote.chkdMaintenancePlans.SetItemCheckState(monthly, CheckState.Checked)
                ' DoEvents lets the box answerer's timer run.
                Application.DoEvents()
                ' Checking the plan raised a single refusal, recorded by its caption.
                Assert.Equal({"Unable to add Maintenance Plan"}, boxes.Shown)
                ' The refused plan is unchecked again and has no band.
                Assert.Equal(CheckState.Unchecked, quote.chkdMaintenancePlans.GetItemCheckState(monthly))
                Assert.Null(quote.grdvwQuoteLines.Bands("Monthly"))

                ' With its package in the quote, the plan's band comes with a column of the package's price in 12 parts.
                quote.chkdPackages.SetItemCheckState(IndexOf(quote.chkdPackages, "tblPackageID", packageID), CheckState.Checked)
                ' The same plan is checked again after its package is in the quote.
                quote.chkdMaintenancePlans.SetItemCheckState(monthly, CheckState.Checked)
                ' 6 x 5 = 30 units at 2.00 with 15% on top: 69.00, 5.75 a month.
                Enter_Line(quote, "Lounge", itemID, 6, 5)
                Assert.Equal(CheckState.Checked, quote.chkdMaintenancePlans.GetItemCheckState(monthly))
                ' The Monthly band's one column holds 69.00 / 12 = 5.75 for the line.
                Assert.Equal(5.75D, quote.grdvwQuoteLines.Bands("Monthly").Columns.Select(Function(c) quote.grdvwQuoteLines.GetRowCellValue(0, c)).Single())
                ' Still only the earlier refusal.
                Assert.Equal(1, boxes.Shown.Count)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Scans the items in order and returns -1 if none matches. Equals compares boxed values, so
    ''' the value's type must match the field's.
    ''' </summary>
    Private Shared Function IndexOf(ByVal list As DevExpress.XtraEditors.CheckedListBoxControl, ByVal field As String, ByVal value As Object) As Integer
        For i As Integer = 0 To list.ItemCount - 1
            If DirectCast(list.GetItem(i), DataRowView)(field).Equals(value) Then Return i
        Next
        Return -1
    End Function

    ''' <summary>Runs the action on the next form of the type that opens (a dialog, which blocks its opener meanwhile).</summary>
    Private Shared Sub OnShown(Of T As Form)(ByVal action As Action(Of T))
        ' Forms of the type already open are left out, so only a new one triggers the action.
        Dim before As List(Of T) = Application.OpenForms.OfType(Of T)().ToList()
        Dim timer As New Timer With {.Interval = 50}
        ' The timer's ticks also run while a modal dialog pumps messages, which lets the action
        ' reach the dialog.
        AddHandler timer.Tick, Sub()
                                   Dim form As T = Application.OpenForms.OfType(Of T)().Except(before).FirstOrDefault()
                                   ' Waits until the new form is visible.
                                   If form Is Nothing OrElse Not form.Visible Then Return
                                   ' Disposed before the action, so the action runs just once even
                                   ' if it pumps messages itself.
                                   timer.Dispose()
                                   action(form)
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Answers the message boxes the program shows while it lives with the button Answer names (or
    ''' closes them), keeping their captions.
    ''' </summary>
    Private Class MessageBoxes
        Implements IDisposable

        ''' <summary>
        ''' Captions of the boxes seen, in order.
        ''' </summary>
        Public ReadOnly Shown As New List(Of String)
        ''' <summary>
        ''' Empty by default, so a box is closed unless a button's text matches.
        ''' </summary>
        Public Property Answer As String = ""
        Private WithEvents _timer As New Timer With {.Interval = 50, .Enabled = True}

        Private Sub _timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
            ' Message box forms are picked out by being declared inside the MessageBox class.
            For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().DeclaringType Is GetType(MessageBox)).ToList()
                Shown.Add(box.Text)
                ' The button whose text equals Answer; with none, the box is closed.
                Dim button As Button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = Answer)
                If button IsNot Nothing Then button.PerformClick() Else box.Close()
            Next
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            _timer.Dispose()
        End Sub
    End Class
End Class
