' Stand-in for System.Data.OleDb (OleDbConnection, OleDbCommand, OleDbParameter, OleDbParameterCollection,
' OleDbDataReader, OleDbDataAdapter, OleDbCommandBuilder) with the Jet provider: it works on a SQLite file
' through Mono.Data.Sqlite and the Jet stand-in (stubs/Jet). Declared in source, these classes win over
' Mono's own System.Data.OleDb, which throws NotImplementedException. OleDbType is System.Data's own.
Imports System.Data.Common
Imports Mono.Data.Sqlite
Imports Labbie.JetStandIn

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection
        Private _connectionString As String = ""
        Friend Db As SqliteConnection

        Public Sub New()
        End Sub
        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property
        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return If(Db Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property
        ''' <summary>
        ''' DataSource and Database are always empty here, and ServerVersion is a fixed string even
        ''' while the connection is closed; the real OleDbConnection reads DataSource from the
        ''' connection string and throws InvalidOperationException for ServerVersion on a closed
        ''' connection.
        ''' </summary>
        Public Overrides ReadOnly Property Database() As String = ""
        Public Overrides ReadOnly Property DataSource() As String = ""
        Public Overrides ReadOnly Property ServerVersion() As String = "04.00.0000"

        Public Overrides Sub Open()
            If Db IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Db = JetSql.OpenConnection(_connectionString)
        End Sub
        Public Overrides Sub Close()
            If Db IsNot Nothing Then Db.Dispose()
            Db = Nothing
        End Sub
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub
        ''' <summary>
        ''' Transactions are refused with NotSupportedException in this stub, whereas the real
        ''' OleDbConnection begins a provider transaction on an open connection.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function
        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand
        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub
        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String = ""
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.None
        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property
        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property
        Protected Overrides Property DbTransaction() As DbTransaction
        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property
        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' The SQLite command for this Jet text; the parameters bind by position, whatever their names.
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.Db Is Nothing Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is closed.")
            Dim cmd As New SqliteCommand(JetSql.Translate(CommandText), _connection.Db)
            For Each p As OleDbParameter In _parameters
                cmd.Parameters.Add(New SqliteParameter() With {.Value = JetSql.ToStoredValue(p.Value)})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Try
                Using cmd As SqliteCommand = ToSqlite()
                    Return cmd.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException
                Throw JetSql.JetError(ex, CommandText)
            End Try
        End Function
        Public Overrides Function ExecuteScalar() As Object
            Using r As OleDbDataReader = ExecuteReader()
                If r.Read() Then Return r.GetValue(0)
            End Using
            Return Nothing
        End Function
        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return DirectCast(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim cmd As SqliteCommand = ToSqlite()
            Try
                Return New OleDbDataReader(cmd.ExecuteReader(behavior), cmd)
            Catch ex As SqliteException
                cmd.Dispose()
                Throw JetSql.JetError(ex, CommandText)
            End Try
        End Function
        ''' <summary>
        ''' Prepare and Cancel do nothing in this stub; the real OleDbCommand prepares the statement
        ''' on the provider (throwing when the connection is closed) and tries to cancel a running
        ''' command.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub
        Public Overrides Sub Cancel()
        End Sub
        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub
        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection,
                       ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion,
                       ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = parameterName
            OleDbType = dbType
            Me.Size = size
            Me.SourceColumn = sourceColumn
            Me.Direction = direction
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        ''' <summary>
        ''' OleDbType and DbType are stored separately with fixed defaults and nothing infers them
        ''' from Value; in the real OleDbParameter, setting one updates the other, and both are
        ''' inferred from Value until they are set.
        ''' </summary>
        Public Property OleDbType() As OleDbType = OleDbType.VarWChar
        Public Overrides Property DbType() As DbType = DbType.String
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String = ""
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String = ""
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object
        ''' <summary>
        ''' ResetDbType does nothing here, unlike the real class, which returns the type to the one
        ''' inferred from Value.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection
        Private ReadOnly _items As New List(Of OleDbParameter)

        ''' <summary>
        ''' Both Add overloads accept a parameter that already belongs to another collection; the
        ''' real OleDbParameterCollection throws ArgumentException for that.
        ''' </summary>
        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            _items.Add(value)
            Return value
        End Function
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function
        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(DirectCast(value, OleDbParameter))
            Return _items.Count - 1
        End Function
        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub
        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property
        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items
            End Get
        End Property
        Public Overrides ReadOnly Property IsFixedSize() As Boolean = False
        Public Overrides ReadOnly Property IsReadOnly() As Boolean = False
        Public Overrides ReadOnly Property IsSynchronized() As Boolean = False
        Public Overrides Sub Clear()
            _items.Clear()
        End Sub
        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function
        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function
        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub
        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function
        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function
        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, DirectCast(value, OleDbParameter))
        End Sub
        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(TryCast(value, OleDbParameter))
        End Sub
        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub
        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            ' A name that is not in the collection gives IndexOf -1, so this and the by-name
            ' GetParameter and SetParameter below throw the list's ArgumentOutOfRangeException,
            ' where the real collection throws IndexOutOfRangeException.
            _items.RemoveAt(IndexOf(parameterName))
        End Sub
        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function
        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function
        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = DirectCast(value, OleDbParameter)
        End Sub
        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = DirectCast(value, OleDbParameter)
        End Sub
    End Class

    ' Reads a SQLite result with Jet's values (through JetSql.FromStoredValue) and Jet's names: a column name
    ' that occurs twice in a result is given as Table.Column.
    Public Class OleDbDataReader
        Inherits DbDataReader
        Private ReadOnly _reader As SqliteDataReader, _command As SqliteCommand
        Private _names() As String

        Friend Sub New(ByVal reader As SqliteDataReader, ByVal command As SqliteCommand)
            _reader = reader
            _command = command
            NameColumns()
        End Sub

        Private Sub NameColumns()
            ReDim _names(_reader.FieldCount - 1)
            Dim schema As DataTable = Nothing
            For i As Integer = 0 To _names.Length - 1
                _names(i) = _reader.GetName(i)
            Next
            For i As Integer = 0 To _names.Length - 1
                For j As Integer = 0 To _names.Length - 1
                    If j <> i AndAlso String.Equals(_reader.GetName(i), _reader.GetName(j), StringComparison.OrdinalIgnoreCase) Then
                        If schema Is Nothing Then schema = _reader.GetSchemaTable()
                        _names(i) = schema.Rows(i)("BaseTableName") & "." & _reader.GetName(i)
                        Exit For
                    End If
                Next
            Next
        End Sub

        Public Overrides Function Read() As Boolean
            Try
                Return _reader.Read()
            Catch ex As SqliteException
                Throw JetSql.JetError(ex, _command.CommandText)
            End Try
        End Function
        Public Overrides Function NextResult() As Boolean
            If Not _reader.NextResult() Then Return False
            NameColumns()
            Return True
        End Function
        Public Overrides Sub Close()
            _reader.Close()
            _command.Dispose()
        End Sub
        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            Return JetSql.ReadValue(_reader, ordinal)
        End Function
        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function
        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _names(ordinal)
        End Function
        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Dim i As Integer = Array.FindIndex(_names, Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function
        ' The type of the values GetValue gives; Object for text without a declared type (it may hold dates).
        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Dim t As Type = _reader.GetFieldType(ordinal), declared As String = _reader.GetDataTypeName(ordinal)
            If declared = "" Then Return If(t Is GetType(Long), GetType(Integer), If(t Is GetType(String), GetType(Object), t))
            If t Is GetType(String) OrElse t Is GetType(Date) OrElse t Is GetType(Byte()) Then Return t
            Return JetSql.FromStoredValue(0, declared).GetType()
        End Function
        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _reader.GetDataTypeName(ordinal)
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return _reader.GetSchemaTable()
        End Function
        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _reader.IsDBNull(ordinal)
        End Function
        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return _reader.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return _reader.RecordsAffected
            End Get
        End Property
        Public Overrides ReadOnly Property Depth() As Integer = 0
        Default Public Overloads Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property
        Default Public Overloads Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property
        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return CBool(GetValue(ordinal))
        End Function
        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function
        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _reader.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return CChar(GetValue(ordinal))
        End Function
        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _reader.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return CDate(GetValue(ordinal))
        End Function
        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function
        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function
        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function
        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return DirectCast(GetValue(ordinal), Guid)
        End Function
        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function
        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function
        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
        Friend Event RowUpdating(ByVal sender As Object, ByVal e As RowUpdatingEventArgs)

        Public Sub New()
        End Sub
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub
        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.New(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property
        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property
        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Sub OnRowUpdating(ByVal value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub
    End Class

    ' Builds the INSERT/UPDATE/DELETE commands of an adapter from its SELECT (DbCommandBuilder does the work).
    Public Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            ' Backquote quoting is set up front here; the real OleDbCommandBuilder starts with
            ' empty QuotePrefix and QuoteSuffix.
            QuotePrefix = "`"
            QuoteSuffix = "`"
            DataAdapter = adapter
        End Sub

        ''' <summary>
        ''' Left empty, so generated parameters keep the OleDbParameter defaults; the real
        ''' OleDbCommandBuilder sets each parameter's OleDbType, precision and scale from the schema
        ''' row.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal datarow As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        End Sub
        Protected Overloads Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function
        Protected Overloads Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return parameterName
        End Function
        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "?"
        End Function
        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
            Dim a As OleDbDataAdapter = DirectCast(adapter, OleDbDataAdapter)
            If a Is DataAdapter Then
                RemoveHandler a.RowUpdating, AddressOf OnRowUpdating
            Else
                AddHandler a.RowUpdating, AddressOf OnRowUpdating
            End If
        End Sub
        Private Sub OnRowUpdating(ByVal sender As Object, ByVal e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub
    End Class
End Namespace
