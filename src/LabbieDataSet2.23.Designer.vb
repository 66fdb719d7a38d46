Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DictionaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDictionaryRow(ByVal row As DictionaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDictionaryRow(ByVal Right As String, ByVal Wrong As String) As DictionaryRow
            Dim rowDictionaryRow As DictionaryRow = CType(Me.NewRow,DictionaryRow)
            Dim columnValuesArray() As Object = New Object() {Right, Wrong}
            rowDictionaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDictionaryRow)
            Return rowDictionaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRightWrong(ByVal Right As String, ByVal Wrong As String) As DictionaryRow
            Return CType(Me.Rows.Find(New Object() {Right, Wrong}),DictionaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DictionaryDataTable = CType(MyBase.Clone,DictionaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DictionaryDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRight = Me.Columns("Right")
            Me.columnWrong = Me.Columns("Wrong")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRight = New Global.System.Data.DataColumn("Right", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRight)
            Me.columnWrong = New Global.System.Data.DataColumn("Wrong", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnWrong)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRight, Me.columnWrong}, true))
            Me.columnRight.AllowDBNull = false
            Me.columnRight.MaxLength = 20
            Me.columnWrong.AllowDBNull = false
            Me.columnWrong.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDictionaryRow() As DictionaryRow
            Return CType(Me.NewRow,DictionaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DictionaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DictionaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DictionaryRowChangedEvent) Is Nothing) Then
                RaiseEvent DictionaryRowChanged(Me, New DictionaryRowChangeEvent(CType(e.Row,DictionaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DictionaryRowChangingEvent) Is Nothing) Then
                RaiseEvent DictionaryRowChanging(Me, New DictionaryRowChangeEvent(CType(e.Row,DictionaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DictionaryRowDeletedEvent) Is Nothing) Then
                RaiseEvent DictionaryRowDeleted(Me, New DictionaryRowChangeEvent(CType(e.Row,DictionaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DictionaryRowDeletingEvent) Is Nothing) Then
                RaiseEvent DictionaryRowDeleting(Me, New DictionaryRowChangeEvent(CType(e.Row,DictionaryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDictionaryRow(ByVal row As DictionaryRow)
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
            attribute2.FixedValue = "DictionaryDataTable"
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
    Partial Public Class HydroDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnPrIX As Global.System.Data.DataColumn
        
        Private columnTester As Global.System.Data.DataColumn
        
        Private columnTestDate As Global.System.Data.DataColumn
        
        Private columnMassTin As Global.System.Data.DataColumn
        
        Private columnSpecGrav As Global.System.Data.DataColumn
        
        Private columnHygroMF As Global.System.Data.DataColumn
        
        Private columnAirDryMass As Global.System.Data.DataColumn
        
        Private columnOvenDryMass As Global.System.Data.DataColumn
        
        Private columnGSCcorrec As Global.System.Data.DataColumn
        
        Private columnPass00600 As Global.System.Data.DataColumn
        
        Private columnPass00500 As Global.System.Data.DataColumn
        
        Private columnPass00260 As Global.System.Data.DataColumn
        
        Private columnPass00150 As Global.System.Data.DataColumn
        
        Private columnPass00100 As Global.System.Data.DataColumn
        
        Private columnPass00074 As Global.System.Data.DataColumn
        
        Private columnPass00050 As Global.System.Data.DataColumn
        
        Private columnPass00036 As Global.System.Data.DataColumn
        
        Private columnPass00020 As Global.System.Data.DataColumn
        
        Private columnPass00015 As Global.System.Data.DataColumn
        
        Private columnTinNo As Global.System.Data.DataColumn
        
        Private columnMassTinAirDry As Global.System.Data.DataColumn
        
        Private columnMassTinOvenDry As Global.System.Data.DataColumn
        
        Private columnHydrometer As Global.System.Data.DataColumn
        
        Private columnCylinder As Global.System.Data.DataColumn
        
        Private columnCorrection As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Hydro"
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
        Public ReadOnly Property MassTinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpecGravColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecGrav
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HygroMFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHygroMF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AirDryMassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAirDryMass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OvenDryMassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvenDryMass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GSCcorrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGSCcorrec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00600Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00600
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00260Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00260
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00150
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00074Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00074
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00050Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00050
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00036Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00036
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass00015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass00015
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TinNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTinNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTinAirDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTinAirDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTinOvenDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTinOvenDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HydrometerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHydrometer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CylinderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCylinder
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CorrectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorrection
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As HydroRow
            Get
                Return CType(Me.Rows(index),HydroRow)
            End Get
        End Property
        
        Public Event HydroRowChanging As HydroRowChangeEventHandler
        
        Public Event HydroRowChanged As HydroRowChangeEventHandler
        
        Public Event HydroRowDeleting As HydroRowChangeEventHandler
        
        Public Event HydroRowDeleted As HydroRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddHydroRow(ByVal row As HydroRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddHydroRow( _
                    ByVal parentSamplesRowByRel_DF598A1E_0008_43DD As SamplesRow,  _
                    ByVal PrIX As String,  _
                    ByVal Tester As String,  _
                    ByVal TestDate As Date,  _
                    ByVal MassTin As Single,  _
                    ByVal SpecGrav As Single,  _
                    ByVal HygroMF As Single,  _
                    ByVal AirDryMass As Single,  _
                    ByVal OvenDryMass As Single,  _
                    ByVal GSCcorrec As Single,  _
                    ByVal Pass00600 As Single,  _
                    ByVal Pass00500 As Single,  _
                    ByVal Pass00260 As Single,  _
                    ByVal Pass00150 As Single,  _
                    ByVal Pass00100 As Single,  _
                    ByVal Pass00074 As Single,  _
                    ByVal Pass00050 As Single,  _
                    ByVal Pass00036 As Single,  _
                    ByVal Pass00020 As Single,  _
                    ByVal Pass00015 As Single,  _
                    ByVal TinNo As String,  _
                    ByVal MassTinAirDry As Single,  _
                    ByVal MassTinOvenDry As Single,  _
                    ByVal Hydrometer As String,  _
                    ByVal Cylinder As String,  _
                    ByVal Correction As Single) As HydroRow
            Dim rowHydroRow As HydroRow = CType(Me.NewRow,HydroRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PrIX, Tester, TestDate, MassTin, SpecGrav, HygroMF, AirDryMass, OvenDryMass, GSCcorrec, Pass00600, Pass00500, Pass00260, Pass00150, Pass00100, Pass00074, Pass00050, Pass00036, Pass00020, Pass00015, TinNo, MassTinAirDry, MassTinOvenDry, Hydrometer, Cylinder, Correction}
            If (Not (parentSamplesRowByRel_DF598A1E_0008_43DD) Is Nothing) Then
                columnValuesArray(0) = parentSamplesRowByRel_DF598A1E_0008_43DD(0)
            End If
            rowHydroRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHydroRow)
            Return rowHydroRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIX(ByVal SampleIX As String) As HydroRow
            Return CType(Me.Rows.Find(New Object() {SampleIX}),HydroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HydroDataTable = CType(MyBase.Clone,HydroDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HydroDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = Me.Columns("SampleIX")
            Me.columnPrIX = Me.Columns("PrIX")
            Me.columnTester = Me.Columns("Tester")
            Me.columnTestDate = Me.Columns("TestDate")
            Me.columnMassTin = Me.Columns("MassTin")
            Me.columnSpecGrav = Me.Columns("SpecGrav")
            Me.columnHygroMF = Me.Columns("HygroMF")
            Me.columnAirDryMass = Me.Columns("AirDryMass")
            Me.columnOvenDryMass = Me.Columns("OvenDryMass")
            Me.columnGSCcorrec = Me.Columns("GSCcorrec")
            Me.columnPass00600 = Me.Columns("Pass00600")
            Me.columnPass00500 = Me.Columns("Pass00500")
            Me.columnPass00260 = Me.Columns("Pass00260")
            Me.columnPass00150 = Me.Columns("Pass00150")
            Me.columnPass00100 = Me.Columns("Pass00100")
            Me.columnPass00074 = Me.Columns("Pass00074")
            Me.columnPass00050 = Me.Columns("Pass00050")
            Me.columnPass00036 = Me.Columns("Pass00036")
            Me.columnPass00020 = Me.Columns("Pass00020")
            Me.columnPass00015 = Me.Columns("Pass00015")
            Me.columnTinNo = Me.Columns("TinNo")
            Me.columnMassTinAirDry = Me.Columns("MassTinAirDry")
            Me.columnMassTinOvenDry = Me.Columns("MassTinOvenDry")
            Me.columnHydrometer = Me.Columns("Hydrometer")
            Me.columnCylinder = Me.Columns("Cylinder")
            Me.columnCorrection = Me.Columns("Correction")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSampleIX = New Global.System.Data.DataColumn("SampleIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSampleIX)
            Me.columnPrIX = New Global.System.Data.DataColumn("PrIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPrIX)
            Me.columnTester = New Global.System.Data.DataColumn("Tester", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTester)
            Me.columnTestDate = New Global.System.Data.DataColumn("TestDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTestDate)
            Me.columnMassTin = New Global.System.Data.DataColumn("MassTin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMassTin)
            Me.columnSpecGrav = New Global.System.Data.DataColumn("SpecGrav", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSpecGrav)
            Me.columnHygroMF = New Global.System.Data.DataColumn("HygroMF", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHygroMF)
            Me.columnAirDryMass = New Global.System.Data.DataColumn("AirDryMass", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAirDryMass)
            Me.columnOvenDryMass = New Global.System.Data.DataColumn("OvenDryMass", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOvenDryMass)
            Me.columnGSCcorrec = New Global.System.Data.DataColumn("GSCcorrec", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnGSCcorrec)
            Me.columnPass00600 = New Global.System.Data.DataColumn("Pass00600", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPass00600)
            Me.columnPass00500 = New Global.System.Data.DataColumn("Pass00500", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPass00500)
            Me.columnPass00260 = New Global.System.Data.DataColumn("Pass00260", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPass00260)
            Me.columnPass00150 = New Global.System.Data.DataColumn("Pass00150", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPass00150)
            Me.columnPass00100 = New Global.System.Data.DataColumn("Pass00100", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPass00100)
            Me.columnPass00074 = New Global.System.Data.DataColumn("Pass00074", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPass00074)
            Me.columnPass00050 = New Global.System.Data.DataColumn("Pass00050", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPass00050)
            Me.columnPass00036 = New Global.System.Data.DataColumn("Pass00036", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPass00036)
            Me.columnPass00020 = New Global.System.Data.DataColumn("Pass00020", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPass00020)
            Me.columnPass00015 = New Global.System.Data.DataColumn("Pass00015", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPass00015)
            Me.columnTinNo = New Global.System.Data.DataColumn("TinNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTinNo)
            Me.columnMassTinAirDry = New Global.System.Data.DataColumn("MassTinAirDry", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMassTinAirDry)
            Me.columnMassTinOvenDry = New Global.System.Data.DataColumn("MassTinOvenDry", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMassTinOvenDry)
            Me.columnHydrometer = New Global.System.Data.DataColumn("Hydrometer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHydrometer)
            Me.columnCylinder = New Global.System.Data.DataColumn("Cylinder", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCylinder)
            Me.columnCorrection = New Global.System.Data.DataColumn("Correction", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCorrection)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX}, true))
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.Unique = true
            Me.columnSampleIX.MaxLength = 12
            Me.columnPrIX.MaxLength = 10
            Me.columnTester.MaxLength = 20
            Me.columnTinNo.MaxLength = 10
            Me.columnHydrometer.MaxLength = 20
            Me.columnCylinder.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewHydroRow() As HydroRow
            Return CType(Me.NewRow,HydroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HydroRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HydroRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HydroRowChangedEvent) Is Nothing) Then
                RaiseEvent HydroRowChanged(Me, New HydroRowChangeEvent(CType(e.Row,HydroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HydroRowChangingEvent) Is Nothing) Then
                RaiseEvent HydroRowChanging(Me, New HydroRowChangeEvent(CType(e.Row,HydroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HydroRowDeletedEvent) Is Nothing) Then
                RaiseEvent HydroRowDeleted(Me, New HydroRowChangeEvent(CType(e.Row,HydroRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
