Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryCubeMonthStatsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mth() As Short
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeMonthStats.MthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mth' in table 'qryCubeMonthStats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeMonthStats.MthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company() As String
            Get
                Return CType(Me(Me.tableqryCubeMonthStats.CompanyColumn),String)
            End Get
            Set
                Me(Me.tableqryCubeMonthStats.CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountCubeIX() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeMonthStats.CountCubeIXColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountCubeIX' in table 'qryCubeMonthStats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeMonthStats.CountCubeIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountDayMPa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeMonthStats.CountDayMPaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountDayMPa' in table 'qryCubeMonthStats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeMonthStats.CountDayMPaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxBatchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeMonthStats.MaxBatchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxBatchID' in table 'qryCubeMonthStats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeMonthStats.MaxBatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDateCast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeMonthStats.MinDateCastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDateCast' in table 'qryCubeMonthStats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeMonthStats.MinDateCastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxDateCast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeMonthStats.MaxDateCastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxDateCast' in table 'qryCubeMonthStats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeMonthStats.MaxDateCastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinDateDone() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeMonthStats.MinDateDoneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinDateDone' in table 'qryCubeMonthStats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeMonthStats.MinDateDoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxDateDone() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeMonthStats.MaxDateDoneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxDateDone' in table 'qryCubeMonthStats' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeMonthStats.MaxDateDoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYrNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeMonthStats.YrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYrNull()
            Me(Me.tableqryCubeMonthStats.YrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMthNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeMonthStats.MthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMthNull()
            Me(Me.tableqryCubeMonthStats.MthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountCubeIXNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeMonthStats.CountCubeIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountCubeIXNull()
            Me(Me.tableqryCubeMonthStats.CountCubeIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountDayMPaNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeMonthStats.CountDayMPaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountDayMPaNull()
            Me(Me.tableqryCubeMonthStats.CountDayMPaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxBatchIDNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeMonthStats.MaxBatchIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxBatchIDNull()
            Me(Me.tableqryCubeMonthStats.MaxBatchIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDateCastNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeMonthStats.MinDateCastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDateCastNull()
            Me(Me.tableqryCubeMonthStats.MinDateCastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxDateCastNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeMonthStats.MaxDateCastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxDateCastNull()
            Me(Me.tableqryCubeMonthStats.MaxDateCastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinDateDoneNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeMonthStats.MinDateDoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinDateDoneNull()
            Me(Me.tableqryCubeMonthStats.MinDateDoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxDateDoneNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeMonthStats.MaxDateDoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxDateDoneNull()
            Me(Me.tableqryCubeMonthStats.MaxDateDoneColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SieveRow
        Inherits Global.System.Data.DataRow
        
        Private tableSieve As SieveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSieve = CType(Me.Table,SieveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableSieve.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableSieve.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableSieve.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableSieve.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSieve.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotMass() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.TotMassColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotMass' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.TotMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret75000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret75000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret75000' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret75000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret63000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret63000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret63000' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret63000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret53000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret53000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret53000' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret53000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret37500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret37500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret37500' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret37500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret26500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret26500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret26500' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret26500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret19000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret19000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret19000' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret19000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret13200() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret13200Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret13200' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret13200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret04750() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret04750Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret04750' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret04750Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret02000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret02000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret02000' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret02000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret00425() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret00425Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret00425' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret00425Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret00075() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Ret00075Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret00075' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Ret00075Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetPan() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.RetPanColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetPan' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.RetPanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass75000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass75000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass75000' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass75000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass63000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass63000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass63000' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass63000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass53000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass53000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass53000' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass53000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass37500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass37500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass37500' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass37500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass26500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass26500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass26500' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass26500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass19000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass19000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass19000' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass19000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass13200() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass13200Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass13200' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass13200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass04750() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass04750Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass04750' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass04750Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass02000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass02000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass02000' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass02000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00425() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass00425Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00425' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass00425Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00075() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.Pass00075Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00075' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.Pass00075Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSieve.GMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GM' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.GMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSieve.MethodColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Graph() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSieve.GraphColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Graph' in table 'Sieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSieve.GraphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_744B70E9_5DD4_45A9")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_744B70E9_5DD4_45A9"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableSieve.PrIXColumn)
        End Function
        
    End Class
    
End Class
