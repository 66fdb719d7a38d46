Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryDCPTestDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnTester As Global.System.Data.DataColumn
        
        Private columnTestDate As Global.System.Data.DataColumn
        
        Private columnDCPType As Global.System.Data.DataColumn
        
        Private columnDCPChart As Global.System.Data.DataColumn
        
        Private columnStartDepth As Global.System.Data.DataColumn
        
        Private columnProject As Global.System.Data.DataColumn
        
        Private columnTotalBlows As Global.System.Data.DataColumn
        
        Private columnReading As Global.System.Data.DataColumn
        
        Private columnmmPerBlow As Global.System.Data.DataColumn
        
        Private columnmmDepth As Global.System.Data.DataColumn
        
        Private columnCBR As Global.System.Data.DataColumn
        
        Private columnUCS As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnClient As Global.System.Data.DataColumn
        
        Private columnJobID As Global.System.Data.DataColumn
        
        Private columnLogo1 As Global.System.Data.DataColumn
        
        Private columnRefOur As Global.System.Data.DataColumn
        
        Private columnRefYour As Global.System.Data.DataColumn
        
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
        Public ReadOnly Property DCPChartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCPChart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProject
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalBlowsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalBlows
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReadingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReading
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mmPerBlowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmmPerBlow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mmDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmmDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UCSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUCS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefOurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefOur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefYourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefYour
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryDCPTestRow
            Get
                Return CType(Me.Rows(index),qryDCPTestRow)
            End Get
        End Property
        
        Public Event qryDCPTestRowChanging As qryDCPTestRowChangeEventHandler
        
        Public Event qryDCPTestRowChanged As qryDCPTestRowChangeEventHandler
        
        Public Event qryDCPTestRowDeleting As qryDCPTestRowChangeEventHandler
        
        Public Event qryDCPTestRowDeleted As qryDCPTestRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryDCPTestRow(ByVal row As qryDCPTestRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryDCPTestRow(ByVal parentDCPTestsRowByRel_DCP_qryDCP As DCPTestsRow, ByVal Tester As String, ByVal TestDate As Date, ByVal DCPType As String, ByVal DCPChart() As Byte, ByVal StartDepth As Single, ByVal Project As String, ByVal TotalBlows As Single, ByVal Reading As Single, ByVal mmPerBlow As Single, ByVal mmDepth As Decimal, ByVal CBR As String, ByVal UCS As Single, ByVal Logo() As Byte, ByVal Client As String, ByVal Logo1() As Byte, ByVal RefOur As String, ByVal RefYour As String) As qryDCPTestRow
            Dim rowqryDCPTestRow As qryDCPTestRow = CType(Me.NewRow,qryDCPTestRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Tester, TestDate, DCPType, DCPChart, StartDepth, Project, TotalBlows, Reading, mmPerBlow, mmDepth, CBR, UCS, Logo, Client, Nothing, Logo1, RefOur, RefYour}
            If (Not (parentDCPTestsRowByRel_DCP_qryDCP) Is Nothing) Then
                columnValuesArray(0) = parentDCPTestsRowByRel_DCP_qryDCP(0)
            End If
            rowqryDCPTestRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryDCPTestRow)
            Return rowqryDCPTestRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryDCPTestDataTable = CType(MyBase.Clone,qryDCPTestDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryDCPTestDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnTester = MyBase.Columns("Tester")
            Me.columnTestDate = MyBase.Columns("TestDate")
            Me.columnDCPType = MyBase.Columns("DCPType")
            Me.columnDCPChart = MyBase.Columns("DCPChart")
            Me.columnStartDepth = MyBase.Columns("StartDepth")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnTotalBlows = MyBase.Columns("TotalBlows")
            Me.columnReading = MyBase.Columns("Reading")
            Me.columnmmPerBlow = MyBase.Columns("mmPerBlow")
            Me.columnmmDepth = MyBase.Columns("mmDepth")
            Me.columnCBR = MyBase.Columns("CBR")
            Me.columnUCS = MyBase.Columns("UCS")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnClient = MyBase.Columns("Client")
            Me.columnJobID = MyBase.Columns("JobID")
            Me.columnLogo1 = MyBase.Columns("Logo1")
            Me.columnRefOur = MyBase.Columns("RefOur")
            Me.columnRefYour = MyBase.Columns("RefYour")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSampleIX = New Global.System.Data.DataColumn("SampleIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleIX)
            Me.columnTester = New Global.System.Data.DataColumn("Tester", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTester)
            Me.columnTestDate = New Global.System.Data.DataColumn("TestDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestDate)
            Me.columnDCPType = New Global.System.Data.DataColumn("DCPType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCPType)
            Me.columnDCPChart = New Global.System.Data.DataColumn("DCPChart", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCPChart)
            Me.columnStartDepth = New Global.System.Data.DataColumn("StartDepth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDepth)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnTotalBlows = New Global.System.Data.DataColumn("TotalBlows", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBlows)
            Me.columnReading = New Global.System.Data.DataColumn("Reading", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReading)
            Me.columnmmPerBlow = New Global.System.Data.DataColumn("mmPerBlow", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmmPerBlow)
            Me.columnmmDepth = New Global.System.Data.DataColumn("mmDepth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmmDepth)
            Me.columnCBR = New Global.System.Data.DataColumn("CBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBR)
            Me.columnUCS = New Global.System.Data.DataColumn("UCS", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCS)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnClient = New Global.System.Data.DataColumn("Client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient)
            Me.columnJobID = New Global.System.Data.DataColumn("JobID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobID)
            Me.columnLogo1 = New Global.System.Data.DataColumn("Logo1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo1)
            Me.columnRefOur = New Global.System.Data.DataColumn("RefOur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefOur)
            Me.columnRefYour = New Global.System.Data.DataColumn("RefYour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefYour)
            Me.columnSampleIX.MaxLength = 12
            Me.columnTester.MaxLength = 20
            Me.columnDCPType.MaxLength = 20
            Me.columnProject.MaxLength = 50
            Me.columnCBR.MaxLength = 8
            Me.columnClient.MaxLength = 50
            Me.columnJobID.AutoIncrement = true
            Me.columnRefOur.MaxLength = 40
            Me.columnRefYour.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryDCPTestRow() As qryDCPTestRow
            Return CType(Me.NewRow,qryDCPTestRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryDCPTestRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryDCPTestRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryDCPTestRowChangedEvent) Is Nothing) Then
                RaiseEvent qryDCPTestRowChanged(Me, New qryDCPTestRowChangeEvent(CType(e.Row,qryDCPTestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryDCPTestRowChangingEvent) Is Nothing) Then
                RaiseEvent qryDCPTestRowChanging(Me, New qryDCPTestRowChangeEvent(CType(e.Row,qryDCPTestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryDCPTestRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryDCPTestRowDeleted(Me, New qryDCPTestRowChangeEvent(CType(e.Row,qryDCPTestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryDCPTestRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryDCPTestRowDeleting(Me, New qryDCPTestRowChangeEvent(CType(e.Row,qryDCPTestRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryDCPTestRow(ByVal row As qryDCPTestRow)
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
            attribute2.FixedValue = "qryDCPTestDataTable"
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
    Partial Public Class DocumentNosDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDocNo As Global.System.Data.DataColumn
        
        Private columnReport_Section As Global.System.Data.DataColumn
        
        Private columnReport_Name As Global.System.Data.DataColumn
        
        Private columnDocument_Number As Global.System.Data.DataColumn
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DocumentNos"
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
        Public ReadOnly Property DocNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Report_SectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport_Section
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Report_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Document_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocument_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleIX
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DocumentNosRow
            Get
                Return CType(Me.Rows(index),DocumentNosRow)
            End Get
        End Property
        
        Public Event DocumentNosRowChanging As DocumentNosRowChangeEventHandler
        
        Public Event DocumentNosRowChanged As DocumentNosRowChangeEventHandler
        
        Public Event DocumentNosRowDeleting As DocumentNosRowChangeEventHandler
        
        Public Event DocumentNosRowDeleted As DocumentNosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDocumentNosRow(ByVal row As DocumentNosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDocumentNosRow(ByVal Report_Section As String, ByVal Report_Name As String, ByVal Document_Number As String, ByVal parentqrySoilSummaryRowByqrySoilSummary_DocumentNos As qrySoilSummaryRow) As DocumentNosRow
            Dim rowDocumentNosRow As DocumentNosRow = CType(Me.NewRow,DocumentNosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Report_Section, Report_Name, Document_Number, Nothing}
            If (Not (parentqrySoilSummaryRowByqrySoilSummary_DocumentNos) Is Nothing) Then
                columnValuesArray(4) = parentqrySoilSummaryRowByqrySoilSummary_DocumentNos(3)
            End If
            rowDocumentNosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDocumentNosRow)
            Return rowDocumentNosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByDocNo(ByVal DocNo As Integer) As DocumentNosRow
            Return CType(Me.Rows.Find(New Object() {DocNo}),DocumentNosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DocumentNosDataTable = CType(MyBase.Clone,DocumentNosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DocumentNosDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDocNo = MyBase.Columns("DocNo")
            Me.columnReport_Section = MyBase.Columns("Report Section")
            Me.columnReport_Name = MyBase.Columns("Report Name")
            Me.columnDocument_Number = MyBase.Columns("Document Number")
            Me.columnSampleIX = MyBase.Columns("SampleIX")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDocNo = New Global.System.Data.DataColumn("DocNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocNo)
            Me.columnReport_Section = New Global.System.Data.DataColumn("Report Section", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_Section)
            Me.columnReport_Name = New Global.System.Data.DataColumn("Report Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReport_Name)
            Me.columnDocument_Number = New Global.System.Data.DataColumn("Document Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocument_Number)
            Me.columnSampleIX = New Global.System.Data.DataColumn("SampleIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleIX)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnDocNo}, true))
            Me.columnDocNo.AutoIncrement = true
            Me.columnDocNo.AllowDBNull = false
            Me.columnDocNo.Unique = true
            Me.columnReport_Section.MaxLength = 40
            Me.columnReport_Name.MaxLength = 100
            Me.columnDocument_Number.MaxLength = 40
            Me.columnSampleIX.MaxLength = 12
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDocumentNosRow() As DocumentNosRow
            Return CType(Me.NewRow,DocumentNosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DocumentNosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DocumentNosRow)
        End Function
        
    End Class
    
End Class
