Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports CleanersMate.CleanMeth
Imports System.Threading.Thread
Imports system.net.Mail

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region "User controls"

    Private Sub btnUserUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUserUpload.Click
        opnFileSig.Filter = "Bitmap files (*.bmp)|*.bmp|GIF Files (*.gif)|*.gif|JPEG Files (*.jpg)|*.jpg"
        ' FilterIndex counts from 1, so 3 selects the JPEG filter by default.
        opnFileSig.FilterIndex = 3
        Dim useImg As Boolean = False
        If opnFileSig.ShowDialog = DialogResult.OK Then
            ' we need to make sure the picture is within a reasonable size before saving to the database
            Using testImg As Image = Image.FromFile(opnFileSig.FileName)
                ' The limit is 200 pixels wide by 100 high. For example, 250 * 80 is rejected.
                If testImg.Height > 100 Or testImg.Width > 200 Then
                    MessageBox.Show("Please resize your image to no more than 200 * 100 pixels.", "Image is too large!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Jumping out of the Using block still disposes testImg, which releases the
                    ' test copy of the file.
                    GoTo leaveUpload
                End If
                useImg = True
            End Using
leaveUpload:
            ' assign the image
            If useImg Then
                ' The picture box is given a separate load of the file, because the test image has
                ' already been disposed.
                TblUsersSignaturePictureBox.Image = Image.FromFile(opnFileSig.FileName)
            End If
        End If
    End Sub
#End Region
#Region "Email Merge Commands"
    ''' <summary>
    ''' Only the four template boxes are recorded, so a merge field always goes to the last template
    ''' box the user was in.
    ''' </summary>
    Private Sub invEmailControls_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblSetInvEmailBodyTextBox.GotFocus, TblSetInvEmailSubjectTextBox.GotFocus, TblSetQuoEmailBodyTextBox.GotFocus, TblSetQuoEmailSubjectTextBox.GotFocus
        emailPrevControl = sender
    End Sub
    Private Sub btnInvoiceNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoiceNum.Click
        ' Add Invoice number to previous control's text
        If emailPrevControl.Name = "TblSetInvEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetInvEmailBodyTextBox" Then
            ' only allow change if the previous control was one of the email controls
            emailPrevControl.selectedtext = "<InvoiceNum>"
            ' Assigning selectedtext replaces the selection or inserts at the caret. Focus is then
            ' returned so the user can keep typing there.
            emailPrevControl.focus()
        End If
    End Sub
    ''' <summary>
    ''' Quote number fields go only into quote templates, and invoice numbers only into invoice
    ''' templates. The other merge buttons accept any of the four boxes.
    ''' </summary>
    Private Sub btnQuoteNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuoteNumber.Click
        ' Add Quote number to previous control's text
        If emailPrevControl.Name = "TblSetQuoEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetQuoEmailBodyTextBox" Then
            ' only allow change if the previous control was one of the email controls
            emailPrevControl.selectedtext = "<QuoteNum>"
            emailPrevControl.focus()
        End If
    End Sub
    Private Sub btnClientName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientName.Click, btnQClientName.Click
        ' Add Client Name to previous control's text
        If emailPrevControl.Name = "TblSetInvEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetInvEmailBodyTextBox" Or emailPrevControl.Name = "TblSetQuoEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetQuoEmailBodyTextBox" Then
            ' only allow change if the previous control was one of the email controls
            emailPrevControl.selectedtext = "<ClientName>"
            emailPrevControl.focus()
        End If
    End Sub
    Private Sub btnCompanyName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompanyName.Click, btnQCompanyName.Click
        ' Add Company Name to previous control's text
        If emailPrevControl.Name = "TblSetInvEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetInvEmailBodyTextBox" Or emailPrevControl.Name = "TblSetQuoEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetQuoEmailBodyTextBox" Then
            ' only allow change if the previous control was one of the email controls
            emailPrevControl.selectedtext = "<CompanyName>"
            emailPrevControl.focus()
        End If
    End Sub
    Private Sub btnClientLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientLast.Click, btnQClientLast.Click
        ' Add Client's last name to previous control's text
        If emailPrevControl.Name = "TblSetInvEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetInvEmailBodyTextBox" Or emailPrevControl.Name = "TblSetQuoEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetQuoEmailBodyTextBox" Then
            ' only allow change if the previous control was one of the email controls
            emailPrevControl.selectedtext = "<ClientLast>"
            emailPrevControl.focus()
        End If
    End Sub
    Private Sub btnClientFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientFirst.Click, btnQClientFirst.Click
        ' Add Client's first name to previous control's text
        If emailPrevControl.Name = "TblSetInvEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetInvEmailBodyTextBox" Or emailPrevControl.Name = "TblSetQuoEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetQuoEmailBodyTextBox" Then
            ' only allow change if the previous control was one of the email controls
            emailPrevControl.selectedtext = "<ClientFirst>"
            emailPrevControl.focus()
        End If
    End Sub
    Private Sub btnCurrentUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrentUser.Click, btnQCurrentUser.Click
        ' Add Current Logged in  Name to previous control's text
        If emailPrevControl.Name = "TblSetInvEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetInvEmailBodyTextBox" Or emailPrevControl.Name = "TblSetQuoEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetQuoEmailBodyTextBox" Then
            ' only allow change if the previous control was one of the email controls
            emailPrevControl.selectedtext = "<CurrentUser>"
            emailPrevControl.focus()
        End If
    End Sub
    Private Sub btnCurrentUserPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrentUserPosition.Click, btnQCurrentUserPosition.Click
        ' Add Current Logged in User Position  to previous control's text
        If emailPrevControl.Name = "TblSetInvEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetInvEmailBodyTextBox" Or emailPrevControl.Name = "TblSetQuoEmailSubjectTextBox" Or emailPrevControl.Name = "TblSetQuoEmailBodyTextBox" Then
            ' only allow change if the previous control was one of the email controls
            emailPrevControl.selectedtext = "<UserPosition>"
            emailPrevControl.focus()
        End If
    End Sub

#End Region
#Region "Backup"
    Private Sub tabSettings_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabSettings.SelectedIndexChanged
        With Me
            ' After a tab change this holds the tab control, whose name matches no template box.
            ' The merge buttons therefore do nothing until a template box gets focus again.
            emailPrevControl = sender
            If tabSettings.SelectedTab.Name = "pgeBackup" Then
                ' Load Backup List
                Load_Backup_List()
            End If
            If tabSettings.SelectedTab.Name = "pgeRegion" Then
                ' load region settings
                Try
                    ' The combo box items must be in the same order as LanguageIDs, because the
                    ' matching list index is used as the combo index. Any error is swallowed,
                    ' which leaves the combo unchanged.
                    Dim langs As ArrayList = myXMLSettings.LanguageIDs
                    For i As Integer = 0 To langs.Count - 1
                        If langs.Item(i) = TblSetRegionIDSpinEdit.Value Then
                            cboRegion.SelectedIndex = i
                            Exit For
                        End If
                    Next
                Catch
                End Try
            End If
            ' The quote setup opens as a modal dialog every time this tab is selected. The Finally
            ' block disposes it even if ShowDialog throws.
            If tabSettings.SelectedTab.Name = "pgeQuoteMaster" Then
                ' Load quote master settings
                Dim qForm As frmQuoteMasterSetup = New frmQuoteMasterSetup
                Try
                    Dim result As System.Windows.Forms.DialogResult = qForm.ShowDialog(Me)
                Catch ex As Exception
                Finally
                    qForm.Dispose()
                End Try

            End If
        End With
    End Sub


#End Region

#Region "Client Import"


    Private Sub btnOpenCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenCSV.Click
        ' Mono's grid fails on rows added to its list while it shows its own new-row line, and
        ' adds a row of its own when the list is filled.
        Me.TblClientDataGridView.AllowUserToAddRows = False
        ' tblClient is refilled first, so Check_Headers compares against its columns and new rows
        ' are added after the current clients.
        Me.TblClientTableAdapter.Fill(Me.CleanersmateDataSet.tblClient)
        Me.TblClientDataGridView.Refresh()
        Do_Import()
    End Sub
    ''' <summary>
    ''' The import button stays disabled after a header failure until a new file is chosen in
    ''' btnGetFile_Click.
    ''' </summary>
    Private Sub Do_Import()
        ' strat the import process looking the controls
        btnOpenCSV.Enabled = False
        ' start with a quick check of the headers
        If Not Check_Headers() Then
            ' if we have extra headers then we break
            MessageBox.Show("There are fields in the Imported file that do not match this system" & vbNewLine & _
                            "Please check your import file, and ensure it matches the the test file provided.", "Unknown fields found", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' if the headers are OK and we are matching we can import the records
            ' The records are copied on the form's own thread: they are added through the binding
            ' source of the client grid, which Mono's grid can't follow from another thread. The
            ' timer is toggled by Update_Table through UpdateTimerSet, and stopped here.
            Add_Records()
            UpdateTimer.Stop()
            UpdateTimer.Enabled = False
        End If
    End Sub


    Private Sub btnGetFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetFile.Click
        opnFile.Filter = "CSV files (*.csv)|*.csv|TXT Files (*.txt)|*.txt"
        opnFile.FilterIndex = 1
        opnFile.Title = "Open Client Import File"
        opnFile.FileName = ""
        If opnFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtFileLoc.Text = opnFile.FileName
            btnOpenCSV.Enabled = True
            txtFeedback.Text = ""
            ' Any previously opened file's table, its columns too, is dropped before the new file is read.
            objDataset1.Tables.Clear()
            Try

                If utils.FileExists(txtFileLoc.Text) Then
                    Dim CSVFile As New System.IO.FileInfo(txtFileLoc.Text)

                    ' set up connection to the csv and open CSV file with connection
                    Dim strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Extended Properties=Text;Data Source=" + CSVFile.DirectoryName
                    Dim myConnection As New System.Data.OleDb.OleDbConnection(strConn)
                    myConnection.Open()

                    'execute sql command ( Similar to select statement of SQL)
                    Dim myCommand As New System.Data.OleDb.OleDbCommand("SELECT * FROM [" + CSVFile.Name + "]", myConnection)

                    ' call dataadapter command to fill the 1st command to dataset
                    Dim myDataAdapter As New System.Data.OleDb.OleDbDataAdapter
                    myDataAdapter.SelectCommand = myCommand
                    myDataAdapter.Fill(objDataset1, "Table")
                    'dispaly content of csv in datagridview

                    dgvCSVImport.DataSource = objDataset1.Tables(0).DefaultView
                    myConnection.Close()
                    ' The minus one assumes the grid shows its blank new-row line. For example, 10
                    ' data rows give a RowCount of 11 and report 10.
                    MessageBox.Show((dgvCSVImport.RowCount - 1).ToString & " Rows Imported", "Records Found", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                    txtFeedback.Text = (dgvCSVImport.RowCount - 1).ToString & " Rows Imported" & vbNewLine

                End If


                Exit Sub
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error Occurred opening CSV file", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Every column in the import file must match a tblClient column by exact name. tblClient may
    ''' have extra columns. Each unknown name is listed in txtFeedback.
    ''' </summary>
    Public Function Check_Headers() As Boolean
        ' start by assuming no fields found
        Dim blnFound As Boolean = False
        Dim allOK As Boolean = True

        With Me
            Dim srcTable As BindingSource = .TblClientBindingSource
            Dim importTable As System.Data.DataTable = objDataset1.Tables("Table")
            Dim destTable As System.Data.DataTable = .CleanersmateDataSet.Tables("tblClient")
            Try
                For i As Integer = 0 To importTable.Columns.Count - 1
                    Dim import_dc As DataColumn = importTable.Columns(i)
                    For j As Integer = 0 To destTable.Columns.Count - 1
                        ' test to see if destination field exists in import data
                        If destTable.Columns(j).ColumnName = import_dc.ColumnName Then
                            blnFound = True
                            ' Setting j to the last index ends the inner loop after this pass.
                            j = destTable.Columns.Count - 1
                        End If
                    Next
                    If blnFound Then
                        ' the field was found in the destination
                        blnFound = False
                    Else
                        ' if not found we need to skip the import.
                        ' we will list the field missing in the feedback text box
                        .txtFeedback.Text &= "Field: " & import_dc.ColumnName & " Not Found" & vbNewLine
                        allOK = False
                    End If
                Next
            Catch ex As Exception
                ' if we have an error something has gone wrong, tell the user
                MessageBox.Show(ex.Message, "Error in CopyCurrentRecord", MessageBoxButtons.OK, MessageBoxIcon.Error)
                allOK = False
            End Try
        End With
        Return allOK
    End Function
    Private Sub Add_Records()
        Dim titIDs(1) As Integer
        Dim titNames(1) As String

        Dim srcIDs(1) As Integer
        Dim srcNames(1) As String

        Dim typIDs(1) As Integer
        Dim typNames(1) As String

        ' The upper bounds are read after the Get_ calls, so they reflect whatever those calls
        ' leave in the arrays.
        Get_Title_Array(titIDs, titNames)
        Dim titMax As Integer = titIDs.GetUpperBound(0)
        Dim titCount As Integer = 0
        Dim titID As Integer = 0

        Get_Source_Array(srcIDs, srcNames)
        Dim srcMax As Integer = srcIDs.GetUpperBound(0)
        Dim srcCount As Integer = 0
        Dim srcID As Integer = 0

        Get_Type_Array(typIDs, typNames)
        Dim typMax As Integer = typIDs.GetUpperBound(0)
        Dim typCount As Integer = 0
        Dim typeID As Integer = 0
        Dim srcData As String = ""

        With Me
            Dim destTable As BindingSource = .TblClientBindingSource
            Dim srcTable As System.Data.DataTable = objDataset1.Tables("Table")
            Dim noOfRecs As Integer = srcTable.Rows.Count
            Dim errRow As Integer

            Try
                For j As Integer = 0 To noOfRecs - 1
                    ' errRow is the row being copied, so the failure message names that row.
                    errRow = j
                    ' get record from imported data
                    Dim srcRec As DataRow = srcTable.Rows(j)
                    ' we will add the new clients to the end of the destination data
                    Dim destRec As DataRowView = destTable.AddNew
                    ' Mono's AddNew leaves the position, and with it the edit that EndEdit ends, where
                    ' it was.
                    destTable.Position = destTable.Count - 1
                    For i As Integer = 0 To srcRec.Table.Columns.Count - 1
                        ' get the relevant columns
                        Dim srcCol As DataColumn = srcRec.Table.Columns(i)
                        srcData = srcCol.ColumnName
                        ' The ID column from the file is never copied, so each new row keeps
                        ' whatever ID the table gives it.
                        If Not srcCol.ColumnName = "cliClientID" Then
                            If srcCol.ColumnName = "cliTitleID" Then
                                titID = 0
                                For idx1 As Integer = 0 To titMax
                                    ' if we match a type we can set the type ID
                                    If titNames(idx1) = srcRec(i).ToString Then
                                        titID = titIDs(idx1)
                                        ' Setting the loop variable to its upper bound makes Next
                                        ' end the loop after this pass, so the first matching name
                                        ' wins.
                                        idx1 = titMax
                                    End If
                                    ' This runs on every pass of the lookup, so the value left in
                                    ' the column is the matched ID or 1. For example, with titles
                                    ' "Mr" and "Mrs" a cell reading "Dr" is stored as title 1.
                                    If titID = 0 Then
                                        destRec.Item(srcCol.ColumnName) = 1
                                    Else
                                        destRec.Item(srcCol.ColumnName) = titID
                                    End If
                                Next
                            ElseIf srcCol.ColumnName = "cliClientTypeID" Then
                                typeID = 0
                                For idx1 As Integer = 0 To typMax
                                    ' if we match a type we can set the type ID
                                    If typNames(idx1) = srcRec(i).ToString Then
                                        typeID = typIDs(idx1)
                                        idx1 = typMax
                                    End If
                                    ' Unlike titles, an unmatched client type leaves the column at
                                    ' the new row's default instead of falling back to 1.
                                    If typeID <> 0 Then
                                        destRec.Item(srcCol.ColumnName) = typeID
                                    End If
                                Next
                            ElseIf srcCol.ColumnName = "cliSourceID" Then
                                srcID = 0
                                For idx1 As Integer = 0 To srcMax
                                    ' if we match a source we can set the source ID
                                    If srcNames(idx1) = srcRec(i).ToString Then
                                        srcID = srcIDs(idx1)
                                        idx1 = srcMax
                                    End If
                                    ' An unmatched source also leaves the column at the new row's
                                    ' default.
                                    If srcID <> 0 Then
                                        destRec.Item(srcCol.ColumnName) = srcID
                                    End If
                                Next
                            Else
                                destRec.Item(srcCol.ColumnName) = srcRec.Item(i)
                            End If
                        End If
                    Next
                    Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), "Row " & (j + 1).ToString & " Checked OK", False)
                Next
                ' The database save only happens after every row has been copied. An exception in
                ' any row skips it.
                Update_Table()
            Catch ex As Exception
                ' if we have an error something has gone wrong, tell the user
                MessageBox.Show(ex.Message, "Error in CopyCurrentRecord", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), "Row " & (errRow + 1).ToString & " Failed" & vbNewLine & "Failed on Column: " & srcData, True)
            End Try

        End With
    End Sub

    Private Sub Update_Table()
        ' this is the call that will update the database with the new records
        blnSaveOK = False
        Me.Invoke(New UpdateTimerSetDelegate(AddressOf UpdateTimerSet), True)
        Try

            Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), vbNewLine & "Saving Records to Database" & vbNewLine, True)
            ' Validate and EndEdit commit the row still open from the last AddNew, otherwise it
            ' would not be sent to the database.
            Me.Validate()
            Me.TblClientBindingSource.EndEdit()
            ' Update sends every pending change in tblClient, not only the imported rows. Rows
            ' sent before a failing one are not rolled back here, which is why the error text asks
            ' the user to restart from that record.
            Me.TblClientTableAdapter.Update(Me.CleanersmateDataSet.tblClient)
            Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), vbNewLine & "Save Succeeded", True)
            blnSaveOK = True
        Catch ex As Exception
            Dim strError As String = "Some or all of the Clients could not be added!" & vbCrLf & "Please check the message box to see where the error occured." & vbCrLf & "You will need to amend your csv file and try again from that record." & vbCrLf & vbCrLf & ex.Message
            MessageBox.Show(strError, "Error Saving Import", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), strError, True)
        End Try
        ' The timer is reset whether or not the save succeeded.
        Me.Invoke(New UpdateTimerSetDelegate(AddressOf UpdateTimerSet), False)
    End Sub


#End Region


End Class
