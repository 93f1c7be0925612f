' Handles the backup, email, SMS, licence, tax, region, logo, calendar and client-file tabs of the
' settings form, along with lookup-table readers and thread-marshalling helpers for a progress
' box. A backup copies the .mdb database file under CommonApplicationData\CleanersMate\Data.
' Backup_Files then zips the client-files folder beside that copy under the same base name, and
' Load_Backup_List rebuilds the list and size label from the Backup folder. UpdateProgress and
' UpdateTimerSet may be called from any thread, and each re-invokes itself on the form's thread
' before touching controls. Database work goes through OleDb with the connection string held in
' My.Settings.
#Region " Imports Statements "
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraGrid.Views.Layout
Imports IxroNex.Licensing


#End Region



Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form


#Region " Global Variables "

    'This variable is used to reference the class set in the clsXMLSettings.vb file

#End Region

#Region " Form Functions "
    'Returns a List of Titles
    Private Function Get_Title_Array(ByRef IDArray() As Integer, ByRef ValueArray() As String)
        ' Reads every row of plTitle, copying column 0 into IDArray and column 1 into ValueArray
        ' so both arrays have the same length and matching positions. The function's own return
        ' value is always the empty string, so results come back only through the ByRef arrays.
        Dim dtValues As New DataTable
        Get_Title_Array = ""
        Dim sConnection As String
        Dim da As OleDb.OleDbDataAdapter
        Dim sLSQL As String

        Try
            sConnection = My.Settings.cleanersmateConnectionString

            'Get Values in lookup table
            sLSQL = "SELECT * FROM plTitle"
            da = New OleDb.OleDbDataAdapter(sLSQL, sConnection)
            da.Fill(dtValues)

            ' An empty table leaves both arrays as the caller passed them. With 3 rows, each array
            ' is redimensioned to indices 0 to 2 and filled in row order.
            If dtValues.Rows.Count > 0 Then
                ReDim IDArray(dtValues.Rows.Count - 1)
                ReDim ValueArray(dtValues.Rows.Count - 1)
                For i As Integer = 0 To dtValues.Rows.Count - 1
                    ' Columns are read by position, so the lookup table must keep its ID first and
                    ' its text second.
                    IDArray(i) = CheckDBNull(dtValues.Rows(i)(0), enumObjectType.StrType)
                    ValueArray(i) = CheckDBNull(dtValues.Rows(i)(1), enumObjectType.StrType)
                Next i
            End If
            da.Dispose()
            sConnection = Nothing
        Catch ex As Exception
            ' Any failure, such as a missing table or a bad connection string, is reported here,
            ' and the arrays may be untouched or only partly filled.
            MessageBox.Show(ex.Message, "Error Retrieving Titles", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    'Returns a list of possible client sources
    Private Function Get_Source_Array(ByRef IDArray() As Integer, ByRef ValueArray() As String)
        ' Follows the same pattern as Get_Title_Array, but reads plSource: IDs from column 0 and
        ' names from column 1 go into the ByRef arrays, and the return value is the empty string.
        Dim dtValues As New DataTable
        Get_Source_Array = ""
        Dim sConnection As String
        Dim da As OleDb.OleDbDataAdapter
        Dim sLSQL As String

        Try
            sConnection = My.Settings.cleanersmateConnectionString

            'Get Values in table
            sLSQL = "SELECT * FROM plSource"
            da = New OleDb.OleDbDataAdapter(sLSQL, sConnection)
            da.Fill(dtValues)

            If dtValues.Rows.Count > 0 Then
                ReDim IDArray(dtValues.Rows.Count - 1)
                ReDim ValueArray(dtValues.Rows.Count - 1)
                For i As Integer = 0 To dtValues.Rows.Count - 1
                    IDArray(i) = CheckDBNull(dtValues.Rows(i)(0), enumObjectType.StrType)
                    ValueArray(i) = CheckDBNull(dtValues.Rows(i)(1), enumObjectType.StrType)
                Next i
            End If
            da.Dispose()
            sConnection = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Retrieving Sources", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    'Returns a list of possible client types
    Private Function Get_Type_Array(ByRef IDArray() As Integer, ByRef ValueArray() As String)
        ' Follows the same pattern again, but reads plClientType, filling the two ByRef arrays in
        ' row order.
        Dim dtValues As New DataTable
        Get_Type_Array = ""
        Dim sConnection As String
        Dim da As OleDb.OleDbDataAdapter
        Dim sLSQL As String

        Try
            sConnection = My.Settings.cleanersmateConnectionString

            'Get Values in table
            sLSQL = "SELECT * FROM plClientType"
            da = New OleDb.OleDbDataAdapter(sLSQL, sConnection)
            da.Fill(dtValues)

            If dtValues.Rows.Count > 0 Then
                ReDim IDArray(dtValues.Rows.Count - 1)
                ReDim ValueArray(dtValues.Rows.Count - 1)
                For i As Integer = 0 To dtValues.Rows.Count - 1
                    IDArray(i) = CheckDBNull(dtValues.Rows(i)(0), enumObjectType.StrType)
                    ValueArray(i) = CheckDBNull(dtValues.Rows(i)(1), enumObjectType.StrType)
                Next i
            End If
            da.Dispose()
            sConnection = Nothing
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Retrieving Client Types", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    'Handles updating of status of backup when changed from a separate thread
    Private Delegate Sub UpdateProgressDelegate(ByVal Message As String, ByVal Addto As Boolean)
    ''' <summary>
    ''' Writes Message into txtFeedback, appending when Addto is True and replacing the whole text
    ''' otherwise. It can be called from a worker thread.
    ''' </summary>
    Private Sub UpdateProgress(ByVal Message As String, ByVal Addto As Boolean)
        Dim args() As Object
        Try
            If Me.InvokeRequired Then 'If this was accessed from a different thread than the form, call itself using invoke, casting to the new delegate type
                args = New Object() {Message, Addto}
                ' Invoke blocks the calling thread until the form's thread has run the update, so
                ' messages appear in the order they were sent.
                Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), args)
                Exit Sub
            End If

            If Addto Then
                txtFeedback.Text &= Message
            Else
                txtFeedback.Text = Message
            End If
            ' Putting the caret after the last character and scrolling to it keeps the newest text
            ' in view as it grows.
            txtFeedback.Select(txtFeedback.Text.Length, 0)         'Scroll as you go
            txtFeedback.ScrollToCaret()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Writing Status", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    'Turns the timer on and off 
    Private Delegate Sub UpdateTimerSetDelegate(ByVal blnOn As Boolean)
    ''' <summary>
    ''' Starts or stops UpdateTimer from any thread by marshalling to the form's thread first.
    ''' Errors here are ignored without any message.
    ''' </summary>
    Private Sub UpdateTimerSet(ByVal blnOn As Boolean)
        Dim args() As Object
        Try
            If Me.InvokeRequired Then 'If this was accessed from a different thread than the form, call itself using invoke, casting to the new delegate type
                args = New Object() {blnOn}
                Me.Invoke(New UpdateTimerSetDelegate(AddressOf UpdateTimerSet), args)
                Exit Sub
            End If

            UpdateTimer.Enabled = blnOn
            If blnOn Then
                UpdateTimer.Start()
            Else
                UpdateTimer.Stop()
            End If
        Catch ex As Exception
        End Try
    End Sub 'UpdateTimerSet


    ''' <summary>
    ''' Each tick appends a single "+" to the feedback box without clearing it, so a growing row of
    ''' marks shows that work is still running.
    ''' </summary>
    Private Sub UpdateTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick
        Try
            Me.Invoke(New UpdateProgressDelegate(AddressOf UpdateProgress), New Object() {"+", True})  'Add dot to show activity
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Import "
    Private Sub lnklblImport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblImport.LinkClicked
        Try
            ' Opens the sample import file from the Merge folder under the program's folder, using
            ' whatever program the shell associates with .csv files.
            Process.Start(Application.StartupPath & "\Merge\CleanersMateImport.csv")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Opening Sample CSV", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region


#Region " Backups "

    ''' <summary>
    ''' Copies the live database at strDBDestinationFolder into the Backup folder, naming the copy
    ''' from today's date in dd-MM-yy form. It then zips the client files beside the copy and
    ''' refreshes the list.
    ''' </summary>
    Private Sub btnCreateBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateBackup.Click
        Dim strDBDestinationFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Data\cleanersmate.mdb"
        Dim strDBBackupsLocation As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Data\Backup\" & Format(Today, "dd-MM-yy") & ".mdb"
        Try
            ' The Backup folder is created on first use so that File.Copy has a destination.
            Dim diBackupsLocation As New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Data\Backup\")
            If diBackupsLocation.Exists Then
            Else
                diBackupsLocation.Create()
            End If
            If File.Exists(strDBDestinationFolder) Then
                ' File.Copy is called without an overwrite flag, so it throws when today's file
                ' already exists. A second backup on the same day therefore ends in the Catch
                ' below, and neither the zip nor the list refresh runs.
                File.Copy(strDBDestinationFolder, strDBBackupsLocation)
                MessageBox.Show("Database Backup Created", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Passing the new .mdb path makes the client-files zip take the same base name in
                ' the same folder; for example, backup.mdb is paired with backup.zip.
                Backup_Files(strDBBackupsLocation)
                Load_Backup_List()
            Else
                MessageBox.Show("Error")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating Backup", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user pick where to save a copy of the database, and writes the client-files zip
    ''' next to it with the same base name. The backup list is not refreshed because the chosen file
    ''' may lie outside the Backup folder.
    ''' </summary>
    Private Sub btnSaveBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveBackup.Click
        Try
            Dim strDBDestinationFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Data\cleanersmate.mdb"
            sveFile.DefaultExt = "mdb"
            sveFile.Filter = "MDB files (*.mdb)|*.mdb"
            If sveFile.ShowDialog() = DialogResult.OK Then
                If File.Exists(strDBDestinationFolder) Then
                    File.Copy(strDBDestinationFolder, sveFile.FileName)
                    MessageBox.Show("Database Backup Created", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Backup_Files(sveFile.FileName)
                Else
                    MessageBox.Show("Error Saving Database Backup")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating Backup", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Zips the client-files folder into a .zip beside Location, using Location's base name. The
    ''' work is done by frmZipBackup, shown modally over this form with the source and destination
    ''' paths.
    ''' </summary>
    Public Sub Backup_Files(ByVal Location As String)
        Try
            Dim strFilesLoc As String
            ' An empty stored setting falls back to a CleanersMate Files folder in the user's My
            ' Documents; otherwise that subfolder name is appended to the stored path.
            Dim strTmp As String = Get_Settings_Value("tblSetFilesLoc")
            If strTmp <> "" Then
                strFilesLoc = strTmp & "\CleanersMate Files"
            Else
                strFilesLoc = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\CleanersMate Files"
            End If
            Dim strLocation As String = IO.Path.GetDirectoryName(Location)
            Dim strBackupFilename As String = Path.GetFileNameWithoutExtension(Location)
            Dim strBackupFilesLoc As String = strLocation & "\" & strBackupFilename & ".zip"

            ' A zip is made only when the folder exists and holds at least one file or subfolder,
            ' so an empty or missing folder produces no zip and no message.
            If Directory.Exists(strFilesLoc) AndAlso (Directory.GetFiles(strFilesLoc).Length > 0 Or Directory.GetDirectories(strFilesLoc).Length > 0) Then
                Dim zpFrom As New frmZipBackup(strFilesLoc, strBackupFilesLoc)
                zpFrom.ShowDialog(Me)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating Client Files Backup", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Lists every file in the Backup folder, .mdb copies and .zip archives alike, and shows their
    ''' combined size in whole megabytes.
    ''' </summary>
    Public Sub Load_Backup_List()
        Try
            lstBackups.Items.Clear()
            If Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Data\Backup\") Then
                Dim diBackupsLocation As New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Data\Backup\")
                Dim BackupFiles() As FileInfo = diBackupsLocation.GetFiles()
                Dim intTotalSize As Long = 0
                Dim myFile As FileInfo
                For Each myFile In BackupFiles
                    intTotalSize += myFile.Length
                    ' The FileInfo objects themselves are added to the list, which lets
                    ' btnBackupDelete_Click read FullName from the selected item.
                    lstBackups.Items.Add(myFile)
                Next
                ' The division yields a fraction that is stored back into a Long, so the figure is
                ' rounded: 5,242,880 bytes shows as 5Mb and 300,000 bytes as 0Mb.
                intTotalSize = intTotalSize / 1048576
                lblBackupSize.Text = "Current Backups" & vbCrLf & "Size on Drive =" & vbCrLf & intTotalSize & "Mb"
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Existing Backup List", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub btnBackupDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackupDelete.Click
        Try
            ' Deletes only the selected file; with nothing selected the click does nothing.
            If lstBackups.Items.Count > 0 And lstBackups.SelectedItems.Count > 0 Then
                Dim strToDel As String = lstBackups.SelectedItem.fullname
                If File.Exists(strToDel) Then
                    File.Delete(strToDel)
                    MessageBox.Show("Backup File Deleted", "Delete OK", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Load_Backup_List clears and rebuilds the list, so the size label is
                    ' recomputed after the delete.
                    lstBackups.Items.Remove(lstBackups.SelectedItem)
                    Load_Backup_List()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Deleting File", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


#End Region

#Region " Pick List Customisation "
    ''' <summary>
    ''' Opens the pick list editor modally; nothing is read back from it afterwards.
    ''' </summary>
    Private Sub btnPickLists_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPickLists.Click
        Dim pl As New PickList
        pl.ShowDialog()
    End Sub
#End Region

#Region " Bulk Email Test Email "
    ''' <summary>
    ''' Sends one test message using the SMTP values currently typed into the form. Both the
    ''' placeholder prompt text and an empty box count as no address, and then nothing happens.
    ''' </summary>
    Private Sub btnBulkEmailTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBulkEmailTest.Click
        If txtBulkEmailTestEmail.Text <> "<Enter the Email address to send to here>" And txtBulkEmailTestEmail.Text <> "" Then
            Me.Cursor = Cursors.WaitCursor
            Dim emailmsg As Chilkat.Email
            Dim mailman As New Chilkat.MailMan
            ' The mail component must be unlocked before any send. If unlocking fails, the cursor
            ' is reset and nothing is sent.
            Dim success As Boolean = mailman.UnlockComponent("CHILKAT_MAIL_UNLOCK_CODE")
            If Not success Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("Unable to unlock Email Component", "Email Component Failure", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            mailman.SmtpHost = TblSetSMTPHostTextBox.Text
            mailman.SmtpUsername = TblSetSMPTUserTextBox.Text
            mailman.SmtpPassword = TblSetSMTPPassTextBox.Text
            ' The NumericUpDown's Decimal value is converted to the port number on assignment.
            mailman.SmtpPort = TblSetSMTPPortNumericUpDown.Value
            'Give it a go!
            emailmsg = New Chilkat.Email
            emailmsg.Subject = "Successful Email Test"
            emailmsg.Body = "This is a test from the CleanersMate Software"
            emailmsg.From = TblSetSMTPFromTextBox.Text
            ' An empty display name sends the message to the bare address.
            emailmsg.AddTo("", txtBulkEmailTestEmail.Text)
            success = mailman.SendEmail(emailmsg)
            If Not success Then
                Me.Cursor = Cursors.Default
                ' LastErrorText holds the component's detailed log of the failed send, and the
                ' cursor is restored before leaving.
                MessageBox.Show(mailman.LastErrorText)
                Exit Sub
            End If
            MessageBox.Show("Email Sent Successfully")
            ' The connection is closed only after a successful send. A failure to close is
            ' reported, but the message has already gone.
            success = mailman.CloseSmtpConnection()
            If (Not success) Then
                MessageBox.Show("Connection to SMTP server not closed cleanly.")
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region " About "
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        Dim frmA As New frmAbout
        frmA.ShowDialog()
    End Sub


#End Region

#Region " Tax Settings "
    ''' <summary>
    ''' Clears the error icon on the tax box once validation has completed.
    ''' </summary>
    Private Sub TblSetTaxValueTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblSetTaxValueTextBox.Validated
        ErrorProvider1.SetError(TblSetTaxValueTextBox, "")
    End Sub

    Private Sub TblSetTaxValueTextBox_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles TblSetTaxValueTextBox.Validating
        ' Accepts any numeric text from 0 to 100 inclusive, so 17.5 passes while "abc", -1 or 150
        ' set the error. e.Cancel is never set, so focus can still leave the box.
        If Not IsNumeric(TblSetTaxValueTextBox.Text) Or Val(TblSetTaxValueTextBox.Text) < 0.0 Or Val(TblSetTaxValueTextBox.Text) > 100.0 Then
            ErrorProvider1.SetError(TblSetTaxValueTextBox, "Must be a decimal value between 0 and 100")
            Exit Sub
        End If
    End Sub
#End Region

#Region " Software License "
    Private Sub btnLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLicense.Click


        ' Asks the licence provider for a licence, passing the embedded parameter XML and the
        ' _licenseFile path, and stores the result in _license.
        Dim provider As AuthenticatedLicenseProvider = New AuthenticatedLicenseProvider()

        _license = provider.GetLicense("<AuthenticatedLicenseParameters>  " & _
            "<EncryptedLicenseParameters>    " & _
            "<ProductName>CleanersMate</ProductName>    " & _
           "<RSAKeyValue>      <Modulus>LICENSE_RSA_MODULUS</Modulus>      <Exponent>AQAB</Exponent>    </RSAKeyValue>    <DesignSignature>LICENSE_DESIGN_SIGNATURE</DesignSignature>    " & _
            "<RuntimeSignature>LICENSE_RUNTIME_SIGNATURE</RuntimeSignature>    <KeyStrength>7</KeyStrength>  " & _
            "</EncryptedLicenseParameters>  " & _
            "<AuthenticationServerURL>http://www.licensing.example/authenticate/AuthenticationService.asmx</AuthenticationServerURL>  " & _
            "<ServerRSAKeyValue>    <Modulus>LICENSE_SERVER_RSA_MODULUS</Modulus>    <Exponent>AQAB</Exponent>  </ServerRSAKeyValue></AuthenticatedLicenseParameters>", _licenseFile, True)

        ' The install dialog is always shown next, whatever GetLicense returned.
        InstallLicense()

    End Sub

    ''' <summary>
    ''' Shows the licence install dialog with the current _license and replaces _license with
    ''' whatever the dialog returns.
    ''' </summary>
    Public Sub InstallLicense()
        Dim form As AuthenticatedLicenseInstallForm = New AuthenticatedLicenseInstallForm()
        Me._license = form.ShowDialog(_licenseFile, Me._license)
    End Sub
#End Region

#Region " Region Setting "
    Private Sub cboRegion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRegion.SelectedIndexChanged
        ' The combo's position is used directly as an index into myXMLSettings.LanguageIDs, so the
        ' combo items must be listed in the same order as that collection.
        TblSetRegionIDSpinEdit.Value = myXMLSettings.LanguageIDs(cboRegion.SelectedIndex)
    End Sub
#End Region

#Region " Invoice Logo "
    Private Sub btnUploadInvlogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUploadInvlogo.Click
        ' FilterIndex is 1-based, so a value of 3 preselects the JPEG filter.
        opnFile.Filter = "Bitmap files (*.bmp)|*.bmp|GIF Files (*.gif)|*.gif|JPEG Files (*.jpg)|*.jpg"
        opnFile.FilterIndex = 3
        opnFile.Title = "Open Invoice Logo File"

        Try
            If opnFile.ShowDialog() = DialogResult.OK Then
                ' A file that is not a readable image throws here, and the generic message below
                ' reports it.
                TblSetInvLogoPictureBox.Image = Image.FromFile(opnFile.FileName)
            End If
        Catch
            MessageBox.Show("An error occurred importing your image. Please check the file type and try again.", "Image Import error")
        End Try
    End Sub
#End Region

#Region " Calendar "
    ''' <summary>
    ''' Assigns every unassigned appointment before the chosen date and time to the selected
    ''' resource with a single UPDATE.
    ''' </summary>
    Private Sub btnCalUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalUpdate.Click
        Try
            Dim bk As Integer
            Dim dt As DateTime
            ' SelectedValue is converted to Integer, so the combo must be bound with integer
            ' resource IDs as its values.
            bk = ResResourceNameComboBox.SelectedValue
            dt = datCalendarUpdate.Value
            ' Only appointments with no resource that start strictly before the chosen date and
            ' time are given the selected user. Appointments that already have a resource are untouched.
            Dim strAppt As String = "UPDATE tblAppointment SET tblAppointment.appResourceID = ? WHERE ((tblAppointment.appResourceID Is Null) AND (tblAppointment.appStartDate< ?));"
            Dim sConnection As String = My.Settings.cleanersmateConnectionString
            Dim objConnection As Object = New OleDb.OleDbConnection(sConnection)
            objConnection.Open()
            Dim objcommand As Object = New OleDb.OleDbCommand(strAppt, objConnection)
            ' OleDb binds parameters by position, not by name, so these must stay in matching order.
            objcommand.Parameters.Add("?", OleDb.OleDbType.Integer).Value = bk
            objcommand.Parameters.Add("?", OleDb.OleDbType.Date).Value = dt
            objcommand.ExecuteNonQuery()
            objcommand.dispose()
            objConnection.Close()
            sConnection = Nothing
            ' This message appears even when no rows matched, because the affected-row count from
            ' ExecuteNonQuery is not checked.
            MessageBox.Show("Appointments successfully moved to the selected user")
        Catch ex As Exception
            MessageBox.Show("An error ocurred updating the selected appointments!")
        End Try
    End Sub
#End Region

#Region " Quote Master Setup "

    ''' <summary>
    ''' Opens the quote setup form modally and ignores its result. Finally disposes the form,
    ''' because a form shown with ShowDialog is not disposed when it closes.
    ''' </summary>
    Private Sub btnQMSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQMSetup.Click
        Dim QMSetup As New frmQuoteMasterSetup
        Dim frmQMSetupDialogResult As DialogResult
        Try
            frmQMSetupDialogResult = QMSetup.ShowDialog(Me)

        Catch ex As Exception

        Finally
            QMSetup.Dispose()

        End Try
    End Sub
#End Region

#Region " SMS Text Settings "
    Private Sub lnkTextLocal_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTextLocal.LinkClicked
        ' Opens the SMS provider's sign-up page in the default browser.
        System.Diagnostics.Process.Start("http://www.txtlocal.co.uk/?tlrx=REFERRAL_ID")
    End Sub

    ''' <summary>
    ''' Enables the two SMS URL boxes so that they can be edited.
    ''' </summary>
    Private Sub btnSMSEditURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSEditURL.Click
        TblSettxtURLTextBox.Enabled = True
        TblSettxtURLCreditTextBox.Enabled = True
    End Sub

    Private Sub btnSMSTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSMSTest.Click
        ' Do_Save runs before the check because creditBalance_txtLocal takes no arguments and is
        ' not handed the values in these boxes.
        Do_Save()
        If TblSettxtUserTextBox.Text <> "" And TblSettxtPassTextBox.Text <> "" Then
            Try
                Me.Cursor = Cursors.WaitCursor
                Dim strCRTL As String = Global.CleanersMate.text.creditBalance_txtLocal()
                ' An empty reply shows nothing, and a numeric reply is shown as the remaining
                ' credit count. Any other reply is treated as a login failure.
                If strCRTL <> "" Then
                    If IsNumeric(strCRTL) Then
                        MessageBox.Show("You have " & strCRTL & " credits remaining", "Login Details Confirmed", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show("Your login details are incorrect" & vbCrLf & "Please check your details and try again", "Login Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show("Error retrieving Credit Balance" & vbCrLf & ex.Message, "Error", MessageBoxButtons.OK)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        Else
            MessageBox.Show("Please enter your Username and Password", "Login Details Required", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
#End Region

#Region " Client Files Location "

    ''' <summary>
    ''' The Browse button and a click in the path box both open the same folder picker.
    ''' </summary>
    Private Sub btnClientFilesBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClientFilesBrowse.Click
        Get_Client_Files_Location()
    End Sub

    Private Sub TblSetFilesLocTextBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TblSetFilesLocTextBox.Click
        Get_Client_Files_Location()
    End Sub

    Private Sub grpClientFilesLocation_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpClientFilesLocation.SelectedIndexChanged
        ' Index 1 is the custom-location choice, and only then can a path be typed or browsed. Any
        ' other choice blanks the path and disables both controls.
        If grpClientFilesLocation.SelectedIndex = 1 Then
            TblSetFilesLocTextBox.Enabled = True
            btnClientFilesBrowse.Enabled = True
        Else
            TblSetFilesLocTextBox.Text = ""
            TblSetFilesLocTextBox.Enabled = False
            btnClientFilesBrowse.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the folder picker at the current path, if one is set. The chosen folder is written
    ''' back only on OK, so cancelling keeps the old value.
    ''' </summary>
    Public Sub Get_Client_Files_Location()
        Dim res As DialogResult
        If TblSetFilesLocTextBox.text <> "" Then      'If already entered a value then set this to the top of the browser
            fldrbrwsrClientFiles.SelectedPath = TblSetFilesLocTextBox.text
        End If
        res = fldrbrwsrClientFiles.ShowDialog
        If res = DialogResult.OK Then
            TblSetFilesLocTextBox.text = fldrbrwsrClientFiles.SelectedPath
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Pairs an integer value with its display text. Both are set once in the constructor and
    ''' exposed only through read-only properties.
    ''' </summary>
    Public Class calViewValues
        Dim iValue As Integer
        Dim sDisplay As String
        Public Sub New(ByVal Value As Integer, ByVal Display As String)
            iValue = Value
            sDisplay = Display
        End Sub
        ReadOnly Property Value() As Integer
            Get
                Return iValue
            End Get
        End Property
        ReadOnly Property Display() As String
            Get
                Return sDisplay
            End Get
        End Property
    End Class
End Class
