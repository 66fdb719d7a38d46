Option Strict Off
Option Explicit On


Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryBatchCubes1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr17() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr17' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr18() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr18Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr18' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.CubeIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CubeIX' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.CubeIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.ClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientRef' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.ClientRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.DateCastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCast' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.DateCastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateDue() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.DateDueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDue' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.DateDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateDone() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.DateDoneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDone' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.DateDoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.SizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.DaysColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Condition() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.ConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Condition' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.ConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mass() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.MassColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mass' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.MassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Load() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.LoadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Load' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.LoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DayMPa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.DayMPaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayMPa' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.DayMPaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strength() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.StrengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Strength' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.StrengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FailPattn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.FailPattnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FailPattn' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.FailPattnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Problems() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.ProblemsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Problems' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.ProblemsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.PressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.PressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Scale() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.ScaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scale' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.ScaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabTester() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.LabTesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabTester' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.LabTesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.CubeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CubeDate' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.CubeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchIDNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.BatchIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchIDNull()
            Me(Me.tableqryBatchCubes1.BatchIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.ClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientNull()
            Me(Me.tableqryBatchCubes1.ClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectNoNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.ProjectNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectNoNull()
            Me(Me.tableqryBatchCubes1.ProjectNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchNoNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.BatchNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchNoNull()
            Me(Me.tableqryBatchCubes1.BatchNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientIXNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.ClientIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientIXNull()
            Me(Me.tableqryBatchCubes1.ClientIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReqdMPaNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.ReqdMPaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReqdMPaNull()
            Me(Me.tableqryBatchCubes1.ReqdMPaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableqryBatchCubes1.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr2Null()
            Me(Me.tableqryBatchCubes1.Expr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr3Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr3Null()
            Me(Me.tableqryBatchCubes1.Expr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr4Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr4Null()
            Me(Me.tableqryBatchCubes1.Expr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr5Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr5Null()
            Me(Me.tableqryBatchCubes1.Expr5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr6Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr6Null()
            Me(Me.tableqryBatchCubes1.Expr6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr7Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr7Null()
            Me(Me.tableqryBatchCubes1.Expr7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr8Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr8Null()
            Me(Me.tableqryBatchCubes1.Expr8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr9Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr9Null()
            Me(Me.tableqryBatchCubes1.Expr9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr10Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr10Null()
            Me(Me.tableqryBatchCubes1.Expr10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr11Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr11Null()
            Me(Me.tableqryBatchCubes1.Expr11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr12Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr12Null()
            Me(Me.tableqryBatchCubes1.Expr12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr13Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr13Null()
            Me(Me.tableqryBatchCubes1.Expr13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr14Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr14Null()
            Me(Me.tableqryBatchCubes1.Expr14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr15Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr15Null()
            Me(Me.tableqryBatchCubes1.Expr15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr16Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr16Null()
            Me(Me.tableqryBatchCubes1.Expr16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr17Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr17Null()
            Me(Me.tableqryBatchCubes1.Expr17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr18Null() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.Expr18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr18Null()
            Me(Me.tableqryBatchCubes1.Expr18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCubeIXNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.CubeIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCubeIXNull()
            Me(Me.tableqryBatchCubes1.CubeIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientRefNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.ClientRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientRefNull()
            Me(Me.tableqryBatchCubes1.ClientRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateCastNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.DateCastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateCastNull()
            Me(Me.tableqryBatchCubes1.DateCastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateDueNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.DateDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateDueNull()
            Me(Me.tableqryBatchCubes1.DateDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateDoneNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.DateDoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateDoneNull()
            Me(Me.tableqryBatchCubes1.DateDoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSizeNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSizeNull()
            Me(Me.tableqryBatchCubes1.SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysNull()
            Me(Me.tableqryBatchCubes1.DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConditionNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.ConditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConditionNull()
            Me(Me.tableqryBatchCubes1.ConditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.MassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassNull()
            Me(Me.tableqryBatchCubes1.MassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.LoadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadNull()
            Me(Me.tableqryBatchCubes1.LoadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDayMPaNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.DayMPaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDayMPaNull()
            Me(Me.tableqryBatchCubes1.DayMPaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrengthNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.StrengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrengthNull()
            Me(Me.tableqryBatchCubes1.StrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFailPattnNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.FailPattnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFailPattnNull()
            Me(Me.tableqryBatchCubes1.FailPattnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProblemsNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.ProblemsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProblemsNull()
            Me(Me.tableqryBatchCubes1.ProblemsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.PressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressNull()
            Me(Me.tableqryBatchCubes1.PressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScaleNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.ScaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScaleNull()
            Me(Me.tableqryBatchCubes1.ScaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabTesterNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.LabTesterColumn)
        End Function
        
    End Class
    
End Class
