' Stand-in for SQL Server: listens on 127.0.0.1 for System.Data.SqlClient (TDS) and runs the statements on PostgreSQL.
' Usage:
'   SqlServerStandIn [--port 1433] [--pg "Host=127.0.0.1;Port=5433;Username=postgres"] [--user sa] [--password HrSql2024]
'   SqlServerStandIn --init AspEmplo.sql [--db AspEmplo] [--fresh]   builds the template from the T-SQL schema when it changed,
'                                                                   creates the database when missing (--fresh: anew)
Module Program
    Public LoginUser As String = "sa"
    Public LoginPassword As String = "HrSql2024"
    Public PgBase As String = "Host=127.0.0.1;Port=5433;Username=postgres"
    Public Verbose As Boolean
    Private Const Template As String = "aspemplo_template"
    Private Const TranslatorVersion As String = "1"   ' raise when the translation of the schema changes
    Private ReadOnly NameCache As New Concurrent.ConcurrentDictionary(Of String, Dictionary(Of String, String))
    Private ReadOnly CreateLock As New Object

    Function Main(args As String()) As Integer
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim port = 1433
        Dim init As String = Nothing, db = "AspEmplo", fresh = False
        Dim i = 0
        While i < args.Length
            Dim a = args(i).ToLowerInvariant()
            Dim v = If(i + 1 < args.Length, args(i + 1), "")
            Select Case a
                Case "--port" : port = CInt(v) : i += 1
                Case "--pg" : PgBase = v : i += 1
                Case "--user" : LoginUser = v : i += 1
                Case "--password" : LoginPassword = v : i += 1
                Case "--init" : init = v : i += 1
                Case "--db" : db = v : i += 1
                Case "--fresh" : fresh = True
                Case "--verbose" : Verbose = True
            End Select
            i += 1
        End While
        If init IsNot Nothing Then Return InitDatabase(init, db, fresh)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim c = listener.AcceptTcpClient()
            Dim s As New TdsSession(c)
            Dim th As New Threading.Thread(AddressOf s.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    Private Function ConnString(db As String, pooling As Boolean) As String
        Return PgBase & ";Database=" & db & ";Pooling=" & pooling.ToString() & ";Include Error Detail=true;Timeout=15;Command Timeout=0"
    End Function

    Public Function PgDbName(name As String) As String
        Return name.ToLowerInvariant()
    End Function

    Private Function DbExists(admin As NpgsqlConnection, name As String) As Boolean
        Using c As New NpgsqlCommand("SELECT 1 FROM pg_database WHERE datname = @n", admin)
            c.Parameters.AddWithValue("n", name)
            Return c.ExecuteScalar() IsNot Nothing
        End Using
    End Function

    Private Sub AdminExec(admin As NpgsqlConnection, sql As String)
        Using c As New NpgsqlCommand(sql, admin) : c.ExecuteNonQuery() : End Using
    End Sub

    ' Opens the PostgreSQL database for a login's Initial Catalog; a missing one is made from the template.
    Public Function OpenDatabase(name As String) As NpgsqlConnection
        Dim pgName = PgDbName(name)
        Dim conn As New NpgsqlConnection(ConnString(pgName, False))
        Try
            conn.Open()
            ForgetIfRemade(conn)
            Return conn
        Catch ex As PostgresException When ex.SqlState = "3D000"
        End Try
        ' A database that does not exist yet is created here from the template, so the login still
        ' succeeds; SQL Server instead rejects a login whose Initial Catalog names a database that
        ' does not exist.
        SyncLock CreateLock
            Using admin As New NpgsqlConnection(ConnString("postgres", False))
                admin.Open()
                If Not DbExists(admin, pgName) Then
                    If Not DbExists(admin, Template) Then Throw New Exception("no schema template: run start-db.sh first")
                    AdminExec(admin, "CREATE DATABASE " & TSqlTranslator.PgIdent(pgName) & " TEMPLATE " & Template)
                End If
            End Using
        End SyncLock
        conn = New NpgsqlConnection(ConnString(pgName, False))
        conn.Open()
        ForgetIfRemade(conn)
        Return conn
    End Function

    ' A database made anew (--fresh, or from a rebuilt template) gets a new OID: its cached names are dropped, so
    ' start-db.sh need not restart the stand-in (a restart cuts every client's open connections).
    Private ReadOnly DbOids As New Concurrent.ConcurrentDictionary(Of String, UInteger)
    Private Sub ForgetIfRemade(conn As NpgsqlConnection)
        Dim oid As UInteger
        Using c As New NpgsqlCommand("SELECT oid FROM pg_database WHERE datname = current_database()", conn) : oid = CType(c.ExecuteScalar(), UInteger) : End Using
        Dim old As UInteger
        If DbOids.TryGetValue(conn.Database, old) AndAlso old = oid Then Return
        NameCache.TryRemove(conn.Database, Nothing) : TableCache.TryRemove(conn.Database, Nothing) : ColumnCache.TryRemove(conn.Database, Nothing)
        DbOids(conn.Database) = oid
    End Sub

    ' Schema spelling of table and column names, from the _tsql_names table written at init.
    Public Function NamesOf(conn As NpgsqlConnection) As Dictionary(Of String, String)
        Return NameCache.GetOrAdd(conn.Database, Function(k)
                                                     Dim d As New Dictionary(Of String, String)
                                                     Try
                                                         Using c As New NpgsqlCommand("SELECT lname, name FROM _tsql_names", conn)
                                                             Using r = c.ExecuteReader()
                                                                 While r.Read() : d(r.GetString(0)) = r.GetString(1) : End While
                                                             End Using
                                                         End Using
                                                     Catch
                                                     End Try
                                                     Return d
                                                 End Function)
    End Function

    ' PostgreSQL table OIDs and their names, for the schema spelling of result columns.
    Private ReadOnly TableCache As New Concurrent.ConcurrentDictionary(Of String, Dictionary(Of UInteger, String))
    Public Function TablesOf(conn As NpgsqlConnection) As Dictionary(Of UInteger, String)
        Return TableCache.GetOrAdd(conn.Database, Function(k)
                                                      Dim d As New Dictionary(Of UInteger, String)
                                                      Using c As New NpgsqlCommand("SELECT oid, relname::text FROM pg_class WHERE relnamespace = 'public'::regnamespace AND relkind IN ('r', 'v')", conn)
                                                          Using r = c.ExecuteReader()
                                                              While r.Read() : d(r.GetFieldValue(Of UInteger)(0)) = r.GetString(1) : End While
                                                          End Using
                                                      End Using
                                                      Return d
                                                  End Function)
    End Function

    ' Column name -> kind ("int", "date", "bool" or "" when the tables disagree), for empty-string parameters.
    Private ReadOnly ColumnCache As New Concurrent.ConcurrentDictionary(Of String, Dictionary(Of String, String))
    Public Function ColumnKindsOf(conn As NpgsqlConnection) As Dictionary(Of String, String)
        Return ColumnCache.GetOrAdd(conn.Database, Function(k)
                                                       Dim d As New Dictionary(Of String, String)
                                                       Using c As New NpgsqlCommand("SELECT column_name::text, data_type::text FROM information_schema.columns WHERE table_schema = 'public'", conn)
                                                           Using r = c.ExecuteReader()
                                                               While r.Read()
                                                                   Dim t = r.GetString(1)
                                                                   Dim kind = If(t = "integer" OrElse t = "smallint" OrElse t = "bigint", "int", If(t.StartsWith("timestamp") OrElse t = "date", "date", If(t = "boolean", "bool", "other")))
                                                                   Dim old As String = Nothing
                                                                   If d.TryGetValue(r.GetString(0), old) AndAlso old <> kind Then kind = ""
                                                                   d(r.GetString(0)) = kind
                                                               End While
                                                           End Using
                                                       End Using
                                                       Return d
                                                   End Function)
    End Function

    Private Function InitDatabase(schemaPath As String, db As String, fresh As Boolean) As Integer
        Dim text = File.ReadAllText(schemaPath)
        Dim hash = Convert.ToHexString(Security.Cryptography.SHA256.HashData(Encoding.UTF8.GetBytes(text & SupportSql & TranslatorVersion)))
        Dim errors = 0
        Using admin As New NpgsqlConnection(ConnString("postgres", False))
            admin.Open()
            Dim current As String = Nothing
            If DbExists(admin, Template) Then
                Try
                    Using t As New NpgsqlConnection(ConnString(Template, False))
                        t.Open()
                        Using c As New NpgsqlCommand("SELECT hash FROM _tsql_meta", t) : current = CStr(c.ExecuteScalar()) : End Using
                    End Using
                Catch
                End Try
            End If
            If current <> hash Then
                Console.WriteLine("building " & Template & " from " & schemaPath)
                AdminExec(admin, "DROP DATABASE IF EXISTS " & Template & " WITH (FORCE)")
                AdminExec(admin, "CREATE DATABASE " & Template & " ENCODING 'UTF8' TEMPLATE template0")
                AdminExec(admin, "ALTER DATABASE " & Template & " SET DateStyle = 'ISO, MDY'")
                Try
                    Using t As New NpgsqlConnection(ConnString(Template, False))
                        t.Open()
                        AdminExec(t, SupportSql)
                        errors = RunSchema(t, text)
                        AdminExec(t, "CREATE TABLE _tsql_meta (hash text)")
                        Using c As New NpgsqlCommand("INSERT INTO _tsql_meta VALUES (@h)", t)
                            c.Parameters.AddWithValue("h", hash) : c.ExecuteNonQuery()
                        End Using
                    End Using
                Catch ex As Exception
                    Console.Error.WriteLine("init failed: " & ex.Message)
                    AdminExec(admin, "DROP DATABASE IF EXISTS " & Template & " WITH (FORCE)")
                    Return 1
                End Try
                fresh = True
            End If
            Dim pgName = PgDbName(db)
            If fresh OrElse Not DbExists(admin, pgName) Then
                AdminExec(admin, "DROP DATABASE IF EXISTS " & TSqlTranslator.PgIdent(pgName) & " WITH (FORCE)")
                AdminExec(admin, "CREATE DATABASE " & TSqlTranslator.PgIdent(pgName) & " TEMPLATE " & Template)
                Console.WriteLine("created database " & db)
            End If
        End Using
        Return If(errors > 0, 2, 0)
    End Function

    ' Runs the T-SQL schema file (batches split at GO lines) and records the schema's spelling of names.
    Private Function RunSchema(conn As NpgsqlConnection, text As String) As Integer
        Dim tr As New TSqlTranslator
        Dim names As New Dictionary(Of String, String)
        Dim errors = 0
        Dim batches = System.Text.RegularExpressions.Regex.Split(text, "^\s*GO\s*;?\s*$", System.Text.RegularExpressions.RegexOptions.Multiline Or System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        For Each b In batches
            Dim toks = TSqlTranslator.Tokenize(b)
            For Each st In TSqlTranslator.SplitStatements(toks)
                If st(0).IsWord("CREATE") AndAlso st.Count > 3 AndAlso st(1).IsWord("TABLE") Then
                    ' per-table spelling: "table.column"
                    Dim open = st.FindIndex(Function(x) x.IsOp("("))
                    Dim tbl = st(open - 1).Text.ToLowerInvariant()
                    Dim depth = 0, startItem = True
                    For j = open To st.Count - 1
                        Dim k = st(j)
                        If k.IsOp("(") Then depth += 1 : If depth = 1 Then startItem = True : Continue For
                        If k.IsOp(")") Then depth -= 1
                        If depth = 1 AndAlso k.IsOp(",") Then startItem = True : Continue For
                        If depth = 1 AndAlso startItem Then
                            startItem = False
                            If (k.Kind = "Q"c OrElse k.Kind = "W"c) AndAlso Not k.IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX") Then names(tbl & "." & k.Text.ToLowerInvariant()) = k.Text
                        End If
                    Next
                End If
                If st(0).IsWord("CREATE", "ALTER") AndAlso st.Count > 2 AndAlso st(1).IsWord("TABLE", "VIEW") Then
                    For Each k In st
                        If (k.Kind = "W"c OrElse k.Kind = "Q"c) AndAlso Not names.ContainsKey(k.Text.ToLowerInvariant()) Then names(k.Text.ToLowerInvariant()) = k.Text
                    Next
                End If
                Dim sql = tr.TranslateStatement(st)
                If sql Is Nothing Then Continue For
                Try
                    AdminExec(conn, sql)
                Catch ex As Exception
                    errors += 1
                    Console.Error.WriteLine("schema error: " & ex.Message & vbLf & "  in: " & sql)
                End Try
            Next
        Next
        ' identity columns continue after the seeded rows
        AdminExec(conn, "DO $$ DECLARE r record; BEGIN FOR r IN SELECT table_name, column_name FROM information_schema.columns WHERE is_identity = 'YES' AND table_schema = 'public' LOOP " &
                  "EXECUTE format('SELECT setval(pg_get_serial_sequence(%L, %L), COALESCE((SELECT MAX(%I) FROM %I), 0) + 1, false)', r.table_name, r.column_name, r.column_name, r.table_name); END LOOP; END $$")
        AdminExec(conn, "CREATE TABLE _tsql_names (lname text PRIMARY KEY, name text)")
        For Each kv In names
            Using c As New NpgsqlCommand("INSERT INTO _tsql_names VALUES (@l, @n)", conn)
                c.Parameters.AddWithValue("l", kv.Key) : c.Parameters.AddWithValue("n", kv.Value) : c.ExecuteNonQuery()
            End Using
        Next
        Return errors
    End Function

    ' Functions, operators and casts that give PostgreSQL the T-SQL behaviour HR relies on.
    Private Const SupportSql As String = "
UPDATE pg_cast SET castcontext = 'i' WHERE castsource = 'integer'::regtype AND casttarget = 'boolean'::regtype;
CREATE CAST (text AS integer) WITH INOUT AS IMPLICIT;
CREATE CAST (text AS numeric) WITH INOUT AS IMPLICIT;
CREATE CAST (text AS timestamp) WITH INOUT AS IMPLICIT;
CREATE OPERATOR + (LEFTARG = text, RIGHTARG = text, FUNCTION = textcat);
CREATE FUNCTION ts_plus_days(timestamp, numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 + $2 * interval ''1 day''';
CREATE FUNCTION ts_minus_days(timestamp, numeric) RETURNS timestamp LANGUAGE sql IMMUTABLE AS 'SELECT $1 - $2 * interval ''1 day''';
CREATE OPERATOR + (LEFTARG = timestamp, RIGHTARG = numeric, FUNCTION = ts_plus_days);
CREATE OPERATOR - (LEFTARG = timestamp, RIGHTARG = numeric, FUNCTION = ts_minus_days);
DO $$ DECLARE t text; BEGIN FOREACH t IN ARRAY ARRAY['integer', 'bigint', 'numeric'] LOOP
  EXECUTE format('CREATE FUNCTION like_ci(%s, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS %L', t, 'SELECT $1::text ILIKE $2');
  EXECUTE format('CREATE FUNCTION notlike_ci(%s, text) RETURNS boolean LANGUAGE sql IMMUTABLE AS %L', t, 'SELECT $1::text NOT ILIKE $2');
  EXECUTE format('CREATE OPERATOR ~~* (LEFTARG = %s, RIGHTARG = text, FUNCTION = like_ci)', t);
  EXECUTE format('CREATE OPERATOR !~~* (LEFTARG = %s, RIGHTARG = text, FUNCTION = notlike_ci)', t);
END LOOP; END $$;
CREATE FUNCTION getdate() RETURNS timestamp LANGUAGE sql AS 'SELECT LOCALTIMESTAMP(3)';
CREATE FUNCTION year(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT CAST(EXTRACT(YEAR FROM $1) AS integer)';
CREATE FUNCTION month(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT CAST(EXTRACT(MONTH FROM $1) AS integer)';
CREATE FUNCTION day(timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT CAST(EXTRACT(DAY FROM $1) AS integer)';
CREATE FUNCTION dateadd(p text, n numeric, d timestamp) RETURNS timestamp LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE p WHEN 'year' THEN d + make_interval(years => trunc(n)::int) WHEN 'quarter' THEN d + make_interval(months => 3 * trunc(n)::int)
    WHEN 'month' THEN d + make_interval(months => trunc(n)::int) WHEN 'week' THEN d + make_interval(days => 7 * trunc(n)::int)
    WHEN 'hour' THEN d + trunc(n) * interval '1 hour' WHEN 'minute' THEN d + trunc(n) * interval '1 minute'
    WHEN 'second' THEN d + trunc(n) * interval '1 second' WHEN 'millisecond' THEN d + trunc(n) * interval '1 millisecond'
    ELSE d + make_interval(days => trunc(n)::int) END $$;
CREATE FUNCTION datediff(p text, a timestamp, b timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE p WHEN 'year' THEN (EXTRACT(YEAR FROM b) - EXTRACT(YEAR FROM a))::int
    WHEN 'quarter' THEN ((EXTRACT(YEAR FROM b) - EXTRACT(YEAR FROM a)) * 4 + EXTRACT(QUARTER FROM b) - EXTRACT(QUARTER FROM a))::int
    WHEN 'month' THEN ((EXTRACT(YEAR FROM b) - EXTRACT(YEAR FROM a)) * 12 + EXTRACT(MONTH FROM b) - EXTRACT(MONTH FROM a))::int
    WHEN 'week' THEN ((date_trunc('week', b + interval '1 day')::date - date_trunc('week', a + interval '1 day')::date) / 7)::int
    WHEN 'hour' THEN (EXTRACT(EPOCH FROM date_trunc('hour', b) - date_trunc('hour', a)) / 3600)::int
    WHEN 'minute' THEN (EXTRACT(EPOCH FROM date_trunc('minute', b) - date_trunc('minute', a)) / 60)::int
    WHEN 'second' THEN EXTRACT(EPOCH FROM date_trunc('second', b) - date_trunc('second', a))::int
    ELSE (b::date - a::date) END $$;
CREATE FUNCTION datepart(p text, d timestamp) RETURNS integer LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE p WHEN 'dow' THEN EXTRACT(DOW FROM d)::int + 1 WHEN 'millisecond' THEN (EXTRACT(MILLISECONDS FROM d)::int % 1000)
    ELSE date_part(p, d)::int END $$;
CREATE FUNCTION datename(p text, d timestamp) RETURNS text LANGUAGE sql IMMUTABLE AS $$
  SELECT CASE p WHEN 'month' THEN to_char(d, 'FMMonth') WHEN 'dow' THEN to_char(d, 'FMDay') ELSE datepart(p, d)::text END $$;
CREATE FUNCTION len(text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT length(rtrim($1))';
CREATE FUNCTION charindex(text, text) RETURNS integer LANGUAGE sql IMMUTABLE AS 'SELECT strpos($2, $1)';
CREATE FUNCTION charindex(text, text, integer) RETURNS integer LANGUAGE sql IMMUTABLE AS
  'SELECT CASE WHEN strpos(substr($2, greatest($3, 1)), $1) = 0 THEN 0 ELSE strpos(substr($2, greatest($3, 1)), $1) + greatest($3, 1) - 1 END';
CREATE FUNCTION isnumeric(text) RETURNS integer LANGUAGE sql IMMUTABLE AS $$SELECT CASE WHEN $1 ~ '^\s*[-+]?([0-9]+\.?[0-9]*|\.[0-9]+)\s*$' THEN 1 ELSE 0 END$$;
CREATE FUNCTION space(integer) RETURNS text LANGUAGE sql IMMUTABLE AS $$SELECT repeat(' ', $1)$$;
CREATE FUNCTION round(double precision, integer) RETURNS double precision LANGUAGE sql IMMUTABLE AS 'SELECT round($1::numeric, $2)::double precision';
CREATE FUNCTION eomonth(timestamp) RETURNS date LANGUAGE sql IMMUTABLE AS $$SELECT (date_trunc('month', $1) + interval '1 month - 1 day')::date$$;
CREATE FUNCTION newid() RETURNS uuid LANGUAGE sql AS 'SELECT gen_random_uuid()';
CREATE FUNCTION scope_identity() RETURNS numeric LANGUAGE plpgsql AS 'BEGIN RETURN lastval(); EXCEPTION WHEN others THEN RETURN NULL; END';
"
End Module
