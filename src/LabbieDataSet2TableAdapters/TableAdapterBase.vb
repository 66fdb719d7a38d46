Imports System.Data.OleDb

Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Builds the commands of a TableAdapter from its DataTable (name, primary key, column types) and the
    '''table's columns in the database's order: a SELECT of the columns, and INSERT, UPDATE and DELETE on
    '''the primary key with ? parameters. With concurrency, UPDATE and DELETE also compare the original
    '''values as the generated adapters do: (key = ?), (YesNo = ?) and ((? = 1 AND c IS NULL) OR (c = ?)),
    '''Memo and OLE columns left out.
    '''</summary>
    Friend Module TableAdapterCommands
        
        ''' <summary>
        ''' Builds "SELECT [a], [b] FROM [Jobs] ORDER BY [k]" for columns a, b and primary key k; a
        ''' table with no primary key gets no ORDER BY, and a key of several columns orders by all
        ''' of them, joined by ", ".
        ''' </summary>
        Friend Function SelectText(ByVal table As Global.System.Data.DataTable, ByVal columns() As String) As String
            Dim keys As String = String.Join(", ", Array.ConvertAll(table.PrimaryKey, Function(k) "[" & k.ColumnName & "]"))
            Return "SELECT [" & String.Join("], [", columns) & "] FROM [" & table.TableName & "]" & If(keys = "", "", " ORDER BY " & keys)
        End Function
        
        ''' <summary>
        ''' The "Table" mapping makes the adapter's Fill and Update work on the DataTable of this
        ''' table's name. OleDb binds ? by position, so each command's parameters are added in the
        ''' order of its ? placeholders: for UPDATE, all SET values first, then the WHERE values.
        ''' </summary>
        Friend Sub BuildCommands(ByVal adapter As OleDbDataAdapter, ByVal table As Global.System.Data.DataTable, ByVal columns() As String, ByVal concurrency As Boolean)
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping("Table", table.TableName)
            adapter.TableMappings.Add(tableMapping)
            adapter.SelectCommand = New OleDbCommand() With {.CommandText = SelectText(table, columns)}
            ' Without a primary key only the SELECT is built.
            If (table.PrimaryKey.Length = 0) Then Return
            Dim ins As New OleDbCommand(), upd As New OleDbCommand(), del As New OleDbCommand()
            Dim sets As New List(Of String), where As New List(Of String)
            ' INSERT and UPDATE each take every column's Current value, in the order of columns.
            For Each name As String In columns
                sets.Add("[" & name & "] = ?")
                AddParameter(ins, table.Columns(name), "", Global.System.Data.DataRowVersion.Current, False)
                AddParameter(upd, table.Columns(name), "", Global.System.Data.DataRowVersion.Current, False)
            Next
            For Each name As String In columns
                Dim col As Global.System.Data.DataColumn = table.Columns(name)
                Dim isKey As Boolean = (Array.IndexOf(table.PrimaryKey, col) >= 0)
                ' Key columns always enter the WHERE; another column enters only with concurrency,
                ' and not when it is binary (OLE) or longer than 255 characters (Memo). With
                ' concurrency False the WHERE is the key alone.
                If (Not isKey) AndAlso ((Not concurrency) OrElse (col.DataType Is GetType(Byte())) OrElse (col.MaxLength > 255)) Then Continue For
                If isKey Then
                    where.Add("([" & name & "] = ?)")
                Else
                    ' A Yes/No field is never Null in the table: a Null original (a new row's) matches either value.
                    where.Add(If(col.DataType Is GetType(Boolean), "((? = 1) OR ([" & name & "] = ?))", "((? = 1 AND [" & name & "] IS NULL) OR ([" & name & "] = ?))"))
                    ' The IsNull_ parameter is added before Original_, matching the first ? of the
                    ' clause; it carries 1 where the original value is Null.
                    AddParameter(upd, col, "IsNull_", Global.System.Data.DataRowVersion.Original, True)
                    AddParameter(del, col, "IsNull_", Global.System.Data.DataRowVersion.Original, True)
                End If
                ' A key column's clause has a single ?, so it takes only this Original_ parameter.
                AddParameter(upd, col, "Original_", Global.System.Data.DataRowVersion.Original, False)
                AddParameter(del, col, "Original_", Global.System.Data.DataRowVersion.Original, False)
            Next
            ' Every listed column is inserted, key columns included.
            ins.CommandText = "INSERT INTO [" & table.TableName & "] ([" & String.Join("], [", columns) & "]) VALUES (" & String.Join(", ", Array.ConvertAll(columns, Function(c) "?")) & ")"
            upd.CommandText = "UPDATE [" & table.TableName & "] SET " & String.Join(", ", sets) & " WHERE (" & String.Join(" AND ", where) & ")"
            del.CommandText = "DELETE FROM [" & table.TableName & "] WHERE (" & String.Join(" AND ", where) & ")"
            adapter.InsertCommand = ins
            adapter.UpdateCommand = upd
            adapter.DeleteCommand = del
        End Sub
        
        ''' <summary>
        ''' Maps the column's type to an OleDb type: strings over 255 characters become
        ''' LongVarWChar, Decimal becomes Currency, and any type not listed (such as Byte()) becomes
        ''' LongVarBinary. The source column and version let the adapter's Update read each value
        ''' from the row.
        ''' </summary>
        Private Sub AddParameter(ByVal cmd As OleDbCommand, ByVal col As Global.System.Data.DataColumn, ByVal prefix As String, ByVal version As Global.System.Data.DataRowVersion, ByVal nullMapping As Boolean)
            Dim dbType As OleDbType
            Select Case Global.System.Type.GetTypeCode(col.DataType)
                Case TypeCode.String : dbType = If(col.MaxLength > 255, OleDbType.LongVarWChar, OleDbType.WChar)
                Case TypeCode.Int32 : dbType = OleDbType.[Integer]
                Case TypeCode.Int16 : dbType = OleDbType.SmallInt
                Case TypeCode.Byte : dbType = OleDbType.UnsignedTinyInt
                Case TypeCode.Single : dbType = OleDbType.[Single]
                Case TypeCode.Double : dbType = OleDbType.[Double]
                Case TypeCode.Decimal : dbType = OleDbType.Currency
                Case TypeCode.DateTime : dbType = OleDbType.[Date]
                Case TypeCode.Boolean : dbType = OleDbType.[Boolean]
                Case Else : dbType = OleDbType.LongVarBinary
            End Select
            ' A null-mapping parameter carries 1 or 0, so it is an Integer whatever the column's
            ' type.
            If nullMapping Then dbType = OleDbType.[Integer]
            cmd.Parameters.Add(New OleDbParameter(prefix & col.ColumnName, dbType, 0, Global.System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), col.ColumnName, version, nullMapping, Nothing))
        End Sub
        
        '''<summary>Runs cmd with its parameters set from values in order: Nothing is DBNull, and an IsNull_ parameter takes 1 or 0 from the value that follows it.</summary>
        Friend Function Execute(ByVal cmd As OleDbCommand, ByVal values() As Object) As Integer
            ' v moves on only past ordinary parameters, so an IsNull_ parameter reads the same
            ' value as the Original_ parameter after it: for parameters IsNull_X, Original_X and
            ' values {Nothing}, IsNull_X gets 1 and Original_X gets DBNull.
            Dim v As Integer = 0
            For Each p As OleDbParameter In cmd.Parameters
                If p.SourceColumnNullMapping Then
                    p.Value = If(values(v) Is Nothing, 1, 0)
                Else
                    p.Value = If(values(v), Global.System.DBNull.Value)
                    v = (v + 1)
                End If
            Next
            ' The connection is opened only when it is not open, and closed afterwards only when
            ' it was closed before, so a connection the caller opened stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = cmd.Connection.State
            If ((cmd.Connection.State And Global.System.Data.ConnectionState.Open) <> Global.System.Data.ConnectionState.Open) Then
                cmd.Connection.Open()
            End If
            Try
                Return cmd.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    cmd.Connection.Close()
                End If
            End Try
        End Function
    End Module
    
    '''<summary>
    '''The connection and commands used to retrieve and save the data of one table (or saved query): the
    '''core that the TableAdapters of LabbieDataSet2 share. The table name, columns and primary key come
    '''from the typed DataTable; except names columns of the DataTable that the database no longer holds.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public MustInherit Class TableAdapterBase(Of T As {Global.System.Data.DataTable, New})
        Inherits Global.System.ComponentModel.Component
        
        Private _adapter As OleDbDataAdapter
        
        Private _connection As OleDbConnection
        
        Private _clearBeforeFill As Boolean = true
        
        Private ReadOnly _except() As String
        
        ''' <summary>
        ''' The names are matched exactly as split, with no trimming: "A, B" leaves out "A" and "
        ''' B", not "B".
        ''' </summary>
        Protected Sub New(Optional ByVal except As String = "")
            MyBase.New
            Me._except = except.Split(","c)
        End Sub
        
        Protected ReadOnly Property Adapter() As OleDbDataAdapter
            Get
                ' The commands are built once, from a new T, without concurrency: UPDATE and
                ' DELETE find a row by its key alone.
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New OleDbDataAdapter()
                    Dim table As New T()
                    Dim columns As New List(Of String)
                    For Each col As Global.System.Data.DataColumn In table.Columns
                        If (Array.IndexOf(Me._except, col.ColumnName) < 0) Then columns.Add(col.ColumnName)
                    Next
                    ' Columns follow the DataTable's order, less the excepted names.
                    BuildCommands(Me._adapter, table, columns.ToArray, false)
                End If
                ' The connection is set again on each access, so a Connection assigned after the
                ' commands were built still reaches them; InsertCommand, UpdateCommand and
                ' DeleteCommand are Nothing for a table with no key.
                For Each cmd As OleDbCommand In New OleDbCommand() {Me._adapter.SelectCommand, Me._adapter.InsertCommand, Me._adapter.UpdateCommand, Me._adapter.DeleteCommand}
                    If (Not (cmd) Is Nothing) Then cmd.Connection = Me.Connection
                Next
                Return Me._adapter
            End Get
        End Property
        
        Friend Property Connection() As OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    ' Made on first use from the program's settings when none was assigned.
                    Me._connection = New OleDbConnection(Global.Labbie.My.MySettings.Default.LabbieConnectionString2)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Public Overridable Function Fill(ByVal dataTable As T) As Integer
            If (Me.ClearBeforeFill = true) Then
                ' With ClearBeforeFill False, the rows read are merged into those already in the
                ' table.
                dataTable.Clear
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
        
        '''<summary>Fills dataTable with the table's columns of the rows that clauses (WHERE ..., ORDER BY ...) choose.</summary>
        Protected Function FillWith(ByVal dataTable As T, ByVal clauses As String) As Integer
            Dim selectCommand As OleDbCommand = Me.Adapter.SelectCommand
            Dim sql As String = selectCommand.CommandText
            ' The key ordering is cut off so that clauses may bring their own ORDER BY after a
            ' WHERE; any text after " ORDER BY " goes with it.
            If sql.Contains(" ORDER BY ") Then sql = sql.Substring(0, sql.IndexOf(" ORDER BY "))
            Me.Adapter.SelectCommand = New OleDbCommand(sql & " " & clauses, Me.Connection)
            Try
                ' Goes through Fill, so ClearBeforeFill holds here too.
                Return Me.Fill(dataTable)
            Finally
                ' The built SELECT comes back even when the fill fails, so later calls of Fill and
                ' GetData read the whole table again.
                Me.Adapter.SelectCommand = selectCommand
            End Try
        End Function
        
        Public Overridable Function GetData() As T
            Dim dataTable As T = New T()
            ' A new table needs no clearing, so the adapter fills it directly.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataTable As T) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataSet As LabbieDataSet2) As Integer
            ' The rows are found in the data set by T's table name, the name the "Table" mapping
            ' points to.
            Return Me.Adapter.Update(dataSet, New T().TableName)
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' A single row goes through the same adapter as an array of one.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
