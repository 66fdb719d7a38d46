Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySoilSummaryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClient = MyBase.Columns("Client")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnJobID = MyBase.Columns("JobID")
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnClientRef = MyBase.Columns("ClientRef")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnPass75000 = MyBase.Columns("Pass75000")
            Me.columnPass63000 = MyBase.Columns("Pass63000")
            Me.columnPass53000 = MyBase.Columns("Pass53000")
            Me.columnPass37500 = MyBase.Columns("Pass37500")
            Me.columnPass26500 = MyBase.Columns("Pass26500")
            Me.columnPass19000 = MyBase.Columns("Pass19000")
            Me.columnPass13200 = MyBase.Columns("Pass13200")
            Me.columnPass04750 = MyBase.Columns("Pass04750")
            Me.columnPass00250 = MyBase.Columns("Pass00250")
            Me.columnPass00150 = MyBase.Columns("Pass00150")
            Me.columnPass00075 = MyBase.Columns("Pass00075")
            Me.columnGM = MyBase.Columns("GM")
            Me.columnHPass00600 = MyBase.Columns("HPass00600")
            Me.columnHPass00500 = MyBase.Columns("HPass00500")
            Me.columnHPass00260 = MyBase.Columns("HPass00260")
            Me.columnHPass00150 = MyBase.Columns("HPass00150")
            Me.columnHPass00100 = MyBase.Columns("HPass00100")
            Me.columnHPass00074 = MyBase.Columns("HPass00074")
            Me.columnHPass00050 = MyBase.Columns("HPass00050")
            Me.columnHPass00036 = MyBase.Columns("HPass00036")
            Me.columnHPass00020 = MyBase.Columns("HPass00020")
            Me.columnHPass00015 = MyBase.Columns("HPass00015")
            Me.columnLL = MyBase.Columns("LL")
            Me.columnPI = MyBase.Columns("PI")
            Me.columnLS = MyBase.Columns("LS")
            Me.columnExpanChart = MyBase.Columns("ExpanChart")
            Me.columnMDD = MyBase.Columns("MDD")
            Me.columnOMC = MyBase.Columns("OMC")
            Me.columnCBR100 = MyBase.Columns("CBR100")
            Me.columnCBR98 = MyBase.Columns("CBR98")
            Me.columnCBR97 = MyBase.Columns("CBR97")
            Me.columnCBR95 = MyBase.Columns("CBR95")
            Me.columnCBR93 = MyBase.Columns("CBR93")
            Me.columnCBR90 = MyBase.Columns("CBR90")
            Me.columnSwell = MyBase.Columns("Swell")
            Me.columnUCS100 = MyBase.Columns("UCS100")
            Me.columnUCS98 = MyBase.Columns("UCS98")
            Me.columnUCS97 = MyBase.Columns("UCS97")
            Me.columnUCS95 = MyBase.Columns("UCS95")
            Me.columnUCS93 = MyBase.Columns("UCS93")
            Me.columnUCS90 = MyBase.Columns("UCS90")
            Me.columnDateGotSamples = MyBase.Columns("DateGotSamples")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnSampledBy = MyBase.Columns("SampledBy")
            Me.columnAASHTO = MyBase.Columns("AASHTO")
            Me.columnUnified = MyBase.Columns("Unified")
            Me.columnTRH14 = MyBase.Columns("TRH14")
            Me.columnCOLTO = MyBase.Columns("COLTO")
            Me.columnGraph = MyBase.Columns("Graph")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnLogo1 = MyBase.Columns("Logo1")
            Me.columnSieve_Pass02000 = MyBase.Columns("Sieve_Pass02000")
            Me.columnSieve_Pass00425 = MyBase.Columns("Sieve_Pass00425")
            Me.columnMech_Pass02000 = MyBase.Columns("Mech_Pass02000")
            Me.columnMech_Pass00425 = MyBase.Columns("Mech_Pass00425")
            Me.columnITS1 = MyBase.Columns("ITS1")
            Me.columnITS2 = MyBase.Columns("ITS2")
            Me.columnITSComp1 = MyBase.Columns("ITSComp1")
            Me.columnITSComp2 = MyBase.Columns("ITSComp2")
            Me.columnReqTRH14 = MyBase.Columns("ReqTRH14")
            Me.columnReqCOLTO = MyBase.Columns("ReqCOLTO")
            Me.columnFootNotes = MyBase.Columns("FootNotes")
            Me.columnProjectRef = MyBase.Columns("ProjectRef")
            Me.columnCH = MyBase.Columns("CH")
            Me.columnLayer = MyBase.Columns("Layer")
            Me.columnCemMixType = MyBase.Columns("CemMixType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClient = New Global.System.Data.DataColumn("Client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnJobID = New Global.System.Data.DataColumn("JobID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobID)
            Me.columnSampleIX = New Global.System.Data.DataColumn("SampleIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleIX)
            Me.columnClientRef = New Global.System.Data.DataColumn("ClientRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientRef)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnPass75000 = New Global.System.Data.DataColumn("Pass75000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass75000)
            Me.columnPass63000 = New Global.System.Data.DataColumn("Pass63000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass63000)
            Me.columnPass53000 = New Global.System.Data.DataColumn("Pass53000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass53000)
            Me.columnPass37500 = New Global.System.Data.DataColumn("Pass37500", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass37500)
            Me.columnPass26500 = New Global.System.Data.DataColumn("Pass26500", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass26500)
            Me.columnPass19000 = New Global.System.Data.DataColumn("Pass19000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass19000)
            Me.columnPass13200 = New Global.System.Data.DataColumn("Pass13200", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass13200)
            Me.columnPass04750 = New Global.System.Data.DataColumn("Pass04750", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass04750)
            Me.columnPass00250 = New Global.System.Data.DataColumn("Pass00250", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00250)
            Me.columnPass00150 = New Global.System.Data.DataColumn("Pass00150", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00150)
            Me.columnPass00075 = New Global.System.Data.DataColumn("Pass00075", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00075)
            Me.columnGM = New Global.System.Data.DataColumn("GM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGM)
            Me.columnHPass00600 = New Global.System.Data.DataColumn("HPass00600", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPass00600)
            Me.columnHPass00500 = New Global.System.Data.DataColumn("HPass00500", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPass00500)
            Me.columnHPass00260 = New Global.System.Data.DataColumn("HPass00260", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPass00260)
            Me.columnHPass00150 = New Global.System.Data.DataColumn("HPass00150", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPass00150)
            Me.columnHPass00100 = New Global.System.Data.DataColumn("HPass00100", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPass00100)
            Me.columnHPass00074 = New Global.System.Data.DataColumn("HPass00074", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPass00074)
            Me.columnHPass00050 = New Global.System.Data.DataColumn("HPass00050", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPass00050)
            Me.columnHPass00036 = New Global.System.Data.DataColumn("HPass00036", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPass00036)
            Me.columnHPass00020 = New Global.System.Data.DataColumn("HPass00020", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPass00020)
            Me.columnHPass00015 = New Global.System.Data.DataColumn("HPass00015", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPass00015)
            Me.columnLL = New Global.System.Data.DataColumn("LL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLL)
            Me.columnPI = New Global.System.Data.DataColumn("PI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPI)
            Me.columnLS = New Global.System.Data.DataColumn("LS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLS)
            Me.columnExpanChart = New Global.System.Data.DataColumn("ExpanChart", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpanChart)
            Me.columnMDD = New Global.System.Data.DataColumn("MDD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMDD)
            Me.columnOMC = New Global.System.Data.DataColumn("OMC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOMC)
            Me.columnCBR100 = New Global.System.Data.DataColumn("CBR100", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBR100)
            Me.columnCBR98 = New Global.System.Data.DataColumn("CBR98", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBR98)
            Me.columnCBR97 = New Global.System.Data.DataColumn("CBR97", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBR97)
            Me.columnCBR95 = New Global.System.Data.DataColumn("CBR95", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBR95)
            Me.columnCBR93 = New Global.System.Data.DataColumn("CBR93", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBR93)
            Me.columnCBR90 = New Global.System.Data.DataColumn("CBR90", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBR90)
            Me.columnSwell = New Global.System.Data.DataColumn("Swell", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSwell)
            Me.columnUCS100 = New Global.System.Data.DataColumn("UCS100", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCS100)
            Me.columnUCS98 = New Global.System.Data.DataColumn("UCS98", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCS98)
            Me.columnUCS97 = New Global.System.Data.DataColumn("UCS97", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCS97)
            Me.columnUCS95 = New Global.System.Data.DataColumn("UCS95", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCS95)
            Me.columnUCS93 = New Global.System.Data.DataColumn("UCS93", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCS93)
            Me.columnUCS90 = New Global.System.Data.DataColumn("UCS90", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCS90)
            Me.columnDateGotSamples = New Global.System.Data.DataColumn("DateGotSamples", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateGotSamples)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnSampledBy = New Global.System.Data.DataColumn("SampledBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampledBy)
            Me.columnAASHTO = New Global.System.Data.DataColumn("AASHTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAASHTO)
            Me.columnUnified = New Global.System.Data.DataColumn("Unified", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnified)
            Me.columnTRH14 = New Global.System.Data.DataColumn("TRH14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRH14)
            Me.columnCOLTO = New Global.System.Data.DataColumn("COLTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOLTO)
            Me.columnGraph = New Global.System.Data.DataColumn("Graph", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGraph)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnLogo1 = New Global.System.Data.DataColumn("Logo1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo1)
            Me.columnSieve_Pass02000 = New Global.System.Data.DataColumn("Sieve_Pass02000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSieve_Pass02000)
            Me.columnSieve_Pass00425 = New Global.System.Data.DataColumn("Sieve_Pass00425", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSieve_Pass00425)
            Me.columnMech_Pass02000 = New Global.System.Data.DataColumn("Mech_Pass02000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMech_Pass02000)
            Me.columnMech_Pass00425 = New Global.System.Data.DataColumn("Mech_Pass00425", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMech_Pass00425)
            Me.columnITS1 = New Global.System.Data.DataColumn("ITS1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITS1)
            Me.columnITS2 = New Global.System.Data.DataColumn("ITS2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITS2)
            Me.columnITSComp1 = New Global.System.Data.DataColumn("ITSComp1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITSComp1)
            Me.columnITSComp2 = New Global.System.Data.DataColumn("ITSComp2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITSComp2)
            Me.columnReqTRH14 = New Global.System.Data.DataColumn("ReqTRH14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqTRH14)
            Me.columnReqCOLTO = New Global.System.Data.DataColumn("ReqCOLTO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqCOLTO)
            Me.columnFootNotes = New Global.System.Data.DataColumn("FootNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFootNotes)
            Me.columnProjectRef = New Global.System.Data.DataColumn("ProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectRef)
            Me.columnCH = New Global.System.Data.DataColumn("CH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCH)
            Me.columnLayer = New Global.System.Data.DataColumn("Layer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayer)
            Me.columnCemMixType = New Global.System.Data.DataColumn("CemMixType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCemMixType)
            Me.columnClient.MaxLength = 50
            Me.columnProject.MaxLength = 50
            Me.columnJobID.AutoIncrement = true
            Me.columnSampleIX.MaxLength = 12
            Me.columnClientRef.MaxLength = 80
            Me.columnDescription.MaxLength = 250
            Me.columnLL.MaxLength = 6
            Me.columnPI.MaxLength = 6
            Me.columnLS.MaxLength = 6
            Me.columnCBR100.ReadOnly = true
            Me.columnCBR98.ReadOnly = true
            Me.columnCBR97.ReadOnly = true
            Me.columnCBR95.ReadOnly = true
            Me.columnCBR93.ReadOnly = true
            Me.columnCBR90.ReadOnly = true
            Me.columnPosition.MaxLength = 250
            Me.columnSampledBy.MaxLength = 80
            Me.columnAASHTO.MaxLength = 12
            Me.columnUnified.MaxLength = 12
            Me.columnTRH14.MaxLength = 12
            Me.columnCOLTO.MaxLength = 12
            Me.columnSieve_Pass02000.Caption = "Sieve.Pass02000"
            Me.columnSieve_Pass00425.Caption = "Sieve.Pass00425"
            Me.columnMech_Pass02000.Caption = "Mech.Pass02000"
            Me.columnMech_Pass00425.Caption = "Mech.Pass00425"
            Me.columnReqTRH14.MaxLength = 12
            Me.columnReqCOLTO.MaxLength = 20
            Me.columnFootNotes.MaxLength = 536870910
            Me.columnProjectRef.MaxLength = 20
            Me.columnCH.MaxLength = 80
            Me.columnLayer.MaxLength = 80
            Me.columnCemMixType.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqrySoilSummaryRow() As qrySoilSummaryRow
            Return CType(Me.NewRow,qrySoilSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qrySoilSummaryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qrySoilSummaryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent qrySoilSummaryRowChanged(Me, New qrySoilSummaryRowChangeEvent(CType(e.Row,qrySoilSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent qrySoilSummaryRowChanging(Me, New qrySoilSummaryRowChangeEvent(CType(e.Row,qrySoilSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent qrySoilSummaryRowDeleted(Me, New qrySoilSummaryRowChangeEvent(CType(e.Row,qrySoilSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent qrySoilSummaryRowDeleting(Me, New qrySoilSummaryRowChangeEvent(CType(e.Row,qrySoilSummaryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqrySoilSummaryRow(ByVal row As qrySoilSummaryRow)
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
            attribute2.FixedValue = "qrySoilSummaryDataTable"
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
    Partial Public Class DCPTestsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnPrIX As Global.System.Data.DataColumn
        
        Private columnTester As Global.System.Data.DataColumn
        
        Private columnTestDate As Global.System.Data.DataColumn
        
        Private columnDCPType As Global.System.Data.DataColumn
        
        Private columnNoBlows As Global.System.Data.DataColumn
        
        Private columnStartDepth As Global.System.Data.DataColumn
        
        Private columnDCPChart As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DCPTests"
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
        Public ReadOnly Property DCPTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCPType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoBlowsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoBlows
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DCPChartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCPChart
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DCPTestsRow
            Get
                Return CType(Me.Rows(index),DCPTestsRow)
            End Get
        End Property
        
        Public Event DCPTestsRowChanging As DCPTestsRowChangeEventHandler
        
        Public Event DCPTestsRowChanged As DCPTestsRowChangeEventHandler
        
        Public Event DCPTestsRowDeleting As DCPTestsRowChangeEventHandler
        
        Public Event DCPTestsRowDeleted As DCPTestsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDCPTestsRow(ByVal row As DCPTestsRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
