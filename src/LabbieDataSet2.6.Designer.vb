Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CubeHumidityDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnHumID As Global.System.Data.DataColumn
        
        Private columnSerialNo As Global.System.Data.DataColumn
        
        Private columnDateTime As Global.System.Data.DataColumn
        
        Private columnChamber As Global.System.Data.DataColumn
        
        Private columnHumidity As Global.System.Data.DataColumn
        
        Private columnChecker As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CubeHumidity"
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
        Public ReadOnly Property HumIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHumID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChamberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChamber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HumidityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHumidity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CheckerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChecker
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CubeHumidityRow
            Get
                Return CType(Me.Rows(index),CubeHumidityRow)
            End Get
        End Property
        
        Public Event CubeHumidityRowChanging As CubeHumidityRowChangeEventHandler
        
        Public Event CubeHumidityRowChanged As CubeHumidityRowChangeEventHandler
        
        Public Event CubeHumidityRowDeleting As CubeHumidityRowChangeEventHandler
        
        Public Event CubeHumidityRowDeleted As CubeHumidityRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCubeHumidityRow(ByVal row As CubeHumidityRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCubeHumidityRow(ByVal HumID As Integer, ByVal SerialNo As String, ByVal DateTime As Date, ByVal Chamber As Double, ByVal Humidity As Double, ByVal Checker As String) As CubeHumidityRow
            Dim rowCubeHumidityRow As CubeHumidityRow = CType(Me.NewRow,CubeHumidityRow)
            Dim columnValuesArray() As Object = New Object() {HumID, SerialNo, DateTime, Chamber, Humidity, Checker}
            rowCubeHumidityRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCubeHumidityRow)
            Return rowCubeHumidityRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByHumID(ByVal HumID As Integer) As CubeHumidityRow
            Return CType(Me.Rows.Find(New Object() {HumID}),CubeHumidityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CubeHumidityDataTable = CType(MyBase.Clone,CubeHumidityDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CubeHumidityDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHumID = MyBase.Columns("HumID")
            Me.columnSerialNo = MyBase.Columns("SerialNo")
            Me.columnDateTime = MyBase.Columns("DateTime")
            Me.columnChamber = MyBase.Columns("Chamber")
            Me.columnHumidity = MyBase.Columns("Humidity")
            Me.columnChecker = MyBase.Columns("Checker")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHumID = New Global.System.Data.DataColumn("HumID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHumID)
            Me.columnSerialNo = New Global.System.Data.DataColumn("SerialNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNo)
            Me.columnDateTime = New Global.System.Data.DataColumn("DateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTime)
            Me.columnChamber = New Global.System.Data.DataColumn("Chamber", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChamber)
            Me.columnHumidity = New Global.System.Data.DataColumn("Humidity", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHumidity)
            Me.columnChecker = New Global.System.Data.DataColumn("Checker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChecker)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHumID}, true))
            Me.columnHumID.AllowDBNull = false
            Me.columnHumID.Unique = true
            Me.columnSerialNo.MaxLength = 20
            Me.columnChecker.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCubeHumidityRow() As CubeHumidityRow
            Return CType(Me.NewRow,CubeHumidityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CubeHumidityRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CubeHumidityRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CubeHumidityRowChanged(Me, New CubeHumidityRowChangeEvent(CType(e.Row,CubeHumidityRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CubeHumidityRowChanging(Me, New CubeHumidityRowChangeEvent(CType(e.Row,CubeHumidityRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CubeHumidityRowDeleted(Me, New CubeHumidityRowChangeEvent(CType(e.Row,CubeHumidityRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CubeHumidityRowDeleting(Me, New CubeHumidityRowChangeEvent(CType(e.Row,CubeHumidityRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCubeHumidityRow(ByVal row As CubeHumidityRow)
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
            attribute2.FixedValue = "CubeHumidityDataTable"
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
    Partial Public Class CubePressChecksDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCheckID As Global.System.Data.DataColumn
        
        Private columnDateTime As Global.System.Data.DataColumn
        
        Private columnSerialNo As Global.System.Data.DataColumn
        
        Private columnPress_100 As Global.System.Data.DataColumn
        
        Private columnPress_200 As Global.System.Data.DataColumn
        
        Private columnPress_300 As Global.System.Data.DataColumn
        
        Private columnPress_400 As Global.System.Data.DataColumn
        
        Private columnPress_500 As Global.System.Data.DataColumn
        
        Private columnPress_600 As Global.System.Data.DataColumn
        
        Private columnPress_700 As Global.System.Data.DataColumn
        
        Private columnPress_800 As Global.System.Data.DataColumn
        
        Private columnPress_900 As Global.System.Data.DataColumn
        
        Private columnPress_1000 As Global.System.Data.DataColumn
        
        Private columnPress_1100 As Global.System.Data.DataColumn
        
        Private columnChecker As Global.System.Data.DataColumn
        
        Private columnPress_1200 As Global.System.Data.DataColumn
        
        Private columnPress_1300 As Global.System.Data.DataColumn
        
        Private columnPress_1400 As Global.System.Data.DataColumn
        
        Private columnPress_1500 As Global.System.Data.DataColumn
        
        Private columnPress_1600 As Global.System.Data.DataColumn
        
        Private columnPress_1700 As Global.System.Data.DataColumn
        
        Private columnPress_1800 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CubePressChecks"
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
        Public ReadOnly Property CheckIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_300
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_400Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_400
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_600Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_600
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_700Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_700
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_800Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_800
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_900Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_900
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_1000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_1000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_1100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_1100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CheckerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChecker
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_1200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_1200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_1300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_1300
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_1400Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_1400
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_1500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_1500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_1600Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_1600
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_1700Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_1700
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Press_1800Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPress_1800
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CubePressChecksRow
            Get
                Return CType(Me.Rows(index),CubePressChecksRow)
            End Get
        End Property
        
        Public Event CubePressChecksRowChanging As CubePressChecksRowChangeEventHandler
        
        Public Event CubePressChecksRowChanged As CubePressChecksRowChangeEventHandler
        
        Public Event CubePressChecksRowDeleting As CubePressChecksRowChangeEventHandler
        
        Public Event CubePressChecksRowDeleted As CubePressChecksRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCubePressChecksRow(ByVal row As CubePressChecksRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCubePressChecksRow(ByVal CheckID As Integer, ByVal DateTime As Date, ByVal SerialNo As String, ByVal Press_100 As Double, ByVal Press_200 As Double, ByVal Press_300 As Double, ByVal Press_400 As Double, ByVal Press_500 As Double, ByVal Press_600 As Double, ByVal Press_700 As Double, ByVal Press_800 As Double, ByVal Press_900 As Double, ByVal Press_1000 As Double, ByVal Press_1100 As Double, ByVal Checker As String, ByVal Press_1200 As Double, ByVal Press_1300 As Double, ByVal Press_1400 As Double, ByVal Press_1500 As Double, ByVal Press_1600 As Double, ByVal Press_1700 As Double, ByVal Press_1800 As Double) As CubePressChecksRow
            Dim rowCubePressChecksRow As CubePressChecksRow = CType(Me.NewRow,CubePressChecksRow)
            Dim columnValuesArray() As Object = New Object() {CheckID, DateTime, SerialNo, Press_100, Press_200, Press_300, Press_400, Press_500, Press_600, Press_700, Press_800, Press_900, Press_1000, Press_1100, Checker, Press_1200, Press_1300, Press_1400, Press_1500, Press_1600, Press_1700, Press_1800}
            rowCubePressChecksRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCubePressChecksRow)
            Return rowCubePressChecksRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCheckID(ByVal CheckID As Integer) As CubePressChecksRow
            Return CType(Me.Rows.Find(New Object() {CheckID}),CubePressChecksRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CubePressChecksDataTable = CType(MyBase.Clone,CubePressChecksDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CubePressChecksDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCheckID = MyBase.Columns("CheckID")
            Me.columnDateTime = MyBase.Columns("DateTime")
            Me.columnSerialNo = MyBase.Columns("SerialNo")
            Me.columnPress_100 = MyBase.Columns("Press_100")
            Me.columnPress_200 = MyBase.Columns("Press_200")
            Me.columnPress_300 = MyBase.Columns("Press_300")
            Me.columnPress_400 = MyBase.Columns("Press_400")
            Me.columnPress_500 = MyBase.Columns("Press_500")
            Me.columnPress_600 = MyBase.Columns("Press_600")
            Me.columnPress_700 = MyBase.Columns("Press_700")
            Me.columnPress_800 = MyBase.Columns("Press_800")
            Me.columnPress_900 = MyBase.Columns("Press_900")
            Me.columnPress_1000 = MyBase.Columns("Press_1000")
            Me.columnPress_1100 = MyBase.Columns("Press_1100")
            Me.columnChecker = MyBase.Columns("Checker")
            Me.columnPress_1200 = MyBase.Columns("Press_1200")
            Me.columnPress_1300 = MyBase.Columns("Press_1300")
            Me.columnPress_1400 = MyBase.Columns("Press_1400")
            Me.columnPress_1500 = MyBase.Columns("Press_1500")
            Me.columnPress_1600 = MyBase.Columns("Press_1600")
            Me.columnPress_1700 = MyBase.Columns("Press_1700")
            Me.columnPress_1800 = MyBase.Columns("Press_1800")
        End Sub
        
    End Class
    
End Class
