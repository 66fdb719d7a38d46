Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CubesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeIX() As String
            Get
                Return CType(Me(Me.tableCubes.CubeIXColumn),String)
            End Get
            Set
                Me(Me.tableCubes.CubeIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCubes.BatchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchID' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.BatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubes.ClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientRef' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.ClientRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubes.DateCastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCast' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.DateCastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateDue() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubes.DateDueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDue' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.DateDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateDone() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubes.DateDoneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDone' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.DateDoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubes.SizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubes.DaysColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Condition() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubes.ConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Condition' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.ConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mass() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubes.MassColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mass' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.MassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Load() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubes.LoadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Load' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.LoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DayMPa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubes.DayMPaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayMPa' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.DayMPaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strength() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubes.StrengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Strength' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.StrengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FailPattn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCubes.FailPattnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FailPattn' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.FailPattnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Problems() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubes.ProblemsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Problems' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.ProblemsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubes.PressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.PressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Scale() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubes.ScaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scale' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.ScaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabTester() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubes.LabTesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabTester' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.LabTesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubes.CubeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CubeDate' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.CubeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubes.Size2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size2' in table 'Cubes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubes.Size2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qryBatchCubes1Row() As qryBatchCubes1Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CubeBatchesCubes1")),qryBatchCubes1Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CubeBatchesCubes1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QryCubeStrengthSigRow() As QryCubeStrengthSigRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CubeBatchesCubes4")),QryCubeStrengthSigRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CubeBatchesCubes4"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeBatchesRow() As CubeBatchesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CubeBatchesCubes")),CubeBatchesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CubeBatchesCubes"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchIDNull() As Boolean
            Return Me.IsNull(Me.tableCubes.BatchIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchIDNull()
            Me(Me.tableCubes.BatchIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientRefNull() As Boolean
            Return Me.IsNull(Me.tableCubes.ClientRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientRefNull()
            Me(Me.tableCubes.ClientRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateCastNull() As Boolean
            Return Me.IsNull(Me.tableCubes.DateCastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateCastNull()
            Me(Me.tableCubes.DateCastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateDueNull() As Boolean
            Return Me.IsNull(Me.tableCubes.DateDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateDueNull()
            Me(Me.tableCubes.DateDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateDoneNull() As Boolean
            Return Me.IsNull(Me.tableCubes.DateDoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateDoneNull()
            Me(Me.tableCubes.DateDoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSizeNull() As Boolean
            Return Me.IsNull(Me.tableCubes.SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSizeNull()
            Me(Me.tableCubes.SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysNull() As Boolean
            Return Me.IsNull(Me.tableCubes.DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysNull()
            Me(Me.tableCubes.DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConditionNull() As Boolean
            Return Me.IsNull(Me.tableCubes.ConditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConditionNull()
            Me(Me.tableCubes.ConditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassNull() As Boolean
            Return Me.IsNull(Me.tableCubes.MassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassNull()
            Me(Me.tableCubes.MassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadNull() As Boolean
            Return Me.IsNull(Me.tableCubes.LoadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadNull()
            Me(Me.tableCubes.LoadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDayMPaNull() As Boolean
            Return Me.IsNull(Me.tableCubes.DayMPaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDayMPaNull()
            Me(Me.tableCubes.DayMPaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrengthNull() As Boolean
            Return Me.IsNull(Me.tableCubes.StrengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrengthNull()
            Me(Me.tableCubes.StrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFailPattnNull() As Boolean
            Return Me.IsNull(Me.tableCubes.FailPattnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFailPattnNull()
            Me(Me.tableCubes.FailPattnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProblemsNull() As Boolean
            Return Me.IsNull(Me.tableCubes.ProblemsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProblemsNull()
            Me(Me.tableCubes.ProblemsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressNull() As Boolean
            Return Me.IsNull(Me.tableCubes.PressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressNull()
            Me(Me.tableCubes.PressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScaleNull() As Boolean
            Return Me.IsNull(Me.tableCubes.ScaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScaleNull()
            Me(Me.tableCubes.ScaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabTesterNull() As Boolean
            Return Me.IsNull(Me.tableCubes.LabTesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabTesterNull()
            Me(Me.tableCubes.LabTesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCubeDateNull() As Boolean
            Return Me.IsNull(Me.tableCubes.CubeDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCubeDateNull()
            Me(Me.tableCubes.CubeDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSize2Null() As Boolean
            Return Me.IsNull(Me.tableCubes.Size2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSize2Null()
            Me(Me.tableCubes.Size2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ScaleChecksRow
        Inherits Global.System.Data.DataRow
        
        Private tableScaleChecks As ScaleChecksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableScaleChecks = CType(Me.Table,ScaleChecksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckID() As Integer
            Get
                Return CType(Me(Me.tableScaleChecks.CheckIDColumn),Integer)
            End Get
            Set
                Me(Me.tableScaleChecks.CheckIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableScaleChecks.DateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateTime' in table 'ScaleChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleChecks.DateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableScaleChecks.SerialNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNo' in table 'ScaleChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleChecks.SerialNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeightANo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableScaleChecks.WeightANoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightANo' in table 'ScaleChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleChecks.WeightANoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeightBNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableScaleChecks.WeightBNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightBNo' in table 'ScaleChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleChecks.WeightBNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeightA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableScaleChecks.WeightAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightA' in table 'ScaleChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleChecks.WeightAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeightB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableScaleChecks.WeightBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightB' in table 'ScaleChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleChecks.WeightBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Level_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScaleChecks._Level_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Level?' in table 'ScaleChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleChecks._Level_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _OK_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableScaleChecks._OK_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OK?' in table 'ScaleChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleChecks._OK_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Checker() As String
            Get
                Try 
                    Return CType(Me(Me.tableScaleChecks.CheckerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Checker' in table 'ScaleChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableScaleChecks.CheckerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableScaleChecks.DateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimeNull()
            Me(Me.tableScaleChecks.DateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNoNull() As Boolean
            Return Me.IsNull(Me.tableScaleChecks.SerialNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNoNull()
            Me(Me.tableScaleChecks.SerialNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightANoNull() As Boolean
            Return Me.IsNull(Me.tableScaleChecks.WeightANoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightANoNull()
            Me(Me.tableScaleChecks.WeightANoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightBNoNull() As Boolean
            Return Me.IsNull(Me.tableScaleChecks.WeightBNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightBNoNull()
            Me(Me.tableScaleChecks.WeightBNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightANull() As Boolean
            Return Me.IsNull(Me.tableScaleChecks.WeightAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightANull()
            Me(Me.tableScaleChecks.WeightAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightBNull() As Boolean
            Return Me.IsNull(Me.tableScaleChecks.WeightBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightBNull()
            Me(Me.tableScaleChecks.WeightBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Level_Null() As Boolean
            Return Me.IsNull(Me.tableScaleChecks._Level_Column)
        End Function
        
    End Class
    
End Class
