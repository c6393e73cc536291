' Stand-in for SQL Server: the catalogs (one SQLite database each), the T-SQL scripts that create them,
' stored procedures, and the running of statements for one connection.
Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>A parameter value ready to bind: Long, Double, String (dates as 'yyyy-MM-dd HH:mm:ss') or DBNull.</summary>
Public Class BoundParam
    Public Value As Object
    ''' <summary>"string", "date" or "num".</summary>
    Public Kind As String
End Class

Public Class ResultColumn
    Public Name As String
    ''' <summary>Declared SQL Server type, or Nothing when the values decide.</summary>
    Public DeclType As String
End Class

Public Class StatementResult
    Public Columns As List(Of ResultColumn)
    Public Rows As List(Of Object())
    Public Count As Long
    Public HasCount As Boolean
    Public CurCmd As Integer
    Public ErrorNumber As Integer
    Public ErrorMessage As String
    ''' <summary>Set by USE: the catalog switched to.</summary>
    Public NewCatalog As String
    Public OldCatalog As String
End Class

''' <summary>The catalogs known to the stand-in and what all connections share.</summary>
Public Class CatalogStore
    Public ReadOnly DataDir As String
    Public ReadOnly SchemaDir As String
    Private ReadOnly catalogs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly schemas As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Catalog (lower) → procedure name → CREATE PROCEDURE text.</summary>
    Private ReadOnly procedures As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Raised by every CREATE/DROP/ALTER, so connections rebuild their column types.</summary>
    Public SchemaVersion As Integer
    Private ReadOnly gate As New Object

    Public Sub New(dataDir As String, schemaDir As String)
        Me.DataDir = Path.GetFullPath(dataDir)
        Directory.CreateDirectory(Me.DataDir)
        For Each f In Directory.GetFiles(Me.DataDir, "*.db")
            catalogs.Add(Path.GetFileNameWithoutExtension(f).ToLowerInvariant())
        Next
        If schemaDir IsNot Nothing Then
            Me.SchemaDir = Path.GetFullPath(schemaDir)
            For Each f In Directory.GetFiles(Me.SchemaDir, "*.sql")
                catalogs.Add(Path.GetFileNameWithoutExtension(f).ToLowerInvariant())
            Next
        End If
    End Sub

    Public Function DbPath(catalog As String) As String
        Return Path.Combine(DataDir, catalog.ToLowerInvariant() & ".db")
    End Function

    Public Sub AddCatalog(catalog As String)
        SyncLock gate
            catalogs.Add(catalog.ToLowerInvariant())
        End SyncLock
    End Sub

    Public Function CatalogNames() As List(Of String)
        SyncLock gate
            Return catalogs.ToList()
        End SyncLock
    End Function

    Public Function SchemaNames() As List(Of String)
        SyncLock gate
            Return schemas.ToList()
        End SyncLock
    End Function

    Public Sub AddSchemas(names As IEnumerable(Of String))
        SyncLock gate
            For Each s In names
                schemas.Add(s)
            Next
        End SyncLock
    End Sub

    ''' <summary>Reads the procedures kept in a catalog's database the first time the catalog is opened.</summary>
    Public Sub LoadProcedures(catalog As String, conn As SqliteConnection)
        SyncLock gate
            If procedures.ContainsKey(catalog) Then Return
            Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "SELECT COUNT(*) FROM main.sqlite_master WHERE name = '__tsql_procedures'"
                If CLng(cmd.ExecuteScalar()) > 0 Then
                    cmd.CommandText = "SELECT name, definition FROM main.__tsql_procedures"
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            d(r.GetString(0)) = r.GetString(1)
                        End While
                    End Using
                End If
                cmd.CommandText = "SELECT name FROM main.sqlite_master WHERE type IN ('table', 'view') AND name LIKE '%.%'"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim n = r.GetString(0)
                        schemas.Add(n.Substring(0, n.IndexOf("."c)))
                    End While
                End Using
            End Using
            procedures(catalog) = d
        End SyncLock
    End Sub

    Public Function GetProcedure(catalog As String, name As String) As String
        SyncLock gate
            Dim d As Dictionary(Of String, String) = Nothing
            Dim text As String = Nothing
            If procedures.TryGetValue(catalog, d) AndAlso d.TryGetValue(name, text) Then Return text
            Return Nothing
        End SyncLock
    End Function

    Public Sub SetProcedure(catalog As String, name As String, text As String)
        SyncLock gate
            If Not procedures.ContainsKey(catalog) Then procedures(catalog) = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            procedures(catalog)(name) = text
        End SyncLock
    End Sub

    ''' <summary>Creates, from its script, each catalog that has a script in the schema folder and no database yet.</summary>
    Public Sub CreateMissingDatabases()
        If SchemaDir Is Nothing Then Return
        Dim missing = Directory.GetFiles(SchemaDir, "*.sql").Where(Function(f) Not File.Exists(DbPath(Path.GetFileNameWithoutExtension(f)))).ToList()
        For Each f In missing
            RunScriptFile(f, Path.GetFileNameWithoutExtension(f))
        Next
    End Sub

    ''' <summary>Runs a T-SQL script: batches end at lines holding only GO; a line USE catalog switches
    ''' catalog. Without USE it runs in the catalog named like the file. Errors go to standard error.</summary>
    Public Sub RunScriptFile(file As String, Optional catalog As String = Nothing)
        Dim engine As New SqlEngine(Me)
        Try
            Dim batch As New System.Text.StringBuilder
            Dim lines = IO.File.ReadAllText(file).Replace(vbCrLf, vbLf).Split(ChrW(10))
            For li = 0 To lines.Length
                Dim line = If(li < lines.Length, lines(li), "GO")
                Dim trimmed = line.Trim().TrimEnd(";"c).Trim()
                Dim isGo = trimmed.Equals("GO", StringComparison.OrdinalIgnoreCase)
                Dim isUse = trimmed.StartsWith("USE ", StringComparison.OrdinalIgnoreCase) AndAlso trimmed.IndexOf(" "c, 4) < 0
                If Not isGo AndAlso Not isUse Then
                    batch.Append(line).Append(vbLf)
                    Continue For
                End If
                If batch.ToString().Trim() <> "" Then
                    If engine.Catalog Is Nothing Then engine.Open(If(catalog, Path.GetFileNameWithoutExtension(file)))
                    For Each r In engine.RunBatch(batch.ToString(), Nothing)
                        If r.ErrorMessage IsNot Nothing Then Console.Error.WriteLine(file & " (batch ending at line " & li & "): " & r.ErrorMessage)
                    Next
                End If
                batch.Clear()
                If isUse Then engine.Open(trimmed.Substring(4).Trim().Trim("["c, "]"c))
            Next
        Finally
            engine.Close()
        End Try
    End Sub
End Class

''' <summary>The SQL side of one connection: a SQLite connection to its catalog with the other catalogs attached.</summary>
Public Class SqlEngine
    Private ReadOnly store As CatalogStore
    Private conn As SqliteConnection
    ''' <summary>The catalog as the client named it.</summary>
    Public Catalog As String
    Private catLower As String
    Private ReadOnly attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private types As Dictionary(Of String, String)
    Private typesVersion As Integer = -1

    Public Sub New(store As CatalogStore)
        Me.store = store
    End Sub

    Public Sub Open(catalog As String)
        Close()
        store.AddCatalog(catalog)
        Me.Catalog = catalog
        catLower = catalog.ToLowerInvariant()
        conn = New SqliteConnection("Data Source=" & store.DbPath(catalog) & ";Default Timeout=60")
        conn.Open()
        store.LoadProcedures(catLower, conn)
        For Each c In store.CatalogNames()
            If c <> catLower AndAlso File.Exists(store.DbPath(c)) Then Attach(c)
        Next
    End Sub

    Public Sub Close()
        If conn IsNot Nothing Then conn.Dispose()
        conn = Nothing
        attached.Clear()
        types = Nothing
    End Sub

    Private Sub Attach(cat As String)
        If attached.Contains(cat) OrElse cat = catLower Then Return
        Try
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "ATTACH DATABASE " & QuoteString(store.DbPath(cat)) & " AS " & QuoteIdent(cat)
                cmd.ExecuteNonQuery()
            End Using
            attached.Add(cat)
            types = Nothing
        Catch ex As SqliteException
            Console.Error.WriteLine("attach " & cat & ": " & ex.Message)
        End Try
    End Sub

    ''' <summary>Column name → declared type over every table and view of the connection's databases
    ''' (for views, the types the stand-in worked out for expression columns).</summary>
    Private Function ColumnTypes() As Dictionary(Of String, String)
        Dim version = store.SchemaVersion
        If types IsNot Nothing AndAlso typesVersion = version Then Return types
        Dim m As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim dbs As New List(Of String) From {"main"}
        dbs.AddRange(attached)
        Using cmd = conn.CreateCommand()
            For Each db In dbs
                Dim q = QuoteIdent(db)
                Dim objects As New List(Of String)
                Dim viewTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                cmd.CommandText = "SELECT name FROM " & q & ".sqlite_master WHERE type IN ('table', 'view') AND name NOT LIKE '\_\_tsql%' ESCAPE '\'"
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        objects.Add(r.GetString(0))
                    End While
                End Using
                cmd.CommandText = "SELECT COUNT(*) FROM " & q & ".sqlite_master WHERE name = '__tsql_coltypes'"
                If CLng(cmd.ExecuteScalar()) > 0 Then
                    cmd.CommandText = "SELECT obj, col, type FROM " & q & ".__tsql_coltypes"
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            viewTypes(r.GetString(0) & "|" & r.GetString(1)) = r.GetString(2)
                        End While
                    End Using
                End If
                For Each o In objects
                    Try
                        cmd.CommandText = "PRAGMA " & q & ".table_info(" & QuoteIdent(o) & ")"
                        Using r = cmd.ExecuteReader()
                            While r.Read()
                                Dim col = Convert.ToString(r.GetValue(1))
                                Dim ty = Convert.ToString(r.GetValue(2))
                                Dim vt As String = Nothing
                                If ty = "" AndAlso viewTypes.TryGetValue(o & "|" & col, vt) Then ty = vt
                                Dim have As String = Nothing
                                If Not m.TryGetValue(col, have) OrElse have = "" Then m(col) = ty
                            End While
                        End Using
                    Catch ex As SqliteException
                    End Try
                Next
            Next
        End Using
        types = m
        typesVersion = version
        Return m
    End Function

    Private Function MakeContext(params As Dictionary(Of String, BoundParam)) As RewriteContext
        Dim ctx As New RewriteContext With {.Catalog = catLower, .ColumnTypes = ColumnTypes()}
        For Each c In store.CatalogNames()
            ctx.Catalogs.Add(c)
        Next
        For Each s In store.SchemaNames()
            ctx.Schemas.Add(s)
        Next
        If params IsNot Nothing Then
            For Each kv In params
                ctx.ParamKinds(kv.Key) = kv.Value.Kind
            Next
        End If
        Return ctx
    End Function

    ''' <summary>Runs a batch; stops after a statement that fails (its result carries the error).</summary>
    Public Function RunBatch(text As String, params As Dictionary(Of String, BoundParam)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        Dim statements As List(Of List(Of Token))
        Try
            statements = SplitStatements(Tokenize(text))
        Catch ex As Exception
            results.Add(ErrorResult(102, ex.Message))
            Return results
        End Try
        For Each st In statements
            Dim r = RunStatement(st, text, params)
            If r Is Nothing Then Continue For
            results.Add(r)
            ' The batch ends at the first failing statement in this stub. SQL Server runs on after
            ' many statement-level errors and only stops the batch for errors that abort it.
            If r.ErrorMessage IsNot Nothing Then Exit For
        Next
        Return results
    End Function

    Private Function ErrorResult(number As Integer, message As String) As StatementResult
        Return New StatementResult With {.ErrorNumber = number, .ErrorMessage = message}
    End Function

    Private Function RunStatement(st As List(Of Token), source As String, params As Dictionary(Of String, BoundParam)) As StatementResult
        ' In this stub, SET option ON/OFF triples at either end of a statement are dropped without
        ' effect, and any statement that starts with SET returns no result without running. SQL
        ' Server applies such session options and carries out SET @variable assignments.
        While st.Count >= 3 AndAlso st(0).IsWord("SET") AndAlso st(2).IsWord("ON", "OFF")
            st.RemoveRange(0, 3)
        End While
        While st.Count >= 4 AndAlso st(st.Count - 3).IsWord("SET") AndAlso st(st.Count - 1).IsWord("ON", "OFF")
            st.RemoveRange(st.Count - 3, 3)
        End While
        If st.Count = 0 OrElse st(0).IsWord("SET") Then Return Nothing
        ' COMMIT, ROLLBACK and BEGIN TRAN are ignored here, so every statement is written at once
        ' and a ROLLBACK undoes nothing. SQL Server opens, commits and rolls back the transaction.
        If st(0).IsWord("COMMIT", "ROLLBACK") OrElse (st(0).IsWord("BEGIN") AndAlso st.Count > 1 AndAlso st(1).IsWord("TRAN", "TRANSACTION")) Then Return Nothing
        If st(0).IsWord("USE") AndAlso st.Count = 2 Then
            Dim old = Catalog
            Open(st(1).Value)
            Return New StatementResult With {.OldCatalog = old, .NewCatalog = Catalog}
        End If
        Try
            Dim ctx = MakeContext(params)
            If IsCreateProcedure(st) Then Return CreateProcedure(st, source, ctx)
            Dim sqls As New List(Of String)
            Dim isDdl = st(0).IsWord("CREATE", "DROP", "ALTER")
            If st.Count > 2 AndAlso st(0).IsWord("CREATE") AndAlso st(1).IsWord("TABLE") Then
                ResolveNames(st, ctx)
                sqls.AddRange(CreateTableSql(st))
            Else
                Rewrite(st, ctx)
                sqls.Add(ToSql(st))
            End If
            store.AddSchemas(ctx.Schemas)
            For Each c In ctx.UsedCatalogs
                store.AddCatalog(c)
                Attach(c)
            Next
            Dim result As StatementResult = Nothing
            For Each stmtSql In sqls
                result = Execute(stmtSql, st, params)
                If result.ErrorMessage IsNot Nothing Then Exit For
            Next
            If isDdl Then
                Threading.Interlocked.Increment(store.SchemaVersion)
                If result.ErrorMessage Is Nothing AndAlso st(0).IsWord("CREATE") AndAlso st(1).IsWord("VIEW") Then KeepViewTypes(st)
            End If
            Return result
        Catch ex As Exception
            Return ErrorResult(ErrorNumberOf(ex.Message), ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Only these four SQLite message patterns get a matching SQL Server error number, and every
    ''' other failure is reported as 50000. SQL Server reports each error under its own number.
    ''' </summary>
    Private Shared Function ErrorNumberOf(message As String) As Integer
        If message.Contains("syntax error") Then Return 102
        If message.Contains("no such table") Then Return 208
        If message.Contains("no such column") Then Return 207
        If message.StartsWith("Conversion failed") Then Return 241
        Return 50000
    End Function

    Private Function Execute(sql As String, st As List(Of Token), params As Dictionary(Of String, BoundParam)) As StatementResult
        Dim result As New StatementResult
        Dim affected = 0
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            Dim bound As New HashSet(Of String)
            For Each tk In st
                If tk.Kind <> TokKind.Param OrElse bound.Contains(tk.Text) Then Continue For
                Dim bp As BoundParam = Nothing
                If params Is Nothing OrElse Not params.TryGetValue(tk.Value, bp) Then
                    ' Each parameter name is bound once, on its first occurrence. A name with no
                    ' matching call parameter fails the statement with error 137, as SQL Server
                    ' does for an undeclared variable.
                    Return ErrorResult(137, "Must declare the scalar variable ""@" & tk.Value & """.")
                End If
                cmd.Parameters.Add(New SqliteParameter(tk.Text, bp.Value))
                bound.Add(tk.Text)
            Next
            Try
                Using r = cmd.ExecuteReader()
                    If r.FieldCount > 0 Then
                        result.Columns = New List(Of ResultColumn)
                        Dim items = SelectItems(st)
                        If items IsNot Nothing AndAlso (items.Count <> r.FieldCount OrElse items.Exists(Function(x) x.IsStar)) Then items = Nothing
                        For i = 0 To r.FieldCount - 1
                            Dim col As New ResultColumn With {.Name = r.GetName(i), .DeclType = r.GetDataTypeName(i)}
                            If items IsNot Nothing Then
                                Dim it = items(i)
                                If it.Alias Is Nothing AndAlso Not it.IsColumnRef Then col.Name = ""
                                If String.IsNullOrEmpty(col.DeclType) Then col.DeclType = InferType(it.Expr, ColumnTypes())
                            End If
                            If col.DeclType = "" Then col.DeclType = Nothing
                            result.Columns.Add(col)
                        Next
                        result.Rows = New List(Of Object())
                        While r.Read()
                            Dim row(r.FieldCount - 1) As Object
                            For i = 0 To r.FieldCount - 1
                                row(i) = SafeValue(r, i)
                            Next
                            result.Rows.Add(row)
                        End While
                    End If
                    r.Close()
                    affected = r.RecordsAffected
                End Using
            Catch ex As SqliteException
                Dim msg = ex.Message
                If msg.StartsWith("SQLite error") AndAlso msg.Contains(vbLf) Then msg = msg.Substring(msg.IndexOf(vbLf) + 1)
                Return ErrorResult(ErrorNumberOf(msg), msg.Trim())
            End Try
            If result.Columns IsNot Nothing Then
                result.CurCmd = &HC1
                result.HasCount = True
                result.Count = result.Rows.Count
            ElseIf st(0).IsWord("INSERT", "UPDATE", "DELETE") Then
                result.CurCmd = If(st(0).IsWord("INSERT"), &HC3, If(st(0).IsWord("UPDATE"), &HC5, &HC4))
                result.HasCount = True
                result.Count = affected
            End If
        End Using
        Return result
    End Function

    Private Shared Function SafeValue(r As SqliteDataReader, i As Integer) As Object
        Try
            Return r.GetValue(i)
        Catch ex As Exception
            Return DBNull.Value
        End Try
    End Function

    ''' <summary>Keeps the types worked out for a new view's expression columns (SQLite has none for them).</summary>
    Private Sub KeepViewTypes(st As List(Of Token))
        Dim nameTok = st(2)
        If nameTok.Catalog IsNot Nothing Then Return
        Dim asAt = st.FindIndex(Function(x) x.IsWord("AS"))
        If asAt < 0 Then Return
        Dim items = SelectItems(st.GetRange(asAt + 1, st.Count - asAt - 1))
        If items Is Nothing OrElse items.Exists(Function(x) x.IsStar) Then Return
        Dim typesNow = ColumnTypes()
        Dim cols As New List(Of String), declared As New List(Of String)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA main.table_info(" & QuoteIdent(nameTok.Value) & ")"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    cols.Add(Convert.ToString(r.GetValue(1)))
                    declared.Add(Convert.ToString(r.GetValue(2)))
                End While
            End Using
            If cols.Count <> items.Count Then Return
            cmd.CommandText = "CREATE TABLE IF NOT EXISTS main.__tsql_coltypes (obj TEXT, col TEXT, type TEXT)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "DELETE FROM main.__tsql_coltypes WHERE obj = @o"
            cmd.Parameters.Add(New SqliteParameter("@o", nameTok.Value))
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT INTO main.__tsql_coltypes VALUES (@o, @c, @t)"
            For i = 0 To cols.Count - 1
                If declared(i) <> "" Then Continue For
                Dim ty = InferType(items(i).Expr, typesNow)
                If ty Is Nothing Then Continue For
                cmd.Parameters.Clear()
                cmd.Parameters.Add(New SqliteParameter("@o", nameTok.Value))
                cmd.Parameters.Add(New SqliteParameter("@c", cols(i)))
                cmd.Parameters.Add(New SqliteParameter("@t", ty))
                cmd.ExecuteNonQuery()
            Next
        End Using
        Threading.Interlocked.Increment(store.SchemaVersion)
    End Sub

    ' ---------------------------------------------------------------- stored procedures

    Private Function ProcedureKey(nameToks As List(Of Token), ctx As RewriteContext) As String
        ResolveNames(nameToks, ctx)
        Dim k = nameToks(0)
        ' The key is only the last part of the name, so procedures of the same name in different
        ' schemas share one entry here. SQL Server keeps a separate procedure per schema.
        Return If(k.Parts IsNot Nothing, k.Parts(k.Parts.Count - 1), k.Value)
    End Function

    Private Function CreateProcedure(st As List(Of Token), source As String, ctx As RewriteContext) As StatementResult
        Dim p = st.FindIndex(Function(x) x.IsWord("PROCEDURE", "PROC"))
        Dim nameEnd = p + 1
        While nameEnd + 2 < st.Count AndAlso st(nameEnd + 1).IsPunct(".")
            nameEnd += 2
        End While
        Dim key = ProcedureKey(st.GetRange(p + 1, nameEnd - p), ctx)
        store.AddSchemas(ctx.Schemas)
        ' The stored text starts at the first token of the statement, so a leading SET option that
        ' was stripped earlier is not part of the kept definition.
        Dim text = source.Substring(st(0).Pos).Trim()
        ParseProcedure(text)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "CREATE TABLE IF NOT EXISTS main.__tsql_procedures (name TEXT PRIMARY KEY COLLATE NOCASE, definition TEXT)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "INSERT OR REPLACE INTO main.__tsql_procedures (name, definition) VALUES (@n, @d)"
            cmd.Parameters.Add(New SqliteParameter("@n", key))
            cmd.Parameters.Add(New SqliteParameter("@d", text))
            cmd.ExecuteNonQuery()
        End Using
        store.SetProcedure(catLower, key, text)
        Return New StatementResult
    End Function

    Private Class ProcParam
        Public Name As String
        Public TypeName As String
    End Class

    ''' <summary>CREATE PROCEDURE name @p type [OUTPUT], ... AS [BEGIN] body [END].</summary>
    Private Function ParseProcedure(text As String, Optional ByRef body As String = Nothing) As List(Of ProcParam)
        Dim t = Tokenize(text)
        Dim i = t.FindIndex(Function(x) x.IsWord("PROCEDURE", "PROC")) + 2
        While i + 1 < t.Count AndAlso t(i).IsPunct(".")
            i += 2
        End While
        Dim ps As New List(Of ProcParam)
        If i < t.Count AndAlso t(i).IsPunct("(") Then i += 1
        While i < t.Count AndAlso t(i).Kind = TokKind.Param
            Dim pp As New ProcParam With {.Name = t(i).Value}
            Dim te = i + 1
            If te + 1 < t.Count AndAlso t(te + 1).IsPunct("(") Then te = FindClose(t, te + 1)
            pp.TypeName = TypeText(t, i + 1, te)
            i = te + 1
            While i < t.Count AndAlso t(i).IsWord("OUTPUT", "OUT", "READONLY")
                i += 1
            End While
            If i < t.Count AndAlso t(i).IsPunct(",") Then i += 1
            ps.Add(pp)
        End While
        If i < t.Count AndAlso t(i).IsPunct(")") Then i += 1
        While i < t.Count AndAlso Not t(i).IsWord("AS")
            i += 1
        End While
        If i + 1 >= t.Count Then Throw New FormatException("Incorrect syntax in CREATE PROCEDURE: no AS and body.")
        Dim first = i + 1, last = t.Count - 1
        If t(first).IsWord("BEGIN") AndAlso Not (first + 1 <= last AndAlso t(first + 1).IsWord("TRAN", "TRANSACTION")) AndAlso
            t(last).IsWord("END") AndAlso first < last Then
            body = If(first + 1 < last, text.Substring(t(first + 1).Pos, t(last).Pos - t(first + 1).Pos), "")
        Else
            body = text.Substring(t(first).Pos)
        End If
        Return ps
    End Function

    ''' <summary>Runs a stored procedure by name (Name, dbo.Name, [dbo].[Name]) with the call's parameters
    ''' bound by name; Nothing when there is no such procedure.</summary>
    Public Function RunProcedure(name As String, params As Dictionary(Of String, BoundParam)) As List(Of StatementResult)
        Dim key = ProcedureKey(Tokenize(name), MakeContext(Nothing))
        Dim text = store.GetProcedure(catLower, key)
        If text Is Nothing Then Return Nothing
        Dim body As String = Nothing
        Dim declared = ParseProcedure(text, body)
        Dim bound As New Dictionary(Of String, BoundParam)(StringComparer.OrdinalIgnoreCase)
        For Each pp In declared
            Dim given As BoundParam = Nothing
            Dim v As Object = DBNull.Value
            ' A declared parameter that the call leaves out is bound as NULL here. SQL Server uses
            ' the parameter's declared default, or fails with error 201 when there is none. OUTPUT
            ' parameters are only skipped by the parser, so their values never return to the
            ' caller here, unlike SQL Server.
            If params.TryGetValue(pp.Name, given) Then v = given.Value
            bound(pp.Name) = New BoundParam With {.Value = ValueForType(v, pp.TypeName), .Kind = KindOfType(pp.TypeName)}
        Next
        Return RunBatch(body, bound)
    End Function

    Public Shared Function KindOfType(typeName As String) As String
        If IsTextType(typeName) Then Return "string"
        If DateKind(typeName) IsNot Nothing Then Return "date"
        Return "num"
    End Function

    ''' <summary>A value converted for binding as the declared type wants it.</summary>
    Public Shared Function ValueForType(v As Object, typeName As String) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        Dim dk = DateKind(typeName)
        If dk IsNot Nothing Then
            Dim d = TsqlDates.Parse(v)
            If Not d.HasValue Then Return DBNull.Value
            Return TsqlDates.Format(If(dk = "date", d.Value.Date, d.Value))
        End If
        If IsTextType(typeName) Then
            If TypeOf v Is Double Then Return CDbl(v).ToString(Globalization.CultureInfo.InvariantCulture)
            Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
        End If
        Select Case BaseType(typeName)
            Case "int", "integer", "bigint", "smallint", "tinyint", "bit"
                ' Integer types are converted through Double and Convert.ToInt64, which rounds to
                ' the nearest value with halves going to even, so 2.7 gives 3 and 2.5 gives 2. SQL
                ' Server truncates a fractional number converted to int, so 2.7 gives 2. Values
                ' above 2^53 also lose precision on the way through Double here.
                Return Convert.ToInt64(Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture))
            Case "float", "real", "decimal", "numeric", "dec", "money", "smallmoney"
                ' Decimal, numeric and money values become Double in this stub, so a value such as
                ' 0.1 is kept as a binary approximation. SQL Server stores these types as exact
                ' decimals.
                Return Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture)
        End Select
        Return v
    End Function
End Class
