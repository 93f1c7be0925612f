Imports System.Data.OleDb
Imports DevExpress.XtraRichEdit
Imports DevExpress.Export
Imports DevExpress.Printing.Preview
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraScheduler
Imports Chilkat
Imports Ionic.Zip
Imports ZedGraph
Imports DevExpress.XtraEditors

Partial Public Class Invoice
    Inherits System.Windows.Forms.Form

#Region "Subroutines"

    Public Sub Do_Client_Filter()
        ' With no client passed (zero or less), the binding source keeps whatever filter it
        ' already had.
        If passClientID > 0 Then
            'filter the data
            TblInvoiceBindingSource.Filter = "invClientID = " & passClientID & " AND invInvoiceTypeID = " & passInvoiceTypeID

            TblInvoiceBindingSource.Sort = "invInvoiceID"
        End If

        'If opened from frmAppointment, filter the invoices as well
        If Owner.Name = "frmAppointment" Then
            ' This assignment replaces the client filter set above, so an invoice opened from the
            ' appointment form shows only that invoice. It reads Owner.Name, so the form must be
            ' shown with an owner.
            TblInvoiceBindingSource.Filter = "invInvoiceID = " & passInvoiceID
            TblInvoiceBindingSource.Sort = "invInvoiceID"
        End If
    End Sub

    Public Sub Set_Regional()

        'Check for Title Changes depending on the Region
        Dim region As Integer = 0


        ' The region ID selects which label set is read from regions.xml.
        region = utils.Get_Settings_Int_Value("tblSetRegionID")

        Try
            Dim strSet As String = Application.StartupPath & "\Data\regions.xml"
            myXMLSettings.SettingsFile = strSet


            ' The colon is appended here, so the XML value should not include one.
            myXMLSettings.GetLabelValue("lblTax", region)
            lblTax.Text = myXMLSettings.LabelValue & ":"
        Catch ex As Exception
            ' On any failure lblTax keeps its designer text.
            MessageBox.Show("Unable to set Language Properties. Default labels will be used", "Error Setting Regional Values")
        End Try

    End Sub

    Public Sub Do_Set_Form(Optional ByVal AddNew As Boolean = False)

        ' Both operands are evaluated (Or, not OrElse). Either a missing invoice ID or an explicit
        ' request starts a new record.
        If passInvoiceID = 0 Or AddNew Then
            TblInvoiceBindingSource.AddNew()
            ' Mono's AddNew leaves the position on the row that was current, and tells the lines
            ' of no first row.
            TblInvoiceBindingSource.Position = TblInvoiceBindingSource.Count - 1 : TblInvoiceBindingSource.ResetBindings(False)
            Navigator_Buttons_Show(False)
            ' Defaults are applied after AddNew so they land on the new row, not the one that was
            ' current.
            Set_New_defaults()
            blnNewRecord = True
        Else
            'Move to the invoice that has been passed
            Dim intPosition As Integer
            ' Find returns -1 when the ID is not in the filtered list.
            intPosition = TblInvoiceBindingSource.Find("invInvoiceID", passInvoiceID)
            TblInvoiceBindingSource.Position = intPosition
            ' Mono's list keeps the edit it began on the first invoice read, of whichever client: while it
            ' stands, each box written has every bound box read the row back, losing what was typed or
            ' worked out in the others.
            TblInvoiceBindingSource.EndEdit()
            ' Clearing the filter lets the source combo list every source for an existing invoice.
            PlInvoiceSourceBindingSource.Filter = ""
            ' Mono's combo rebuilt on the wider list selects nothing: it reads the invoice's source again.
            InvInvoiceSourceIDComboBox.DataBindings("SelectedValue").ReadValue()
        End If
        ' Mono's grid keeps the columns it found in the lines' list as it was first bound.
        TblInvoiceDetailsDataGridView.DataSource = Nothing : TblInvoiceDetailsDataGridView.DataSource = TblInvoiceDetailsBindingSource
    End Sub

    Public Sub Check_Appointments()
        'PURPOSE: Check for Appointments attached to this Quote/Invoice and update them if required
        '         This is only done on Changes made to the Quote or Invoice, not to the Status.

        'Declare variables
        Dim myConnectString As String = My.Settings.cleanersmateConnectionString
        Dim AppNo As Integer
        'Establish connections
        Dim myConnect = New OleDbConnection(myConnectString)
        'Create a command object using the cn connection
        Dim cmd As OleDbCommand = myConnect.CreateCommand

        ' An empty ID means the record has not been saved yet, so no appointment can be linked and
        ' the check is skipped.
        If InvInvoiceIDTextBox.Text <> "" Then


            'Get the current number of Appointments linked to this Quote/Invoice
            Dim strSql As String
            Try
                'Build the SQL statement testing the invInvoiceID linked to appInvoiceID
                strSql = "SELECT COUNT(*) FROM tblAppointment WHERE appInvoiceID = ?"
                'But only if the Appointment has not been completed
                strSql = strSql & "  AND (appStartDate > #" & Now.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "#)"


                'and execute against the database 
                myConnect.Open()
                ' The date literal is written as #MM/dd/yyyy#, the order Access expects whatever
                ' the machine's locale, and it means midnight today. Appointments later today
                ' therefore still count; for example, a 09:00 start today is after 00:00 today.
                Dim cmdTrans As New OleDb.OleDbCommand(strSql, myConnect)
                ' OleDb binds "?" placeholders by position, so the parameter name is not used and
                ' this must stay the first parameter added. CInt throws on non-numeric text, which
                ' the Catch below reports.
                cmdTrans.Parameters.AddWithValue("@appInvoiceID", CInt(InvInvoiceIDTextBox.Text))
                AppNo = CInt(cmdTrans.ExecuteScalar)
                'Clear the command
                strSql = Nothing
                myConnectString = Nothing

                If AppNo > 0 Then
                    'Display message
                    Dim myMessage As String
                    ' Picks singular or plural wording so that one appointment reads "There is 1
                    ' Appointment".
                    If AppNo = 1 Then
                        myMessage = "There is " & AppNo & " Appointment linked to this " & lblTitle.Text & "." & vbLf & "Do you wish to update this Appointment with the details you have changed?" & vbLf & "This WILL overwrite the existing data in the Appointment!"

                    Else
                        myMessage = "There are " & AppNo & " Appointments linked to this " & lblTitle.Text & "." & vbLf & "Do you wish to update these Appointments with the details you have changed?" & vbLf & "This WILL overwrite the existing data in the Appointment!"
                    End If
                    If MessageBox.Show(myMessage, lblTitle.Text & " Details Changed", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                        ' This runs while the connection is still open; it is closed only in the
                        ' Finally block.
                        Update_Appointment()
                    End If
                End If

            Catch ex As Exception
                MessageBox.Show(ex.ToString, "Error Checking Appointments", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' Closing here runs on success, on a declined prompt and after an error.
                myConnect.Close()
            End Try
        End If
    End Sub

#End Region

End Class
