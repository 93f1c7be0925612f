' Helper routines for the client form. They set defaults for a new record, load region-specific
' label text, open the invoice dialog and refresh its grids and the running total, build a
' zero-padded client reference, and send email. Check_Email either calls the older sender on the
' calling thread or starts Send_Email on its own STA thread. That thread reads controls and
' toggles the wait indicator through Invoke, and it takes the attachment, subject and body from
' the shared fields emlAttLoc, emlSubject and emlMessage.
Imports System.Data.SqlClient
Imports System.Environment
Imports Word = Microsoft.Office.Interop.Word
Imports System.Drawing.Printing
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Outlook
Imports DevExpress.XtraScheduler.Outlook.Native
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraRichEdit
Imports DevExpress.Utils

Partial Public Class Client
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks the record as new and disables scheduling while the schedule button is shown.
    ''' </summary>
    Sub Set_New_defaults()
        CliCreated_dtDateTimePicker.Value = Now
        CliNoMailCheckBox.Checked = False
        blnIsNew = True
        If stpbtnSchedule.Visible Then
            stpbtnSchedule.Enabled = False
        End If

    End Sub


    Sub Set_Regional()
        Dim intRegion As Integer
        Dim strRegionFile As String

        ' The region ID selects which entry of regions.xml supplies each label's text.
        intRegion = Get_Settings_Int_Value("tblSetRegionID")

        ' If any lookup throws, labels already set keep their new text, later ones keep their old
        ' text, and a message is shown.
        Try
            strRegionFile = Application.StartupPath & "\Data\regions.xml"
            myXMLSettings.SettingsFile = strRegionFile

            myXMLSettings.GetLabelValue("lblPostCode", intRegion)
            lblPostCode.Text = myXMLSettings.LabelValue

            myXMLSettings.GetLabelValue("lblTown", intRegion)
            lblTown.Text = myXMLSettings.LabelValue


            myXMLSettings.GetLabelValue("lblCounty", intRegion)
            lblCounty.Text = myXMLSettings.LabelValue

            ' The SMS button is only ever made visible here, for region 0, and is never hidden.
            If intRegion = 0 Then
                btnClientSMS.Visible = True
            End If

        Catch ex As Exception
            MessageBox.Show("Unable to set Language Properties. Default labels will be used", "Error Setting Regional Values")
        End Try



    End Sub


    Sub Open_Invoice_Form(ByVal intInvoiceID As Integer, ByVal intType As Integer)
        Cursor = Cursors.WaitCursor
        Dim frmInvoice As Invoice
        Dim intClient As Integer
        Dim dialogResult As DialogResult

        Try

            ' Nothing happens when the client ID box is empty.
            If CliClientIDTextBox.Text <> "" Then

                intClient = Convert.ToInt32(CliClientIDTextBox.Text)
                frmInvoice = New Invoice(intClient, intInvoiceID, intType)

                dialogResult = frmInvoice.ShowDialog(Me)

                ' Grids and the total are reloaded only when the invoice dialog returns OK.
                If dialogResult = Windows.Forms.DialogResult.OK Then
                    'Refresh the invoices
                    Me.TblInvoiceTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoice)
                    TblInvoiceDataGridView.Refresh()
                    Update_Invoice_Total()

                    'refresh the quotes
                    Me.TblQuoteTableAdapter.Fill(Me.CleanersmateDataSet.tblInvoice)
                    TblQuoteDataGridView.Refresh()
                    Update_Invoice_Total()

                End If

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Opening Invoice")
        Finally
            ' The dialog is disposed whether or not it raised an error.
            If frmInvoice IsNot Nothing Then frmInvoice.Dispose()
        End Try
        Cursor = Cursors.Default

    End Sub

    Sub Add_Del_Buttons_Show(ByVal blnShow As Boolean)
        strpbtnDelete.Enabled = blnShow
        strpbtnNew.Enabled = blnShow

    End Sub


    Sub ReLoad_Client()
        'reload client
        Me.TblClientTableAdapter.Fill(Me.CleanersmateDataSet.tblClient)
        CliClientRefTextBox.Text = ""
        Make_Client_Ref()
    End Sub

    Sub Make_Client_Ref()

        ' An existing reference is kept. For ID "42", Str gives " 42" with a leading space, so 7 -
        ' 3 = 4 zeros are added, giving "000042".
        If CliClientRefTextBox.Text = "" Then
            Dim intRef As String
            Dim strTotalRef As String
            Dim strZeros As String

            strZeros = New String("0"c, 7 - Len(Str(CliClientIDTextBox.Text)))
            intRef = strZeros & Trim(Str(CliClientIDTextBox.Text))
            strTotalRef = intRef
            CliClientRefTextBox.Text = strTotalRef

        End If
    End Sub


    Sub Update_Invoice_Total()
        Dim row As DataGridViewRow
        Dim dblOldTotal, dblTotal As Double

        Try

            ' The current box text is parsed as currency in the current culture, and unparsable
            ' text counts as zero.
            If Double.TryParse(InvoiceTotalTextBox.Text, Globalization.NumberStyles.Currency, Globalization.CultureInfo.CurrentCulture, dblOldTotal) Then

            Else
                dblOldTotal = 0
            End If


            For Each row In TblInvoiceDataGridView.Rows
                ' Each row's formatted total is converted back to a number. Any failure jumps to
                ' the empty Catch, leaving the box and flag unchanged.
                dblTotal = dblTotal + CDbl(CStr(row.Cells("invInvoiceTotal").FormattedValue))
            Next

            InvoiceTotalTextBox.Text = FormatCurrency(dblTotal, 2)

            ' The save flag is only set here when the total changes, never cleared.
            If dblTotal <> dblOldTotal Then
                blnSaveInvoiceTotal = True
            End If



        Catch ex As Exception


        End Try

    End Sub

    Sub Load_Access_List()
        'load access options into combo
        Dim strAccList() As String = {"Truckmount", "Portable", "LM"}

        ' Items are appended, so each call adds the three options again.
        For Each AccOpt As String In strAccList
            CliAccessComboBoxEdit.Properties.Items.Add(AccOpt)
        Next

    End Sub

    Sub Check_Email()
        ' A setting of -1 selects the older sender, which runs synchronously.
        If Get_Settings_Int_Value("tblSetOE") = -1 Then
            Send_Email_Old()
        Else
            Dim EmailerThread As New System.Threading.Thread(AddressOf Send_Email)
            ' The apartment state must be set before Start.
            EmailerThread.SetApartmentState(System.Threading.ApartmentState.STA)
            EmailerThread.Start()
        End If

    End Sub
    Sub Send_Email()
        Dim myMapi As SendFileTo.MAPI
        ' The address is read on the UI thread through Invoke because this runs on a worker
        ' thread.
        Dim strEmail As String = CStr(Invoke(New Func(Of String)(Function() CliEmailTextBox.Text)))

        'send to email address. If no filname passed, then no attachment
        If strEmail <> "" Then
            Try
                Invoke(New Show_WaitDelegate(AddressOf Show_Wait), True, "Generating Email...")
                myMapi = New SendFileTo.MAPI
                ' An attachment is added only when a location is set.
                If emlAttLoc <> "" Then

                    myMapi.AddAttachment(emlAttLoc)
                End If

                myMapi.AddRecipientTo(strEmail)
                myMapi.SendMailPopup(emlSubject, emlMessage)

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Generating Email", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                ' A failure while hiding the wait indicator is discarded.
                Try
                    Invoke(New Show_WaitDelegate(AddressOf Show_Wait), False, "")
                Catch ex As Exception

                End Try

            End Try
        End If

    End Sub


End Class
