Imports System.IO
Imports Xunit
Imports CleanersMate

''' <summary>
''' The mail merge of the clients the main window selected: e-mailed with a template, merged into a
''' letter through Word, exported or just recorded, each kept as a marketing record linked to the
''' clients. The evaluation's limits stay in force.
''' </summary>
Public Class MailMergeTests
    Implements IDisposable

    ''' <summary>
    ''' Runs the mail merge form over three seeded clients and checks what each way of merging
    ''' leaves behind: messages on the SMTP server, letters merged through Word, a CSV file, and a
    ''' marketing record linked to the clients. The constructor seeds the clients and reads them
    ''' into _clients, which every test hands to a new frmMailMerge and drives through Shown.
    ''' Windows that the merge form opens are answered either by Answering's timer or by Handling,
    ''' and message boxes are collected in _boxes. Marketing and Values then read the resulting
    ''' records back as strings for comparison.
    ''' </summary>
    Private ReadOnly _data As New TestData
    Private ReadOnly _boxes As New MessageBoxes
    ''' <summary>
    ''' Holds all three seeded clients and is shared by every test in the class.
    ''' </summary>
    Private ReadOnly _clients As DataTable

    Public Sub New()
        For Each name As String In {"Ann", "Bob", "Cat"}
            _data.Run("INSERT INTO tblClient (cliTitleID, cliClientFirstName, cliClientLastName, cliAdd1, cliEmail) VALUES (2, '" & name & "', 'Smith', '1 High Street', '" & name.ToLower() & "@example.com')")
        Next
        ' The clients as the main window's merge page hands them on.
        _clients = utils.Create_DataTable("SELECT * FROM qryClientMailMerge")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Reset here because one test selects a template, which sets this value.
        utils.gblSelectedEmail = 0
        _boxes.Dispose()
        _data.Dispose()
    End Sub

    ''' <summary>
    ''' ToString turns DBNull into "", which is how empty columns appear in the expected arrays.
    ''' </summary>
    Private Shared Function Values(ByVal row As DataRow) As String()
        Return row.ItemArray.Select(Function(v) v.ToString()).ToArray()
    End Function

    Private Shared Function Marketing() As DataTable
        ' The last column counts the clients linked to each marketing record.
        Return utils.Create_DataTable("SELECT mrkMarketingID, mrkName, mrkMarketingTypeID, mrkEmailID, mrkDocument, " &
                                      "(SELECT COUNT(*) FROM lnkClientMarketing WHERE lnkCliMrkMarkID = mrkMarketingID) FROM tblMarketing")
    End Function

    ''' <summary>Takes steps on each window of the given kind that the form opens.</summary>
    Private Shared Function Answering(Of T As Form)(ByVal steps As Action(Of T)) As Timer
        ' A Windows Forms timer ticks on the UI thread while a modal window pumps messages, so
        ' every 50 ms it can act on dialogs the form shows.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' ToList takes a snapshot of the open forms, because steps may
                                   ' close a window and change the collection being looped over.
                                   For Each window As T In Application.OpenForms.OfType(Of T)().Where(Function(w) w.Visible).ToList()
                                       steps(window)
                                   Next
                               End Sub
        timer.Start()
        ' The caller disposes the timer, which stops it.
        Return timer
    End Function

    <Fact>
    Public Sub An_email_merge_reaches_the_SMTP_server_until_the_evaluation_limit_of_two()
        Using smtp As New SmtpServer
            ' Points the merge at the local test SMTP server on its port.
            _data.Run("UPDATE tblSettings SET tblSetSMTPHost = '127.0.0.1', tblSetSMTPPort = " & smtp.Port & ", tblSetSMTPFrom = 'office@example.com', tblSetSMTPBlock = 10")
            _data.Run("INSERT INTO tblEmail (emlName, emlSubject, emlBody) VALUES ('Spring offer', 'Spring offer for <ClientFirst>', 'Dear <ClientTitle> <ClientLast>')")
            Chilkat.MailMan.UnlockForTests()

            ' Whenever the template list is visible, its Select is clicked, choosing the only
            ' template.
            Using templates As Timer = Answering(Of frmEmail)(Sub(window) window.btnSelect.PerformClick()), form As New frmMailMerge(_clients)
                Shown(form, "Main", Sub(shownForm)
                                   form.btnSelectEmail.PerformClick()
                                   form.btnSend.PerformClick()
                               End Sub)
            End Using

            ' Three clients but only two messages: Ann's and Bob's, in that order.
            Assert.Equal(2, smtp.Messages.Count)
            Assert.Contains("To: ann@example.com", smtp.Messages(0))
            Assert.Contains("Subject: Spring offer for Ann", smtp.Messages(0))
            ' The placeholders are filled per client: <ClientFirst> becomes Ann, and <ClientTitle>
            ' <ClientLast> becomes Mr Smith.
            Assert.Contains("Dear Mr Smith", smtp.Messages(0))
            Assert.Contains("To: bob@example.com", smtp.Messages(1))
        End Using
        ' The first box is compared by its caption only, the completion box in full.
        Assert.Equal({"Evaluation Version", "Completed: Evaluation limit reached. 2 emails sent."}, _boxes.Shown.Select(Function(b) If(b.StartsWith("Completed"), b, b.Split(":"c)(0))))
        ' The merge is recorded as an Email of the template, linked to the clients chosen.
        Assert.Equal({"1", "Spring offer", "2", "1", "", "3"}, Values(CType(Assert.Single(Marketing().Rows), DataRow)))
    End Sub

    <Fact>
    Public Sub A_new_email_template_is_tested_saved_and_chosen_for_the_merge_and_another_deleted()
        ' An SMTP host, so the test e-mail opens without a message from its Load.
        _data.Run("UPDATE tblSettings SET tblSetSMTPHost = '127.0.0.1'")
        ' Captured from the test e-mail window so it can be checked after the form closes.
        Dim tested As String = Nothing
        Dim steps As Action(Of frmEmail) = Sub(window)
                                               window.EmlNameTextBox.Text = "Autumn offer"
                                               window.EmlSubjectTextBox.Focus()
                                               window.EmlSubjectTextBox.Text = "Autumn offer for "
                                               ' The placeholder buttons insert at the caret, so
                                               ' the caret is put at the end of the subject, and in
                                               ' the body after "Dear " (position 5).
                                               window.EmlSubjectTextBox.SelectionStart = window.EmlSubjectTextBox.TextLength
                                               window.btnClientFirst.PerformClick()
                                               window.EmlBodyTextBox.Focus()
                                               window.EmlBodyTextBox.Text = "Dear "
                                               window.EmlBodyTextBox.SelectionStart = 5
                                               window.btnClientTitle.PerformClick()
                                               ' Test saves it, and so does the toolbar's Save.
                                               Handling(Of frmSendEmail)(Sub() window.btnTestEmail.PerformClick(),
                                                                         Sub(sendForm)
                                                                             tested = sendForm.EmlSubjectTextBox.Text
                                                                             sendForm.btnCancel.PerformClick()
                                                                         End Sub)
                                               Click(window.TblInvoiceBindingNavigatorSaveItem)
                                               ' Another one from the toolbar, saved, then deleted.
                                               Click(window.BindingNavigatorAddNewItem)
                                               window.EmlNameTextBox.Text = "Scrap"
                                               Click(window.TblInvoiceBindingNavigatorSaveItem)
                                               ' Deleting the Scrap template leaves a single
                                               ' template row.
                                               Click(window.BindingNavigatorDeleteItem)
                                               ' Select chooses the current template, whose ID
                                               ' becomes gblSelectedEmail.
                                               window.btnSelect.PerformClick()
                                           End Sub
        Dim summary As String = ""
        Shown(New frmMailMerge(_clients), "Main", Sub(form)
                                                      Handling(Of frmEmail)(Sub() form.btnNewEmail.PerformClick(), steps)
                                                      summary = form.txtEmailSummary.Text
                                                      form.btnClose.PerformClick()
                                                  End Sub)

        ' On a fresh database: the test e-mail showed the template, and the one kept has the ID chosen.
        Assert.Equal("Autumn offer for John", tested)
        ' The test e-mail filled <ClientFirst> with John, while the stored subject keeps the
        ' placeholder itself.
        Dim saved As DataRow = Assert.Single(utils.Create_DataTable("SELECT emlEmailID, emlName, emlSubject, emlBody, emlCreated_dt FROM tblEmail").Rows.Cast(Of DataRow))
        Assert.Equal({"Autumn offer", "Autumn offer for <ClientFirst>", "Dear <ClientTitle>"}, saved.ItemArray.Skip(1).Take(3))
        Assert.Equal(Today, CDate(saved("emlCreated_dt")).Date)
        Assert.Equal(CInt(saved("emlEmailID")), utils.gblSelectedEmail)
        Assert.StartsWith("Autumn offer", summary)
    End Sub

    <Fact>
    Public Sub The_evaluation_merges_two_letters_through_Word_then_refuses()
        ' A Merge folder under the startup path holds counter files; the test removes only the two
        ' files it names, and the folder only if the test created it.
        Dim counters As String = Path.Combine(Application.StartupPath, "Merge")
        Dim madeCounters As Boolean = Not Directory.Exists(counters)
        Directory.CreateDirectory(counters)
        Dim letters As New List(Of String)
        Try
            Using sharedFolder As New SharedFolder
                ' Three merges in a row: the first two go through Word, and the third is refused.
                For merge As Integer = 1 To 3
                    Using form As New frmMailMerge(_clients)
                        Shown(form, "Main", Sub(shownForm)
                                           form.txtFileLoc.Text = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Merge", "MergeLetter.doc")
                                           form.btnPrint.PerformClick()
                                           ' A merge closes the form; a refusal leaves it open.
                                           If form.Visible Then form.btnClose.PerformClick()
                                       End Sub)
                    End Using
                    ' Each merged letter leaves a window whose title ends in " - Word"; its title
                    ' is recorded and the window closed before the next run.
                    For Each word As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Text.EndsWith(" - Word")).ToList()
                        letters.Add(word.Text)
                        word.Close()
                    Next
                Next
                ' The merged output has the title and last name filled in.
                Assert.Contains("Dear Mr Smith,", File.ReadAllText(Path.Combine(sharedFolder.Folder, "Merge", "MergeLetter (merged).txt")))
            End Using
        Finally
            File.Delete(Path.Combine(counters, "1000.txt"))
            File.Delete(Path.Combine(counters, "2000.txt"))
            If madeCounters Then Directory.Delete(counters)
        End Try

        Assert.Equal(2, letters.Count)
        ' Each box is split on ": " or a line break and its second part compared; the merges left
        ' go from 2 to 1 to none.
        Assert.Equal({"The Evaluation Version will only allow you to complete 2 mail merges", "The Evaluation Version will only allow you to complete 1 more mail merge",
                      "You have now completed the two mail merges allowed for the Evaluation Version."}, _boxes.Shown.Select(Function(b) b.Split({": ", vbCrLf}, StringSplitOptions.None)(1)))
        ' Each letter merge is recorded as a Letter of its document, linked to the clients.
        Dim records As DataTable = Marketing()
        Assert.Equal(2, records.Rows.Count)
        ' Skip(1) drops the ID, and index 3, the document path, is checked separately; what
        ' remains is the name MergeLetter, type 1, no e-mail and three clients.
        Assert.Equal({"MergeLetter", "1", "", "3"}, Values(records.Rows(1)).Skip(1).Where(Function(v, i) i <> 3))
        Assert.EndsWith("MergeLetter.doc", CStr(records.Rows(1)("mrkDocument")))
    End Sub

    <Fact>
    Public Sub The_clients_are_exported_to_CSV_and_the_merge_recorded_without_a_merge()
        Dim csv As String = Path.Combine(_data.Folder, "clients.csv")
        ' The export goes to the path given to FileDialogs, inside the test's data folder.
        Using dialogs As New FileDialogs(csv), form As New frmMailMerge(_clients)
            Shown(form, "Main", Sub(shownForm)
                               form.btnSaveCSV.PerformClick()
                               form.MrkNameTextBox.Text = "Door to door"
                               ' The first type in the list is stored as type 1.
                               form.MrkMarketingTypeIDComboBox.SelectedIndex = 0
                               form.btnSave.PerformClick()
                           End Sub)
        End Using

        Dim lines As String() = File.ReadAllLines(csv)
        ' One header line and one line per client: 1 + 3 = 4.
        Assert.Equal(4, lines.Length)
        Assert.StartsWith("ClientID,ClientRef,Title,FirstName,FirstInitial,LastName,", lines(0))
        ' Client 1 has no reference, title Mr, and first name Ann with initial A.
        Assert.StartsWith("1,,Mr,Ann,A,Smith,1 High Street,", lines(1))
        ' No program opens a CSV file here.
        Assert.Equal({"Client File not found"}, _boxes.Shown.Select(Function(b) b.Split(":"c)(0)))
        ' The record has no e-mail and no document, yet all three clients are linked to it.
        Assert.Equal({"1", "Door to door", "1", "", "", "3"}, Values(CType(Assert.Single(Marketing().Rows), DataRow)))
    End Sub
End Class
