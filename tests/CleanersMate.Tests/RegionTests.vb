Imports Xunit
Imports CleanersMate

''' <summary>
''' frmRegion, the first-run question for the region and the tax rate: both reach tblSettings
''' through its bound spin editors, the region through the hidden one that follows the combo box.
''' </summary>
Public Class RegionTests
    Implements IDisposable

    Private ReadOnly _data As New TestData

    Public Sub Dispose() Implements IDisposable.Dispose
        _data.Dispose()
    End Sub

    <Fact>
    Public Sub The_chosen_region_and_the_tax_rate_typed_in_are_saved()
        Using form As New frmRegion
            form.Show()
            Application.DoEvents()
            Assert.True(form.TblSetRegionIDComboBox.Items.Count > 1)
            form.TblSetRegionIDComboBox.SelectedIndex = 1
            ' The rate is typed into its box, and OK is clicked.
            form.TblSetTaxValueSpinEdit.Focus()
            form.TblSetTaxValueSpinEdit.Text = "13.5"
            form.btnOK.Focus()
            form.btnOK.PerformClick()
            Assert.True(form.IsDisposed)
        End Using

        Dim settings As New cleanersmateDataSet.tblSettingsDataTable
        Call New cleanersmateDataSetTableAdapters.tblSettingsTableAdapter().Fill(settings)
        Assert.Equal(1S, settings(0).tblSetRegionID)
        Assert.Equal(13.5D, settings(0).tblSetTaxValue)
    End Sub

    <Fact>
    Public Sub The_main_window_asks_for_the_region_on_its_first_start_only_and_keeps_the_one_chosen()
        For Each expected As Integer In {1, 0}
            Assert.Equal(expected, Handling(Of frmRegion)(Sub()
                                                              Using main As New Main
                                                                  main.Show()
                                                              End Using
                                                          End Sub, Sub(form) form.btnOK.PerformClick()))
        Next
        ' The first region of the list, the United Kingdom, as it stood.
        Assert.Equal(0L, FormDriving.Rows(_data, "SELECT tblSetRegionID FROM tblSettings")(0)(0))
    End Sub
End Class
