' Stand-in for the expression language of the DevExpress WinForms suite, which can't be had here: the grid's
' UnboundExpression and ActiveFilterString are written in it. This small evaluator reads what the program's
' expressions use: [Field] references (and bare field names), numbers, True/False/Null, + - * /, the comparisons
' = == <> != < <= > >=, parentheses and the functions Iif(condition, then, else), IsNull(value, default) and
' Round(value). Written from the program's expressions.
Imports System.Globalization

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' A parsed expression, evaluated against one row through a function that returns a field's
    ''' value. Null (Nothing or DBNull) in arithmetic or a comparison gives null; numbers are
    ''' worked out as Decimal.
    ''' </summary>
    Friend Class GridExpression

        Private Shared ReadOnly _parsed As New Dictionary(Of String, GridExpression)

        Private ReadOnly _evaluate As Func(Of Func(Of String, Object), Object)

        Private Sub New(ByVal evaluate As Func(Of Func(Of String, Object), Object))
            _evaluate = evaluate
        End Sub

        Public Shared Function Parse(ByVal text As String) As GridExpression
            SyncLock _parsed
                Dim expression As GridExpression = Nothing
                If Not _parsed.TryGetValue(text, expression) Then
                    Dim parser As New Parser(text)
                    expression = New GridExpression(parser.ParseAll())
                    _parsed(text) = expression
                End If
                Return expression
            End SyncLock
        End Function

        Public Function Evaluate(ByVal field As Func(Of String, Object)) As Object
            Return _evaluate(field)
        End Function

        ''' <summary>True when the value is a Boolean True; null and anything else count as false.</summary>
        Public Shared Function IsTrue(ByVal value As Object) As Boolean
            Return TypeOf value Is Boolean AndAlso CBool(value)
        End Function

        Private Shared Function IsNull(ByVal value As Object) As Boolean
            Return value Is Nothing OrElse IsDBNull(value)
        End Function

        Private Shared Function IsNumber(ByVal value As Object) As Boolean
            Select Case Type.GetTypeCode(value.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Return True
            End Select
            Return False
        End Function

        Private Shared Function Arithmetic(ByVal op As String, ByVal left As Object, ByVal right As Object) As Object
            If IsNull(left) OrElse IsNull(right) Then Return Nothing
            Dim a As Decimal = Convert.ToDecimal(left, CultureInfo.InvariantCulture)
            Dim b As Decimal = Convert.ToDecimal(right, CultureInfo.InvariantCulture)
            Select Case op
                Case "+" : Return a + b
                Case "-" : Return a - b
                Case "*" : Return a * b
                Case Else : Return If(b = 0D, Nothing, CObj(a / b))
            End Select
        End Function

        Private Shared Function Compare(ByVal op As String, ByVal left As Object, ByVal right As Object) As Object
            If IsNull(left) OrElse IsNull(right) Then Return Nothing
            Dim order As Integer
            If TypeOf left Is Boolean OrElse TypeOf right Is Boolean Then
                order = Convert.ToBoolean(left, CultureInfo.InvariantCulture).CompareTo(Convert.ToBoolean(right, CultureInfo.InvariantCulture))
            ElseIf IsNumber(left) AndAlso IsNumber(right) Then
                order = Convert.ToDecimal(left, CultureInfo.InvariantCulture).CompareTo(Convert.ToDecimal(right, CultureInfo.InvariantCulture))
            Else
                order = String.Compare(Convert.ToString(left, CultureInfo.InvariantCulture), Convert.ToString(right, CultureInfo.InvariantCulture), StringComparison.OrdinalIgnoreCase)
            End If
            Select Case op
                Case "=", "==" : Return order = 0
                Case "<>", "!=" : Return order <> 0
                Case "<" : Return order < 0
                Case "<=" : Return order <= 0
                Case ">" : Return order > 0
                Case Else : Return order >= 0
            End Select
        End Function

        ''' <summary>A recursive-descent parser that turns the text into evaluation functions.</summary>
        Private Class Parser
            Private ReadOnly _text As String
            Private _pos As Integer

            Public Sub New(ByVal text As String)
                _text = text
            End Sub

            Public Function ParseAll() As Func(Of Func(Of String, Object), Object)
                Dim result = ParseComparison()
                SkipSpaces()
                ' Text left after a single comparison is refused with a FormatException. The
                ' DevExpress criteria language also reads the logical operators And, Or and Not,
                ' which this stub does not, so "[A] = 1 And [B] = 2" fails here instead of being
                ' evaluated.
                If _pos < _text.Length Then Throw Failure("unexpected '" & _text(_pos) & "'")
                Return result
            End Function

            Private Function Failure(ByVal message As String) As FormatException
                Return New FormatException("Expression """ & _text & """: " & message & " at " & _pos)
            End Function

            Private Sub SkipSpaces()
                While _pos < _text.Length AndAlso Char.IsWhiteSpace(_text(_pos))
                    _pos += 1
                End While
            End Sub

            ''' <summary>The first of the given operators that the text continues with, or Nothing.</summary>
            Private Function TakeOperator(ByVal ParamArray operators As String()) As String
                SkipSpaces()
                For Each op As String In operators
                    If String.CompareOrdinal(_text, _pos, op, 0, op.Length) = 0 Then
                        _pos += op.Length
                        Return op
                    End If
                Next
                Return Nothing
            End Function

            Private Function ParseComparison() As Func(Of Func(Of String, Object), Object)
                Dim left = ParseAdditive()
                Dim op As String = TakeOperator("==", "!=", "<>", "<=", ">=", "=", "<", ">")
                If op Is Nothing Then Return left
                Dim right = ParseAdditive()
                Return Function(field) Compare(op, left(field), right(field))
            End Function

            Private Function ParseAdditive() As Func(Of Func(Of String, Object), Object)
                Dim result = ParseMultiplicative()
                Do
                    Dim op As String = TakeOperator("+", "-")
                    If op Is Nothing Then Return result
                    Dim left = result
                    Dim right = ParseMultiplicative()
                    result = Function(field) Arithmetic(op, left(field), right(field))
                Loop
            End Function

            Private Function ParseMultiplicative() As Func(Of Func(Of String, Object), Object)
                Dim result = ParseUnary()
                Do
                    Dim op As String = TakeOperator("*", "/")
                    If op Is Nothing Then Return result
                    Dim left = result
                    Dim right = ParseUnary()
                    result = Function(field) Arithmetic(op, left(field), right(field))
                Loop
            End Function

            Private Function ParseUnary() As Func(Of Func(Of String, Object), Object)
                If TakeOperator("-") IsNot Nothing Then
                    Dim operand = ParseUnary()
                    Return Function(field) Arithmetic("-", 0D, operand(field))
                End If
                Return ParsePrimary()
            End Function

            Private Function ParsePrimary() As Func(Of Func(Of String, Object), Object)
                SkipSpaces()
                If _pos >= _text.Length Then Throw Failure("unexpected end")
                Dim c As Char = _text(_pos)
                If c = "("c Then
                    _pos += 1
                    Dim inner = ParseComparison()
                    If TakeOperator(")") Is Nothing Then Throw Failure("')' expected")
                    Return inner
                End If
                If c = "["c Then
                    Dim close As Integer = _text.IndexOf("]"c, _pos)
                    If close < 0 Then Throw Failure("']' expected")
                    Dim name As String = _text.Substring(_pos + 1, close - _pos - 1)
                    _pos = close + 1
                    Return Function(field) field(name)
                End If
                If Char.IsDigit(c) OrElse c = "."c Then
                    Dim start As Integer = _pos
                    While _pos < _text.Length AndAlso (Char.IsDigit(_text(_pos)) OrElse _text(_pos) = "."c)
                        _pos += 1
                    End While
                    Dim number As Decimal = Decimal.Parse(_text.Substring(start, _pos - start), CultureInfo.InvariantCulture)
                    Return Function(field) number
                End If
                If Char.IsLetter(c) OrElse c = "_"c Then
                    Dim start As Integer = _pos
                    While _pos < _text.Length AndAlso (Char.IsLetterOrDigit(_text(_pos)) OrElse _text(_pos) = "_"c)
                        _pos += 1
                    End While
                    Dim name As String = _text.Substring(start, _pos - start)
                    If TakeOperator("(") IsNot Nothing Then Return ParseFunction(name)
                    Select Case name.ToLowerInvariant()
                        Case "true" : Return Function(field) True
                        Case "false" : Return Function(field) False
                        Case "null" : Return Function(field) Nothing
                    End Select
                    Return Function(field) field(name)
                End If
                ' String literals in single quotes and date literals between # signs are both read
                ' by the DevExpress criteria language; in this stub they fall through to this
                ' exception.
                Throw Failure("unexpected '" & c & "'")
            End Function

            Private Function ParseFunction(ByVal name As String) As Func(Of Func(Of String, Object), Object)
                Dim args As New List(Of Func(Of Func(Of String, Object), Object))
                If TakeOperator(")") Is Nothing Then
                    Do
                        args.Add(ParseComparison())
                    Loop While TakeOperator(",") IsNot Nothing
                    If TakeOperator(")") Is Nothing Then Throw Failure("')' expected")
                End If
                ' Only Iif with three arguments, IsNull with two and Round with one are read here;
                ' every other name or argument count throws. DevExpress also reads Iif with
                ' further condition and value pairs, IsNull with one argument as a test for null,
                ' Round with a precision, and many more functions.
                Select Case name.ToLowerInvariant() & "/" & args.Count
                    Case "iif/3"
                        Return Function(field) If(IsTrue(args(0)(field)), args(1)(field), args(2)(field))
                    Case "isnull/2"
                        Return Function(field)
                                   Dim value As Object = args(0)(field)
                                   Return If(IsNull(value), args(1)(field), value)
                               End Function
                    Case "round/1"
                        Return Function(field)
                                   Dim value As Object = args(0)(field)
                                   Return If(IsNull(value), Nothing, CObj(Math.Round(Convert.ToDecimal(value, CultureInfo.InvariantCulture))))
                               End Function
                End Select
                Throw Failure("unknown function " & name & " with " & args.Count & " arguments")
            End Function
        End Class
    End Class

End Namespace
