Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JobsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SignedOutByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignedOutBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagramColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagram
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNo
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As JobsRow
            Get
                Return CType(Me.Rows(index),JobsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddJobsRow(ByVal row As JobsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddJobsRow( _
                    ByVal ClientIX As String,  _
                    ByVal ProjectNo As Integer,  _
                    ByVal JobType As Integer,  _
                    ByVal JobNo As Integer,  _
                    ByVal RefYour As String,  _
                    ByVal RefOur As String,  _
                    ByVal JobDate As Date,  _
                    ByVal DateOnSite As Date,  _
                    ByVal DateGotSamples As Date,  _
                    ByVal DateReported As Date,  _
                    ByVal Position As String,  _
                    ByVal Weather As String,  _
                    ByVal Temp As Integer,  _
                    ByVal km As Integer,  _
                    ByVal SampledBy As String,  _
                    ByVal DeliveredBy As String,  _
                    ByVal Other As String,  _
                    ByVal EngSpec As String,  _
                    ByVal Subcont As String,  _
                    ByVal _SeeTest_ As Boolean,  _
                    ByVal _SubconOK_ As Boolean,  _
                    ByVal _ResultByFax_ As Boolean,  _
                    ByVal _ResultPickup_ As Boolean,  _
                    ByVal _ResultByEMail_ As Boolean,  _
                    ByVal _ResultByPost_ As Boolean,  _
                    ByVal _EMailed_ As Boolean,  _
                    ByVal _Faxed_ As Boolean,  _
                    ByVal _PrintedPost_ As Boolean,  _
                    ByVal _PrintedPickUp_ As Boolean,  _
                    ByVal _Printed_ As Boolean,  _
                    ByVal _Chargeable_ As Boolean,  _
                    ByVal ApprovingID As Integer,  _
                    ByVal _Approved_ As Boolean,  _
                    ByVal _Rejected_ As Boolean,  _
                    ByVal WhyRejected As String,  _
                    ByVal Note As String,  _
                    ByVal DateSignedOut As Date,  _
                    ByVal SignedOutBy As String,  _
                    ByVal Diagram() As Byte,  _
                    ByVal InvoiceNo As String,  _
                    ByVal InvNo As Integer,  _
                    ByVal Created As Date,  _
                    ByVal CreatedBy As String,  _
                    ByVal Edited As Date,  _
                    ByVal EditedBy As String,  _
                    ByVal parentRefNumbersRowByFK_RefID As RefNumbersRow) As JobsRow
            Dim rowJobsRow As JobsRow = CType(Me.NewRow,JobsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ClientIX, ProjectNo, JobType, JobNo, RefYour, RefOur, JobDate, DateOnSite, DateGotSamples, DateReported, Position, Weather, Temp, km, SampledBy, DeliveredBy, Other, EngSpec, Subcont, _SeeTest_, _SubconOK_, _ResultByFax_, _ResultPickup_, _ResultByEMail_, _ResultByPost_, _EMailed_, _Faxed_, _PrintedPost_, _PrintedPickUp_, _Printed_, _Chargeable_, ApprovingID, _Approved_, _Rejected_, WhyRejected, Note, DateSignedOut, SignedOutBy, Diagram, InvoiceNo, InvNo, Created, CreatedBy, Edited, EditedBy, Nothing}
            If (Not (parentRefNumbersRowByFK_RefID) Is Nothing) Then
                columnValuesArray(46) = parentRefNumbersRowByFK_RefID(0)
            End If
            rowJobsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJobsRow)
            Return rowJobsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByJobID(ByVal JobID As Integer) As JobsRow
            Return CType(Me.Rows.Find(New Object() {JobID}),JobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JobsDataTable = CType(MyBase.Clone,JobsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JobsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJobID = MyBase.Columns("JobID")
            Me.columnClientIX = MyBase.Columns("ClientIX")
            Me.columnProjectNo = MyBase.Columns("ProjectNo")
            Me.columnJobType = MyBase.Columns("JobType")
            Me.columnJobNo = MyBase.Columns("JobNo")
            Me.columnRefYour = MyBase.Columns("RefYour")
            Me.columnRefOur = MyBase.Columns("RefOur")
            Me.columnJobDate = MyBase.Columns("JobDate")
            Me.columnDateOnSite = MyBase.Columns("DateOnSite")
            Me.columnDateGotSamples = MyBase.Columns("DateGotSamples")
            Me.columnDateReported = MyBase.Columns("DateReported")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnWeather = MyBase.Columns("Weather")
            Me.columnTemp = MyBase.Columns("Temp")
            Me.columnkm = MyBase.Columns("km")
            Me.columnSampledBy = MyBase.Columns("SampledBy")
            Me.columnDeliveredBy = MyBase.Columns("DeliveredBy")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnEngSpec = MyBase.Columns("EngSpec")
            Me.columnSubcont = MyBase.Columns("Subcont")
            Me._columnSeeTest_ = MyBase.Columns("SeeTest?")
            Me._columnSubconOK_ = MyBase.Columns("SubconOK?")
            Me._columnResultByFax_ = MyBase.Columns("ResultByFax?")
            Me._columnResultPickup_ = MyBase.Columns("ResultPickup?")
            Me._columnResultByEMail_ = MyBase.Columns("ResultByEMail?")
            Me._columnResultByPost_ = MyBase.Columns("ResultByPost?")
            Me._columnEMailed_ = MyBase.Columns("EMailed?")
            Me._columnFaxed_ = MyBase.Columns("Faxed?")
            Me._columnPrintedPost_ = MyBase.Columns("PrintedPost?")
            Me._columnPrintedPickUp_ = MyBase.Columns("PrintedPickUp?")
            Me._columnPrinted_ = MyBase.Columns("Printed?")
            Me._columnChargeable_ = MyBase.Columns("Chargeable?")
            Me.columnApprovingID = MyBase.Columns("ApprovingID")
            Me._columnApproved_ = MyBase.Columns("Approved?")
            Me._columnRejected_ = MyBase.Columns("Rejected?")
            Me.columnWhyRejected = MyBase.Columns("WhyRejected")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnDateSignedOut = MyBase.Columns("DateSignedOut")
            Me.columnSignedOutBy = MyBase.Columns("SignedOutBy")
            Me.columnDiagram = MyBase.Columns("Diagram")
            Me.columnInvoiceNo = MyBase.Columns("InvoiceNo")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnCreated = MyBase.Columns("Created")
            Me.columnCreatedBy = MyBase.Columns("CreatedBy")
            Me.columnEdited = MyBase.Columns("Edited")
            Me.columnEditedBy = MyBase.Columns("EditedBy")
            Me.columnRefID = MyBase.Columns("RefID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJobID = New Global.System.Data.DataColumn("JobID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobID)
            Me.columnClientIX = New Global.System.Data.DataColumn("ClientIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientIX)
            Me.columnProjectNo = New Global.System.Data.DataColumn("ProjectNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectNo)
            Me.columnJobType = New Global.System.Data.DataColumn("JobType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobType)
            Me.columnJobNo = New Global.System.Data.DataColumn("JobNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNo)
            Me.columnRefYour = New Global.System.Data.DataColumn("RefYour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefYour)
            Me.columnRefOur = New Global.System.Data.DataColumn("RefOur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefOur)
            Me.columnJobDate = New Global.System.Data.DataColumn("JobDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobDate)
            Me.columnDateOnSite = New Global.System.Data.DataColumn("DateOnSite", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOnSite)
            Me.columnDateGotSamples = New Global.System.Data.DataColumn("DateGotSamples", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateGotSamples)
            Me.columnDateReported = New Global.System.Data.DataColumn("DateReported", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReported)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnWeather = New Global.System.Data.DataColumn("Weather", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeather)
            Me.columnTemp = New Global.System.Data.DataColumn("Temp", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp)
            Me.columnkm = New Global.System.Data.DataColumn("km", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkm)
            Me.columnSampledBy = New Global.System.Data.DataColumn("SampledBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampledBy)
            Me.columnDeliveredBy = New Global.System.Data.DataColumn("DeliveredBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveredBy)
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
            Me._columnPrinted_ = New Global.System.Data.DataColumn("Printed?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPrinted_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPrinted_")
            Me._columnPrinted_.ExtendedProperties.Add("Generator_UserColumnName", "Printed?")
            MyBase.Columns.Add(Me._columnPrinted_)
            Me._columnChargeable_ = New Global.System.Data.DataColumn("Chargeable?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnChargeable_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnChargeable_")
            Me._columnChargeable_.ExtendedProperties.Add("Generator_UserColumnName", "Chargeable?")
            MyBase.Columns.Add(Me._columnChargeable_)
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
            Me.columnDateSignedOut = New Global.System.Data.DataColumn("DateSignedOut", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSignedOut)
            Me.columnSignedOutBy = New Global.System.Data.DataColumn("SignedOutBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignedOutBy)
            Me.columnDiagram = New Global.System.Data.DataColumn("Diagram", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagram)
            Me.columnInvoiceNo = New Global.System.Data.DataColumn("InvoiceNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNo)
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
            Me.columnRefID = New Global.System.Data.DataColumn("RefID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnJobID}, true))
            Me.columnJobID.AutoIncrement = true
            Me.columnJobID.AllowDBNull = false
            Me.columnJobID.Unique = true
            Me.columnClientIX.MaxLength = 8
            Me.columnRefYour.MaxLength = 40
            Me.columnRefOur.MaxLength = 40
            Me.columnPosition.MaxLength = 250
            Me.columnWeather.MaxLength = 80
            Me.columnSampledBy.MaxLength = 80
            Me.columnDeliveredBy.MaxLength = 80
            Me.columnOther.MaxLength = 80
            Me.columnEngSpec.MaxLength = 80
            Me.columnSubcont.MaxLength = 80
            Me.columnWhyRejected.MaxLength = 255
            Me.columnNote.MaxLength = 255
            Me.columnSignedOutBy.MaxLength = 50
            Me.columnInvoiceNo.MaxLength = 20
            Me.columnCreatedBy.MaxLength = 30
            Me.columnEditedBy.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewJobsRow() As JobsRow
            Return CType(Me.NewRow,JobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JobsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JobsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JobsRowChanged(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JobsRowChanging(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JobsRowDeleted(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JobsRowDeleting(Me, New JobsRowChangeEvent(CType(e.Row,JobsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveJobsRow(ByVal row As JobsRow)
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
            attribute2.FixedValue = "JobsDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SampleTestsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SampleTests"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
