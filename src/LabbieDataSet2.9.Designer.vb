Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UpdatesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUpdatesRow(ByVal FrontEnd As String, ByVal PC As String, ByVal Version As String, ByVal VerDate As Date, ByVal Updated As Date, ByVal _Busy_ As Boolean, ByVal LoggedOn As Date, ByVal LoggedOff As Date, ByVal User As String, ByVal Groups As String, ByVal PCkey As String, ByVal Unlock As String, ByVal LicDate As Date, ByVal EndDate As Date) As UpdatesRow
            Dim rowUpdatesRow As UpdatesRow = CType(Me.NewRow,UpdatesRow)
            Dim columnValuesArray() As Object = New Object() {FrontEnd, PC, Version, VerDate, Updated, _Busy_, LoggedOn, LoggedOff, User, Groups, PCkey, Unlock, LicDate, EndDate}
            rowUpdatesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUpdatesRow)
            Return rowUpdatesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByFrontEndPC(ByVal FrontEnd As String, ByVal PC As String) As UpdatesRow
            Return CType(Me.Rows.Find(New Object() {FrontEnd, PC}),UpdatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UpdatesDataTable = CType(MyBase.Clone,UpdatesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UpdatesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnFrontEnd = MyBase.Columns("FrontEnd")
            Me.columnPC = MyBase.Columns("PC")
            Me.columnVersion = MyBase.Columns("Version")
            Me.columnVerDate = MyBase.Columns("VerDate")
            Me.columnUpdated = MyBase.Columns("Updated")
            Me._columnBusy_ = MyBase.Columns("Busy?")
            Me.columnLoggedOn = MyBase.Columns("LoggedOn")
            Me.columnLoggedOff = MyBase.Columns("LoggedOff")
            Me.columnUser = MyBase.Columns("User")
            Me.columnGroups = MyBase.Columns("Groups")
            Me.columnPCkey = MyBase.Columns("PCkey")
            Me.columnUnlock = MyBase.Columns("Unlock")
            Me.columnLicDate = MyBase.Columns("LicDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnFrontEnd = New Global.System.Data.DataColumn("FrontEnd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrontEnd)
            Me.columnPC = New Global.System.Data.DataColumn("PC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC)
            Me.columnVersion = New Global.System.Data.DataColumn("Version", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersion)
            Me.columnVerDate = New Global.System.Data.DataColumn("VerDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerDate)
            Me.columnUpdated = New Global.System.Data.DataColumn("Updated", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUpdated)
            Me._columnBusy_ = New Global.System.Data.DataColumn("Busy?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBusy_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBusy_")
            Me._columnBusy_.ExtendedProperties.Add("Generator_UserColumnName", "Busy?")
            MyBase.Columns.Add(Me._columnBusy_)
            Me.columnLoggedOn = New Global.System.Data.DataColumn("LoggedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoggedOn)
            Me.columnLoggedOff = New Global.System.Data.DataColumn("LoggedOff", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoggedOff)
            Me.columnUser = New Global.System.Data.DataColumn("User", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser)
            Me.columnGroups = New Global.System.Data.DataColumn("Groups", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroups)
            Me.columnPCkey = New Global.System.Data.DataColumn("PCkey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPCkey)
            Me.columnUnlock = New Global.System.Data.DataColumn("Unlock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnlock)
            Me.columnLicDate = New Global.System.Data.DataColumn("LicDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFrontEnd, Me.columnPC}, true))
            Me.columnFrontEnd.AllowDBNull = false
            Me.columnFrontEnd.MaxLength = 20
            Me.columnPC.AllowDBNull = false
            Me.columnPC.MaxLength = 40
            Me.columnVersion.MaxLength = 10
            Me.columnUser.MaxLength = 20
            Me.columnGroups.MaxLength = 60
            Me.columnPCkey.MaxLength = 32
            Me.columnUnlock.MaxLength = 32
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUpdatesRow() As UpdatesRow
            Return CType(Me.NewRow,UpdatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UpdatesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UpdatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UpdatesRowChangedEvent) Is Nothing) Then
                RaiseEvent UpdatesRowChanged(Me, New UpdatesRowChangeEvent(CType(e.Row,UpdatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UpdatesRowChangingEvent) Is Nothing) Then
                RaiseEvent UpdatesRowChanging(Me, New UpdatesRowChangeEvent(CType(e.Row,UpdatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UpdatesRowDeletedEvent) Is Nothing) Then
                RaiseEvent UpdatesRowDeleted(Me, New UpdatesRowChangeEvent(CType(e.Row,UpdatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UpdatesRowDeletingEvent) Is Nothing) Then
                RaiseEvent UpdatesRowDeleting(Me, New UpdatesRowChangeEvent(CType(e.Row,UpdatesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUpdatesRow(ByVal row As UpdatesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LabbieDataSet2 = New LabbieDataSet2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "UpdatesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class qryBatchCubes1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBatchID As Global.System.Data.DataColumn
        
        Private columnClient As Global.System.Data.DataColumn
        
        Private columnProjectNo As Global.System.Data.DataColumn
        
        Private columnBatchNo As Global.System.Data.DataColumn
        
        Private columnClientIX As Global.System.Data.DataColumn
        
        Private columnReqdMPa As Global.System.Data.DataColumn
        
        Private columnExpr1 As Global.System.Data.DataColumn
        
        Private columnExpr2 As Global.System.Data.DataColumn
        
        Private columnExpr3 As Global.System.Data.DataColumn
        
        Private columnExpr4 As Global.System.Data.DataColumn
        
        Private columnExpr5 As Global.System.Data.DataColumn
        
        Private columnExpr6 As Global.System.Data.DataColumn
        
        Private columnExpr7 As Global.System.Data.DataColumn
        
        Private columnExpr8 As Global.System.Data.DataColumn
        
        Private columnExpr9 As Global.System.Data.DataColumn
        
        Private columnExpr10 As Global.System.Data.DataColumn
        
        Private columnExpr11 As Global.System.Data.DataColumn
        
        Private columnExpr12 As Global.System.Data.DataColumn
        
        Private columnExpr13 As Global.System.Data.DataColumn
        
        Private columnExpr14 As Global.System.Data.DataColumn
        
        Private columnExpr15 As Global.System.Data.DataColumn
        
        Private columnExpr16 As Global.System.Data.DataColumn
        
        Private columnExpr17 As Global.System.Data.DataColumn
        
        Private columnExpr18 As Global.System.Data.DataColumn
        
        Private columnCubeIX As Global.System.Data.DataColumn
        
        Private columnClientRef As Global.System.Data.DataColumn
        
        Private columnDateCast As Global.System.Data.DataColumn
        
        Private columnDateDue As Global.System.Data.DataColumn
        
        Private columnDateDone As Global.System.Data.DataColumn
        
        Private columnSize As Global.System.Data.DataColumn
        
        Private columnDays As Global.System.Data.DataColumn
        
        Private columnCondition As Global.System.Data.DataColumn
        
        Private columnMass As Global.System.Data.DataColumn
        
        Private columnLoad As Global.System.Data.DataColumn
        
        Private columnDayMPa As Global.System.Data.DataColumn
        
        Private columnStrength As Global.System.Data.DataColumn
        
        Private columnFailPattn As Global.System.Data.DataColumn
        
        Private columnProblems As Global.System.Data.DataColumn
        
        Private columnPress As Global.System.Data.DataColumn
        
        Private columnScale As Global.System.Data.DataColumn
        
        Private columnLabTester As Global.System.Data.DataColumn
        
        Private columnCubeDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryBatchCubes1"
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
        Public ReadOnly Property ClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClient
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
        Public ReadOnly Property ClientIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReqdMPaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqdMPa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Expr18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CubeIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCubeIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateCastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateCast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateDueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DayMPaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayMPa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FailPattnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFailPattn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProblemsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProblems
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LabTesterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLabTester
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CubeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCubeDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryBatchCubes1Row
            Get
                Return CType(Me.Rows(index),qryBatchCubes1Row)
            End Get
        End Property
        
        Public Event qryBatchCubes1RowChanging As qryBatchCubes1RowChangeEventHandler
        
        Public Event qryBatchCubes1RowChanged As qryBatchCubes1RowChangeEventHandler
        
        Public Event qryBatchCubes1RowDeleting As qryBatchCubes1RowChangeEventHandler
        
        Public Event qryBatchCubes1RowDeleted As qryBatchCubes1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryBatchCubes1Row(ByVal row As qryBatchCubes1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryBatchCubes1Row( _
                    ByVal BatchID As Integer,  _
                    ByVal Client As String,  _
                    ByVal ProjectNo As Integer,  _
                    ByVal BatchNo As Integer,  _
                    ByVal ClientIX As String,  _
                    ByVal ReqdMPa As Double,  _
                    ByVal Expr1 As String,  _
                    ByVal Expr2 As String,  _
                    ByVal Expr3 As Date,  _
                    ByVal Expr4 As Date,  _
                    ByVal Expr5 As Date,  _
                    ByVal Expr6 As Double,  _
                    ByVal Expr7 As Double,  _
                    ByVal Expr8 As String,  _
                    ByVal Expr9 As Double,  _
                    ByVal Expr10 As Double,  _
                    ByVal Expr11 As Double,  _
                    ByVal Expr12 As Double,  _
                    ByVal Expr13 As Integer,  _
                    ByVal Expr14 As String,  _
                    ByVal Expr15 As String,  _
                    ByVal Expr16 As String,  _
                    ByVal Expr17 As String,  _
                    ByVal Expr18 As Integer,  _
                    ByVal CubeIX As String,  _
                    ByVal ClientRef As String,  _
                    ByVal DateCast As Date,  _
                    ByVal DateDue As Date,  _
                    ByVal DateDone As Date,  _
                    ByVal Size As Double,  _
                    ByVal Days As Double,  _
                    ByVal Condition As String,  _
                    ByVal Mass As Double,  _
                    ByVal Load As Double,  _
                    ByVal DayMPa As Double,  _
                    ByVal Strength As Double,  _
                    ByVal FailPattn As Integer,  _
                    ByVal Problems As String,  _
                    ByVal Press As String,  _
                    ByVal Scale As String,  _
                    ByVal LabTester As String,  _
                    ByVal CubeDate As Date) As qryBatchCubes1Row
            Dim rowqryBatchCubes1Row As qryBatchCubes1Row = CType(Me.NewRow,qryBatchCubes1Row)
            Dim columnValuesArray() As Object = New Object() {BatchID, Client, ProjectNo, BatchNo, ClientIX, ReqdMPa, Expr1, Expr2, Expr3, Expr4, Expr5, Expr6, Expr7, Expr8, Expr9, Expr10, Expr11, Expr12, Expr13, Expr14, Expr15, Expr16, Expr17, Expr18, CubeIX, ClientRef, DateCast, DateDue, DateDone, Size, Days, Condition, Mass, Load, DayMPa, Strength, FailPattn, Problems, Press, Scale, LabTester, CubeDate}
            rowqryBatchCubes1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryBatchCubes1Row)
            Return rowqryBatchCubes1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryBatchCubes1DataTable = CType(MyBase.Clone,qryBatchCubes1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryBatchCubes1DataTable()
        End Function
        
    End Class
    
End Class
