Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceItemsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CastOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCastOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReceivedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceivedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReportedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReportedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OurRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOurRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As InvoiceItemsRow
            Get
                Return CType(Me.Rows(index),InvoiceItemsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInvoiceItemsRow(ByVal row As InvoiceItemsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInvoiceItemsRow( _
                    ByVal parentInvoicesRowByInvoicesInvoiceItems As InvoicesRow,  _
                    ByVal parentQryCubeStrengthSigRowByFK_CubeBatchesInvoiceItems As QryCubeStrengthSigRow,  _
                    ByVal Description As String,  _
                    ByVal Unit As String,  _
                    ByVal Qty As Single,  _
                    ByVal ModifiedBy As String,  _
                    ByVal ModifiedOn As Date,  _
                    ByVal Rate As Decimal,  _
                    ByVal parentPricesRowByFK_InvoiceItemsPrices As PricesRow,  _
                    ByVal CastOn As Date,  _
                    ByVal ReceivedOn As Date,  _
                    ByVal ReportedOn As Date,  _
                    ByVal OurRef As String,  _
                    ByVal parentJobsRowByFK_JobsInvoiceItems As JobsRow) As InvoiceItemsRow
            Dim rowInvoiceItemsRow As InvoiceItemsRow = CType(Me.NewRow,InvoiceItemsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Description, Unit, Qty, ModifiedBy, ModifiedOn, Rate, Nothing, CastOn, ReceivedOn, ReportedOn, OurRef, Nothing}
            If (Not (parentInvoicesRowByInvoicesInvoiceItems) Is Nothing) Then
                columnValuesArray(1) = parentInvoicesRowByInvoicesInvoiceItems(0)
            End If
            If (Not (parentQryCubeStrengthSigRowByFK_CubeBatchesInvoiceItems) Is Nothing) Then
                columnValuesArray(2) = parentQryCubeStrengthSigRowByFK_CubeBatchesInvoiceItems(3)
            End If
            If (Not (parentPricesRowByFK_InvoiceItemsPrices) Is Nothing) Then
                columnValuesArray(9) = parentPricesRowByFK_InvoiceItemsPrices(8)
            End If
            If (Not (parentJobsRowByFK_JobsInvoiceItems) Is Nothing) Then
                columnValuesArray(14) = parentJobsRowByFK_JobsInvoiceItems(0)
            End If
            rowInvoiceItemsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInvoiceItemsRow)
            Return rowInvoiceItemsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByInvID(ByVal InvID As Integer) As InvoiceItemsRow
            Return CType(Me.Rows.Find(New Object() {InvID}),InvoiceItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoiceItemsDataTable = CType(MyBase.Clone,InvoiceItemsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvoiceItemsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnInvID = MyBase.Columns("InvID")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnBatchID = MyBase.Columns("BatchID")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnModifiedBy = MyBase.Columns("ModifiedBy")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnPrIX = MyBase.Columns("PrIX")
            Me.columnCastOn = MyBase.Columns("CastOn")
            Me.columnReceivedOn = MyBase.Columns("ReceivedOn")
            Me.columnReportedOn = MyBase.Columns("ReportedOn")
            Me.columnOurRef = MyBase.Columns("OurRef")
            Me.columnJobID = MyBase.Columns("JobID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnInvID = New Global.System.Data.DataColumn("InvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvID)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnBatchID = New Global.System.Data.DataColumn("BatchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchID)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnModifiedBy = New Global.System.Data.DataColumn("ModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedBy)
            Me.columnModifiedOn = New Global.System.Data.DataColumn("ModifiedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnPrIX = New Global.System.Data.DataColumn("PrIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrIX)
            Me.columnCastOn = New Global.System.Data.DataColumn("CastOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCastOn)
            Me.columnReceivedOn = New Global.System.Data.DataColumn("ReceivedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceivedOn)
            Me.columnReportedOn = New Global.System.Data.DataColumn("ReportedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportedOn)
            Me.columnOurRef = New Global.System.Data.DataColumn("OurRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOurRef)
            Me.columnJobID = New Global.System.Data.DataColumn("JobID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInvID}, true))
            Me.columnInvID.AutoIncrement = true
            Me.columnInvID.AllowDBNull = false
            Me.columnInvID.Unique = true
            Me.columnDescription.MaxLength = 250
            Me.columnUnit.MaxLength = 10
            Me.columnModifiedBy.MaxLength = 24
            Me.columnPrIX.MaxLength = 10
            Me.columnOurRef.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInvoiceItemsRow() As InvoiceItemsRow
            Return CType(Me.NewRow,InvoiceItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvoiceItemsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvoiceItemsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InvoiceItemsRowChangedEvent) Is Nothing) Then
                RaiseEvent InvoiceItemsRowChanged(Me, New InvoiceItemsRowChangeEvent(CType(e.Row,InvoiceItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InvoiceItemsRowChangingEvent) Is Nothing) Then
                RaiseEvent InvoiceItemsRowChanging(Me, New InvoiceItemsRowChangeEvent(CType(e.Row,InvoiceItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InvoiceItemsRowDeletedEvent) Is Nothing) Then
                RaiseEvent InvoiceItemsRowDeleted(Me, New InvoiceItemsRowChangeEvent(CType(e.Row,InvoiceItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InvoiceItemsRowDeletingEvent) Is Nothing) Then
                RaiseEvent InvoiceItemsRowDeleting(Me, New InvoiceItemsRowChangeEvent(CType(e.Row,InvoiceItemsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInvoiceItemsRow(ByVal row As InvoiceItemsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As LabbieDataSet2 = New LabbieDataSet2
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "InvoiceItemsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CubeBatchesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBatchID As Global.System.Data.DataColumn
        
        Private columnClientIX As Global.System.Data.DataColumn
        
        Private columnProjectNo As Global.System.Data.DataColumn
        
        Private columnBatchNo As Global.System.Data.DataColumn
        
        Private columnRefYour As Global.System.Data.DataColumn
        
        Private columnRefOur As Global.System.Data.DataColumn
        
        Private columnDateOnSitePlan As Global.System.Data.DataColumn
        
        Private columnDateCast As Global.System.Data.DataColumn
        
        Private columnDateOnSiteReal As Global.System.Data.DataColumn
        
        Private columnDateGotCubes As Global.System.Data.DataColumn
        
        Private columnDateCubesWet As Global.System.Data.DataColumn
        
        Private columnDateReported As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnReqdMPa As Global.System.Data.DataColumn
        
        Private columnWeather As Global.System.Data.DataColumn
        
        Private columnTemp As Global.System.Data.DataColumn
        
        Private columnSupplier As Global.System.Data.DataColumn
        
        Private columnTruck As Global.System.Data.DataColumn
        
        Private columnWeighBridge As Global.System.Data.DataColumn
        
        Private columnTravelTime As Global.System.Data.DataColumn
        
        Private columnWaitTime As Global.System.Data.DataColumn
        
        Private columnkm As Global.System.Data.DataColumn
        
        Private columnMadeBy As Global.System.Data.DataColumn
        
        Private columnDelivBy As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnEngSpec As Global.System.Data.DataColumn
        
        Private columnSubcont As Global.System.Data.DataColumn
        
        Private _columnSeeTest_ As Global.System.Data.DataColumn
        
        Private _columnSubconOK_ As Global.System.Data.DataColumn
        
        Private _columnResultByFax_ As Global.System.Data.DataColumn
        
        Private _columnResultPickup_ As Global.System.Data.DataColumn
        
        Private _columnResultByEMail_ As Global.System.Data.DataColumn
        
        Private columnSlumpSpec As Global.System.Data.DataColumn
        
        Private columnSlumpMeasd As Global.System.Data.DataColumn
        
        Private _columnChargeable_ As Global.System.Data.DataColumn
        
        Private columnDateSignedOut As Global.System.Data.DataColumn
        
        Private columnSignedOutBy As Global.System.Data.DataColumn
        
        Private columnNoToBill As Global.System.Data.DataColumn
        
        Private columnTestPrice As Global.System.Data.DataColumn
        
        Private columnInvoiceNo As Global.System.Data.DataColumn
        
        Private _columnPrinted_ As Global.System.Data.DataColumn
        
        Private columnBatchDate As Global.System.Data.DataColumn
        
        Private columnApprovingID As Global.System.Data.DataColumn
        
        Private _columnApproved_ As Global.System.Data.DataColumn
        
        Private _columnRejected_ As Global.System.Data.DataColumn
        
        Private columnWhyRejected As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private _columnResultByPost_ As Global.System.Data.DataColumn
        
        Private _columnEMailed_ As Global.System.Data.DataColumn
        
        Private _columnFaxed_ As Global.System.Data.DataColumn
        
        Private _columnPrintedPost_ As Global.System.Data.DataColumn
        
        Private _columnPrintedPickUp_ As Global.System.Data.DataColumn
        
        Private columnLastDays As Global.System.Data.DataColumn
        
        Private columnLastkN As Global.System.Data.DataColumn
        
        Private columnInvNo As Global.System.Data.DataColumn
        
        Private columnCreated As Global.System.Data.DataColumn
        
        Private columnCreatedBy As Global.System.Data.DataColumn
        
        Private columnEdited As Global.System.Data.DataColumn
        
        Private columnEditedBy As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CubeBatches"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatchNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefYourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefYour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefOurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefOur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateOnSitePlanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOnSitePlan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateOnSiteRealColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOnSiteReal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateGotCubesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateGotCubes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCubesWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCubesWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateReportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateReported
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReqdMPaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqdMPa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SupplierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupplier
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TruckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTruck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeighBridgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeighBridge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TravelTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTravelTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WaitTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaitTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MadeByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMadeBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DelivByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelivBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EngSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEngSpec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubcontColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubcont
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _SeeTest_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSeeTest_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _SubconOK_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSubconOK_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ResultByFax_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnResultByFax_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ResultPickup_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnResultPickup_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ResultByEMail_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnResultByEMail_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SlumpSpecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSlumpSpec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SlumpMeasdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSlumpMeasd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Chargeable_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnChargeable_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateSignedOutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateSignedOut
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SignedOutByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignedOutBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoToBillColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoToBill
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Printed_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPrinted_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatchDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApprovingIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovingID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Approved_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnApproved_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Rejected_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnRejected_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WhyRejectedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhyRejected
            End Get
        End Property
        
    End Class
    
End Class
