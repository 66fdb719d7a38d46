Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AtterbergDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnPrIX = MyBase.Columns("PrIX")
            Me.columnTester = MyBase.Columns("Tester")
            Me.columnTestDate = MyBase.Columns("TestDate")
            Me.columnLL1TinNo = MyBase.Columns("LL1TinNo")
            Me.columnLL1MassWet = MyBase.Columns("LL1MassWet")
            Me.columnLL1MassDry = MyBase.Columns("LL1MassDry")
            Me.columnLL1MassTin = MyBase.Columns("LL1MassTin")
            Me.columnLL1NoTaps = MyBase.Columns("LL1NoTaps")
            Me.columnLL2TinNo = MyBase.Columns("LL2TinNo")
            Me.columnLL2MassWet = MyBase.Columns("LL2MassWet")
            Me.columnLL2MassDry = MyBase.Columns("LL2MassDry")
            Me.columnLL2MassTin = MyBase.Columns("LL2MassTin")
            Me.columnLL2NoTaps = MyBase.Columns("LL2NoTaps")
            Me.columnLL3TinNo = MyBase.Columns("LL3TinNo")
            Me.columnLL3MassWet = MyBase.Columns("LL3MassWet")
            Me.columnLL3MassDry = MyBase.Columns("LL3MassDry")
            Me.columnLL3MassTin = MyBase.Columns("LL3MassTin")
            Me.columnLL3NoTaps = MyBase.Columns("LL3NoTaps")
            Me.columnPI1TinNo = MyBase.Columns("PI1TinNo")
            Me.columnPI1MassWet = MyBase.Columns("PI1MassWet")
            Me.columnPI1MassDry = MyBase.Columns("PI1MassDry")
            Me.columnPI1MassTin = MyBase.Columns("PI1MassTin")
            Me.columnPI1NoTaps = MyBase.Columns("PI1NoTaps")
            Me.columnPI2TinNo = MyBase.Columns("PI2TinNo")
            Me.columnPI2MassWet = MyBase.Columns("PI2MassWet")
            Me.columnPI2MassDry = MyBase.Columns("PI2MassDry")
            Me.columnPI2MassTin = MyBase.Columns("PI2MassTin")
            Me.columnPI2NoTaps = MyBase.Columns("PI2NoTaps")
            Me.columnLS1TinNo = MyBase.Columns("LS1TinNo")
            Me.columnLS1Shrink = MyBase.Columns("LS1Shrink")
            Me.columnLS2TinNo = MyBase.Columns("LS2TinNo")
            Me.columnLS2Shrink = MyBase.Columns("LS2Shrink")
            Me.columnLS3TinNo = MyBase.Columns("LS3TinNo")
            Me.columnLS3Shrink = MyBase.Columns("LS3Shrink")
            Me.columnLL1pt = MyBase.Columns("LL1pt")
            Me.columnPL = MyBase.Columns("PL")
            Me.columnLL = MyBase.Columns("LL")
            Me.columnPI = MyBase.Columns("PI")
            Me.columnLS = MyBase.Columns("LS")
            Me.columnPas00020 = MyBase.Columns("Pas00020")
            Me.columnExpanChart = MyBase.Columns("ExpanChart")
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
            Me.columnLL1TinNo = New Global.System.Data.DataColumn("LL1TinNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL1TinNo)
            Me.columnLL1MassWet = New Global.System.Data.DataColumn("LL1MassWet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL1MassWet)
            Me.columnLL1MassDry = New Global.System.Data.DataColumn("LL1MassDry", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL1MassDry)
            Me.columnLL1MassTin = New Global.System.Data.DataColumn("LL1MassTin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL1MassTin)
            Me.columnLL1NoTaps = New Global.System.Data.DataColumn("LL1NoTaps", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL1NoTaps)
            Me.columnLL2TinNo = New Global.System.Data.DataColumn("LL2TinNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL2TinNo)
            Me.columnLL2MassWet = New Global.System.Data.DataColumn("LL2MassWet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL2MassWet)
            Me.columnLL2MassDry = New Global.System.Data.DataColumn("LL2MassDry", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL2MassDry)
            Me.columnLL2MassTin = New Global.System.Data.DataColumn("LL2MassTin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL2MassTin)
            Me.columnLL2NoTaps = New Global.System.Data.DataColumn("LL2NoTaps", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL2NoTaps)
            Me.columnLL3TinNo = New Global.System.Data.DataColumn("LL3TinNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL3TinNo)
            Me.columnLL3MassWet = New Global.System.Data.DataColumn("LL3MassWet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL3MassWet)
            Me.columnLL3MassDry = New Global.System.Data.DataColumn("LL3MassDry", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL3MassDry)
            Me.columnLL3MassTin = New Global.System.Data.DataColumn("LL3MassTin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL3MassTin)
            Me.columnLL3NoTaps = New Global.System.Data.DataColumn("LL3NoTaps", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL3NoTaps)
            Me.columnPI1TinNo = New Global.System.Data.DataColumn("PI1TinNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI1TinNo)
            Me.columnPI1MassWet = New Global.System.Data.DataColumn("PI1MassWet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI1MassWet)
            Me.columnPI1MassDry = New Global.System.Data.DataColumn("PI1MassDry", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI1MassDry)
            Me.columnPI1MassTin = New Global.System.Data.DataColumn("PI1MassTin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI1MassTin)
            Me.columnPI1NoTaps = New Global.System.Data.DataColumn("PI1NoTaps", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI1NoTaps)
            Me.columnPI2TinNo = New Global.System.Data.DataColumn("PI2TinNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI2TinNo)
            Me.columnPI2MassWet = New Global.System.Data.DataColumn("PI2MassWet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI2MassWet)
            Me.columnPI2MassDry = New Global.System.Data.DataColumn("PI2MassDry", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI2MassDry)
            Me.columnPI2MassTin = New Global.System.Data.DataColumn("PI2MassTin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI2MassTin)
            Me.columnPI2NoTaps = New Global.System.Data.DataColumn("PI2NoTaps", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI2NoTaps)
            Me.columnLS1TinNo = New Global.System.Data.DataColumn("LS1TinNo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS1TinNo)
            Me.columnLS1Shrink = New Global.System.Data.DataColumn("LS1Shrink", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS1Shrink)
            Me.columnLS2TinNo = New Global.System.Data.DataColumn("LS2TinNo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS2TinNo)
            Me.columnLS2Shrink = New Global.System.Data.DataColumn("LS2Shrink", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS2Shrink)
            Me.columnLS3TinNo = New Global.System.Data.DataColumn("LS3TinNo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS3TinNo)
            Me.columnLS3Shrink = New Global.System.Data.DataColumn("LS3Shrink", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS3Shrink)
            Me.columnLL1pt = New Global.System.Data.DataColumn("LL1pt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL1pt)
            Me.columnPL = New Global.System.Data.DataColumn("PL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPL)
            Me.columnLL = New Global.System.Data.DataColumn("LL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL)
            Me.columnPI = New Global.System.Data.DataColumn("PI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI)
            Me.columnLS = New Global.System.Data.DataColumn("LS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS)
            Me.columnPas00020 = New Global.System.Data.DataColumn("Pas00020", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPas00020)
            Me.columnExpanChart = New Global.System.Data.DataColumn("ExpanChart", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpanChart)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX}, true))
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.Unique = true
            Me.columnSampleIX.MaxLength = 12
            Me.columnPrIX.MaxLength = 10
            Me.columnTester.MaxLength = 20
            Me.columnLL1TinNo.MaxLength = 8
            Me.columnLL2TinNo.MaxLength = 8
            Me.columnLL3TinNo.MaxLength = 8
            Me.columnPI1TinNo.MaxLength = 8
            Me.columnPI2TinNo.MaxLength = 8
            Me.columnLL.MaxLength = 6
            Me.columnPI.MaxLength = 6
            Me.columnLS.MaxLength = 6
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAtterbergRow() As AtterbergRow
            Return CType(Me.NewRow,AtterbergRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AtterbergRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AtterbergRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AtterbergRowChanged(Me, New AtterbergRowChangeEvent(CType(e.Row,AtterbergRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AtterbergRowChanging(Me, New AtterbergRowChangeEvent(CType(e.Row,AtterbergRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AtterbergRowDeleted(Me, New AtterbergRowChangeEvent(CType(e.Row,AtterbergRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AtterbergRowDeleting(Me, New AtterbergRowChangeEvent(CType(e.Row,AtterbergRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAtterbergRow(ByVal row As AtterbergRow)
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
            attribute2.FixedValue = "AtterbergDataTable"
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
    Partial Public Class qryCubeMonthStatsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnYr As Global.System.Data.DataColumn
        
        Private columnMth As Global.System.Data.DataColumn
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnCountCubeIX As Global.System.Data.DataColumn
        
        Private columnCountDayMPa As Global.System.Data.DataColumn
        
        Private columnMaxBatchID As Global.System.Data.DataColumn
        
        Private columnMinDateCast As Global.System.Data.DataColumn
        
        Private columnMaxDateCast As Global.System.Data.DataColumn
        
        Private columnMinDateDone As Global.System.Data.DataColumn
        
        Private columnMaxDateDone As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryCubeMonthStats"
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
        Public ReadOnly Property YrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountCubeIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountCubeIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountDayMPaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountDayMPa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxBatchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxBatchID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinDateCastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinDateCast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxDateCastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxDateCast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinDateDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinDateDone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxDateDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxDateDone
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryCubeMonthStatsRow
            Get
                Return CType(Me.Rows(index),qryCubeMonthStatsRow)
            End Get
        End Property
        
        Public Event qryCubeMonthStatsRowChanging As qryCubeMonthStatsRowChangeEventHandler
        
        Public Event qryCubeMonthStatsRowChanged As qryCubeMonthStatsRowChangeEventHandler
        
        Public Event qryCubeMonthStatsRowDeleting As qryCubeMonthStatsRowChangeEventHandler
        
        Public Event qryCubeMonthStatsRowDeleted As qryCubeMonthStatsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryCubeMonthStatsRow(ByVal row As qryCubeMonthStatsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryCubeMonthStatsRow(ByVal Yr As Short, ByVal Mth As Short, ByVal Company As String, ByVal CountCubeIX As Integer, ByVal CountDayMPa As Integer, ByVal MaxBatchID As Integer, ByVal MinDateCast As Date, ByVal MaxDateCast As Date, ByVal MinDateDone As Date, ByVal MaxDateDone As Date) As qryCubeMonthStatsRow
            Dim rowqryCubeMonthStatsRow As qryCubeMonthStatsRow = CType(Me.NewRow,qryCubeMonthStatsRow)
            Dim columnValuesArray() As Object = New Object() {Yr, Mth, Company, CountCubeIX, CountDayMPa, MaxBatchID, MinDateCast, MaxDateCast, MinDateDone, MaxDateDone}
            rowqryCubeMonthStatsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryCubeMonthStatsRow)
            Return rowqryCubeMonthStatsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCompany(ByVal Company As String) As qryCubeMonthStatsRow
            Return CType(Me.Rows.Find(New Object() {Company}),qryCubeMonthStatsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryCubeMonthStatsDataTable = CType(MyBase.Clone,qryCubeMonthStatsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryCubeMonthStatsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnYr = MyBase.Columns("Yr")
            Me.columnMth = MyBase.Columns("Mth")
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnCountCubeIX = MyBase.Columns("CountCubeIX")
            Me.columnCountDayMPa = MyBase.Columns("CountDayMPa")
            Me.columnMaxBatchID = MyBase.Columns("MaxBatchID")
            Me.columnMinDateCast = MyBase.Columns("MinDateCast")
            Me.columnMaxDateCast = MyBase.Columns("MaxDateCast")
            Me.columnMinDateDone = MyBase.Columns("MinDateDone")
            Me.columnMaxDateDone = MyBase.Columns("MaxDateDone")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnYr = New Global.System.Data.DataColumn("Yr", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYr)
            Me.columnMth = New Global.System.Data.DataColumn("Mth", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMth)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me.columnCountCubeIX = New Global.System.Data.DataColumn("CountCubeIX", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountCubeIX)
            Me.columnCountDayMPa = New Global.System.Data.DataColumn("CountDayMPa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountDayMPa)
            Me.columnMaxBatchID = New Global.System.Data.DataColumn("MaxBatchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxBatchID)
            Me.columnMinDateCast = New Global.System.Data.DataColumn("MinDateCast", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinDateCast)
            Me.columnMaxDateCast = New Global.System.Data.DataColumn("MaxDateCast", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxDateCast)
            Me.columnMinDateDone = New Global.System.Data.DataColumn("MinDateDone", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinDateDone)
            Me.columnMaxDateDone = New Global.System.Data.DataColumn("MaxDateDone", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxDateDone)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCompany}, true))
            Me.columnCompany.AllowDBNull = false
            Me.columnCompany.Unique = true
            Me.columnCompany.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryCubeMonthStatsRow() As qryCubeMonthStatsRow
            Return CType(Me.NewRow,qryCubeMonthStatsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryCubeMonthStatsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryCubeMonthStatsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qryCubeMonthStatsRowChanged(Me, New qryCubeMonthStatsRowChangeEvent(CType(e.Row,qryCubeMonthStatsRow), e.Action))
        End Sub
        
    End Class
    
End Class
