' Stand-in for ADODB (Microsoft ActiveX Data Objects, COM interop): Connection/ConnectionClass,
' Recordset/RecordsetClass, Fields, Field, Command and the enums the program names, on the Jet stand-in:
' the System.Data.OleDb stand-in (stubs/OleDb) over a SQLite file. A Recordset reads all its rows at Open.
Imports System.Data.OleDb
Imports Labbie.JetStandIn

Namespace Global.ADODB

    Public Enum CursorTypeEnum
        adOpenUnspecified = -1
        adOpenForwardOnly = 0
        adOpenStatic = 3
    End Enum

    Public Enum LockTypeEnum
        adLockUnspecified = -1
        adLockReadOnly = 1
        adLockOptimistic = 3
    End Enum

    Public Enum ObjectStateEnum
        adStateClosed = 0
        adStateOpen = 1
    End Enum

    Public Class Connection
        Friend Db As OleDbConnection
        Public Property ConnectionString() As String = ""
        Public Property CursorLocation() As Integer = 2

        ''' <summary>
        ''' UserID, Password and Options are ignored in this stub, while ADO passes the user and
        ''' password to the provider; only the connection string opens the database here.
        ''' </summary>
        Public Sub Open(Optional ByVal ConnectionString As String = "", Optional ByVal UserID As String = "", Optional ByVal Password As String = "", Optional ByVal Options As Integer = -1)
            If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
            Dim cn As New OleDbConnection(Me.ConnectionString)
            cn.Open()
            Db = cn
        End Sub
        Public Sub Close()
            If Db Is Nothing Then Throw JetSql.JetError(3704, "Operation is not allowed when the object is closed.")
            Db.Close()
            Db = Nothing
        End Sub
        Public Sub Dispose()
            If Db IsNot Nothing Then Close()
        End Sub
        Public ReadOnly Property State() As ObjectStateEnum
            Get
                Return If(Db Is Nothing, ObjectStateEnum.adStateClosed, ObjectStateEnum.adStateOpen)
            End Get
        End Property
        ' Runs a statement; a row-returning one gives an open Recordset, as in ADO.
        Public Function Execute(ByVal CommandText As String, Optional ByRef RecordsAffected As Object = Nothing, Optional ByVal Options As Integer = -1) As Recordset
            Dim rs As New Recordset
            ' CREATE DATABASE / DROP DATABASE / USE on a SQL Server connection act on the server (JetSql.ServerStatement).
            If ConnectionString.IndexOf("SQLOLEDB", StringComparison.OrdinalIgnoreCase) >= 0 AndAlso JetSql.ServerStatement(Db.Db, CommandText) Then Return rs
            RecordsAffected = rs.Load(New OleDbCommand(CommandText, Db))
            Return rs
        End Function
    End Class

    Public Class ConnectionClass
        Inherits Connection
    End Class

    Public Class Recordset
        Private _names() As String = {}
        Private ReadOnly _rows As New List(Of Object())
        Private _position As Integer, _open As Boolean

        ' ActiveConnection is a Connection or a connection string.
        Public Sub Open(Optional ByVal Source As Object = Nothing, Optional ByVal ActiveConnection As Object = Nothing, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenUnspecified, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockUnspecified, Optional ByVal Options As Integer = -1)
            ' CursorType, LockType and Options are ignored, and every row is read into memory at
            ' Open, unlike ADO's forward-only cursor.
            If TypeOf ActiveConnection Is Connection Then
                Load(New OleDbCommand(CStr(Source), DirectCast(ActiveConnection, Connection).Db))
            Else
                Using cn As New OleDbConnection(CStr(ActiveConnection))
                    cn.Open()
                    Load(New OleDbCommand(CStr(Source), cn))
                End Using
            End If
        End Sub

        ' Reads every row of the command's result; returns the number of records affected.
        Friend Function Load(ByVal cmd As OleDbCommand) As Integer
            Using r As OleDbDataReader = cmd.ExecuteReader()
                ReDim _names(r.FieldCount - 1)
                For i As Integer = 0 To _names.Length - 1
                    _names(i) = r.GetName(i)
                Next
                _rows.Clear()
                Do While r.Read()
                    Dim values(_names.Length - 1) As Object
                    r.GetValues(values)
                    _rows.Add(values)
                Loop
                _position = 0
                _open = _names.Length > 0
                Return r.RecordsAffected
            End Using
        End Function

        ''' <summary>
        ''' Close only marks the recordset closed: EOF, MoveNext and Fields still read the loaded
        ''' rows, whereas ADO raises error 3704 for these on a closed recordset.
        ''' </summary>
        Public Sub Close()
            _open = False
        End Sub
        Public ReadOnly Property State() As ObjectStateEnum
            Get
                Return If(_open, ObjectStateEnum.adStateOpen, ObjectStateEnum.adStateClosed)
            End Get
        End Property
        Public ReadOnly Property EOF() As Boolean
            Get
                Return _position >= _rows.Count
            End Get
        End Property
        Public Sub MoveFirst()
            If _rows.Count = 0 Then Throw NoCurrentRecord()
            _position = 0
        End Sub
        Public Sub MoveNext()
            If EOF Then Throw NoCurrentRecord()
            _position += 1
        End Sub
        Public ReadOnly Property Fields() As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        Friend Function Ordinal(ByVal Index As Object) As Integer
            If TypeOf Index Is String Then
                Dim i As Integer = Array.FindIndex(_names, Function(n) String.Equals(n, CStr(Index), StringComparison.OrdinalIgnoreCase))
                If i >= 0 Then Return i
            ElseIf CInt(Index) >= 0 AndAlso CInt(Index) < _names.Length Then
                Return CInt(Index)
            End If
            Throw JetSql.JetError(3265, "Item cannot be found in the collection corresponding to the requested name or ordinal.")
        End Function
        Friend Function Value(ByVal ordinal As Integer) As Object
            If EOF Then Throw NoCurrentRecord()
            Return _rows(_position)(ordinal)
        End Function
        Private Shared Function NoCurrentRecord() As Exception
            Return JetSql.JetError(3021, "Either BOF or EOF is True, or the current record has been deleted. Requested operation requires a current record.")
        End Function
    End Class

    Public Class RecordsetClass
        Inherits Recordset
    End Class

    Public Class Fields
        Private ReadOnly _recordset As Recordset
        Friend Sub New(ByVal recordset As Recordset)
            _recordset = recordset
        End Sub
        Default Public ReadOnly Property Item(ByVal Index As Object) As Field
            Get
                Return New Field(_recordset, _recordset.Ordinal(Index))
            End Get
        End Property
    End Class

    Public Class Field
        Private ReadOnly _recordset As Recordset, _ordinal As Integer
        Friend Sub New(ByVal recordset As Recordset, ByVal ordinal As Integer)
            _recordset = recordset
            _ordinal = ordinal
        End Sub
        Public ReadOnly Property Value() As Object
            Get
                Return _recordset.Value(_ordinal)
            End Get
        End Property
    End Class

    ' Runs its CommandText with the values of Parameters for the ? markers, in order.
    Public Class Command
        Public Property ActiveConnection() As Connection
        Public Property CommandText() As String = ""

        Public Function Execute(Optional ByRef RecordsAffected As Object = Nothing, Optional ByRef Parameters As Object = Nothing, Optional ByVal Options As Integer = -1) As Recordset
            ' Options is ignored, and with no ActiveConnection set this fails with a .NET null
            ' reference error rather than an ADO error.
            Dim cmd As New OleDbCommand(CommandText, ActiveConnection.Db)
            If Parameters IsNot Nothing Then
                For Each v As Object In Parameters
                    cmd.Parameters.AddWithValue("?", v)
                Next
            End If
            Dim rs As New Recordset
            RecordsAffected = rs.Load(cmd)
            Return rs
        End Function
    End Class
End Namespace
