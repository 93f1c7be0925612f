' Runs a marketing mail-out to the clients in the DataTable given to the constructor, as a Word
' letter merge, a threaded e-mail merge or an SMS send, and records it as a tblMarketing row with
' one lnkClientMarketing link per client row. A letter merge writes the clients to a CSV file
' under the common application data folder, points Word's mail merge at it, and then saves the
' record. An e-mail merge picks a template through frmEmail and sends one Chilkat message to each
' client with an address on a worker thread. That thread hands progress, the elapsed-time timer
' and the final save back to the UI thread through Invoke. Form load starts the new tblMarketing
' row that the bound controls edit, so Save_record depends on that row already existing.
' Unlicensed copies cap letter merges with marker files and e-mails with a row count.
Imports System.IO
Imports System.Text
Imports Chilkat
Imports System.Threading

Public Class frmMailMerge

    ''' <summary>
    ''' Client rows for this mail-out; the code reads the Title, FirstInitial, FirstName, LastName,
    ''' Email and ClientID columns from them.
    ''' </summary>
    Dim passDT As DataTable
    ''' <summary>
    ''' Set while Merge_Letter drives Word and cleared again in its Finally block.
    ''' </summary>
    Dim wrdApp As Word.Application
    Dim wrdDoc As Word._Document
    ''' <summary>
    ''' Elapsed-seconds count for Timer1_Tick, reset by btnSend_Click; the locals of the same name
    ''' in Do_Merge, Send_Email and btnSend_Click hide this field.
    ''' </summary>
    Dim intCounter As Integer = 0
    Dim MergeDT As DataTable

    Public Sub New(ByVal DT As Data.DataTable)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' A letter has no e-mail template: the empty box is saved as Null, as the designer's
        ' formatting does on .NET, where Mono's binding cannot turn it into a number.
        AddHandler MrkEmailIDTextBox.DataBindings("Text").Parse, Sub(s, e) If e.Value = "" Then e.Value = DBNull.Value
        ' The same formatting shows the new record's flag, which Mono's binding cannot turn into a
        ' CheckState.
        AddHandler LastInsertCheckBox.DataBindings("CheckState").Format, Sub(s, e) e.Value = If(IsDBNull(e.Value), CheckState.Indeterminate, If(e.Value, CheckState.Checked, CheckState.Unchecked))

        ' Kept for the CSV export, the e-mail loop, the link rows written by Save_record and the
        ' SMS form.
        passDT = DT
    End Sub

    Private Sub btnGetFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetFile.Click
        opnFile.Title = "Select Merge Document"

        If opnFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtFileLoc.Text = opnFile.FileName
            ' The document path is also written into the bound record, so the saved marketing row
            ' names the letter used.
            MrkDocumentTextBox.Text = opnFile.FileName
        End If
    End Sub

    ''' <summary>
    ''' Writes the whole table to strFileLoc through DataTableHelper; returns False after showing
    ''' the error, so callers skip the merge or the launch that would need the file.
    ''' </summary>
    Public Function Create_CSV_Source(ByVal strFileLoc As String, ByVal dt As DataTable) As Boolean
        Try
            ' The writer replaces any existing file at this path, so each merge reads only the
            ' current clients.
            Dim sw As New System.IO.StreamWriter(strFileLoc)
            DataTableHelper.ProduceCSV(dt, sw, True)
            sw.Close()

            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating CSV")
            Return False
        End Try
    End Function

    Public Sub Merge_Letter()
        ' Must be the same path Do_Merge writes the CSV to, because Word reads its merge data from
        ' here.
        Dim strCVSfilePath As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Merge\mergedata.txt"
        Dim objMailMerge As Word.MailMerge
        Dim objFields As Word.MailMergeFields
        Dim objSelection As Word.Selection

        Try
            ' Connect or start Word instance
            wrdApp = CreateObject("Word.Application")
            ' Word stays visible so the user can see, print or save the new merged document, which
            ' this method leaves open.
            wrdApp.Visible = True

            ' Open the Client Word document.
            wrdDoc = wrdApp.Documents.Open(txtFileLoc.Text)
            wrdDoc.Select()

            ' Create objects referencing the active 
            ' Word Application this application automates.
            objSelection = wrdApp.Selection

            ' The data source is attached before Execute, since the merge takes its field values
            ' from this CSV.
            objMailMerge = wrdDoc.MailMerge

            ' Open merge file, direct Word to look in it for matching
            ' field names and destination of merged document.
            wrdDoc.MailMerge.OpenDataSource(strCVSfilePath)

            ' Set the merge type to be completed (in this case a new document)
            objMailMerge.Destination = Word.WdMailMergeDestination.wdSendToNewDocument


            ' Execute(False) runs the merge without pausing on errors and produces one new Word
            ' document for the whole client list.
            objMailMerge.Execute(False)


            ' Marking the template as saved and closing it without saving leaves the letter file
            ' on disk unchanged by the merge.
            wrdDoc.Saved = True

            wrdDoc.Close(False)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Merging to selected Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Only the references are dropped here; the Word instance itself is not quit.
            objFields = Nothing
            objMailMerge = Nothing
            objSelection = Nothing
            wrdDoc = Nothing
            wrdApp = Nothing
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' An empty path means neither form load nor the file picker supplied a document.
        If txtFileLoc.Text = "" Then
            MessageBox.Show("Please Select your Merge Document", "Document Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Try

                ' Evaluation copies allow two merges in total, tracked by which marker file exists
                ' in the Merge folder under the start-up path.
                If Not utils.Is_Licensed Then
                    Dim strFile1 As String = Application.StartupPath & "\Merge\1000.txt"
                    Dim strFile2 As String = Application.StartupPath & "\Merge\2000.txt"

                    ' File1 exists = First use so let them have 2 times otherwise nothing
                    If (IO.File.Exists(strFile1)) Then
                        ' Second use: marker 1000 is swapped for marker 2000, so any later click
                        ' reaches the refusal branch below.
                        IO.File.Delete(strFile1)

                        ' Create a file to write to. 
                        Dim sw As StreamWriter = File.CreateText(strFile2)

                        ' The marker is written before the merge runs, so a merge that then fails
                        ' still uses up this turn.
                        MessageBox.Show("The Evaluation Version will only allow you to complete 1 more mail merge" & vbCrLf & "After purchase you will be able to perform unlimited merges", "Evaluation Version", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Do_Merge()
                        sw.Close()
                    Else
                        ' File2 exists =  The person has had 2 merges
                        If (IO.File.Exists(strFile2)) Then
                            ' Marker 2000 means both evaluation merges are used, so no merge runs.
                            MessageBox.Show("You have now completed the two mail merges allowed for the Evaluation Version." & vbCrLf & "After purchase you will be able to perform unlimited merges", "Evaluation Version", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else ' No file 1 or 2 so give them 2 merges
                            ' Create a file to write to. 
                            Dim sw As StreamWriter = File.CreateText(strFile1)

                            ' No marker yet means first use; marker 1000 is created and the merge
                            ' runs.
                            MessageBox.Show("The Evaluation Version will only allow you to complete 2 mail merges" & vbCrLf & "After purchase you will be able to perform unlimited merges", "Evaluation Version", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            Do_Merge()
                            sw.Close()
                        End If
                    End If
                Else
                    Do_Merge()
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Checking Evaluation Merges", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Sequence for a letter: make sure the merge folder exists, write the CSV, run the Word merge,
    ''' fill in the record's document, name and type, then save and close.
    ''' </summary>
    Private Sub Do_Merge()
        Dim mergeDir As IO.DirectoryInfo
        Dim dirName As String
        Dim strCVSfilePath As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Merge\mergedata.txt"

        dirName = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Merge\"

        mergeDir = New IO.DirectoryInfo(dirName)
        If mergeDir.Exists = True Then

        Else
            ' Create_CSV_Source would fail on a missing folder, so the folder is made first.
            mergeDir.Create()
        End If


        ' Merge_Letter handles its own errors, so a failed Word merge still leads on to saving the
        ' record.
        If Create_CSV_Source(strCVSfilePath, passDT) Then
            Merge_Letter()
            Dim typeIDs(1) As Integer
            Dim typeVals(1) As String

            MrkDocumentTextBox.Text = txtFileLoc.Text
            ' The record name is the document's file name without folder or extension, for example
            ' a path ending in Spring.doc gives Spring.
            MrkNameTextBox.Text = System.IO.Path.GetFileNameWithoutExtension(txtFileLoc.Text)

            ' Get_Type_Array resizes both arrays to one slot per plMarketingType row, in
            ' plMarketingTypeOrder order.
            Get_Type_Array(typeIDs, typeVals)
            Dim LetterIndex As Integer = -1
            Dim intCounter As Integer

            ' Finds the Letter type's position; setting intCounter to the upper bound ends the
            ' loop after the match. The position is used as the combo's SelectedIndex, so the
            ' combo has to list types in the same order; -1 clears it when no Letter type exists.
            For intCounter = 0 To typeIDs.GetUpperBound(0)
                If typeVals(intCounter) = "Letter" Then
                    LetterIndex = intCounter
                    intCounter = typeIDs.GetUpperBound(0)
                End If
                MrkMarketingTypeIDComboBox.SelectedIndex = LetterIndex
            Next intCounter

            ' The form closes only when the save succeeds, so a failed save leaves the record open
            ' for another try.
            If Save_record() Then
                Me.Close()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Fills the caller's arrays with column 0 and column 1 of each plMarketingType row in display
    ''' order. With no rows, or on an error, the arrays keep the size and contents the caller gave
    ''' them.
    ''' </summary>
    Private Function Get_Type_Array(ByRef IDArray() As Integer, ByRef ValueArray() As String) As Object
        Dim dtStatus As New DataTable
        Dim strConnectString As String = ""
        Dim intCounter As Integer

        Try
            'Declare localised connectionstring for reuse of method in updates
            Dim strConn As String = My.Settings.cleanersmateConnectionString
            Dim cmdSQL As String = "SELECT * FROM plMarketingType ORDER BY plMarketingType.plMarketingTypeOrder"
            Dim daMarketingTypes As New OleDb.OleDbDataAdapter(cmdSQL, strConn)

            'Fill Datatable
            daMarketingTypes.Fill(dtStatus)
            If dtStatus.Rows.Count > 0 Then
                ' ReDim replaces the caller's arrays through ByRef, so their length matches the
                ' row count.
                ReDim IDArray(dtStatus.Rows.Count - 1)
                ReDim ValueArray(dtStatus.Rows.Count - 1)

                For intCounter = 0 To dtStatus.Rows.Count - 1
                    ' The first column is read through the string path of CheckDBNull and then
                    ' converted to Integer on assignment.
                    IDArray(intCounter) = utils.CheckDBNull(dtStatus.Rows(intCounter).Item(0), utils.enumObjectType.StrType)
                    ValueArray(intCounter) = utils.CheckDBNull(dtStatus.Rows(intCounter).Item(1), utils.enumObjectType.StrType)
                Next
            End If
            ' Close and Dispose ADO Object
            daMarketingTypes.Dispose()
            strConn = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Retrieving Marketing Types", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return strConnectString
    End Function

    ''' <summary>
    ''' Shows an estimate of the send time from the client count and the SMTP delay settings, loads
    ''' the chosen template's summary, and enables Send only when an SMTP host is stored.
    ''' </summary>
    Private Sub Prepare_Send_Email(ByVal emailID As Integer)
        Dim intTotalNumber As Integer = Me.passDT.Rows.Count
        Dim strFROM As String
        Dim intDelay As Integer
        Dim intBlock As Integer
        Dim intBlockDelay As Integer
        Dim intNumberOfBlocks As Integer

        strFROM = utils.CheckDBNull(utils.Get_Settings_Value("tblSetSMTPHost"), utils.enumObjectType.StrType)
        intDelay = utils.CheckDBNull(utils.Get_Settings_Int_Value("tblSetSMTPMessDelay"), utils.enumObjectType.IntType)
        intBlock = utils.CheckDBNull(utils.Get_Settings_Int_Value("tblSetSMTPBlock"), utils.enumObjectType.IntType)
        intBlockDelay = utils.CheckDBNull(utils.Get_Settings_Int_Value("tblSetSMTPBlockDelay"), utils.enumObjectType.IntType)


        Try
            ' Number of full blocks, each of which adds one block delay; for example 250 clients
            ' in blocks of 50 gives 5.
            intNumberOfBlocks = Fix((intTotalNumber / intBlock))

            'Calculate Seconds
            Dim s1 As Long = intTotalNumber * intDelay + intNumberOfBlocks * intBlockDelay
            ' Calculate Hours
            Dim h1 As Long = Int(s1 / 3600)
            ' Calculate Minutes
            Dim m1 As Long = Int(s1 / 60) - (h1 * 60)
            ' Calculate Remaining Seconds after Hours & Minutes removed
            Dim s3 As Long = Int(s1 Mod 60L)
            ' From 800 seconds this gives 0 hours, 13 minutes and 20 seconds. The date part is the
            ' first day of year one, which VB's string conversion leaves out, so only a time
            ' shows. Totals of 24 hours or more make the Date constructor throw, and the catch
            ' below reports it.
            Dim strTime As Date = New Date(1, 1, 1, CInt(h1), CInt(m1), CInt(s3))

            lblEstimate.Text = intTotalNumber & " Clients should take an estimated " & strTime & " to complete"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Calculating Email Merge Time", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        ' Only a positive template ID counts as a chosen template; the summary and the ID go into
        ' the form, and the ID is bound to the marketing record.
        If emailID > 0 Then
            txtEmailSummary.Text = utils.Get_Email_Summary(emailID, False)
            MrkEmailIDTextBox.Text = emailID
            If strFROM <> "" Then
                btnSend.Enabled = True
            Else
                MessageBox.Show("You have not yet set your SMTP Providers details in the 'Settings' section." & vbCrLf & "Please enter your SMTP details before attempting an Email merge", "SMTP Details Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on the worker thread started by btnSend_Click. It reads the template chosen in
    ''' utils.gblSelectedEmail, sends one message to each client row that has an address, pauses
    ''' between sends, and finally asks the UI thread to save and close.
    ''' </summary>
    Private Sub Send_Email()
        Dim strMessage As StringBuilder
        Dim strSubject As StringBuilder
        Dim intMessDelay As Integer
        Dim intBlockDelay As Integer
        Dim intBlock As Integer
        Dim intTotalCount As Integer
        Dim strFrom As String
        Dim strFirstName As String
        Dim strLastName As String
        Dim strTitle As String
        Dim strEmail As String
        Dim strMessageBody As String = ""
        Dim strSubjectBody As String = ""
        Dim strAttachment As String = ""
        Dim blnSuccess As Boolean = False
        Dim dtEmailDetail As New DataTable
        Dim intCounter As Integer
        Dim intSleepCounter As Integer
        Dim intPercent As Integer
        Dim strStatus As String
        Dim row As DataRow

        Try
            'Declare localised connectionstring for reuse of method in updates
            Dim strConn As String = My.Settings.cleanersmateConnectionString
            Dim cmdSQL As String = "SELECT * FROM tblEmail WHERE emlEmailID = ?"
            Dim daEmailDetail As New OleDb.OleDbDataAdapter(cmdSQL, strConn)
            daEmailDetail.SelectCommand.Parameters.AddWithValue("emlEmailID", utils.gblSelectedEmail)

            daEmailDetail.Fill(dtEmailDetail)
            If dtEmailDetail.Rows.Count > 0 Then
                strSubjectBody = utils.CheckDBNull(dtEmailDetail.Rows(0).Item("emlSubject"), utils.enumObjectType.StrType)
                strMessageBody = utils.CheckDBNull(dtEmailDetail.Rows(0).Item("emlBody"), utils.enumObjectType.StrType)
                strAttachment = utils.CheckDBNull(dtEmailDetail.Rows(0).Item("emlAttachLoc"), utils.enumObjectType.StrType)
                ' The send loop below runs only when this flag shows that a template row was
                ' found.
                blnSuccess = True
            End If
            ' Close and Dispose ADO Object
            daEmailDetail.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Reading Email Template", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        intTotalCount = Me.passDT.Rows.Count
        strMessage = New StringBuilder("", 250)
        strSubject = New StringBuilder("", 250)
        intSleepCounter = 0
        intPercent = 0
        intCounter = 1
        ' Delays are stored in seconds and turned into milliseconds for Thread.Sleep, so a stored
        ' 2 becomes 2000.
        intSleepCounter = utils.CheckDBNull(utils.Get_Settings_Value("tblSetSMTPMessDelay"), utils.enumObjectType.IntType) * 1000
        intBlockDelay = 0
        intBlock = 0
        intBlockDelay = utils.CheckDBNull(utils.Get_Settings_Value("tblSetSMTPBlockDelay"), utils.enumObjectType.IntType) * 1000
        intBlock = utils.CheckDBNull(utils.Get_Settings_Value("tblSetSMTPBlock"), utils.enumObjectType.IntType)
        strStatus = ""

        Try

            ' Nothing is sent, saved or closed when there are no clients or the template could not
            ' be read.
            If intTotalCount > 0 And blnSuccess Then
                ' The timer belongs to the UI thread, so it is started through Invoke.
                Me.Invoke(New UpdateTimerSetDelegate(AddressOf UpdateTimerSet), True)
                Dim objMailMan As New MailMan

                Dim success As Boolean = objMailMan.UnlockComponent("YOUR_CHILKAT_UNLOCK_CODE")
                If (success = False) Then
                    Me.Cursor = Cursors.Default
                    MessageBox.Show("Unable to unlock Email Component", "Email Component Failure", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                objMailMan.SmtpHost = utils.CheckDBNull(utils.Get_Settings_Value("tblSetSMTPHost"), utils.enumObjectType.StrType)
                objMailMan.SmtpUsername = utils.CheckDBNull(utils.Get_Settings_Value("tblSetSMPTUser"), utils.enumObjectType.StrType)
                objMailMan.SmtpPassword = utils.CheckDBNull(utils.Get_Settings_Value("tblSetSMTPPass"), utils.enumObjectType.StrType)
                objMailMan.SmtpPort = utils.CheckDBNull(utils.Get_Settings_Int_Value("TblSetSMTPPort"), utils.enumObjectType.IntType)
                If objMailMan.SmtpPort = 0 Then
                    ' A stored port of zero, including a missing setting, falls back to the
                    ' standard SMTP port 25.
                    objMailMan.SmtpPort = 25
                End If

                ' Progress 1 makes the bar visible before the first send.
                Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), New Object() {"", False, 1})
                For Each row In passDT.Rows
                    strTitle = utils.CheckDBNull(row("Title"), utils.enumObjectType.StrType)
                    strFirstName = utils.CheckDBNull(row("FirstInitial"), utils.enumObjectType.StrType)
                    strLastName = utils.CheckDBNull(row("LastName"), utils.enumObjectType.StrType)
                    strEmail = utils.CheckDBNull(row("Email"), utils.enumObjectType.StrType)
                    ' The builders are reused for every row, so they are cleared and refilled from
                    ' the template before the placeholders are replaced.
                    strMessage.Length = 0
                    strMessage.Append(strSubjectBody)
                    strSubject.Length = 0
                    strSubject.Append(strMessageBody)

                    'Only mail where email address not empty
                    If strEmail <> "" Then
                        ' StringBuilder.Replace edits the builder in place and returns it.
                        ' <ClientFirst> takes the FirstName column, while <ClientInitial> takes
                        ' FirstInitial, so "Dear <ClientTitle> <ClientLast>" becomes the client's
                        ' title followed by the last name.
                        strMessage = strMessage.Replace("<ClientTitle>", strTitle)
                        strSubject = strSubject.Replace("<ClientTitle>", strTitle)
                        strMessage = strMessage.Replace("<ClientFirst>", utils.CheckDBNull(row("FirstName"), utils.enumObjectType.StrType))
                        strSubject = strSubject.Replace("<ClientFirst>", utils.CheckDBNull(row("FirstName"), utils.enumObjectType.StrType))
                        strMessage = strMessage.Replace("<ClientInitial>", strFirstName)
                        strSubject = strSubject.Replace("<ClientInitial>", strFirstName)
                        strMessage = strMessage.Replace("<ClientLast>", strLastName)
                        strSubject = strSubject.Replace("<ClientLast>", strLastName)


                        Dim objEmail As New Email

                        objEmail.Subject = strMessage.ToString
                        objEmail.Body = strSubject.ToString
                        objEmail.From = utils.CheckDBNull(utils.Get_Settings_Value("tblSetSMTPFrom"), utils.enumObjectType.StrType)
                        ' Only the address is given; the display name is empty.
                        objEmail.AddTo("", utils.CheckDBNull(row("Email"), utils.enumObjectType.StrType))

                        If strAttachment <> "" Then
                            ' A stored attachment path whose file no longer exists is dropped, and
                            ' the message is still sent without it.
                            If utils.FileExists(strAttachment) Then
                                objEmail.AddFileAttachment(strAttachment)
                            End If
                        End If

                        success = objMailMan.SendEmail(objEmail)
                        ' A failed send is reported, and the loop goes on to the next client.
                        If success = False Then
                            MessageBox.Show(objMailMan.LastErrorText)
                        End If

                        ' intCounter counts rows, including rows skipped for a blank address. With
                        ' blocks of 50, rows 50, 100 and so on sleep the block delay instead of
                        ' the message delay.
                        If intCounter Mod intBlock = 0 Then
                            Thread.Sleep(intBlockDelay)
                        Else
                            Thread.Sleep(intSleepCounter)
                        End If
                        strStatus = "Last Successfull email: " & strTitle & " " & strFirstName & " " & strLastName & " - " & strEmail
                        ' Row count as a percentage of all rows; for example row 30 of 200 gives
                        ' 15.
                        intPercent = CInt((intCounter / intTotalCount) * 100)
                        Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), New Object() {strStatus, False, intPercent})
                    End If 'Blank email check
                    intCounter = intCounter + 1
                    'Test if evaluation software and apply limitation
                    If Not utils.Is_Licensed And intCounter = 3 Then
                        Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), New Object() {"Evaluation Limit Reached - 2 Emails Sent", False, 100})
                        Exit For
                    End If
                Next
                Me.Invoke(New UpdateTimerSetDelegate(AddressOf UpdateTimerSet), False)

                ' Disconnect SmTp Connection
                success = objMailMan.CloseSmtpConnection

                If (success = False) Then
                    MessageBox.Show("Connection to SMTP server not closed cleanly.")
                End If

                If Not utils.Is_Licensed And intCounter = 3 Then
                    MessageBox.Show("Evaluation limit reached. 2 emails sent.", "Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("Email Merge Successfully Completed.", "Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
                ' Save_record touches bound controls, so the save and close are run on the UI
                ' thread.
                Me.Invoke(New Save_and_CloseDelegate(AddressOf Save_and_Close))

            End If ' Total=0 or template not read properly
        Catch ex As Exception
            MessageBox.Show("Some or All of your emails could not be sent!" & vbCrLf & ex.Message, "Error Sending Emails", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Delegate Sub UpdateProgressDelegate(ByVal Message As String, ByVal Addto As Boolean, ByVal Progress As Integer)
    ''' <summary>
    ''' Shows progress from any thread. An empty Message leaves the label text as it is, Addto
    ''' appends instead of replacing, and a Progress of 0 or less leaves the bar value unchanged.
    ''' </summary>
    Private Sub UpdateProgress(ByVal Message As String, ByVal Addto As Boolean, ByVal Progress As Integer)
        Try
            If Me.InvokeRequired Then
                Dim args As Object() = {Message}
                Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), args)
            Else
                If Not Message = "" Then
                    If Not lblEmailProgress.Visible Then
                        lblEmailProgress.Visible = True
                    End If
                    If Addto Then
                        lblEmailProgress.Text &= Message
                    Else
                        lblEmailProgress.Text = Message
                    End If
                End If

                If Not prgStatus.Visible Then
                    prgStatus.Visible = True
                End If

                If Progress > 0 Then
                    prgStatus.Value = Progress
                End If

            End If ' InvokeRequired
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Writing Status", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Delegate Sub UpdateTimerSetDelegate(ByVal blnOn As Boolean)
    ''' <summary>
    ''' Starts or stops the elapsed-time timer on the UI thread. Any error is swallowed, so a failed
    ''' timer change never stops the send.
    ''' </summary>
    Private Sub UpdateTimerSet(ByVal blnOn As Boolean)
        Try
            If Me.InvokeRequired Then
                Dim args As Object() = {blnOn}
                Me.Invoke(New UpdateTimerSetDelegate(AddressOf UpdateTimerSet), args)
            Else
                Timer1.Enabled = blnOn
                If blnOn Then
                    Timer1.Start()
                Else
                    Timer1.Stop()
                End If
            End If 'Invokerequired
        Catch ex As Exception
        End Try
    End Sub

    Private Delegate Sub Save_and_CloseDelegate()
    Private Sub Save_and_Close()
        If Save_record() Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves the marketing row the form is editing, then adds one link row for each client in
    ''' passDT to the new marketing ID. It returns False only when something throws, after reporting
    ''' the error.
    ''' </summary>
    Public Function Save_record() As Boolean

        ' SAVE RECORD
        LastInsertCheckBox.Checked = False

        ' set check box to have been 
        LastInsertCheckBox.Checked = True

        Try

            Me.Validate()
            ' Boxes filled in code were not validated, and Mono's EndEdit writes only validated ones.
            For Each b As Binding In Me.TblMarketingBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            Me.TblMarketingBindingSource.EndEdit()
            ' The marketing row must reach the database first, because its new identity is what
            ' the link rows point to.
            Me.TblMarketingTableAdapter.Update(Me.CleanersmateDataSet.tblMarketing)

            ' Now update the link table!
            Dim row As DataRow
            Dim intMarkID As Integer = 0
            Dim lnkRow As DataRowView
            intMarkID = utils.Get_Table_Identity("tblMarketing", "mrkMarketingID")
            ' With no identity found, the marketing row stays saved without links and the method
            ' still returns True.
            If intMarkID > 0 Then
                For Each row In Me.passDT.Rows
                    lnkRow = CType(Me.LnkClientMarketingBindingSource.AddNew, System.Data.DataRowView)
                    ' Mono's AddNew leaves the position, and with it the edit that EndEdit ends, where
                    ' it was.
                    Me.LnkClientMarketingBindingSource.Position = Me.LnkClientMarketingBindingSource.Count - 1
                    lnkRow.Item("lnkCliMrkClientID") = row("ClientID")
                    lnkRow.Item("lnkCliMrkMarkID") = intMarkID
                Next row

                Me.LnkClientMarketingBindingSource.EndEdit()

                ' Save the new links
                Me.LnkClientMarketingTableAdapter.Update(Me.CleanersmateDataSet.lnkClientMarketing)
            End If

            Return True
        Catch ex As Exception
            MessageBox.Show(Err.Number & " - Error Occurred during save of Marketing Record - " & ex.Message, "Save Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Fills the lookup and data tables, starts the new marketing row the form edits, and
    ''' preselects the sample letter as the merge document.
    ''' </summary>
    Private Sub frmSingleLetter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.LnkClientMarketingTableAdapter.Fill(Me.CleanersmateDataSet.lnkClientMarketing)

        Me.PlMarketingTypeTableAdapter.Fill(Me.CleanersmateDataSet.plMarketingType)
        Me.TblMarketingTableAdapter.Fill(Me.CleanersmateDataSet.tblMarketing)
        ' Mono drops a relation bound before its parent was filled: it is bound again. Its grid fails
        ' on rows added to the list while it shows its own new-row line.
        Me.LnkClientMarketingBindingSource.DataMember = "tblMarketinglnkClientMarketing"
        Me.LnkClientMarketingDataGridView.AllowUserToAddRows = False

        ' The sample letter shipped in the Merge folder is the default document until the user
        ' picks another.
        txtFileLoc.Text = Application.StartupPath & "\Merge\MergeLetter.doc"

        ' This new row is the record that Save_record later writes; the date and type controls
        ' below set its starting values.
        Me.TblMarketingBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was.
        Me.TblMarketingBindingSource.Position = Me.TblMarketingBindingSource.Count - 1
        dtNow = Now()
        MrkDateNullDateTimePicker.Value = dtNow
        ' The type stays blank until a letter or e-mail merge picks one.
        MrkMarketingTypeIDComboBox.SelectedIndex = -1

        If Not utils.Is_Licensed Then
            Me.lblEval.Visible = True
        End If

        If Not utils.gblIsPro Then
            ' The SMS group is hidden unless utils.gblIsPro is set.
            Me.grpSMSMerge.Visible = False
        End If

    End Sub

    Private Sub lnkSampleDoc_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSampleDoc.LinkClicked
        Try
            ' Opens the sample letter with whatever program the system links to .doc files.
            Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start(Application.StartupPath & "\Merge\MergeLetter.doc")
        Catch ex As Exception
            MessageBox.Show("Cannot open the sample file", "Sample File not found", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnSaveCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        sveFile.DefaultExt = "csv"
        sveFile.Filter = "CSV files (*.csv)|*.csv"

        If sveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Create_CSV_Source(sveFile.FileName, passDT) = True Then

                ' launch the CVS file
                Try
                    Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start(sveFile.FileName)
                Catch ex As Exception
                    MessageBox.Show("Cannot open the saved Client file", "Client File not found", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub

    Private Sub TblMarketingBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            Me.Validate()
            Me.TblMarketingBindingSource.EndEdit()
            Me.TblMarketingTableAdapter.Update(Me.CleanersmateDataSet.tblMarketing)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Saving Marketing Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' frmEmail(True) and frmEmail(False) open the template form in two modes; only a Yes result
    ''' goes on to use the template ID left in utils.gblSelectedEmail.
    ''' </summary>
    Private Sub btnNewEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewEmail.Click
        Dim frmE As New frmEmail(True)
        If frmE.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            Prepare_Send_Email(utils.gblSelectedEmail)
        End If
    End Sub

    Private Sub btnSelectEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectEmail.Click
        Dim frmE As New frmEmail(False)
        If frmE.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            Prepare_Send_Email(utils.gblSelectedEmail)
        End If
    End Sub

    ''' <summary>
    ''' Starts the e-mail merge on a new thread so the form stays responsive, disables Send so it
    ''' cannot be started twice, and fills in the record's name and Email type while the thread
    ''' runs.
    ''' </summary>
    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Me.intCounter = 0
        btnSend.Enabled = False
        ' Send_Email reads the template ID from utils.gblSelectedEmail, which Prepare_Send_Email
        ' also used for this form.
        Dim sendThread As New Threading.Thread(AddressOf Send_Email)

        sendThread.Start()
        If Not utils.Is_Licensed Then
            MessageBox.Show("The Evaluation Version will only allow you to send email to 2 Clients" & vbCrLf & "After purchase you will be able to send unlimited emails", "Evaluation Version", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        MrkNameTextBox.Text = utils.Get_Email_Summary(utils.gblSelectedEmail, True)
        Dim typeIDs(1) As Integer
        Dim typeVals(1) As String

        Get_Type_Array(typeIDs, typeVals)
        Dim EmailIndex As Integer = -1
        Dim intCounter As Integer

        ' Same lookup as in Do_Merge, but for the Email type.
        For intCounter = 0 To typeIDs.GetUpperBound(0)
            If typeVals(intCounter) = "Email" Then
                EmailIndex = intCounter
                intCounter = typeIDs.GetUpperBound(0)
            End If
            MrkMarketingTypeIDComboBox.SelectedIndex = EmailIndex
        Next intCounter

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        intCounter = intCounter + 1
        ' Each tick adds one second to the shown time; for example 75 ticks show 00:01:15.
        Me.lblStatusTime.Text = Format(DateAdd("s", intCounter, "00:00:00"), "HH:mm:ss")
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Save_record() Then
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Holds the picker's value, set to the current time at load.
    ''' </summary>
    Dim dtNow As Date

    Private Sub MrkDateNullDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MrkDateNullDateTimePicker.ValueChanged
        If MrkDateNullDateTimePicker.Value <> dtNow Then
            dtNow = MrkDateNullDateTimePicker.Value
        End If
    End Sub

    ''' <summary>
    ''' Saves the client list as a CSV file chosen by the user and opens it; the form closes only
    ''' when the file opens, and nothing is saved to tblMarketing here.
    ''' </summary>
    Private Sub btnSaveCSV_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCSV.Click
        sveFile.DefaultExt = "csv"
        sveFile.Filter = "CSV files (*.csv)|*.csv"

        If sveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Create_CSV_Source(sveFile.FileName, passDT) = True Then

                ' launch the CVS file
                Try
                    Dim p As System.Diagnostics.Process = System.Diagnostics.Process.Start(sveFile.FileName)
                    Me.Close()
                Catch ex As Exception
                    MessageBox.Show("Cannot open the saved Client file", "Client File not found", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSendSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendSMS.Click

        ' Passes the same client table to the SMS form, shown modally over this one.
        Dim frm As New frmSendSMS("", "", 2, Me.passDT)
        frm.ShowDialog(Me)

    End Sub
End Class
