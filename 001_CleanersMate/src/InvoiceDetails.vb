''' <summary>
''' Dialog for the detail lines of one invoice. The binding source is filtered to passInvoiceID, and
''' the DialogResult tells the caller whether saved rows changed.
''' </summary>
Public Class InvoiceDetails
    'these interger values will be passed from the Invoice form into the detail form
    Private passInvoiceID As Integer
    Private passInvoiceDetailsID As Integer
    ''' <summary>
    ''' Becomes True after a successful save. Cancel and the delete path read it to tell the caller
    ''' that rows were written even if the user leaves without saving again.
    ''' </summary>
    Private blnRecordSaved As Boolean = False
    Dim myXMLSettings As New clsXMLSettings

    ''' <summary>
    ''' An intInvoiceDetailsID of 0 opens the dialog on a new line; any other value selects that
    ''' existing detail row.
    ''' </summary>
    Sub New(ByVal intInvoiceID As Integer, ByVal intInvoiceDetailsID As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        passInvoiceID = intInvoiceID
        passInvoiceDetailsID = intInvoiceDetailsID
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Public Sub Set_Regional()
        Dim blnLanguage As Integer = 0

        ' This settings value selects which entry of regions.xml supplies the tax label text.
        blnLanguage = utils.Get_Settings_Int_Value("tblSetRegionID")

        Try
            Dim strFilePath As String = Application.StartupPath & "\Data\regions.xml"
            myXMLSettings.SettingsFile = strFilePath
            myXMLSettings.GetLabelValue("lblTax", blnLanguage)
            lblTax.Text = myXMLSettings.LabelValue & ":"
        Catch ex As Exception
            ' If this fails, lblTax keeps its designer text "VAT:".
            MessageBox.Show("Unable to set Language Properties. Default labels will be used", "Error Setting Regional Values")
        End Try
    End Sub
    ''' <summary>
    ''' Delete and Save are not touched here, so a new row can still be saved or removed while
    ''' navigation is off.
    ''' </summary>
    Public Sub Navigator_Buttons_Show(ByVal blnShow As Boolean)
        'Used to disable the navigator buttons - except save - if we are adding a new record
        'once the record has been saved - or is an existing record - then all buttons are enabled
        BindingNavigatorAddNewItem.Enabled = blnShow
        BindingNavigatorMoveFirstItem.Enabled = blnShow
        BindingNavigatorMoveLastItem.Enabled = blnShow
        BindingNavigatorMoveNextItem.Enabled = blnShow
        BindingNavigatorMovePreviousItem.Enabled = blnShow
        BindingNavigatorPositionItem.Enabled = blnShow

    End Sub
    Public Sub Set_New_defaults()
        'this code is used to enter default values for a new record 
        DetInvoiceIDTextBox.Text = Convert.ToString(passInvoiceID)
        ' A quantity of 0 lets a later service selection set it to 1.
        DetDetailsQuantityNumericUpDown.Value = 0
        ' The Enabled state of the VAT box is the tax switch. Load turns it off before any new row
        ' is created.
        If DetDetailsVATTextBox.Enabled Then
            Dim decVAT As Decimal = utils.Get_VAT_Value
            ' Stores today's rate on the new row so later recalculations use this rate, not
            ' whatever the setting becomes.
            DetDetailsVATValueTextBox.Text = decVAT.ToString
        Else
            DetDetailsVATValueTextBox.Text = 0
        End If

    End Sub
    Public Sub Calc_All_Totals()
        'Calc all costs 
        DetDetailsTotalTextBox.Text = FormatCurrency(Calc_Total, 2)
        DetDetailsVATTextBox.Text = FormatCurrency(Calc_VAT, 2)
        ' Gross is net plus tax, e.g. 30.00 + 6.00 = 36.00. Calc_VAT runs twice here, and each run
        ' may write the rate box and lblTaxRate.
        txtGrossTotal.Text = FormatCurrency(Calc_Total + Calc_VAT, 2)
    End Sub

    Public Function Calc_Total() As Double
        'this function will calculate the total cost of the row
        Dim dblTotalPrice As Double = 0
        If DetDetailsServicePriceTextBox.Text <> "" And IsNumeric(DetDetailsServicePriceTextBox.Text) Then
            ' Net line total is quantity times price, e.g. 2 x 15.00 = 30.00.
            dblTotalPrice = Convert.ToDouble(DetDetailsQuantityNumericUpDown.Value) * CDbl(DetDetailsServicePriceTextBox.Text)
        End If
        Calc_Total = dblTotalPrice
    End Function
    Public Function Calc_VAT() As Double
        'this function will calculate the Tax cost of the Row

        'set initial value
        Dim dblVatAmount As Double = 0

        'if vat is disabled then value must be 0
        If DetDetailsVATTextBox.Enabled = True Then
            'if the the tax value is not present then get it and use it
            Dim decVATValue As Decimal
            If DetDetailsVATValueTextBox.Text <> "" Then
                ' A rate already on the row wins over the current setting, so existing lines keep
                ' the rate they were created with.
                decVATValue = DetDetailsVATValueTextBox.Text
            Else
                decVATValue = utils.Get_VAT_Value
            End If

            lblTaxRate.Text = "@" & decVATValue & "%"

            ' Only a positive rate fills an empty rate box, so with a zero setting the box stays
            ' empty and the setting is read again on every recalculation.
            If decVATValue > 0 AndAlso DetDetailsVATValueTextBox.Text = "" Then
                DetDetailsVATValueTextBox.Text = decVATValue.ToString
            End If
            ' Tax is quantity x price x rate / 100, e.g. 2 x 15.00 x 20 / 100 = 6.00.
            If DetDetailsServicePriceTextBox.Text <> "" Then dblVatAmount = Convert.ToDouble(DetDetailsQuantityNumericUpDown.Value) * CDbl(DetDetailsServicePriceTextBox.Text) * Convert.ToDouble(decVATValue / 100)
        Else
            DetDetailsVATValueTextBox.Text = 0
        End If
        'return value
        Calc_VAT = dblVatAmount

    End Function
    Private Sub Clear_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetDetailsVATTextBox.Validated, DetDetailsTotalTextBox.Validated, DetDetailsServicePriceTextBox.Validated
        'Standard code to clear the error provider
        errProv.SetError(sender, "")
    End Sub
    Private Sub Numeric_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DetDetailsTotalTextBox.Validating, DetDetailsVATTextBox.Validating, DetDetailsServicePriceTextBox.Validating
        'make sure amounts are numeric
        If Not (IsNumeric(sender.Text)) Then
            'set the error
            errProv.SetError(sender, "Please Enter an Amount, or 0")
            e.Cancel = True
        End If
    End Sub
    Public Function Save_Details(Optional ByVal isDelete As Boolean = False) As Boolean

        'standard record save function
        Try
            'first validate all fields  
            If Me.ValidateChildren() = False Then
                'if there is any error then report it
                MessageBox.Show("Please check the form for errors", "Cannot Save Record!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                blnRecordSaved = False
                Return False
            End If
            ' A delete skips this check because the removed row is no longer current.
            If DetDetailsServiceIDComboBox.Text = "" And Not isDelete Then
                'check for service
                MessageBox.Show("Please Select a Service", "Required Field", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DetDetailsServiceIDComboBox.Select()
                blnRecordSaved = False
                Return False
            End If
            'if everything is valid save the records
            ' Mono's number box takes no value from an edit that follows code setting the text it
            ' already shows, so the quantity takes the text it shows, within its range as it keeps it.
            Take_Shown_Number(DetDetailsQuantityNumericUpDown)
            ' Mono's EndEdit writes no box to the row: the boxes filled in code and the one being typed in.
            For Each b As Binding In TblInvoiceDetailsBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            TblInvoiceDetailsBindingSource.EndEdit()
            Me.TblInvoiceDetailsTableAdapter.Update(Me.CleanersmateDataSet.tblInvoiceDetails)
            blnRecordSaved = True
            Return True
        Catch ex As Exception
            ' After this message the function returns False, the Boolean default, and
            ' blnRecordSaved keeps its previous value.
            MessageBox.Show("Error Occurred during save of Invoice Details - " & ex.Message, "Save Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function
    Private Sub TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetDetailsQuantityNumericUpDown.GotFocus, DetDetailsVATTextBox.GotFocus, DetDetailsTotalTextBox.GotFocus, DetDetailsServicePriceTextBox.GotFocus, DetDetailsServiceDescTextBox.GotFocus
        'set the backcolour of the field when the cursor enters it
        sender.backcolor = Color.LightYellow
    End Sub
    Private Sub TextBox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetDetailsQuantityNumericUpDown.LostFocus, DetDetailsVATTextBox.LostFocus, DetDetailsTotalTextBox.LostFocus, DetDetailsServicePriceTextBox.LostFocus, DetDetailsServiceDescTextBox.LostFocus
        'set the background back to standard windows colour
        sender.backcolor = SystemColors.Window
    End Sub

    Private Sub TblInvoiceDetailsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblInvoiceDetailsBindingNavigatorSaveItem.Click
        'Save here just calls the same save functionality as the form close button
        'this is so that all the buttons in the navigator behave in the same way
        If Save_Details() Then
            'set all buttons enabled - now that we have saved the record
            Navigator_Buttons_Show(True)
        End If

    End Sub
    Private Sub InvoiceDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's Binding drops the designer's formattingEnabled, and reads no amount in currency.
        For Each b As Binding In TblInvoiceDetailsBindingSource.CurrencyManager.Bindings : b.FormattingEnabled = True : AddHandler b.Parse, AddressOf Invoice.Parse_Amount : Next

        ' The service list is filled first so the combo has items when the detail row binds its
        ' SelectedValue.
        Me.PlServiceTableAdapter.Fill(Me.CleanersmateDataSet.plService)
        ' This loads every detail row. The filter set below limits what this dialog shows to
        ' passInvoiceID.
        Me.TblInvoiceDetailsTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoiceDetails)

        'check if we need tax on invoices
        If utils.Check_VAT = False Then
            ' This must come before AddNew, Set_New_defaults and Calc_All_Totals below, because
            ' they all read this Enabled state.
            DetDetailsVATTextBox.Enabled = False
        End If

        'Set bindings
        TblInvoiceDetailsBindingSource.Filter = "detInvoiceID = " & passInvoiceID

        Dim intDetailsPosition As Integer
        'if passed ID via argument is 0 then we are adding a new detail line
        If passInvoiceDetailsID = 0 Then
            'adding new record
            Me.TblInvoiceDetailsBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the row that was current.
            TblInvoiceDetailsBindingSource.Position = TblInvoiceDetailsBindingSource.Count - 1

            'cannot navigate to other records while adding record
            Navigator_Buttons_Show(False)

            'enter default values
            Set_New_defaults()
        Else
            'Find the details record row from the passed ID by interrogating the BindingSource. 
            intDetailsPosition = TblInvoiceDetailsBindingSource.Find("detDetailsID", passInvoiceDetailsID)

            'set the position in the navigator to the correct record
            TblInvoiceDetailsBindingSource.Position = intDetailsPosition
            ' Mono's list keeps the edit it began on the first line read, of whichever invoice: while it
            ' stands, each box written has every bound box read the row back, losing the totals worked out.
            TblInvoiceDetailsBindingSource.EndEdit()

            'calc totals of the record that is being displayed
            Calc_All_Totals()
        End If

        'set regional settings
        Set_Regional()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Save_Details() Then
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Hide()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        'checks if a record is being saved or if not then the form has been opened from an existing record and changes to an existing record are being cancelled
        'used by the calling form to establish if data from an existing record should be refreshed or not
        If blnRecordSaved Then
            ' OK even on cancel when an earlier save in this session wrote rows, so the caller
            ' refreshes its data.
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
        Me.Hide()
    End Sub

    Private Sub DetDetailsServicePriceTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetDetailsServicePriceTextBox.TextChanged
        'if the price isnt numeric then dont calc anything
        If IsNumeric(DetDetailsServicePriceTextBox.Text) Then
            Calc_All_Totals()
        End If
    End Sub

    Private Sub DetDetailsQuantityNumericUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetDetailsQuantityNumericUpDown.ValueChanged
        Calc_All_Totals()
    End Sub

    Private Sub btnServices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServices.Click
        Dim frmMe As New frmServices
        Dim strService As String = ""
        Try
            ' The selected text is kept because the Fill below clears and reloads plService, and
            ' the combo then moves to the top of the list.
            If DetDetailsServiceIDComboBox.SelectedIndex > -1 Then
                'used to re select service item after form load - if needed
                strService = DetDetailsServiceIDComboBox.Text
            End If

            'open the services form and amend the lookup table
            If frmMe.ShowDialog = Windows.Forms.DialogResult.OK Then
                'Service data has been amended so requery data lookup - else no need to requery
                PlServiceTableAdapter.Fill(CleanersmateDataSet.plService)

                'try to select the original item from the service table - this will reposition to the top of the list rather than the item that is on display
                If strService <> "" Then

                    ' FindStringExact returns -1 when the service was renamed or removed, which
                    ' leaves no service selected.
                    DetDetailsServiceIDComboBox.SelectedIndex = DetDetailsServiceIDComboBox.FindStringExact(strService)

                End If

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Selecting your Chosen Service", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub DetDetailsServiceIDComboBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetDetailsServiceIDComboBox.SelectionChangeCommitted
        'change the default detail and price values based on the selected service id
        'only change this information if they are either null or 0.
        Try
            ' Rows(SelectedIndex) relies on the combo list having the same order as plService. A
            ' Sort or Filter on PlServiceBindingSource would break this.
            If DetDetailsServiceIDComboBox.SelectedIndex > -1 Then
                'only change the value if the value is 0 or null
                If DetDetailsServicePriceTextBox.Text = "0" Or DetDetailsServicePriceTextBox.Text = "" Then DetDetailsServicePriceTextBox.Text = FormatCurrency(utils.CheckDBNull(CleanersmateDataSet.plService.Rows(DetDetailsServiceIDComboBox.SelectedIndex)("plServicePrice"), utils.enumObjectType.DblType), 2)


                'dont enter the description from the add new service - this may have VAT details if they have been taken from the old enter invoice form
                If DetDetailsServiceDescTextBox.Text = "" Then DetDetailsServiceDescTextBox.Text = CStr(utils.CheckDBNull(CleanersmateDataSet.plService.Rows(DetDetailsServiceIDComboBox.SelectedIndex)("plServiceDescription"), utils.enumObjectType.StrType))

                'only add a value of 1 for the quantity if the quantity is 0 - assume as they have selected a new service it is to be used with new information.
                If DetDetailsQuantityNumericUpDown.Value = 0 Then DetDetailsQuantityNumericUpDown.Value = 1

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Adding Default Service Values", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
       
    End Sub

    Private Sub DetDetailsServiceIDComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetDetailsServiceIDComboBox.SelectedIndexChanged
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'button used to clear all fields ready for the assigment of new defaults 
        'e.g first visit. not to be used if changing an existing record

        'clear all fields that do not have a default assigned to them
        DetDetailsServiceDescTextBox.Text = ""
        ' With no service selected the combo text is empty, so Save_Details refuses to save until
        ' a service is chosen.
        DetDetailsServiceIDComboBox.SelectedIndex = -1
        ' "0" is the value the service selection handler treats as unset, so the next service
        ' fills in its own price.
        DetDetailsServicePriceTextBox.Text = 0
        DetDetailsQuantityNumericUpDown.Value = 0

    End Sub

    ''' <summary>
    ''' AddNewItem is set to Nothing on the navigator, so this handler is what actually adds the
    ''' row. BindingNavigatorAddNewItem_Click also fires and applies the defaults again.
    ''' </summary>
    Private Sub TblInvoiceDetailsBindingNavigator_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles TblInvoiceDetailsBindingNavigator.ItemClicked

        'code executed if any button is pressed on the binding navigator bar
        ' Mono's navigator leaves a row without writing its boxes to it; the quantity takes the text
        ' it shows first, as in Save_Details.
        Take_Shown_Number(DetDetailsQuantityNumericUpDown)
        For Each b As Binding In TblInvoiceDetailsBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next

        'if add new is pressed then
        If e.ClickedItem Is BindingNavigatorAddNewItem Then

            'add new row
            Me.TblInvoiceDetailsBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the row that was current.
            TblInvoiceDetailsBindingSource.Position = TblInvoiceDetailsBindingSource.Count - 1

            'cannot navigate to other records while adding record
            Navigator_Buttons_Show(False)

            'enter default values
            Set_New_defaults()

        End If


    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        'code executed when the delete button is pressed on the binding navigator bar
        'ask if sure then delete

        Dim Response As MsgBoxResult = MessageBox.Show("Are you sure you want to delete this record", "Delete Record", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Response = Windows.Forms.DialogResult.Yes Then

            'delete current record and save
            Me.TblInvoiceDetailsBindingSource.RemoveCurrent()
            ' True skips the service check, because after RemoveCurrent the current row is a
            ' different one or there is none.
            Save_Details(True)

            If Me.TblInvoiceDetailsBindingSource.Count = 0 Then
                'No more records so navigate back to calling form
                'but calling form has to know delete has been done 
                If blnRecordSaved Then
                    ' Yes, rather than OK, tells the caller that the last line of this invoice was
                    ' deleted.
                    DialogResult = DialogResult.Yes
                Else
                    DialogResult = DialogResult.Cancel
                End If
                Me.Hide()
            End If
        End If

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        'Cannot navigate to other records while adding record
        Navigator_Buttons_Show(False)

        'add default options
        Set_New_defaults()
    End Sub

    Private Sub DetDetailsVATValueTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetDetailsVATValueTextBox.TextChanged

    End Sub
End Class
