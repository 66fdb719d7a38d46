Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HolidaysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HolidaysRowDeletingEvent) Is Nothing) Then
                RaiseEvent HolidaysRowDeleting(Me, New HolidaysRowChangeEvent(CType(e.Row,HolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveHolidaysRow(ByVal row As HolidaysRow)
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
            attribute2.FixedValue = "HolidaysDataTable"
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
        
        Private Sub HolidaysDataTable_HolidaysRowChanging(ByVal sender As System.Object, ByVal e As HolidaysRowChangeEvent) Handles Me.HolidaysRowChanging
            
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class qrySoilSummaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnClient As Global.System.Data.DataColumn
        
        Private columnProject As Global.System.Data.DataColumn
        
        Private columnJobID As Global.System.Data.DataColumn
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnClientRef As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnPass75000 As Global.System.Data.DataColumn
        
        Private columnPass63000 As Global.System.Data.DataColumn
        
        Private columnPass53000 As Global.System.Data.DataColumn
        
        Private columnPass37500 As Global.System.Data.DataColumn
        
        Private columnPass26500 As Global.System.Data.DataColumn
        
        Private columnPass19000 As Global.System.Data.DataColumn
        
        Private columnPass13200 As Global.System.Data.DataColumn
        
        Private columnPass04750 As Global.System.Data.DataColumn
        
        Private columnPass00250 As Global.System.Data.DataColumn
        
        Private columnPass00150 As Global.System.Data.DataColumn
        
        Private columnPass00075 As Global.System.Data.DataColumn
        
        Private columnGM As Global.System.Data.DataColumn
        
        Private columnHPass00600 As Global.System.Data.DataColumn
        
        Private columnHPass00500 As Global.System.Data.DataColumn
        
        Private columnHPass00260 As Global.System.Data.DataColumn
        
        Private columnHPass00150 As Global.System.Data.DataColumn
        
        Private columnHPass00100 As Global.System.Data.DataColumn
        
        Private columnHPass00074 As Global.System.Data.DataColumn
        
        Private columnHPass00050 As Global.System.Data.DataColumn
        
        Private columnHPass00036 As Global.System.Data.DataColumn
        
        Private columnHPass00020 As Global.System.Data.DataColumn
        
        Private columnHPass00015 As Global.System.Data.DataColumn
        
        Private columnLL As Global.System.Data.DataColumn
        
        Private columnPI As Global.System.Data.DataColumn
        
        Private columnLS As Global.System.Data.DataColumn
        
        Private columnExpanChart As Global.System.Data.DataColumn
        
        Private columnMDD As Global.System.Data.DataColumn
        
        Private columnOMC As Global.System.Data.DataColumn
        
        Private columnCBR100 As Global.System.Data.DataColumn
        
        Private columnCBR98 As Global.System.Data.DataColumn
        
        Private columnCBR97 As Global.System.Data.DataColumn
        
        Private columnCBR95 As Global.System.Data.DataColumn
        
        Private columnCBR93 As Global.System.Data.DataColumn
        
        Private columnCBR90 As Global.System.Data.DataColumn
        
        Private columnSwell As Global.System.Data.DataColumn
        
        Private columnUCS100 As Global.System.Data.DataColumn
        
        Private columnUCS98 As Global.System.Data.DataColumn
        
        Private columnUCS97 As Global.System.Data.DataColumn
        
        Private columnUCS95 As Global.System.Data.DataColumn
        
        Private columnUCS93 As Global.System.Data.DataColumn
        
        Private columnUCS90 As Global.System.Data.DataColumn
        
        Private columnDateGotSamples As Global.System.Data.DataColumn
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnSampledBy As Global.System.Data.DataColumn
        
        Private columnAASHTO As Global.System.Data.DataColumn
        
        Private columnUnified As Global.System.Data.DataColumn
        
        Private columnTRH14 As Global.System.Data.DataColumn
        
        Private columnCOLTO As Global.System.Data.DataColumn
        
        Private columnGraph As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnLogo1 As Global.System.Data.DataColumn
        
        Private columnSieve_Pass02000 As Global.System.Data.DataColumn
        
        Private columnSieve_Pass00425 As Global.System.Data.DataColumn
        
        Private columnMech_Pass02000 As Global.System.Data.DataColumn
        
        Private columnMech_Pass00425 As Global.System.Data.DataColumn
        
        Private columnITS1 As Global.System.Data.DataColumn
        
        Private columnITS2 As Global.System.Data.DataColumn
        
        Private columnITSComp1 As Global.System.Data.DataColumn
        
        Private columnITSComp2 As Global.System.Data.DataColumn
        
        Private columnReqTRH14 As Global.System.Data.DataColumn
        
        Private columnReqCOLTO As Global.System.Data.DataColumn
        
        Private columnFootNotes As Global.System.Data.DataColumn
        
        Private columnProjectRef As Global.System.Data.DataColumn
        
        Private columnCH As Global.System.Data.DataColumn
        
        Private columnLayer As Global.System.Data.DataColumn
        
        Private columnCemMixType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qrySoilSummary"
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
        Public ReadOnly Property ClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass75000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass75000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass63000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass63000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass53000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass53000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Pass37500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass37500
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
        Public ReadOnly Property Pass04750Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass04750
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HPass00600Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPass00600
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HPass00500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPass00500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HPass00260Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPass00260
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HPass00150Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPass00150
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HPass00100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPass00100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HPass00074Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPass00074
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HPass00050Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPass00050
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HPass00036Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPass00036
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HPass00020Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPass00020
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HPass00015Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHPass00015
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExpanChartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpanChart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR98Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR98
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR97Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR97
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR93Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR93
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SwellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UCS100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCS100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UCS98Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCS98
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UCS97Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCS97
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UCS95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCS95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UCS93Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCS93
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UCS90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCS90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateGotSamplesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateGotSamples
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampledByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampledBy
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
        Public ReadOnly Property GraphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGraph
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sieve_Pass02000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSieve_Pass02000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sieve_Pass00425Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSieve_Pass00425
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mech_Pass02000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMech_Pass02000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mech_Pass00425Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMech_Pass00425
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnITS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnITS2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITSComp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnITSComp1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ITSComp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnITSComp2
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
        Public ReadOnly Property FootNotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFootNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LayerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CemMixTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCemMixType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qrySoilSummaryRow
            Get
                Return CType(Me.Rows(index),qrySoilSummaryRow)
            End Get
        End Property
        
        Public Event qrySoilSummaryRowChanging As qrySoilSummaryRowChangeEventHandler
        
        Public Event qrySoilSummaryRowChanged As qrySoilSummaryRowChangeEventHandler
        
        Public Event qrySoilSummaryRowDeleting As qrySoilSummaryRowChangeEventHandler
        
        Public Event qrySoilSummaryRowDeleted As qrySoilSummaryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqrySoilSummaryRow(ByVal row As qrySoilSummaryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqrySoilSummaryRow( _
                    ByVal Client As String,  _
                    ByVal Project As String,  _
                    ByVal _parentSamplesRowBy_F3BF70E5_4BD2_4269_A80B_6BBB55D383DE_1 As SamplesRow,  _
                    ByVal ClientRef As String,  _
                    ByVal Description As String,  _
                    ByVal Pass75000 As Single,  _
                    ByVal Pass63000 As Single,  _
                    ByVal Pass53000 As Single,  _
                    ByVal Pass37500 As Single,  _
                    ByVal Pass26500 As Single,  _
                    ByVal Pass19000 As Single,  _
                    ByVal Pass13200 As Single,  _
                    ByVal Pass04750 As Single,  _
                    ByVal Pass00250 As Single,  _
                    ByVal Pass00150 As Single,  _
                    ByVal Pass00075 As Single,  _
                    ByVal GM As Single,  _
                    ByVal HPass00600 As Single,  _
                    ByVal HPass00500 As Single,  _
                    ByVal HPass00260 As Single,  _
                    ByVal HPass00150 As Single,  _
                    ByVal HPass00100 As Single,  _
                    ByVal HPass00074 As Single,  _
                    ByVal HPass00050 As Single,  _
                    ByVal HPass00036 As Single,  _
                    ByVal HPass00020 As Single,  _
                    ByVal HPass00015 As Single,  _
                    ByVal LL As String,  _
                    ByVal PI As String,  _
                    ByVal LS As String,  _
                    ByVal ExpanChart() As Byte,  _
                    ByVal MDD As Single,  _
                    ByVal OMC As Single,  _
                    ByVal CBR100 As Double,  _
                    ByVal CBR98 As Double,  _
                    ByVal CBR97 As Double,  _
                    ByVal CBR95 As Double,  _
                    ByVal CBR93 As Double,  _
                    ByVal CBR90 As Double,  _
                    ByVal Swell As Single,  _
                    ByVal UCS100 As Single,  _
                    ByVal UCS98 As Single,  _
                    ByVal UCS97 As Single,  _
                    ByVal UCS95 As Single,  _
                    ByVal UCS93 As Single,  _
                    ByVal UCS90 As Single,  _
                    ByVal DateGotSamples As Date,  _
                    ByVal Position As String,  _
                    ByVal SampledBy As String,  _
                    ByVal AASHTO As String,  _
                    ByVal Unified As String,  _
                    ByVal TRH14 As String,  _
                    ByVal COLTO As String,  _
                    ByVal Graph() As Byte,  _
                    ByVal Logo() As Byte,  _
                    ByVal Logo1() As Byte,  _
                    ByVal Sieve_Pass02000 As Single,  _
                    ByVal Sieve_Pass00425 As Single,  _
                    ByVal Mech_Pass02000 As Single,  _
                    ByVal Mech_Pass00425 As Single,  _
                    ByVal ITS1 As Single,  _
                    ByVal ITS2 As Single,  _
                    ByVal ITSComp1 As Single,  _
                    ByVal ITSComp2 As Single,  _
                    ByVal ReqTRH14 As String,  _
                    ByVal ReqCOLTO As String,  _
                    ByVal FootNotes As String,  _
                    ByVal ProjectRef As String,  _
                    ByVal CH As String,  _
                    ByVal Layer As String,  _
                    ByVal CemMixType As String) As qrySoilSummaryRow
            Dim rowqrySoilSummaryRow As qrySoilSummaryRow = CType(Me.NewRow,qrySoilSummaryRow)
            Dim columnValuesArray() As Object = New Object() {Client, Project, Nothing, Nothing, ClientRef, Description, Pass75000, Pass63000, Pass53000, Pass37500, Pass26500, Pass19000, Pass13200, Pass04750, Pass00250, Pass00150, Pass00075, GM, HPass00600, HPass00500, HPass00260, HPass00150, HPass00100, HPass00074, HPass00050, HPass00036, HPass00020, HPass00015, LL, PI, LS, ExpanChart, MDD, OMC, CBR100, CBR98, CBR97, CBR95, CBR93, CBR90, Swell, UCS100, UCS98, UCS97, UCS95, UCS93, UCS90, DateGotSamples, Position, SampledBy, AASHTO, Unified, TRH14, COLTO, Graph, Logo, Logo1, Sieve_Pass02000, Sieve_Pass00425, Mech_Pass02000, Mech_Pass00425, ITS1, ITS2, ITSComp1, ITSComp2, ReqTRH14, ReqCOLTO, FootNotes, ProjectRef, CH, Layer, CemMixType}
            If (Not (_parentSamplesRowBy_F3BF70E5_4BD2_4269_A80B_6BBB55D383DE_1) Is Nothing) Then
                columnValuesArray(3) = _parentSamplesRowBy_F3BF70E5_4BD2_4269_A80B_6BBB55D383DE_1(0)
            End If
            rowqrySoilSummaryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqrySoilSummaryRow)
            Return rowqrySoilSummaryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qrySoilSummaryDataTable = CType(MyBase.Clone,qrySoilSummaryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qrySoilSummaryDataTable
        End Function
        
    End Class
    
End Class
