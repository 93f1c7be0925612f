Imports System.IO
Imports Xunit
Imports CleanersMate

''' <summary>
''' The merge data of a letter: the client's qryClientLetter row as CSV, headed by the merge fields.
''' </summary>
Public Class MergeDataTests
    Implements IDisposable

    Private ReadOnly _data As New TestData

    Public Sub Dispose() Implements IDisposable.Dispose
        _data.Dispose()
    End Sub

    <Fact>
    Public Sub A_letter_s_merge_data_holds_the_merge_fields_and_the_client_quoted_as_CSV_needs()
        ' The address holds both a comma and double quotes, the two characters that make a CSV
        ' field need quoting.
        _data.Run("INSERT INTO tblClient (cliClientID, cliClientRef, cliTitleID, cliClientFirstName, cliClientLastName, cliAdd1, cliTown) " &
                  "VALUES (5, 'C005', 2, 'John', 'Smith', 'Flat 2, ""The Maltings""', 'York')")
        Dim csvFile As String = Path.Combine(_data.Folder, "mergedata.txt")

        ' Client 5 is the row inserted above.
        Using form As New frmSingleLetter(5)
            Assert.True(form.Create_CSV_Source(csvFile))
        End Using

        Dim lines As String() = File.ReadAllLines(csvFile)
        Assert.Equal(2, lines.Length)
        Assert.Equal("ClientID,ClientRef,Title,FirstName,FirstInitial,LastName,Address1,Address2,Address3,Town,County,PostCode,HomeTel,WorkTel,Email,BusinessName", lines(0))
        ' The address is wrapped in quotes with its inner quotes doubled. Title 2 comes out as Mr,
        ' the initial J is taken from John, and each empty column becomes an empty field.
        Assert.Equal("5,C005,Mr,John,J,Smith,""Flat 2, """"The Maltings"""""",,,York,,,,,,", lines(1))
    End Sub
End Class
