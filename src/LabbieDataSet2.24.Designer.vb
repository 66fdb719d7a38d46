Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HydroDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HydroRowDeletingEvent) Is Nothing) Then
                RaiseEvent HydroRowDeleting(Me, New HydroRowChangeEvent(CType(e.Row,HydroRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveHydroRow(ByVal row As HydroRow)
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
            attribute2.FixedValue = "HydroDataTable"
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
    Public Class HydroTimesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnTimeRead As Global.System.Data.DataColumn
        
        Private columnHydRead As Global.System.Data.DataColumn
        
        Private columnTempRead As Global.System.Data.DataColumn
        
        Private columnDiamm As Global.System.Data.DataColumn
        
        Private columnPercFiner As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "HydroTimes"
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
        Public ReadOnly Property TimeReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeRead
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HydReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHydRead
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempReadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempRead
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiammColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiamm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercFinerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercFiner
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As HydroTimesRow
            Get
                Return CType(Me.Rows(index),HydroTimesRow)
            End Get
        End Property
        
        Public Event HydroTimesRowChanging As HydroTimesRowChangeEventHandler
        
        Public Event HydroTimesRowChanged As HydroTimesRowChangeEventHandler
        
        Public Event HydroTimesRowDeleting As HydroTimesRowChangeEventHandler
        
        Public Event HydroTimesRowDeleted As HydroTimesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddHydroTimesRow(ByVal row As HydroTimesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddHydroTimesRow(ByVal parentHydroRowByRel_60C6125D_810B_45C3 As HydroRow, ByVal TimeRead As Single, ByVal HydRead As Single, ByVal TempRead As Single, ByVal Diamm As Single, ByVal PercFiner As Single) As HydroTimesRow
            Dim rowHydroTimesRow As HydroTimesRow = CType(Me.NewRow,HydroTimesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TimeRead, HydRead, TempRead, Diamm, PercFiner}
            If (Not (parentHydroRowByRel_60C6125D_810B_45C3) Is Nothing) Then
                columnValuesArray(0) = parentHydroRowByRel_60C6125D_810B_45C3(0)
            End If
            rowHydroTimesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHydroTimesRow)
            Return rowHydroTimesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIXTimeRead(ByVal SampleIX As String, ByVal TimeRead As Single) As HydroTimesRow
            Return CType(Me.Rows.Find(New Object() {SampleIX, TimeRead}),HydroTimesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HydroTimesDataTable = CType(MyBase.Clone,HydroTimesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HydroTimesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = Me.Columns("SampleIX")
            Me.columnTimeRead = Me.Columns("TimeRead")
            Me.columnHydRead = Me.Columns("HydRead")
            Me.columnTempRead = Me.Columns("TempRead")
            Me.columnDiamm = Me.Columns("Diamm")
            Me.columnPercFiner = Me.Columns("PercFiner")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSampleIX = New Global.System.Data.DataColumn("SampleIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSampleIX)
            Me.columnTimeRead = New Global.System.Data.DataColumn("TimeRead", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTimeRead)
            Me.columnHydRead = New Global.System.Data.DataColumn("HydRead", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHydRead)
            Me.columnTempRead = New Global.System.Data.DataColumn("TempRead", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnTempRead)
            Me.columnDiamm = New Global.System.Data.DataColumn("Diamm", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDiamm)
            Me.columnPercFiner = New Global.System.Data.DataColumn("PercFiner", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPercFiner)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX, Me.columnTimeRead}, true))
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.MaxLength = 12
            Me.columnTimeRead.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewHydroTimesRow() As HydroTimesRow
            Return CType(Me.NewRow,HydroTimesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HydroTimesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HydroTimesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HydroTimesRowChangedEvent) Is Nothing) Then
                RaiseEvent HydroTimesRowChanged(Me, New HydroTimesRowChangeEvent(CType(e.Row,HydroTimesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HydroTimesRowChangingEvent) Is Nothing) Then
                RaiseEvent HydroTimesRowChanging(Me, New HydroTimesRowChangeEvent(CType(e.Row,HydroTimesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HydroTimesRowDeletedEvent) Is Nothing) Then
                RaiseEvent HydroTimesRowDeleted(Me, New HydroTimesRowChangeEvent(CType(e.Row,HydroTimesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.HydroTimesRowDeletingEvent) Is Nothing) Then
                RaiseEvent HydroTimesRowDeleting(Me, New HydroTimesRowChangeEvent(CType(e.Row,HydroTimesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveHydroTimesRow(ByVal row As HydroTimesRow)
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
            attribute2.FixedValue = "HydroTimesDataTable"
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
    Partial Public Class CBRDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnPrIX As Global.System.Data.DataColumn
        
        Private columnTester As Global.System.Data.DataColumn
        
        Private columnTestDate As Global.System.Data.DataColumn
        
        Private columnTinNo1 As Global.System.Data.DataColumn
        
        Private columnMC1 As Global.System.Data.DataColumn
        
        Private columnTinNo2 As Global.System.Data.DataColumn
        
        Private columnMC2 As Global.System.Data.DataColumn
        
        Private columnAMC As Global.System.Data.DataColumn
        
        Private columnMould1 As Global.System.Data.DataColumn
        
        Private columnMassMouldWet1 As Global.System.Data.DataColumn
        
        Private columnStartSwell1 As Global.System.Data.DataColumn
        
        Private columnFinalSwell1 As Global.System.Data.DataColumn
        
        Private columnMassMould1 As Global.System.Data.DataColumn
        
        Private columnMassWet1 As Global.System.Data.DataColumn
        
        Private columnMouldVol1 As Global.System.Data.DataColumn
        
        Private columnWetDens1 As Global.System.Data.DataColumn
        
        Private columnDryDens1 As Global.System.Data.DataColumn
        
        Private columnPercComp1 As Global.System.Data.DataColumn
        
        Private columnPercSwell1 As Global.System.Data.DataColumn
        
        Private columnMould2 As Global.System.Data.DataColumn
        
        Private columnMassMouldWet2 As Global.System.Data.DataColumn
        
        Private columnStartSwell2 As Global.System.Data.DataColumn
        
        Private columnFinalSwell2 As Global.System.Data.DataColumn
        
        Private columnMassMould2 As Global.System.Data.DataColumn
        
        Private columnMassWet2 As Global.System.Data.DataColumn
        
        Private columnMouldVol2 As Global.System.Data.DataColumn
        
        Private columnWetDens2 As Global.System.Data.DataColumn
        
        Private columnDryDens2 As Global.System.Data.DataColumn
        
        Private columnPercComp2 As Global.System.Data.DataColumn
        
        Private columnPercSwell2 As Global.System.Data.DataColumn
        
        Private columnMould3 As Global.System.Data.DataColumn
        
        Private columnMassMouldWet3 As Global.System.Data.DataColumn
        
        Private columnStartSwell3 As Global.System.Data.DataColumn
        
        Private columnFinalSwell3 As Global.System.Data.DataColumn
        
        Private columnMassMould3 As Global.System.Data.DataColumn
        
        Private columnMassWet3 As Global.System.Data.DataColumn
        
        Private columnMouldVol3 As Global.System.Data.DataColumn
        
        Private columnWetDens3 As Global.System.Data.DataColumn
        
        Private columnDryDens3 As Global.System.Data.DataColumn
        
        Private columnPercComp3 As Global.System.Data.DataColumn
        
        Private columnPercSwell3 As Global.System.Data.DataColumn
        
        Private columnPenMod063 As Global.System.Data.DataColumn
        
        Private columnPenMod127 As Global.System.Data.DataColumn
        
        Private columnPenMod190 As Global.System.Data.DataColumn
        
        Private columnPenMod254 As Global.System.Data.DataColumn
        
        Private columnPenMod317 As Global.System.Data.DataColumn
        
        Private columnPenMod381 As Global.System.Data.DataColumn
        
        Private columnPenMod444 As Global.System.Data.DataColumn
        
        Private columnPenMod508 As Global.System.Data.DataColumn
        
        Private columnPenMod571 As Global.System.Data.DataColumn
        
        Private columnPenMod635 As Global.System.Data.DataColumn
        
        Private columnPenMod698 As Global.System.Data.DataColumn
        
        Private columnPenMod762 As Global.System.Data.DataColumn
        
        Private columnPenMod825 As Global.System.Data.DataColumn
        
        Private columnPenMod889 As Global.System.Data.DataColumn
        
        Private columnPenMod952 As Global.System.Data.DataColumn
        
        Private columnPenNRB063 As Global.System.Data.DataColumn
        
        Private columnPenNRB127 As Global.System.Data.DataColumn
        
        Private columnPenNRB190 As Global.System.Data.DataColumn
        
        Private columnPenNRB254 As Global.System.Data.DataColumn
        
        Private columnPenNRB317 As Global.System.Data.DataColumn
        
        Private columnPenNRB381 As Global.System.Data.DataColumn
        
        Private columnPenNRB444 As Global.System.Data.DataColumn
        
        Private columnPenNRB508 As Global.System.Data.DataColumn
        
        Private columnPenNRB571 As Global.System.Data.DataColumn
        
        Private columnPenNRB635 As Global.System.Data.DataColumn
        
        Private columnPenNRB698 As Global.System.Data.DataColumn
        
        Private columnPenNRB762 As Global.System.Data.DataColumn
        
        Private columnPenNRB825 As Global.System.Data.DataColumn
        
        Private columnPenNRB889 As Global.System.Data.DataColumn
        
        Private columnPenNRB952 As Global.System.Data.DataColumn
        
        Private columnPenProc063 As Global.System.Data.DataColumn
        
        Private columnPenProc127 As Global.System.Data.DataColumn
        
        Private columnPenProc190 As Global.System.Data.DataColumn
        
        Private columnPenProc254 As Global.System.Data.DataColumn
        
        Private columnPenProc317 As Global.System.Data.DataColumn
        
        Private columnPenProc381 As Global.System.Data.DataColumn
        
        Private columnPenProc444 As Global.System.Data.DataColumn
        
        Private columnPenProc508 As Global.System.Data.DataColumn
        
        Private columnPenProc571 As Global.System.Data.DataColumn
        
        Private columnPenProc635 As Global.System.Data.DataColumn
        
        Private columnPenProc698 As Global.System.Data.DataColumn
        
        Private columnPenProc762 As Global.System.Data.DataColumn
        
        Private columnPenProc825 As Global.System.Data.DataColumn
        
        Private columnPenProc889 As Global.System.Data.DataColumn
        
        Private columnPenProc952 As Global.System.Data.DataColumn
        
        Private columnModXint As Global.System.Data.DataColumn
        
        Private columnModSlope As Global.System.Data.DataColumn
        
        Private columnModUse As Global.System.Data.DataColumn
        
        Private columnNRBXint As Global.System.Data.DataColumn
        
        Private columnNRBSlope As Global.System.Data.DataColumn
        
        Private columnNRBUse As Global.System.Data.DataColumn
        
        Private columnProcXint As Global.System.Data.DataColumn
        
        Private columnProcSlope As Global.System.Data.DataColumn
        
        Private columnProcUse As Global.System.Data.DataColumn
        
        Private columnMethod As Global.System.Data.DataColumn
        
        Private columnCBR100 As Global.System.Data.DataColumn
        
        Private columnCBR98 As Global.System.Data.DataColumn
        
        Private columnCBR97 As Global.System.Data.DataColumn
        
        Private columnCBR95 As Global.System.Data.DataColumn
        
        Private columnCBR93 As Global.System.Data.DataColumn
        
        Private columnCBR90 As Global.System.Data.DataColumn
        
        Private columnSwell As Global.System.Data.DataColumn
        
        Private columnMDD As Global.System.Data.DataColumn
        
        Private columnOMC As Global.System.Data.DataColumn
        
        Private columnMassTinWet1 As Global.System.Data.DataColumn
        
        Private columnMassTinDry1 As Global.System.Data.DataColumn
        
        Private columnMassTin1 As Global.System.Data.DataColumn
        
        Private columnMassTinWet2 As Global.System.Data.DataColumn
        
        Private columnMassTinDry2 As Global.System.Data.DataColumn
        
        Private columnMassTin2 As Global.System.Data.DataColumn
        
        Private columnCBRMod As Global.System.Data.DataColumn
        
        Private columnCBRNRB As Global.System.Data.DataColumn
        
        Private columnCBRProc As Global.System.Data.DataColumn
        
        Private columnRemarks As Global.System.Data.DataColumn
        
        Private columnpH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CBR"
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
        Public ReadOnly Property TinNo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTinNo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TinNo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTinNo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mould1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMould1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassMouldWet1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassMouldWet1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartSwell1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartSwell1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FinalSwell1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalSwell1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassMould1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassMould1
            End Get
        End Property
        
        Public Event CBRRowChanging As CBRRowChangeEventHandler
        
        Public Event CBRRowChanged As CBRRowChangeEventHandler
        
        Public Event CBRRowDeleting As CBRRowChangeEventHandler
        
        Public Event CBRRowDeleted As CBRRowChangeEventHandler
        
    End Class
    
End Class
