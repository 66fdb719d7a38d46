Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SieveDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
            attribute2.FixedValue = "SieveDataTable"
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
    Public Class MODdataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnPercWater As Global.System.Data.DataColumn
        
        Private _columnUse_ As Global.System.Data.DataColumn
        
        Private columnMould As Global.System.Data.DataColumn
        
        Private columnMassMould As Global.System.Data.DataColumn
        
        Private columnMassMouldWet As Global.System.Data.DataColumn
        
        Private columnMassWet As Global.System.Data.DataColumn
        
        Private columnMouldVol As Global.System.Data.DataColumn
        
        Private columnWetDens As Global.System.Data.DataColumn
        
        Private columnTinNo As Global.System.Data.DataColumn
        
        Private columnMassTinWet As Global.System.Data.DataColumn
        
        Private columnMassTinDry As Global.System.Data.DataColumn
        
        Private columnMassTin As Global.System.Data.DataColumn
        
        Private columnMC As Global.System.Data.DataColumn
        
        Private columnHygroM As Global.System.Data.DataColumn
        
        Private _columnUse4Avg_ As Global.System.Data.DataColumn
        
        Private columnHygroCorr As Global.System.Data.DataColumn
        
        Private columnMoist As Global.System.Data.DataColumn
        
        Private columnDryDens As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MODdata"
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
        Public ReadOnly Property PercWaterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercWater
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Use_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnUse_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MouldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMould
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassMouldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassMould
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassMouldWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassMouldWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MouldVolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMouldVol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WetDensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWetDens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TinNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTinNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTinWetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTinWet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTinDryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTinDry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HygroMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHygroM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Use4Avg_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnUse4Avg_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HygroCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHygroCorr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MoistColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DryDensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDryDens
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MODdataRow
            Get
                Return CType(Me.Rows(index),MODdataRow)
            End Get
        End Property
        
        Public Event MODdataRowChanging As MODdataRowChangeEventHandler
        
        Public Event MODdataRowChanged As MODdataRowChangeEventHandler
        
        Public Event MODdataRowDeleting As MODdataRowChangeEventHandler
        
        Public Event MODdataRowDeleted As MODdataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMODdataRow(ByVal row As MODdataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMODdataRow(ByVal parentMODsRowByMODs_MODdata As MODsRow, ByVal PercWater As Single, ByVal _Use_ As Boolean, ByVal Mould As String, ByVal MassMould As Single, ByVal MassMouldWet As Single, ByVal MassWet As Single, ByVal MouldVol As Single, ByVal WetDens As Single, ByVal TinNo As String, ByVal MassTinWet As Single, ByVal MassTinDry As Single, ByVal MassTin As Single, ByVal MC As Single, ByVal HygroM As Single, ByVal _Use4Avg_ As Boolean, ByVal HygroCorr As Single, ByVal Moist As Single, ByVal DryDens As Single) As MODdataRow
            Dim rowMODdataRow As MODdataRow = CType(Me.NewRow,MODdataRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PercWater, _Use_, Mould, MassMould, MassMouldWet, MassWet, MouldVol, WetDens, TinNo, MassTinWet, MassTinDry, MassTin, MC, HygroM, _Use4Avg_, HygroCorr, Moist, DryDens}
            If (Not (parentMODsRowByMODs_MODdata) Is Nothing) Then
                columnValuesArray(0) = parentMODsRowByMODs_MODdata(0)
            End If
            rowMODdataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMODdataRow)
            Return rowMODdataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIXPercWater(ByVal SampleIX As String, ByVal PercWater As Single) As MODdataRow
            Return CType(Me.Rows.Find(New Object() {SampleIX, PercWater}),MODdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MODdataDataTable = CType(MyBase.Clone,MODdataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MODdataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnPercWater = MyBase.Columns("PercWater")
            Me._columnUse_ = MyBase.Columns("Use?")
            Me.columnMould = MyBase.Columns("Mould")
            Me.columnMassMould = MyBase.Columns("MassMould")
            Me.columnMassMouldWet = MyBase.Columns("MassMouldWet")
            Me.columnMassWet = MyBase.Columns("MassWet")
            Me.columnMouldVol = MyBase.Columns("MouldVol")
            Me.columnWetDens = MyBase.Columns("WetDens")
            Me.columnTinNo = MyBase.Columns("TinNo")
            Me.columnMassTinWet = MyBase.Columns("MassTinWet")
            Me.columnMassTinDry = MyBase.Columns("MassTinDry")
            Me.columnMassTin = MyBase.Columns("MassTin")
            Me.columnMC = MyBase.Columns("MC")
            Me.columnHygroM = MyBase.Columns("HygroM")
            Me._columnUse4Avg_ = MyBase.Columns("Use4Avg?")
            Me.columnHygroCorr = MyBase.Columns("HygroCorr")
            Me.columnMoist = MyBase.Columns("Moist")
            Me.columnDryDens = MyBase.Columns("DryDens")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSampleIX = New Global.System.Data.DataColumn("SampleIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleIX)
            Me.columnPercWater = New Global.System.Data.DataColumn("PercWater", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercWater)
            Me._columnUse_ = New Global.System.Data.DataColumn("Use?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnUse_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnUse_")
            Me._columnUse_.ExtendedProperties.Add("Generator_UserColumnName", "Use?")
            MyBase.Columns.Add(Me._columnUse_)
            Me.columnMould = New Global.System.Data.DataColumn("Mould", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMould)
            Me.columnMassMould = New Global.System.Data.DataColumn("MassMould", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassMould)
            Me.columnMassMouldWet = New Global.System.Data.DataColumn("MassMouldWet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassMouldWet)
            Me.columnMassWet = New Global.System.Data.DataColumn("MassWet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassWet)
            Me.columnMouldVol = New Global.System.Data.DataColumn("MouldVol", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMouldVol)
            Me.columnWetDens = New Global.System.Data.DataColumn("WetDens", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWetDens)
            Me.columnTinNo = New Global.System.Data.DataColumn("TinNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTinNo)
            Me.columnMassTinWet = New Global.System.Data.DataColumn("MassTinWet", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassTinWet)
            Me.columnMassTinDry = New Global.System.Data.DataColumn("MassTinDry", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassTinDry)
            Me.columnMassTin = New Global.System.Data.DataColumn("MassTin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassTin)
            Me.columnMC = New Global.System.Data.DataColumn("MC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMC)
            Me.columnHygroM = New Global.System.Data.DataColumn("HygroM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHygroM)
            Me._columnUse4Avg_ = New Global.System.Data.DataColumn("Use4Avg?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnUse4Avg_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnUse4Avg_")
            Me._columnUse4Avg_.ExtendedProperties.Add("Generator_UserColumnName", "Use4Avg?")
            MyBase.Columns.Add(Me._columnUse4Avg_)
            Me.columnHygroCorr = New Global.System.Data.DataColumn("HygroCorr", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHygroCorr)
            Me.columnMoist = New Global.System.Data.DataColumn("Moist", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoist)
            Me.columnDryDens = New Global.System.Data.DataColumn("DryDens", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDryDens)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX, Me.columnPercWater}, true))
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.MaxLength = 12
            Me.columnPercWater.AllowDBNull = false
            Me.columnMould.MaxLength = 8
            Me.columnTinNo.MaxLength = 8
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMODdataRow() As MODdataRow
            Return CType(Me.NewRow,MODdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MODdataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MODdataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MODdataRowChangedEvent) Is Nothing) Then
                RaiseEvent MODdataRowChanged(Me, New MODdataRowChangeEvent(CType(e.Row,MODdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MODdataRowChangingEvent) Is Nothing) Then
                RaiseEvent MODdataRowChanging(Me, New MODdataRowChangeEvent(CType(e.Row,MODdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MODdataRowDeletedEvent) Is Nothing) Then
                RaiseEvent MODdataRowDeleted(Me, New MODdataRowChangeEvent(CType(e.Row,MODdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MODdataRowDeletingEvent) Is Nothing) Then
                RaiseEvent MODdataRowDeleting(Me, New MODdataRowChangeEvent(CType(e.Row,MODdataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMODdataRow(ByVal row As MODdataRow)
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
            attribute2.FixedValue = "MODdataDataTable"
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
    Partial Public Class SetupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCompany As Global.System.Data.DataColumn
        
        Private columnContact As Global.System.Data.DataColumn
        
        Private columnPhysical1 As Global.System.Data.DataColumn
        
        Private columnPhysical2 As Global.System.Data.DataColumn
        
        Private columnPhysical3 As Global.System.Data.DataColumn
        
        Private columnPhysicalCity As Global.System.Data.DataColumn
        
        Private columnPostal1 As Global.System.Data.DataColumn
        
        Private columnPostal2 As Global.System.Data.DataColumn
        
        Private columnPostal3 As Global.System.Data.DataColumn
        
        Private columnPostOffice As Global.System.Data.DataColumn
        
        Private columnPostcode As Global.System.Data.DataColumn
        
        Private columnTel As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnEmail As Global.System.Data.DataColumn
        
        Private columnVATNo As Global.System.Data.DataColumn
        
        Private columnVATRate As Global.System.Data.DataColumn
        
        Private columnPaymentNote As Global.System.Data.DataColumn
        
        Private columnOurBank As Global.System.Data.DataColumn
        
        Private columnInvoiceNote As Global.System.Data.DataColumn
        
        Private columnHeadNote As Global.System.Data.DataColumn
        
        Private columnFootNote As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnLogoPlace As Global.System.Data.DataColumn
        
        Private columnLogo1 As Global.System.Data.DataColumn
        
        Private columnLogo1Place As Global.System.Data.DataColumn
        
        Private columnLogo2 As Global.System.Data.DataColumn
        
        Private columnLogo2Place As Global.System.Data.DataColumn
        
        Private columnFont1 As Global.System.Data.DataColumn
        
        Private columnFont2 As Global.System.Data.DataColumn
        
        Private columnFont3 As Global.System.Data.DataColumn
        
        Private columnDBVersion As Global.System.Data.DataColumn
        
        Private columnClientRefNoOfLetters As Global.System.Data.DataColumn
        
        Private columnClientRefNoOfNumbers As Global.System.Data.DataColumn
        
        Private columnProjectRef As Global.System.Data.DataColumn
        
        Private columnBatchRef As Global.System.Data.DataColumn
        
        Private columnCubeRef As Global.System.Data.DataColumn
        
        Private columnSampleRef As Global.System.Data.DataColumn
        
        Private columnProjResetEvery As Global.System.Data.DataColumn
        
        Private columnBatResetEvery As Global.System.Data.DataColumn
        
        Private columnCubeResetEvery As Global.System.Data.DataColumn
        
        Private columnSampleResetEvery As Global.System.Data.DataColumn
        
        Private columnServerAdd As Global.System.Data.DataColumn
        
        Private columnRemarksCubes As Global.System.Data.DataColumn
        
        Private columnHtHeader As Global.System.Data.DataColumn
        
        Private columnHtFooter As Global.System.Data.DataColumn
        
        Private columnSetCubeRpt As Global.System.Data.DataColumn
        
        Private columnPath As Global.System.Data.DataColumn
        
        Private columnKey1 As Global.System.Data.DataColumn
        
        Private columnKey2 As Global.System.Data.DataColumn
        
        Private columnArchived As Global.System.Data.DataColumn
        
        Private columnJobRef As Global.System.Data.DataColumn
        
        Private columnJobResetEvery As Global.System.Data.DataColumn
        
        Private columnTypeRefs As Global.System.Data.DataColumn
        
        Private columnCoID As Global.System.Data.DataColumn
        
        Private columnAsphaltRef As Global.System.Data.DataColumn
        
        Private columnAsphaltReset As Global.System.Data.DataColumn
        
        Private columnRemarksSoil As Global.System.Data.DataColumn
        
        Private columnRemarksAsphalt As Global.System.Data.DataColumn
        
        Private columnNewDB As Global.System.Data.DataColumn
        
        Private columnLicence1 As Global.System.Data.DataColumn
        
        Private columnLicence2 As Global.System.Data.DataColumn
        
        Private columnLicence3 As Global.System.Data.DataColumn
        
        Private columnLicence4 As Global.System.Data.DataColumn
        
        Private columnLicence5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Setup"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event SetupRowChanging As SetupRowChangeEventHandler
        
        Public Event SetupRowChanged As SetupRowChangeEventHandler
        
        Public Event SetupRowDeleting As SetupRowChangeEventHandler
        
        Public Event SetupRowDeleted As SetupRowChangeEventHandler
        
    End Class
    
End Class
