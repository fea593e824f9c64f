' Stand-in for SQL Server: translates the T-SQL that the program sends into SQLite's dialect.
' A batch is cut into statements (IF/ELSE, BEGIN/END blocks, DECLARE, SELECT @v = ..., plain statements);
' each plain statement's tokens are rewritten (TOP, ISNULL, +, CAST/CONVERT, dbo., [names], db.dbo.x ...).
Imports System.Text

Public Enum NodeKind
    Sql
    IfElse
    Block
    DeclareVar
    SetVar
    SelectVar
    Tran
    Ignore
End Enum

Public Class Node
    Public Kind As NodeKind
    Public Tokens As New List(Of String)
    Public Children As New List(Of Node)   ' Block: statements; IfElse: then [, else]
End Class

Public Module Dialect
    Private ReadOnly StatementStart As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "select", "insert", "update", "delete", "declare", "set", "if", "begin", "end", "else", "create", "drop",
        "alter", "exec", "execute", "while", "return", "print", "truncate", "commit", "rollback", "use"}
    ' Words before "(" that are not function names, and words that end no operand.
    Private ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "select", "where", "and", "or", "not", "then", "when", "else", "on", "set", "return", "by", "in", "is",
        "like", "between", "as", "values", "having", "case", "exists", "from", "join", "into", "union", "all",
        "distinct", "top", "order", "group"}
    Private ReadOnly DateTypes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"datetime", "smalldatetime", "date", "datetime2"}
    Private ReadOnly TextTypes As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname", "xml", "uniqueidentifier"}

    ' ---- tokens ----
    Public Function Tokenize(sql As String) As List(Of String)
        Dim t As New List(Of String)
        Dim i As Integer = 0, n As Integer = sql.Length
        While i < n
            Dim c As Char = sql(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                Dim e As Integer = sql.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c) Then
                If c <> "'"c Then i += 1
                Dim j As Integer = i + 1
                Do
                    While j < n AndAlso sql(j) <> "'"c : j += 1 : End While
                    If j + 1 < n AndAlso sql(j + 1) = "'"c Then j += 2 Else Exit Do
                Loop
                t.Add(sql.Substring(i, Math.Min(j, n - 1) - i + 1))
                i = j + 1
            ElseIf c = "["c Then
                Dim e As Integer = sql.IndexOf("]"c, i)
                If e < 0 Then e = n - 1
                t.Add("""" & sql.Substring(i + 1, e - i - 1).Replace("""", """""") & """")
                i = e + 1
            ElseIf c = """"c Then
                Dim e As Integer = sql.IndexOf(""""c, i + 1)
                If e < 0 Then e = n - 1
                t.Add(sql.Substring(i, e - i + 1))
                i = e + 1
            ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c OrElse
                    (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1)) AndAlso (t.Count = 0 OrElse Not IsOperandEnd(t(t.Count - 1)))) Then
                Dim j As Integer = i + 1
                Dim number As Boolean = Char.IsDigit(c) OrElse c = "."c
                ' A number ends at a letter other than an exponent's e, as in "= 3where".
                While j < n AndAlso Not (number AndAlso Char.IsLetter(sql(j)) AndAlso "eE".IndexOf(sql(j)) < 0) AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c OrElse sql(j) = "@"c OrElse sql(j) = "#"c OrElse sql(j) = "$"c OrElse
                                     (number AndAlso (sql(j) = "."c OrElse ((sql(j) = "+"c OrElse sql(j) = "-"c) AndAlso (sql(j - 1) = "e"c OrElse sql(j - 1) = "E"c)))))
                    j += 1
                End While
                Dim word As String = sql.Substring(i, j - i)
                t.Add(If(c = "@"c, word.ToLowerInvariant(), word))
                i = j
            Else
                Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                If two = "<=" OrElse two = ">=" OrElse two = "<>" OrElse two = "!=" OrElse two = "||" OrElse two = "!<" OrElse two = "!>" Then
                    t.Add(two) : i += 2
                Else
                    t.Add(c.ToString()) : i += 1
                End If
            End If
        End While
        Return t
    End Function

    Private Function Is_(tok As String, word As String) As Boolean
        Return String.Equals(tok, word, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Function IsWord(tok As String) As Boolean
        Return tok.Length > 0 AndAlso (Char.IsLetter(tok(0)) OrElse tok(0) = "_"c OrElse tok(0) = """"c OrElse tok(0) = "#"c)
    End Function

    ' A token that can end an operand (so a following + or - is binary).
    Private Function IsOperandEnd(tok As String) As Boolean
        If tok = ")" Then Return True
        If Is_(tok, "end") Then Return True
        If Keywords.Contains(tok) OrElse StatementStart.Contains(tok) Then Return False
        Return IsWord(tok) OrElse tok(0) = "'"c OrElse tok(0) = "@"c OrElse Char.IsDigit(tok(0)) OrElse tok(0) = "."c
    End Function

    ' ---- statements ----
    Public Function Parse(sql As String) As List(Of Node)
        Dim t As List(Of String) = Tokenize(sql)
        Dim pos As Integer = 0
        Dim result As New List(Of Node)
        While pos < t.Count
            If t(pos) = ";" Then pos += 1 : Continue While
            result.Add(ParseStatement(t, pos))
        End While
        Return result
    End Function

    Private Function ParseStatement(t As List(Of String), ByRef pos As Integer) As Node
        While pos < t.Count AndAlso t(pos) = ";" : pos += 1 : End While
        If pos >= t.Count Then Return New Node With {.Kind = NodeKind.Ignore}
        Dim first As String = t(pos)
        Dim nxt As String = If(pos + 1 < t.Count, t(pos + 1), "")
        Dim node As New Node
        If Is_(first, "if") Then
            node.Kind = NodeKind.IfElse
            pos += 1
            node.Tokens = Collect(t, pos, "if")
            node.Children.Add(ParseStatement(t, pos))
            Dim p As Integer = pos
            While p < t.Count AndAlso t(p) = ";" : p += 1 : End While
            If p < t.Count AndAlso Is_(t(p), "else") Then
                pos = p + 1
                node.Children.Add(ParseStatement(t, pos))
            End If
        ElseIf Is_(first, "begin") AndAlso Not (Is_(nxt, "tran") OrElse Is_(nxt, "transaction")) Then
            node.Kind = NodeKind.Block
            pos += 1
            While pos < t.Count AndAlso Not Is_(t(pos), "end")
                If t(pos) = ";" Then pos += 1 : Continue While
                node.Children.Add(ParseStatement(t, pos))
            End While
            pos += 1
        ElseIf Is_(first, "create") AndAlso (Is_(nxt, "function") OrElse Is_(nxt, "procedure") OrElse Is_(nxt, "proc") OrElse Is_(nxt, "trigger")) Then
            ' Not kept: the functions the program calls are built into the stand-in.
            node.Kind = NodeKind.Ignore
            While pos < t.Count AndAlso Not Is_(t(pos), "begin") : pos += 1 : End While
            Dim depth As Integer = 0
            Do While pos < t.Count
                If Is_(t(pos), "begin") OrElse Is_(t(pos), "case") Then depth += 1
                If Is_(t(pos), "end") Then depth -= 1
                pos += 1
                If depth = 0 Then Exit Do
            Loop
        Else
            node.Tokens = Collect(t, pos, first)
            If Is_(first, "begin") OrElse Is_(first, "commit") OrElse Is_(first, "rollback") Then
                node.Kind = NodeKind.Tran
            ElseIf Is_(first, "declare") Then
                node.Kind = NodeKind.DeclareVar
            ElseIf Is_(first, "set") Then
                ' A SET that assigns no variable, such as SET NOCOUNT ON or SET DATEFORMAT dmy, is
                ' dropped here, while SQL Server applies such options to the rest of the session.
                node.Kind = If(nxt.StartsWith("@") AndAlso Not nxt.StartsWith("@@"), NodeKind.SetVar, NodeKind.Ignore)
            ElseIf Is_(first, "select") AndAlso nxt.StartsWith("@") AndAlso node.Tokens.Count > 2 AndAlso node.Tokens(2) = "=" Then
                node.Kind = NodeKind.SelectVar
            ElseIf Is_(first, "use") OrElse Is_(first, "print") OrElse Is_(first, "go") Then
                ' USE is dropped here, so later statements stay on the same database, whereas SQL
                ' Server switches the current database. PRINT sends no message here. GO, which SQL
                ' Server itself rejects as a statement, is skipped.
                node.Kind = NodeKind.Ignore
            Else
                node.Kind = NodeKind.Sql
            End If
        End If
        Return node
    End Function

    ' The tokens of one plain statement (or an IF condition), up to where the next statement starts.
    Private Function Collect(t As List(Of String), ByRef pos As Integer, first As String) As List(Of String)
        Dim r As New List(Of String)
        Dim depth As Integer = 0, caseDepth As Integer = 0
        Dim sawValues As Boolean = False, sawSelect As Boolean = False, sawSet As Boolean = False
        While pos < t.Count
            Dim tok As String = t(pos)
            If depth = 0 AndAlso caseDepth = 0 AndAlso r.Count > 0 Then
                If tok = ";" Then pos += 1 : Exit While
                If StatementStart.Contains(tok) Then
                    Dim prev As String = r(r.Count - 1)
                    Dim cont As Boolean = False
                    If Is_(tok, "select") Then
                        cont = Is_(prev, "union") OrElse Is_(prev, "all") OrElse Is_(prev, "except") OrElse Is_(prev, "intersect") OrElse
                               (Is_(first, "insert") AndAlso Not sawValues AndAlso Not sawSelect)
                    ElseIf Is_(tok, "set") Then
                        cont = Is_(first, "update") AndAlso Not sawSet
                    End If
                    If Not cont Then Exit While
                End If
                If Is_(tok, "values") Then sawValues = True
                If Is_(tok, "select") Then sawSelect = True
                If Is_(tok, "set") Then sawSet = True
            End If
            If tok = "(" Then depth += 1
            If tok = ")" Then depth -= 1
            If Is_(tok, "case") Then caseDepth += 1
            If Is_(tok, "end") AndAlso caseDepth > 0 Then caseDepth -= 1
            r.Add(tok)
            pos += 1
        End While
        Return r
    End Function

    ' ---- translation of one statement ----
    Public Function Translate(tokens As List(Of String), currentDb As String) As String
        Dim t As New List(Of String)(tokens)
        If t.Count > 1 AndAlso Is_(t(0), "create") AndAlso Is_(t(1), "table") Then Return TranslateCreateTable(t, currentDb)
        If t.Count > 1 AndAlso Is_(t(0), "insert") AndAlso Not Is_(t(1), "into") Then t.Insert(1, "into")
        If t.Count > 1 AndAlso Is_(t(0), "delete") AndAlso Not Is_(t(1), "from") Then t.Insert(1, "from")
        ' TRUNCATE becomes a plain DELETE here. SQL Server's TRUNCATE TABLE also resets an
        ' identity column to its seed.
        If t.Count > 1 AndAlso Is_(t(0), "truncate") Then t(0) = "delete" : t(1) = "from"
        Names(t, currentDb)
        Dim i As Integer = 0
        While i < t.Count
            Dim tok As String = t(i)
            Dim nxt As String = If(i + 1 < t.Count, t(i + 1), "")
            If nxt = "(" Then
                ' IFNULL here returns the chosen value as it is. SQL Server's ISNULL converts the
                ' result to the type of its first argument, which can cut a longer replacement
                ' string.
                If Is_(tok, "isnull") Then t(i) = "ifnull"
                ' For a negative start, SQLite's substr counts from the right end of the string.
                ' SQL Server's SUBSTRING counts the missing positions before the first character
                ' and returns fewer characters from the left.
                If Is_(tok, "substring") Then t(i) = "substr"
                If Is_(tok, "left") Then t(i) = "tsql_left"
                If Is_(tok, "right") Then t(i) = "tsql_right"
                If Is_(tok, "getdate") Then t(i) = "tsql_getdate"
                If Is_(tok, "cast") OrElse Is_(tok, "convert") Then CastConvert(t, i)
            End If
            ' Only a TOP right after SELECT or DISTINCT is rewritten. SQL Server also accepts TOP
            ' in INSERT, UPDATE and DELETE, and those reach SQLite unchanged here.
            If Is_(tok, "top") AndAlso i > 0 AndAlso (Is_(t(i - 1), "select") OrElse Is_(t(i - 1), "distinct")) Then
                Top(t, i)
                Continue While
            End If
            ' changes() counts only the rows changed by the last INSERT, UPDATE or DELETE. SQL
            ' Server's @@ROWCOUNT also counts the rows a SELECT returned.
            If Is_(tok, "@@rowcount") Then t(i) = "changes()"
            ' last_insert_rowid() gives the rowid of the last insert into any table. SQL Server's
            ' @@IDENTITY gives the last identity value and is NULL after a statement that touched
            ' no table with an identity column.
            If Is_(tok, "@@identity") Then t(i) = "last_insert_rowid()"
            If Is_(tok, "with") AndAlso nxt = "(" AndAlso i + 2 < t.Count AndAlso Is_(t(i + 2), "nolock") Then t.RemoveRange(i, 4) : Continue While
            i += 1
        End While
        Plus(t)
        Return String.Join(" ", t)
    End Function

    ' dbo. prefixes, db.dbo.x (the current database is "main", others are attached under their names).
    Private Sub Names(t As List(Of String), currentDb As String)
        Dim i As Integer = 0
        While i < t.Count
            If i + 2 < t.Count AndAlso t(i + 1) = "." AndAlso (Is_(t(i + 2).Trim(""""c), "dbo") OrElse t(i + 2) = ".") AndAlso IsWord(t(i)) Then
                If Is_(t(i).Trim(""""c), currentDb) Then t(i) = "main"
                t.RemoveAt(i + 2)
                If i + 2 < t.Count AndAlso t(i + 2) = "." AndAlso t(i + 1) = "." Then t.RemoveAt(i + 2)
                i += 2
                Continue While
            End If
            If (Is_(t(i), "dbo") OrElse Is_(t(i), """dbo""")) AndAlso i + 1 < t.Count AndAlso t(i + 1) = "." Then
                t.RemoveRange(i, 2)
                Continue While
            End If
            i += 1
        End While
    End Sub

    Private Function Match(t As List(Of String), open As Integer) As Integer
        Dim depth As Integer = 0
        For j As Integer = open To t.Count - 1
            If t(j) = "(" Then depth += 1
            If t(j) = ")" Then
                depth -= 1
                If depth = 0 Then Return j
            End If
        Next
        Return t.Count - 1
    End Function

    Private Function MatchBack(t As List(Of String), close As Integer) As Integer
        Dim depth As Integer = 0
        For j As Integer = close To 0 Step -1
            If t(j) = ")" Then depth += 1
            If t(j) = "(" Then
                depth -= 1
                If depth = 0 Then Return j
            End If
        Next
        Return 0
    End Function

    ' CAST(e AS type) and CONVERT(type, e [, style]) become tsql_convert('type', e [, style]).
    Private Sub CastConvert(t As List(Of String), i As Integer)
        Dim open As Integer = i + 1, close As Integer = Match(t, i + 1)
        Dim typeTokens As List(Of String), expr As List(Of String), style As List(Of String) = Nothing
        Dim inner As List(Of String) = t.GetRange(open + 1, close - open - 1)
        Dim depth As Integer = 0, cut As Integer = -1, cut2 As Integer = -1
        For j As Integer = 0 To inner.Count - 1
            If inner(j) = "(" Then depth += 1
            If inner(j) = ")" Then depth -= 1
            If depth = 0 Then
                If Is_(t(i), "cast") AndAlso Is_(inner(j), "as") Then cut = j
                If Is_(t(i), "convert") AndAlso inner(j) = "," Then
                    If cut < 0 Then cut = j Else If cut2 < 0 Then cut2 = j
                End If
            End If
        Next
        If cut < 0 Then Return
        If Is_(t(i), "cast") Then
            expr = inner.GetRange(0, cut) : typeTokens = inner.GetRange(cut + 1, inner.Count - cut - 1)
        Else
            typeTokens = inner.GetRange(0, cut)
            Dim eEnd As Integer = If(cut2 < 0, inner.Count, cut2)
            expr = inner.GetRange(cut + 1, eEnd - cut - 1)
            If cut2 >= 0 Then style = inner.GetRange(cut2 + 1, inner.Count - cut2 - 1)
        End If
        Dim repl As New List(Of String) From {"tsql_convert", "(", "'" & String.Join("", typeTokens).Replace("'", "") & "'", ","}
        repl.AddRange(expr)
        If style IsNot Nothing Then repl.Add(",") : repl.AddRange(style)
        repl.Add(")")
        t.RemoveRange(i, close - i + 1)
        t.InsertRange(i, repl)
    End Sub

    ' SELECT TOP n ... becomes SELECT ... LIMIT n (at the end of the same query level).
    Private Sub Top(t As List(Of String), i As Integer)
        Dim count As List(Of String)
        Dim last As Integer
        If t(i + 1) = "(" Then
            last = Match(t, i + 1)
            count = t.GetRange(i + 1, last - i)
        Else
            last = i + 1
            count = New List(Of String) From {t(i + 1)}
        End If
        ' TOP n PERCENT becomes LIMIT n, so n rows come back rather than n percent of the rows as
        ' in SQL Server.
        If last + 1 < t.Count AndAlso Is_(t(last + 1), "percent") Then last += 1
        t.RemoveRange(i, last - i + 1)
        Dim depth As Integer = 0, j As Integer = i
        While j < t.Count
            If t(j) = "(" Then depth += 1
            If t(j) = ")" Then
                depth -= 1
                If depth < 0 Then Exit While
            End If
            j += 1
        End While
        t.InsertRange(j, New String() {"limit"}.Concat(count))
    End Sub

    ' a + b becomes tsql_add(a, b): numbers add, strings join (SQL Server decides by the operands' types).
    Private Sub Plus(t As List(Of String))
        Dim i As Integer = 1
        While i < t.Count - 1
            If t(i) = "+" AndAlso IsOperandEnd(t(i - 1)) Then
                Dim s As Integer = StartBack(t, i - 1)
                Do While s > 0
                    Dim k As Integer = s - 1
                    If t(k) = "*" OrElse t(k) = "/" OrElse t(k) = "%" OrElse (t(k) = "-" AndAlso k > 0 AndAlso IsOperandEnd(t(k - 1))) Then
                        s = StartBack(t, k - 1)
                    ElseIf t(k) = "-" Then
                        s = k
                    Else
                        Exit Do
                    End If
                Loop
                Dim e As Integer = EndForward(t, i + 1)
                While e + 2 < t.Count AndAlso (t(e + 1) = "*" OrElse t(e + 1) = "/" OrElse t(e + 1) = "%")
                    e = EndForward(t, e + 2)
                End While
                Dim left As List(Of String) = t.GetRange(s, i - s), right As List(Of String) = t.GetRange(i + 1, e - i)
                Dim repl As New List(Of String) From {"tsql_add", "("}
                repl.AddRange(left) : repl.Add(",") : repl.AddRange(right) : repl.Add(")")
                t.RemoveRange(s, e - s + 1)
                t.InsertRange(s, repl)
                i = s + 1
            Else
                i += 1
            End If
        End While
    End Sub

    Private Function StartBack(t As List(Of String), j As Integer) As Integer
        If j < 0 Then Return 0
        If t(j) = ")" Then
            Dim m As Integer = MatchBack(t, j)
            If m > 0 AndAlso IsWord(t(m - 1)) AndAlso Not Keywords.Contains(t(m - 1)) AndAlso Not StatementStart.Contains(t(m - 1)) Then m -= 1
            While m > 1 AndAlso t(m - 1) = "." : m -= 2 : End While
            Return m
        End If
        If Is_(t(j), "end") Then
            Dim depth As Integer = 0
            For k As Integer = j To 0 Step -1
                If Is_(t(k), "end") Then depth += 1
                If Is_(t(k), "case") Then
                    depth -= 1
                    If depth = 0 Then Return k
                End If
            Next
            Return 0
        End If
        While j > 1 AndAlso t(j - 1) = "." : j -= 2 : End While
        Return j
    End Function

    Private Function EndForward(t As List(Of String), j As Integer) As Integer
        If j >= t.Count Then Return t.Count - 1
        If t(j) = "-" OrElse t(j) = "+" Then Return EndForward(t, j + 1)
        If t(j) = "(" Then Return Match(t, j)
        If Is_(t(j), "case") Then
            Dim depth As Integer = 0
            For k As Integer = j To t.Count - 1
                If Is_(t(k), "case") Then depth += 1
                If Is_(t(k), "end") Then
                    depth -= 1
                    If depth = 0 Then Return k
                End If
            Next
            Return t.Count - 1
        End If
        While j + 2 < t.Count AndAlso t(j + 1) = "." : j += 2 : End While
        If j + 1 < t.Count AndAlso t(j + 1) = "(" AndAlso IsWord(t(j)) Then Return Match(t, j + 1)
        Return j
    End Function

    ' CREATE TABLE: keeps the SQL Server type names (so results carry them); text columns compare without case,
    ' date columns as dates (whatever text form a date was written in).
    Private Function TranslateCreateTable(t As List(Of String), currentDb As String) As String
        Names(t, currentDb)
        Dim r As New List(Of String)
        Dim i As Integer = 0, depth As Integer = 0
        Dim atColumnStart As Boolean = False, collation As String = Nothing
        While i < t.Count
            Dim tok As String = t(i)
            If tok = "(" Then
                depth += 1
                If depth = 1 Then r.Add(tok) : i += 1 : atColumnStart = True : Continue While
            End If
            If tok = ")" Then depth -= 1
            If depth = 1 AndAlso tok = "," Then
                If collation IsNot Nothing Then r.Add("collate " & collation)
                collation = Nothing
                r.Add(tok) : i += 1 : atColumnStart = True : Continue While
            End If
            If depth = 0 AndAlso tok = ")" AndAlso collation IsNot Nothing Then r.Add("collate " & collation) : collation = Nothing
            If atColumnStart AndAlso depth = 1 Then
                atColumnStart = False
                If Not (Is_(tok, "constraint") OrElse Is_(tok, "primary") OrElse Is_(tok, "unique") OrElse Is_(tok, "foreign") OrElse Is_(tok, "check")) Then
                    ' column name, then the type with its (n) / (max) / (p, s)
                    r.Add(tok) : i += 1
                    Dim typeName As String = t(i) : i += 1
                    If i < t.Count AndAlso t(i) = "(" Then
                        Dim close As Integer = Match(t, i)
                        typeName &= "(" & String.Join("", t.GetRange(i + 1, close - i - 1)).Replace("max", "2147483647").Replace("MAX", "2147483647") & ")"
                        i = close + 1
                    End If
                    Dim baseType As String = typeName.Split("("c)(0).Trim(""""c)
                    If (Is_(baseType, "decimal") OrElse Is_(baseType, "numeric")) AndAlso typeName.Contains("(") Then
                        typeName = baseType & "_" & typeName.Substring(baseType.Length + 1).TrimEnd(")"c).Replace(",", "_")
                    End If
                    r.Add(typeName)
                    collation = If(TextTypes.Contains(baseType), "tsql_ci", If(DateTypes.Contains(baseType), "tsql_dt", Nothing))
                    Continue While
                End If
            End If
            ' IDENTITY(seed, step) is dropped from the column, so the seed and step that SQL
            ' Server would number new rows by are not carried over.
            If Is_(tok, "identity") Then
                i += 1
                If i < t.Count AndAlso t(i) = "(" Then i = Match(t, i) + 1
                Continue While
            End If
            ' A column's COLLATE name is dropped and text columns get tsql_ci instead. A
            ' case-sensitive collation named for SQL Server therefore does not take effect here.
            If Is_(tok, "collate") Then i += 2 : Continue While
            If Is_(tok, "clustered") OrElse Is_(tok, "nonclustered") OrElse Is_(tok, "rowguidcol") Then i += 1 : Continue While
            ' The ON filegroup clause and every token after it are dropped, where SQL Server would
            ' place the table in that filegroup.
            If depth = 0 AndAlso Is_(tok, "on") Then Exit While
            If Is_(tok, "getdate") Then tok = "tsql_getdate"
            r.Add(tok)
            i += 1
        End While
        Return String.Join(" ", r)
    End Function

    ' ---- SELECT @a = x, @b = y FROM ... : the variables, and the query that yields their values ----
    Public Function SplitSelectVar(tokens As List(Of String), vars As List(Of String)) As List(Of String)
        Dim q As New List(Of String) From {tokens(0)}
        Dim depth As Integer = 0
        Dim i As Integer = 1
        While i < tokens.Count
            Dim tok As String = tokens(i)
            If depth = 0 AndAlso (q.Count = 1 OrElse q(q.Count - 1) = ",") AndAlso tok.StartsWith("@") AndAlso i + 1 < tokens.Count AndAlso tokens(i + 1) = "=" Then
                vars.Add(tok) : i += 2
                Continue While
            End If
            If tok = "(" Then depth += 1
            If tok = ")" Then depth -= 1
            q.Add(tok)
            i += 1
        End While
        Return q
    End Function

    ' The declared variables of a DECLARE statement, with their initial value expressions (or Nothing).
    Public Function Declarations(tokens As List(Of String)) As List(Of KeyValuePair(Of String, List(Of String)))
        Dim r As New List(Of KeyValuePair(Of String, List(Of String)))
        Dim depth As Integer = 0
        Dim name As String = Nothing
        Dim init As List(Of String) = Nothing
        For i As Integer = 1 To tokens.Count - 1
            Dim tok As String = tokens(i)
            If tok = "(" Then depth += 1
            If tok = ")" Then depth -= 1
            If depth = 0 AndAlso tok = "," Then
                r.Add(New KeyValuePair(Of String, List(Of String))(name, init)) : name = Nothing : init = Nothing
            ElseIf name Is Nothing AndAlso tok.StartsWith("@") Then
                name = tok
            ElseIf depth = 0 AndAlso tok = "=" AndAlso init Is Nothing Then
                init = New List(Of String) From {"select"}
            ElseIf init IsNot Nothing Then
                init.Add(tok)
            End If
        Next
        If name IsNot Nothing Then r.Add(New KeyValuePair(Of String, List(Of String))(name, init))
        Return r
    End Function
End Module
