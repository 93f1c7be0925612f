' Drives the settings window through its tabs as a user would, then checks what reached the
' database, the message boxes and the files on disk. Each test instance gets its own database copy
' from TestData, records message boxes through MessageBoxes, and sets gblIsEval for its lifetime;
' Dispose undoes all three. The form is handed to Shown together with the steps to run once it is
' up, so every click happens while the window is open. Most assertions run after the window is
' disposed, through Settings and Clients, which re-read the database on each call instead of
' reusing the form's own tables.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Net.Sockets
Imports Ionic.Zip
Imports Xunit
Imports CleanersMate

''' <summary>
''' The settings window, opened as the main window opens it in the evaluation: its tabs saved and
''' shown again, the users, the client import, the backups and the tests of the mail and SMS
''' accounts.
''' </summary>
Public Class SettingsTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new class instance for each fact, so each test gets its own database copy and
    ''' no test sees another's rows.
    ''' </summary>
    Private ReadOnly _data As New TestData
    ''' <summary>
    ''' Holds the text of each message box raised during the test; several tests compare entries
    ''' only by the part before the first colon, which is the caption.
    ''' </summary>
    Private ReadOnly _boxes As New MessageBoxes

    Public Sub New()
        ' Set before any test body builds a frmSettings, and cleared again in Dispose so it does
        ' not carry over to later tests in the same process.
        gblIsEval = True
    End Sub

    ''' <summary>
    ''' Undoes the constructor: the flag first, then the message box recorder, then the database
    ''' copy and its folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        gblIsEval = False
        _boxes.Dispose()
        _data.Dispose()
    End Sub

    ''' <summary>
    ''' Fills a new settings table through its table adapter and returns the first row, so each call
    ''' sees what the last save wrote; an empty table would make table(0) throw.
    ''' </summary>
    Private Shared Function Settings() As cleanersmateDataSet.tblSettingsRow
        Dim table As New cleanersmateDataSet.tblSettingsDataTable
        Call New cleanersmateDataSetTableAdapters.tblSettingsTableAdapter().Fill(table)
        Return table(0)
    End Function

    ''' <summary>Brings a tab page to the front, as a click on its tab does.</summary>
    Private Shared Sub ShowPage(ByVal page As TabPage)
        ' The cast assumes the page sits directly in a TabControl. DoEvents lets the queued
        ' selection and paint messages run, so whatever the page does on being shown has finished
        ' before the next step touches its controls.
        CType(page.Parent, TabControl).SelectedTab = page
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Ordered by ID so rows a test inserts come first and imported rows follow, which the tests
    ''' rely on when they index or skip rows.
    ''' </summary>
    Private Shared Function Clients() As DataTable
        Return utils.Create_DataTable("SELECT * FROM tblClient ORDER BY cliClientID")
    End Function

    <Fact>
    Public Sub The_settings_of_each_tab_are_saved_and_shown_again()
        ' A blank 40 by 20 PNG in the test folder; FileDialogs is given its path so the upload
        ' button's file dialog picks it.
        Dim logo As String = Path.Combine(_data.Folder, "logo.png")
        Using image As New Bitmap(40, 20)
            image.Save(logo, ImageFormat.Png)
        End Using
        Dim files As String = Path.Combine(_data.Folder, "Files")

        Using dialogs As New FileDialogs(logo), form As New frmSettings
            Shown(form, "Main", Sub(shownForm)
                               form.TblSetCompNameTextBox.Text = "Sparkle Cleaning"
                               form.TblSetCompAdd1TextBox.Text = "1 High Street"
                               form.TblSetCompTownTextBox.Text = "Leeds"
                               form.TblSetCompPostCodeTextBox.Text = "LS1 1AA"
                               form.TblSetVATCheckBox.Checked = True
                               form.TblSetTaxValueTextBox.Text = "17.5"
                               ShowPage(form.pgeLogo)
                               form.btnUpload.PerformClick()
                               ShowPage(form.pgeGeneral)
                               form.TblSetOECheckBox.Checked = True
                               ' Index 1 is read back after reopening, and the typed path is what
                               ' tblSetFilesLoc must hold afterwards.
                               form.grpClientFilesLocation.SelectedIndex = 1
                               form.TblSetFilesLocTextBox.Text = files
                               ShowPage(form.pgeInvoices)
                               form.TblSetInvPrefixTextBox.Text = "SP"
                               form.TblSetInvStartNumNumericUpDown.Value = 100
                               form.tblSetInvNotesText.Text = "Thank you for your custom"
                               ShowPage(form.pgeCalendar)
                               form.cboCalView.SelectedIndex = 3
                               ' Only the time part matters: the date is the OLE Automation zero
                               ' day, and the check below compares TimeOfDay, 07:30.
                               form.timWorkStart.EditValue = New Date(1899, 12, 30, 7, 30, 0)
                               form.chkCalShowUsers.Checked = True
                               ShowPage(form.pgeRegion)
                               form.cboRegion.SelectedIndex = 1
                               ' Moves focus off the region box before Save is clicked, so Save is
                               ' not clicked while the last edited control still holds the focus.
                               form.TblSetCompNameTextBox.Focus()
                               form.btnSave.PerformClick()
                           End Sub)
        End Using

        Dim saved As cleanersmateDataSet.tblSettingsRow = Settings()
        Assert.Equal("Sparkle Cleaning", saved.tblSetCompName)
        ' Only the three filled address lines appear, joined by CR LF, so the summary has two
        ' separators and no empty line.
        Assert.Equal("1 High Street" & vbCrLf & "Leeds" & vbCrLf & "LS1 1AA", saved.tblSetAddSummary)
        Assert.True(saved.tblSetVAT)
        Assert.Equal(17.5D, saved.tblSetTaxValue)
        Assert.NotEmpty(saved.tblSetLogo)
        Assert.True(saved.tblSetOE)
        Assert.Equal(files, saved.tblSetFilesLoc)
        Assert.Equal("SP", saved.tblSetInvPrefix)
        Assert.Equal(100, saved.tblSetInvStartNum)
        Assert.Equal("Thank you for your custom", saved.tblInvNotes)
        ' The view and region are stored as their list indexes: index 3 saves as byte 3 and index
        ' 1 as short 1, and the second opening must show them as Month View and Ireland.
        Assert.Equal(CByte(3), saved.tblSetCalView)
        Assert.Equal(New TimeSpan(7, 30, 0), saved.tblSetCalWorkStart.TimeOfDay)
        Assert.True(saved.tblSetCalShowUsers)
        Assert.Equal(1S, saved.tblSetRegionID)

        ' Opened again, the window shows what was saved.
        Dim seen As New List(Of Object)
        Using form As New frmSettings
            Shown(form, "Main", Sub(shownForm)
                               ' Read on the Main page before any tab is switched: the name, VAT,
                               ' whether a logo image was loaded, and the files location choice.
                               seen.AddRange({form.TblSetCompNameTextBox.Text, form.TblSetVATCheckBox.Checked, form.TblSetLogoPictureBox.Image IsNot Nothing, form.grpClientFilesLocation.SelectedIndex})
                               ShowPage(form.pgeCalendar)
                               seen.Add(form.cboCalView.Text)
                               ShowPage(form.pgeRegion)
                               seen.Add(form.cboRegion.Text)
                               form.btnCancel.PerformClick()
                           End Sub)
        End Using
        Assert.Equal(New Object() {"Sparkle Cleaning", True, True, 1, "Month View", "Ireland"}, seen)
        ' No message box was raised across either opening, so the save with a logo, VAT and a
        ' files location warned of nothing.
        Assert.Empty(_boxes.Shown)
    End Sub

    <Fact>
    Public Sub A_single_digit_typed_over_the_zero_a_number_box_shows_is_saved()
        Using form As New frmSettings
            Shown(form, "Main", Sub(shownForm)
                               ShowPage(form.pgeBulkEmail)
                               form.TblSetSMTPBlockDelayNumericUpDown.Focus()
                               ' Text set on a NumericUpDown does not change its Value until the
                               ' edit is validated; moving focus to Save first validates it, so 5
                               ' rather than the 0 shown is what gets saved.
                               form.TblSetSMTPBlockDelayNumericUpDown.Text = "5"
                               form.btnSave.Focus()
                               form.btnSave.PerformClick()
                           End Sub)
        End Using

        Assert.Equal(5, Settings().tblSetSMTPBlockDelay)
    End Sub

    <Fact>
    Public Sub A_merge_field_button_inserts_its_tag_in_the_template_box_last_used()
        Using form As New frmSettings
            Shown(form, "Main", Sub(shownForm)
                               ShowPage(form.pgeInvoiceEmail)
                               ' No template box has had the focus since the tab was chosen.
                               form.btnClientName.PerformClick()
                               form.TblSetInvEmailSubjectTextBox.Focus()
                               form.TblSetInvEmailSubjectTextBox.Text = "Invoice "
                               ' Position 8 is the end of "Invoice ", so the tag lands after the
                               ' space; the exact equality below also shows that the click before
                               ' any box had focus and the quote number click added nothing.
                               form.TblSetInvEmailSubjectTextBox.SelectionStart = 8
                               form.btnInvoiceNum.PerformClick()
                               ' A quote number has no place in an invoice template.
                               form.btnQuoteNumber.PerformClick()
                               form.TblSetInvEmailBodyTextBox.Focus()
                               form.TblSetInvEmailBodyTextBox.Text = "Dear "
                               ' Position 5 is the end of "Dear ", giving "Dear <ClientFirst>".
                               form.TblSetInvEmailBodyTextBox.SelectionStart = 5
                               form.btnClientFirst.PerformClick()
                               form.btnSave.PerformClick()
                           End Sub)
        End Using

        Assert.Equal("Invoice <InvoiceNum>", Settings().tblSetInvEmailSubject)
        Assert.Equal("Dear <ClientFirst>", Settings().tblSetInvEmailBody)
    End Sub

    <Fact>
    Public Sub A_user_is_added_with_a_password_and_only_the_administrator_cannot_be_deleted()
        Using form As New frmSettings
            Shown(form, "Main", Sub(shownForm)
                               ShowPage(form.pgeUsers)
                               form.btnAddUser.PerformClick()
                               form.TblUsersNameTextBox.Text = "Jane"
                               form.TblUsersPositionTextBox.Text = "Cleaner"
                               form.TblUsersPasswordTextBox.Text = "mop"
                               ' The role is picked by value, not by list position.
                               form.TblUsersRoleIDComboBox.SelectedValue = 2
                               form.btnSave.PerformClick()
                           End Sub)
        End Using
        Dim users As DataTable = utils.Create_DataTable("SELECT tblUsersName, tblUsersPosition, tblUsersPassword, tblUsersRoleID FROM tblUsers ORDER BY tblUsersID")
        ' The template's Administrator is row 0 by ID, with role 1 and an empty password; the new
        ' user follows as row 1.
        Assert.Equal({"Administrator", "Administrator", "", 1}, users.Rows(0).ItemArray)
        Assert.Equal({"Jane", "Cleaner", "mop", 2}, users.Rows(1).ItemArray)

        ' Each deletion is confirmed; the administrator's is refused.
        Using form As New frmSettings
            Shown(form, "Main", Sub(shownForm)
                               ShowPage(form.pgeUsers)
                               ' This first click acts on the user already selected, the
                               ' Administrator at index 0: the deletion is asked about and then
                               ' refused. The second click, at index 1, removes the new user once
                               ' Save runs.
                               form.btnDelUser.PerformClick()
                               form.TblUsersIDComboBox.SelectedIndex = 1
                               form.btnDelUser.PerformClick()
                               form.btnSave.PerformClick()
                           End Sub)
        End Using
        Assert.Equal({"Delete Selected User: Are you sure you want to delete user: Administrator?",
                      "You cannot this user: You cannot delete this user!" & vbCrLf & "You must have the default Administrator on the system",
                      "Delete Selected User: Are you sure you want to delete user: Jane?"}, _boxes.Shown)
        ' After the save only the template's Administrator remains in the table.
        Assert.Equal({"Administrator"}, utils.Create_DataTable("SELECT tblUsersName FROM tblUsers").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub A_user_picked_from_the_list_is_the_one_shown()
        ' Given ID 2, next after the template's Administrator, so it is the second entry of the
        ' user list.
        _data.Run("INSERT INTO tblUsers (tblUsersID, tblUsersName, tblUsersPosition, tblUsersRoleID) VALUES (2, 'Jane', 'Cleaner', 2)")
        Using form As New frmSettings
            Shown(form, "Main", Sub(shownForm)
                               ShowPage(form.pgeUsers)
                               form.TblUsersIDComboBox.SelectedIndex = 1
                               ' Besides the index change, the test raises DropDownClosed, as
                               ' closing the list after a pick does; OnDropDownClosed is
                               ' protected, so it is reached by reflection. The name and position
                               ' boxes must then show the picked user.
                               GetType(ComboBox).GetMethod("OnDropDownClosed", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.TblUsersIDComboBox, {EventArgs.Empty})
                               Assert.Equal({"Jane", "Cleaner"}, {form.TblUsersNameTextBox.Text, form.TblUsersPositionTextBox.Text})
                               form.btnCancel.PerformClick()
                           End Sub)
        End Using
    End Sub

    ''' <summary>Chooses each file in turn on the Import Clients tab and imports it, then saves; returns the window's answer.</summary>
    Private Shared Function Import(ByVal ParamArray csvs() As String) As DialogResult
        ' FileDialogs gets every path, to answer the dialog of each btnGetFile click in turn, and
        ' btnOpenCSV reads the chosen file. Save runs once after all files; its DialogResult is
        ' what Shown returns, Yes when clients were added and Cancel otherwise in the tests below.
        Using dialogs As New FileDialogs(csvs), form As New frmSettings
            Return Shown(form, "Main", Sub(shownForm)
                                      ShowPage(form.pgeImport)
                                      For Each csv As String In csvs
                                          form.btnGetFile.PerformClick()
                                          form.btnOpenCSV.PerformClick()
                                      Next
                                      form.btnSave.PerformClick()
                                  End Sub)
        End Using
    End Function

    <Fact>
    Public Sub The_sample_import_file_adds_its_client()
        Dim sample As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Merge", "CleanersMateImport.csv")
        ' Imported after the clients there are.
        _data.Run("INSERT INTO tblClient (cliClientRef, cliClientFirstName) VALUES ('C0000', 'Zoe')")

        ' Yes tells the main window that clients were added.
        Assert.Equal(DialogResult.Yes, Import(sample))

        ' The pre-inserted client plus the one sample row; index 1 is the import because Clients
        ' orders by ID, and its reference C0001 follows the C0000 already there.
        Assert.Equal(2, Clients().Rows.Count)
        Dim client As DataRow = Clients().Rows(1)
        Assert.Equal("C0001", client("cliClientRef"))
        Assert.Equal(2, client("cliTitleID"))
        Assert.Equal("John", client("cliClientFirstName"))
        Assert.Equal("AB1 2CD", client("cliPostCode"))
        Assert.Equal("07700 900123", client("cliMobile"))
        Assert.Equal("Key under the mat", client("cliAccess"))
        Assert.Equal({"Records Found: 1 Rows Imported"}, _boxes.Shown)
    End Sub

    <Fact>
    Public Sub An_import_file_with_an_unknown_column_is_refused()
        Dim csv As String = Path.Combine(_data.Folder, "clients.csv")
        ' cliShoeSize matches no client column, so the whole file is refused: no row is added and
        ' Save answers Cancel.
        File.WriteAllText(csv, "cliClientRef,cliClientFirstName,cliShoeSize" & vbCrLf & "C0007,Ann,5" & vbCrLf)

        Assert.Equal(DialogResult.Cancel, Import(csv))

        Assert.Empty(Clients().Rows)
        Assert.Equal("Unknown fields found", _boxes.Shown.Last().Split(":"c)(0))
    End Sub

    <Fact>
    Public Sub A_file_that_could_not_be_opened_imports_nothing()
        Dim csv As String = Path.Combine(_data.Folder, "clients.csv")
        File.WriteAllText(csv, "cliClientRef,cliClientFirstName" & vbCrLf & "C0007,Ann" & vbCrLf)

        ' Held open, as a spreadsheet holds the file it shows, so the file can't be read.
        Using held As New FileStream(csv, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            ' With FileShare.None the open for reading fails even within this process, so the
            ' first box raised is the open error and nothing is imported.
            Assert.Equal(DialogResult.Cancel, Import(csv))
        End Using

        Assert.Empty(Clients().Rows)
        Assert.Equal("Error Occurred opening CSV file", _boxes.Shown.First().Split(":"c)(0))
    End Sub

    <Fact>
    Public Sub A_row_that_cannot_be_copied_is_named_in_the_feedback()
        Dim csv As String = Path.Combine(_data.Folder, "clients.csv")
        ' "lots" cannot go into cliClientTotalSpend, so the second data row fails while the first
        ' copies, and the feedback box must name row 2. Cancel then closes the window without
        ' saving.
        File.WriteAllText(csv, "cliClientRef,cliClientFirstName,cliClientTotalSpend" & vbCrLf & "N1,Ann,10" & vbCrLf & "N2,Ben,lots" & vbCrLf)

        Using dialogs As New FileDialogs(csv), form As New frmSettings
            Shown(form, "Main", Sub(shownForm)
                                    ShowPage(form.pgeImport)
                                    form.btnGetFile.PerformClick()
                                    form.btnOpenCSV.PerformClick()
                                    Assert.Contains("Row 2 Failed", form.txtFeedback.Text)
                                    form.btnCancel.PerformClick()
                                End Sub)
        End Using
        Assert.Equal("Error in CopyCurrentRecord", _boxes.Shown.Last().Split(":"c)(0))
    End Sub

    <Fact>
    Public Sub A_file_opened_after_one_with_an_unknown_column_is_shown_and_imported()
        Dim csv As String = Path.Combine(_data.Folder, "clients.csv")
        File.WriteAllText(csv, "cliClientRef,cliClientFirstName,cliShoeSize" & vbCrLf & "C0007,Ann,5" & vbCrLf)
        Dim sample As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Merge", "CleanersMateImport.csv")

        ' The refused first file does not stop the second: only the sample client is added, as the
        ' table starts empty, and the last box is the sample's record count.
        Assert.Equal(DialogResult.Yes, Import(csv, sample))

        Assert.Equal({"John"}, Clients().Rows.Cast(Of DataRow).Select(Function(r) r("cliClientFirstName")))
        Assert.Equal("Records Found: 1 Rows Imported", _boxes.Shown.Last())
    End Sub

    <Fact>
    Public Sub Two_files_saved_in_one_window_add_all_their_clients()
        ' More clients than the client grid shows, so each row added moves it on.
        _data.Run("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 40) INSERT INTO tblClient (cliClientRef, cliClientFirstName) SELECT 'C' || i, 'Old' FROM n")
        Dim first As String = Path.Combine(_data.Folder, "first.csv"), second As String = Path.Combine(_data.Folder, "second.csv")
        File.WriteAllText(first, "cliClientRef,cliClientFirstName" & vbCrLf & "N1,Ann" & vbCrLf & "N2,Ben" & vbCrLf & "N3,Cat" & vbCrLf)
        File.WriteAllText(second, "cliClientRef,cliClientFirstName" & vbCrLf & "N4,Dan" & vbCrLf & "N5,Eve" & vbCrLf)

        Assert.Equal(DialogResult.Yes, Import(first, second))

        ' The recursive insert above adds 40 rows, C1 to C40, so Skip(40) leaves only imported
        ' clients: the first file's three and then the second's two, in file order.
        Assert.Equal({"Ann", "Ben", "Cat", "Dan", "Eve"}, Clients().Rows.Cast(Of DataRow).Skip(40).Select(Function(r) r("cliClientFirstName")))
    End Sub

    <Fact>
    Public Sub A_backup_is_made_with_a_zip_of_the_client_files_once_a_day_and_deleted()
        ' SharedFolder moves any existing shared folder aside and puts it back on dispose, so the
        ' backup writes into an empty one.
        Using sharedFolder As New SharedFolder
            Dim backups As String = Path.Combine(sharedFolder.Folder, "Data", "Backup")
            ' Only the Data folder is made here; the Backup folder beneath it is left for the
            ' backup to create.
            Directory.CreateDirectory(Path.GetDirectoryName(backups))
            Dim database As String = Path.Combine(sharedFolder.Folder, "Data", "cleanersmate.mdb")
            ' The test database sits where the backup reads it, so the .mdb backup can be compared
            ' byte for byte below.
            File.Copy(_data.DatabaseFile, database)
            Dim clientFiles As String = Path.Combine(_data.Folder, "Files", "CleanersMate Files", "Smith J")
            Directory.CreateDirectory(clientFiles)
            File.WriteAllText(Path.Combine(clientFiles, "notes.txt"), "First visit")
            ' The zip entry names are relative to the CleanersMate Files subfolder of this
            ' location, as the entry Smith J/notes.txt read below shows.
            _data.Run("UPDATE tblSettings SET tblSetFilesLoc = '" & Path.Combine(_data.Folder, "Files") & "'")
            ' Backups are named by today's date as two-digit day, month and year joined by
            ' hyphens; both the .mdb and the .zip share this name.
            Dim name As String = Path.Combine(backups, Format(Today, "dd-MM-yy"))

            Dim listed As New List(Of String)
            Dim zipped As String = ""
            ' A Windows Forms timer ticks on the UI thread's message loop, so it keeps running
            ' while the settings and zip windows are up; every 50 ms it clicks Close on any zip
            ' window whose status begins with Done.
            Using zipping As New Timer With {.Interval = 50}, form As New frmSettings
                ' The zip window is closed once it is done.
                AddHandler zipping.Tick, Sub()
                                             ' ToList takes a snapshot, because closing a form
                                             ' while enumerating OpenForms would change the
                                             ' collection mid-loop.
                                             For Each zip As frmZipBackup In Application.OpenForms.OfType(Of frmZipBackup)().ToList()
                                                 If zip.lblStatus.Text.StartsWith("Done") Then zip.btnClose.PerformClick()
                                             Next
                                         End Sub
                zipping.Start()
                Shown(form, "Main", Sub(shownForm)
                                   ShowPage(form.pgeBackup)
                                   form.btnCreateBackup.PerformClick()
                                   ' First listing, after one backup: the .mdb and the .zip. Their
                                   ' order is not relied on; the assert sorts them.
                                   listed.AddRange(form.lstBackups.Items.Cast(Of FileInfo).Select(Function(f) f.Name))
                                   Using zip As ZipFile = ZipFile.Read(name & ".zip"), reader As New StreamReader(zip("Smith J/notes.txt").OpenReader())
                                       zipped = reader.ReadToEnd()
                                   End Using
                                   ' A second backup the same day would overwrite the first.
                                   form.btnCreateBackup.PerformClick()
                                   ' The index comes from the first listing, so this relies on the
                                   ' refused second backup leaving the list order unchanged.
                                   form.lstBackups.SelectedIndex = listed.IndexOf(Path.GetFileName(name) & ".zip")
                                   form.btnBackupDelete.PerformClick()
                                   listed.AddRange(form.lstBackups.Items.Cast(Of FileInfo).Select(Function(f) f.Name))
                                   form.btnCancel.PerformClick()
                               End Sub)
            End Using

            Dim day As String = Path.GetFileName(name)
            ' The first two names are sorted before comparing; the third is the one left after the
            ' zip was deleted.
            Assert.Equal({day & ".mdb", day & ".zip", day & ".mdb"}, listed.Take(2).OrderBy(Function(f) f).Concat(listed.Skip(2)))
            Assert.Equal(File.ReadAllBytes(database), File.ReadAllBytes(name & ".mdb"))
            Assert.Equal("First visit", zipped)
            Assert.False(File.Exists(name & ".zip"))
            ' The three boxes in order: the first backup, the refused same-day one, and the
            ' deletion.
            Assert.Equal({"Success", "Error Creating Backup", "Delete OK"}, _boxes.Shown.Select(Function(b) b.Split(":"c)(0)))
        End Using
    End Sub

    ''' <summary>An SMTP server on the first free port from 1026 down: the port box takes no higher.</summary>
    Private Shared Function Low_Port_Smtp_Server() As SmtpServer
        ' Tried from 1026 downward; a SocketException means the port is taken and the next lower
        ' one is tried, so with 1026 and 1025 in use 1024 is returned. Port 1000 is the last try,
        ' and its failure is not caught.
        For port As Integer = 1026 To 1001 Step -1
            Try
                Return New SmtpServer(port)
            Catch ex As SocketException
            End Try
        Next
        Return New SmtpServer(1000)
    End Function

    <Fact>
    Public Sub The_mail_settings_on_screen_send_a_test_email_to_the_address_typed()
        Chilkat.MailMan.UnlockForTests()
        Using smtp As SmtpServer = Low_Port_Smtp_Server(), form As New frmSettings
            Shown(form, "Main", Sub(shownForm)
                               ShowPage(form.pgeBulkEmail)
                               form.TblSetSMTPHostTextBox.Text = "127.0.0.1"
                               form.TblSetSMTPPortNumericUpDown.Value = smtp.Port
                               form.TblSetSMTPFromTextBox.Text = "office@example.com"
                               ' Still the prompt: nothing is sent.
                               form.btnBulkEmailTest.PerformClick()
                               form.txtBulkEmailTestEmail.Text = "owner@example.com"
                               form.btnBulkEmailTest.PerformClick()
                               form.btnCancel.PerformClick()
                           End Sub)

            ' Assert.Single shows that the first click, with the prompt still in the address box,
            ' sent nothing. The one message carries the typed address, the From box and the fixed
            ' test subject; the box raised has an empty caption, hence the leading colon.
            Dim message As String = Assert.Single(smtp.Messages)
            Assert.Contains("To: owner@example.com", message)
            Assert.Contains("From: office@example.com", message)
            Assert.Contains("Subject: Successful Email Test", message)
            Assert.Equal({": Email Sent Successfully"}, _boxes.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub The_SMS_account_is_saved_then_checked_with_the_gateway()
        ' The stand-in on the template settings' addresses.
        Dim gateway As New SmsGateway.Gateway(8470, "cleaner", "secret", 10)
        gateway.Start()
        ' Finally stops the gateway even when a step or the form throws, so its port is free for
        ' later tests.
        Try
            Using form As New frmSettings
                Shown(form, "Main", Sub(shownForm)
                                   ShowPage(form.pgeTexting)
                                   ' Three clicks: with no login typed, with a wrong password, and
                                   ' with the right one; the credit count expected below matches
                                   ' the gateway's last constructor argument, 10.
                                   form.btnSMSTest.PerformClick()
                                   form.TblSettxtUserTextBox.Text = "cleaner"
                                   form.TblSettxtPassTextBox.Text = "wrong"
                                   form.btnSMSTest.PerformClick()
                                   form.TblSettxtPassTextBox.Text = "secret"
                                   form.btnSMSTest.PerformClick()
                                   form.btnCancel.PerformClick()
                               End Sub)
            End Using
        Finally
            gateway.Stop()
        End Try

        ' Only the confirmation is compared whole, since the part after its colon carries the
        ' credit count; the other two are compared by caption.
        Assert.Equal({"Login Details Required", "Login Failed", "Login Details Confirmed: You have 10 credits remaining"},
                     _boxes.Shown.Select(Function(b) If(b.StartsWith("Login Details Confirmed"), b, b.Split(":"c)(0))))
        ' Each test saved the account first.
        Assert.Equal("secret", Settings().tblSettxtPass)
    End Sub

    <Fact>
    Public Sub The_general_tab_shows_the_licence_refused_the_evaluation_and_the_pick_lists_and_the_quote_setup_opens()
        Dim opened As New List(Of String)
        Using dialogs As New Timer With {.Interval = 50}, form As New frmSettings
            AddHandler dialogs.Tick, Sub()
                                         For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                             ' Each visible modal window other than the settings
                                             ' form and message boxes is recorded and closed, so
                                             ' the button click that opened it can return.
                                             If Not dialog.Visible OrElse Not dialog.Modal OrElse dialog Is form OrElse dialog.GetType().Name = "MessageBoxForm" Then Continue For
                                             Select Case dialog.GetType().Name
                                                 Case "AuthenticatedLicenseInstallForm"
                                                     ' A key is typed and installed.
                                                     dialog.Controls.OfType(Of TextBox)().First().Text = "CM-1234-5678"
                                                     dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Install").PerformClick()
                                                     ' The last label holds the outcome: the assert
                                                     ' expects the key to be refused and nothing
                                                     ' installed.
                                                     opened.Add(dialog.Controls.OfType(Of Label)().Last().Text)
                                                 Case "frmAbout"
                                                     ' Under gblIsEval the assert expects this label to
                                                     ' read Evaluation Version.
                                                     opened.Add(CType(dialog, frmAbout).labelLicense.Text)
                                                 Case Else
                                                     opened.Add(dialog.Text)
                                             End Select
                                             dialog.Close()
                                         Next
                                     End Sub
            dialogs.Start()
            Shown(form, "Main", Sub(shownForm)
                               ShowPage(form.pgeGeneral)
                               form.btnLicense.PerformClick()
                               form.btnAbout.PerformClick()
                               form.btnPickLists.PerformClick()
                               ' The setup opens with its tab, and again with its button.
                               ShowPage(form.pgeQuoteMaster)
                               form.btnQMSetup.PerformClick()
                               form.btnCancel.PerformClick()
                           End Sub)
        End Using

        ' The list follows the order of the clicks, since each window is closed before the next
        ' click runs.
        Assert.Equal({"The license server did not authenticate this key. The license was not installed.", "Evaluation Version",
                      "Picklist Manager", "Quote Master Setup", "Quote Master Setup"}, opened)
    End Sub
End Class
