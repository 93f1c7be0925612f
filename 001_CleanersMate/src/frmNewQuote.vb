''' <summary>
''' Lists quotes, filtered to one client when the constructor gets a positive client ID, and lets
''' the user create a quote of a chosen package type, open a quote by double-clicking its row, or
''' delete the selected quote along with its items. Creating and opening both go through
''' openQuoteMaster, which shows frmQuoteMaster modally and refills the quote table when that dialog
''' returns OK. myResult holds the outcome of the most recent quote dialog, and closing reports OK
''' to the caller only when that outcome was OK.
''' </summary>
Public Class frmNewQuote

    Private passClientID As Integer
    Private myResult As Windows.Forms.DialogResult = System.Windows.Forms.DialogResult.Cancel

    Private Sub frmNewQuote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddHandler GridQuotes.CellFormatting, AddressOf Invoice.Show_Item_Text
        Me.TblQuoteTableAdapter.Fill(Me.CleanersmateDataSet.tblQuote)
        Me.TblPackageTypeTableAdapter.Fill(Me.CleanersmateDataSet.tblPackageType)
        ' Mono's combo, filled after it was bound, shows the first type without selecting it.
        TblPackageTypeComboBox.SelectedIndex = TblPackageTypeBindingSource.Position
        ' A client ID of zero or less leaves the grid unfiltered. For example, ID 7 gives the
        ' filter "quoClientID = 7".
        If passClientID > 0 Then
            TblQuoteBindingSource.Filter = "quoClientID = " & passClientID
        End If
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        ' An index of -1 means no package type is chosen, so nothing opens.
        If TblPackageTypeComboBox.SelectedIndex > -1 Then
            ' This path passes quote ID 0 with the chosen type, while the double-click path passes
            ' type 0 with the row's quote ID.
            openQuoteMaster(CInt(TblPackageTypeComboBox.SelectedValue), passClientID, 0)
        End If
    End Sub


    Public Sub New(ByVal intClientID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        passClientID = intClientID
    End Sub

    Public Sub openQuoteMaster(ByVal TypeID As Integer, ByVal ClientID As Integer, ByVal QuoteID As Integer)
        '  Open the form 
        Me.Cursor = Cursors.WaitCursor

        Dim QMaster As New frmQuoteMaster(TypeID, ClientID, QuoteID)

        Try
            ' If ShowDialog throws, myResult is set to Cancel.
            myResult = QMaster.ShowDialog(Me)
        Catch ex As Exception
            ' A failed dialog counts as Cancel, so the grid is not refilled afterwards.
            myResult = System.Windows.Forms.DialogResult.Cancel
            MessageBox.Show(ex.Message, "Error Opening Quote")
        Finally
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here
            ' on every path.
            QMaster.Dispose()
            Me.Cursor = Cursors.Default
        End Try

        'refresh Datasets and grids if OK was returned
        If myResult = Windows.Forms.DialogResult.OK Then
            ' The table is refilled so the grid picks up rows the quote dialog saved.
            Me.TblQuoteTableAdapter.Fill(Me.CleanersmateDataSet.tblQuote)
            Me.GridQuotes.Refresh()
        End If
    End Sub

    Private Sub GridQuotes_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles GridQuotes.CellMouseDoubleClick
        ' A row index of -1 is the header row.
        If e.RowIndex < 0 Then Exit Sub
        ' The first cell of the row is read as the quote ID.
        openQuoteMaster(0, passClientID, Convert.ToInt32(GridQuotes.Rows(e.RowIndex).Cells(0).Value))
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        If myResult = Windows.Forms.DialogResult.OK Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If
        Me.Close()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If Me.GridQuotes.SelectedRows.Count > 0 Then
                If MessageBox.Show("Are you sure you want to delete the selected Quote?", "Delete Quote?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    ' The ID is read before RemoveCurrent, which moves the current row.
                    Dim QTID As Integer = Convert.ToInt32(GridQuotes.CurrentRow.Cells(0).Value)

                    'Remove row from databound grid     
                    ' The grid's current row is the binding source's; Mono's grid would drop only its own row.
                    TblQuoteBindingSource.RemoveCurrent()

                    'update the db
                    Me.TblQuoteTableAdapter.Update(Me.CleanersmateDataSet.tblQuote)

                    'delete any quote Items
                    Dim strSQL As String = "DELETE tblQuoteItem.* FROM(tblQuoteItem) WHERE tblQuoteItem.qitQuoteID = ?"
                    Dim dbConn As String = My.Settings.cleanersmateConnectionString
                    Dim dbQuote As Object = New System.Data.OleDb.OleDbConnection(dbConn)
                    Try
                        dbQuote.Open()
                        Dim cmdQuote As Object = New System.Data.OleDb.OleDbCommand(strSQL, dbQuote)
                        ' OleDb binds "?" parameters by position, so this single value fills the
                        ' single placeholder.
                        cmdQuote.Parameters.AddWithValue("?", QTID)
                        cmdQuote.ExecuteNonQuery()
                    Finally
                        ' Closing in Finally releases the connection even if the delete fails. The
                        ' outer Catch then reports the error.
                        dbQuote.close()
                    End Try
                    dbConn = Nothing
                End If
            End If
        Catch ex As Exception
            Windows.Forms.MessageBox.Show(ex.Message, "Error Deleting Quote")
        End Try
    End Sub
End Class
