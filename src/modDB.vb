''' <summary>
''' Lookups on the global connection Ad. Each runs the caller's SQL and reads the first field of
''' the first row (ListValues: of every row). Errors of the SQL reach the caller, as Jet raised them.
''' </summary>
Module modDB

    Friend Function OpenRs(ByVal SQL As String) As ADODB.Recordset
        OpenRs = New ADODB.Recordset
        OpenRs.Open(SQL, Ad, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
    End Function

    ''' <summary>The first value, or Nothing when there is no row.</summary>
    Private Function FirstValue(ByVal SQL As String) As Object
        Dim Rs As ADODB.Recordset = OpenRs(SQL)
        FirstValue = Nothing
        If Not Rs.EOF Then FirstValue = Rs.Fields(0).Value
        Rs.Close()
    End Function

    ''' <summary>The first value as text; "" for no row or Null.</summary>
    Public Function LookupString(ByVal SQL As String) As String
        Dim V As Object = FirstValue(SQL)
        If V Is Nothing OrElse IsDBNull(V) Then Return ""
        Return CStr(V)
    End Function

    ''' <summary>The first value as a whole number; Default for no row or Null.</summary>
    Public Function LookupInt(ByVal SQL As String, Optional ByVal [Default] As Integer = 0) As Integer
        Dim V As Object = FirstValue(SQL)
        If V Is Nothing OrElse IsDBNull(V) Then Return [Default]
        Return CInt(V)
    End Function

    ''' <summary>The first value as a number; Default for no row or Null.</summary>
    Public Function LookupValue(ByVal SQL As String, Optional ByVal [Default] As Double = 0) As Double
        Dim V As Object = FirstValue(SQL)
        If V Is Nothing OrElse IsDBNull(V) Then Return [Default]
        Return NoNull(V)
    End Function

    ''' <summary>The first value as a date; Nothing (1 Jan 0001) for no row or Null.</summary>
    Public Function LookupDate(ByVal SQL As String) As Date
        Dim V As Object = FirstValue(SQL)
        If V Is Nothing OrElse IsDBNull(V) Then Return Nothing
        Return CDate(V)
    End Function

    ''' <summary>The first field of every row, joined with ","; Null gives an empty item.</summary>
    Public Function ListValues(ByVal SQL As String) As String
        Return String.Join(",", ColumnValues(SQL))
    End Function

    ''' <summary>The first field of every row as text.</summary>
    Friend Function ColumnValues(ByVal SQL As String) As List(Of String)
        Dim Rs As ADODB.Recordset = OpenRs(SQL)
        ColumnValues = New List(Of String)
        Do While Not Rs.EOF
            ColumnValues.Add(NoNullStr(Rs.Fields(0).Value))
            Rs.MoveNext()
        Loop
        Rs.Close()
    End Function

    ''' <summary>
    ''' The first field of every row of a query whose ? markers take Args in order (on the
    ''' database of ConStr).
    ''' </summary>
    Friend Function QueryColumn(ByVal SQL As String, ByVal ParamArray Args() As Object) As List(Of Object)
        QueryColumn = New List(Of Object)
        Using Cn As New OleDb.OleDbConnection(ConStr)
            Cn.Open()
            Using Cmd As New OleDb.OleDbCommand(SQL, Cn)
                For n As Integer = 0 To Args.Length - 1
                    Cmd.Parameters.AddWithValue("@p" & n, Args(n))
                Next
                Using Rd As OleDb.OleDbDataReader = Cmd.ExecuteReader()
                    Do While Rd.Read()
                        QueryColumn.Add(Rd.GetValue(0))
                    Loop
                End Using
            End Using
        End Using
    End Function

    ''' <summary>A date as a Jet literal: #yyyy-mm-dd# (with time: hh:nn:ss); Hashes 0 quotes it instead.</summary>
    Public Function EngDate(ByVal Dt As Date, ByVal WithTime As Integer, ByVal Hashes As Integer) As String
        Dim Delim As String = IIf(Hashes, "#", "'")
        Return Delim & Dt.ToString(IIf(WithTime, "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd"), Globalization.CultureInfo.InvariantCulture) & Delim
    End Function

    ''' <summary>Doubles single quotes so that the text can stand inside '...' in SQL.</summary>
    Public Function SQLQuotes(ByVal Text As String) As String
        Return Replace(Text & "", "'", "''")
    End Function

    ''' <summary>Null (or Nothing) as 0, a number (or Yes/No as -1/0) as itself, text by Val.</summary>
    Public Function NoNull(ByVal Value As Object) As Double
        If Value Is Nothing OrElse IsDBNull(Value) Then Return 0
        If TypeOf Value Is String Then Return Val(Value)
        Return CDbl(Value)
    End Function

    ''' <summary>Null (or Nothing) as the given text, anything else as its text.</summary>
    Public Function NoNullStr(ByVal Value As Object, Optional ByVal IfNull As String = "") As String
        If Value Is Nothing OrElse IsDBNull(Value) Then Return IfNull
        Return CStr(Value)
    End Function

    ''' <summary>
    ''' The next free text key built from Start: its first NoOfLetters characters (upper case,
    ''' letters only, padded with 0 as frmClient pads them) followed by a number of NoOfNumbers digits, counted up from 1
    ''' until the table has no such key. E.g. ("Clients", "ClientIX", 5, 3, "Smith &amp; Co") gives
    ''' "SMITH001", or "SMITH002" when that exists.
    ''' </summary>
    Public Function NextKeyIX(ByVal Table As String, ByVal KeyField As String, ByVal NoOfLetters As Integer, _
                              ByVal NoOfNumbers As Integer, ByVal Start As String) As String
        Dim Letters As String = ""
        For Each C As Char In UCase(Start)
            If C >= "A"c And C <= "Z"c Then Letters &= C
        Next
        Letters = Left(Letters & StrDup(NoOfLetters, "0"), NoOfLetters)
        Dim Key As String
        Dim n As Integer = 0
        Do
            n += 1
            Key = Letters & Format(n, StrDup(NoOfNumbers, "0"))
        Loop While LookupString("SELECT [" & KeyField & "] FROM [" & Table & "] WHERE [" & KeyField & "]='" & SQLQuotes(Key) & "'") > ""
        Return Key
    End Function

End Module
