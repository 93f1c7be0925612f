' Runs a wizard that restores a database backup over the live database file and can also restore
' client files from a zip archive stored beside that backup. A backup path is chosen either from
' the backup folder list or from a file dialog, and both routes run the Validating handler, which
' fills RestoreFile. Entering the summary page fills the summary and looks for the matching zip,
' which fills RestoreZip. The restore buttons act only when those fields are set. The client file
' folder is read from the settings table of the live database, so restoring the database first
' changes which settings that lookup sees.
Imports System.ComponentModel
Imports DevExpress.XtraWizard
Imports System.IO
Imports System.Data.OleDb
Imports Ionic.Zip


Public Class frmRestoreWizard
    ''' <summary>
    ''' Path of the validated backup chosen by the user, or empty when the last validation failed;
    ''' Restore_File copies from here.
    ''' </summary>
    Dim RestoreFile As String
    ''' <summary>
    ''' Path of the zip found next to the backup; it is set only when that zip exists, and it is not
    ''' cleared when a later backup has no zip.
    ''' </summary>
    Dim RestoreZip As String
    ''' <summary>
    ''' Path of the live database; it is the target of both the backup and the restore copies, and
    ''' the data source for Get_Settings_Value.
    ''' </summary>
    Dim OriginalFile As String

    Private Sub frmRestoreWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Initialize check file
        pnlHideFileRestore.Visible = False

        ' Load List of existing backups
        Load_Backup_List()
        ' Load Original in case needed
        OriginalFile = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Data\" & "cleanersmate.mdb"
        Exit Sub
    End Sub

#Region "Select File Page"
    ''' <summary>
    ''' Adds the FileInfo object of every file in the backup folder, whatever its extension, so a
    ''' non-database pick is caught later by validation. If the folder is missing, the list stays
    ''' empty.
    ''' </summary>
    Public Sub Load_Backup_List()
        Try
            lstBackups.Items.Clear()
            ' Get current backup location

            If Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Data\Backup\") Then
                Dim BackupDir = New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Data\Backup\")
                Dim dirInfo As FileInfo() = BackupDir.GetFiles()
                For Each file In dirInfo
                    lstBackups.Items.Add(file)
                Next
            End If
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Existing Backup List", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try
    End Sub

    Private Sub lstBackups_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBackups.SelectedIndexChanged
        Try
            ' Items are FileInfo objects, so the late-bound fullname call resolves to
            ' FileInfo.FullName at run time.
            If lstBackups.Items.Count > 0 And lstBackups.SelectedItems.Count > 0 Then
                txtFileLoc.Text = lstBackups.SelectedItem.fullname
                ' Calls the Validating handler directly so RestoreFile updates at once rather than
                ' when focus leaves the box; the Cancel result is ignored here.
                txtFileLoc_Validating(txtFileLoc, New CancelEventArgs)
            End If
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Selecting File", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    Private Sub btnSelectFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectFile.Click
        If opnFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtFileLoc.Text = opnFile.FileName
            txtFileLoc_Validating(txtFileLoc, New CancelEventArgs)
        End If
    End Sub

    ''' <summary>
    ''' e.Page is the page being switched to, so each check locks that page's Next button before it
    ''' appears.
    ''' </summary>
    Private Sub WizardControl1_SelectedPageChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraWizard.WizardPageChangingEventArgs) Handles WizardControl1.SelectedPageChanging
        If e.Page Is wpSelectFile And txtFileLoc.Text = "" Then
            e.Page.AllowNext = False
        End If

        If e.Page Is wpBackup And rdogrpBackup.SelectedIndex = -1 Then
            e.Page.AllowNext = False
        End If

        ' Next stays off on the summary page because the restore itself is done with the buttons
        ' on that page.
        If e.Page Is wpSummary Then
            e.Page.AllowNext = False
            ' Load Summary
            Load_Summary()
            ' Check for Files Backup
            Check_Files_Backup()
        End If

        If e.Page Is CompletionWizardPage1 Then
            e.Page.AllowBack = False
        End If
    End Sub

    ''' <summary>
    ''' The version check maps major and minor numbers to a label; for example, 6.0 gives the Vista
    ''' label, and any major version other than 5 or 6 falls to the unknown label.
    ''' </summary>
    Public Sub Load_Summary()
        Dim FileDate As DateTime
        Dim MajorVersion As String = Environment.OSVersion.Version.Major
        Dim MinorVersion As String = Environment.OSVersion.Version.Minor

        ' Show the operating system
        Select Case MajorVersion
            Case 5
                lblOSValue.Text = "Microsoft Windows XP"
            Case 6
                Select Case MinorVersion
                    Case 0
                        lblOSValue.Text = "Microsoft Windows Vista"
                    Case 1
                        lblOSValue.Text = "Microsoft Windows 2008"
                    Case 2
                        lblOSValue.Text = "Microsoft Windows 7"
                    Case Else
                        lblOSValue.Text = "Microsoft Windows"
                End Select
            Case Else
                lblOSValue.Text = "Unknown Operating System"
        End Select

        ' Show the selected file details
        FileDate = File.GetLastWriteTime(txtFileLoc.Text)
        lblDateValue.Text = FileDate.ToString()
        lblFileValue.Text = Path.GetFileName(txtFileLoc.Text)
        lblPathValue.Text = txtFileLoc.Text
        ' Resets the restore button on each visit, because a successful restore disables it and
        ' renames it.
        btnRestore.Text = "Restore Database"
        btnRestore.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds the zip path from the backup's folder and base name. For example, D:\B\data.mdb gives
    ''' D:\B\data.zip. If the zip exists, the client file panel is shown.
    ''' </summary>
    Public Sub Check_Files_Backup()
        ' RestoreFile is set by the Validating handler, which a pick from the list or with Select a
        ' Backup also runs. When it is empty, the panel keeps whatever state it had before.
        If RestoreFile <> "" Then
            Dim FileDir As String = Path.GetDirectoryName(RestoreFile)
            Dim ZipPath As String = Path.GetFileNameWithoutExtension(RestoreFile)
            ZipPath = FileDir & "\" & ZipPath & ".zip"

            If File.Exists(ZipPath) Then
                RestoreZip = ZipPath
                lblzipValue.Text = ZipPath
                pnlHideFileRestore.Visible = True
            Else
                pnlHideFileRestore.Visible = False
            End If
            btnRestoreZip.Text = "Restore Client Files"
            btnRestoreZip.Enabled = True
        End If
    End Sub

    Private Sub txtFileLoc_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFileLoc.EditValueChanged
        If txtFileLoc.Text <> "" Then
            wpSelectFile.AllowNext = True
        Else
            wpSelectFile.AllowNext = False
        End If
    End Sub

    ''' <summary>
    ''' Only a path whose last three characters are mdb is accepted; for example, backup.mdb passes
    ''' and backup.zip sets the error text and clears RestoreFile. An empty box leaves RestoreFile
    ''' unchanged.
    ''' </summary>
    Private Sub txtFileLoc_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFileLoc.Validating
        If txtFileLoc.Text <> "" Then
            ''check expected file extension
            If Strings.Right(txtFileLoc.Text, 3) = "mdb" Then
                lblError.Text = " "
                RestoreFile = txtFileLoc.Text
            Else
                e.Cancel = True
                lblError.Text = "The file you have selected is not a recognised database file." & vbCrLf & "You must select a database file to restore!"
                RestoreFile = ""
            End If
        End If
    End Sub

    Private Sub WizardControl1_CancelClick(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WizardControl1.CancelClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the live database to a path the user chooses, overwriting any file already there.
    ''' </summary>
    Private Sub btnSaveBackup_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveBackup.Click
        Try
            ' Load backup file path
            Dim filePath As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\CleanersMate\Data\" & "cleanersmate.mdb"

            sveFile.DefaultExt = "mdb"
            sveFile.Filter = "MDB files (*.mdb)|*.mdb"

            If sveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then

                If File.Exists(filePath) Then
                    File.Copy(filePath, sveFile.FileName, True)
                    MessageBox.Show("Database Backup Created", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("Error Saving Database Backup")
                End If
            End If
            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Creating Backup", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Finally
            ' Set action user to Allow Next Page
            wpBackup.AllowNext = True
        End Try
    End Sub

    ''' <summary>
    ''' Choice 0 enables the save button and leaves Next locked until that button is clicked; any
    ''' other choice unlocks Next at once.
    ''' </summary>
    Private Sub rdogrpBackup1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdogrpBackup.SelectedIndexChanged
        Dim Idx As Integer = rdogrpBackup.SelectedIndex

        Select Case Idx
            Case 0
                btnSaveBackup.Enabled = True
            Case Else
                btnSaveBackup.Enabled = False
                wpBackup.AllowNext = True
        End Select
    End Sub

    Private Sub btnRestore_Click(sender As System.Object, e As System.EventArgs) Handles btnRestore.Click
        If RestoreFile <> "" Then
            If Restore_File() Then
                MessageBox.Show("Success – Your selected database has been restored", "Database Restored", MessageBoxButtons.OK, MessageBoxIcon.Information)
                btnRestore.Text = "Database Restored"
                btnRestore.Enabled = False
            Else
                MessageBox.Show("An Error Occurred – Unfortunately we were unable to restore your selected file." & vbCrLf & "Please try selecting another database backup to restore.", "Database Restore Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the live database with RestoreFile. It returns False when the source no longer
    ''' exists, and it shows the message and returns False when the copy throws, for example when
    ''' the target file is locked.
    ''' </summary>
    Public Function Restore_File() As Boolean
        Try
            ProgressBar1.Style = ProgressBarStyle.Marquee
            ProgressBar1.Visible = True

            ' Overwrite the current database with the selected backup
            If File.Exists(RestoreFile) Then
                File.Copy(RestoreFile, OriginalFile, True)
            Else
                Return False
            End If
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Restoring Backup", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        Finally
            ProgressBar1.Visible = False
        End Try
    End Function

    Private Sub WizardControl1_FinishClick(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles WizardControl1.FinishClick
        Me.Close()
    End Sub

    ''' <summary>
    ''' RestoreZip is filled only by Check_Files_Backup, so this button does nothing until the
    ''' summary page has found a zip.
    ''' </summary>
    Private Sub btnRestoreZip_Click(sender As System.Object, e As System.EventArgs) Handles btnRestoreZip.Click
        If RestoreZip <> "" Then
            If Restore_Client_Files() Then
                MessageBox.Show("Success – Your Client Files have been restored", "Client Files Restored", MessageBoxButtons.OK, MessageBoxIcon.Information)
                btnRestoreZip.Text = "Files Restored"
                btnRestoreZip.Enabled = False
            Else
                MessageBox.Show("An Error Occurred – Unfortunately we were unable to restore your Client Files." & vbCrLf & "Please try selecting another database backup to restore.", "Client Files Restore Failed", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Extracts the zip into a folder named CleanersMate Files under the folder stored in the
    ''' settings table, or under the user's Personal folder when that setting is empty or
    ''' unreadable. It returns False only when reading or extracting throws.
    ''' </summary>
    Public Function Restore_Client_Files() As Boolean
        Dim ExtractPath As String
        Try
            ProgressBar2.Style = ProgressBarStyle.Marquee
            ProgressBar2.Visible = True

            ' Get the client files location
            Dim FilesLoc As String = Get_Settings_Value("tblSetFilesLoc")
            If FilesLoc <> "" Then
                ExtractPath = FilesLoc & "\CleanersMate Files"
            Else
                ExtractPath = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\CleanersMate Files"
            End If

            ' A trailing separator is added so that the prefix test in Is_Within_Folder cannot
            ' match a sibling folder. For example, C:\X\Files\ does not prefix C:\X\Files2\a.txt,
            ' but C:\X\Files would.
            Dim BaseFolder As String = Path.GetFullPath(ExtractPath)
            If Not BaseFolder.EndsWith(Path.DirectorySeparatorChar.ToString()) Then
                BaseFolder &= Path.DirectorySeparatorChar
            End If

            Using zipArchive As ZipFile = ZipFile.Read(RestoreZip)
                For Each entry As ZipEntry In zipArchive
                    If Is_Within_Folder(BaseFolder, entry.FileName) Then
                        ' OverwriteSilently, so existing client files with the same names are
                        ' replaced. Entries that fail the check are skipped silently, not
                        ' reported.
                        entry.Extract(ExtractPath, ExtractExistingFileAction.OverwriteSilently)
                    End If
                Next
            End Using
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Restoring Client Files", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            ProgressBar2.Visible = False
        End Try
    End Function

    ''' <summary>
    ''' Resolves the entry name against the base folder and checks that the result still starts with
    ''' it. For example, docs/a.txt under C:\X\Files\ gives C:\X\Files\docs\a.txt, which passes,
    ''' while ../a.txt gives C:\X\a.txt, which fails. The comparison ignores case.
    ''' </summary>
    Private Function Is_Within_Folder(ByVal BaseFolder As String, ByVal EntryName As String) As Boolean
        Dim TargetPath As String = Path.GetFullPath(Path.Combine(BaseFolder, EntryName.Replace("/"c, Path.DirectorySeparatorChar)))
        Return TargetPath.StartsWith(BaseFolder, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Reads the named column from the first row of tblSettings in the live database through the
    ''' Jet OLE DB provider. It returns an empty string when the table has no rows, the value is
    ''' DBNull, or any step throws, such as a missing column or file.
    ''' </summary>
    Public Function Get_Settings_Value(ByVal Field As String) As String
        Dim ConnString As String
        Dim dtSettings As New DataTable
        Dim SettingValue As String = ""

        ConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & OriginalFile & ";Persist Security Info=True"
        Try
            Dim conn As String = ConnString
            Dim da As OleDbDataAdapter
            Dim sql As String = "SELECT * FROM tblSettings"
            da = New OleDbDataAdapter(sql, conn)
            da.Fill(dtSettings)

            If dtSettings.Rows.Count > 0 Then
                SettingValue = CheckDBNull(dtSettings.Rows(0)(Field), enumObjectType.StrType)
            End If

            da.Dispose()
            conn = Nothing
        Catch ex As Exception
        End Try
        Return SettingValue
    End Function

    ''' <summary>
    ''' Replaces a DBNull with a default for the requested type: an empty string, zero, or the
    ''' current time for dates. Any value that is not DBNull is returned unchanged, whatever its
    ''' type.
    ''' </summary>
    Public Function CheckDBNull(ByVal obj As Object, Optional ByVal ObjectType As enumObjectType = enumObjectType.StrType) As Object
        Dim objReturn As Object = obj
        If ObjectType = enumObjectType.StrType And IsDBNull(obj) Then
            objReturn = ""
        ElseIf ObjectType = enumObjectType.IntType And IsDBNull(obj) Then
            objReturn = 0
        ElseIf ObjectType = enumObjectType.DblType And IsDBNull(obj) Then
            objReturn = 0.0
        ElseIf ObjectType = enumObjectType.DecType And IsDBNull(obj) Then
            objReturn = 0.0
        ElseIf ObjectType = enumObjectType.DatType And IsDBNull(obj) Then
            objReturn = Now
        End If
        Return objReturn
    End Function

    ''' <summary>
    ''' Selects which default CheckDBNull substitutes for a DBNull value.
    ''' </summary>
    Public Enum enumObjectType As Integer
        StrType = 0
        IntType = 1
        DblType = 2
        DecType = 3
        DatType = 4
    End Enum

#End Region

End Class
