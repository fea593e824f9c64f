' Stand-in for SQL Server: one client's SQLite connection; runs translated batches and turns their
' results into TDS tokens (real column types, row counts, errors).
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports Microsoft.Data.Sqlite

''' <summary>
''' Opens one SQLite file per database with the other data files attached, and registers collations
''' and functions that imitate T-SQL ones. Each statement Dialect parses is translated and run, with
''' DECLARE, SET and SELECT variables kept in one dictionary that is bound as parameters. Results
''' are typed per column and written as TDS tokens into the TokenWriter that Execute returns.
''' </summary>
Public Class Session
    Implements IDisposable

    Public Shared DataFolder As String
    Private ReadOnly db As SqliteConnection
    Private ReadOnly dbName As String
    Private vars As New Dictionary(Of String, Object)
    Private out As TokenWriter
    Private doneToken As Byte
    Private current As String

    Public Sub New(name As String)
        Dim existing As String = ExistingFile(name)
        If existing IsNot Nothing Then name = Path.GetFileNameWithoutExtension(existing)
        dbName = name
        Dim file As String = Path.Combine(DataFolder, name & ".db")
        Dim isNew As Boolean = Not IO.File.Exists(file)
        db = New SqliteConnection("Data Source=" & file & ";Default Timeout=30;Pooling=False")
        db.Open()
                db.CreateCollation("tsql_ci", AddressOf CompareText)
        db.CreateCollation("tsql_dt", AddressOf CompareDates)
        If isNew Then NonQuery("pragma journal_mode=wal")
        For Each other In Directory.GetFiles(DataFolder, "*.db")
            Dim otherName As String = Path.GetFileNameWithoutExtension(other)
            If Not otherName.Equals(name, StringComparison.OrdinalIgnoreCase) Then
                NonQuery("attach database '" & other.Replace("'", "''") & "' as """ & otherName & """")
            End If
        Next
        RegisterFunctions()
    End Sub

    ' The data file of a database, whatever the case of its name; Nothing when there is none.
    Public Shared Function ExistingFile(name As String) As String
        Return Directory.GetFiles(DataFolder, "*.db").FirstOrDefault(Function(f) Path.GetFileNameWithoutExtension(f).Equals(name, StringComparison.OrdinalIgnoreCase))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        db.Dispose()
    End Sub

    Private Sub NonQuery(sql As String)
        Using cmd As SqliteCommand = db.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' A schema file: each statement on its own, failures logged and passed over.
    Public Sub RunScript(sql As String)
        NonQuery("begin")
        For Each node In Dialect.Parse(sql)
            out = New TokenWriter() : doneToken = &HFD
            Try
                Exec(node)
            Catch ex As Exception
                Console.Error.WriteLine("schema statement failed: " & current & vbLf & "  " & ex.Message)
            End Try
        Next
        NonQuery("commit")
    End Sub

    ' A batch (or the statement of sp_executesql with its parameters); returns the response tokens.
    Public Function Execute(sql As String, params As Dictionary(Of String, Object), rpc As Boolean) As TokenWriter
        out = New TokenWriter()
        doneToken = If(rpc, CByte(&HFF), CByte(&HFD))
        vars = If(params, New Dictionary(Of String, Object))
        current = sql
        Dim failed As Boolean = False
        Try
            For Each node In Dialect.Parse(sql)
                Exec(node)
            Next
        Catch ex As Exception
            ' The first failure ends the whole batch, and it is always reported as error 50000
            ' with SQLite's message, whereas SQL Server goes on after many errors that end only
            ' their statement and uses its own error numbers.
            failed = True
            Console.Error.WriteLine("FAILED: " & sql.Trim() & vbLf & "  as: " & current & vbLf & "  " & ex.Message)
            out.ErrorToken(50000, ex.Message)
            out.Done(doneToken, 2, 0, 0)
        End Try
        If rpc Then
            out.ReturnStatus(If(failed, -6, 0))
            out.Done(&HFE, If(failed, 2, 0), 0, 0)
        Else
            out.EndBatch()
        End If
        Return out
    End Function

    Private Sub Exec(node As Node)
        Select Case node.Kind
            Case NodeKind.Sql
                Run(Dialect.Translate(node.Tokens, dbName), node.Tokens(0).ToLowerInvariant())
            Case NodeKind.IfElse
                Dim test As Object = Scalar("select case when " & Dialect.Translate(node.Tokens, dbName) & " then 1 else 0 end")
                If Convert.ToInt64(test) = 1 Then
                    Exec(node.Children(0))
                ElseIf node.Children.Count > 1 Then
                    Exec(node.Children(1))
                End If
            Case NodeKind.Block
                For Each child In node.Children
                    Exec(child)
                Next
            Case NodeKind.DeclareVar
                For Each d In Dialect.Declarations(node.Tokens)
                    vars(d.Key) = If(d.Value Is Nothing, DBNull.Value, Scalar(Dialect.Translate(d.Value, dbName)))
                Next
            Case NodeKind.SetVar
                If node.Tokens.Count > 3 AndAlso node.Tokens(2) = "=" Then
                    vars(node.Tokens(1)) = Scalar("select " & Dialect.Translate(node.Tokens.GetRange(3, node.Tokens.Count - 3), dbName))
                End If
            Case NodeKind.SelectVar
                Dim names As New List(Of String)
                Dim q As String = Dialect.Translate(Dialect.SplitSelectVar(node.Tokens, names), dbName)
                current = q
                Using cmd As SqliteCommand = Command(q), rdr As SqliteDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        For i As Integer = 0 To names.Count - 1
                            vars(names(i)) = rdr.GetValue(i)
                        Next
                    End While
                End Using
            Case NodeKind.Tran
                Dim first As String = node.Tokens(0).ToLowerInvariant()
                current = first
                ' SQLite has no nested transactions, so a BEGIN inside an open one fails here,
                ' where SQL Server would only raise @@TRANCOUNT.
                NonQuery(If(first = "begin", "begin", first))
                out.Done(doneToken, 1, 0, 0)
        End Select
    End Sub

    Private Function Command(sql As String) As SqliteCommand
        current = sql
        Dim cmd As SqliteCommand = db.CreateCommand()
        cmd.CommandText = sql
        For Each v In vars
            If sql.IndexOf(v.Key, StringComparison.Ordinal) >= 0 Then cmd.Parameters.AddWithValue(v.Key, If(v.Value, DBNull.Value))
        Next
        Return cmd
    End Function

    Private Function Scalar(sql As String) As Object
        Using cmd As SqliteCommand = Command(sql)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' One statement: a result set (COLMETADATA, ROWs, DONE) or a row count.
    Private Sub Run(sql As String, first As String)
        Using cmd As SqliteCommand = Command(sql), rdr As SqliteDataReader = cmd.ExecuteReader()
            If rdr.FieldCount = 0 Then
                Dim curCmd As Integer = If(first = "insert", &HC3, If(first = "update", &HC5, If(first = "delete", &HC4, 0)))
                out.Done(doneToken, If(curCmd = 0, 1, &H11), curCmd, Math.Max(0, rdr.RecordsAffected))
                Return
            End If
            Dim n As Integer = rdr.FieldCount
            Dim decl(n - 1) As String
            Dim rows As New List(Of Object())
            While rdr.Read()
                Dim values(n - 1) As Object
                rdr.GetValues(values)
                If rows.Count = 0 Then
                    For i As Integer = 0 To n - 1
                        decl(i) = rdr.GetDataTypeName(i)
                    Next
                End If
                rows.Add(values)
            End While
            If rows.Count = 0 Then
                For i As Integer = 0 To n - 1
                    Try
                        decl(i) = rdr.GetDataTypeName(i)
                    Catch
                    End Try
                Next
            End If
            Dim cols As New List(Of TdsColumn)
            For i As Integer = 0 To n - 1
                Dim name As String = rdr.GetName(i)
                ' An expression without an alias has no name in SQL Server.
                If name.IndexOfAny("()+*/'|,=<>".ToCharArray()) >= 0 OrElse name.Contains(" - ") OrElse Double.TryParse(name, NumberStyles.Float, Inv, Nothing) OrElse name.Length > 128 Then name = ""
                cols.Add(Column(name, decl(i), rows, i))
            Next
            out.ColMetadata(cols)
            For Each values In rows
                For i As Integer = 0 To n - 1
                    values(i) = ToKind(values(i), cols(i).Kind)
                Next
                out.Row(cols, values)
            Next
            out.Done(doneToken, &H11, &HC1, rows.Count)
        End Using
    End Sub

    ' The column's wire type: from the declared type (the schema keeps SQL Server's names), else from the values.
    Private Shared Function Column(name As String, decl As String, rows As List(Of Object()), i As Integer) As TdsColumn
        Dim c As New TdsColumn With {.Name = name}
        Dim parts As String() = If(decl, "").ToLowerInvariant().Split("_"c, "("c)
        Dim maxChars As Integer = 1
        For Each r In rows
            If TypeOf r(i) Is String Then maxChars = Math.Max(maxChars, CStr(r(i)).Length)
        Next
        ' Text lengths come from the values rather than the declared type: every text column is
        ' sent as 4000 characters, or as max when a value is longer, where SQL Server sends the
        ' declared length.
        c.MaxChars = If(maxChars > 4000, Integer.MaxValue, 4000)
        Select Case If(decl = "INTEGER" OrElse decl = "REAL" OrElse decl = "TEXT" OrElse decl = "BLOB", "", parts(0))
            Case "int", "integer" : c.Kind = ColKind.Int
            Case "smallint" : c.Kind = ColKind.SmallInt
            Case "tinyint" : c.Kind = ColKind.TinyInt
            Case "bigint" : c.Kind = ColKind.BigInt
            Case "bit" : c.Kind = ColKind.Bit
            Case "decimal", "numeric"
                c.Kind = ColKind.Dec
                c.Precision = If(parts.Length > 1, Integer.Parse(parts(1)), 18)
                c.Scale = If(parts.Length > 2, Integer.Parse(parts(2)), 0)
            ' Money is sent as decimal(19,4) rather than as SQL Server's own money type; likewise
            ' the date kinds share one kind here, and uniqueidentifier and time travel as text.
            Case "money", "smallmoney" : c.Kind = ColKind.Dec : c.Precision = 19 : c.Scale = 4
            Case "float", "double" : c.Kind = ColKind.Float
            Case "real" : c.Kind = ColKind.Real
            Case "datetime", "smalldatetime", "date", "datetime2" : c.Kind = ColKind.DateTime
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname", "xml", "uniqueidentifier", "time"
                c.Kind = ColKind.NVarChar
            Case "varbinary", "binary", "image", "blob" : c.Kind = ColKind.VarBinary
            Case Else
                Dim kinds As New HashSet(Of Type)
                Dim big As Boolean = False
                For Each r In rows
                    If r(i) Is Nothing OrElse TypeOf r(i) Is DBNull Then Continue For
                    kinds.Add(r(i).GetType())
                    If TypeOf r(i) Is Long AndAlso (CLng(r(i)) > Integer.MaxValue OrElse CLng(r(i)) < Integer.MinValue) Then big = True
                Next
                If kinds.Count = 1 AndAlso kinds.Contains(GetType(String)) AndAlso rows.All(Function(r) Not TypeOf r(i) Is String OrElse IsDateText(CStr(r(i)))) Then
                    c.Kind = ColKind.DateTime   ' GETDATE(), offsetdate(), CONVERT(datetime, ...)
                ElseIf kinds.Contains(GetType(String)) OrElse kinds.Count = 0 Then
                    c.Kind = ColKind.NVarChar
                ElseIf kinds.Contains(GetType(Byte())) Then
                    c.Kind = ColKind.VarBinary
                ElseIf kinds.Contains(GetType(Double)) Then
                    c.Kind = ColKind.Float
                Else
                    c.Kind = If(big, ColKind.BigInt, ColKind.Int)
                End If
        End Select
        Return c
    End Function

    ' An SQLite value as the column kind wants it (DBNull where SQL Server would have failed or had NULL).
    Private Shared Function ToKind(v As Object, kind As ColKind) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Try
            Select Case kind
                Case ColKind.Int, ColKind.SmallInt, ColKind.TinyInt, ColKind.BigInt, ColKind.Bit
                    Dim d As Double
                    If TypeOf v Is Long Then
                        d = CLng(v)
                    ElseIf TypeOf v Is Double Then
                        d = Math.Truncate(CDbl(v))
                    Else
                        Dim s As String = CStr(v).Trim()
                        If s = "" Then
                            d = 0
                        ElseIf s.Equals("true", StringComparison.OrdinalIgnoreCase) Then
                            d = 1
                        ElseIf s.Equals("false", StringComparison.OrdinalIgnoreCase) Then
                            d = 0
                        ElseIf Not Double.TryParse(s, NumberStyles.Float, Inv, d) Then
                            Return DBNull.Value
                        End If
                    End If
                    If kind = ColKind.Bit Then Return If(d <> 0, 1L, 0L)
                    Return CLng(d)
                Case ColKind.Dec
                    If TypeOf v Is String Then
                        Dim s As String = CStr(v).Trim()
                        Return If(s = "", 0D, Decimal.Parse(s, NumberStyles.Float, Inv))
                    End If
                    Return Convert.ToDecimal(v, Inv)
                Case ColKind.Float, ColKind.Real
                    If TypeOf v Is String AndAlso CStr(v).Trim() = "" Then Return 0.0
                    Return Convert.ToDouble(v, Inv)
                Case ColKind.DateTime
                    Dim d As Date
                    If TypeOf v Is String AndAlso TryDate(CStr(v), d) Then Return d
                    Return DBNull.Value
                Case ColKind.NVarChar
                    If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
                    If TypeOf v Is Double Then Return CDbl(v).ToString(Inv)
                    Return Convert.ToString(v, Inv)
                Case Else
                    If TypeOf v Is Byte() Then Return v
                    Return Encoding.UTF8.GetBytes(Convert.ToString(v, Inv))
            End Select
        Catch ex As Exception
            Return DBNull.Value
        End Try
    End Function

    Private Shared Function IsDateText(s As String) As Boolean
        Return s.Length = DateFormat.Length AndAlso System.Text.RegularExpressions.Regex.IsMatch(s, "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$")
    End Function

    Private Shared ReadOnly Us As CultureInfo = CultureInfo.GetCultureInfo("en-US")

    Public Shared Function TryDate(s As String, ByRef d As Date) As Boolean
        Return Date.TryParseExact(s.Trim(), {DateFormat, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyyMMdd", "yyyy-MM-ddTHH:mm:ss.fff", "yyyy-MM-ddTHH:mm:ss"}, Inv, DateTimeStyles.None, d) OrElse
               Date.TryParse(s, Us, DateTimeStyles.None, d)
    End Function

    ' ---- functions SQLite lacks ----
    Private Sub RegisterFunctions()
        db.CreateFunction(Of Object, Object, Object)("tsql_add", AddressOf TsqlAdd, True)
        db.CreateFunction(Of Object)("tsql_convert", Function(a As Object()) TsqlConvert(a), True)
        db.CreateFunction(Of String)("tsql_getdate", Function() Date.Now.ToString(DateFormat, Inv), False)
        db.CreateFunction(Of String)("newid", Function() Guid.NewGuid().ToString().ToUpperInvariant(), False)
        db.CreateFunction(Of Object, String)("offsetdate", Function(n As Object) Date.Now.AddHours(If(TypeOf n Is DBNull, 0, Convert.ToDouble(n, Inv))).ToString(DateFormat, Inv), False)
        db.CreateFunction(Of Object, Object)("len", Function(s As Object) If(TypeOf s Is DBNull, DBNull.Value, CObj(CLng(Convert.ToString(s, Inv).TrimEnd(" "c).Length))), True)
        db.CreateFunction(Of Object, Object, Object)("tsql_left", Function(s As Object, n As Object) Part(s, n, True), True)
        db.CreateFunction(Of Object, Object, Object)("tsql_right", Function(s As Object, n As Object) Part(s, n, False), True)
        db.CreateFunction(Of Object)("charindex", Function(a As Object()) CharIndex(a), True)
        db.CreateFunction(Of Object, Object, Object, Object)("replace", AddressOf ReplaceText, True)
    End Sub

    ' REPLACE finds its text case-insensitively, as the default collation compares.
    Private Shared Function ReplaceText(s As Object, find As Object, replacement As Object) As Object
        If TypeOf s Is DBNull OrElse TypeOf find Is DBNull OrElse TypeOf replacement Is DBNull Then Return DBNull.Value
        If Convert.ToString(find, Inv) = "" Then Return s
        Return RegularExpressions.Regex.Replace(Convert.ToString(s, Inv), RegularExpressions.Regex.Escape(Convert.ToString(find, Inv)),
            Convert.ToString(replacement, Inv).Replace("$", "$$"), RegularExpressions.RegexOptions.IgnoreCase)
    End Function

    ' Text columns compare as SQL Server's default collation does: case-insensitive, trailing spaces ignored,
    ' hyphens and the like weighed only when the letters are equal.
    Private Shared Function CompareText(x As String, y As String) As Integer
        x = x.TrimEnd(" "c) : y = y.TrimEnd(" "c)
        Dim r As Integer = String.Compare(x, y, Inv, CompareOptions.IgnoreCase Or CompareOptions.IgnoreSymbols)
        Return If(r <> 0, r, String.Compare(x, y, Inv, CompareOptions.IgnoreCase))
    End Function

    Private Shared Function CompareDates(x As String, y As String) As Integer
        Dim a, b As Date
        If TryDate(x, a) AndAlso TryDate(y, b) Then Return Date.Compare(a, b)
        Return String.CompareOrdinal(x, y)
    End Function

    ' +: two strings join; a string and a number add when the string holds a number, as in SQL Server.
    Private Shared Function TsqlAdd(a As Object, b As Object) As Object
        If TypeOf a Is DBNull OrElse TypeOf b Is DBNull OrElse a Is Nothing OrElse b Is Nothing Then Return DBNull.Value
        Dim n As Double
        If TypeOf a Is String AndAlso TypeOf b Is String Then Return CStr(a) & CStr(b)
        If TypeOf a Is String OrElse TypeOf b Is String Then
            Dim text As String = CStr(If(TypeOf a Is String, a, b))
            ' Text that is not a number is joined to the number here, where SQL Server raises a
            ' conversion error instead.
            If Not Double.TryParse(text, NumberStyles.Float, Inv, n) Then Return Convert.ToString(a, Inv) & Convert.ToString(b, Inv)
            If TypeOf a Is String Then a = If(Math.Floor(n) = n AndAlso Not text.Contains("."), CObj(CLng(n)), n) Else b = If(Math.Floor(n) = n AndAlso Not text.Contains("."), CObj(CLng(n)), n)
        End If
        If TypeOf a Is Long AndAlso TypeOf b Is Long Then Return CLng(a) + CLng(b)
        Return Convert.ToDouble(a, Inv) + Convert.ToDouble(b, Inv)
    End Function

    Private Shared Function Part(s As Object, n As Object, fromLeft As Boolean) As Object
        If TypeOf s Is DBNull OrElse TypeOf n Is DBNull Then Return DBNull.Value
        Dim str As String = Convert.ToString(s, Inv)
        ' A negative length gives an empty string here, where SQL Server raises an error.
        Dim k As Integer = CInt(Math.Max(0, Math.Min(str.Length, Convert.ToInt64(n, Inv))))
        Return If(fromLeft, str.Substring(0, k), str.Substring(str.Length - k))
    End Function

    Private Shared Function CharIndex(a As Object()) As Object
        If TypeOf a(0) Is DBNull OrElse TypeOf a(1) Is DBNull Then Return DBNull.Value
        Dim start As Integer = If(a.Length > 2, Math.Max(1, CInt(Convert.ToInt64(a(2), Inv))), 1)
        Dim s As String = Convert.ToString(a(1), Inv)
        If start > s.Length Then Return 0L
        ' An empty search text gives the start position here, where SQL Server returns 0.
        Return CLng(s.IndexOf(Convert.ToString(a(0), Inv), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
    End Function

    ' CAST / CONVERT: a(0) the SQL Server type, a(1) the value, a(2) the style for dates shown as text.
    Private Shared Function TsqlConvert(a As Object()) As Object
        Dim v As Object = a(1)
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim type As String = CStr(a(0)).ToLowerInvariant()
        Dim baseType As String = type.Split("("c)(0)
        Dim size As Integer = 30
        If type.Contains("(") AndAlso Not type.Contains("max") Then Integer.TryParse(type.Split("("c, ")"c, ","c)(1), size)
        Select Case baseType
            Case "int", "bigint", "smallint", "tinyint", "bit"
                Dim k As Object = ToKind(v, ColKind.BigInt)
                If TypeOf k Is DBNull Then Throw New InvalidCastException("Conversion failed when converting the value '" & Convert.ToString(v, Inv) & "' to data type " & baseType & ".")
                Return If(baseType = "bit", If(CLng(k) <> 0, 1L, 0L), k)
            Case "decimal", "numeric", "money", "smallmoney", "float", "real"
                Dim k As Object = ToKind(v, ColKind.Float)
                If baseType <> "float" AndAlso baseType <> "real" Then
                    Dim scale As Integer = 0
                    If type.Contains(",") Then Integer.TryParse(type.Split(","c, ")"c)(1), scale)
                    If baseType.EndsWith("money") Then scale = 4
                    ' The result stays a double and the precision is never checked, so a value too
                    ' large for the declared decimal is returned instead of raising SQL Server's
                    ' overflow error.
                    k = Math.Round(CDbl(k), scale, MidpointRounding.AwayFromZero)
                End If
                Return k
            Case "datetime", "smalldatetime", "date", "datetime2"
                Dim d As Date
                If Not TryDate(Convert.ToString(v, Inv), d) Then Throw New InvalidCastException("Conversion failed when converting date and/or time from character string.")
                Return If(baseType = "date", d.ToString("yyyy-MM-dd", Inv), d.ToString(DateFormat, Inv))
            Case "char", "varchar", "nchar", "nvarchar", "text", "ntext"
                Dim s As String
                Dim d As Date
                If a.Length > 2 AndAlso TypeOf v Is String AndAlso TryDate(CStr(v), d) Then
                    Select Case Convert.ToInt32(a(2), Inv)
                        Case 1 : s = d.ToString("MM/dd/yy", Inv)
                        Case 101 : s = d.ToString("MM/dd/yyyy", Inv)
                        Case 3 : s = d.ToString("dd/MM/yy", Inv)
                        Case 103 : s = d.ToString("dd/MM/yyyy", Inv)
                        Case 8, 108 : s = d.ToString("HH:mm:ss", Inv)
                        Case 10 : s = d.ToString("MM-dd-yy", Inv)
                        Case 110 : s = d.ToString("MM-dd-yyyy", Inv)
                        Case 12 : s = d.ToString("yyMMdd", Inv)
                        Case 112 : s = d.ToString("yyyyMMdd", Inv)
                        Case 120, 20 : s = d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
                        Case 121, 21 : s = d.ToString(DateFormat, Inv)
                        ' SQL Server pads a one-digit day and hour with a space in this style, but
                        ' this format does not.
                        Case 100, 0 : s = d.ToString("MMM d yyyy h:mmtt", Inv)
                        Case Else : s = d.ToString(DateFormat, Inv)
                    End Select
                ElseIf TypeOf v Is Double Then
                    s = CDbl(v).ToString(Inv)
                ElseIf TypeOf v Is Byte() Then
                    s = Encoding.UTF8.GetString(CType(v, Byte()))
                Else
                    s = Convert.ToString(v, Inv)
                End If
                If Not type.Contains("max") AndAlso baseType <> "text" AndAlso baseType <> "ntext" AndAlso s.Length > size Then s = s.Substring(0, size)
                Return s
            Case Else
                Return v
        End Select
    End Function
End Class
