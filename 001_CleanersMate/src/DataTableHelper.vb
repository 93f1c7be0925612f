Imports System.IO

''' <summary>
''' Writes DataTables as CSV: the mail-merge data files and the summaries sent by email.
''' </summary>
Public Class DataTableHelper

    ''' <summary>
    ''' Writes one line for each row of dt to writer, after a line of the column names when
    ''' includeHeader is True. The column names are the merge fields of a letter. An empty value
    ''' (DBNull) is written as an empty field. The writer is left open.
    ''' </summary>
    Public Shared Sub ProduceCSV(ByVal dt As DataTable, ByVal writer As TextWriter, ByVal includeHeader As Boolean)
        Dim fields As New List(Of String)

        If includeHeader Then
            For Each col As DataColumn In dt.Columns
                fields.Add(CSVField(col.ColumnName))
            Next
            writer.WriteLine(String.Join(",", fields.ToArray()))
        End If

        For Each row As DataRow In dt.Rows
            fields.Clear()
            For Each col As DataColumn In dt.Columns
                fields.Add(CSVField(Convert.ToString(row(col))))
            Next
            writer.WriteLine(String.Join(",", fields.ToArray()))
        Next
    End Sub

    ''' <summary>
    ''' A field holding a comma, a quote or a line break is put in quotes, with each quote inside
    ''' doubled. Any other field is written as it is.
    ''' </summary>
    Private Shared Function CSVField(ByVal value As String) As String
        If value.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then
            Return value
        End If
        Return """" & value.Replace("""", """""") & """"
    End Function
End Class
