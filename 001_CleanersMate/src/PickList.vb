Imports System.Data.OleDb

''' <summary>
''' The Picklist Manager: edits the items of the drop-down lists named in tblPickListEditor. Each
''' list is a table whose first column is its AutoNumber key; its other columns (value, order,
''' and whatever else the list holds) are edited in the grid, and the Order column sets the
''' order the items appear in.
''' </summary>
Public Class PickList

    Dim dtLists As New DataTable
    Dim dtItems As DataTable
    ' The table of the list shown. It is only ever taken from a tblPickListEditor row, since a
    ' table name can't be passed as a parameter.
    Dim strTable As String = ""

    Private Sub PickList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim da As New OleDbDataAdapter("SELECT * FROM tblPickListEditor ORDER BY pckPicklistOrder", My.Settings.cleanersmateConnectionString)
            da.Fill(dtLists)
            da.Dispose()

            ' Setting the DataSource selects the first list, which SelectedIndexChanged then shows.
            cboPickList.DisplayMember = "pckPicklistDesc"
            cboPickList.ValueMember = "pckPicklistTable"
            cboPickList.DataSource = dtLists
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Pick Lists", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub cboPickList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPickList.SelectedIndexChanged
        If cboPickList.SelectedIndex < 0 Then Exit Sub
        Dim drList As DataRowView = CType(cboPickList.SelectedItem, DataRowView)
        If Convert.ToString(drList("pckPicklistTable")) = strTable Then Exit Sub

        ' Changes to the list shown are saved, when the user wants them, before another is shown.
        If HasChanges() Then
            If MessageBox.Show("Save the changes to this list?", "Picklist Manager", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Do_Save()
            End If
        End If

        strTable = Convert.ToString(drList("pckPicklistTable"))
        lblNotes.Text = Convert.ToString(drList("pckPicklistNotes"))
        Load_Items()
    End Sub

    ''' <summary>
    ''' Shows the items of strTable in the grid, in their order. The key column is hidden and each
    ''' column is headed by its name without the table's name (plTitleValue shows as Value).
    ''' </summary>
    Private Sub Load_Items()
        Try
            Dim da As New OleDbDataAdapter("SELECT * FROM [" & strTable & "]", My.Settings.cleanersmateConnectionString)
            dtItems = New DataTable
            da.Fill(dtItems)
            da.Dispose()

            dgvPickList.DataSource = dtItems
            dgvPickList.Columns(0).Visible = False
            For Each col As DataGridViewColumn In dgvPickList.Columns
                If col.Name.StartsWith(strTable, StringComparison.OrdinalIgnoreCase) And col.Name.Length > strTable.Length Then
                    col.HeaderText = col.Name.Substring(strTable.Length)
                End If
            Next
            If OrderColumn() <> "" Then
                dgvPickList.Sort(dgvPickList.Columns(OrderColumn()), System.ComponentModel.ListSortDirection.Ascending)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Pick List", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The name of the list's order column (the one whose name ends in "Order"), or "" when it has
    ''' none.
    ''' </summary>
    Private Function OrderColumn() As String
        For Each col As DataColumn In dtItems.Columns
            If col.ColumnName.EndsWith("Order", StringComparison.OrdinalIgnoreCase) Then Return col.ColumnName
        Next
        Return ""
    End Function

    Private Function HasChanges() As Boolean
        If dtItems Is Nothing Then Return False
        dgvPickList.EndEdit()
        BindingContext(dtItems).EndCurrentEdit()
        Return dtItems.GetChanges() IsNot Nothing
    End Function

    ''' <summary>
    ''' A new item goes to the end of the list, and its first cell is opened for typing.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If dtItems Is Nothing Then Exit Sub
        Dim drItem As DataRow = dtItems.NewRow()
        If OrderColumn() <> "" Then
            Dim maxOrder As Object = dtItems.Compute("MAX(" & OrderColumn() & ")", "")
            drItem(OrderColumn()) = IIf(IsDBNull(maxOrder), 0, maxOrder) + 1
        End If
        dtItems.Rows.Add(drItem)

        For Each gridRow As DataGridViewRow In dgvPickList.Rows
            If CType(gridRow.DataBoundItem, DataRowView).Row Is drItem Then
                dgvPickList.CurrentCell = gridRow.Cells(1)
                dgvPickList.BeginEdit(True)
            End If
        Next
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If dgvPickList.CurrentRow Is Nothing Then Exit Sub
        CType(dgvPickList.CurrentRow.DataBoundItem, DataRowView).Row.Delete()
    End Sub

    ''' <summary>
    ''' Writes the added, edited and removed items of the list shown to its table. Returns False,
    ''' after showing the error, when the database refuses a change; the changes not yet written
    ''' are then kept in the grid.
    ''' </summary>
    Public Function Do_Save() As Boolean
        If Not HasChanges() Then Return True

        Dim dbConn As New OleDbConnection(My.Settings.cleanersmateConnectionString)
        Dim keyColumn As String = dtItems.Columns(0).ColumnName
        Try
            dbConn.Open()
            ' Select copies the changed rows, so rows can be marked saved as they are written.
            For Each drItem As DataRow In dtItems.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
                Dim dbCmd As New OleDbCommand()
                dbCmd.Connection = dbConn
                Select Case drItem.RowState
                    Case DataRowState.Added
                        Dim strFields As String = ""
                        Dim strValues As String = ""
                        For i As Integer = 1 To dtItems.Columns.Count - 1
                            strFields &= IIf(i > 1, ", ", "") & "[" & dtItems.Columns(i).ColumnName & "]"
                            strValues &= IIf(i > 1, ", ", "") & "?"
                            dbCmd.Parameters.AddWithValue("?", drItem(i))
                        Next
                        dbCmd.CommandText = "INSERT INTO [" & strTable & "] (" & strFields & ") VALUES (" & strValues & ")"
                    Case DataRowState.Modified
                        Dim strSet As String = ""
                        For i As Integer = 1 To dtItems.Columns.Count - 1
                            strSet &= IIf(i > 1, ", ", "") & "[" & dtItems.Columns(i).ColumnName & "] = ?"
                            dbCmd.Parameters.AddWithValue("?", drItem(i))
                        Next
                        dbCmd.CommandText = "UPDATE [" & strTable & "] SET " & strSet & " WHERE [" & keyColumn & "] = ?"
                        dbCmd.Parameters.AddWithValue("?", drItem(keyColumn))
                    Case DataRowState.Deleted
                        dbCmd.CommandText = "DELETE FROM [" & strTable & "] WHERE [" & keyColumn & "] = ?"
                        dbCmd.Parameters.AddWithValue("?", drItem(keyColumn, DataRowVersion.Original))
                End Select
                dbCmd.ExecuteNonQuery()
                dbCmd.Dispose()
                ' Each item is marked saved as soon as it is written, so a later failure leaves
                ' only the unwritten ones pending.
                drItem.AcceptChanges()
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Saving Pick List", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            dbConn.Close()
        End Try

        ' Reading the list back gives the new items their keys.
        Load_Items()
        Return True
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Do_Save() Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
