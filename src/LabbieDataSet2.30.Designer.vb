Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClassificationsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnFACT = MyBase.Columns("FACT")
            Me.columnFlakiness = MyBase.Columns("Flakiness")
            Me.columnAASHTO = MyBase.Columns("AASHTO")
            Me.columnUnified = MyBase.Columns("Unified")
            Me.columnTRH14 = MyBase.Columns("TRH14")
            Me.columnCOLTO = MyBase.Columns("COLTO")
            Me.columnCrush = MyBase.Columns("Crush")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnTRH14Why = MyBase.Columns("TRH14Why")
            Me.columnCOLTOWhy = MyBase.Columns("COLTOWhy")
            Me.columnACV = MyBase.Columns("ACV")
            Me.columnSandEq = MyBase.Columns("SandEq")
            Me.columnReqTRH14 = MyBase.Columns("ReqTRH14")
            Me.columnReqCOLTO = MyBase.Columns("ReqCOLTO")
            Me.columnRockType = MyBase.Columns("RockType")
            Me.columnRockgroup = MyBase.Columns("Rockgroup")
            Me.columnDurMillIndex = MyBase.Columns("DurMillIndex")
            Me.columnPass425xDMI = MyBase.Columns("Pass425xDMI")
            Me.columnFACTWet = MyBase.Columns("FACTWet")
            Me.columnFootNotes = MyBase.Columns("FootNotes")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSampleIX = New Global.System.Data.DataColumn("SampleIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleIX)
            Me.columnFACT = New Global.System.Data.DataColumn("FACT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACT)
            Me.columnFlakiness = New Global.System.Data.DataColumn("Flakiness", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlakiness)
            Me.columnAASHTO = New Global.System.Data.DataColumn("AASHTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAASHTO)
            Me.columnUnified = New Global.System.Data.DataColumn("Unified", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnified)
            Me.columnTRH14 = New Global.System.Data.DataColumn("TRH14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRH14)
            Me.columnCOLTO = New Global.System.Data.DataColumn("COLTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLTO)
            Me.columnCrush = New Global.System.Data.DataColumn("Crush", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrush)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnTRH14Why = New Global.System.Data.DataColumn("TRH14Why", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRH14Why)
            Me.columnCOLTOWhy = New Global.System.Data.DataColumn("COLTOWhy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLTOWhy)
            Me.columnACV = New Global.System.Data.DataColumn("ACV", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACV)
            Me.columnSandEq = New Global.System.Data.DataColumn("SandEq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSandEq)
            Me.columnReqTRH14 = New Global.System.Data.DataColumn("ReqTRH14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqTRH14)
            Me.columnReqCOLTO = New Global.System.Data.DataColumn("ReqCOLTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqCOLTO)
            Me.columnRockType = New Global.System.Data.DataColumn("RockType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRockType)
            Me.columnRockgroup = New Global.System.Data.DataColumn("Rockgroup", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRockgroup)
            Me.columnDurMillIndex = New Global.System.Data.DataColumn("DurMillIndex", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDurMillIndex)
            Me.columnPass425xDMI = New Global.System.Data.DataColumn("Pass425xDMI", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass425xDMI)
            Me.columnFACTWet = New Global.System.Data.DataColumn("FACTWet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACTWet)
            Me.columnFootNotes = New Global.System.Data.DataColumn("FootNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFootNotes)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX}, true))
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.Unique = true
            Me.columnSampleIX.MaxLength = 12
            Me.columnAASHTO.MaxLength = 12
            Me.columnUnified.MaxLength = 12
            Me.columnTRH14.MaxLength = 12
            Me.columnCOLTO.MaxLength = 12
            Me.columnCrush.MaxLength = 10
            Me.columnNotes.MaxLength = 200
            Me.columnTRH14Why.MaxLength = 200
            Me.columnCOLTOWhy.MaxLength = 200
            Me.columnReqTRH14.MaxLength = 12
            Me.columnReqCOLTO.MaxLength = 20
            Me.columnFootNotes.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function NewClassificationsRow() As ClassificationsRow
            Return CType(Me.NewRow,ClassificationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClassificationsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClassificationsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ClassificationsRowChangedEvent) Is Nothing) Then
                RaiseEvent ClassificationsRowChanged(Me, New ClassificationsRowChangeEvent(CType(e.Row,ClassificationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ClassificationsRowChangingEvent) Is Nothing) Then
                RaiseEvent ClassificationsRowChanging(Me, New ClassificationsRowChangeEvent(CType(e.Row,ClassificationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ClassificationsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ClassificationsRowDeleted(Me, New ClassificationsRowChangeEvent(CType(e.Row,ClassificationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ClassificationsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ClassificationsRowDeleting(Me, New ClassificationsRowChangeEvent(CType(e.Row,ClassificationsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub RemoveClassificationsRow(ByVal row As ClassificationsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
            attribute2.FixedValue = "ClassificationsDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AtterbergDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnPrIX As Global.System.Data.DataColumn
        
        Private columnTester As Global.System.Data.DataColumn
        
        Private columnTestDate As Global.System.Data.DataColumn
        
        Private columnLL1TinNo As Global.System.Data.DataColumn
        
        Private columnLL1MassWet As Global.System.Data.DataColumn
        
        Private columnLL1MassDry As Global.System.Data.DataColumn
        
        Private columnLL1MassTin As Global.System.Data.DataColumn
        
        Private columnLL1NoTaps As Global.System.Data.DataColumn
        
        Private columnLL2TinNo As Global.System.Data.DataColumn
        
        Private columnLL2MassWet As Global.System.Data.DataColumn
        
        Private columnLL2MassDry As Global.System.Data.DataColumn
        
        Private columnLL2MassTin As Global.System.Data.DataColumn
        
        Private columnLL2NoTaps As Global.System.Data.DataColumn
        
        Private columnLL3TinNo As Global.System.Data.DataColumn
        
        Private columnLL3MassWet As Global.System.Data.DataColumn
        
        Private columnLL3MassDry As Global.System.Data.DataColumn
        
        Private columnLL3MassTin As Global.System.Data.DataColumn
        
        Private columnLL3NoTaps As Global.System.Data.DataColumn
        
        Private columnPI1TinNo As Global.System.Data.DataColumn
        
        Private columnPI1MassWet As Global.System.Data.DataColumn
        
        Private columnPI1MassDry As Global.System.Data.DataColumn
        
        Private columnPI1MassTin As Global.System.Data.DataColumn
        
        Private columnPI1NoTaps As Global.System.Data.DataColumn
        
        Private columnPI2TinNo As Global.System.Data.DataColumn
        
        Private columnPI2MassWet As Global.System.Data.DataColumn
        
        Private columnPI2MassDry As Global.System.Data.DataColumn
        
        Private columnPI2MassTin As Global.System.Data.DataColumn
        
        Private columnPI2NoTaps As Global.System.Data.DataColumn
        
        Private columnLS1TinNo As Global.System.Data.DataColumn
        
        Private columnLS1Shrink As Global.System.Data.DataColumn
        
        Private columnLS2TinNo As Global.System.Data.DataColumn
        
        Private columnLS2Shrink As Global.System.Data.DataColumn
        
        Private columnLS3TinNo As Global.System.Data.DataColumn
        
        Private columnLS3Shrink As Global.System.Data.DataColumn
        
        Private columnLL1pt As Global.System.Data.DataColumn
        
        Private columnPL As Global.System.Data.DataColumn
        
        Private columnLL As Global.System.Data.DataColumn
        
        Private columnPI As Global.System.Data.DataColumn
        
        Private columnLS As Global.System.Data.DataColumn
        
        Private columnPas00020 As Global.System.Data.DataColumn
        
        Private columnExpanChart As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Atterberg"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property SampleIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PrIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property TesterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTester
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property TestDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL1TinNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL1TinNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL1MassWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL1MassWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL1MassDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL1MassDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL1MassTinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL1MassTin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL1NoTapsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL1NoTaps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL2TinNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL2TinNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL2MassWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL2MassWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL2MassDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL2MassDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL2MassTinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL2MassTin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL2NoTapsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL2NoTaps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL3TinNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL3TinNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL3MassWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL3MassWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL3MassDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL3MassDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL3MassTinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL3MassTin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL3NoTapsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL3NoTaps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PI1TinNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI1TinNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PI1MassWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI1MassWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PI1MassDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI1MassDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PI1MassTinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI1MassTin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PI1NoTapsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI1NoTaps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PI2TinNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI2TinNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PI2MassWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI2MassWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PI2MassDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI2MassDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PI2MassTinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI2MassTin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PI2NoTapsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI2NoTaps
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LS1TinNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS1TinNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LS1ShrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS1Shrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LS2TinNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS2TinNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LS2ShrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS2Shrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LS3TinNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS3TinNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LS3ShrinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS3Shrink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LL1ptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL1pt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property PIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property LSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property Pas00020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPas00020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public ReadOnly Property ExpanChartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpanChart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AtterbergRow
            Get
                Return CType(Me.Rows(index),AtterbergRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AtterbergRowChanging As AtterbergRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AtterbergRowChanged As AtterbergRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AtterbergRowDeleting As AtterbergRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event AtterbergRowDeleted As AtterbergRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Sub AddAtterbergRow(ByVal row As AtterbergRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overloads Function AddAtterbergRow( _
                    ByVal parentSamplesRowByRel_6E8216D9_A911_4954 As SamplesRow,  _
                    ByVal PrIX As String,  _
                    ByVal Tester As String,  _
                    ByVal TestDate As Date,  _
                    ByVal LL1TinNo As String,  _
                    ByVal LL1MassWet As Single,  _
                    ByVal LL1MassDry As Single,  _
                    ByVal LL1MassTin As Single,  _
                    ByVal LL1NoTaps As Single,  _
                    ByVal LL2TinNo As String,  _
                    ByVal LL2MassWet As Single,  _
                    ByVal LL2MassDry As Single,  _
                    ByVal LL2MassTin As Single,  _
                    ByVal LL2NoTaps As Single,  _
                    ByVal LL3TinNo As String,  _
                    ByVal LL3MassWet As Single,  _
                    ByVal LL3MassDry As Single,  _
                    ByVal LL3MassTin As Single,  _
                    ByVal LL3NoTaps As Single,  _
                    ByVal PI1TinNo As String,  _
                    ByVal PI1MassWet As Single,  _
                    ByVal PI1MassDry As Single,  _
                    ByVal PI1MassTin As Single,  _
                    ByVal PI1NoTaps As Single,  _
                    ByVal PI2TinNo As String,  _
                    ByVal PI2MassWet As Single,  _
                    ByVal PI2MassDry As Single,  _
                    ByVal PI2MassTin As Single,  _
                    ByVal PI2NoTaps As Single,  _
                    ByVal LS1TinNo As Single,  _
                    ByVal LS1Shrink As Single,  _
                    ByVal LS2TinNo As Single,  _
                    ByVal LS2Shrink As Single,  _
                    ByVal LS3TinNo As Single,  _
                    ByVal LS3Shrink As Single,  _
                    ByVal LL1pt As Single,  _
                    ByVal PL As Single,  _
                    ByVal LL As String,  _
                    ByVal PI As String,  _
                    ByVal LS As String,  _
                    ByVal Pas00020 As Single,  _
                    ByVal ExpanChart() As Byte) As AtterbergRow
            Dim rowAtterbergRow As AtterbergRow = CType(Me.NewRow,AtterbergRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PrIX, Tester, TestDate, LL1TinNo, LL1MassWet, LL1MassDry, LL1MassTin, LL1NoTaps, LL2TinNo, LL2MassWet, LL2MassDry, LL2MassTin, LL2NoTaps, LL3TinNo, LL3MassWet, LL3MassDry, LL3MassTin, LL3NoTaps, PI1TinNo, PI1MassWet, PI1MassDry, PI1MassTin, PI1NoTaps, PI2TinNo, PI2MassWet, PI2MassDry, PI2MassTin, PI2NoTaps, LS1TinNo, LS1Shrink, LS2TinNo, LS2Shrink, LS3TinNo, LS3Shrink, LL1pt, PL, LL, PI, LS, Pas00020, ExpanChart}
            If (Not (parentSamplesRowByRel_6E8216D9_A911_4954) Is Nothing) Then
                columnValuesArray(0) = parentSamplesRowByRel_6E8216D9_A911_4954(0)
            End If
            rowAtterbergRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAtterbergRow)
            Return rowAtterbergRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Function FindBySampleIX(ByVal SampleIX As String) As AtterbergRow
            Return CType(Me.Rows.Find(New Object() {SampleIX}),AtterbergRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AtterbergDataTable = CType(MyBase.Clone,AtterbergDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AtterbergDataTable()
        End Function
        
    End Class
    
End Class
