Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProjectsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNameNull() As Boolean
            Return Me.IsNull(Me.tableProjects.ContactNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNameNull()
            Me(Me.tableProjects.ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactTelNull() As Boolean
            Return Me.IsNull(Me.tableProjects.ContactTelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactTelNull()
            Me(Me.tableProjects.ContactTelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactCellNull() As Boolean
            Return Me.IsNull(Me.tableProjects.ContactCellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactCellNull()
            Me(Me.tableProjects.ContactCellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysical1Null() As Boolean
            Return Me.IsNull(Me.tableProjects.Physical1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysical1Null()
            Me(Me.tableProjects.Physical1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysical2Null() As Boolean
            Return Me.IsNull(Me.tableProjects.Physical2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysical2Null()
            Me(Me.tableProjects.Physical2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysical3Null() As Boolean
            Return Me.IsNull(Me.tableProjects.Physical3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysical3Null()
            Me(Me.tableProjects.Physical3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tableProjects.PhysicalCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicalCityNull()
            Me(Me.tableProjects.PhysicalCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrderMethodNull() As Boolean
            Return Me.IsNull(Me.tableProjects.OrderMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOrderMethodNull()
            Me(Me.tableProjects.OrderMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayMethodNull() As Boolean
            Return Me.IsNull(Me.tableProjects.PayMethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayMethodNull()
            Me(Me.tableProjects.PayMethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStoreMthsNull() As Boolean
            Return Me.IsNull(Me.tableProjects.StoreMthsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStoreMthsNull()
            Me(Me.tableProjects.StoreMthsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Active_Null() As Boolean
            Return Me.IsNull(Me.tableProjects._Active_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Active_Null()
            Me(Me.tableProjects._Active_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectRefNull() As Boolean
            Return Me.IsNull(Me.tableProjects.ProjectRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectRefNull()
            Me(Me.tableProjects.ProjectRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectDateNull() As Boolean
            Return Me.IsNull(Me.tableProjects.ProjectDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectDateNull()
            Me(Me.tableProjects.ProjectDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ResultByEmail_Null() As Boolean
            Return Me.IsNull(Me.tableProjects._ResultByEmail_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ResultByEmail_Null()
            Me(Me.tableProjects._ResultByEmail_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ResultByFax_Null() As Boolean
            Return Me.IsNull(Me.tableProjects._ResultByFax_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ResultByFax_Null()
            Me(Me.tableProjects._ResultByFax_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ResultByPost_Null() As Boolean
            Return Me.IsNull(Me.tableProjects._ResultByPost_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ResultByPost_Null()
            Me(Me.tableProjects._ResultByPost_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ResultByPickUp_Null() As Boolean
            Return Me.IsNull(Me.tableProjects._ResultByPickUp_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ResultByPickUp_Null()
            Me(Me.tableProjects._ResultByPickUp_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableProjects.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableProjects.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableProjects.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableProjects.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProjectPricesRows() As ProjectPricesRow()
            If (Me.Table.ChildRelations("ProjectsClientPrices") Is Nothing) Then
                Return New ProjectPricesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProjectsClientPrices")),ProjectPricesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCubeBatchesRows() As CubeBatchesRow()
            If (Me.Table.ChildRelations("ProjectsCubeBatches") Is Nothing) Then
                Return New CubeBatchesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProjectsCubeBatches")),CubeBatchesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetJobsRows() As JobsRow()
            If (Me.Table.ChildRelations("FK_JobsProjects") Is Nothing) Then
                Return New JobsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_JobsProjects")),JobsRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInvoicesRows() As InvoicesRow()
            If (Me.Table.ChildRelations("ProjectsInvoices") Is Nothing) Then
                Return New InvoicesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("ProjectsInvoices")),InvoicesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QryCubeStrengthSigRow
        Inherits Global.System.Data.DataRow
        
        Private tableQryCubeStrengthSig As QryCubeStrengthSigDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQryCubeStrengthSig = CType(Me.Table,QryCubeStrengthSigDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Signature() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableQryCubeStrengthSig.SignatureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Signature' in table 'QryCubeStrengthSig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCubeStrengthSig.SignatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SignText() As String
            Get
                Try 
                    Return CType(Me(Me.tableQryCubeStrengthSig.SignTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SignText' in table 'QryCubeStrengthSig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCubeStrengthSig.SignTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApprovingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQryCubeStrengthSig.ApprovingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovingID' in table 'QryCubeStrengthSig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCubeStrengthSig.ApprovingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQryCubeStrengthSig.BatchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchID' in table 'QryCubeStrengthSig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQryCubeStrengthSig.BatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSignatureNull() As Boolean
            Return Me.IsNull(Me.tableQryCubeStrengthSig.SignatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSignatureNull()
            Me(Me.tableQryCubeStrengthSig.SignatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSignTextNull() As Boolean
            Return Me.IsNull(Me.tableQryCubeStrengthSig.SignTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSignTextNull()
            Me(Me.tableQryCubeStrengthSig.SignTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApprovingIDNull() As Boolean
            Return Me.IsNull(Me.tableQryCubeStrengthSig.ApprovingIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApprovingIDNull()
            Me(Me.tableQryCubeStrengthSig.ApprovingIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchIDNull() As Boolean
            Return Me.IsNull(Me.tableQryCubeStrengthSig.BatchIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchIDNull()
            Me(Me.tableQryCubeStrengthSig.BatchIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCubesRows() As CubesRow()
            If (Me.Table.ChildRelations("CubeBatchesCubes4") Is Nothing) Then
                Return New CubesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CubeBatchesCubes4")),CubesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetInvoiceItemsRows() As InvoiceItemsRow()
            If (Me.Table.ChildRelations("FK_CubeBatchesInvoiceItems") Is Nothing) Then
                Return New InvoiceItemsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_CubeBatchesInvoiceItems")),InvoiceItemsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class InvoiceRptQryRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoiceRptQry As InvoiceRptQryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoiceRptQry = CType(Me.Table,InvoiceRptQryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Client() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.ClientColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.ClientColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOnSiteReal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.DateOnSiteRealColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOnSiteReal' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.DateOnSiteRealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateGotCubes() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.DateGotCubesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateGotCubes' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.DateGotCubesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCubesWet() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.DateCubesWetColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCubesWet' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.DateCubesWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOnSitePlan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.DateOnSitePlanColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOnSitePlan' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.DateOnSitePlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BiilFor() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.BiilForColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BiilFor' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.BiilForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.ClientIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientIX' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.ClientIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Physical1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.Physical1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physical1' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.Physical1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Physical2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.Physical2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physical2' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.Physical2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Physical3() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.Physical3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physical3' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.Physical3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhysicalCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.PhysicalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalCity' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.PhysicalCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postal1() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.Postal1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postal1' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.Postal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postal2() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.Postal2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postal2' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.Postal2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.PostOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostOffice' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.PostOfficeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cell() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.CellColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.CellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property email() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.emailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'email' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.emailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.InvNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefOur() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.RefOurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefOur' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.RefOurColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
