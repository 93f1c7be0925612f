' Stand-in for Word's mail merge (Microsoft.Office.Interop.Word.MailMerge, MailMergeFields,
' WdMailMergeDestination), which can't be had here. The data source is a CSV file whose header row
' names the fields; Execute fills the document's «FieldName» fields from each row and keeps the
' letters as a new text document beside the data source.
Imports Microsoft.VisualBasic.FileIO

Namespace Microsoft.Office.Interop.Word

    Public Enum WdMailMergeDestination
        wdSendToNewDocument = 0
    End Enum

    Public Class MailMergeFields
    End Class

    Public Class MailMerge

        Private ReadOnly wordApplication As Application
        Private ReadOnly mainDocument As Document
        Private dataSourceFile As String = ""

        Friend Sub New(ByVal app As Application, ByVal doc As Document)
            wordApplication = app
            mainDocument = doc
        End Sub

        Public Property Destination() As WdMailMergeDestination = WdMailMergeDestination.wdSendToNewDocument

        Public Sub OpenDataSource(ByVal Name As String)
            If Not IO.File.Exists(Name) Then Throw New IO.FileNotFoundException("The data source " & Name & " was not found.", Name)
            dataSourceFile = Name
        End Sub

        ''' <summary>
        ''' Merges each row of the data source into a copy of the document, one letter a page, and
        ''' opens the result as a new document, saved as "name (merged).txt" beside the data source.
        ''' </summary>
        Public Sub Execute(Optional ByVal Pause As Object = Nothing)
            If dataSourceFile = "" Then Throw New InvalidOperationException("This document has no data source to merge.")
            Dim letters As New List(Of String)
            Using parser As New TextFieldParser(dataSourceFile)
                parser.TextFieldType = FieldType.Delimited
                parser.SetDelimiters(",")
                parser.HasFieldsEnclosedInQuotes = True
                Dim fieldNames() As String = parser.ReadFields()
                Do While Not parser.EndOfData
                    Dim values() As String = parser.ReadFields()
                    Dim letter As String = mainDocument.Content
                    For i As Integer = 0 To Math.Min(fieldNames.Length, values.Length) - 1
                        letter = Strings.Replace(letter, "«" & fieldNames(i) & "»", values(i), Compare:=CompareMethod.Text)
                    Next
                    letters.Add(letter)
                Loop
            End Using
            Dim mergedFile As String = IO.Path.Combine(IO.Path.GetDirectoryName(dataSourceFile), _
                IO.Path.GetFileNameWithoutExtension(mainDocument.FullName) & " (merged).txt")
            Dim merged As String = String.Join(ControlChars.FormFeed, letters)
            IO.File.WriteAllText(mergedFile, merged)
            wordApplication.Documents.Add_Document(New Document(wordApplication, mergedFile, merged))
        End Sub
    End Class
End Namespace
