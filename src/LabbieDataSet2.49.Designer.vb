Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CubeBathTempsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckerNull()
            Me(Me.tableCubeBathTemps.CheckerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CubeHumidityRow
        Inherits Global.System.Data.DataRow
        
        Private tableCubeHumidity As CubeHumidityDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCubeHumidity = CType(Me.Table,CubeHumidityDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HumID() As Integer
            Get
                Return CType(Me(Me.tableCubeHumidity.HumIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCubeHumidity.HumIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeHumidity.SerialNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNo' in table 'CubeHumidity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeHumidity.SerialNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeHumidity.DateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateTime' in table 'CubeHumidity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeHumidity.DateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chamber() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubeHumidity.ChamberColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chamber' in table 'CubeHumidity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeHumidity.ChamberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Humidity() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubeHumidity.HumidityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Humidity' in table 'CubeHumidity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeHumidity.HumidityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Checker() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeHumidity.CheckerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Checker' in table 'CubeHumidity' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeHumidity.CheckerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNoNull() As Boolean
            Return Me.IsNull(Me.tableCubeHumidity.SerialNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNoNull()
            Me(Me.tableCubeHumidity.SerialNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableCubeHumidity.DateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimeNull()
            Me(Me.tableCubeHumidity.DateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChamberNull() As Boolean
            Return Me.IsNull(Me.tableCubeHumidity.ChamberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChamberNull()
            Me(Me.tableCubeHumidity.ChamberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHumidityNull() As Boolean
            Return Me.IsNull(Me.tableCubeHumidity.HumidityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHumidityNull()
            Me(Me.tableCubeHumidity.HumidityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckerNull() As Boolean
            Return Me.IsNull(Me.tableCubeHumidity.CheckerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckerNull()
            Me(Me.tableCubeHumidity.CheckerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CubePressChecksRow
        Inherits Global.System.Data.DataRow
        
        Private tableCubePressChecks As CubePressChecksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCubePressChecks = CType(Me.Table,CubePressChecksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckID() As Integer
            Get
                Return CType(Me(Me.tableCubePressChecks.CheckIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCubePressChecks.CheckIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.DateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateTime' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.DateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.SerialNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNo' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.SerialNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_100' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_200() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_200Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_200' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_300() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_300Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_300' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_300Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_400() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_400Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_400' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_400Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_500() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_500Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_500' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_600() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_600Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_600' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_600Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_700() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_700Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_700' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_700Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_800() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_800Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_800' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_800Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_900() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_900Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_900' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_900Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_1000() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_1000Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_1000' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_1000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_1100() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_1100Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_1100' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_1100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Checker() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.CheckerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Checker' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.CheckerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_1200() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_1200Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_1200' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_1200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_1300() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_1300Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_1300' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_1300Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_1400() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_1400Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_1400' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_1400Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_1500() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_1500Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_1500' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_1500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_1600() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_1600Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_1600' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_1600Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_1700() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_1700Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_1700' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_1700Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press_1800() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubePressChecks.Press_1800Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press_1800' in table 'CubePressChecks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubePressChecks.Press_1800Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateTimeNull() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.DateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateTimeNull()
            Me(Me.tableCubePressChecks.DateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNoNull() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.SerialNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNoNull()
            Me(Me.tableCubePressChecks.SerialNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_100Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_100Null()
            Me(Me.tableCubePressChecks.Press_100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_200Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_200Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_200Null()
            Me(Me.tableCubePressChecks.Press_200Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_300Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_300Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_300Null()
            Me(Me.tableCubePressChecks.Press_300Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_400Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_400Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_400Null()
            Me(Me.tableCubePressChecks.Press_400Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_500Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_500Null()
            Me(Me.tableCubePressChecks.Press_500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_600Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_600Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_600Null()
            Me(Me.tableCubePressChecks.Press_600Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_700Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_700Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_700Null()
            Me(Me.tableCubePressChecks.Press_700Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_800Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_800Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_800Null()
            Me(Me.tableCubePressChecks.Press_800Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_900Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_900Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_900Null()
            Me(Me.tableCubePressChecks.Press_900Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_1000Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_1000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_1000Null()
            Me(Me.tableCubePressChecks.Press_1000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_1100Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_1100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_1100Null()
            Me(Me.tableCubePressChecks.Press_1100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckerNull() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.CheckerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckerNull()
            Me(Me.tableCubePressChecks.CheckerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_1200Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_1200Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_1200Null()
            Me(Me.tableCubePressChecks.Press_1200Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_1300Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_1300Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_1300Null()
            Me(Me.tableCubePressChecks.Press_1300Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_1400Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_1400Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_1400Null()
            Me(Me.tableCubePressChecks.Press_1400Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_1500Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_1500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_1500Null()
            Me(Me.tableCubePressChecks.Press_1500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_1600Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_1600Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_1600Null()
            Me(Me.tableCubePressChecks.Press_1600Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_1700Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_1700Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_1700Null()
            Me(Me.tableCubePressChecks.Press_1700Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPress_1800Null() As Boolean
            Return Me.IsNull(Me.tableCubePressChecks.Press_1800Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPress_1800Null()
            Me(Me.tableCubePressChecks.Press_1800Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CubesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCubes As CubesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCubes = CType(Me.Table,CubesDataTable)
        End Sub
        
    End Class
    
End Class
