' Stand-in for SQL Server: a small T-SQL tokenizer and the rewrite of the T-SQL forms the program
' sends into SQLite's dialect. Works on tokens, so string literals are never rewritten.
Imports System.Text

Public Enum TokKind
    Word
    Ident
    Str
    Num
    Param
    Punct
End Enum

Public Class Token
    Public Kind As TokKind
    ''' <summary>The text handed to SQLite.</summary>
    Public Text As String
    ''' <summary>Word or name without quotes (for a resolved name its last part), string content, parameter name (lower case, no @).</summary>
    Public Value As String
    Public Pos As Integer = -1
    ''' <summary>Resolved names: the attached catalog it lives in (Nothing = the connection's own).</summary>
    Public Catalog As String
    ''' <summary>Resolved names: the parts kept, e.g. {"Scheme12.Claim Summary", "Practice"}.</summary>
    Public Parts As List(Of String)
    Public IsStar As Boolean

    Public Sub New(kind As TokKind, text As String, value As String, Optional pos As Integer = -1)
        Me.Kind = kind : Me.Text = text : Me.Value = value : Me.Pos = pos
    End Sub

    Public Function IsWord(ParamArray words As String()) As Boolean
        If Kind <> TokKind.Word Then Return False
        For Each w In words
            If String.Equals(Value, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Function IsPunct(p As String) As Boolean
        Return Kind = TokKind.Punct AndAlso Text = p
    End Function

    ''' <summary>A word, bracketed or resolved name: something that can name a column or table.</summary>
    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = TokKind.Ident OrElse (Kind = TokKind.Word AndAlso Not TsqlText.Keywords.Contains(Value))
        End Get
    End Property
End Class

''' <summary>What a rewrite needs to know about the connection.</summary>
Public Class RewriteContext
    ''' <summary>Lower-case catalog of the connection.</summary>
    Public Catalog As String
    Public Catalogs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public Schemas As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Column name → declared SQL Server type, over the tables and views of the catalogs attached.</summary>
    Public ColumnTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Parameter name (lower, no @) → "string", "date" or "num".</summary>
    Public ParamKinds As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Other catalogs the statement names (lower case); they must be attached.</summary>
    Public UsedCatalogs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
End Class

''' <summary>One item of a select list.</summary>
Public Class SelectItem
    Public Expr As List(Of Token)
    Public [Alias] As String
    Public IsColumnRef As Boolean
    Public IsStar As Boolean
End Class

Public Module TsqlText
    Public Const Collation As String = "SQL_Latin1_General_CP1_CI_AS"

    Public ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "FROM", "WHERE", "GROUP", "BY", "HAVING", "ORDER", "AS", "AND", "OR", "NOT", "NULL", "IS", "IN",
        "LIKE", "BETWEEN", "CASE", "WHEN", "THEN", "ELSE", "END", "ON", "JOIN", "INNER", "LEFT", "RIGHT", "OUTER",
        "FULL", "CROSS", "DISTINCT", "ALL", "TOP", "PERCENT", "UNION", "INSERT", "INTO", "VALUES", "UPDATE", "SET",
        "DELETE", "CREATE", "TABLE", "VIEW", "PROCEDURE", "PROC", "DROP", "ALTER", "ASC", "DESC", "EXISTS", "WITH",
        "LIMIT", "COLLATE", "BEGIN", "USE", "GO", "PRIMARY", "KEY", "IDENTITY", "DEFAULT", "CONSTRAINT", "REFERENCES"}

    Private ReadOnly ResetWords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "AND", "OR", "NOT", "WHEN", "THEN", "ELSE", "END", "AS", "FROM", "WHERE", "ON", "SELECT", "BY", "HAVING",
        "IS", "LIKE", "IN", "BETWEEN", "CASE", "SET", "VALUES"}

    Private ReadOnly StringFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "DATENAME", "LTRIM", "RTRIM", "UPPER", "LOWER", "SUBSTRING", "LEFT", "RIGHT", "REPLACE"}

    Private ReadOnly Comparisons As New HashSet(Of String) From {"=", "<", ">", "<=", ">=", "<>", "!="}

    Public Function QuoteIdent(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Public Function QuoteString(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "$"c
    End Function

    ' ---------------------------------------------------------------- tokenizer

    Public Function Tokenize(sql As String) As List(Of Token)
        Dim list As New List(Of Token)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
                Continue While
            End If
            If c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> ChrW(10)
                    i += 1
                End While
                Continue While
            End If
            If c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, n, e + 2)
                Continue While
            End If
            Dim start = i
            If (c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c Then
                i += 1
                c = "'"c
            End If
            If c = "'"c OrElse c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, c)
                Dim sb As New StringBuilder
                i += 1
                While i < n
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then
                            sb.Append(close)
                            i += 2
                            Continue While
                        End If
                        Exit While
                    End If
                    sb.Append(sql(i))
                    i += 1
                End While
                i += 1
                Dim v = sb.ToString()
                If c = "'"c Then
                    list.Add(New Token(TokKind.Str, QuoteString(v), v, start))
                Else
                    list.Add(New Token(TokKind.Ident, QuoteIdent(v), v, start))
                End If
                Continue While
            End If
            If c = "@"c Then
                i += 1
                While i < n AndAlso (IsWordChar(sql(i)) OrElse sql(i) = "@"c)
                    i += 1
                End While
                Dim name = sql.Substring(start + 1, i - start - 1).ToLowerInvariant()
                list.Add(New Token(TokKind.Param, "@" & ParamName(name), name, start))
                Continue While
            End If
            If Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                While i < n AndAlso IsWordChar(sql(i))
                    i += 1
                End While
                Dim w = sql.Substring(start, i - start)
                list.Add(New Token(TokKind.Word, If(w.Contains("#") OrElse w.Contains("$"), QuoteIdent(w), w), w, start))
                Continue While
            End If
            If Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                While i < n AndAlso (Char.IsDigit(sql(i)) OrElse sql(i) = "."c)
                    i += 1
                End While
                If i < n AndAlso (sql(i) = "e"c OrElse sql(i) = "E"c) Then
                    i += 1
                    If i < n AndAlso (sql(i) = "+"c OrElse sql(i) = "-"c) Then i += 1
                    While i < n AndAlso Char.IsDigit(sql(i))
                        i += 1
                    End While
                End If
                Dim num = sql.Substring(start, i - start)
                list.Add(New Token(TokKind.Num, num, num, start))
                Continue While
            End If
            If i + 1 < n Then
                Dim two = sql.Substring(i, 2)
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" Then
                    list.Add(New Token(TokKind.Punct, two, two, start))
                    i += 2
                    Continue While
                End If
            End If
            list.Add(New Token(TokKind.Punct, c.ToString(), c.ToString(), start))
            i += 1
        End While
        Return list
    End Function

    ''' <summary>Parameter names are case-insensitive in T-SQL; SQLite's are not, and want plain characters.</summary>
    Public Function ParamName(name As String) As String
        Dim sb As New StringBuilder
        For Each ch In name.ToLowerInvariant()
            sb.Append(If(Char.IsLetterOrDigit(ch) OrElse ch = "_"c, ch, "_"c))
        Next
        Return sb.ToString()
    End Function

    Public Function ToSql(toks As List(Of Token)) As String
        Dim sb As New StringBuilder
        For Each t In toks
            If sb.Length > 0 Then sb.Append(" "c)
            sb.Append(t.Text)
        Next
        Return sb.ToString()
    End Function

    Public Function FindClose(t As List(Of Token), open As Integer) As Integer
        Dim d = 0
        For i = open To t.Count - 1
            If t(i).IsPunct("(") Then
                d += 1
            ElseIf t(i).IsPunct(")") Then
                d -= 1
                If d = 0 Then Return i
            End If
        Next
        Return t.Count - 1
    End Function

    Private Function FindOpen(t As List(Of Token), close As Integer) As Integer
        Dim d = 0
        For i = close To 0 Step -1
            If t(i).IsPunct(")") Then
                d += 1
            ElseIf t(i).IsPunct("(") Then
                d -= 1
                If d = 0 Then Return i
            End If
        Next
        Return 0
    End Function

    ''' <summary>Splits a batch into statements at ';' outside parentheses, and before a CREATE, INSERT, UPDATE,
    ''' DELETE, DROP or ALTER that starts a statement; a CREATE PROCEDURE takes the rest of the batch.</summary>
    Public Function SplitStatements(toks As List(Of Token)) As List(Of List(Of Token))
        Dim result As New List(Of List(Of Token))
        Dim cur As New List(Of Token)
        Dim d = 0
        For Each t In toks
            If cur.Count = 0 AndAlso t.IsPunct(";") Then Continue For
            If d = 0 AndAlso cur.Count > 0 AndAlso t.IsWord("CREATE", "INSERT", "UPDATE", "DELETE", "DROP", "ALTER") AndAlso
                Not cur(cur.Count - 1).IsWord("ON", "OR") AndAlso Not IsCreateProcedure(cur) Then
                result.Add(cur)
                cur = New List(Of Token)
            End If
            If t.IsPunct("(") Then d += 1
            If t.IsPunct(")") Then d -= 1
            If t.IsPunct(";") AndAlso d <= 0 AndAlso Not IsCreateProcedure(cur) Then
                result.Add(cur)
                cur = New List(Of Token)
                d = 0
            Else
                cur.Add(t)
            End If
        Next
        If cur.Count > 0 Then result.Add(cur)
        Return result
    End Function

    Public Function IsCreateProcedure(t As List(Of Token)) As Boolean
        If t.Count < 2 OrElse Not t(0).IsWord("CREATE", "ALTER") Then Return False
        Dim i = 1
        If t(1).IsWord("OR") AndAlso t.Count > 3 Then i = 3
        Return t(i).IsWord("PROCEDURE", "PROC")
    End Function

    ' ---------------------------------------------------------------- names

    ''' <summary>Joins dotted names into one token: catalog and dbo dropped, other schemas kept as part of the
    ''' table name ("Scheme12.NotesCount"), another catalog's objects prefixed with that catalog's attached name.</summary>
    Public Sub ResolveNames(t As List(Of Token), ctx As RewriteContext)
        Dim i = 0
        While i < t.Count
            Dim k = t(i)
            If Not (k.Kind = TokKind.Ident OrElse (k.Kind = TokKind.Word AndAlso Not k.IsWord("SELECT", "FROM", "WHERE", "ON", "AND", "OR", "BY", "AS"))) Then
                i += 1
                Continue While
            End If
            Dim parts As New List(Of Token) From {k}
            Dim j = i + 1
            While j + 1 < t.Count AndAlso t(j).IsPunct(".")
                Dim nx = t(j + 1)
                If nx.Kind = TokKind.Word OrElse nx.Kind = TokKind.Ident OrElse nx.IsPunct("*") Then
                    parts.Add(nx)
                    j += 2
                ElseIf nx.IsPunct(".") Then
                    parts.Add(New Token(TokKind.Ident, "", "", nx.Pos))
                    j += 1
                Else
                    Exit While
                End If
            End While
            If parts.Count = 1 Then
                i += 1
                Continue While
            End If
            Dim objectName = i >= 2 AndAlso t(i - 1).IsWord("TABLE", "VIEW", "PROCEDURE", "PROC", "EXISTS") AndAlso
                (parts.Count = 2 OrElse parts.Count = 3)
            If objectName AndAlso parts.Count = 2 AndAlso Not String.Equals(parts(0).Value, "dbo", StringComparison.OrdinalIgnoreCase) Then
                ctx.Schemas.Add(parts(0).Value)
            End If
            t.RemoveRange(i, j - i)
            t.Insert(i, ResolveName(parts, ctx, objectName))
            i += 1
        End While
    End Sub

    Private Function ResolveName(parts As List(Of Token), ctx As RewriteContext, objectName As Boolean) As Token
        Dim cat As String = Nothing
        Dim rest = parts
        If parts.Count >= 3 Then
            Dim p1 = parts(1).Value
            If ctx.Catalogs.Contains(parts(0).Value) OrElse p1 = "" OrElse
                String.Equals(p1, "dbo", StringComparison.OrdinalIgnoreCase) OrElse ctx.Schemas.Contains(p1) OrElse
                (objectName AndAlso parts.Count = 3) Then
                cat = parts(0).Value.ToLowerInvariant()
                rest = parts.GetRange(1, parts.Count - 1)
            End If
        End If
        Dim names As New List(Of String)
        Dim quoted As New List(Of Boolean)
        Dim first = 0
        If rest.Count >= 2 Then
            Dim s = rest(0).Value
            If s = "" OrElse String.Equals(s, "dbo", StringComparison.OrdinalIgnoreCase) Then
                first = 1
            ElseIf cat IsNot Nothing OrElse ctx.Schemas.Contains(s) Then
                names.Add(s & "." & rest(1).Value)
                quoted.Add(True)
                first = 2
            End If
        End If
        For p = first To rest.Count - 1
            names.Add(rest(p).Value)
            quoted.Add(rest(p).Kind = TokKind.Ident OrElse rest(p).Value.Contains("#"))
        Next
        If cat IsNot Nothing AndAlso cat = ctx.Catalog Then cat = Nothing
        Dim sb As New StringBuilder
        If cat IsNot Nothing Then
            ctx.UsedCatalogs.Add(cat)
            sb.Append(QuoteIdent(cat))
        End If
        Dim star = False
        For p = 0 To names.Count - 1
            If sb.Length > 0 Then sb.Append("."c)
            If names(p) = "*" AndAlso p = names.Count - 1 Then
                sb.Append("*"c)
                star = True
            ElseIf quoted(p) Then
                sb.Append(QuoteIdent(names(p)))
            Else
                sb.Append(names(p))
            End If
        Next
        Return New Token(TokKind.Ident, sb.ToString(), names(names.Count - 1), parts(0).Pos) With {
            .Catalog = cat, .Parts = names, .IsStar = star}
    End Function

    ' ---------------------------------------------------------------- rewrite

    ''' <summary>All rewrites of a statement (names already resolved or not), in place.</summary>
    Public Sub Rewrite(t As List(Of Token), ctx As RewriteContext)
        ResolveNames(t, ctx)
        RewriteFunctions(t)
        RewriteTop(t)
        RewriteConcat(t, ctx)
        RewriteDateCompare(t, ctx)
    End Sub

    Private Function Punct(p As String) As Token
        Return New Token(TokKind.Punct, p, p)
    End Function

    Private Function Word(w As String) As Token
        Return New Token(TokKind.Word, w, w)
    End Function

    Private Function StrTok(s As String) As Token
        Return New Token(TokKind.Str, QuoteString(s), s)
    End Function

    Private Function DateCall(expr As List(Of Token), style As List(Of Token), kind As String) As List(Of Token)
        Dim r As New List(Of Token) From {Word("TSQL_DATE"), Punct("(")}
        r.AddRange(expr)
        r.Add(Punct(","))
        If style Is Nothing OrElse style.Count = 0 Then r.Add(Word("NULL")) Else r.AddRange(style)
        r.Add(Punct(","))
        r.Add(StrTok(kind))
        r.Add(Punct(")"))
        Return r
    End Function

    ''' <summary>Declared type words → "date", "datetime" or Nothing.</summary>
    Public Function DateKind(typeName As String) As String
        Select Case BaseType(typeName)
            Case "date" : Return "date"
            Case "datetime", "smalldatetime", "datetime2", "datetimeoffset" : Return "datetime"
        End Select
        Return Nothing
    End Function

    ''' <summary>Type tokens (word [ ( args ) ]) as text, "(max)" left out.</summary>
    Public Function TypeText(t As List(Of Token), from As Integer, upto As Integer) As String
        Dim sb As New StringBuilder
        For p = from To upto
            If t(p).IsWord("max") Then
                Return sb.ToString().TrimEnd("("c)
            End If
            If sb.Length > 0 AndAlso Not t(p).IsPunct("(") AndAlso Not t(p).IsPunct(")") AndAlso Not t(p).IsPunct(",") AndAlso
                Not sb.ToString().EndsWith("(") AndAlso Not sb.ToString().EndsWith(",") Then sb.Append(" "c)
            sb.Append(If(t(p).Kind = TokKind.Word OrElse t(p).Kind = TokKind.Ident, t(p).Value, t(p).Text))
        Next
        Return sb.ToString()
    End Function

    Private Sub RewriteFunctions(t As List(Of Token))
        Dim i = 0
        While i < t.Count
            Dim k = t(i)
            Dim call_ = k.Kind = TokKind.Word AndAlso i + 1 < t.Count AndAlso t(i + 1).IsPunct("(")
            If call_ AndAlso k.IsWord("ISNULL") Then
                k.Text = "IFNULL"
            ElseIf call_ AndAlso k.IsWord("DATENAME", "DATEADD") AndAlso i + 3 < t.Count AndAlso
                t(i + 2).Kind = TokKind.Word AndAlso t(i + 3).IsPunct(",") Then
                t(i + 2) = StrTok(t(i + 2).Value.ToLowerInvariant())
            ElseIf call_ AndAlso k.IsWord("CONVERT") Then
                Dim close = FindClose(t, i + 1)
                Dim commas = TopCommas(t, i + 1, close)
                If commas.Count >= 1 Then
                    Dim typeName = TypeText(t, i + 2, commas(0) - 1)
                    Dim exprEnd = If(commas.Count >= 2, commas(1), close)
                    Dim expr = t.GetRange(commas(0) + 1, exprEnd - commas(0) - 1)
                    Dim style = If(commas.Count >= 2, t.GetRange(commas(1) + 1, close - commas(1) - 1), Nothing)
                    Dim repl As List(Of Token)
                    If DateKind(typeName) IsNot Nothing Then
                        repl = DateCall(expr, style, DateKind(typeName))
                    Else
                        repl = New List(Of Token) From {Word("CAST"), Punct("(")}
                        repl.AddRange(expr)
                        repl.Add(Word("AS"))
                        repl.Add(Word(If(IsTextType(typeName), "TEXT", typeName)))
                        repl.Add(Punct(")"))
                    End If
                    t.RemoveRange(i, close - i + 1)
                    t.InsertRange(i, repl)
                    Continue While
                End If
            ElseIf call_ AndAlso k.IsWord("CAST") Then
                Dim close = FindClose(t, i + 1)
                Dim asAt = -1, d = 0
                For p = i + 1 To close
                    If t(p).IsPunct("(") Then d += 1
                    If t(p).IsPunct(")") Then d -= 1
                    If d = 1 AndAlso t(p).IsWord("AS") Then asAt = p
                Next
                If asAt > 0 Then
                    Dim typeName = TypeText(t, asAt + 1, close - 1)
                    Dim repl As New List(Of Token)
                    If DateKind(typeName) IsNot Nothing Then
                        repl = DateCall(t.GetRange(i + 2, asAt - i - 2), Nothing, DateKind(typeName))
                    Else
                        repl.Add(Word("CAST"))
                        repl.Add(Punct("("))
                        repl.AddRange(t.GetRange(i + 2, asAt - i - 2))
                        repl.Add(Word("AS"))
                        repl.Add(Word(If(IsTextType(typeName), "TEXT", typeName)))
                        repl.Add(Punct(")"))
                    End If
                    t.RemoveRange(i, close - i + 1)
                    t.InsertRange(i, repl)
                    i += 2
                    Continue While
                End If
            ElseIf k.IsWord("COLLATE") AndAlso i + 1 < t.Count Then
                Dim name = t(i + 1).Value
                ' Any collation whose name has no _CS and is not BINARY becomes the
                ' case-insensitive, accent-sensitive default. So an accent-insensitive _AI
                ' collation still tells accents apart here, unlike in SQL Server.
                t(i + 1) = Word(If(name.IndexOf("_CS", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
                    String.Equals(name, "BINARY", StringComparison.OrdinalIgnoreCase), "BINARY", Collation))
            End If
            i += 1
        End While
    End Sub

    Private Function TopCommas(t As List(Of Token), open As Integer, close As Integer) As List(Of Integer)
        Dim r As New List(Of Integer)
        Dim d = 0
        For p = open To close
            If t(p).IsPunct("(") Then d += 1
            If t(p).IsPunct(")") Then d -= 1
            If d = 1 AndAlso t(p).IsPunct(",") Then r.Add(p)
        Next
        Return r
    End Function

    ''' <summary>TOP n / TOP (n) → LIMIT n at the end of that SELECT; TOP (100) PERCENT dropped.</summary>
    Private Sub RewriteTop(t As List(Of Token))
        For sel = t.Count - 1 To 0 Step -1
            If Not t(sel).IsWord("SELECT") Then Continue For
            Dim i = sel + 1
            If i < t.Count AndAlso t(i).IsWord("DISTINCT", "ALL") Then i += 1
            If i >= t.Count OrElse Not t(i).IsWord("TOP") Then Continue For
            Dim n As List(Of Token)
            Dim k As Integer
            If i + 1 < t.Count AndAlso t(i + 1).IsPunct("(") Then
                Dim close = FindClose(t, i + 1)
                n = t.GetRange(i + 2, close - i - 2)
                k = close + 1
            Else
                n = t.GetRange(i + 1, 1)
                k = i + 2
            End If
            Dim percent = k < t.Count AndAlso t(k).IsWord("PERCENT")
            If percent Then k += 1
            ' WITH TIES is removed, so exactly n rows come back. SQL Server also returns the rows
            ' that tie with the last one on the ORDER BY.
            If k + 1 < t.Count AndAlso t(k).IsWord("WITH") AndAlso t(k + 1).IsWord("TIES") Then k += 2
            t.RemoveRange(i, k - i)
            ' Every TOP ... PERCENT is removed without adding a LIMIT. TOP (10) PERCENT therefore
            ' returns all rows here, while SQL Server returns that share of them.
            If percent Then Continue For
            Dim at = t.Count, d = 0
            For p = sel To t.Count - 1
                If t(p).IsPunct("(") Then d += 1
                If t(p).IsPunct(")") Then
                    If d = 0 Then
                        at = p
                        Exit For
                    End If
                    d -= 1
                End If
                If d = 0 AndAlso t(p).IsPunct(";") Then
                    at = p
                    Exit For
                End If
            Next
            t.Insert(at, Word("LIMIT"))
            t.InsertRange(at + 1, n)
        Next
    End Sub

    ''' <summary>+ between strings → ||: where an operand is a string literal, a CAST to a character type,
    ''' a string function, a text column or a string parameter, or the chain is already a string.</summary>
    Private Sub RewriteConcat(t As List(Of Token), ctx As RewriteContext)
        Dim chain As New Stack(Of Boolean)
        chain.Push(False)
        For i = 0 To t.Count - 1
            Dim k = t(i)
            If k.IsPunct("(") Then
                chain.Push(False)
            ElseIf k.IsPunct(")") Then
                If chain.Count > 1 Then chain.Pop()
            ElseIf k.IsPunct(",") OrElse (k.Kind = TokKind.Punct AndAlso Comparisons.Contains(k.Text)) OrElse
                (k.Kind = TokKind.Word AndAlso ResetWords.Contains(k.Value)) Then
                chain.Pop()
                chain.Push(False)
            ElseIf k.IsPunct("+") AndAlso i > 0 AndAlso i + 1 < t.Count AndAlso IsOperandEnd(t(i - 1)) Then
                ' A string literal on either side also turns + into ||, so 1 + '2' gives '12'
                ' here. SQL Server converts '2' to int by data-type precedence and gives 3.
                If chain.Peek() OrElse IsStringLeft(t, i - 1, ctx) OrElse IsStringRight(t, i + 1, ctx) Then
                    k.Text = "||"
                    chain.Pop()
                    chain.Push(True)
                End If
            End If
        Next
    End Sub

    Private Function IsOperandEnd(k As Token) As Boolean
        Return k.IsPunct(")") OrElse k.Kind = TokKind.Str OrElse k.Kind = TokKind.Num OrElse k.Kind = TokKind.Param OrElse k.IsName
    End Function

    Private Function IsStringSingle(k As Token, ctx As RewriteContext) As Boolean
        Select Case k.Kind
            Case TokKind.Str : Return True
            Case TokKind.Param
                Dim kind As String = Nothing
                Return ctx.ParamKinds.TryGetValue(k.Value, kind) AndAlso kind = "string"
            Case TokKind.Ident, TokKind.Word
                Dim ty As String = Nothing
                Return k.IsName AndAlso ctx.ColumnTypes.TryGetValue(k.Value, ty) AndAlso IsTextType(ty)
        End Select
        Return False
    End Function

    Private Function IsStringCall(t As List(Of Token), nameAt As Integer) As Boolean
        Dim f = t(nameAt)
        If f.IsWord("CAST") Then
            Dim close = FindClose(t, nameAt + 1)
            Return close > 1 AndAlso t(close - 1).IsWord("TEXT") AndAlso t(close - 2).IsWord("AS")
        End If
        Return f.Kind = TokKind.Word AndAlso StringFunctions.Contains(f.Value)
    End Function

    Private Function IsStringGroup(t As List(Of Token), open As Integer, close As Integer, ctx As RewriteContext) As Boolean
        If close - open = 2 Then Return IsStringSingle(t(open + 1), ctx)
        Dim d = 0
        For p = open + 1 To close - 1
            If t(p).IsPunct("(") Then d += 1
            If t(p).IsPunct(")") Then d -= 1
            If d = 0 AndAlso (t(p).Text = "||" OrElse t(p).Kind = TokKind.Str) Then Return True
            If d = 0 AndAlso t(p).Kind = TokKind.Word AndAlso p + 1 < close AndAlso t(p + 1).IsPunct("(") AndAlso IsStringCall(t, p) Then Return True
        Next
        Return False
    End Function

    Private Function IsStringLeft(t As List(Of Token), j As Integer, ctx As RewriteContext) As Boolean
        If t(j).IsPunct(")") Then
            Dim o = FindOpen(t, j)
            If o > 0 AndAlso t(o - 1).Kind = TokKind.Word Then Return IsStringCall(t, o - 1)
            Return IsStringGroup(t, o, j, ctx)
        End If
        Return IsStringSingle(t(j), ctx)
    End Function

    Private Function IsStringRight(t As List(Of Token), j As Integer, ctx As RewriteContext) As Boolean
        If t(j).IsPunct("(") Then Return IsStringGroup(t, j, FindClose(t, j), ctx)
        If t(j).Kind = TokKind.Word AndAlso j + 1 < t.Count AndAlso t(j + 1).IsPunct("(") Then Return IsStringCall(t, j)
        Return IsStringSingle(t(j), ctx)
    End Function

    ''' <summary>A date column compared with a string parameter: the parameter is read as a date first
    ''' (SQL Server converts the text implicitly).</summary>
    Private Sub RewriteDateCompare(t As List(Of Token), ctx As RewriteContext)
        For i = t.Count - 2 To 1 Step -1
            If Not (t(i).Kind = TokKind.Punct AndAlso Comparisons.Contains(t(i).Text)) Then Continue For
            For Each side In {i + 1, i - 1}
                Dim other = If(side = i + 1, i - 1, i + 1)
                Dim kind As String = Nothing, ty As String = Nothing
                If t(side).Kind = TokKind.Param AndAlso ctx.ParamKinds.TryGetValue(t(side).Value, kind) AndAlso kind = "string" AndAlso
                    t(other).IsName AndAlso ctx.ColumnTypes.TryGetValue(t(other).Value, ty) AndAlso DateKind(ty) IsNot Nothing Then
                    Dim p = t(side)
                    t.RemoveAt(side)
                    t.InsertRange(side, DateCall(New List(Of Token) From {p}, Nothing, "datetime"))
                    Exit For
                End If
            Next
        Next
    End Sub

    ' ---------------------------------------------------------------- select lists and types

    ''' <summary>The items of the first top-level select list, or Nothing.</summary>
    Public Function SelectItems(t As List(Of Token)) As List(Of SelectItem)
        Dim d = 0, sel = -1
        For p = 0 To t.Count - 1
            If t(p).IsPunct("(") Then d += 1
            If t(p).IsPunct(")") Then d -= 1
            If d = 0 AndAlso t(p).IsWord("SELECT") Then
                sel = p
                Exit For
            End If
        Next
        If sel < 0 Then Return Nothing
        Dim i = sel + 1
        If i < t.Count AndAlso t(i).IsWord("DISTINCT", "ALL") Then i += 1
        Dim items As New List(Of SelectItem)
        Dim cur As New List(Of Token)
        d = 0
        While i < t.Count
            Dim k = t(i)
            If k.IsPunct("(") Then d += 1
            If k.IsPunct(")") Then d -= 1
            If d = 0 AndAlso (k.IsWord("FROM", "INTO", "WHERE", "GROUP", "HAVING", "ORDER", "UNION", "LIMIT") OrElse k.IsPunct(";")) Then Exit While
            If d = 0 AndAlso k.IsPunct(",") Then
                items.Add(MakeItem(cur))
                cur = New List(Of Token)
            Else
                cur.Add(k)
            End If
            i += 1
        End While
        If cur.Count > 0 Then items.Add(MakeItem(cur))
        Return items
    End Function

    Private Function MakeItem(toks As List(Of Token)) As SelectItem
        Dim it As New SelectItem With {.Expr = toks}
        Dim n = toks.Count
        If n >= 3 AndAlso toks(n - 2).IsWord("AS") AndAlso (toks(n - 1).Kind = TokKind.Ident OrElse toks(n - 1).Kind = TokKind.Word OrElse toks(n - 1).Kind = TokKind.Str) Then
            it.Alias = toks(n - 1).Value
            it.Expr = toks.GetRange(0, n - 2)
        ElseIf n >= 2 AndAlso toks(n - 1).IsName AndAlso toks(n - 1).Parts Is Nothing AndAlso
            (toks(n - 2).IsPunct(")") OrElse toks(n - 2).IsName OrElse toks(n - 2).Kind = TokKind.Str OrElse toks(n - 2).Kind = TokKind.Num) Then
            it.Alias = toks(n - 1).Value
            it.Expr = toks.GetRange(0, n - 1)
        End If
        If it.Expr.Count = 1 Then
            Dim e = it.Expr(0)
            it.IsStar = e.IsPunct("*") OrElse e.IsStar
            it.IsColumnRef = e.IsName
        End If
        Return it
    End Function

    ''' <summary>Lower-case base name of a declared type ("REAL decimal(18,2)" → "decimal").</summary>
    Public Function BaseType(typeName As String) As String
        If typeName Is Nothing Then Return ""
        Dim s = typeName.Trim().ToLowerInvariant()
        If s.StartsWith("real ") Then s = s.Substring(5).Trim()
        Dim p = s.IndexOf("("c)
        If p >= 0 Then s = s.Substring(0, p)
        Return s.Trim()
    End Function

    Public Function IsTextType(typeName As String) As Boolean
        Select Case BaseType(typeName)
            Case "char", "nchar", "varchar", "nvarchar", "text", "ntext", "sysname", "character", "uniqueidentifier"
                Return True
        End Select
        Return False
    End Function

    Public Function IsDecimalType(typeName As String) As Boolean
        Select Case BaseType(typeName)
            Case "decimal", "numeric", "dec", "money", "smallmoney"
                Return True
        End Select
        Return False
    End Function

    ''' <summary>Scale of a decimal declared type (money: 4).</summary>
    Public Function TypeScale(typeName As String) As Integer
        Dim b = BaseType(typeName)
        If b = "money" OrElse b = "smallmoney" Then Return 4
        Dim args = TypeArgs(typeName)
        Return If(args.Length >= 2, args(1), 0)
    End Function

    Public Function TypeArgs(typeName As String) As Integer()
        Dim p = typeName.IndexOf("("c), q = typeName.IndexOf(")"c)
        If p < 0 OrElse q < p Then Return New Integer() {}
        Dim r As New List(Of Integer)
        For Each a In typeName.Substring(p + 1, q - p - 1).Split(","c)
            Dim v As Integer
            If Integer.TryParse(a.Trim(), v) Then r.Add(v)
        Next
        Return r.ToArray()
    End Function

    ''' <summary>The SQL Server type an expression of a select list has, where its tokens tell it
    ''' (COUNT, a cast, MIN/MAX of a column, arithmetic over decimal columns); else Nothing.</summary>
    Public Function InferType(expr As List(Of Token), types As Dictionary(Of String, String)) As String
        Dim e = expr
        While e.Count >= 2 AndAlso e(0).IsPunct("(") AndAlso FindClose(e, 0) = e.Count - 1
            e = e.GetRange(1, e.Count - 2)
        End While
        If e.Count = 0 Then Return Nothing
        Dim whole = e.Count >= 3 AndAlso e(1).IsPunct("(") AndAlso FindClose(e, 1) = e.Count - 1
        Dim ty As String = Nothing
        If e.Count = 1 AndAlso e(0).IsName AndAlso types.TryGetValue(e(0).Value, ty) Then Return ty
        If whole AndAlso e(0).IsWord("COUNT") Then Return "int"
        If whole AndAlso e(0).IsWord("TSQL_DATE") Then Return "datetime"
        If whole AndAlso e(0).IsWord("DATENAME") Then Return "nvarchar"
        If whole AndAlso e(0).IsWord("CAST") AndAlso e(e.Count - 2).Kind = TokKind.Word Then
            Dim c = e(e.Count - 2).Value
            If c.Equals("TEXT", StringComparison.OrdinalIgnoreCase) Then Return "nvarchar"
            If e(e.Count - 3).IsWord("AS") Then Return c
        End If
        If whole AndAlso e(0).IsWord("MIN", "MAX") AndAlso e.Count = 4 AndAlso e(2).IsName AndAlso types.TryGetValue(e(2).Value, ty) Then Return ty
        Dim scale = -1, isFloat = False
        For p = 0 To e.Count - 1
            If Not e(p).IsName OrElse (p + 1 < e.Count AndAlso e(p + 1).IsPunct("(")) Then Continue For
            If Not types.TryGetValue(e(p).Value, ty) Then Continue For
            If IsDecimalType(ty) Then scale = Math.Max(scale, TypeScale(ty))
            Dim b = BaseType(ty)
            If b = "float" OrElse b = "real" Then isFloat = True
        Next
        If isFloat Then Return "float"
        If scale >= 0 Then Return "decimal(38," & scale & ")"
        Return Nothing
    End Function

    ' ---------------------------------------------------------------- CREATE TABLE

    ''' <summary>CREATE TABLE in SQLite's terms (names already resolved): the declared types stay as SQLite's
    ''' declared types, decimal/numeric/money stored with REAL affinity ("REAL decimal(18,2)"), text columns
    ''' with the SQL Server collation; IDENTITY and date columns filled in by triggers.</summary>
    Public Function CreateTableSql(t As List(Of Token)) As List(Of String)
        Dim nameTok = t(2)
        If t.Count < 4 OrElse Not t(3).IsPunct("(") Then Return New List(Of String) From {ToSql(t)}
        Dim close = FindClose(t, 3)
        Dim defs As New List(Of String)
        Dim identity As String = Nothing, seed = "1", incr = "1"
        Dim dateCols As New List(Of String), dateKinds As New List(Of String)
        Dim starts As New List(Of Integer) From {4}
        For Each c In TopCommas(t, 3, close)
            starts.Add(c + 1)
        Next
        For d = 0 To starts.Count - 1
            Dim a = starts(d), b = If(d + 1 < starts.Count, starts(d + 1) - 2, close - 1)
            If b < a Then Continue For
            Dim def = t.GetRange(a, b - a + 1)
            Dim k = 0
            While k < def.Count
                If def(k).IsWord("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL") Then
                    def.RemoveAt(k)
                ElseIf def(k).IsWord("WITH") AndAlso k + 1 < def.Count AndAlso def(k + 1).IsPunct("(") Then
                    def.RemoveRange(k, FindClose(def, k + 1) - k + 1)
                ElseIf def(k).IsWord("ON") AndAlso k + 1 < def.Count AndAlso String.Equals(def(k + 1).Value, "PRIMARY", StringComparison.OrdinalIgnoreCase) Then
                    def.RemoveRange(k, 2)
                Else
                    k += 1
                End If
            End While
            If def.Count = 0 Then Continue For
            If def(0).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
                defs.Add(ToSql(def))
                Continue For
            End If
            Dim col = def(0)
            Dim te = Math.Min(1, def.Count - 1)
            If def.Count > 2 AndAlso def(2).IsPunct("(") Then te = FindClose(def, 2)
            Dim typeName = If(def.Count > 1, TypeText(def, 1, te), "")
            Dim rest = def.GetRange(te + 1, def.Count - te - 1)
            Dim isIdentity = rest.Exists(Function(x) x.IsWord("IDENTITY"))
            Dim out As New List(Of Token)
            k = 0
            While k < rest.Count
                Dim x = rest(k)
                If x.IsWord("IDENTITY") Then
                    identity = QuoteIdent(col.Value)
                    k += 1
                    If k < rest.Count AndAlso rest(k).IsPunct("(") Then
                        Dim c2 = FindClose(rest, k)
                        Dim args = ToSql(rest.GetRange(k + 1, c2 - k - 1)).Replace(" ", "").Split(","c)
                        seed = args(0)
                        If args.Length > 1 Then incr = args(1)
                        k = c2 + 1
                    End If
                ElseIf isIdentity AndAlso x.IsWord("NOT") AndAlso k + 1 < rest.Count AndAlso rest(k + 1).IsWord("NULL") Then
                    k += 2
                ElseIf x.IsWord("COLLATE") AndAlso IsTextType(typeName) Then
                    k += 2
                Else
                    out.Add(x)
                    k += 1
                End If
            End While
            Dim declared = typeName
            If IsDecimalType(typeName) Then declared = "REAL " & typeName
            If IsTextType(typeName) Then declared = typeName & " COLLATE " & Collation
            If DateKind(typeName) IsNot Nothing Then
                dateCols.Add(QuoteIdent(col.Value))
                dateKinds.Add(DateKind(typeName))
            End If
            defs.Add(col.Text & " " & declared & If(out.Count > 0, " " & ToSql(out), ""))
        Next
        Dim sqls As New List(Of String) From {"CREATE TABLE " & nameTok.Text & " (" & String.Join(", ", defs) & ")"}
        If identity Is Nothing AndAlso dateCols.Count = 0 Then Return sqls
        Dim obj = QuoteIdent(nameTok.Value)
        Dim prefix = If(nameTok.Catalog IsNot Nothing, QuoteIdent(nameTok.Catalog) & ".", "")
        Dim dateSets As New List(Of String)
        For p = 0 To dateCols.Count - 1
            dateSets.Add(dateCols(p) & " = TSQL_DATE(" & dateCols(p) & ", NULL, '" & dateKinds(p) & "')")
        Next
        Dim sets As New List(Of String)(dateSets)
        If identity IsNot Nothing Then
            ' The next identity value is taken as the table's MAX plus the increment when the row
            ' is inserted, not from a stored seed. Once the highest row is deleted, its value can
            ' be issued again, which SQL Server's IDENTITY never does. An explicit value is kept
            ' without IDENTITY_INSERT, which SQL Server rejects.
            sets.Insert(0, identity & " = CASE WHEN NEW." & identity & " IS NULL THEN (SELECT IFNULL(MAX(" & identity & "), " &
                seed & " - (" & incr & ")) + (" & incr & ") FROM " & obj & ") ELSE " & identity & " END")
        End If
        sqls.Add("CREATE TRIGGER " & prefix & QuoteIdent(nameTok.Value & "__tsql_insert") & " AFTER INSERT ON " & obj &
            " BEGIN UPDATE " & obj & " SET " & String.Join(", ", sets) & " WHERE rowid = NEW.rowid; END")
        If dateCols.Count > 0 Then
            sqls.Add("CREATE TRIGGER " & prefix & QuoteIdent(nameTok.Value & "__tsql_update") & " AFTER UPDATE OF " &
                String.Join(", ", dateCols) & " ON " & obj & " BEGIN UPDATE " & obj & " SET " & String.Join(", ", dateSets) &
                " WHERE rowid = NEW.rowid; END")
        End If
        Return sqls
    End Function
End Module
