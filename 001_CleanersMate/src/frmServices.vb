Public Class frmServices

    ' Set by Do_Save when the last save attempt raised an error.
    Private mSaveFailed As Boolean

    ''' <summary>
    ''' Errors are shown in a message box and not rethrown.
    ''' </summary>
    Public Sub Do_Save()
        mSaveFailed = False
        Try
            ' Validate runs first so the price box, which binds on validation, writes its last
            ' typed value to the row before the edit is ended.
            Me.Validate()
            ' Mono's number box takes no value from an edit that follows code setting the text it
            ' already shows, so the order takes the text it shows, within its range as it keeps it.
            Take_Shown_Number(PlServiceOrderNumericUpDown)
            ' Mono's EndEdit writes no box to the row: the one being typed in and the order proposed.
            For Each b As Binding In PlServiceBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            ' Commit the pending row edit so that Update sees it as a changed row.
            Me.PlServiceBindingSource.EndEdit()
            ' Update sends the inserts, edits and deletes held in the table to the database in one
            ' call.
            Me.PlServiceTableAdapter.Update(Me.CleanersmateDataSet.plService)
        Catch ex As Exception
            mSaveFailed = True
            ' Code 5 is the only one given the invoice-link message; any other shows its number
            ' and text.
            If Err.Number = 5 Then
                MessageBox.Show("You cannot save this changes as the deleted Service is attached to existing Invoices", "Error Saving Services", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                MessageBox.Show(Err.Number & " - " & ex.Message, "Error Saving Services", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub
    Private Sub PlServiceBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Do_Save()

    End Sub

    Private Sub frmServices_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's Binding drops the designer's formattingEnabled, and reads no amount in currency.
        For Each b As Binding In PlServiceBindingSource.CurrencyManager.Bindings : b.FormattingEnabled = True : AddHandler b.Parse, AddressOf Invoice.Parse_Amount : Next
        Me.PlServiceTableAdapter.Fill(Me.CleanersmateDataSet.plService)

    End Sub

    Private Sub imgHelpDesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelpDesc.Click
        Me.ToolTip1.Show("This description will be entered as the default" & Chr(13) & Chr(10) & _
                                "description when you add this service to your invoices." & Chr(13) & Chr(10) & _
                                "Each invoice description however can be" & Chr(13) & Chr(10) & _
                                "edited on a per invoice basis.", Me.imgHelpDesc)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Do_Save()
        If mSaveFailed Then Return
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Hide()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub imgHelpPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelpPrice.Click
        Me.ToolTip1.Show("This price will be entered as the default" & Chr(13) & Chr(10) & _
                            "price when you add this service to your invoices." & Chr(13) & Chr(10) & _
                            "Each service price can be edited on a per" & Chr(13) & Chr(10) & _
                            "invoice basis.", Me.imgHelpPrice)
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        If MessageBox.Show("Are you sure you want to Delete this Service?", "Delete Service", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' Removal only marks the row in the dataset; the database row goes on the next save.
            ' Only this removes it: the navigator's own delete item removed a second row.
            PlServiceBindingSource.RemoveCurrent()
        End If

    End Sub

    Private Sub PlServiceBindingNavigator_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles PlServiceBindingNavigator.ItemClicked
        ' Mono's navigator, and its AddNew, leave a row without writing its boxes to it; the order
        ' takes the text it shows first, as in Do_Save.
        Take_Shown_Number(PlServiceOrderNumericUpDown)
        For Each b As Binding In PlServiceBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
    End Sub

    Private Sub imgHelpOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgHelpOrder.Click

    End Sub

    ''' <summary>
    ''' The row is added here, before its order is proposed: added by the navigator, after this ran,
    ''' it left the proposed order on the row that was current.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Me.PlServiceBindingSource.AddNew()
        ' Mono's AddNew leaves the position on the row that was current.
        Me.PlServiceBindingSource.Position = Me.PlServiceBindingSource.Count - 1
        ' Proposes a dropdown position one past the rows already listed.
        Me.PlServiceOrderNumericUpDown.Value = Me.PlServiceBindingSource.Count
    End Sub
End Class
