' Part of the stand-in for System.Data.OleDb (Mono has none, and no Jet engine runs here): the Jet SQL
' that the programs send is rewritten for SQLite, which holds the database (Mono.Data.Sqlite).
'
' Storage conventions, the same for the schema (Data/cleanersmate.sql), literals and parameters:
' - Dates are TEXT "yyyy-MM-dd HH:mm:ss" in columns declared DATETIME, so text order is date order
'   (comparisons, Between, ORDER BY, Max) and Mono.Data.Sqlite reads them back as DateTime.
'   A #MM/dd/yyyy# or #MM/dd/yyyy HH:mm:ss# literal and a Date parameter are written that way.
' - Yes/No columns (declared YESNO) hold what Access holds: -1 for True, 0 for False, and read back
'   as Boolean. The literals True/Yes become -1 and False/No 0, and a Boolean parameter is bound as
'   -1 or 0, so the code's "= True", "= -1" and "= 0" all match what is stored.
'
' Jet SQL translated: ? parameters (by position), #date# literals, True/False/Yes/No, "..." strings,
' & (Null taken as ''), + beside a string literal, * and ? wildcards in a LIKE pattern, TOP n,
' DELETE t.* FROM ..., a multi-table DELETE over a join, DELETE FROM (t), UPDATE t SET t.f = ...,
' SELECT @@IDENTITY, Format(), Sum() (always a Double, see Sums) and a YESNO column in CREATE or
' ALTER TABLE (never Null, as in Jet). IIf, RIGHT JOIN, nested joins, FROM(t), [names] and `names`
' SQLite runs as they are.

Imports System.Globalization
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend NotInheritable Class JetSql

        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        Private Enum Kind
            Space
            Word
            Name
            Text
            Param
            Symbol
        End Enum

        Private Class Token
            Public Kind As Kind
            Public Text As String
            Public Sub New(ByVal k As Kind, ByVal t As String)
                Kind = k
                Text = t
            End Sub
        End Class

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetFormat))
        End Sub

        ''' <summary>Makes sure Format() is known to the connections opened from now on.</summary>
        Friend Shared Sub Register()
        End Sub

        ''' <summary>
        ''' Rewrites one Jet statement for SQLite. The ? markers become @p0, @p1, ... in their order.
        ''' </summary>
        Friend Shared Function Translate(ByVal sql As String) As String
            Dim toks As List(Of Token) = Tokenize(sql)
            Dim paramIndex As Integer = 0
            Dim first As Integer = NextSolid(toks, -1)
            Dim ddl As Boolean = first >= 0 AndAlso (IsWord(toks(first), "ALTER") OrElse IsWord(toks(first), "CREATE"))
            For i As Integer = 0 To toks.Count - 1
                Dim t As Token = toks(i)
                Select Case t.Kind
                    Case Kind.Param
                        t.Text = "@p" & paramIndex.ToString(CultureInfo.InvariantCulture)
                        paramIndex += 1
                    Case Kind.Word
                        Dim prev As Integer = PrevSolid(toks, i)
                        If prev >= 0 AndAlso toks(prev).Text = "." Then Continue For
                        Select Case t.Text.ToUpperInvariant()
                            Case "TRUE", "YES"
                                t.Text = "-1"
                            Case "FALSE", "NO"
                                t.Text = "0"
                            Case "@@IDENTITY"
                                t.Text = "last_insert_rowid()"
                            Case "YESNO"
                                If ddl Then t.Text = "YESNO NOT NULL ON CONFLICT REPLACE DEFAULT 0"
                        End Select
                    Case Kind.Text
                        Dim prev As Integer = PrevSolid(toks, i)
                        If prev >= 0 AndAlso toks(prev).Text.ToUpperInvariant() = "LIKE" Then
                            t.Text = t.Text.Replace("*"c, "%"c).Replace("?"c, "_"c)
                        End If
                End Select
            Next
            Concatenations(toks)
            Sums(toks)
            UpdateTargets(toks)
            Dim limit As String = Top(toks)
            Dim result As String = Delete(toks)
            If result Is Nothing Then result = Join(toks, 0, toks.Count - 1)
            If limit IsNot Nothing Then
                result = result.TrimEnd()
                If result.EndsWith(";") Then result = result.Substring(0, result.Length - 1)
                result &= " LIMIT " & limit
            End If
            Return result
        End Function

        ''' <summary>The value that a parameter is bound with, in the storage conventions above.</summary>
        Friend Shared Function ToStorage(ByVal value As Object, ByVal type As OleDbType) As Object
            If value Is Nothing OrElse value Is DBNull.Value Then Return DBNull.Value
            Select Case type
                Case OleDbType.Boolean
                    Return If(Convert.ToBoolean(value), -1L, 0L)
                Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp
                    Return Convert.ToDateTime(value).ToString(DateFormat, CultureInfo.InvariantCulture)
                Case OleDbType.Currency, OleDbType.Decimal, OleDbType.Numeric, OleDbType.Double, OleDbType.Single
                    Return Convert.ToDouble(value)
            End Select
            If TypeOf value Is Boolean Then Return If(CBool(value), -1L, 0L)
            If TypeOf value Is Date Then Return CDate(value).ToString(DateFormat, CultureInfo.InvariantCulture)
            If TypeOf value Is Decimal Then Return Convert.ToDouble(value)
            Return value
        End Function

        Private Shared Function Tokenize(ByVal sql As String) As List(Of Token)
            Dim toks As New List(Of Token)
            Dim i As Integer = 0
            Dim n As Integer = sql.Length
            While i < n
                Dim c As Char = sql(i)
                Dim start As Integer = i
                If Char.IsWhiteSpace(c) Then
                    While i < n AndAlso Char.IsWhiteSpace(sql(i))
                        i += 1
                    End While
                    toks.Add(New Token(Kind.Space, sql.Substring(start, i - start)))
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim sb As New StringBuilder
                    i += 1
                    While i < n
                        If sql(i) = c Then
                            If i + 1 < n AndAlso sql(i + 1) = c Then
                                sb.Append(c)
                                i += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(sql(i))
                        i += 1
                    End While
                    i += 1
                    toks.Add(New Token(Kind.Text, "'" & sb.ToString().Replace("'", "''") & "'"))
                ElseIf c = "["c OrElse c = "`"c Then
                    Dim close As Char = If(c = "["c, "]"c, "`"c)
                    Dim e As Integer = sql.IndexOf(close, i + 1)
                    If e < 0 Then e = n - 1
                    i = e + 1
                    toks.Add(New Token(Kind.Name, sql.Substring(start, i - start)))
                ElseIf c = "#"c AndAlso sql.IndexOf("#"c, i + 1) > 0 Then
                    Dim e As Integer = sql.IndexOf("#"c, i + 1)
                    i = e + 1
                    toks.Add(New Token(Kind.Text, "'" & DateLiteral(sql.Substring(start + 1, e - start - 1)) & "'"))
                ElseIf c = "?"c Then
                    i += 1
                    toks.Add(New Token(Kind.Param, "?"))
                ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "$"c Then
                    Dim number As Boolean = Char.IsDigit(c)
                    While i < n AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "@"c OrElse sql(i) = "$"c OrElse (number AndAlso sql(i) = "."c))
                        i += 1
                    End While
                    toks.Add(New Token(Kind.Word, sql.Substring(start, i - start)))
                Else
                    i += 1
                    toks.Add(New Token(Kind.Symbol, c.ToString()))
                End If
            End While
            Return toks
        End Function

        ''' <summary>A Jet date literal (month first, as Access reads it) in the stored form.</summary>
        Private Shared Function DateLiteral(ByVal text As String) As String
            Dim value As Date
            Dim s As String = text.Trim()
            If Not Date.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, value) Then
                value = Date.Parse(s.Replace("."c, "/"c).Replace("-"c, "/"c), CultureInfo.InvariantCulture)
            End If
            Return value.ToString(DateFormat, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>
        ''' a &amp; b becomes IFNULL(a,'') || IFNULL(b,''), as Jet takes Null as an empty string there;
        ''' a + 'text' becomes a || 'text', Jet's Null-propagating string +.
        ''' </summary>
        Private Shared Sub Concatenations(ByVal toks As List(Of Token))
            Dim i As Integer = 0
            While i < toks.Count
                Dim t As Token = toks(i)
                If t.Kind = Kind.Symbol AndAlso (t.Text = "&" OrElse t.Text = "+") Then
                    Dim le As Integer = PrevSolid(toks, i)
                    Dim rs As Integer = NextSolid(toks, i)
                    If le >= 0 AndAlso rs >= 0 Then
                        If t.Text = "+" Then
                            If toks(le).Kind = Kind.Text OrElse toks(rs).Kind = Kind.Text Then t.Text = "||"
                        Else
                            Dim ls As Integer = OperandStart(toks, le)
                            Dim re As Integer = OperandEnd(toks, rs)
                            t.Text = "||"
                            toks.Insert(re + 1, New Token(Kind.Symbol, ",'')"))
                            toks.Insert(rs, New Token(Kind.Word, "IFNULL("))
                            toks.Insert(le + 1, New Token(Kind.Symbol, ",'')"))
                            toks.Insert(ls, New Token(Kind.Word, "IFNULL("))
                            i += 2
                        End If
                    End If
                End If
                i += 1
            End While
        End Sub

        Private Shared Function OperandStart(ByVal toks As List(Of Token), ByVal j As Integer) As Integer
            If toks(j).Text = ")" OrElse toks(j).Text = ",'')" Then
                Dim depth As Integer = 0
                For k As Integer = j To 0 Step -1
                    depth += Nesting(toks(k))
                    If depth = 0 Then
                        j = k
                        Exit For
                    End If
                Next
                If toks(j).Text = "(" AndAlso j > 0 AndAlso toks(j - 1).Kind = Kind.Word Then j -= 1
            End If
            While j >= 2 AndAlso toks(j - 1).Text = "." AndAlso (toks(j - 2).Kind = Kind.Word OrElse toks(j - 2).Kind = Kind.Name)
                j -= 2
            End While
            Return j
        End Function

        Private Shared Function OperandEnd(ByVal toks As List(Of Token), ByVal j As Integer) As Integer
            If toks(j).Kind = Kind.Word AndAlso j + 1 < toks.Count AndAlso toks(j + 1).Text = "(" Then j += 1
            If toks(j).Text = "(" Then j = Matching(toks, j)
            While j + 2 < toks.Count AndAlso toks(j + 1).Text = "." AndAlso (toks(j + 2).Kind = Kind.Word OrElse toks(j + 2).Kind = Kind.Name)
                j += 2
            End While
            Return j
        End Function

        ''' <summary>+1 for an opening bracket, -1 for a closing one (the inserted IFNULL( counts).</summary>
        Private Shared Function Nesting(ByVal t As Token) As Integer
            If t.Text = "(" OrElse t.Text = "IFNULL(" Then Return 1
            If t.Text = ")" OrElse t.Text = ",'')" Then Return -1
            Return 0
        End Function

        Private Shared Function Matching(ByVal toks As List(Of Token), ByVal open As Integer) As Integer
            Dim d As Integer = 0
            For k As Integer = open To toks.Count - 1
                d += Nesting(toks(k))
                If d = 0 Then Return k
            Next
            Return toks.Count - 1
        End Function

        ''' <summary>
        ''' Sum() always as a Double: SQLite sums whole numbers as integers, and a column of sums typed
        ''' by its first row would then drop a later row's fraction.
        ''' </summary>
        Private Shared Sub Sums(ByVal toks As List(Of Token))
            For i As Integer = toks.Count - 2 To 0 Step -1
                Dim open As Integer = NextSolid(toks, i)
                If IsWord(toks(i), "SUM") AndAlso open > 0 AndAlso toks(open).Text = "(" Then
                    toks.Insert(Matching(toks, open) + 1, New Token(Kind.Symbol, " + 0.0)"))
                    toks.Insert(i, New Token(Kind.Symbol, "("))
                End If
            Next
        End Sub

        ''' <summary>UPDATE t SET t.f = ... : SQLite takes the field without its table.</summary>
        Private Shared Sub UpdateTargets(ByVal toks As List(Of Token))
            Dim first As Integer = NextSolid(toks, -1)
            If first < 0 OrElse Not IsWord(toks(first), "UPDATE") Then Return
            Dim inSet As Boolean = False
            Dim d As Integer = 0
            Dim k As Integer = first
            While k < toks.Count
                d += Nesting(toks(k))
                If d = 0 AndAlso IsWord(toks(k), "SET") Then inSet = True
                If d = 0 AndAlso IsWord(toks(k), "WHERE") Then Exit While
                If inSet AndAlso d = 0 AndAlso k + 3 < toks.Count AndAlso toks(k + 1).Text = "." AndAlso toks(k).Kind <> Kind.Symbol _
                    AndAlso toks(NextSolid(toks, k + 2)).Text = "=" AndAlso (PrevSolid(toks, k) = -1 OrElse toks(PrevSolid(toks, k)).Text = "," OrElse IsWord(toks(PrevSolid(toks, k)), "SET")) Then
                    toks.RemoveRange(k, 2)
                End If
                k += 1
            End While
        End Sub

        ''' <summary>Removes SELECT [DISTINCT] TOP n and returns n for a LIMIT at the end.</summary>
        Private Shared Function Top(ByVal toks As List(Of Token)) As String
            Dim i As Integer = NextSolid(toks, -1)
            If i < 0 OrElse Not IsWord(toks(i), "SELECT") Then Return Nothing
            i = NextSolid(toks, i)
            If i >= 0 AndAlso (IsWord(toks(i), "DISTINCT") OrElse IsWord(toks(i), "DISTINCTROW")) Then i = NextSolid(toks, i)
            If i < 0 OrElse Not IsWord(toks(i), "TOP") Then Return Nothing
            Dim n As Integer = NextSolid(toks, i)
            Dim limit As String = toks(n).Text
            toks.RemoveRange(i, n - i + 1)
            Return limit
        End Function

        ''' <summary>
        ''' Access's DELETE t.* FROM ... (one table, or several joined) as SQLite's DELETE FROM t; Nothing
        ''' when the statement is no such DELETE.
        ''' </summary>
        Private Shared Function Delete(ByVal toks As List(Of Token)) As String
            Dim first As Integer = NextSolid(toks, -1)
            If first < 0 OrElse Not IsWord(toks(first), "DELETE") Then Return Nothing
            Dim fromAt As Integer = -1
            Dim whereAt As Integer = toks.Count
            Dim d As Integer = 0
            For k As Integer = first + 1 To toks.Count - 1
                d += Nesting(toks(k))
                If d = 0 AndAlso fromAt < 0 AndAlso IsWord(toks(k), "FROM") Then fromAt = k
                If d = 0 AndAlso fromAt >= 0 AndAlso IsWord(toks(k), "WHERE") Then
                    whereAt = k
                    Exit For
                End If
            Next
            If fromAt < 0 Then Return Nothing
            Dim target As String = Nothing
            For k As Integer = first + 1 To fromAt - 1
                If toks(k).Text = "*" AndAlso k >= 2 AndAlso toks(k - 1).Text = "." Then target = toks(k - 2).Text
            Next
            Dim source As String = Join(toks, fromAt + 1, whereAt - 1).Trim()
            While source.StartsWith("(") AndAlso source.EndsWith(")") AndAlso source.IndexOf("(", 1) < 0
                source = source.Substring(1, source.Length - 2).Trim()
            End While
            Dim oneTable As Boolean = Tokenize(source).TrueForAll(Function(t) t.Kind = Kind.Word OrElse t.Kind = Kind.Name)
            Dim condition As String = Join(toks, whereAt, toks.Count - 1)
            If oneTable Then Return "DELETE FROM " & source & " " & condition
            If target Is Nothing Then target = toks(NextSolid(toks, first)).Text
            Return "DELETE FROM " & target & " WHERE rowid IN (SELECT " & target & ".rowid FROM " & source & " " & condition & ")"
        End Function

        Private Shared Function IsWord(ByVal t As Token, ByVal word As String) As Boolean
            Return t.Kind = Kind.Word AndAlso String.Equals(t.Text, word, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function PrevSolid(ByVal toks As List(Of Token), ByVal i As Integer) As Integer
            For k As Integer = i - 1 To 0 Step -1
                If toks(k).Kind <> Kind.Space Then Return k
            Next
            Return -1
        End Function

        Private Shared Function NextSolid(ByVal toks As List(Of Token), ByVal i As Integer) As Integer
            For k As Integer = i + 1 To toks.Count - 1
                If toks(k).Kind <> Kind.Space Then Return k
            Next
            Return -1
        End Function

        Private Shared Function Join(ByVal toks As List(Of Token), ByVal first As Integer, ByVal last As Integer) As String
            Dim sb As New StringBuilder
            For k As Integer = first To last
                sb.Append(toks(k).Text)
            Next
            Return sb.ToString()
        End Function

    End Class

    ''' <summary>
    ''' Jet's Format(date, 'mmm yyyy') as an SQLite function: Access's m/n/h (month, minute, hour)
    ''' in .NET's M/m/H, with the machine's month names as Access uses.
    ''' </summary>
    <SqliteFunction(Name:="FORMAT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetFormat
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If args(0) Is Nothing OrElse args(0) Is DBNull.Value Then Return DBNull.Value
            Dim value As Date
            If Not Date.TryParse(Convert.ToString(args(0), CultureInfo.InvariantCulture), CultureInfo.InvariantCulture, DateTimeStyles.None, value) Then
                Return Convert.ToString(args(0), CultureInfo.InvariantCulture)
            End If
            Dim fmt As String = Convert.ToString(args(1), CultureInfo.InvariantCulture).Replace("m", "M").Replace("n", "m").Replace("h", "H")
            If fmt.Length = 1 Then fmt = "%" & fmt
            Return value.ToString(fmt, CultureInfo.CurrentCulture)
        End Function
    End Class

End Namespace
