Imports System.IO
Imports Xunit
Imports CleanersMate

''' <summary>
''' The one-client letter of frmSingleLetter: the sample letter that ships with the program, merged
''' with the client's details through Word, and kept as a letter in the client's marketing.
''' </summary>
Public Class SingleLetterTests

    <Fact>
    Public Sub The_sample_letter_is_merged_with_the_clients_details_and_recorded_for_the_client()
        ' The merged file is written into the shared CleanersMate folder, so a copy left there by
        ' an earlier run is deleted first. The read below can then only pass on output from this
        ' run.
        Dim merged As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "CleanersMate", "Merge", "MergeLetter (merged).txt")
        File.Delete(merged)
        Using data As New TestData(), boxes As New MessageBoxes()
            ' The sample letter that ships beside the program, as the letter last used.
            data.Run("UPDATE tblSettings SET tblSetSingLettLoc = '" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Merge", "MergeLetter.doc") & "'")
            ' The reference, surname and first address line inserted here are the values the
            ' merged text is checked for below.
            data.Run("INSERT INTO tblClient (cliClientRef, cliTitleID, cliClientFirstName, cliClientLastName, cliAdd1, cliTown, cliPostCode) " & _
                     "VALUES ('C0042', 3, 'Jane', 'Smith', '1 High Street', 'Anytown', 'AB1 2CD')")
            ' The highest client ID is taken as the ID of the row just inserted.
            Dim clientID As Integer = CInt(utils.Create_DataTable("SELECT MAX(cliClientID) FROM tblClient").Rows(0)(0))

            Using form As New frmSingleLetter(clientID)
                ' The click is raised from Shown, so btnPrint runs while the modal dialog is open.
                ' ShowDialog has to return OK for the test to go on.
                AddHandler form.Shown, Sub() form.btnPrint.PerformClick()
                Assert.Equal(DialogResult.OK, form.ShowDialog())
            End Using
            ' ToList takes a snapshot because closing a form changes Application.OpenForms while
            ' it is being walked. Only forms whose title ends in " - Word" are closed.
            For Each word As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Text.EndsWith(" - Word")).ToList()
                word.Close()
            Next

            Dim letter As String = File.ReadAllText(merged)
            Assert.Contains("Dear Mrs Smith,", letter)
            Assert.Contains("1 High Street" & vbCrLf, letter)
            Assert.Contains("Our ref: C0042", letter)
            ' No « may remain, so every field marker in the sample letter has been replaced.
            Assert.DoesNotContain("«", letter)

            ' The join goes from the client through lnkClientMarketing to the marketing row and
            ' its type. Exactly one row means the letter was recorded once.
            Dim marketing As DataTable = utils.Create_DataTable("SELECT mrkName, mrkDocument, plMarketingTypeValue FROM (tblMarketing INNER JOIN lnkClientMarketing ON lnkCliMrkMarkID = mrkMarketingID) " & _
                                                                "INNER JOIN plMarketingType ON plMarketingTypeID = mrkMarketingTypeID WHERE lnkCliMrkClientID = " & clientID)
            Assert.Equal(1, marketing.Rows.Count)
            Assert.Equal("MergeLetter", marketing.Rows(0)("mrkName"))
            Assert.EndsWith("MergeLetter.doc", CStr(marketing.Rows(0)("mrkDocument")))
            Assert.Equal("Letter", marketing.Rows(0)("plMarketingTypeValue"))
        End Using
    End Sub
End Class
