Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CubeBatchesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ResultByPost_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnResultByPost_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _EMailed_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnEMailed_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Faxed_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnFaxed_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PrintedPost_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPrintedPost_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _PrintedPickUp_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnPrintedPickUp_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastDaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastkNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastkN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreatedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreatedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdited
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditedBy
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CubeBatchesRow
            Get
                Return CType(Me.Rows(index),CubeBatchesRow)
            End Get
        End Property
        
        Public Event CubeBatchesRowChanging As CubeBatchesRowChangeEventHandler
        
        Public Event CubeBatchesRowChanged As CubeBatchesRowChangeEventHandler
        
        Public Event CubeBatchesRowDeleting As CubeBatchesRowChangeEventHandler
        
        Public Event CubeBatchesRowDeleted As CubeBatchesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCubeBatchesRow(ByVal row As CubeBatchesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCubeBatchesRow( _
                    ByVal BatchID As Integer,  _
                    ByVal ClientIX As String,  _
                    ByVal ProjectNo As Integer,  _
                    ByVal BatchNo As Integer,  _
                    ByVal RefYour As String,  _
                    ByVal RefOur As String,  _
                    ByVal DateOnSitePlan As Date,  _
                    ByVal DateCast As Date,  _
                    ByVal DateOnSiteReal As Date,  _
                    ByVal DateGotCubes As Date,  _
                    ByVal DateCubesWet As Date,  _
                    ByVal DateReported As Date,  _
                    ByVal Position As String,  _
                    ByVal ReqdMPa As Double,  _
                    ByVal Weather As String,  _
                    ByVal Temp As Integer,  _
                    ByVal Supplier As String,  _
                    ByVal Truck As String,  _
                    ByVal WeighBridge As String,  _
                    ByVal TravelTime As String,  _
                    ByVal WaitTime As String,  _
                    ByVal km As Short,  _
                    ByVal MadeBy As String,  _
                    ByVal DelivBy As String,  _
                    ByVal Other As String,  _
                    ByVal EngSpec As String,  _
                    ByVal Subcont As String,  _
                    ByVal _SeeTest_ As Boolean,  _
                    ByVal _SubconOK_ As Boolean,  _
                    ByVal _ResultByFax_ As Boolean,  _
                    ByVal _ResultPickup_ As Boolean,  _
                    ByVal _ResultByEMail_ As Boolean,  _
                    ByVal SlumpSpec As Double,  _
                    ByVal SlumpMeasd As Double,  _
                    ByVal _Chargeable_ As Boolean,  _
                    ByVal DateSignedOut As Date,  _
                    ByVal SignedOutBy As String,  _
                    ByVal NoToBill As Integer,  _
                    ByVal TestPrice As Decimal,  _
                    ByVal InvoiceNo As String,  _
                    ByVal _Printed_ As Boolean,  _
                    ByVal BatchDate As Date,  _
                    ByVal ApprovingID As Integer,  _
                    ByVal _Approved_ As Boolean,  _
                    ByVal _Rejected_ As Boolean,  _
                    ByVal WhyRejected As String,  _
                    ByVal Note As String,  _
                    ByVal _ResultByPost_ As Boolean,  _
                    ByVal _EMailed_ As Boolean,  _
                    ByVal _Faxed_ As Boolean,  _
                    ByVal _PrintedPost_ As Boolean,  _
                    ByVal _PrintedPickUp_ As Boolean,  _
                    ByVal LastDays As Integer,  _
                    ByVal LastkN As Single,  _
                    ByVal parentInvoicesRowByInvoicesCubeBatches As InvoicesRow,  _
                    ByVal Created As Date,  _
                    ByVal CreatedBy As String,  _
                    ByVal Edited As Date,  _
                    ByVal EditedBy As String) As CubeBatchesRow
            Dim rowCubeBatchesRow As CubeBatchesRow = CType(Me.NewRow,CubeBatchesRow)
            Dim columnValuesArray() As Object = New Object() {BatchID, ClientIX, ProjectNo, BatchNo, RefYour, RefOur, DateOnSitePlan, DateCast, DateOnSiteReal, DateGotCubes, DateCubesWet, DateReported, Position, ReqdMPa, Weather, Temp, Supplier, Truck, WeighBridge, TravelTime, WaitTime, km, MadeBy, DelivBy, Other, EngSpec, Subcont, _SeeTest_, _SubconOK_, _ResultByFax_, _ResultPickup_, _ResultByEMail_, SlumpSpec, SlumpMeasd, _Chargeable_, DateSignedOut, SignedOutBy, NoToBill, TestPrice, InvoiceNo, _Printed_, BatchDate, ApprovingID, _Approved_, _Rejected_, WhyRejected, Note, _ResultByPost_, _EMailed_, _Faxed_, _PrintedPost_, _PrintedPickUp_, LastDays, LastkN, Nothing, Created, CreatedBy, Edited, EditedBy}
            If (Not (parentInvoicesRowByInvoicesCubeBatches) Is Nothing) Then
                columnValuesArray(54) = parentInvoicesRowByInvoicesCubeBatches(0)
            End If
            rowCubeBatchesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCubeBatchesRow)
            Return rowCubeBatchesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBatchID(ByVal BatchID As Integer) As CubeBatchesRow
            Return CType(Me.Rows.Find(New Object() {BatchID}),CubeBatchesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CubeBatchesDataTable = CType(MyBase.Clone,CubeBatchesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CubeBatchesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBatchID = MyBase.Columns("BatchID")
            Me.columnClientIX = MyBase.Columns("ClientIX")
            Me.columnProjectNo = MyBase.Columns("ProjectNo")
            Me.columnBatchNo = MyBase.Columns("BatchNo")
            Me.columnRefYour = MyBase.Columns("RefYour")
            Me.columnRefOur = MyBase.Columns("RefOur")
            Me.columnDateOnSitePlan = MyBase.Columns("DateOnSitePlan")
            Me.columnDateCast = MyBase.Columns("DateCast")
            Me.columnDateOnSiteReal = MyBase.Columns("DateOnSiteReal")
            Me.columnDateGotCubes = MyBase.Columns("DateGotCubes")
            Me.columnDateCubesWet = MyBase.Columns("DateCubesWet")
            Me.columnDateReported = MyBase.Columns("DateReported")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnReqdMPa = MyBase.Columns("ReqdMPa")
            Me.columnWeather = MyBase.Columns("Weather")
            Me.columnTemp = MyBase.Columns("Temp")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me.columnTruck = MyBase.Columns("Truck")
            Me.columnWeighBridge = MyBase.Columns("WeighBridge")
            Me.columnTravelTime = MyBase.Columns("TravelTime")
            Me.columnWaitTime = MyBase.Columns("WaitTime")
            Me.columnkm = MyBase.Columns("km")
            Me.columnMadeBy = MyBase.Columns("MadeBy")
            Me.columnDelivBy = MyBase.Columns("DelivBy")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnEngSpec = MyBase.Columns("EngSpec")
            Me.columnSubcont = MyBase.Columns("Subcont")
            Me._columnSeeTest_ = MyBase.Columns("SeeTest?")
            Me._columnSubconOK_ = MyBase.Columns("SubconOK?")
            Me._columnResultByFax_ = MyBase.Columns("ResultByFax?")
            Me._columnResultPickup_ = MyBase.Columns("ResultPickup?")
            Me._columnResultByEMail_ = MyBase.Columns("ResultByEMail?")
            Me.columnSlumpSpec = MyBase.Columns("SlumpSpec")
            Me.columnSlumpMeasd = MyBase.Columns("SlumpMeasd")
            Me._columnChargeable_ = MyBase.Columns("Chargeable?")
            Me.columnDateSignedOut = MyBase.Columns("DateSignedOut")
            Me.columnSignedOutBy = MyBase.Columns("SignedOutBy")
            Me.columnNoToBill = MyBase.Columns("NoToBill")
            Me.columnTestPrice = MyBase.Columns("TestPrice")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me._columnPrinted_ = MyBase.Columns("Printed?")
            Me.columnBatchDate = MyBase.Columns("BatchDate")
            Me.columnApprovingID = MyBase.Columns("ApprovingID")
            Me._columnApproved_ = MyBase.Columns("Approved?")
            Me._columnRejected_ = MyBase.Columns("Rejected?")
            Me.columnWhyRejected = MyBase.Columns("WhyRejected")
            Me.columnNote = MyBase.Columns("Note")
            Me._columnResultByPost_ = MyBase.Columns("ResultByPost?")
            Me._columnEMailed_ = MyBase.Columns("EMailed?")
            Me._columnFaxed_ = MyBase.Columns("Faxed?")
            Me._columnPrintedPost_ = MyBase.Columns("PrintedPost?")
            Me._columnPrintedPickUp_ = MyBase.Columns("PrintedPickUp?")
            Me.columnLastDays = MyBase.Columns("LastDays")
            Me.columnLastkN = MyBase.Columns("LastkN")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnEdited = MyBase.Columns("Edited")
            Me.columnEditedBy = MyBase.Columns("EditedBy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBatchID = New Global.System.Data.DataColumn("BatchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchID)
            Me.columnClientIX = New Global.System.Data.DataColumn("ClientIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientIX)
            Me.columnProjectNo = New Global.System.Data.DataColumn("ProjectNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectNo)
            Me.columnBatchNo = New Global.System.Data.DataColumn("BatchNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchNo)
            Me.columnRefYour = New Global.System.Data.DataColumn("RefYour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefYour)
            Me.columnRefOur = New Global.System.Data.DataColumn("RefOur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefOur)
            Me.columnDateOnSitePlan = New Global.System.Data.DataColumn("DateOnSitePlan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOnSitePlan)
            Me.columnDateCast = New Global.System.Data.DataColumn("DateCast", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCast)
            Me.columnDateOnSiteReal = New Global.System.Data.DataColumn("DateOnSiteReal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOnSiteReal)
            Me.columnDateGotCubes = New Global.System.Data.DataColumn("DateGotCubes", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateGotCubes)
            Me.columnDateCubesWet = New Global.System.Data.DataColumn("DateCubesWet", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCubesWet)
            Me.columnDateReported = New Global.System.Data.DataColumn("DateReported", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReported)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnReqdMPa = New Global.System.Data.DataColumn("ReqdMPa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqdMPa)
            Me.columnWeather = New Global.System.Data.DataColumn("Weather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeather)
            Me.columnTemp = New Global.System.Data.DataColumn("Temp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp)
            Me.columnSupplier = New Global.System.Data.DataColumn("Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplier)
            Me.columnTruck = New Global.System.Data.DataColumn("Truck", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruck)
            Me.columnWeighBridge = New Global.System.Data.DataColumn("WeighBridge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeighBridge)
            Me.columnTravelTime = New Global.System.Data.DataColumn("TravelTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTravelTime)
            Me.columnWaitTime = New Global.System.Data.DataColumn("WaitTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaitTime)
            Me.columnkm = New Global.System.Data.DataColumn("km", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkm)
            Me.columnMadeBy = New Global.System.Data.DataColumn("MadeBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMadeBy)
            Me.columnDelivBy = New Global.System.Data.DataColumn("DelivBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelivBy)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnEngSpec = New Global.System.Data.DataColumn("EngSpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngSpec)
            Me.columnSubcont = New Global.System.Data.DataColumn("Subcont", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubcont)
            Me._columnSeeTest_ = New Global.System.Data.DataColumn("SeeTest?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSeeTest_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSeeTest_")
            Me._columnSeeTest_.ExtendedProperties.Add("Generator_UserColumnName", "SeeTest?")
            MyBase.Columns.Add(Me._columnSeeTest_)
            Me._columnSubconOK_ = New Global.System.Data.DataColumn("SubconOK?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSubconOK_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSubconOK_")
            Me._columnSubconOK_.ExtendedProperties.Add("Generator_UserColumnName", "SubconOK?")
            MyBase.Columns.Add(Me._columnSubconOK_)
            Me._columnResultByFax_ = New Global.System.Data.DataColumn("ResultByFax?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultByFax_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultByFax_")
            Me._columnResultByFax_.ExtendedProperties.Add("Generator_UserColumnName", "ResultByFax?")
            MyBase.Columns.Add(Me._columnResultByFax_)
            Me._columnResultPickup_ = New Global.System.Data.DataColumn("ResultPickup?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultPickup_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultPickup_")
            Me._columnResultPickup_.ExtendedProperties.Add("Generator_UserColumnName", "ResultPickup?")
            MyBase.Columns.Add(Me._columnResultPickup_)
            Me._columnResultByEMail_ = New Global.System.Data.DataColumn("ResultByEMail?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultByEMail_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultByEMail_")
            Me._columnResultByEMail_.ExtendedProperties.Add("Generator_UserColumnName", "ResultByEMail?")
            MyBase.Columns.Add(Me._columnResultByEMail_)
            Me.columnSlumpSpec = New Global.System.Data.DataColumn("SlumpSpec", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlumpSpec)
            Me.columnSlumpMeasd = New Global.System.Data.DataColumn("SlumpMeasd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlumpMeasd)
            Me._columnChargeable_ = New Global.System.Data.DataColumn("Chargeable?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnChargeable_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnChargeable_")
            Me._columnChargeable_.ExtendedProperties.Add("Generator_UserColumnName", "Chargeable?")
            MyBase.Columns.Add(Me._columnChargeable_)
            Me.columnDateSignedOut = New Global.System.Data.DataColumn("DateSignedOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSignedOut)
            Me.columnSignedOutBy = New Global.System.Data.DataColumn("SignedOutBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignedOutBy)
            Me.columnNoToBill = New Global.System.Data.DataColumn("NoToBill", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoToBill)
            Me.columnTestPrice = New Global.System.Data.DataColumn("TestPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestPrice)
            Me.columnInvoiceNo = New Global.System.Data.DataColumn("InvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNo)
            Me._columnPrinted_ = New Global.System.Data.DataColumn("Printed?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPrinted_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPrinted_")
            Me._columnPrinted_.ExtendedProperties.Add("Generator_UserColumnName", "Printed?")
            MyBase.Columns.Add(Me._columnPrinted_)
            Me.columnBatchDate = New Global.System.Data.DataColumn("BatchDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchDate)
            Me.columnApprovingID = New Global.System.Data.DataColumn("ApprovingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovingID)
            Me._columnApproved_ = New Global.System.Data.DataColumn("Approved?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnApproved_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnApproved_")
            Me._columnApproved_.ExtendedProperties.Add("Generator_UserColumnName", "Approved?")
            MyBase.Columns.Add(Me._columnApproved_)
            Me._columnRejected_ = New Global.System.Data.DataColumn("Rejected?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRejected_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRejected_")
            Me._columnRejected_.ExtendedProperties.Add("Generator_UserColumnName", "Rejected?")
            MyBase.Columns.Add(Me._columnRejected_)
            Me.columnWhyRejected = New Global.System.Data.DataColumn("WhyRejected", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhyRejected)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me._columnResultByPost_ = New Global.System.Data.DataColumn("ResultByPost?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultByPost_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultByPost_")
            Me._columnResultByPost_.ExtendedProperties.Add("Generator_UserColumnName", "ResultByPost?")
            MyBase.Columns.Add(Me._columnResultByPost_)
            Me._columnEMailed_ = New Global.System.Data.DataColumn("EMailed?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnEMailed_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnEMailed_")
            Me._columnEMailed_.ExtendedProperties.Add("Generator_UserColumnName", "EMailed?")
            MyBase.Columns.Add(Me._columnEMailed_)
            Me._columnFaxed_ = New Global.System.Data.DataColumn("Faxed?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFaxed_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFaxed_")
            Me._columnFaxed_.ExtendedProperties.Add("Generator_UserColumnName", "Faxed?")
            MyBase.Columns.Add(Me._columnFaxed_)
            Me._columnPrintedPost_ = New Global.System.Data.DataColumn("PrintedPost?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPrintedPost_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPrintedPost_")
            Me._columnPrintedPost_.ExtendedProperties.Add("Generator_UserColumnName", "PrintedPost?")
            MyBase.Columns.Add(Me._columnPrintedPost_)
            Me._columnPrintedPickUp_ = New Global.System.Data.DataColumn("PrintedPickUp?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPrintedPickUp_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPrintedPickUp_")
            Me._columnPrintedPickUp_.ExtendedProperties.Add("Generator_UserColumnName", "PrintedPickUp?")
            MyBase.Columns.Add(Me._columnPrintedPickUp_)
            Me.columnLastDays = New Global.System.Data.DataColumn("LastDays", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastDays)
            Me.columnLastkN = New Global.System.Data.DataColumn("LastkN", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastkN)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnCreated = New Global.System.Data.DataColumn("Created", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreated)
            Me.columnCreatedBy = New Global.System.Data.DataColumn("CreatedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatedBy)
            Me.columnEdited = New Global.System.Data.DataColumn("Edited", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdited)
            Me.columnEditedBy = New Global.System.Data.DataColumn("EditedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditedBy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBatchID}, true))
            Me.columnBatchID.AllowDBNull = false
            Me.columnBatchID.Unique = true
            Me.columnClientIX.MaxLength = 8
            Me.columnRefYour.MaxLength = 40
            Me.columnRefOur.MaxLength = 40
            Me.columnPosition.MaxLength = 250
            Me.columnWeather.MaxLength = 80
            Me.columnSupplier.MaxLength = 80
            Me.columnTruck.MaxLength = 80
            Me.columnWeighBridge.MaxLength = 80
            Me.columnTravelTime.MaxLength = 5
            Me.columnWaitTime.MaxLength = 5
            Me.columnMadeBy.MaxLength = 80
            Me.columnDelivBy.MaxLength = 80
            Me.columnOther.MaxLength = 80
            Me.columnEngSpec.MaxLength = 80
            Me.columnSubcont.MaxLength = 80
            Me.columnSignedOutBy.MaxLength = 50
            Me.columnInvoiceNo.MaxLength = 20
            Me.columnWhyRejected.MaxLength = 255
            Me.columnNote.MaxLength = 255
            Me.columnCreatedBy.MaxLength = 30
            Me.columnEditedBy.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCubeBatchesRow() As CubeBatchesRow
            Return CType(Me.NewRow,CubeBatchesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CubeBatchesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CubeBatchesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CubeBatchesRowChangedEvent) Is Nothing) Then
                RaiseEvent CubeBatchesRowChanged(Me, New CubeBatchesRowChangeEvent(CType(e.Row,CubeBatchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CubeBatchesRowChangingEvent) Is Nothing) Then
                RaiseEvent CubeBatchesRowChanging(Me, New CubeBatchesRowChangeEvent(CType(e.Row,CubeBatchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CubeBatchesRowDeletedEvent) Is Nothing) Then
                RaiseEvent CubeBatchesRowDeleted(Me, New CubeBatchesRowChangeEvent(CType(e.Row,CubeBatchesRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
