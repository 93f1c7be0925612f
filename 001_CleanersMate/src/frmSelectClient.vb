Public Class frmSelectClient

    ''' <summary>
    ''' Reused by Set_Regional, which points its SettingsFile at regions.xml before reading a label.
    ''' </summary>
    Dim myXMLSettings As New clsXMLSettings

    Public Sub Set_Regional()

        Dim intRegion As Integer = 0
        ' The stored region ID selects which regional label set GetLabelValue reads.
        intRegion = utils.Get_Settings_Int_Value("tblSetRegionID")
        Try

            Dim strRegFile As String = Application.StartupPath & "\Data\regions.xml"

            myXMLSettings.SettingsFile = strRegFile


            ' GetLabelValue leaves its result in LabelValue, which the next line reads, so the two
            ' calls must stay in this order.
            myXMLSettings.GetLabelValue("lblPostCode", intRegion)
            TblClientDataGridView.Columns("CliPostCodeDataGridViewTextBoxColumn").HeaderText = myXMLSettings.LabelValue

        Catch ex As Exception
            ' On any failure the post code column keeps the header text it already had.
            MessageBox.Show("Unable to set Language Properties. Default labels will be used", "Error Setting Regional Values")
        End Try

    End Sub

    Private Sub TblClientBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit commit pending grid edits to the bound row before Update writes
        ' tblClient back.
        Me.Validate()
        Me.TblClientBindingSource.EndEdit()
        Me.TblClientTableAdapter.Update(Me.CleanersmateDataSet.tblClient)

    End Sub

    Private Sub frmSelectClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' If Fill fails, the message is shown and loading continues, so the grid can open
            ' empty.
            Me.TblClientTableAdapter.Fill(Me.CleanersmateDataSet.tblClient)
            Me.CleanersmateDataSet.tblClient.GetErrors()

        Catch ex As Exception
            MessageBox.Show(ex.Message & " " & ex.Source)
        End Try
        Me.Cursor = Cursors.Default

        ' Sorting the binding source orders the grid by last name without reordering the table
        ' itself.
        TblClientBindingSource.Sort = "cliClientLastName Asc"

        Set_Regional()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Zero in gblSelectedClient tells the caller that no client was chosen.
        gblSelectedClient = 0
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click


        ' An empty grid makes Select do nothing and leaves the form open.
        If (Me.TblClientDataGridView.Rows.Count > 0) Then

            ' Cell 0 of the current row is taken as the client ID.
            gblSelectedClient = Convert.ToInt32(TblClientDataGridView.CurrentRow.Cells(0).Value)

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        End If

    End Sub

    Private Sub TblClientDataGridView_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles TblClientDataGridView.CellMouseDoubleClick

        ' A RowIndex of -1 is the header row, so double-clicking a header selects nothing.
        If (Me.TblClientDataGridView.Rows.Count > 0 And e.RowIndex > -1) Then

            gblSelectedClient = Convert.ToInt32(TblClientDataGridView.CurrentRow.Cells(0).Value)

            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        End If
    End Sub

    Private Sub TblClientDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblClientDataGridView.CellContentClick

        If (Me.TblClientDataGridView.Rows.Count > 0 And e.RowIndex > -1) Then

            ' Only clicks in the image column select a client, and content clicks in other columns
            ' are ignored.
            If (Me.TblClientDataGridView.CurrentCell.ColumnIndex = colImgSelect.Index) Then

                gblSelectedClient = Convert.ToInt32(TblClientDataGridView.CurrentRow.Cells(0).Value)

                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()

            End If

        End If

    End Sub

End Class
