''' <summary>
''' Maintains the quote pricing setup: package types and, for the focused type, its packages, items,
''' locations, maintenance entries and bulk discounts, plus settings. On load it first deletes
''' maintenance items that have no maintenance row, then fills each typed-dataset table through its
''' table adapter. Focusing a package-type row stores that row's type ID and feature ID in form
''' fields. It then filters the child binding sources by the type ID and shows or hides item and
''' location columns by the feature ID. The new-row handlers copy the stored type ID into each new
''' child row, and saving writes every table back, closing the form only when all updates succeed.
''' </summary>
Public Class frmQuoteMasterSetup

    ''' <summary>
    ''' Type ID of the focused package-type row, set in FocusedRowChanged. It keys the child filters
    ''' and is stamped into new child rows, and stays 0 until a row is focused.
    ''' </summary>
    Dim TypeID As Integer = 0
    ''' <summary>
    ''' Feature ID of the focused package type. Values 1, 2 and 3 each select a column layout; any
    ''' other value leaves column visibility as it was.
    ''' </summary>
    Dim FeatureID As Integer = 0
    Private Sub TblPackageTypeBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' EndEdit commits the row still being edited, so the adapter update includes the value the
        ' user is typing.
        Me.Validate()
        Me.TblPackageTypeBindingSource.EndEdit()
        Me.TblPackageTypeTableAdapter.Update(Me.CleanersmateDataSet.tblPackageType)

    End Sub

    ''' <summary>
    ''' The orphan cleanup runs before the fills, so the deleted item rows are never loaded into the
    ''' dataset. All fills share one Try, so an exception in any Fill skips the fills after it and
    ''' leaves those tables empty behind the error message.
    ''' </summary>
    Private Sub frmQuoteMasterSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Remove_Orphaned_Maintenance_Items()
            Me.TblSettingsTableAdapter.Fill(Me.CleanersmateDataSet.tblSettings)
            Me.TblBulkDiscountTableAdapter.Fill(Me.CleanersmateDataSet.tblBulkDiscount)
            Me.TblMaintenanceTableAdapter.Fill(Me.CleanersmateDataSet.tblMaintenance)
            Me.TblPackageTableAdapter.Fill(Me.CleanersmateDataSet.tblPackage)
            Me.TblPackageLocationTableAdapter.Fill(Me.CleanersmateDataSet.tblPackageLocation)
            Me.TblPackageItemTableAdapter.Fill(Me.CleanersmateDataSet.tblPackageItem)
            Me.SplPackageFeaturesTableAdapter.Fill(Me.CleanersmateDataSet.splPackageFeatures)
            Me.TblPackageTypeTableAdapter.Fill(Me.CleanersmateDataSet.tblPackageType)
            Me.TblMaintenanceItemTableAdapter.Fill(Me.CleanersmateDataSet.tblMaintenanceItem)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading Quote Master tables", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The RIGHT JOIN keeps every maintenance item, and a null tblMaintenanceID marks an item whose
    ''' tblMaintenanceItemMaintenanceID matches no maintenance row; those items are the rows
    ''' deleted.
    ''' </summary>
    Private Sub Remove_Orphaned_Maintenance_Items()
        Dim Sql As String
        Sql = "DELETE tblMaintenance.tblMaintenanceID, tblMaintenanceItem.* " & _
              "FROM tblMaintenance RIGHT JOIN tblMaintenanceItem ON tblMaintenance.tblMaintenanceID = tblMaintenanceItem.tblMaintenanceItemMaintenanceID " & _
              "WHERE (((tblMaintenance.tblMaintenanceID) Is Null))"
        Try
            ' The command runs on its own connection built from the app settings, outside the
            ' table adapters. The Using blocks close the command and connection even when
            ' ExecuteNonQuery throws.
            Dim mConnStr As String = My.Settings.cleanersmateConnectionString
            Using conn = New OleDb.OleDbConnection(mConnStr)
                conn.Open()
                Using cmd = New OleDb.OleDbCommand(Sql, conn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            mConnStr = Nothing
        Catch ex As Exception
            'Handled if tblMaintenance ID is null (no packages to add item to yet)
        End Try

    End Sub

    Private Sub grdPackageType_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles grdPackageType.ValidatingEditor

    End Sub

    ''' <summary>
    ''' Both checks run, so a row missing both fields gets both column errors at once. Either
    ''' failure sets e.Valid to False, which keeps the row open for correction.
    ''' </summary>
    Private Sub grdPackageType_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles grdPackageType.ValidateRow
        Dim gv As DevExpress.XtraGrid.Views.Base.ColumnView = sender
        Dim column1 As DevExpress.XtraGrid.Columns.GridColumn = gv.Columns("plPackageTypeValue")
        Dim column2 As DevExpress.XtraGrid.Columns.GridColumn = gv.Columns("plPackageTypeFeaturesID")
        If gv.GetRowCellValue(e.RowHandle, column1) Is DBNull.Value Then
            e.Valid = False
            gv.SetColumnError(column1, "You must enter a value for Name")
        End If
        If gv.GetRowCellValue(e.RowHandle, column2) Is DBNull.Value Then
            e.Valid = False
            gv.SetColumnError(column2, "You must select a Feature")
        End If
    End Sub

    ''' <summary>
    ''' Shared by the package-type and maintenance-item grids. NoAction suppresses the grid's
    ''' default handling of an invalid row, so only the column error markers set in ValidateRow
    ''' remain.
    ''' </summary>
    Private Sub grdPackageType_InvalidRowException(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.InvalidRowExceptionEventArgs) Handles grdPackageType.InvalidRowException, grdMaintItem.InvalidRowException
        e.ExceptionMode = DevExpress.XtraEditors.Controls.ExceptionMode.NoAction
    End Sub

    ''' <summary>
    ''' Example: focusing a type whose plPackageTypeID is 7 sets filters such as
    ''' "plPackageItemTypeID = 7" on the item, location, package, maintenance and bulk-discount
    ''' sources. If a cell value cannot convert to Integer, the first Try reports it and the filters
    ''' keep their previous values.
    ''' </summary>
    Private Sub grdPackageType_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles grdPackageType.FocusedRowChanged
        Try
            TypeID = grdPackageType.GetRowCellValue(grdPackageType.FocusedRowHandle, "plPackageTypeID")
            FeatureID = grdPackageType.GetRowCellValue(grdPackageType.FocusedRowHandle, "plPackageTypeFeaturesID")
            TblPackageItemBindingSource.Filter = "plPackageItemTypeID = " & TypeID

            TblPackageLocationBindingSource.Filter = "plPackageLocationTypeID = " & TypeID
            TblPackageBindingSource.Filter = "tblPackageTypeID = " & TypeID
            TblMaintenanceBindingSource.Filter = "tblPackageTypeID = " & TypeID
            ' Collapses any expanded maintenance detail rows once the maintenance source has been
            ' refiltered to the newly focused type.
            grdMaintenance.CollapseAllDetails()
            TblBulkDiscountBindingSource.Filter = "tblBulkDiscountTypeID = " & TypeID

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Filtering Data")
        End Try

        ' The column layout has its own Try, so it still runs when filtering fails, using whatever
        ' FeatureID holds at that point.
        Try
            Select Case FeatureID
                Case 1 ' Simple Pricing
                    Me.grdPackageItem.Columns("plPackageItemAmt").Visible = True
                    Me.grdPackageItem.Columns("plPackageItemLength").Visible = True
                    Me.grdPackageItem.Columns("plPackageItemWidth").Visible = True
                    Me.grdPackageItem.Columns("plPackageItemStairs").Visible = True
                    Me.grdPackageItem.Columns("plPackageItemPlace").Visible = False
                    Me.grdPackageItem.Columns("plPackageItemBase").Visible = False
                    Me.grdPackageItem.Columns("plPackageItemBack").Visible = False
                    Me.grdPackageLocation.Columns("plPackageLocationPcnt").Visible = False
                Case 2 ' Auto Increase on Item
                    Me.grdPackageItem.Columns("plPackageItemAmt").Visible = True
                    Me.grdPackageItem.Columns("plPackageItemPlace").Visible = False
                    Me.grdPackageItem.Columns("plPackageItemBase").Visible = False
                    Me.grdPackageItem.Columns("plPackageItemBack").Visible = False
                    Me.grdPackageItem.Columns("plPackageItemLength").Visible = False
                    Me.grdPackageItem.Columns("plPackageItemWidth").Visible = False
                    Me.grdPackageItem.Columns("plPackageItemStairs").Visible = False
                    Me.grdPackageLocation.Columns("plPackageLocationPcnt").Visible = True
                Case 3 ' Bases and Backs
                    Me.grdPackageItem.Columns("plPackageItemAmt").Visible = False
                    Me.grdPackageItem.Columns("plPackageItemPlace").Visible = True
                    Me.grdPackageItem.Columns("plPackageItemBase").Visible = True
                    Me.grdPackageItem.Columns("plPackageItemBack").Visible = True
                    Me.grdPackageItem.Columns("plPackageItemLength").Visible = False
                    Me.grdPackageItem.Columns("plPackageItemWidth").Visible = False
                    Me.grdPackageItem.Columns("plPackageItemStairs").Visible = False
                    Me.grdPackageLocation.Columns("plPackageLocationPcnt").Visible = False
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Setting Columns")
        End Try


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' On a failed save the form stays open, so the unsaved edits remain and the user can retry.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim bResult As Boolean
        bResult = Save_Records()
        If bResult = False Then Exit Sub
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each EndEdit commits its source's pending edit before that table's adapter writes;
    ''' tblMaintenanceItem is written with no EndEdit call here. The first exception stops the
    ''' remaining updates, while tables already written stay written. Returns True only when all
    ''' eight updates complete.
    ''' </summary>
    Public Function Save_Records() As Boolean
        Try

            Me.TblBulkDiscountBindingSource.EndEdit()
            Me.TblBulkDiscountTableAdapter.Update(CleanersmateDataSet.tblBulkDiscount)
            Me.TblMaintenanceBindingSource.EndEdit()
            Me.TblMaintenanceTableAdapter.Update(CleanersmateDataSet.tblMaintenance)
            Me.TblPackageBindingSource.EndEdit()
            Me.TblPackageTableAdapter.Update(CleanersmateDataSet.tblPackage)
            Me.TblMaintenanceItemTableAdapter.Update(CleanersmateDataSet.tblMaintenanceItem)
            Me.TblPackageLocationBindingSource.EndEdit()
            Me.TblPackageLocationTableAdapter.Update(CleanersmateDataSet.tblPackageLocation)
            Me.TblPackageItemBindingSource.EndEdit()
            Me.TblPackageItemTableAdapter.Update(CleanersmateDataSet.tblPackageItem)
            Me.TblPackageTypeBindingSource.EndEdit()
            Me.TblPackageTypeTableAdapter.Update(CleanersmateDataSet.tblPackageType)
            Me.TblSettingsBindingSource.EndEdit()
            Me.TblSettingsTableAdapter.Update(CleanersmateDataSet.tblSettings)
            Return True
        Catch ex As Exception
            MessageBox.Show("Error Occurred during save of Quote Setup - " & ex.Message, "Save Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' InitNewRow fires when the user starts a new row. Stamping TypeID links the new package to
    ''' the focused type and keeps it within the "tblPackageTypeID = TypeID" filter; before any type
    ''' is focused the value is 0.
    ''' </summary>
    Private Sub grdPackages_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles grdPackages.InitNewRow
        grdPackages.SetRowCellValue(e.RowHandle, "tblPackageTypeID", TypeID)
    End Sub

    ''' <summary>
    ''' Same pattern as the package grid: the new item inherits the focused type and so matches the
    ''' item filter.
    ''' </summary>
    Private Sub grdPackageItem_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles grdPackageItem.InitNewRow
        grdPackageItem.SetRowCellValue(e.RowHandle, "plPackageItemTypeID", TypeID)
    End Sub

    ''' <summary>
    ''' Gives a new bulk discount the focused type's ID, matching the "tblBulkDiscountTypeID"
    ''' filter.
    ''' </summary>
    Private Sub grdBulkDiscounts_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles grdBulkDiscounts.InitNewRow
        grdBulkDiscounts.SetRowCellValue(e.RowHandle, "tblBulkDiscountTypeID", TypeID)
    End Sub

    ''' <summary>
    ''' Gives a new location the focused type's ID, matching the "plPackageLocationTypeID" filter.
    ''' </summary>
    Private Sub grdPackageLocation_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles grdPackageLocation.InitNewRow
        grdPackageLocation.SetRowCellValue(e.RowHandle, "plPackageLocationTypeID", TypeID)
    End Sub

    ''' <summary>
    ''' Gives a new maintenance row the focused type's ID, matching the maintenance source's
    ''' "tblPackageTypeID" filter.
    ''' </summary>
    Private Sub grdMaintenance_InitNewRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.InitNewRowEventArgs) Handles grdMaintenance.InitNewRow
        grdMaintenance.SetRowCellValue(e.RowHandle, "tblPackageTypeID", TypeID)
    End Sub

    ''' <summary>
    ''' A maintenance item with no package set is rejected and the package column is flagged.
    ''' Because this grid shares the NoAction exception handler, only that column marker is shown.
    ''' </summary>
    Private Sub grdMaintItem_ValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles grdMaintItem.ValidateRow
        Dim gv As DevExpress.XtraGrid.Views.Base.ColumnView = sender
        Dim column As DevExpress.XtraGrid.Columns.GridColumn = gv.Columns("tblMaintenanceItemPackageID")
        If gv.GetRowCellValue(e.RowHandle, column) Is DBNull.Value Then
            e.Valid = False
            gv.SetColumnError(column, "You must select a Package to attach this Item to! ")
        End If
    End Sub
End Class
