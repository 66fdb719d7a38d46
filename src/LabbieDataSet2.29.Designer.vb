Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MechDataTable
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
        Public ReadOnly Property Ret00425Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet00425
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret00250Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet00250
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
        Public ReadOnly Property Pass02000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass02000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00425Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00425
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00250Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00250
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
        Public ReadOnly Property GMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGM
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MechRow
            Get
                Return CType(Me.Rows(index),MechRow)
            End Get
        End Property
        
        Public Event MechRowChanging As MechRowChangeEventHandler
        
        Public Event MechRowChanged As MechRowChangeEventHandler
        
        Public Event MechRowDeleting As MechRowChangeEventHandler
        
        Public Event MechRowDeleted As MechRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMechRow(ByVal row As MechRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMechRow(ByVal parentSamplesRowByRel_E97E4728_F686_48FE As SamplesRow, ByVal PrIX As String, ByVal Tester As String, ByVal TestDate As Date, ByVal Ret00425 As Single, ByVal Ret00250 As Single, ByVal Ret00150 As Single, ByVal Ret00075 As Single, ByVal RetPan As Single, ByVal Pass02000 As Single, ByVal Pass00425 As Single, ByVal Pass00250 As Single, ByVal Pass00150 As Single, ByVal Pass00075 As Single, ByVal GM As Single) As MechRow
            Dim rowMechRow As MechRow = CType(Me.NewRow,MechRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PrIX, Tester, TestDate, Ret00425, Ret00250, Ret00150, Ret00075, RetPan, Pass02000, Pass00425, Pass00250, Pass00150, Pass00075, GM}
            If (Not (parentSamplesRowByRel_E97E4728_F686_48FE) Is Nothing) Then
                columnValuesArray(0) = parentSamplesRowByRel_E97E4728_F686_48FE(0)
            End If
            rowMechRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMechRow)
            Return rowMechRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIX(ByVal SampleIX As String) As MechRow
            Return CType(Me.Rows.Find(New Object() {SampleIX}),MechRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MechDataTable = CType(MyBase.Clone,MechDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MechDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnPrIX = MyBase.Columns("PrIX")
            Me.columnTester = MyBase.Columns("Tester")
            Me.columnTestDate = MyBase.Columns("TestDate")
            Me.columnRet00425 = MyBase.Columns("Ret00425")
            Me.columnRet00250 = MyBase.Columns("Ret00250")
            Me.columnRet00150 = MyBase.Columns("Ret00150")
            Me.columnRet00075 = MyBase.Columns("Ret00075")
            Me.columnRetPan = MyBase.Columns("RetPan")
            Me.columnPass02000 = MyBase.Columns("Pass02000")
            Me.columnPass00425 = MyBase.Columns("Pass00425")
            Me.columnPass00250 = MyBase.Columns("Pass00250")
            Me.columnPass00150 = MyBase.Columns("Pass00150")
            Me.columnPass00075 = MyBase.Columns("Pass00075")
            Me.columnGM = MyBase.Columns("GM")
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
            Me.columnRet00425 = New Global.System.Data.DataColumn("Ret00425", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet00425)
            Me.columnRet00250 = New Global.System.Data.DataColumn("Ret00250", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet00250)
            Me.columnRet00150 = New Global.System.Data.DataColumn("Ret00150", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet00150)
            Me.columnRet00075 = New Global.System.Data.DataColumn("Ret00075", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet00075)
            Me.columnRetPan = New Global.System.Data.DataColumn("RetPan", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetPan)
            Me.columnPass02000 = New Global.System.Data.DataColumn("Pass02000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass02000)
            Me.columnPass00425 = New Global.System.Data.DataColumn("Pass00425", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00425)
            Me.columnPass00250 = New Global.System.Data.DataColumn("Pass00250", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00250)
            Me.columnPass00150 = New Global.System.Data.DataColumn("Pass00150", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00150)
            Me.columnPass00075 = New Global.System.Data.DataColumn("Pass00075", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00075)
            Me.columnGM = New Global.System.Data.DataColumn("GM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGM)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX}, true))
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.Unique = true
            Me.columnSampleIX.MaxLength = 12
            Me.columnPrIX.MaxLength = 10
            Me.columnTester.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMechRow() As MechRow
            Return CType(Me.NewRow,MechRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MechRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MechRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MechRowChangedEvent) Is Nothing) Then
                RaiseEvent MechRowChanged(Me, New MechRowChangeEvent(CType(e.Row,MechRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MechRowChangingEvent) Is Nothing) Then
                RaiseEvent MechRowChanging(Me, New MechRowChangeEvent(CType(e.Row,MechRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MechRowDeletedEvent) Is Nothing) Then
                RaiseEvent MechRowDeleted(Me, New MechRowChangeEvent(CType(e.Row,MechRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MechRowDeletingEvent) Is Nothing) Then
                RaiseEvent MechRowDeleting(Me, New MechRowChangeEvent(CType(e.Row,MechRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMechRow(ByVal row As MechRow)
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
            attribute2.FixedValue = "MechDataTable"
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
    Partial Public Class ClassificationsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnFACT As Global.System.Data.DataColumn
        
        Private columnFlakiness As Global.System.Data.DataColumn
        
        Private columnAASHTO As Global.System.Data.DataColumn
        
        Private columnUnified As Global.System.Data.DataColumn
        
        Private columnTRH14 As Global.System.Data.DataColumn
        
        Private columnCOLTO As Global.System.Data.DataColumn
        
        Private columnCrush As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnTRH14Why As Global.System.Data.DataColumn
        
        Private columnCOLTOWhy As Global.System.Data.DataColumn
        
        Private columnACV As Global.System.Data.DataColumn
        
        Private columnSandEq As Global.System.Data.DataColumn
        
        Private columnReqTRH14 As Global.System.Data.DataColumn
        
        Private columnReqCOLTO As Global.System.Data.DataColumn
        
        Private columnRockType As Global.System.Data.DataColumn
        
        Private columnRockgroup As Global.System.Data.DataColumn
        
        Private columnDurMillIndex As Global.System.Data.DataColumn
        
        Private columnPass425xDMI As Global.System.Data.DataColumn
        
        Private columnFACTWet As Global.System.Data.DataColumn
        
        Private columnFootNotes As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Classifications"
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
        Public ReadOnly Property SampleIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FACTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlakinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlakiness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AASHTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAASHTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRH14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRH14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CrushColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCrush
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRH14WhyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRH14Why
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property COLTOWhyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOLTOWhy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SandEqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSandEq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReqTRH14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqTRH14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReqCOLTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReqCOLTO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RockTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRockType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RockgroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRockgroup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DurMillIndexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDurMillIndex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass425xDMIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass425xDMI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FACTWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACTWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FootNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFootNotes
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClassificationsRow
            Get
                Return CType(Me.Rows(index),ClassificationsRow)
            End Get
        End Property
        
        Public Event ClassificationsRowChanging As ClassificationsRowChangeEventHandler
        
        Public Event ClassificationsRowChanged As ClassificationsRowChangeEventHandler
        
        Public Event ClassificationsRowDeleting As ClassificationsRowChangeEventHandler
        
        Public Event ClassificationsRowDeleted As ClassificationsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddClassificationsRow(ByVal row As ClassificationsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddClassificationsRow(ByVal parentSamplesRowByRel_8FAEE50C_9A0F_4BB4 As SamplesRow, ByVal FACT As Single, ByVal Flakiness As Single, ByVal AASHTO As String, ByVal Unified As String, ByVal TRH14 As String, ByVal COLTO As String, ByVal Crush As String, ByVal Notes As String, ByVal TRH14Why As String, ByVal COLTOWhy As String, ByVal ACV As Integer, ByVal SandEq As Integer, ByVal ReqTRH14 As String, ByVal ReqCOLTO As String, ByVal RockType As Byte, ByVal Rockgroup As Byte, ByVal DurMillIndex As Single, ByVal Pass425xDMI As Single, ByVal FACTWet As Single, ByVal FootNotes As String) As ClassificationsRow
            Dim rowClassificationsRow As ClassificationsRow = CType(Me.NewRow,ClassificationsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FACT, Flakiness, AASHTO, Unified, TRH14, COLTO, Crush, Notes, TRH14Why, COLTOWhy, ACV, SandEq, ReqTRH14, ReqCOLTO, RockType, Rockgroup, DurMillIndex, Pass425xDMI, FACTWet, FootNotes}
            If (Not (parentSamplesRowByRel_8FAEE50C_9A0F_4BB4) Is Nothing) Then
                columnValuesArray(0) = parentSamplesRowByRel_8FAEE50C_9A0F_4BB4(0)
            End If
            rowClassificationsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClassificationsRow)
            Return rowClassificationsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIX(ByVal SampleIX As String) As ClassificationsRow
            Return CType(Me.Rows.Find(New Object() {SampleIX}),ClassificationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClassificationsDataTable = CType(MyBase.Clone,ClassificationsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClassificationsDataTable
        End Function
        
    End Class
    
End Class
