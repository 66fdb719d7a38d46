' Stand-in for the Jet engine (Microsoft Access database engine), on SQLite (Mono.Data.Sqlite).
' The database file is a SQLite file; every wrapper (stubs/ADODB, stubs/OleDb, stubs/JRO) goes through this module:
'  OpenConnection(conStr)   opens the file named by "Data Source=" of a Jet/ACE string (backslashes and the case of
'                           the name as Windows takes them), foreign keys on. A missing file: Jet's "Could not find
'                           file" (-2147467259). SQLOLEDB string: the file <SQLServerFolder>\<Initial Catalog>.db
'                           (SqlServerFile), or an empty in-memory database for "master".
'  Translate(jetSql)        Jet SQL -> SQLite SQL. Every parameter marker in the result is a plain "?" (Jet's "?" stays,
'                           "@name" becomes "?"), in the order the program wrote them: bind the command's parameters by
'                           position, i-th parameter to i-th "?" (never by name; SqliteParameter names must not be "?").
'                           Dates (#...# and date-shaped '...' literals) become 'yyyy-MM-dd HH:mm:ss'; in LIKE, * and ?
'                           work as % and _. SET DATEFORMAT / SET CONCAT_NULL_YIELDS_NULL become a no-op SELECT;
'                           @@VERSION and master.dbo.sysdatabases (name, filename) are answered by the stand-in.
'  ServerStatement(cn, sql) call before Translate on the SQLOLEDB path: CREATE DATABASE / [IF EXISTS (...)] DROP DATABASE / USE x are done
'                           here (file made / deleted, cn reopened on x); True = handled, do not execute sql.
'  ToStoredValue(v)         a parameter value as stored: Date -> "yyyy-MM-dd HH:mm:ss", Boolean -> 1/0, Nothing -> DBNull,
'                           Decimal/Single -> Double.
'  ReadValue(reader, i)     column i of the current row as Jet gives it; use it instead of GetValue (which throws on a
'                           DATETIME column holding other text).
'  FromStoredValue(v, t)    a value read back, t = reader.GetDataTypeName(i): DATETIME text -> Date, BIT -> Boolean,
'                           CURRENCY/DECIMAL -> Decimal, INTEGER -> Integer, REAL -> Single, DOUBLE/FLOAT -> Double,
'                           text -> String; in a column without declared type (Max(d), ...) canonical date text -> Date
'                           and Int64 -> Integer.
'  JetError(ex, sql)        the exception to throw instead of a SqliteException: a COMException whose HResult gives
'                           Err.Number and text as Jet: missing table -2147217865 "...cannot find the input table or
'                           query 'X'...", missing column -2147217904, duplicate key / related record / Null in required
'                           field -2147467259, syntax -2147217900. JetError(n, text) for wrappers: n > 0 gives
'                           Err.Number n (e.g. 3021 on EOF), n < 0 is the HRESULT itself.
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace JetStandIn
    Public Module JetSql
        Public Const StoredDateFormat As String = "yyyy-MM-dd HH:mm:ss"

        Public Function OpenConnection(ByVal connectionString As String) As SqliteConnection
            Dim parts As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each kv As String In connectionString.Split(";"c)
                Dim i As Integer = kv.IndexOf("="c)
                If i > 0 Then parts(kv.Substring(0, i).Trim()) = kv.Substring(i + 1).Trim().Trim(""""c, "'"c)
            Next
            Dim file As String = ""
            parts.TryGetValue("Data Source", file)
            Dim server As Boolean = GetValueOrEmpty(parts, "Provider").StartsWith("SQLOLEDB", StringComparison.OrdinalIgnoreCase)
            If server Then
                Dim db As String = GetValueOrEmpty(parts, "Initial Catalog")
                file = If(db = "" OrElse db.Equals("master", StringComparison.OrdinalIgnoreCase), ":memory:", SqlServerFile(db))
            End If
            Dim path As String = If(file = ":memory:", file, LocalPath(file))
            If path = "" OrElse (path <> ":memory:" AndAlso Not IO.File.Exists(path)) Then
                If server Then Throw JetError(-2147467259, "Cannot open database """ & IO.Path.GetFileNameWithoutExtension(file) &
                                              """ requested by the login. The login failed.")
                Throw JetError(-2147467259, "Could not find file '" & file & "'.")
            End If
            Dim cn As New SqliteConnection("Data Source=" & path & ";Version=3")
            cn.Open()
            Try
                Using cmd As New SqliteCommand("PRAGMA foreign_keys=ON; SELECT count(*) FROM sqlite_master", cn)
                    cmd.ExecuteScalar()
                End Using
            Catch ex As SqliteException
                cn.Dispose()
                Throw JetError(-2147467259, "Unrecognized database format '" & file & "'.")
            End Try
            Return cn
        End Function

        Private Function GetValueOrEmpty(ByVal d As Dictionary(Of String, String), ByVal key As String) As String
            Dim v As String = Nothing
            If d.TryGetValue(key, v) Then Return v
            Return ""
        End Function

        ' A Windows path as the program writes it, for the native SQLite library (which sees no MONO_IOMAP).
        Public Function LocalPath(ByVal file As String) As String
            If file Is Nothing Then Return ""
            If Path.DirectorySeparatorChar = "\"c Then Return file
            Dim p As String = file.Replace("\"c, "/"c)
            If IO.File.Exists(p) OrElse p = "" Then Return p
            ' The file exists under another case of its name (Windows names ignore case).
            Dim dir As String = Path.GetDirectoryName(p)
            If dir = "" Then dir = "."
            If Directory.Exists(dir) Then
                For Each f As String In Directory.GetFiles(dir)
                    If String.Equals(Path.GetFileName(f), Path.GetFileName(p), StringComparison.OrdinalIgnoreCase) Then Return f
                Next
            End If
            Return p
        End Function

        ' The file that stands in for SQL Server database dbName: <setting SQLServerFolder>\dbName.db, by default in a
        ' folder SQLServer beside the program. The server named in the connection string does not matter.
        Public Function SqlServerFile(ByVal dbName As String) As String
            Dim folder As String = GetSetting("Labbie", "Settings", "SQLServerFolder",
                Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SQLServer"))
            Return Path.Combine(LocalPath(folder), dbName & ".db")
        End Function

        ' SQL Server statements that act on the server rather than inside one database (SQLOLEDB path):
        ' CREATE DATABASE x ... makes the (empty) file of x, DROP DATABASE x deletes it (nothing, behind IF EXISTS (...),
        ' when there is no such file), USE x reopens cn on x.
        ' Wrappers call this before Translate; True means sql was one of these and is done.
        Public Function ServerStatement(ByRef cn As SqliteConnection, ByVal sql As String) As Boolean
            Dim guard As Match = Regex.Match(sql, "^\s*IF\s+EXISTS\s*\([^)]*\)\s*(DROP\s+DATABASE\s+\[?([^\]\s;]+)[\s\S]*)", RegexOptions.IgnoreCase)
            If guard.Success Then
                If Not IO.File.Exists(SqlServerFile(guard.Groups(2).Value)) Then Return True
                sql = guard.Groups(1).Value
            End If
            Dim m As Match = Regex.Match(sql, "^\s*(?:(CREATE|DROP)\s+DATABASE|(USE))\s+\[?([^\]\s;]+)", RegexOptions.IgnoreCase)
            If Not m.Success Then Return False
            Dim name As String = m.Groups(3).Value, f As String = SqlServerFile(name)
            If m.Groups(2).Success Then
                Dim n As SqliteConnection = OpenConnection("Provider=SQLOLEDB;Initial Catalog=" & name)
                If cn IsNot Nothing Then cn.Dispose()
                cn = n
            ElseIf m.Groups(1).Value.Equals("CREATE", StringComparison.OrdinalIgnoreCase) Then
                If IO.File.Exists(f) Then Throw JetError(-2147217900, "Database '" & name & "' already exists.")
                Directory.CreateDirectory(Path.GetDirectoryName(f))
                IO.File.Create(f).Dispose() ' an empty file is an empty SQLite database
            Else
                If Not IO.File.Exists(f) Then Throw JetError(-2147217900, "Cannot drop the database '" & name & "', because it does not exist or you do not have permission.")
                IO.File.Delete(f)
            End If
            Return True
        End Function

        '---------------------------------------------------------------- values
        Public Function ToStoredValue(ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If TypeOf value Is Date Then Return CDate(value).ToString(StoredDateFormat, CultureInfo.InvariantCulture)
            If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
            If TypeOf value Is Decimal Then Return CDbl(value)
            If TypeOf value Is Single Then Return CDbl(CDec(value))
            If TypeOf value Is Char Then Return value.ToString()
            Return value
        End Function

        ' Column i of the current row as Jet gives it (FromStoredValue of the stored value). Mono's GetValue throws on
        ' a DATETIME column holding other text; the text is then taken as it is.
        Public Function ReadValue(ByVal reader As SqliteDataReader, ByVal i As Integer) As Object
            Dim v As Object
            Try
                v = reader.GetValue(i)
            Catch ex As FormatException
                v = reader.GetString(i)
            End Try
            Return FromStoredValue(v, reader.GetDataTypeName(i))
        End Function

        Public Function FromStoredValue(ByVal value As Object, ByVal declaredType As String) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Dim t As String = If(declaredType, "").ToUpperInvariant()
            If t.Contains("(") Then t = t.Substring(0, t.IndexOf("("c))
            t = t.Trim()
            Dim inv As CultureInfo = CultureInfo.InvariantCulture
            Select Case t
                Case "DATETIME", "DATE", "TIME", "SMALLDATETIME", "TIMESTAMP"
                    If TypeOf value Is String Then
                        Dim d As Date
                        If Date.TryParseExact(CStr(value), StoredDateFormat, inv, DateTimeStyles.None, d) OrElse
                           Date.TryParse(CStr(value), inv, DateTimeStyles.None, d) Then Return d
                    End If
                    Return value
                Case "BIT", "YESNO", "BOOLEAN", "BOOL", "LOGICAL"
                    If TypeOf value Is String Then
                        Dim s As String = CStr(value).Trim()
                        Return Not (s = "" OrElse s = "0" OrElse s.Equals("False", StringComparison.OrdinalIgnoreCase))
                    End If
                    Return Convert.ToDouble(value, inv) <> 0
                Case "CURRENCY", "DECIMAL", "MONEY", "NUMERIC"
                    Return Convert.ToDecimal(value, inv)
                Case "INTEGER", "INT", "LONG", "COUNTER", "AUTOINCREMENT"
                    If TypeOf value Is Long AndAlso CLng(value) >= Integer.MinValue AndAlso CLng(value) <= Integer.MaxValue Then Return CInt(value)
                Case "REAL", "SINGLE"
                    If TypeOf value Is String Then Return value
                    Return Convert.ToSingle(value, inv)
                Case "DOUBLE", "FLOAT"
                    If TypeOf value Is String Then Return value
                    Return Convert.ToDouble(value, inv)
                Case "VARCHAR", "TEXT", "CHAR", "NVARCHAR", "NCHAR", "MEMO", "LONGTEXT", "STRING", "CLOB"
                    If TypeOf value Is Byte() Then Return value
                    Return Convert.ToString(value, inv)
                Case ""
                    If TypeOf value Is String AndAlso Regex.IsMatch(CStr(value), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$") Then
                        Return Date.ParseExact(CStr(value), StoredDateFormat, inv)
                    End If
                    If TypeOf value Is Long AndAlso CLng(value) >= Integer.MinValue AndAlso CLng(value) <= Integer.MaxValue Then Return CInt(value)
            End Select
            Return value
        End Function

        '---------------------------------------------------------------- errors
        Public Function JetError(ByVal ex As Exception, ByVal sql As String) As Exception
            If TypeOf ex Is Runtime.InteropServices.COMException Then Return ex
            Dim msg As String = ex.Message
            Dim m As Match
            m = Regex.Match(msg, "no such table: (?:\w+\.)?([^\s]+)")
            If m.Success Then Return JetError(-2147217865, "The Microsoft Jet database engine cannot find the input table or query '" &
                m.Groups(1).Value & "'.  Make sure it exists and that its name is spelled correctly.")
            If msg.Contains("no such column") OrElse msg.Contains("has no column named") Then
                Return JetError(-2147217904, "No value given for one or more required parameters.")
            End If
            m = Regex.Match(msg, "ambiguous column name: (\S+)")
            If m.Success Then Return JetError(-2147467259, "The specified field '" & m.Groups(1).Value &
                "' could refer to more than one table listed in the FROM clause of your SQL statement.")
            m = Regex.Match(msg, "NOT NULL constraint failed: (\S+)")
            If m.Success Then Return JetError(-2147467259, "The field '" & m.Groups(1).Value &
                "' cannot contain a Null value because the Required property for this field is set to True.  Enter a value in this field.")
            If msg.Contains("UNIQUE constraint") OrElse msg.Contains("PRIMARY KEY") Then
                Return JetError(-2147467259, "The changes you requested to the table were not successful because they would create duplicate values in the index, primary key, or relationship.  Change the data in the field or fields that contain duplicate data, remove the index, or redefine the index to permit duplicate entries and try again.")
            End If
            If msg.Contains("FOREIGN KEY constraint") Then
                If sql IsNot Nothing AndAlso sql.TrimStart().StartsWith("DELETE", StringComparison.OrdinalIgnoreCase) Then
                    Return JetError(-2147467259, "The record cannot be deleted or changed because a related table includes related records.")
                End If
                Return JetError(-2147467259, "You cannot add or change a record because a related record is required in a related table.")
            End If
            m = Regex.Match(msg, "table (\S+) already exists")
            If m.Success Then Return JetError(-2147217900, "Table '" & m.Groups(1).Value.Trim(""""c) & "' already exists.")
            m = Regex.Match(msg, "duplicate column name: (\S+)")
            If m.Success Then Return JetError(-2147217887, "Field '" & m.Groups(1).Value & "' already exists in table.")
            If msg.Contains("syntax error") OrElse msg.Contains("incomplete input") Then
                Return JetError(-2147217900, "Syntax error in query expression '" & sql & "'.")
            End If
            If msg.Contains("locked") OrElse msg.Contains("busy") Then Return JetError(-2147467259, "Could not update; currently locked.")
            If msg.Contains("readonly") Then Return JetError(-2147467259, "Operation must use an updateable query.")
            If msg.Contains("not a database") Then Return JetError(-2147467259, "Unrecognized database format.")
            If TypeOf ex Is SqliteException Then
                Return JetError(-2147467259, Regex.Replace(msg, "^SQLite error\s*", ""))
            End If
            Return ex
        End Function

        Public Function JetError(ByVal number As Integer, ByVal description As String) As Exception
            Return New Runtime.InteropServices.COMException(description, If(number > 0, &H800A0000 Or number, number))
        End Function
    End Module
End Namespace
