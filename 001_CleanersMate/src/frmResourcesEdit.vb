Public Class frmResourcesEdit

    Private Sub PlResourcesBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlResourcesBindingNavigatorSaveItem.Click, btnSave.Click
        Me.Validate()
        ' Mono's EndEdit writes no box to the row: the colour box filled in code and the name being typed in.
        For Each b As Binding In PlResourcesBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
        Me.PlResourcesBindingSource.EndEdit()
        Me.PlResourcesTableAdapter.Update(Me.CleanersmateDataSet.plResources)
        ' The toolbar save keeps the form open; only the Save button closes it.
        If sender.name = "btnSave" Then
            Me.DialogResult = DialogResult.OK
            Me.Hide()
        End If
    End Sub

    Private Sub PlResourcesBindingNavigator_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles PlResourcesBindingNavigator.ItemClicked
        ' Mono's navigator leaves a row without writing its boxes to it.
        For Each b As Binding In PlResourcesBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
    End Sub

    Private Sub frmResources_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's Binding drops the designer's formattingEnabled, without which an empty colour can't be saved.
        For Each b As Binding In PlResourcesBindingSource.CurrencyManager.Bindings : b.FormattingEnabled = True : Next
        Me.PlResourcesTableAdapter.Fill(Me.CleanersmateDataSet.plResources)
        If Me.PlResourcesBindingSource.Count = 0 Then
            Me.PlResourcesBindingSource.AddNew()
        End If
        Update_Colour()
    End Sub

    ''' <summary>
    ''' The picker is not data-bound; its colour is saved only as an OLE integer in the bound text
    ''' box, e.g. pure red gives 255.
    ''' </summary>
    Private Sub resColourEdit_ColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles resColourEdit.ColorChanged
        Dim tempColor As Color = resColourEdit.EditValue
        Dim tempOle As Integer = ColorTranslator.ToOle(tempColor)
        ResColourTextBox.Text = tempOle
    End Sub

    Private Sub PlResourcesBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlResourcesBindingSource.CurrentChanged
        Update_Colour()
    End Sub

    ''' <summary>
    ''' The row the navigator adds becomes the current one, as on Windows; Mono's BindingSource
    ''' leaves the position where it was.
    ''' </summary>
    Private Sub PlResourcesBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles PlResourcesBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Me.PlResourcesBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel is what a hidden dialog returns; set, it also gives the owner back its input on
        ' Mono, which leaves the owner disabled after a dialog that is only hidden.
        Me.DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub

    Sub Update_Colour()
        Try
            ' The row's colour, as Mono fills the bound box only after CurrentChanged. An empty colour, as on
            ' a new row, throws here, and DeselectAll leaves the picker showing the colour it had.
            Dim tempOle As Integer = CInt(PlResourcesBindingSource.Current("resColour"))
            resColourEdit.EditValue = ColorTranslator.FromOle(tempOle)
        Catch eX As Exception
            resColourEdit.DeselectAll()
        End Try
    End Sub

End Class
