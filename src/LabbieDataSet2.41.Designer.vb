Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AsphaltSieveDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property SampleIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TesterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTester
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TestDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SieveSerialNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSieveSerialNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotMassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotMass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret26500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet26500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret19000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet19000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret13200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet13200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret09500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet09500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret06700Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet06700
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret04750Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet04750
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret02360Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet02360
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret01180Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet01180
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret00600Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet00600
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret00300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet00300
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret00150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet00150
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret00075Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet00075
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RetPanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetPan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass26500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass26500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass19000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass19000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass13200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass13200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass09500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass09500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass06700Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass06700
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass04750Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass04750
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass02360Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass02360
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass01180Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass01180
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00600Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00600
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00300
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00150
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00075Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00075
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AsphaltSieveRow
            Get
                Return CType(Me.Rows(index),AsphaltSieveRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAsphaltSieveRow(ByVal row As AsphaltSieveRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAsphaltSieveRow( _
                    ByVal parentSamplesRowByRel_0E65E2E2_2092_4EFB As SamplesRow,  _
                    ByVal PrIX As String,  _
                    ByVal Tester As String,  _
                    ByVal TestDate As Date,  _
                    ByVal SieveSerialNo As String,  _
                    ByVal TotMass As Single,  _
                    ByVal Ret26500 As Single,  _
                    ByVal Ret19000 As Single,  _
                    ByVal Ret13200 As Single,  _
                    ByVal Ret09500 As Single,  _
                    ByVal Ret06700 As Single,  _
                    ByVal Ret04750 As Single,  _
                    ByVal Ret02360 As Single,  _
                    ByVal Ret01180 As Single,  _
                    ByVal Ret00600 As Single,  _
                    ByVal Ret00300 As Single,  _
                    ByVal Ret00150 As Single,  _
                    ByVal Ret00075 As Single,  _
                    ByVal RetPan As Single,  _
                    ByVal Pass26500 As Single,  _
                    ByVal Pass19000 As Single,  _
                    ByVal Pass13200 As Single,  _
                    ByVal Pass09500 As Single,  _
                    ByVal Pass06700 As Single,  _
                    ByVal Pass04750 As Single,  _
                    ByVal Pass02360 As Single,  _
                    ByVal Pass01180 As Single,  _
                    ByVal Pass00600 As Single,  _
                    ByVal Pass00300 As Single,  _
                    ByVal Pass00150 As Single,  _
                    ByVal Pass00075 As Single,  _
                    ByVal Method As Byte) As AsphaltSieveRow
            Dim rowAsphaltSieveRow As AsphaltSieveRow = CType(Me.NewRow,AsphaltSieveRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PrIX, Tester, TestDate, SieveSerialNo, TotMass, Ret26500, Ret19000, Ret13200, Ret09500, Ret06700, Ret04750, Ret02360, Ret01180, Ret00600, Ret00300, Ret00150, Ret00075, RetPan, Pass26500, Pass19000, Pass13200, Pass09500, Pass06700, Pass04750, Pass02360, Pass01180, Pass00600, Pass00300, Pass00150, Pass00075, Method}
            If (Not (parentSamplesRowByRel_0E65E2E2_2092_4EFB) Is Nothing) Then
                columnValuesArray(0) = parentSamplesRowByRel_0E65E2E2_2092_4EFB(0)
            End If
            rowAsphaltSieveRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAsphaltSieveRow)
            Return rowAsphaltSieveRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIX(ByVal SampleIX As String) As AsphaltSieveRow
            Return CType(Me.Rows.Find(New Object() {SampleIX}),AsphaltSieveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AsphaltSieveDataTable = CType(MyBase.Clone,AsphaltSieveDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AsphaltSieveDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnPrIX = MyBase.Columns("PrIX")
            Me.columnTester = MyBase.Columns("Tester")
            Me.columnTestDate = MyBase.Columns("TestDate")
            Me.columnSieveSerialNo = MyBase.Columns("SieveSerialNo")
            Me.columnTotMass = MyBase.Columns("TotMass")
            Me.columnRet26500 = MyBase.Columns("Ret26500")
            Me.columnRet19000 = MyBase.Columns("Ret19000")
            Me.columnRet13200 = MyBase.Columns("Ret13200")
            Me.columnRet09500 = MyBase.Columns("Ret09500")
            Me.columnRet06700 = MyBase.Columns("Ret06700")
            Me.columnRet04750 = MyBase.Columns("Ret04750")
            Me.columnRet02360 = MyBase.Columns("Ret02360")
            Me.columnRet01180 = MyBase.Columns("Ret01180")
            Me.columnRet00600 = MyBase.Columns("Ret00600")
            Me.columnRet00300 = MyBase.Columns("Ret00300")
            Me.columnRet00150 = MyBase.Columns("Ret00150")
            Me.columnRet00075 = MyBase.Columns("Ret00075")
            Me.columnRetPan = MyBase.Columns("RetPan")
            Me.columnPass26500 = MyBase.Columns("Pass26500")
            Me.columnPass19000 = MyBase.Columns("Pass19000")
            Me.columnPass13200 = MyBase.Columns("Pass13200")
            Me.columnPass09500 = MyBase.Columns("Pass09500")
            Me.columnPass06700 = MyBase.Columns("Pass06700")
            Me.columnPass04750 = MyBase.Columns("Pass04750")
            Me.columnPass02360 = MyBase.Columns("Pass02360")
            Me.columnPass01180 = MyBase.Columns("Pass01180")
            Me.columnPass00600 = MyBase.Columns("Pass00600")
            Me.columnPass00300 = MyBase.Columns("Pass00300")
            Me.columnPass00150 = MyBase.Columns("Pass00150")
            Me.columnPass00075 = MyBase.Columns("Pass00075")
            Me.columnMethod = MyBase.Columns("Method")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSampleIX = New Global.System.Data.DataColumn("SampleIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleIX)
            Me.columnPrIX = New Global.System.Data.DataColumn("PrIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrIX)
            Me.columnTester = New Global.System.Data.DataColumn("Tester", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTester)
            Me.columnTestDate = New Global.System.Data.DataColumn("TestDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestDate)
            Me.columnSieveSerialNo = New Global.System.Data.DataColumn("SieveSerialNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSieveSerialNo)
            Me.columnTotMass = New Global.System.Data.DataColumn("TotMass", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotMass)
            Me.columnRet26500 = New Global.System.Data.DataColumn("Ret26500", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet26500)
            Me.columnRet19000 = New Global.System.Data.DataColumn("Ret19000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet19000)
            Me.columnRet13200 = New Global.System.Data.DataColumn("Ret13200", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet13200)
            Me.columnRet09500 = New Global.System.Data.DataColumn("Ret09500", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet09500)
            Me.columnRet06700 = New Global.System.Data.DataColumn("Ret06700", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet06700)
            Me.columnRet04750 = New Global.System.Data.DataColumn("Ret04750", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet04750)
            Me.columnRet02360 = New Global.System.Data.DataColumn("Ret02360", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet02360)
            Me.columnRet01180 = New Global.System.Data.DataColumn("Ret01180", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet01180)
            Me.columnRet00600 = New Global.System.Data.DataColumn("Ret00600", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet00600)
            Me.columnRet00300 = New Global.System.Data.DataColumn("Ret00300", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet00300)
            Me.columnRet00150 = New Global.System.Data.DataColumn("Ret00150", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet00150)
            Me.columnRet00075 = New Global.System.Data.DataColumn("Ret00075", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet00075)
            Me.columnRetPan = New Global.System.Data.DataColumn("RetPan", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetPan)
            Me.columnPass26500 = New Global.System.Data.DataColumn("Pass26500", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass26500)
            Me.columnPass19000 = New Global.System.Data.DataColumn("Pass19000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass19000)
            Me.columnPass13200 = New Global.System.Data.DataColumn("Pass13200", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass13200)
            Me.columnPass09500 = New Global.System.Data.DataColumn("Pass09500", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass09500)
            Me.columnPass06700 = New Global.System.Data.DataColumn("Pass06700", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass06700)
            Me.columnPass04750 = New Global.System.Data.DataColumn("Pass04750", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass04750)
            Me.columnPass02360 = New Global.System.Data.DataColumn("Pass02360", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass02360)
            Me.columnPass01180 = New Global.System.Data.DataColumn("Pass01180", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass01180)
            Me.columnPass00600 = New Global.System.Data.DataColumn("Pass00600", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00600)
            Me.columnPass00300 = New Global.System.Data.DataColumn("Pass00300", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00300)
            Me.columnPass00150 = New Global.System.Data.DataColumn("Pass00150", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00150)
            Me.columnPass00075 = New Global.System.Data.DataColumn("Pass00075", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00075)
            Me.columnMethod = New Global.System.Data.DataColumn("Method", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX}, true))
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.Unique = true
            Me.columnSampleIX.MaxLength = 12
            Me.columnPrIX.MaxLength = 10
            Me.columnTester.MaxLength = 20
            Me.columnSieveSerialNo.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAsphaltSieveRow() As AsphaltSieveRow
            Return CType(Me.NewRow,AsphaltSieveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AsphaltSieveRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AsphaltSieveRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AsphaltSieveRowChangedEvent) Is Nothing) Then
                RaiseEvent AsphaltSieveRowChanged(Me, New AsphaltSieveRowChangeEvent(CType(e.Row,AsphaltSieveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AsphaltSieveRowChangingEvent) Is Nothing) Then
                RaiseEvent AsphaltSieveRowChanging(Me, New AsphaltSieveRowChangeEvent(CType(e.Row,AsphaltSieveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AsphaltSieveRowDeletedEvent) Is Nothing) Then
                RaiseEvent AsphaltSieveRowDeleted(Me, New AsphaltSieveRowChangeEvent(CType(e.Row,AsphaltSieveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AsphaltSieveRowDeletingEvent) Is Nothing) Then
                RaiseEvent AsphaltSieveRowDeleting(Me, New AsphaltSieveRowChangeEvent(CType(e.Row,AsphaltSieveRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAsphaltSieveRow(ByVal row As AsphaltSieveRow)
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
            attribute2.FixedValue = "AsphaltSieveDataTable"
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
    Partial Public Class RefNumbersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRefID As Global.System.Data.DataColumn
        
        Private columnRefName As Global.System.Data.DataColumn
        
        Private columnRefFormat As Global.System.Data.DataColumn
        
        Private columnResetAt As Global.System.Data.DataColumn
        
        Private _columnCube_ As Global.System.Data.DataColumn
        
        Private _columnSoil_ As Global.System.Data.DataColumn
        
        Private _columnAggr_ As Global.System.Data.DataColumn
        
        Private _columnAsph_ As Global.System.Data.DataColumn
        
        Private _columnBitu_ As Global.System.Data.DataColumn
        
        Private _columnRubb_ As Global.System.Data.DataColumn
        
        Private _columnCore_ As Global.System.Data.DataColumn
        
        Private _columnOthr_ As Global.System.Data.DataColumn
        
        Private columnInCentre As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RefNumbers"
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
        Public ReadOnly Property RefIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResetAtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResetAt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Cube_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCube_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Soil_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSoil_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Aggr_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAggr_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Asph_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAsph_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Bitu_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnBitu_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Rubb_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnRubb_
            End Get
        End Property
        
        Public Event RefNumbersRowChanging As RefNumbersRowChangeEventHandler
        
        Public Event RefNumbersRowChanged As RefNumbersRowChangeEventHandler
        
        Public Event RefNumbersRowDeleting As RefNumbersRowChangeEventHandler
        
        Public Event RefNumbersRowDeleted As RefNumbersRowChangeEventHandler
        
    End Class
    
End Class
