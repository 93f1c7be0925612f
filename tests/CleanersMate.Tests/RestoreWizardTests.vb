Imports System.IO
Imports Ionic.Zip
Imports Xunit
Imports CleanersMate
Imports CleanersMateRestore

''' <summary>
''' The restore program's wizard, driven through its own pages: it lists the backups, saves a copy
''' of the current database, restores the chosen backup and the client files of its zip. The wizard
''' works in the shared data folder (CommonApplicationData\CleanersMate\Data); whatever was there is
''' put back when the test ends.
''' </summary>
Public Class RestoreWizardTests
    Implements IDisposable

    Private ReadOnly _data As New TestData
    Private ReadOnly _sharedFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "CleanersMate")
    Private ReadOnly _hadSharedFolder As Boolean = Directory.Exists(_sharedFolder)
    Private ReadOnly _dataFolder As String = Path.Combine(_sharedFolder, "Data")
    Private ReadOnly _setAside As String = _dataFolder & ".before-test"

    Public Sub New()
        If Directory.Exists(_dataFolder) Then Directory.Move(_dataFolder, _setAside)
        Directory.CreateDirectory(Path.Combine(_dataFolder, "Backup"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(_dataFolder, True)
        If Directory.Exists(_setAside) Then
            Directory.Move(_setAside, _dataFolder)
        ElseIf Not _hadSharedFolder Then
            Directory.Delete(_sharedFolder, True)
        End If
        _data.Dispose()
    End Sub

    ''' <summary>
    ''' Runs the action while answering the windows it opens: the save dialog is given the file name
    ''' and saved, each message box is answered. Returns the message boxes' captions.
    ''' </summary>
    Private Shared Function Answering(ByVal action As Action, Optional ByVal saveAs As String = "") As List(Of String)
        Using dialogs As New FileDialogs(saveAs), boxes As New MessageBoxes
            action()
            Return boxes.Shown.Select(Function(shown) shown.Substring(0, shown.IndexOf(": "))).ToList()
        End Using
    End Function

    Private Shared Function WizardButton(ByVal wizard As frmRestoreWizard, ByVal text As String) As Button
        Return wizard.WizardControl1.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.OfType(Of Button)).First(Function(b) b.Text = text)
    End Function

    ''' <summary>Clicks a wizard button as the mouse does: the focus moves to it first, which validates the box left.</summary>
    Private Shared Sub Click(ByVal wizard As frmRestoreWizard, ByVal text As String)
        Dim button As Button = WizardButton(wizard, text)
        button.Focus()
        button.PerformClick()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub The_wizard_saves_the_current_database_then_restores_a_backup_picked_from_the_list_and_its_client_files_over_those_there()
        ' The backup: the template with the client files kept under a folder of the test, and its zip.
        Dim filesFolder As String = Path.Combine(_data.Folder, "Files")
        Dim adapter As New cleanersmateDataSetTableAdapters.tblSettingsTableAdapter
        Dim settings As New cleanersmateDataSet.tblSettingsDataTable
        adapter.Fill(settings)
        settings(0).tblSetFilesLoc = filesFolder
        adapter.Update(settings)
        Dim backup As String = Path.Combine(_dataFolder, "Backup", "01-12-26.mdb")
        File.Copy(_data.DatabaseFile, backup)
        Using zip As New ZipFile
            zip.AddEntry("Smith J/notes.txt", "First visit")
            zip.Save(Path.ChangeExtension(backup, ".zip"))
        End Using
        Dim notes As String = Path.Combine(filesFolder, "CleanersMate Files", "Smith J", "notes.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(notes))
        File.WriteAllText(notes, "Written since")
        ' The current database is the untouched template.
        Dim current As String = Path.Combine(_dataFolder, "cleanersmate.mdb")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "cleanersmate.mdb"), current)
        Dim currentBytes As Byte() = File.ReadAllBytes(current)
        Assert.NotEqual(currentBytes, File.ReadAllBytes(backup))

        Using wizard As New frmRestoreWizard
            wizard.Show()
            Application.DoEvents()
            Click(wizard, "Next >")
            Assert.Same(wizard.wpSelectFile, wizard.WizardControl1.SelectedPage)
            Assert.False(WizardButton(wizard, "Next >").Enabled)

            ' Both files of the backup are listed; the database is chosen.
            Assert.Equal(2, wizard.lstBackups.Items.Count)
            wizard.lstBackups.SelectedIndex = wizard.lstBackups.Items.Cast(Of FileInfo).ToList().FindIndex(Function(f) f.Extension = ".mdb")
            Assert.Equal(backup, wizard.txtFileLoc.Text)
            Click(wizard, "Next >")
            Assert.Same(wizard.wpBackup, wizard.WizardControl1.SelectedPage)

            ' A copy of the current database first.
            Assert.False(WizardButton(wizard, "Next >").Enabled)
            wizard.rdogrpBackup.SelectedIndex = 0
            Dim copy As String = Path.Combine(_data.Folder, "before-restore.mdb")
            Assert.Equal({"Success"}, Answering(Sub() wizard.btnSaveBackup.PerformClick(), copy))
            Assert.Equal(currentBytes, File.ReadAllBytes(copy))
            Click(wizard, "Next >")
            Assert.Same(wizard.wpSummary, wizard.WizardControl1.SelectedPage)
            Assert.Equal("01-12-26.mdb", wizard.lblFileValue.Text)
            Assert.True(wizard.pnlHideFileRestore.Visible)

            ' The database, then the client files of the zip beside it, over those there.
            Assert.Equal({"Database Restored"}, Answering(Sub() wizard.btnRestore.PerformClick()))
            Assert.Equal(File.ReadAllBytes(backup), File.ReadAllBytes(current))
            Assert.Equal({"Client Files Restored"}, Answering(Sub() wizard.btnRestoreZip.PerformClick()))
            Assert.Equal("First visit", File.ReadAllText(notes))

            Click(wizard, "Cancel")
            Assert.True(wizard.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub A_backup_gone_by_the_time_it_is_restored_is_reported_not_restored()
        Dim backup As String = Path.Combine(_dataFolder, "Backup", "01-12-26.mdb")
        File.Copy(_data.DatabaseFile, backup)

        Using wizard As New frmRestoreWizard
            wizard.Show()
            Application.DoEvents()
            Click(wizard, "Next >")
            wizard.lstBackups.SelectedIndex = 0
            Click(wizard, "Next >")
            wizard.rdogrpBackup.SelectedIndex = 1
            Click(wizard, "Next >")
            Assert.Same(wizard.wpSummary, wizard.WizardControl1.SelectedPage)

            File.Delete(backup)
            Assert.Equal({"Database Restore Failed"}, Answering(Sub() wizard.btnRestore.PerformClick()))
            Assert.True(wizard.btnRestore.Enabled)
        End Using
    End Sub
End Class
