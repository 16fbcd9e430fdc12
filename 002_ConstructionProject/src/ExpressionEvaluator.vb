Imports Microsoft.VisualBasic.CompilerServices

''' <summary>
''' Runs one Visual Basic assignment over an object, such as "obj.result=obj.a+obj.b". Init parses
''' the text once (False when it is not a valid assignment); Evaluate then runs it on an object,
''' reading and writing its members by name. The expression knows numbers, "strings", True/False,
''' obj.Member, parentheses, unary - and Not, ^, * / \ Mod, + -, &amp;, comparisons (= &lt;&gt; &lt; &gt;
''' &lt;= &gt;=), And/AndAlso, Or/OrElse and Xor, with Visual Basic's operator rules.
''' </summary>
Public Class ExpressionEvaluator
    Private name As String
    Private target As String
    Private root As Node

    Public Function Init(evaluatorName As String, code As String) As Boolean
        name = evaluatorName
        Try
            Dim p As New Parser(Tokenize(code))
            target = p.ExpectMember()
            p.Expect("=")
            root = p.ParseExpression()
            p.ExpectEnd()
            Return True
        Catch ex As FormatException
            root = Nothing
            Return False
        End Try
    End Function

    Public Sub Evaluate(obj As Object)
        If root Is Nothing Then Throw New InvalidOperationException(String.Format("{0}: the expression is not initialised.", name))
        NewLateBinding.LateSet(obj, Nothing, target, {root.Eval(obj)}, Nothing, Nothing)
    End Sub

#Region "Parsing"
    Private MustInherit Class Node
        Public MustOverride Function Eval(obj As Object) As Object
    End Class

    Private Class Constant : Inherits Node
        Public Value As Object
        Public Overrides Function Eval(obj As Object) As Object
            Return Value
        End Function
    End Class

    Private Class Member : Inherits Node
        Public Name As String
        Public Overrides Function Eval(obj As Object) As Object
            Return NewLateBinding.LateGet(obj, Nothing, Name, New Object() {}, Nothing, Nothing, Nothing)
        End Function
    End Class

    Private Class Unary : Inherits Node
        Public Op As String, Operand As Node
        Public Overrides Function Eval(obj As Object) As Object
            Dim v = Operand.Eval(obj)
            Return If(Op = "-", Operators.NegateObject(v), Operators.NotObject(v))
        End Function
    End Class

    Private Class Binary : Inherits Node
        Public Op As String, Left As Node, Right As Node
        Public Overrides Function Eval(obj As Object) As Object
            Dim l = Left.Eval(obj)
            Select Case Op
                Case "ANDALSO" : Return Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(l) AndAlso Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Right.Eval(obj))
                Case "ORELSE" : Return Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(l) OrElse Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Right.Eval(obj))
            End Select
            Dim r = Right.Eval(obj)
            Select Case Op
                Case "AND" : Return Operators.AndObject(l, r)
                Case "OR" : Return Operators.OrObject(l, r)
                Case "XOR" : Return Operators.XorObject(l, r)
                Case "=" : Return Operators.CompareObjectEqual(l, r, False)
                Case "<>" : Return Operators.CompareObjectNotEqual(l, r, False)
                Case "<" : Return Operators.CompareObjectLess(l, r, False)
                Case ">" : Return Operators.CompareObjectGreater(l, r, False)
                Case "<=" : Return Operators.CompareObjectLessEqual(l, r, False)
                Case ">=" : Return Operators.CompareObjectGreaterEqual(l, r, False)
                Case "&" : Return Operators.ConcatenateObject(l, r)
                Case "+" : Return Operators.AddObject(l, r)
                Case "-" : Return Operators.SubtractObject(l, r)
                Case "*" : Return Operators.MultiplyObject(l, r)
                Case "/" : Return Operators.DivideObject(l, r)
                Case "\" : Return Operators.IntDivideObject(l, r)
                Case "MOD" : Return Operators.ModObject(l, r)
                Case Else : Return Operators.ExponentObject(l, r)
            End Select
        End Function
    End Class

    Private Shared Function Tokenize(code As String) As List(Of String)
        Dim tokens As New List(Of String)
        Dim i = 0
        While i < code.Length
            Dim c = code(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = """"c Then
                Dim j = i + 1
                Dim sb As New Text.StringBuilder("""")
                Do
                    If j >= code.Length Then Throw New FormatException("Unclosed string")
                    If code(j) = """"c Then
                        If j + 1 < code.Length AndAlso code(j + 1) = """"c Then sb.Append(""""c) : j += 2 : Continue Do
                        Exit Do
                    End If
                    sb.Append(code(j)) : j += 1
                Loop
                tokens.Add(sb.ToString())
                i = j + 1
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < code.Length AndAlso Char.IsDigit(code(i + 1))) Then
                Dim j = i
                While j < code.Length AndAlso (Char.IsDigit(code(j)) OrElse code(j) = "."c)
                    j += 1
                End While
                tokens.Add(code.Substring(i, j - i))
                i = j
            ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                Dim j = i
                While j < code.Length AndAlso (Char.IsLetterOrDigit(code(j)) OrElse code(j) = "_"c OrElse code(j) = "."c)
                    j += 1
                End While
                tokens.Add(code.Substring(i, j - i))
                i = j
            ElseIf i + 1 < code.Length AndAlso {"<>", "<=", ">="}.Contains(code.Substring(i, 2)) Then
                tokens.Add(code.Substring(i, 2))
                i += 2
            ElseIf "=<>+-*/\^&()".IndexOf(c) >= 0 Then
                tokens.Add(c.ToString())
                i += 1
            Else
                Throw New FormatException("Unexpected character " & c)
            End If
        End While
        Return tokens
    End Function

    Private Class Parser
        Private ReadOnly tokens As List(Of String)
        Private pos As Integer

        Public Sub New(tokens As List(Of String))
            Me.tokens = tokens
        End Sub

        Private ReadOnly Property Peek As String
            Get
                Return If(pos < tokens.Count, tokens(pos), Nothing)
            End Get
        End Property

        Private Function Accept(ParamArray ops As String()) As String
            Dim t = Peek
            If t IsNot Nothing AndAlso ops.Contains(t.ToUpperInvariant()) Then
                pos += 1
                Return t.ToUpperInvariant()
            End If
            Return Nothing
        End Function

        Public Sub Expect(op As String)
            If Accept(op) Is Nothing Then Throw New FormatException("Expected " & op)
        End Sub

        Public Sub ExpectEnd()
            If pos < tokens.Count Then Throw New FormatException("Unexpected " & tokens(pos))
        End Sub

        ''' <summary>Reads "obj.Member" and gives the member's name.</summary>
        Public Function ExpectMember() As String
            Dim t = Peek
            If t Is Nothing OrElse Not t.StartsWith("obj.", StringComparison.OrdinalIgnoreCase) OrElse t.Length < 5 Then Throw New FormatException("Expected obj.Member")
            pos += 1
            Return t.Substring(4)
        End Function

        Public Function ParseExpression() As Node
            Return Level(0)
        End Function

        Private Shared ReadOnly Levels As String()() = {
            New String() {"OR", "ORELSE", "XOR"}, New String() {"AND", "ANDALSO"}, Nothing,
            New String() {"=", "<>", "<", ">", "<=", ">="}, New String() {"&"}, New String() {"+", "-"},
            New String() {"MOD"}, New String() {"\"}, New String() {"*", "/"}}

        Private Function Level(n As Integer) As Node
            If n = 2 Then
                If Accept("NOT") IsNot Nothing Then Return New Unary With {.Op = "NOT", .Operand = Level(2)}
                Return Level(3)
            End If
            If n = Levels.Length Then Return Negation()
            Dim left = Level(n + 1)
            Do
                Dim op = Accept(Levels(n))
                If op Is Nothing Then Return left
                left = New Binary With {.Op = op, .Left = left, .Right = Level(n + 1)}
            Loop
        End Function

        ''' <summary>Unary - binds looser than ^, as in Visual Basic: -2^2 is -4.</summary>
        Private Function Negation() As Node
            If Accept("-") IsNot Nothing Then Return New Unary With {.Op = "-", .Operand = Negation()}
            If Accept("+") IsNot Nothing Then Return Negation()
            Return Power()
        End Function

        Private Function Power() As Node
            Dim left = Operand()
            While Accept("^") IsNot Nothing
                left = New Binary With {.Op = "^", .Left = left, .Right = Exponent()}
            End While
            Return left
        End Function

        Private Function Exponent() As Node
            If Accept("-") IsNot Nothing Then Return New Unary With {.Op = "-", .Operand = Exponent()}
            Return Operand()
        End Function

        Private Function Operand() As Node
            If Accept("(") IsNot Nothing Then
                Dim e = ParseExpression()
                Expect(")")
                Return e
            End If
            Dim t = Peek
            If t Is Nothing Then Throw New FormatException("Unexpected end")
            If t.StartsWith("""") Then pos += 1 : Return New Constant With {.Value = t.Substring(1)}
            If Char.IsDigit(t(0)) OrElse t(0) = "."c Then pos += 1 : Return New Constant With {.Value = Double.Parse(t, Globalization.CultureInfo.InvariantCulture)}
            If Accept("TRUE") IsNot Nothing Then Return New Constant With {.Value = True}
            If Accept("FALSE") IsNot Nothing Then Return New Constant With {.Value = False}
            Return New Member With {.Name = ExpectMember()}
        End Function
    End Class
#End Region
End Class
