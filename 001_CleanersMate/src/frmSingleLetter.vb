''' <summary>
''' Records one mail-merged letter to a client as a marketing entry. The Load handler fills the
''' dataset tables, restores the last template path and starts a new tblMarketing row. Print writes
''' the client's qryClientLetter data to a fixed merge file, has Word merge the chosen template into
''' a new document, then fills in and saves the marketing row and a lnkClientMarketing row that
''' joins it to the client. passClientID ties both the query and the link row to one client, and
''' blnMergeDone carries the merge result from Merge_Letter back to the Print handler.
''' </summary>
Public Class frmSingleLetter

    ''' <summary>
    ''' Client whose letter data is exported and whose link row is written; 0 when the caller passes
    ''' no client.
    ''' </summary>
    Private passClientID As Integer
    Private passInvoiceNum As String

    ''' <summary>
    ''' The Parse and Format handlers are attached right after InitializeComponent, because the
    ''' bindings they hook are created there.
    ''' </summary>
    Public Sub New(Optional ByVal intClientID As Integer = 0, Optional ByVal InvoiceNum As String = "")
        InitializeComponent()
        ' A letter has no e-mail template: the empty box is saved as Null, as the designer's
        ' formatting does on .NET, where Mono's binding cannot turn it into a number.
        AddHandler MrkEmailIDTextBox.DataBindings("Text").Parse, Sub(s, e) If e.Value = "" Then e.Value = DBNull.Value
        ' The same formatting shows the new record's flag, which Mono's binding cannot turn into a
        ' CheckState.
        AddHandler LastInsertCheckBox.DataBindings("CheckState").Format, Sub(s, e) e.Value = If(IsDBNull(e.Value), CheckState.Indeterminate, If(e.Value, CheckState.Checked, CheckState.Unchecked))
        passClientID = intClientID
        passInvoiceNum = InvoiceNum
    End Sub

    ''' <summary>
    ''' Only a confirmed dialog replaces the path, so cancelling keeps the remembered or default
    ''' template.
    ''' </summary>
    Private Sub btnGetFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetFile.Click
        If opnFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtFileLoc.Text = opnFile.FileName
        End If
    End Sub

    ''' <summary>
    ''' Writes the client's letter data to strFileLoc and reports success. Database errors from Open
    ''' or Fill are not caught here and reach the caller; only failures while writing the file are
    ''' shown and turned into False.
    ''' </summary>
    Public Function Create_CSV_Source(ByVal strFileLoc As String) As Boolean
        Dim dbconn As OleDb.OleDbConnection = New OleDb.OleDbConnection
        Dim dbCmd As OleDb.OleDbCommand
        Dim dbDA As New OleDb.OleDbDataAdapter
        Dim strCmd As String
        ' The ID is an Integer, so the concatenated text is always a plain number.
        strCmd = "Select * FROM qryClientLetter WHERE ClientID = " & passClientID
        dbCmd = New OleDb.OleDbCommand(strCmd)
        Dim dsTmp As New System.Data.DataSet
        Dim dtTmp As System.Data.DataTable

        ' set properties
        With dbconn
            .ConnectionString = My.Settings.cleanersmateConnectionString
            dbDA.SelectCommand = dbCmd
        End With

        ' open db connection
        dbCmd.Connection = dbconn
        dbconn.Open()
        Try
            dbDA.Fill(dsTmp)
        Finally
            ' Disposing in Finally closes the connection even when Fill throws; the filled DataSet
            ' stays usable afterwards.
            dbconn.Dispose()
        End Try

        ' Fill creates this table even when the client has no rows, so Tables(0) exists whenever
        ' Fill succeeded.
        dtTmp = dsTmp.Tables(0)
        Try
            Dim sw As New System.IO.StreamWriter(strFileLoc)
            DataTableHelper.ProduceCSV(dtTmp, sw, True)
            sw.Close()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating CSV")
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Opens the template in a late-bound Word instance and merges it with the file that
    ''' Create_CSV_Source has just written. The merged result goes to a new document that is left
    ''' open. Word itself is not quit, so the user can see the letter.
    ''' </summary>
    Public Sub Merge_Letter()

        ' This path must match the one btnPrint_Click writes the CSV to, or Word merges stale or
        ' missing data.
        Dim strMergeDataSource As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & _
                                           "\CleanersMate\Merge\mergedata.txt"
        Dim objMailMerge As Word.MailMerge
        Dim objMailMergeFields As Word.MailMergeFields
        Dim objMailMergeSelection As Word.Selection
        ' main Word Application objects
        blnMergeDone = False
        Try
            wrdApp = CreateObject("Word.Application")

            ' make word visible
            wrdApp.Visible = True
            ' Open the selected document - and set a temp Document Object variable
            wrdDoc = wrdApp.Documents.Open(txtFileLoc.Text)
            ' set the temp Document to select it
            wrdDoc.Select()
            ' Also store the Selection object (you can't create this from the document - only from the application)
            objMailMergeSelection = wrdApp.Selection
            ' Get the MailMerge object from the document
            objMailMerge = wrdDoc.MailMerge
            ' Open the Data file
            wrdDoc.MailMerge.OpenDataSource(strMergeDataSource)
            ' execute the mail merge
            With objMailMerge
                .Destination = Word.WdMailMergeDestination.wdSendToNewDocument
                ' Execute's False argument tells Word not to pause on errors in the merge.
                .Execute(False)
            End With
            ' Set before the template is closed, so an error while closing still counts the merge
            ' as done.
            blnMergeDone = True

            ' Marking the template saved and closing with False discards any changes the merge
            ' made to it.
            wrdDoc.Saved = True
            wrdDoc.Close(False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, _
                            "Error Merging to selected Document", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
        Finally
            ' Only the references are dropped here; the Word window and the merged document stay
            ' open.
            objMailMergeSelection = Nothing
            objMailMerge = Nothing
            objMailMergeFields = Nothing
            wrdDoc = Nothing
            wrdApp = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Saves the new marketing row, then adds and saves a lnkClientMarketing row joining it to
    ''' passClientID. It returns True even when no positive marketing ID is found and the link row
    ''' is skipped; any exception is shown and gives False.
    ''' </summary>
    Public Function Save_record() As Boolean
        ' Switching off and then on guarantees a state change, so the bound flag is written as
        ' checked even when the box already showed checked.
        LastInsertCheckBox.Checked = False
        LastInsertCheckBox.Checked = True
        Dim drNewMark As DataRowView
        Try
            Me.Validate()
            ' Boxes filled in code were not validated, and Mono's EndEdit writes only validated ones.
            For Each b As Binding In Me.TblMarketingBindingSource.CurrencyManager.Bindings : b.WriteValue() : Next
            Me.TblMarketingBindingSource.EndEdit()
            Me.TblMarketingTableAdapter.Update(Me.CleanersmateDataSet.tblMarketing)
            Dim intMarkCliID As Integer = 0
            'Get Client ID for insert in lnk table
            intMarkCliID = Get_Table_Identity("tblMarketing", "mrkMarketingID")
            If intMarkCliID > 0 Then
                'Insert blank child record and adjust after
                drNewMark = CType(Me.LnkClientMarketingBindingSource.AddNew, DataRowView)
                ' Mono's AddNew leaves the position, and with it the edit that EndEdit ends, where it was.
                Me.LnkClientMarketingBindingSource.Position = Me.LnkClientMarketingBindingSource.Count - 1
                drNewMark("lnkCliMrkClientID") = passClientID
                drNewMark("lnkCliMrkMarkID") = intMarkCliID
                Me.LnkClientMarketingBindingSource.EndEdit()
                Me.LnkClientMarketingTableAdapter.Update(Me.CleanersmateDataSet.lnkClientMarketing)
            End If
            Return True
        Catch ex As Exception
            ' Err.Number is VB's error number for the caught exception and prefixes the message.
            MessageBox.Show(Err.Number & " - Error Occurred during save of Marketing Record - " & ex.Message, "Save Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Saves the template path to tblSettings so the next Load offers it again. Every error is
    ''' swallowed, so a failed save is silent.
    ''' </summary>
    Private Sub Save_Last_Doc()
        Try
            'Get the setting ID
            Dim intSetID As Integer = 0
            intSetID = Get_Settings_Value("tblSetID")
            ' Nothing is written when the settings row cannot be found, that is, when the ID is 0
            ' or less.
            If intSetID > 0 Then
                Dim strConn, strSQLCmd As String
                strConn = My.Settings.cleanersmateConnectionString()
                Dim cnUpdate As New OleDb.OleDbConnection
                Dim cmdInsert As OleDb.OleDbCommand
                cnUpdate.ConnectionString = strConn
                cnUpdate.Open()
                ' OleDb binds the ? placeholder by position, so the name given to the parameter
                ' below is not used for matching.
                strSQLCmd = "UPDATE tblSettings SET tblSetSingLettLoc = ? WHERE tblSetID = " & intSetID
                cmdInsert = New OleDb.OleDbCommand(strSQLCmd, cnUpdate)
                cmdInsert.Parameters.AddWithValue("tblSetSingLettLoc", txtFileLoc.Text)
                cmdInsert.ExecuteNonQuery()
                cnUpdate.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim strMergeCSVSource As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & _
                                           "\CleanersMate\Merge\mergedata.txt"
        Dim dirPaths As New IO.DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & _
                                    "\CleanersMate\Merge\")

        ' The folder is created when missing so the StreamWriter in Create_CSV_Source can create
        ' the file.
        If dirPaths.Exists Then

        Else
            dirPaths.Create()
        End If
        If txtFileLoc.Text = "" Then
            MessageBox.Show("Please Select your Merge Document", _
                        "Document Required", _
                        MessageBoxButtons.OK, _
                        MessageBoxIcon.Information)

        Else
            Dim blnCSVSuccess As Boolean

            'Create the CSV Data source
            blnCSVSuccess = Create_CSV_Source(strMergeCSVSource)

            If blnCSVSuccess Then
                'Perform the merge
                Merge_Letter()
                ' A failed merge ends here, before any marketing record is filled in or saved.
                If Not blnMergeDone Then Return
                MrkDocumentTextBox.Text = txtFileLoc.Text
                MrkNameTextBox.Text = System.IO.Path.GetFileNameWithoutExtension(txtFileLoc.Text)

                ' These placeholders are replaced by Get_Type_Array; if it finds no rows they
                ' stay, no "Letter" is found and the type stays unselected at -1.
                Dim intTypeArray() As Integer = {0, 0}
                Dim strValArray() As String = {"", ""}
                Get_Type_Array(intTypeArray, strValArray)
                Dim intItem As Integer
                Dim upperBound As Integer = intTypeArray.GetUpperBound(0)
                Dim intTypeIndx As Integer = -1
                ' Setting intItem to upperBound ends the loop after the current pass. For example,
                ' with types ordered Email, Letter, Phone: pass 0 sets index -1, pass 1 finds
                ' Letter at 1 and sets it, and Next then moves past 2.
                For intItem = 0 To upperBound
                    If strValArray(intItem) = "Letter" Then
                        intTypeIndx = intItem
                        intItem = upperBound
                    End If
                    ' This relies on the combo's items being in the same order as the
                    ' plMarketingTypeOrder query.
                    MrkMarketingTypeIDComboBox.SelectedIndex = intTypeIndx
                Next
                'Save the details
                If Save_record() = True Then
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    Me.Close()
                End If
                ' Runs whether or not the save succeeded, and also after Close, so any successful
                ' merge remembers the template.
                Save_Last_Doc()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Replaces both arrays with column 0 and column 1 of every marketing type, in display order.
    ''' On an empty table or an error they are left as passed in. The return value is always an
    ''' empty string.
    ''' </summary>
    Private Function Get_Type_Array(ByRef IDArray() As Integer, ByRef ValueArray() As String)
        Dim dTab As New DataTable
        Dim strFunctionName As String = ""
        Try
            Dim strConn As String = My.Settings.cleanersmateConnectionString
            Dim strCmd As String = "SELECT * FROM plMarketingType ORDER BY plMarketingType.plMarketingTypeOrder"
            Dim dbDA As New OleDb.OleDbDataAdapter(strCmd, strConn)
            Dim i As Integer
            ' Fill the DataTable
            dbDA.Fill(dTab)
            If dTab.Rows.Count > 0 Then
                ReDim IDArray(dTab.Rows.Count - 1)
                ReDim ValueArray(dTab.Rows.Count - 1)
                For i = 0 To dTab.Rows.Count - 1
                    IDArray(i) = CheckDBNull(dTab.Rows(i).Item(0), enumObjectType.StrType)
                    ValueArray(i) = CheckDBNull(dTab.Rows(i).Item(1), enumObjectType.StrType)

                Next
            End If
            dbDA.Dispose()
            strConn = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Retrieving Marketing Types", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return strFunctionName
    End Function

    Private Sub frmSingleLetter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The link and type tables are filled before the marketing parent; the relation is bound
        ' again after the parent is filled.
        Me.LnkClientMarketingTableAdapter.Fill(Me.CleanersmateDataSet.lnkClientMarketing)
        Me.PlMarketingTypeTableAdapter.Fill(Me.CleanersmateDataSet.plMarketingType)

        Me.TblMarketingTableAdapter.Fill(Me.CleanersmateDataSet.tblMarketing)
        ' Mono drops a relation bound before its parent was filled: it is bound again.
        Me.LnkClientMarketingBindingSource.DataMember = "tblMarketinglnkClientMarketing"
        Dim strPreviousDoc As String = ""
        strPreviousDoc = utils.Get_Settings_Value("tblSetSingLettLoc")
        ' An empty setting falls back to the sample template shipped in the application's Merge
        ' folder.
        If strPreviousDoc <> "" Then
            txtFileLoc.Text = strPreviousDoc
        Else
            txtFileLoc.Text = Application.StartupPath & "\Merge\MergeLetter.doc"
        End If
        ' Each opening starts a fresh marketing row that Save_record later saves.
        Me.TblMarketingBindingSource.AddNew()
        ' Mono's AddNew leaves the position where it was.
        Me.TblMarketingBindingSource.Position = Me.TblMarketingBindingSource.Count - 1
        Me.MrkDateNullDateTimePicker.Value = Now
        Me.MrkMarketingTypeIDComboBox.SelectedIndex = -1
    End Sub

    Private Sub lnkSampleDoc_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkSampleDoc.LinkClicked
        Try
            'Open Sample Doc that we also use for the Letter Template
            Process.Start(Application.StartupPath & "\Merge\MergeLetter.doc")
        Catch ex As Exception
            MessageBox.Show("Cannot open the sample file", "Sample File not found", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Exports the client's data to a user-chosen CSV and opens it with its associated program; the
    ''' form closes only when that open succeeds.
    ''' </summary>
    Private Sub btnSaveCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveCSV.Click
        sveFile.DefaultExt = "csv"
        sveFile.Filter = "CSV files (*.csv)|*.csv"
        If sveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Create_CSV_Source(sveFile.FileName) Then
                Try
                    Process.Start(sveFile.FileName)
                    Me.Close()
                Catch ex As Exception
                    MessageBox.Show("Cannot open the saved Client file", "Client File not found", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves only the marketing row, without the link row or the write-through of every binding
    ''' that Save_record performs.
    ''' </summary>
    Private Sub TblMarketingBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.TblMarketingBindingSource.EndEdit()
        Me.TblMarketingTableAdapter.Update(Me.CleanersmateDataSet.tblMarketing)

    End Sub

    ''' <summary>
    ''' Saves the record without exporting or merging anything.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If Save_record() = True Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Unlike btnCancel, this closes without setting DialogResult itself.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Set and cleared only within Merge_Letter.
    ''' </summary>
    Private wrdApp As Word.Application
    Private wrdDoc As Word._Document
    ''' <summary>
    ''' Written by Merge_Letter and read by btnPrint_Click to decide whether to record the letter.
    ''' </summary>
    Private blnMergeDone As Boolean
End Class
