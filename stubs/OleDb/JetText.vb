' Part of the stand-in for System.Data.OleDb: Jet's Text driver (Extended Properties=Text, a folder as
' Data Source), which the client import uses. SELECT * FROM [name.csv] reads that file of the folder:
' comma-separated, "..." quoting, the first line giving the column names (F1, F2, ... where empty).
' As Jet guesses a type for each column, a column of whole numbers (none written with a leading 0)
' reads as Integer and any other as text; an empty field is Null.

Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetText

        Friend Shared Function Read(ByVal folder As String, ByVal sql As String) As DataTable
            Dim m As Match = Regex.Match(sql, "^\s*SELECT\s+\*\s+FROM\s+(\[(?<f>[^\]]+)\]|(?<f>[^\s;]+))\s*;?\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New NotSupportedException("The Text driver reads SELECT * FROM [file] only.")
            Dim records As List(Of List(Of String)) = Parse(File.ReadAllText(Path.Combine(folder, m.Groups("f").Value.Replace("#"c, "."c)), Encoding.Default))
            Dim table As New DataTable("Table")
            If records.Count = 0 Then Return table
            Dim header As List(Of String) = records(0)
            records.RemoveAt(0)
            For c As Integer = 0 To header.Count - 1
                Dim name As String = header(c).Trim()
                If name = "" OrElse table.Columns.Contains(name) Then name = "F" & (c + 1).ToString()
                Dim whole As Boolean = True
                For Each record As List(Of String) In records
                    Dim value As String = If(c < record.Count, record(c), "")
                    Dim n As Integer
                    If value <> "" AndAlso (Not Integer.TryParse(value, n) OrElse (value.Length > 1 AndAlso value.StartsWith("0"))) Then whole = False
                Next
                table.Columns.Add(name, If(whole, GetType(Integer), GetType(String)))
            Next
            For Each record As List(Of String) In records
                Dim row As DataRow = table.NewRow()
                For c As Integer = 0 To Math.Min(record.Count, header.Count) - 1
                    If record(c) <> "" Then row(c) = record(c)
                Next
                table.Rows.Add(row)
            Next
            Return table
        End Function

        Private Shared Function Parse(ByVal text As String) As List(Of List(Of String))
            Dim records As New List(Of List(Of String))
            Dim record As New List(Of String)
            Dim field As New StringBuilder
            Dim quoted As Boolean = False
            Dim i As Integer = 0
            While i < text.Length
                Dim c As Char = text(i)
                If quoted Then
                    If c = """"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = """"c Then
                        field.Append(c)
                        i += 1
                    ElseIf c = """"c Then
                        quoted = False
                    Else
                        field.Append(c)
                    End If
                ElseIf c = """"c Then
                    quoted = True
                ElseIf c = ","c Then
                    record.Add(field.ToString())
                    field.Clear()
                ElseIf c = ChrW(13) OrElse c = ChrW(10) Then
                    If c = ChrW(13) AndAlso i + 1 < text.Length AndAlso text(i + 1) = ChrW(10) Then i += 1
                    record.Add(field.ToString())
                    field.Clear()
                    If record.Count > 1 OrElse record(0) <> "" Then records.Add(record)
                    record = New List(Of String)
                Else
                    field.Append(c)
                End If
                i += 1
            End While
            If field.Length > 0 OrElse record.Count > 0 Then
                record.Add(field.ToString())
                records.Add(record)
            End If
            Return records
        End Function

    End Class

End Namespace
