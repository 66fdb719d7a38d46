Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ScaleChecksRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Level_Null()
            Me(Me.tableScaleChecks._Level_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_OK_Null() As Boolean
            Return Me.IsNull(Me.tableScaleChecks._OK_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_OK_Null()
            Me(Me.tableScaleChecks._OK_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckerNull() As Boolean
            Return Me.IsNull(Me.tableScaleChecks.CheckerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckerNull()
            Me(Me.tableScaleChecks.CheckerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UpdatesRow
        Inherits Global.System.Data.DataRow
        
        Private tableUpdates As UpdatesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUpdates = CType(Me.Table,UpdatesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrontEnd() As String
            Get
                Return CType(Me(Me.tableUpdates.FrontEndColumn),String)
            End Get
            Set
                Me(Me.tableUpdates.FrontEndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PC() As String
            Get
                Return CType(Me(Me.tableUpdates.PCColumn),String)
            End Get
            Set
                Me(Me.tableUpdates.PCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.VersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Version' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.VerDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VerDate' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.VerDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Updated() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.UpdatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Updated' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.UpdatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Busy_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUpdates._Busy_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Busy?' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates._Busy_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoggedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.LoggedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoggedOn' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.LoggedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoggedOff() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.LoggedOffColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoggedOff' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.LoggedOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property User() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.UserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'User' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.UserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Groups() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.GroupsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Groups' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.GroupsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PCkey() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.PCkeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PCkey' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.PCkeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unlock() As String
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.UnlockColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unlock' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.UnlockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LicDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.LicDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicDate' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.LicDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUpdates.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'Updates' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUpdates.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersionNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersionNull()
            Me(Me.tableUpdates.VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerDateNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.VerDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVerDateNull()
            Me(Me.tableUpdates.VerDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUpdatedNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.UpdatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUpdatedNull()
            Me(Me.tableUpdates.UpdatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Busy_Null() As Boolean
            Return Me.IsNull(Me.tableUpdates._Busy_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Busy_Null()
            Me(Me.tableUpdates._Busy_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoggedOnNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.LoggedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoggedOnNull()
            Me(Me.tableUpdates.LoggedOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoggedOffNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.LoggedOffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoggedOffNull()
            Me(Me.tableUpdates.LoggedOffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.UserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNull()
            Me(Me.tableUpdates.UserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupsNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.GroupsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupsNull()
            Me(Me.tableUpdates.GroupsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCkeyNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.PCkeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCkeyNull()
            Me(Me.tableUpdates.PCkeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnlockNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.UnlockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnlockNull()
            Me(Me.tableUpdates.UnlockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLicDateNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.LicDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLicDateNull()
            Me(Me.tableUpdates.LicDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tableUpdates.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tableUpdates.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryBatchCubes1Row
        Inherits Global.System.Data.DataRow
        
        Private tableqryBatchCubes1 As qryBatchCubes1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryBatchCubes1 = CType(Me.Table,qryBatchCubes1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.BatchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchID' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.BatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Client() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.ClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.ProjectNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectNo' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.ProjectNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.BatchNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchNo' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.BatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.ClientIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientIX' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.ClientIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReqdMPa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.ReqdMPaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqdMPa' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.ReqdMPaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr3' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr4' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr5' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr6' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr7' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr8() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr8' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr9' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr10' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr11() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr11' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr12() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr12Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr12' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr13() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr13Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr13' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr14() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr14' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr15() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr15' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr16() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryBatchCubes1.Expr16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr16' in table 'qryBatchCubes1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryBatchCubes1.Expr16Column) = value
            End Set
        End Property
        
    End Class
    
End Class
