Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProjectsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnClientIX As Global.System.Data.DataColumn
        
        Private columnProjectNo As Global.System.Data.DataColumn
        
        Private columnProject As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnDirections As Global.System.Data.DataColumn
        
        Private columnComment As Global.System.Data.DataColumn
        
        Private columnKm As Global.System.Data.DataColumn
        
        Private columnTravelTime As Global.System.Data.DataColumn
        
        Private columnScope As Global.System.Data.DataColumn
        
        Private columnFeedback As Global.System.Data.DataColumn
        
        Private columnContactName As Global.System.Data.DataColumn
        
        Private columnContactTel As Global.System.Data.DataColumn
        
        Private columnContactCell As Global.System.Data.DataColumn
        
        Private columnPhysical1 As Global.System.Data.DataColumn
        
        Private columnPhysical2 As Global.System.Data.DataColumn
        
        Private columnPhysical3 As Global.System.Data.DataColumn
        
        Private columnPhysicalCity As Global.System.Data.DataColumn
        
        Private columnOrderMethod As Global.System.Data.DataColumn
        
        Private columnPayMethod As Global.System.Data.DataColumn
        
        Private columnStoreMths As Global.System.Data.DataColumn
        
        Private _columnActive_ As Global.System.Data.DataColumn
        
        Private columnProjectRef As Global.System.Data.DataColumn
        
        Private columnProjectDate As Global.System.Data.DataColumn
        
        Private _columnResultByEmail_ As Global.System.Data.DataColumn
        
        Private _columnResultByFax_ As Global.System.Data.DataColumn
        
        Private _columnResultByPost_ As Global.System.Data.DataColumn
        
        Private _columnResultByPickUp_ As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Projects"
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
        Public ReadOnly Property ProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DirectionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirections
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TravelTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTravelTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FeedbackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeedback
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactCellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactCell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Physical1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysical1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Physical2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysical2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Physical3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysical3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicalCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OrderMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrderMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayMethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StoreMthsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreMths
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Active_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnActive_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ResultByEmail_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnResultByEmail_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ResultByFax_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnResultByFax_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ResultByPost_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnResultByPost_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _ResultByPickUp_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnResultByPickUp_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectsRow
            Get
                Return CType(Me.Rows(index),ProjectsRow)
            End Get
        End Property
        
        Public Event ProjectsRowChanging As ProjectsRowChangeEventHandler
        
        Public Event ProjectsRowChanged As ProjectsRowChangeEventHandler
        
        Public Event ProjectsRowDeleting As ProjectsRowChangeEventHandler
        
        Public Event ProjectsRowDeleted As ProjectsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProjectsRow(ByVal row As ProjectsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProjectsRow( _
                    ByVal parentClientsRowByClientsProjects As ClientsRow,  _
                    ByVal ProjectNo As Integer,  _
                    ByVal Project As String,  _
                    ByVal Status As String,  _
                    ByVal Directions As String,  _
                    ByVal Comment As String,  _
                    ByVal Km As Integer,  _
                    ByVal TravelTime As String,  _
                    ByVal Scope As String,  _
                    ByVal Feedback As String,  _
                    ByVal ContactName As String,  _
                    ByVal ContactTel As String,  _
                    ByVal ContactCell As String,  _
                    ByVal Physical1 As String,  _
                    ByVal Physical2 As String,  _
                    ByVal Physical3 As String,  _
                    ByVal PhysicalCity As String,  _
                    ByVal OrderMethod As Byte,  _
                    ByVal PayMethod As Byte,  _
                    ByVal StoreMths As Integer,  _
                    ByVal _Active_ As Boolean,  _
                    ByVal ProjectRef As String,  _
                    ByVal ProjectDate As Date,  _
                    ByVal _ResultByEmail_ As Boolean,  _
                    ByVal _ResultByFax_ As Boolean,  _
                    ByVal _ResultByPost_ As Boolean,  _
                    ByVal _ResultByPickUp_ As Boolean,  _
                    ByVal Email As String,  _
                    ByVal Fax As String) As ProjectsRow
            Dim rowProjectsRow As ProjectsRow = CType(Me.NewRow,ProjectsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ProjectNo, Project, Status, Directions, Comment, Km, TravelTime, Scope, Feedback, ContactName, ContactTel, ContactCell, Physical1, Physical2, Physical3, PhysicalCity, OrderMethod, PayMethod, StoreMths, _Active_, ProjectRef, ProjectDate, _ResultByEmail_, _ResultByFax_, _ResultByPost_, _ResultByPickUp_, Email, Fax}
            If (Not (parentClientsRowByClientsProjects) Is Nothing) Then
                columnValuesArray(0) = parentClientsRowByClientsProjects(0)
            End If
            rowProjectsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProjectsRow)
            Return rowProjectsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByClientIXProjectNo(ByVal ClientIX As String, ByVal ProjectNo As Integer) As ProjectsRow
            Return CType(Me.Rows.Find(New Object() {ClientIX, ProjectNo}),ProjectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectsDataTable = CType(MyBase.Clone,ProjectsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProjectsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClientIX = MyBase.Columns("ClientIX")
            Me.columnProjectNo = MyBase.Columns("ProjectNo")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnDirections = MyBase.Columns("Directions")
            Me.columnComment = MyBase.Columns("Comment")
            Me.columnKm = MyBase.Columns("Km")
            Me.columnTravelTime = MyBase.Columns("TravelTime")
            Me.columnScope = MyBase.Columns("Scope")
            Me.columnFeedback = MyBase.Columns("Feedback")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnContactTel = MyBase.Columns("ContactTel")
            Me.columnContactCell = MyBase.Columns("ContactCell")
            Me.columnPhysical1 = MyBase.Columns("Physical1")
            Me.columnPhysical2 = MyBase.Columns("Physical2")
            Me.columnPhysical3 = MyBase.Columns("Physical3")
            Me.columnPhysicalCity = MyBase.Columns("PhysicalCity")
            Me.columnOrderMethod = MyBase.Columns("OrderMethod")
            Me.columnPayMethod = MyBase.Columns("PayMethod")
            Me.columnStoreMths = MyBase.Columns("StoreMths")
            Me._columnActive_ = MyBase.Columns("Active?")
            Me.columnProjectRef = MyBase.Columns("ProjectRef")
            Me.columnProjectDate = MyBase.Columns("ProjectDate")
            Me._columnResultByEmail_ = MyBase.Columns("ResultByEmail?")
            Me._columnResultByFax_ = MyBase.Columns("ResultByFax?")
            Me._columnResultByPost_ = MyBase.Columns("ResultByPost?")
            Me._columnResultByPickUp_ = MyBase.Columns("ResultByPickUp?")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnFax = MyBase.Columns("Fax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClientIX = New Global.System.Data.DataColumn("ClientIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientIX)
            Me.columnProjectNo = New Global.System.Data.DataColumn("ProjectNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectNo)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnDirections = New Global.System.Data.DataColumn("Directions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirections)
            Me.columnComment = New Global.System.Data.DataColumn("Comment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComment)
            Me.columnKm = New Global.System.Data.DataColumn("Km", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKm)
            Me.columnTravelTime = New Global.System.Data.DataColumn("TravelTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTravelTime)
            Me.columnScope = New Global.System.Data.DataColumn("Scope", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScope)
            Me.columnFeedback = New Global.System.Data.DataColumn("Feedback", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFeedback)
            Me.columnContactName = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactName)
            Me.columnContactTel = New Global.System.Data.DataColumn("ContactTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactTel)
            Me.columnContactCell = New Global.System.Data.DataColumn("ContactCell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactCell)
            Me.columnPhysical1 = New Global.System.Data.DataColumn("Physical1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysical1)
            Me.columnPhysical2 = New Global.System.Data.DataColumn("Physical2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysical2)
            Me.columnPhysical3 = New Global.System.Data.DataColumn("Physical3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysical3)
            Me.columnPhysicalCity = New Global.System.Data.DataColumn("PhysicalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalCity)
            Me.columnOrderMethod = New Global.System.Data.DataColumn("OrderMethod", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderMethod)
            Me.columnPayMethod = New Global.System.Data.DataColumn("PayMethod", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayMethod)
            Me.columnStoreMths = New Global.System.Data.DataColumn("StoreMths", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreMths)
            Me._columnActive_ = New Global.System.Data.DataColumn("Active?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnActive_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnActive_")
            Me._columnActive_.ExtendedProperties.Add("Generator_UserColumnName", "Active?")
            MyBase.Columns.Add(Me._columnActive_)
            Me.columnProjectRef = New Global.System.Data.DataColumn("ProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectRef)
            Me.columnProjectDate = New Global.System.Data.DataColumn("ProjectDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectDate)
            Me._columnResultByEmail_ = New Global.System.Data.DataColumn("ResultByEmail?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultByEmail_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultByEmail_")
            Me._columnResultByEmail_.ExtendedProperties.Add("Generator_UserColumnName", "ResultByEmail?")
            MyBase.Columns.Add(Me._columnResultByEmail_)
            Me._columnResultByFax_ = New Global.System.Data.DataColumn("ResultByFax?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultByFax_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultByFax_")
            Me._columnResultByFax_.ExtendedProperties.Add("Generator_UserColumnName", "ResultByFax?")
            MyBase.Columns.Add(Me._columnResultByFax_)
            Me._columnResultByPost_ = New Global.System.Data.DataColumn("ResultByPost?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultByPost_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultByPost_")
            Me._columnResultByPost_.ExtendedProperties.Add("Generator_UserColumnName", "ResultByPost?")
            MyBase.Columns.Add(Me._columnResultByPost_)
            Me._columnResultByPickUp_ = New Global.System.Data.DataColumn("ResultByPickUp?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultByPickUp_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultByPickUp_")
            Me._columnResultByPickUp_.ExtendedProperties.Add("Generator_UserColumnName", "ResultByPickUp?")
            MyBase.Columns.Add(Me._columnResultByPickUp_)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClientIX, Me.columnProjectNo}, true))
            Me.columnClientIX.AllowDBNull = false
            Me.columnClientIX.MaxLength = 8
            Me.columnProjectNo.AllowDBNull = false
            Me.columnProject.MaxLength = 50
            Me.columnStatus.MaxLength = 15
            Me.columnDirections.MaxLength = 536870910
            Me.columnComment.MaxLength = 536870910
            Me.columnTravelTime.MaxLength = 5
            Me.columnScope.MaxLength = 536870910
            Me.columnFeedback.MaxLength = 536870910
            Me.columnContactName.MaxLength = 50
            Me.columnContactTel.MaxLength = 15
            Me.columnContactCell.MaxLength = 15
            Me.columnPhysical1.MaxLength = 50
            Me.columnPhysical2.MaxLength = 50
            Me.columnPhysical3.MaxLength = 50
            Me.columnPhysicalCity.MaxLength = 50
            Me.columnProjectRef.MaxLength = 50
            Me.columnEmail.MaxLength = 80
            Me.columnFax.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProjectsRow() As ProjectsRow
            Return CType(Me.NewRow,ProjectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProjectsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProjectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProjectsRowChanged(Me, New ProjectsRowChangeEvent(CType(e.Row,ProjectsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProjectsRowChanging(Me, New ProjectsRowChangeEvent(CType(e.Row,ProjectsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProjectsRowDeleted(Me, New ProjectsRowChangeEvent(CType(e.Row,ProjectsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProjectsRowDeleting(Me, New ProjectsRowChangeEvent(CType(e.Row,ProjectsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProjectsRow(ByVal row As ProjectsRow)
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
            attribute2.FixedValue = "ProjectsDataTable"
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
        
        Private Sub ProjectsDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.OrderMethodColumn.ColumnName) Then
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QryCubeStrengthSigDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSignature As Global.System.Data.DataColumn
        
        Private columnSignText As Global.System.Data.DataColumn
        
        Private columnApprovingID As Global.System.Data.DataColumn
        
        Private columnBatchID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "QryCubeStrengthSig"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event QryCubeStrengthSigRowChanging As QryCubeStrengthSigRowChangeEventHandler
        
        Public Event QryCubeStrengthSigRowChanged As QryCubeStrengthSigRowChangeEventHandler
        
        Public Event QryCubeStrengthSigRowDeleting As QryCubeStrengthSigRowChangeEventHandler
        
        Public Event QryCubeStrengthSigRowDeleted As QryCubeStrengthSigRowChangeEventHandler
        
    End Class
    
End Class
