' Extends a scheduler appointment edit form so that an appointment can be linked to one client and
' one invoice or quote, which are read through OleDb queries. UpdateFormCore takes the linked ids
' from the custom controller, or from the global ids when those are above 0, and copies them back
' to the controller. The Load handler then builds a summary for each id that is set. The summary
' functions fill the summary labels and, when the populate flag is on, also overwrite the subject,
' location and description boxes. They also set the button captions that the click handlers test.
' The click handlers either open the linked record after a count query confirms it still exists,
' or let the user pick one and store the chosen id on the controller.
#Region " Imports "

Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Data.OleDb
Imports System.Windows.Forms

#End Region

Public Class frmAppointment

#Region " Private Variables "

    ''' <summary>
    ''' Linked client id. 0 means no client is linked; Load and the click handlers only act on
    ''' values above 0, and it is reset to 0 when the client no longer exists.
    ''' </summary>
    Private myClientID As Int32 = 0
    ''' <summary>
    ''' Linked invoice or quote id, with the same 0-means-unlinked rule as myClientID.
    ''' </summary>
    Private myInvoiceID As Int32 = 0
    ''' <summary>
    ''' The last matching step in UpdateFormCore wins. For example, a global client id sets this
    ''' True, but an invoice id then found on the controller sets it back to False.
    ''' </summary>
    Private myPopulate As Boolean ' Control if we are fetching the data for the text boxes or just the invoice/client id


#End Region

    ''' <summary>
    ''' Runs only the designer setup. UpdateForm is not called, so no linked ids are read.
    ''' </summary>
    Public Sub New()

        Me.InitializeComponent()

    End Sub

#Region "New"
    ''' <summary>
    ''' UpdateForm runs after InitializeComponent so that the designer controls exist when
    ''' UpdateFormCore and the base code fill them.
    ''' </summary>
    Public Sub New(ByVal sc As SchedulerControl, ByVal app As Appointment, ByVal openRecurrenceForm As Boolean)
        MyBase.New(sc, app, openRecurrenceForm)
        InitializeComponent()

        UpdateForm()
    End Sub


    ''' <summary>
    ''' Returns the custom controller that holds cusClientID and cusInvoiceID. Every
    ''' CType(Controller, MyAppointmentFormController) cast in this class depends on this override.
    ''' </summary>
    Protected Overrides Function CreateController(ByVal control As SchedulerControl, ByVal apt As Appointment) As AppointmentFormController

        Return New MyAppointmentFormController(control, apt)

    End Function


#End Region


    ''' <summary>
    ''' Resolves the ids after the base update, in a fixed order: controller client, global client,
    ''' controller invoice, global invoice. A global id above 0 overrides the controller value and
    ''' is written back to it. For example, controller client 12 with global client 30 leaves both
    ''' myClientID and the controller at 30, with myPopulate True.
    ''' </summary>
    Protected Overrides Sub UpdateFormCore()
        MyBase.UpdateFormCore()

        ' cusClientID is Nothing when no client is attached, so the cast runs only when a value
        ' exists.
        If CType(Controller, MyAppointmentFormController).cusClientID IsNot Nothing Then
            myClientID = CType(CType(Controller, MyAppointmentFormController).cusClientID, Int32)
            myPopulate = False
        End If

        If gblAppClientID > 0 Then
            myClientID = gblAppClientID
            CType(Controller, MyAppointmentFormController).cusClientID = myClientID
            myPopulate = True
        End If

        If CType(Controller, MyAppointmentFormController).cusInvoiceID IsNot Nothing Then
            myInvoiceID = CType(CType(Controller, MyAppointmentFormController).cusInvoiceID, Int32)
            myPopulate = False
        End If

        If gblAppInvoiceID > 0 Then
            myInvoiceID = gblAppInvoiceID
            CType(Controller, MyAppointmentFormController).cusInvoiceID = myInvoiceID
            myPopulate = True
        End If

    End Sub


    ''' <summary>
    ''' Runs after UpdateFormCore has set the ids. The invoice summary is built first and the client
    ''' summary second. When both ids are set and myPopulate is True, the client's subject and
    ''' location therefore replace the ones the invoice summary wrote.
    ''' </summary>
    Private Sub frmAppointment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.Default

        If myInvoiceID > 0 Then
            lblInvoiceSummary.Text = Get_Invoice_Summary(myInvoiceID, myPopulate)
        End If

        If myClientID > 0 Then
            lblClientSummary.Text = Get_Client_Summary(myClientID, myPopulate)

        End If

        'If frmAppointment is called from our frmCalendar then we hide the client and invoice buttons

        If Me.Owner.Name = "frmCalendar" Then

            btnClient.Visible = False
            btnInvoice.Visible = False

        End If

    End Sub


    ''' <summary>
    ''' Returns the business name, a space, then title, first and last name, appended once for each
    ''' row the query returns. When blnPopulate is True it also writes the joined address to
    ''' tbLocation and the reference, summary and phone numbers to tbSubject. On success it captions
    ''' btnClient "View Client" and disables btnInvoice.
    ''' </summary>
    Private Function Get_Client_Summary(ByVal ClientID As Integer, ByVal blnPopulate As Boolean) As String

        Dim myClientSummary As String = ""
        Dim myAddress As String
        Dim myClientFullName As String
        Dim myClientTitle As String
        Dim myClientFirstName As String
        Dim myClientLastName As String
        Dim myBusinessName As String
        Dim myTelephone As String

        If ClientID > 0 Then

            Dim ConnectionString = My.Settings.cleanersmateConnectionString

            'We can use the same sql as on the calendar as we want the same fields back. 
            Dim sql As String = "SELECT tblClient.*, plTitle.plTitleValue " & _
                                "FROM  plTitle RIGHT JOIN tblClient ON plTitle.plTitleId = tblClient.cliTitleID " & _
                                "WHERE cliClientID = ?"

            Using cn As New OleDbConnection(ConnectionString)

                Try

                    Dim cmd As OleDbCommand

                    cn.Open()

                    cmd = New OleDbCommand(sql, cn)
                    ' OleDb parameters bind by position, so this one value fills the single ?
                    ' placeholder whatever its name.
                    cmd.Parameters.AddWithValue("?", ClientID)

                    Using dr As OleDbDataReader = cmd.ExecuteReader

                        While dr.Read

                            myBusinessName = dr.Item("cliBusinessName").ToString

                            myClientTitle = dr.Item("plTitleValue").ToString
                            ' A trailing space is added only to a non-empty title or first name,
                            ' so missing parts leave no doubled spaces. For example, title "Mr",
                            ' an empty first name and last name "Smith" give "Mr Smith".
                            If myClientTitle <> "" Then
                                myClientTitle = myClientTitle & " "
                            End If

                            myClientFirstName = dr.Item("cliClientFirstName").ToString
                            If myClientFirstName <> "" Then
                                myClientFirstName = myClientFirstName & " "
                            End If
                            myClientLastName = dr.Item("cliClientLastName").ToString

                            ' The space is added even when the business name is empty, so a client
                            ' with no business name gets a summary such as " Mr Smith".
                            myClientSummary = myClientSummary & IIf(myBusinessName = "", "", myBusinessName) & " "

                            myClientFullName = IIf(myClientTitle = "", "", myClientTitle) & _
                                                IIf(myClientFirstName = "", "", myClientFirstName) & _
                                                IIf(myClientLastName = "", "", myClientLastName)

                            myClientSummary = myClientSummary & IIf(myClientFullName = "", "", myClientFullName)

                            myAddress = dr.Item("cliAdd1").ToString

                            If dr.Item("cliAdd2").ToString <> "" Then
                                myAddress = myAddress & ", " & dr.Item("cliAdd2").ToString
                            End If
                            If dr.Item("cliAdd3").ToString <> "" Then
                                myAddress = myAddress & ", " & dr.Item("cliAdd3").ToString
                            End If
                            If dr.Item("cliTown").ToString <> "" Then
                                myAddress = myAddress & ", " & dr.Item("cliTown").ToString
                            End If
                            If dr.Item("cliCounty").ToString <> "" Then
                                myAddress = myAddress & ", " & dr.Item("cliCounty").ToString
                            End If
                            myAddress = myAddress & ", " & dr.Item("cliPostCode").ToString
                            ' The text boxes are overwritten only when populating. Otherwise the
                            ' subject and location keep whatever text they already hold.
                            If blnPopulate Then
                                tbLocation.Text = myAddress

                                ' Each phone label is added only when its number is non-empty.
                                ' Work and Mobile carry a leading space as the separator.
                                myTelephone = IIf(dr.Item("cliHomeTel").ToString = "", "", "Home: " & dr.Item("cliHomeTel").ToString)

                                myTelephone = myTelephone & IIf(dr.Item("cliWorkTel").ToString = "", "", " Work: " & dr.Item("cliWorkTel").ToString)

                                myTelephone = myTelephone & IIf(dr.Item("cliMobile").ToString = "", "", " Mobile: " & dr.Item("cliMobile").ToString)


                                tbSubject.Text = dr.Item("cliClientRef").ToString & " " & myClientSummary & " " & myTelephone
                                myTelephone = Nothing

                            End If
                            myAddress = Nothing
                        End While

                    End Using

                    cn.Close()
                    cmd.Dispose()

                    ' btnClient_Click reads these captions, so "View Client" switches the button
                    ' to opening the client form.
                    btnClient.Text = "View Client"
                    btnInvoice.Enabled = False

                Catch ex As Exception
                    ' The error is shown and swallowed, so the caller still gets a string and the
                    ' button captions stay as they were.
                    MessageBox.Show(ex.Message, "Error Retrieving Client Information")

                Finally

                    cn.Dispose()
                    ConnectionString = Nothing
                    sql = Nothing

                End Try

            End Using

        End If

        Return myClientSummary


    End Function

    ''' <summary>
    ''' Builds the client form first, then counts matching client rows, and shows the form modally
    ''' only when the count is above 0. A count of 0, including one left by a failed query, clears
    ''' the link on both this form and the controller.
    ''' </summary>
    Private Sub Open_Client_Form(ByVal intClientID As Integer, Optional ByVal txtClientRef As String = "")
        Me.Cursor = Cursors.WaitCursor
        Dim sql As String
        'Opens the Client Form with a record

        Dim frmClientReUse As New Client(intClientID, txtClientRef)

        'Validate that the client number exists

        'Open the database
        Dim cn As OleDbConnection
        Dim cmdValid As OleDbCommand

        Dim myCount As Int32 = 0


        Dim ConnectionString As String = My.Settings.cleanersmateConnectionString

        cn = New OleDbConnection(ConnectionString)
        cmdValid = cn.CreateCommand

        Try

            sql = "SELECT COUNT(*) FROM tblClient WHERE cliClientID = ?"

            cn.Open()

            Dim cmd As New OleDbCommand(sql, cn)
            cmd.Parameters.AddWithValue("?", intClientID)

            ' ExecuteScalar returns an Object, which VB converts to Int32 on assignment.
            myCount = cmd.ExecuteScalar()

            sql = Nothing
            ConnectionString = Nothing

        Catch ex As Exception
            MessageBox.Show(ex.ToString, _
                         "Error Checking if Client Exists", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)

        Finally
            ' Closed in Finally so that the connection is released whether or not the count
            ' succeeded.
            cn.Close()
        End Try

        'Open the form
        Try

            If myCount > 0 Then

                frmClientReUse.ShowDialog(Me)
            Else
                MessageBox.Show("The Client ID cannot be found, the Client may have been deleted.", "Client ID has been reset", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Information)
                myClientID = 0
                CType(Controller, MyAppointmentFormController).cusClientID = myClientID
            End If


        Finally
            ' Forms shown with ShowDialog are not disposed when they close, so the client form is
            ' disposed here in every path.
            frmClientReUse.Dispose()

        End Try

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns "number - first address line - last address line" for the invoice or quote. The
    ''' address lines are stored separated by line feeds. When blnPopulate is True it fills the
    ''' subject, location and description, then appends the client's phones to the subject using a
    ''' second query on the same open connection. Type 1 is captioned as an invoice and any other
    ''' type as a quote.
    ''' </summary>
    Public Function Get_Invoice_Summary(ByVal InvoiceId As Integer, ByVal blnPopulate As Boolean) As String

        Dim myAddress As String
        Dim splitString() As String
        Dim myLocationText As String
        Dim myInvoiceText As String
        Dim myInvoiceType As Integer = 1
        ' This local shadows the form field, so the client id read from the invoice never changes
        ' the form's linked client.
        Dim myClientID As Integer
        Dim myInvoiceTotal As Double

        ' Starts empty, so an id of 0, no matching row, or an error before the first row is read
        ' all return "".
        Get_Invoice_Summary = ""

        If InvoiceId > 0 Then

            Dim ConnectionString = My.Settings.cleanersmateConnectionString

            'We can use the same sql as on the calendar as we want the same fields back. 
            Dim sqlInv As String = "SELECT * FROM tblInvoice WHERE invInvoiceID = ?"
            Dim sqlClient As String

            Using cn As New OleDbConnection(ConnectionString)

                Try

                    Dim cmd As OleDbCommand
                    Dim cmdClient As OleDbCommand

                    cn.Open()

                    cmd = New OleDbCommand(sqlInv, cn)
                    cmd.Parameters.AddWithValue("?", InvoiceId)

                    Using dr As OleDbDataReader = cmd.ExecuteReader

                        Do While dr.Read

                            myLocationText = ""
                            myInvoiceText = dr.Item("invInvoiceNumber").ToString
                            myAddress = dr.Item("invInvoiceAddress").ToString
                            myInvoiceType = CInt(dr.Item("invInvoiceTypeID"))
                            myClientID = CInt(dr.Item("invClientID"))
                            myInvoiceText = myInvoiceText & " - "
                            myInvoiceTotal = CDbl(dr.Item("invInvoiceTotal"))

                            If myAddress <> "" Then
                                ' With a single address line, the first and last elements are the
                                ' same. For example, "A" gives "INV1 - A - A", and "A", line feed,
                                ' "B" gives "INV1 - A - B" with location "A, B".
                                splitString = myAddress.Split(ControlChars.Lf)
                                myInvoiceText = myInvoiceText & splitString(0) & " - " & _
                                               splitString(UBound(splitString))
                                myAddress = Replace(myAddress, ControlChars.Lf, ", ")
                                myLocationText = myAddress
                            End If

                            Get_Invoice_Summary = myInvoiceText

                            If blnPopulate Then
                                tbSubject.Text = myInvoiceText
                                tbLocation.Text = myLocationText

                                ' The description is the total as currency, a blank line, then the
                                ' lines from Get_Invoice_Details.
                                If myInvoiceType = 1 Then
                                    tbDescription.Text = "Invoice Total: " & FormatCurrency(myInvoiceTotal, 2) & vbNewLine & vbNewLine & _
                                                     Get_Invoice_Details(InvoiceId)
                                Else
                                    tbDescription.Text = "Quote Total: " & FormatCurrency(myInvoiceTotal, 2) & vbNewLine & vbNewLine & _
                                                    Get_Invoice_Details(InvoiceId)
                                End If

                            End If
                            myAddress = Nothing
                            splitString = Nothing

                        Loop

                    End Using


                    'Get the Client telephone numbers so that we can add them to the subject

                    sqlClient = "SELECT tblClient.* " & _
                               "FROM tblClient " & _
                               "WHERE cliClientID = ?"

                    ' Uses the client id from the last invoice row read, which stays 0 if no row
                    ' was read. The command is executed only when populating.
                    cmdClient = New OleDbCommand(sqlClient, cn)
                    cmdClient.Parameters.AddWithValue("?", myClientID)

                    If blnPopulate Then

                        Dim myclientText As String

                        Using dr1 As OleDbDataReader = cmdClient.ExecuteReader
                            Do While dr1.Read

                                myclientText = IIf(dr1.Item("cliHomeTel").ToString = "", "", "Home: " & dr1.Item("cliHomeTel").ToString)

                                myclientText = myclientText & IIf(dr1.Item("cliWorkTel").ToString = "", "", " Work: " & dr1.Item("cliWorkTel").ToString)

                                myclientText = myclientText & IIf(dr1.Item("cliMobile").ToString = "", "", " Mobile: " & dr1.Item("cliMobile").ToString)


                                ' Each client row appends another " - " segment of phone numbers
                                ' to whatever subject the invoice loop left.
                                tbSubject.Text = tbSubject.Text & " - " & myclientText

                            Loop
                        End Using

                    End If

                    cmdClient.Dispose()
                    cmd.Dispose()

                    ' btnInvoice_Click reads these captions and passes type 1 for "View Invoice"
                    ' and type 2 for "View Quote". btnClient is then disabled.
                    If myInvoiceType = 1 Then
                        btnInvoice.Text = "View Invoice"
                    Else
                        btnInvoice.Text = "View Quote"
                    End If

                    btnClient.Enabled = False

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Error Retrieving Invoice/Quote Information")

                Finally

                    cn.Dispose()
                    ConnectionString = Nothing
                    sqlInv = Nothing
                    sqlClient = Nothing
                End Try

            End Using

        End If

    End Function


    ''' <summary>
    ''' Returns one "service - description" line per detail row, joined with new lines and with no
    ''' trailing new line. Rows whose service id has no match in plService are dropped by the inner
    ''' join. On error it shows a message and returns the lines gathered so far.
    ''' </summary>
    Public Function Get_Invoice_Details(ByVal InvoiceID As Integer) As String
        Dim ConnectionString = My.Settings.cleanersmateConnectionString

        Dim sqlDetails As String = "SELECT tblInvoiceDetails.*, plService.plServiceValue, tblInvoiceDetails.detInvoiceID " & _
                                "FROM plService INNER JOIN tblInvoiceDetails ON plService.plServiceID = tblInvoiceDetails.detDetailsServiceID " & _
                                "WHERE tblInvoiceDetails.detInvoiceID = ?"

        Dim myDetails As String = ""

        Using cn As New OleDbConnection(ConnectionString)

            Try

                cn.Open()
                Dim cmdDetails As OleDbCommand
                cmdDetails = New OleDbCommand(sqlDetails, cn)
                cmdDetails.Parameters.AddWithValue("?", InvoiceID)

                Using dr As OleDbDataReader = cmdDetails.ExecuteReader

                    Dim mytext As String

                    Do While dr.Read

                        mytext = dr.Item("plServiceValue").ToString
                        mytext = mytext & " - " & dr.Item("detDetailsServiceDesc").ToString
                        If myDetails = "" Then
                            myDetails = mytext
                        Else
                            myDetails = myDetails & vbNewLine & mytext
                        End If
                    Loop

                    mytext = Nothing
                End Using

                cmdDetails.Dispose()

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Retrieving the Details for the Invoice/Quote")

            Finally
                cn.Dispose()

                ConnectionString = Nothing
                sqlDetails = Nothing
            End Try
        End Using

        Return myDetails

    End Function

    ''' <summary>
    ''' Follows the same exists-then-show pattern as Open_Client_Form, but checks tblInvoice and
    ''' passes the type and client id to the Invoice form.
    ''' </summary>
    Public Sub Open_Invoice_Form(ByVal intInvoiceID As Integer, ByVal intType As Integer, ByVal intClientID As Integer)
        Me.Cursor = Cursors.WaitCursor
        Dim sql As String
        'Opens the Invoice Form with a record

        Dim frmInvoiceReUse = New Invoice(intClientID, intInvoiceID, intType)

        'Validate that the invoice number exists

        'Open the database
        Dim cn As OleDbConnection
        Dim cmdValid As OleDbCommand

        Dim myCount As Int32 = 0


        Dim ConnectionString As String = My.Settings.cleanersmateConnectionString

        cn = New OleDbConnection(ConnectionString)
        cmdValid = cn.CreateCommand

        Try

            sql = "SELECT COUNT(*) FROM tblInvoice WHERE invInvoiceID = ?"

            cn.Open()

            Dim cmd As New OleDbCommand(sql, cn)
            cmd.Parameters.AddWithValue("?", intInvoiceID)

            myCount = cmd.ExecuteScalar()

            sql = Nothing
            ConnectionString = Nothing

        Catch ex As Exception
            MessageBox.Show(ex.ToString, _
                         "Error Checking if Invoice/Quote Exists", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Error)

        Finally
            cn.Close()
        End Try

        'Open the form
        Try

            If myCount > 0 Then
                ' Only an OK result from the invoice form affects this form: its DialogResult
                ' becomes Yes and it hides. Any other result leaves it showing.
                Dim frmint As DialogResult = frmInvoiceReUse.ShowDialog(Me)
                If frmint = Windows.Forms.DialogResult.OK Then
                    Me.DialogResult = Windows.Forms.DialogResult.Yes
                    Me.Hide()
                End If
            Else
                MessageBox.Show("The Invoice/Quote number cannot be found, it may have been deleted.", "Invoice/Quote Number has been reset", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Information)
                ' A count of 0, including one left by a failed query, clears the invoice link here
                ' and on the controller.
                myInvoiceID = 0
                CType(Controller, MyAppointmentFormController).cusInvoiceID = myInvoiceID
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Opening Invoice/Quote")

        Finally
            frmInvoiceReUse.Dispose()

        End Try

        Me.Cursor = Cursors.Default
    End Sub


    ''' <summary>
    ''' Acts on the caption set by Get_Client_Summary. "View Client" opens the linked client, and
    ''' "Select Client" opens the picker only when no client is linked. Any other caption does
    ''' nothing.
    ''' </summary>
    Private Sub btnClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClient.Click

        If btnClient.Text = "View Client" Then
            If myClientID > 0 Then
                Open_Client_Form(myClientID)
            End If

        ElseIf btnClient.Text = "Select Client" Then

            If myClientID = 0 Then
                Dim frmNew As New frmSelectClient

                Try
                    Me.Cursor = Cursors.WaitCursor
                    If frmNew.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' The picker reports its choice through gblSelectedClient, and only a
                        ' positive id is linked.
                        If gblSelectedClient > 0 Then
                            myClientID = gblSelectedClient
                            'We have only selected the client and not the address, needs an appointment to have both so just give them the appointment one
                            lblClientSummary.Text = Get_Client_Summary(myClientID, True)
                            ' Writing to the controller means later UpdateFormCore calls find this
                            ' client.
                            CType(Controller, MyAppointmentFormController).cusClientID = myClientID
                        End If
                    End If
                Finally
                    frmNew.Dispose()
                    Me.Cursor = Cursors.Default
                End Try
            End If

        End If
    End Sub


    ''' <summary>
    ''' The invoice type comes from the caption, 1 for an invoice and 2 for a quote, and the client
    ''' id is passed as 0. Selecting is allowed only while no invoice is linked.
    ''' </summary>
    Private Sub btnInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoice.Click

        If btnInvoice.Text = "View Invoice" Then

            If myInvoiceID > 0 Then
                Open_Invoice_Form(myInvoiceID, 1, 0)
            End If

        ElseIf btnInvoice.Text = "View Quote" Then

            If myInvoiceID > 0 Then
                Open_Invoice_Form(myInvoiceID, 2, 0)
            End If

        ElseIf btnInvoice.Text = "Select Invoice/Quote" Then

            If myInvoiceID = 0 Then
                Dim frmNew As New frmSelectInvoice

                Try
                    Me.Cursor = Cursors.WaitCursor
                    If frmNew.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' The picker reports its choice through gblSelectedInvoice. A positive id
                        ' is summarised with populate True, so the subject, location and
                        ' description are filled from the chosen record before the id is stored on
                        ' the controller.
                        If gblSelectedInvoice > 0 Then
                            myInvoiceID = gblSelectedInvoice
                            lblInvoiceSummary.Text = Get_Invoice_Summary(myInvoiceID, True)
                            CType(Controller, MyAppointmentFormController).cusInvoiceID = myInvoiceID
                        End If
                    End If
                Finally
                    frmNew.Dispose()
                    Me.Cursor = Cursors.Default
                End Try

            End If

        End If
    End Sub

End Class
