Public Class frmRegion

    Private Sub TblSettingsBindingNavigatorSaveItem(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblSettingsBindingSource.EndEdit()
        Me.TblSettingsTableAdapter.Update(Me.CleanersmateDataSet.tblSettings)

    End Sub

    'Set up a new instance of the XML objects for our configuration
    Dim myXMLSettings As New clsXMLSettings

    Private Sub frmRegion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load the data from the database
        Me.TblSettingsTableAdapter.Fill(Me.CleanersmateDataSet.tblSettings)

        'Load the regions.xml file to get the list of multiple language values
        Dim regionsfile As String = Application.StartupPath & "\Data\regions.xml"
        myXMLSettings.SettingsFile = regionsfile

        'Get the values into our public arrays
        myXMLSettings.GetLanguages()
        ' Both calls read the file named in SettingsFile, so that assignment must come first.
        myXMLSettings.GetLanguageIDs()

        'Load the values into the combo box
        TblSetRegionIDComboBox.DataSource = myXMLSettings.Languages

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        'Check if a valid selection has been made
        If TblSetRegionIDComboBox.Text <> "" Then
            'And check that the tax rate is not negative
            If TblSetTaxValueSpinEdit.Value >= 0 Then
                Me.Validate()
                'Write this information into the database
                Me.TblSettingsBindingSource.EndEdit()
                ' EndEdit must run first, or the pending edit has not reached the row and Update
                ' finds nothing to write.
                Me.TblSettingsTableAdapter.Update(Me.CleanersmateDataSet.tblSettings)

                'Choices have been made, close the screen
                Me.Close()
            Else
                'Tax Value is too low
                MessageBox.Show("Please enter a Tax Value greater than 0", "Value Required")
            End If
        Else
            'No values are selected, so tell the user.
            MessageBox.Show("Please Select a Region from the list provided", "Value Required")
        End If

    End Sub

    ''' <summary>
    ''' The region ID reaches the database only through the hidden spin editor bound to
    ''' tblSetRegionID, because the combo box itself is unbound. LanguageIDs must stay in the same
    ''' order as Languages.
    ''' </summary>
    Private Sub TblSetRegionIDComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblSetRegionIDComboBox.SelectedIndexChanged
        'Change the value of the tblSetRegion spinner to match the change in combobox selection
        TblSetRegionIDSpinEdit.Value = myXMLSettings.LanguageIDs(TblSetRegionIDComboBox.SelectedIndex)

    End Sub

End Class
