' Stand-in for the expression evaluation of DevExpress.Data (DevExpress WinForms suite): computes a column's
' UnboundExpression, e.g. "Round([printHeight] * [quantity], 2)", from the row's fields.

Imports System.Globalization

Namespace DevExpress.XtraGrid

    ''' <summary>Parses an expression once and evaluates it per row: fields in [brackets], numbers, 'strings',
    ''' + - * / %, comparisons, And/Or/Not, and the functions Round, Abs, Floor, Ceiling, Iif, Concat, Len,
    ''' Upper, Lower, Trim, ToStr, IsNull.</summary>
    Friend Class UnboundExpressionEvaluator
        Private ReadOnly _tokens As New List(Of String)
        Private _pos As Integer
        Private _getField As Func(Of String, Object)
        Private ReadOnly _valid As Boolean

        Public Sub New(expression As String)
            Try
                Tokenize(expression)
                _valid = True
            Catch ex As Exception
                _valid = False
            End Try
        End Sub

        ''' <summary>
        ''' Any error while tokenizing or evaluating makes this return Nothing for the row, whereas
        ''' DevExpress's CriteriaOperator.Parse throws on malformed syntax.
        ''' </summary>
        Public Function Evaluate(getField As Func(Of String, Object)) As Object
            If Not _valid Then Return Nothing
            _getField = getField
            _pos = 0
            Try
                Dim v = ParseOr()
                Return v
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Sub Tokenize(s As String)
            Dim i = 0
            While i < s.Length
                Dim c = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "["c Then
                    Dim j = s.IndexOf("]"c, i)
                    _tokens.Add(s.Substring(i, j - i + 1))
                    i = j + 1
                ElseIf c = "'"c Then
                    Dim sb As New System.Text.StringBuilder("'")
                    i += 1
                    While i < s.Length
                        If s(i) = "'"c Then
                            If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then
                                sb.Append("'"c)
                                i += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(s(i))
                        i += 1
                    End While
                    i += 1
                    _tokens.Add(sb.ToString())
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                        j += 1
                    End While
                    If j < s.Length AndAlso "mMdDfF".IndexOf(s(j)) >= 0 Then j += 1
                    _tokens.Add(s.Substring(i, j - i))
                    i = j
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim j = i
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                        j += 1
                    End While
                    _tokens.Add(s.Substring(i, j - i))
                    i = j
                ElseIf i + 1 < s.Length AndAlso (s.Substring(i, 2) = "<>" OrElse s.Substring(i, 2) = "<=" OrElse s.Substring(i, 2) = ">=" OrElse
                                                 s.Substring(i, 2) = "==" OrElse s.Substring(i, 2) = "!=" OrElse s.Substring(i, 2) = "&&" OrElse s.Substring(i, 2) = "||") Then
                    _tokens.Add(s.Substring(i, 2))
                    i += 2
                Else
                    _tokens.Add(c.ToString())
                    i += 1
                End If
            End While
        End Sub

        Private Function Peek() As String
            Return If(_pos < _tokens.Count, _tokens(_pos), "")
        End Function

        Private Function [Next]() As String
            Dim t = Peek()
            _pos += 1
            Return t
        End Function

        Private Function ParseOr() As Object
            Dim a = ParseAnd()
            While Peek().Equals("Or", StringComparison.OrdinalIgnoreCase) OrElse Peek() = "||"
                [Next]()
                Dim b = ParseAnd()
                a = ToBool(a) OrElse ToBool(b)
            End While
            Return a
        End Function

        Private Function ParseAnd() As Object
            Dim a = ParseNot()
            While Peek().Equals("And", StringComparison.OrdinalIgnoreCase) OrElse Peek() = "&&"
                [Next]()
                Dim b = ParseNot()
                a = ToBool(a) AndAlso ToBool(b)
            End While
            Return a
        End Function

        Private Function ParseNot() As Object
            If Peek().Equals("Not", StringComparison.OrdinalIgnoreCase) OrElse Peek() = "!" Then
                [Next]()
                Return Not ToBool(ParseNot())
            End If
            Return ParseCompare()
        End Function

        Private Function ParseCompare() As Object
            Dim a = ParseAdd()
            Dim op = Peek()
            If op = "=" OrElse op = "==" OrElse op = "<>" OrElse op = "!=" OrElse op = "<" OrElse op = ">" OrElse op = "<=" OrElse op = ">=" Then
                [Next]()
                Dim b = ParseAdd()
                Dim cmp = DevExpress.XtraGrid.Views.Base.ColumnView.CompareValues(NumIfPossible(a), NumIfPossible(b))
                Select Case op
                    Case "=", "==" : Return cmp = 0
                    Case "<>", "!=" : Return cmp <> 0
                    Case "<" : Return cmp < 0
                    Case ">" : Return cmp > 0
                    Case "<=" : Return cmp <= 0
                    Case Else : Return cmp >= 0
                End Select
            End If
            Return a
        End Function

        Private Function ParseAdd() As Object
            Dim a = ParseMul()
            While Peek() = "+" OrElse Peek() = "-"
                Dim op = [Next]()
                Dim b = ParseMul()
                If IsNullValue(a) OrElse IsNullValue(b) Then
                    a = Nothing
                ElseIf op = "+" AndAlso (TypeOf a Is String AndAlso Not IsNum(a) OrElse TypeOf b Is String AndAlso Not IsNum(b)) Then
                    a = a.ToString() & b.ToString()
                Else
                    a = If(op = "+", ToDec(a) + ToDec(b), ToDec(a) - ToDec(b))
                End If
            End While
            Return a
        End Function

        Private Function ParseMul() As Object
            Dim a = ParseUnary()
            While Peek() = "*" OrElse Peek() = "/" OrElse Peek() = "%"
                Dim op = [Next]()
                Dim b = ParseUnary()
                If IsNullValue(a) OrElse IsNullValue(b) Then
                    a = Nothing
                ElseIf op = "*" Then
                    a = ToDec(a) * ToDec(b)
                ElseIf ToDec(b) = 0 Then
                    a = Nothing
                ElseIf op = "/" Then
                    a = ToDec(a) / ToDec(b)
                Else
                    a = ToDec(a) Mod ToDec(b)
                End If
            End While
            Return a
        End Function

        Private Function ParseUnary() As Object
            If Peek() = "-" Then
                [Next]()
                Dim v = ParseUnary()
                Return If(IsNullValue(v), Nothing, CObj(-ToDec(v)))
            End If
            If Peek() = "+" Then
                [Next]()
                Return ParseUnary()
            End If
            Return ParsePrimary()
        End Function

        Private Function ParsePrimary() As Object
            Dim t = [Next]()
            If t = "(" Then
                Dim v = ParseOr()
                [Next]()
                Return v
            End If
            If t.StartsWith("[") Then
                Dim v = _getField(t.Substring(1, t.Length - 2))
                If TypeOf v Is DBNull Then Return Nothing
                Return v
            End If
            If t.StartsWith("'") Then Return t.Substring(1)
            If t.Length > 0 AndAlso (Char.IsDigit(t(0)) OrElse t(0) = "."c) Then
                ' Every numeric literal becomes a Decimal here, with any m, d or f suffix dropped,
                ' and ParseAdd and ParseMul push all operands through ToDec, so arithmetic results
                ' are always Decimal; DevExpress instead reads 2 as Int32 and 2.5 as Double, with
                ' the m suffix marking Decimal.
                Return Decimal.Parse(t.TrimEnd("m"c, "M"c, "d"c, "D"c, "f"c, "F"c), CultureInfo.InvariantCulture)
            End If
            If t.Equals("True", StringComparison.OrdinalIgnoreCase) Then Return True
            If t.Equals("False", StringComparison.OrdinalIgnoreCase) Then Return False
            If t.Equals("Null", StringComparison.OrdinalIgnoreCase) AndAlso Peek() <> "(" Then Return Nothing
            ' A function call.
            Dim args As New List(Of Object)
            If Peek() = "(" Then
                [Next]()
                If Peek() <> ")" Then
                    args.Add(ParseOr())
                    While Peek() = ","
                        [Next]()
                        args.Add(ParseOr())
                    End While
                End If
                [Next]()
            End If
            Return CallFunction(t, args)
        End Function

        Private Function CallFunction(name As String, args As List(Of Object)) As Object
            Select Case name.ToLowerInvariant()
                Case "round"
                    If IsNullValue(args(0)) Then Return Nothing
                    Dim digits = If(args.Count > 1, CInt(ToDec(args(1))), 0)
                    Return Math.Round(ToDec(args(0)), digits, MidpointRounding.AwayFromZero)
                Case "abs" : Return If(IsNullValue(args(0)), Nothing, CObj(Math.Abs(ToDec(args(0)))))
                Case "floor" : Return If(IsNullValue(args(0)), Nothing, CObj(Math.Floor(ToDec(args(0)))))
                Case "ceiling" : Return If(IsNullValue(args(0)), Nothing, CObj(Math.Ceiling(ToDec(args(0)))))
                Case "iif"
                    For i = 0 To args.Count - 2 Step 2
                        If ToBool(args(i)) Then Return args(i + 1)
                    Next
                    Return args(args.Count - 1)
                Case "concat" : Return String.Concat(args.Select(Function(a) If(a, "").ToString()))
                Case "len" : Return If(args(0), "").ToString().Length
                Case "upper" : Return If(args(0), "").ToString().ToUpperInvariant()
                Case "lower" : Return If(args(0), "").ToString().ToLowerInvariant()
                Case "trim" : Return If(args(0), "").ToString().Trim()
                Case "tostr" : Return If(args(0), "").ToString()
                Case "isnull"
                    If args.Count = 1 Then Return IsNullValue(args(0))
                    Return If(IsNullValue(args(0)), args(1), args(0))
                Case "isnullorempty" : Return IsNullValue(args(0)) OrElse args(0).ToString() = ""
                Case "min" : Return Math.Min(ToDec(args(0)), ToDec(args(1)))
                Case "max" : Return Math.Max(ToDec(args(0)), ToDec(args(1)))
            End Select
            ' A function not listed above gives Nothing here. So does a bare identifier, which
            ' reaches CallFunction with no arguments. DevExpress's expression language has many
            ' more functions, such as Substring, ToInt and the date functions, which this stub
            ' does not evaluate.
            Return Nothing
        End Function

        Private Shared Function IsNullValue(v As Object) As Boolean
            Return v Is Nothing OrElse IsDBNull(v)
        End Function

        Private Shared Function IsNum(v As Object) As Boolean
            Dim d As Decimal
            Return Decimal.TryParse(Convert.ToString(v, CultureInfo.InvariantCulture), NumberStyles.Any, CultureInfo.InvariantCulture, d)
        End Function

        Private Shared Function NumIfPossible(v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is Boolean OrElse TypeOf v Is DateTime Then Return v
            If TypeOf v Is String Then
                If IsNum(v) Then Return ToDec(v)
                Return v
            End If
            If TypeOf v Is IConvertible Then
                Try
                    Return Convert.ToDecimal(v)
                Catch ex As Exception
                End Try
            End If
            Return v
        End Function

        Private Shared Function ToDec(v As Object) As Decimal
            If v Is Nothing OrElse IsDBNull(v) Then Return 0D
            If TypeOf v Is Boolean Then Return If(CBool(v), 1D, 0D)
            If TypeOf v Is String Then
                Dim d As Decimal
                If Decimal.TryParse(CStr(v), NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d
                If Decimal.TryParse(CStr(v), NumberStyles.Any, CultureInfo.CurrentCulture, d) Then Return d
                Return 0D
            End If
            Return Convert.ToDecimal(v)
        End Function

        Private Shared Function ToBool(v As Object) As Boolean
            If v Is Nothing OrElse IsDBNull(v) Then Return False
            If TypeOf v Is Boolean Then Return CBool(v)
            Return ToDec(v) <> 0
        End Function
    End Class
End Namespace
