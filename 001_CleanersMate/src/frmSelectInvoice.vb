' Lets the user pick a quote or an invoice from tblInvoice and hands the choice back through the
' shared gblSelectedInvoice. Load fills the table and shows newest rows first. The two radio
' buttons switch the BindingSource filter between type 2 (quotes) and type 1 (invoices). Select, a
' row double-click or a click in column 7 each store the current row's first cell and close with
' OK; Cancel stores 0.
Imports System.Xml.XPath
Imports DevExpress.XtraScheduler
Public Class frmSelectInvoice


    Private Sub frmSelectInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TblInvoiceTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoice)
        Me.Cursor = Cursors.Default
        ' The quote filter is set here directly because checking an already-checked radio button
        ' raises no CheckedChanged event.
        TblInvoiceBindingSource.Filter = "invInvoiceTypeID = 2"
        TblInvoiceBindingSource.Sort = "invInvoiceCreated_dt DESC"
        rdoQuote.Checked = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Zero marks "nothing chosen", so a stale id from an earlier pick is not left behind.
        gblSelectedInvoice = 0
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        ' This guards the empty-list case, where there is no row to read an id from.
        If TblInvoiceDataGridView.Rows.Count > 0 Then
            gblSelectedInvoice = Convert.ToInt32(TblInvoiceDataGridView.CurrentRow.Cells(0).Value)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub TblInvoiceDataGridView_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles TblInvoiceDataGridView.CellMouseDoubleClick

        ' A RowIndex of -1 means the click was on the column header, which must not select
        ' anything.
        If TblInvoiceDataGridView.Rows.Count > 0 And e.RowIndex > -1 Then
            gblSelectedInvoice = Convert.ToInt32(TblInvoiceDataGridView.CurrentRow.Cells(0).Value)
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub TblInvoiceDataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblInvoiceDataGridView.CellContentClick
        If TblInvoiceDataGridView.Rows.Count > 0 And e.RowIndex > -1 Then
            ' Only a click in column index 7 selects; clicks on other cells just move the current
            ' row.
            If TblInvoiceDataGridView.CurrentCell.ColumnIndex = 7 Then
                gblSelectedInvoice = Convert.ToInt32(TblInvoiceDataGridView.CurrentRow.Cells(0).Value)
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

    Private Sub rdoQuote_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoQuote.CheckedChanged
        If rdoQuote.Checked Then
            ' Type 2 is a quote and type 1 is an invoice. The alternate-row colour also changes so
            ' the two lists look different.
            TblInvoiceBindingSource.Filter = "invInvoiceTypeID = 2"
            Me.Text = "Please Select a Quote"
            Me.TblInvoiceDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        End If
    End Sub

    Private Sub rdoInvoices_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoInvoices.CheckedChanged
        If rdoInvoices.Checked Then
            TblInvoiceBindingSource.Filter = "invInvoiceTypeID = 1"
            Me.Text = "Please Select an Invoice"
            Me.TblInvoiceDataGridView.AlternatingRowsDefaultCellStyle.BackColor = Color.LightYellow
        End If
    End Sub
End Class
