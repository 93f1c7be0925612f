Imports Xunit
Imports CleanersMate

''' <summary>
''' The Picklist Manager of the settings: an item added to a list is offered where the list is used.
''' </summary>
Public Class PickListTests

    <Fact>
    Public Sub A_title_added_in_the_Picklist_Manager_is_offered_by_the_client_form()
        Using data As New TestData, boxes As New MessageBoxes()
            Dim pl As New PickList
            pl.Show()
            Application.DoEvents()
            ' The first list is the titles.
            Assert.Equal("plTitle", pl.cboPickList.SelectedValue)

            pl.btnAdd.PerformClick()
            ' Add opens the new item's value for typing.
            pl.dgvPickList.EditingControl.Text = "Prof"
            pl.btnSave.PerformClick()

            Dim frm As New Client(0)
            frm.Show()
            Application.DoEvents()
            Dim titles As New List(Of String)
            For Each item As DataRowView In frm.CliTitleIDComboBox.Items
                titles.Add(CStr(item("plTitleValue")))
            Next
            frm.Close()

            Assert.Contains("Prof", titles)
            Assert.Empty(boxes.Shown)
        End Using
    End Sub
End Class
