Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CubePressChecksDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCheckID = New Global.System.Data.DataColumn("CheckID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckID)
            Me.columnDateTime = New Global.System.Data.DataColumn("DateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime)
            Me.columnSerialNo = New Global.System.Data.DataColumn("SerialNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNo)
            Me.columnPress_100 = New Global.System.Data.DataColumn("Press_100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_100)
            Me.columnPress_200 = New Global.System.Data.DataColumn("Press_200", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_200)
            Me.columnPress_300 = New Global.System.Data.DataColumn("Press_300", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_300)
            Me.columnPress_400 = New Global.System.Data.DataColumn("Press_400", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_400)
            Me.columnPress_500 = New Global.System.Data.DataColumn("Press_500", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_500)
            Me.columnPress_600 = New Global.System.Data.DataColumn("Press_600", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_600)
            Me.columnPress_700 = New Global.System.Data.DataColumn("Press_700", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_700)
            Me.columnPress_800 = New Global.System.Data.DataColumn("Press_800", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_800)
            Me.columnPress_900 = New Global.System.Data.DataColumn("Press_900", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_900)
            Me.columnPress_1000 = New Global.System.Data.DataColumn("Press_1000", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_1000)
            Me.columnPress_1100 = New Global.System.Data.DataColumn("Press_1100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_1100)
            Me.columnChecker = New Global.System.Data.DataColumn("Checker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChecker)
            Me.columnPress_1200 = New Global.System.Data.DataColumn("Press_1200", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_1200)
            Me.columnPress_1300 = New Global.System.Data.DataColumn("Press_1300", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_1300)
            Me.columnPress_1400 = New Global.System.Data.DataColumn("Press_1400", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_1400)
            Me.columnPress_1500 = New Global.System.Data.DataColumn("Press_1500", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_1500)
            Me.columnPress_1600 = New Global.System.Data.DataColumn("Press_1600", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_1600)
            Me.columnPress_1700 = New Global.System.Data.DataColumn("Press_1700", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_1700)
            Me.columnPress_1800 = New Global.System.Data.DataColumn("Press_1800", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress_1800)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCheckID}, true))
            Me.columnCheckID.AllowDBNull = false
            Me.columnCheckID.Unique = true
            Me.columnSerialNo.MaxLength = 20
            Me.columnChecker.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCubePressChecksRow() As CubePressChecksRow
            Return CType(Me.NewRow,CubePressChecksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CubePressChecksRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CubePressChecksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CubePressChecksRowChangedEvent) Is Nothing) Then
                RaiseEvent CubePressChecksRowChanged(Me, New CubePressChecksRowChangeEvent(CType(e.Row,CubePressChecksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CubePressChecksRowChangingEvent) Is Nothing) Then
                RaiseEvent CubePressChecksRowChanging(Me, New CubePressChecksRowChangeEvent(CType(e.Row,CubePressChecksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CubePressChecksRowDeletedEvent) Is Nothing) Then
                RaiseEvent CubePressChecksRowDeleted(Me, New CubePressChecksRowChangeEvent(CType(e.Row,CubePressChecksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CubePressChecksRowDeletingEvent) Is Nothing) Then
                RaiseEvent CubePressChecksRowDeleting(Me, New CubePressChecksRowChangeEvent(CType(e.Row,CubePressChecksRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCubePressChecksRow(ByVal row As CubePressChecksRow)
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
            attribute2.FixedValue = "CubePressChecksDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CubesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCubeIX As Global.System.Data.DataColumn
        
        Private columnBatchID As Global.System.Data.DataColumn
        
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
        
        Private columnSize2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Cubes"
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
        Public ReadOnly Property CubeIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCubeIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchID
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Size2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CubesRow
            Get
                Return CType(Me.Rows(index),CubesRow)
            End Get
        End Property
        
        Public Event CubesRowChanging As CubesRowChangeEventHandler
        
        Public Event CubesRowChanged As CubesRowChangeEventHandler
        
        Public Event CubesRowDeleting As CubesRowChangeEventHandler
        
        Public Event CubesRowDeleted As CubesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCubesRow(ByVal row As CubesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCubesRow( _
                    ByVal CubeIX As String,  _
                    ByVal parentqryBatchCubes1RowByCubeBatchesCubes1 As qryBatchCubes1Row,  _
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
                    ByVal CubeDate As Date,  _
                    ByVal Size2 As Double) As CubesRow
            Dim rowCubesRow As CubesRow = CType(Me.NewRow,CubesRow)
            Dim columnValuesArray() As Object = New Object() {CubeIX, Nothing, ClientRef, DateCast, DateDue, DateDone, Size, Days, Condition, Mass, Load, DayMPa, Strength, FailPattn, Problems, Press, Scale, LabTester, CubeDate, Size2}
            If (Not (parentqryBatchCubes1RowByCubeBatchesCubes1) Is Nothing) Then
                columnValuesArray(1) = parentqryBatchCubes1RowByCubeBatchesCubes1(0)
            End If
            rowCubesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCubesRow)
            Return rowCubesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCubeIX(ByVal CubeIX As String) As CubesRow
            Return CType(Me.Rows.Find(New Object() {CubeIX}),CubesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CubesDataTable = CType(MyBase.Clone,CubesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CubesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCubeIX = MyBase.Columns("CubeIX")
            Me.columnBatchID = MyBase.Columns("BatchID")
            Me.columnClientRef = MyBase.Columns("ClientRef")
            Me.columnDateCast = MyBase.Columns("DateCast")
            Me.columnDateDue = MyBase.Columns("DateDue")
            Me.columnDateDone = MyBase.Columns("DateDone")
            Me.columnSize = MyBase.Columns("Size")
            Me.columnDays = MyBase.Columns("Days")
            Me.columnCondition = MyBase.Columns("Condition")
            Me.columnMass = MyBase.Columns("Mass")
            Me.columnLoad = MyBase.Columns("Load")
            Me.columnDayMPa = MyBase.Columns("DayMPa")
            Me.columnStrength = MyBase.Columns("Strength")
            Me.columnFailPattn = MyBase.Columns("FailPattn")
            Me.columnProblems = MyBase.Columns("Problems")
            Me.columnPress = MyBase.Columns("Press")
            Me.columnScale = MyBase.Columns("Scale")
            Me.columnLabTester = MyBase.Columns("LabTester")
            Me.columnCubeDate = MyBase.Columns("CubeDate")
            Me.columnSize2 = MyBase.Columns("Size2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCubeIX = New Global.System.Data.DataColumn("CubeIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCubeIX)
            Me.columnBatchID = New Global.System.Data.DataColumn("BatchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchID)
            Me.columnClientRef = New Global.System.Data.DataColumn("ClientRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientRef)
            Me.columnDateCast = New Global.System.Data.DataColumn("DateCast", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCast)
            Me.columnDateDue = New Global.System.Data.DataColumn("DateDue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDue)
            Me.columnDateDone = New Global.System.Data.DataColumn("DateDone", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDone)
            Me.columnSize = New Global.System.Data.DataColumn("Size", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSize)
            Me.columnDays = New Global.System.Data.DataColumn("Days", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDays)
            Me.columnCondition = New Global.System.Data.DataColumn("Condition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondition)
            Me.columnMass = New Global.System.Data.DataColumn("Mass", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMass)
            Me.columnLoad = New Global.System.Data.DataColumn("Load", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad)
            Me.columnDayMPa = New Global.System.Data.DataColumn("DayMPa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayMPa)
            Me.columnStrength = New Global.System.Data.DataColumn("Strength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrength)
            Me.columnFailPattn = New Global.System.Data.DataColumn("FailPattn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFailPattn)
            Me.columnProblems = New Global.System.Data.DataColumn("Problems", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProblems)
            Me.columnPress = New Global.System.Data.DataColumn("Press", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress)
            Me.columnScale = New Global.System.Data.DataColumn("Scale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScale)
            Me.columnLabTester = New Global.System.Data.DataColumn("LabTester", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabTester)
            Me.columnCubeDate = New Global.System.Data.DataColumn("CubeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCubeDate)
            Me.columnSize2 = New Global.System.Data.DataColumn("Size2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSize2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCubeIX}, true))
            Me.columnCubeIX.AllowDBNull = false
            Me.columnCubeIX.Unique = true
            Me.columnCubeIX.MaxLength = 12
            Me.columnClientRef.MaxLength = 80
            Me.columnCondition.MaxLength = 80
            Me.columnProblems.MaxLength = 255
            Me.columnPress.MaxLength = 80
            Me.columnScale.MaxLength = 80
            Me.columnLabTester.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCubesRow() As CubesRow
            Return CType(Me.NewRow,CubesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CubesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CubesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CubesRowChangedEvent) Is Nothing) Then
                RaiseEvent CubesRowChanged(Me, New CubesRowChangeEvent(CType(e.Row,CubesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CubesRowChangingEvent) Is Nothing) Then
                RaiseEvent CubesRowChanging(Me, New CubesRowChangeEvent(CType(e.Row,CubesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CubesRowDeletedEvent) Is Nothing) Then
                RaiseEvent CubesRowDeleted(Me, New CubesRowChangeEvent(CType(e.Row,CubesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CubesRowDeletingEvent) Is Nothing) Then
                RaiseEvent CubesRowDeleting(Me, New CubesRowChangeEvent(CType(e.Row,CubesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCubesRow(ByVal row As CubesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
