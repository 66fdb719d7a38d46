Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AsphaltTestsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialMould1Null()
            Me(Me.tableAsphaltTests.SerialMould1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialMould2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialMould2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialMould2Null()
            Me(Me.tableAsphaltTests.SerialMould2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialMould3Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialMould3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialMould3Null()
            Me(Me.tableAsphaltTests.SerialMould3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialMould4Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialMould4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialMould4Null()
            Me(Me.tableAsphaltTests.SerialMould4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialMould5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialMould5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialMould5Null()
            Me(Me.tableAsphaltTests.SerialMould5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialMould6Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialMould6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialMould6Null()
            Me(Me.tableAsphaltTests.SerialMould6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialPressNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialPressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialPressNull()
            Me(Me.tableAsphaltTests.SerialPressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialMarshallNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialMarshallColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialMarshallNull()
            Me(Me.tableAsphaltTests.SerialMarshallColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialITSNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialITSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialITSNull()
            Me(Me.tableAsphaltTests.SerialITSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialBath60Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialBath60Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialBath60Null()
            Me(Me.tableAsphaltTests.SerialBath60Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialBath25Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialBath25Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialBath25Null()
            Me(Me.tableAsphaltTests.SerialBath25Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AsphaltSieveRow
        Inherits Global.System.Data.DataRow
        
        Private tableAsphaltSieve As AsphaltSieveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAsphaltSieve = CType(Me.Table,AsphaltSieveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableAsphaltSieve.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableAsphaltSieve.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SieveSerialNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.SieveSerialNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SieveSerialNo' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.SieveSerialNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotMass() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.TotMassColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotMass' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.TotMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret26500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret26500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret26500' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret26500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret19000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret19000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret19000' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret19000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret13200() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret13200Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret13200' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret13200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret09500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret09500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret09500' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret09500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret06700() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret06700Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret06700' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret06700Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret04750() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret04750Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret04750' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret04750Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret02360() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret02360Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret02360' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret02360Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret01180() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret01180Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret01180' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret01180Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret00600() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret00600Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret00600' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret00600Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret00300() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret00300Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret00300' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret00300Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret00150() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret00150Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret00150' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret00150Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret00075() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Ret00075Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret00075' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Ret00075Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetPan() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.RetPanColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetPan' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.RetPanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass26500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass26500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass26500' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass26500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass19000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass19000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass19000' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass19000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass13200() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass13200Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass13200' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass13200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass09500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass09500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass09500' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass09500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass06700() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass06700Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass06700' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass06700Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass04750() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass04750Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass04750' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass04750Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass02360() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass02360Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass02360' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass02360Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass01180() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass01180Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass01180' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass01180Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00600() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass00600Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00600' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass00600Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00300() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass00300Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00300' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass00300Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00150() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass00150Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00150' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass00150Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00075() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.Pass00075Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00075' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.Pass00075Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltSieve.MethodColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'AsphaltSieve' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltSieve.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_0E65E2E2_2092_4EFB")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_0E65E2E2_2092_4EFB"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableAsphaltSieve.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableAsphaltSieve.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableAsphaltSieve.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSieveSerialNoNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.SieveSerialNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSieveSerialNoNull()
            Me(Me.tableAsphaltSieve.SieveSerialNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotMassNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.TotMassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotMassNull()
            Me(Me.tableAsphaltSieve.TotMassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet26500Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret26500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet26500Null()
            Me(Me.tableAsphaltSieve.Ret26500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet19000Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret19000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet19000Null()
            Me(Me.tableAsphaltSieve.Ret19000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet13200Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret13200Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet13200Null()
            Me(Me.tableAsphaltSieve.Ret13200Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet09500Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltSieve.Ret09500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet09500Null()
            Me(Me.tableAsphaltSieve.Ret09500Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
