Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoicesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetProjectPricesRows() As ProjectPricesRow()
            If (Me.Table.ChildRelations("InvoiceProjPrices") Is Nothing) Then
                Return New ProjectPricesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("InvoiceProjPrices")),ProjectPricesRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCubeBatchesRows() As CubeBatchesRow()
            If (Me.Table.ChildRelations("InvoicesCubeBatches") Is Nothing) Then
                Return New CubeBatchesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("InvoicesCubeBatches")),CubeBatchesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InvoiceItemsRow
        Inherits Global.System.Data.DataRow
        
        Private tableInvoiceItems As InvoiceItemsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInvoiceItems = CType(Me.Table,InvoiceItemsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvID() As Integer
            Get
                Return CType(Me(Me.tableInvoiceItems.InvIDColumn),Integer)
            End Get
            Set
                Me(Me.tableInvoiceItems.InvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.InvNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.BatchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchID' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.BatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.UnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.QtyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifiedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.ModifiedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedBy' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.ModifiedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.ModifiedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedOn' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CastOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.CastOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CastOn' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.CastOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReceivedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.ReceivedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceivedOn' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.ReceivedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReportedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.ReportedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportedOn' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.ReportedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OurRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.OurRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OurRef' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.OurRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceItems.JobIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobID' in table 'InvoiceItems' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceItems.JobIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoicesRow() As InvoicesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("InvoicesInvoiceItems")),InvoicesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("InvoicesInvoiceItems"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PricesRow() As PricesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_InvoiceItemsPrices")),PricesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_InvoiceItemsPrices"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property QryCubeStrengthSigRow() As QryCubeStrengthSigRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CubeBatchesInvoiceItems")),QryCubeStrengthSigRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CubeBatchesInvoiceItems"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeBatchesRow() As CubeBatchesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_CubeBatchesInvoiceItems1")),CubeBatchesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_CubeBatchesInvoiceItems1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobsRow() As JobsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_JobsInvoiceItems")),JobsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_JobsInvoiceItems"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qrySoilSummaryRow() As qrySoilSummaryRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{073ACBF7-9BC0-4ED4-9ABB-915AB0246848}")),qrySoilSummaryRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{073ACBF7-9BC0-4ED4-9ABB-915AB0246848}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvNoNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.InvNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvNoNull()
            Me(Me.tableInvoiceItems.InvNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchIDNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.BatchIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchIDNull()
            Me(Me.tableInvoiceItems.BatchIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableInvoiceItems.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.UnitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitNull()
            Me(Me.tableInvoiceItems.UnitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQtyNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.QtyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQtyNull()
            Me(Me.tableInvoiceItems.QtyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifiedByNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.ModifiedByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifiedByNull()
            Me(Me.tableInvoiceItems.ModifiedByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModifiedOnNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.ModifiedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModifiedOnNull()
            Me(Me.tableInvoiceItems.ModifiedOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateNull()
            Me(Me.tableInvoiceItems.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableInvoiceItems.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCastOnNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.CastOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCastOnNull()
            Me(Me.tableInvoiceItems.CastOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceivedOnNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.ReceivedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceivedOnNull()
            Me(Me.tableInvoiceItems.ReceivedOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReportedOnNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.ReportedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReportedOnNull()
            Me(Me.tableInvoiceItems.ReportedOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOurRefNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.OurRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOurRefNull()
            Me(Me.tableInvoiceItems.OurRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobIDNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceItems.JobIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobIDNull()
            Me(Me.tableInvoiceItems.JobIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CubeBatchesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCubeBatches As CubeBatchesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCubeBatches = CType(Me.Table,CubeBatchesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchID() As Integer
            Get
                Return CType(Me(Me.tableCubeBatches.BatchIDColumn),Integer)
            End Get
            Set
                Me(Me.tableCubeBatches.BatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.ClientIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientIX' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.ClientIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.ProjectNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectNo' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.ProjectNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.BatchNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchNo' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.BatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefYour() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.RefYourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefYour' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.RefYourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefOur() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.RefOurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefOur' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.RefOurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOnSitePlan() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.DateOnSitePlanColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOnSitePlan' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.DateOnSitePlanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.DateCastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCast' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.DateCastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateOnSiteReal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.DateOnSiteRealColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOnSiteReal' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.DateOnSiteRealColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateGotCubes() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.DateGotCubesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateGotCubes' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.DateGotCubesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCubesWet() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.DateCubesWetColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCubesWet' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.DateCubesWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateReported() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.DateReportedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateReported' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.DateReportedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReqdMPa() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.ReqdMPaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqdMPa' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.ReqdMPaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weather() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.WeatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weather' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.WeatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Temp() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.TempColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.TempColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
