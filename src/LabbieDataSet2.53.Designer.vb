Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryBatchCubes1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabTesterNull()
            Me(Me.tableqryBatchCubes1.LabTesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCubeDateNull() As Boolean
            Return Me.IsNull(Me.tableqryBatchCubes1.CubeDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCubeDateNull()
            Me(Me.tableqryBatchCubes1.CubeDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCubesRows() As CubesRow()
            If (Me.Table.ChildRelations("CubeBatchesCubes1") Is Nothing) Then
                Return New CubesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CubeBatchesCubes1")),CubesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryCubeStrenghRow
        Inherits Global.System.Data.DataRow
        
        Private tableqryCubeStrengh As qryCubeStrenghDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableqryCubeStrengh = CType(Me.Table,qryCubeStrenghDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ProjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReqdMPa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ReqdMPaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqdMPa' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ReqdMPaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supplier' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MadeBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.MadeByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MadeBy' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.MadeByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LabTester() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.LabTesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabTester' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.LabTesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EngSpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.EngSpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngSpec' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.EngSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelivBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.DelivByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelivBy' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.DelivByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SlumpSpec() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.SlumpSpecColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlumpSpec' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.SlumpSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SlumpMeasd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.SlumpMeasdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlumpMeasd' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.SlumpMeasdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Truck() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.TruckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Truck' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.TruckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOnSiteReal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.DateOnSiteRealColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOnSiteReal' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.DateOnSiteRealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCubesWet() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.DateCubesWetColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCubesWet' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.DateCubesWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.BatchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchID' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.BatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ClientRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientRef' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ClientRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.DateCastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCast' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.DateCastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateDone() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.DateDoneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDone' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.DateDoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Days() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.DaysColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Days' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.DaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DayMPa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.DayMPaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayMPa' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.DayMPaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.SizeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mass() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.MassColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mass' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.MassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Load() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.LoadColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Load' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.LoadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Strength() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.StrengthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Strength' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.StrengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.Expr1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.Expr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Press() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.PressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Press' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.PressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Scale() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ScaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scale' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ScaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.CubeIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CubeIX' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.CubeIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Client() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postal1() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.Postal1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postal1' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.Postal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postal2() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.Postal2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postal2' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.Postal2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.PostOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostOffice' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.PostOfficeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.PostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postcode' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.PostcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactName' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefYour() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.RefYourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefYour' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.RefYourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefOur() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.RefOurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefOur' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.RefOurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Printed_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh._Printed_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printed?' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh._Printed_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ProjectNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectNo' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ProjectNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ClientIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientIX' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ClientIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateReported() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.DateReportedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateReported' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.DateReportedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateDue() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.DateDueColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDue' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.DateDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.LogoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
