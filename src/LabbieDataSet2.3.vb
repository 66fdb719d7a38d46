' Typed ADO.NET tables for DCP tests and their readings, nested in the LabbieDataSet2 DataSet.
' DCPTestsDataTable keys each row by SampleIX alone, while DCPReadingsDataTable keys rows by the
' pair SampleIX plus TotalBlows, so one test sample can own many readings. The typed AddDCP…Row
' overloads copy the first column of a supplied parent row into SampleIX. Each table builds its
' columns and constraints in InitClass when constructed, and re-reads its column fields by name in
' InitVars after Clone or deserialization. The row-event overrides forward base DataTable
' notifications as typed events, and GetTypedTableSchema describes each table for XML
' serialization.
Partial Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DCPTestsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Fills an object array in the exact column order that InitClass creates, then assigns it
        ''' as the row's ItemArray. Slot 0 (SampleIX) stays Nothing unless a parent Samples row is
        ''' given. With no value there, the non-null rule set on SampleIX in InitClass rejects the
        ''' row when it is added. A SampleIX already in the table fails the unique constraint at
        ''' Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDCPTestsRow(ByVal parentSamplesRowByFK_Samples_DCPTests As SamplesRow, ByVal PrIX As String, ByVal Tester As String, ByVal TestDate As Date, ByVal DCPType As String, ByVal NoBlows As Single, ByVal StartDepth As Single, ByVal DCPChart() As Byte) As DCPTestsRow
            Dim rowDCPTestsRow As DCPTestsRow = CType(Me.NewRow,DCPTestsRow)
            ' Positions must match InitClass: 0 SampleIX, 1 PrIX, 2 Tester, 3 TestDate, 4 DCPType,
            ' 5 NoBlows, 6 StartDepth, 7 DCPChart; reordering either place silently puts values in
            ' the wrong columns.
            Dim columnValuesArray() As Object = New Object() {Nothing, PrIX, Tester, TestDate, DCPType, NoBlows, StartDepth, DCPChart}
            If (Not (parentSamplesRowByFK_Samples_DCPTests) Is Nothing) Then
                ' Takes the parent's column at index 0, not a named column, so this depends on the
                ' Samples table keeping its key as its first column.
                columnValuesArray(0) = parentSamplesRowByFK_Samples_DCPTests(0)
            End If
            rowDCPTestsRow.ItemArray = columnValuesArray
            ' Adding the row runs the table's constraints, so a duplicate or missing SampleIX
            ' raises here and the row is not added.
            Me.Rows.Add(rowDCPTestsRow)
            Return rowDCPTestsRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key, which InitClass sets to SampleIX alone by creating
        ''' Constraint1 with isPrimaryKey true; it returns Nothing when no row has that SampleIX.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIX(ByVal SampleIX As String) As DCPTestsRow
            Return CType(Me.Rows.Find(New Object() {SampleIX}),DCPTestsRow)
        End Function
        
        ''' <summary>
        ''' Hands out the plain DataRowCollection enumerator, so callers see DataRow items; they are
        ''' DCPTestsRow instances because NewRowFromBuilder creates every row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a fresh table made by CreateInstance, but the
        ''' copy's private column fields are still empty, so InitVars must run before the typed
        ''' column properties are used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DCPTestsDataTable = CType(MyBase.Clone,DCPTestsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Base Clone and Copy create the new table through this override, which keeps the copy of
        ''' the typed class rather than a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DCPTestsDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name from the existing Columns collection; a name not
        ''' present leaves that field Nothing. Used where columns already exist (clone,
        ''' deserialization) instead of InitClass, which would add them a second time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnPrIX = MyBase.Columns("PrIX")
            Me.columnTester = MyBase.Columns("Tester")
            Me.columnTestDate = MyBase.Columns("TestDate")
            Me.columnDCPType = MyBase.Columns("DCPType")
            Me.columnNoBlows = MyBase.Columns("NoBlows")
            Me.columnStartDepth = MyBase.Columns("StartDepth")
            Me.columnDCPChart = MyBase.Columns("DCPChart")
        End Sub
        
        ''' <summary>
        ''' Creates the eight columns and their limits. The order of the Columns.Add calls fixes the
        ''' ItemArray positions relied on by AddDCPTestsRow.
        ''' </summary>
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
            Me.columnDCPType = New Global.System.Data.DataColumn("DCPType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCPType)
            Me.columnNoBlows = New Global.System.Data.DataColumn("NoBlows", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoBlows)
            Me.columnStartDepth = New Global.System.Data.DataColumn("StartDepth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDepth)
            Me.columnDCPChart = New Global.System.Data.DataColumn("DCPChart", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCPChart)
            ' The final True makes this unique constraint the table's primary key on SampleIX,
            ' which FindBySampleIX needs for Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX}, true))
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.Unique = true
            ' Length limits for the string columns: SampleIX 12, PrIX 10, Tester 20, DCPType 20;
            ' the Date, Single and Byte() columns have none set here.
            Me.columnSampleIX.MaxLength = 12
            Me.columnPrIX.MaxLength = 10
            Me.columnTester.MaxLength = 20
            Me.columnDCPType.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with column defaults; it joins the table only once added to
        ''' Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDCPTestsRow() As DCPTestsRow
            Return CType(Me.NewRow,DCPTestsRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates goes through here, so the casts to DCPTestsRow in the event
        ''' overrides and accessors hold for rows of this table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DCPTestsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DCPTestsRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first so the untyped RowChanged event fires, then the typed event
        ''' is raised only if at least one handler is attached, which avoids building the event-args
        ''' object for nobody.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DCPTestsRowChangedEvent) Is Nothing) Then
                RaiseEvent DCPTestsRowChanged(Me, New DCPTestsRowChangeEvent(CType(e.Row,DCPTestsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied, so typed handlers see the row and action while the
        ''' change is still pending.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DCPTestsRowChangingEvent) Is Nothing) Then
                RaiseEvent DCPTestsRowChanging(Me, New DCPTestsRowChangeEvent(CType(e.Row,DCPTestsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires after the row is marked deleted; the typed args wrap the same row with the Delete
        ''' action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DCPTestsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DCPTestsRowDeleted(Me, New DCPTestsRowChangeEvent(CType(e.Row,DCPTestsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the deletion, mirroring the Changing/Changed pairing above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DCPTestsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DCPTestsRowDeleting(Me, New DCPTestsRowChangeEvent(CType(e.Row,DCPTestsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted,
        ''' so no deletion is left for a later update to send.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDCPTestsRow(ByVal row As DCPTestsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type that stands for this table during XML serialization: a
        ''' sequence of lax wildcards plus two fixed attributes naming the dataset namespace and
        ''' this table's class. It also makes sure the whole dataset schema is in the set xs, adding
        ''' it only when no schema with the same target namespace writes out to the same bytes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LabbieDataSet2 = New LabbieDataSet2()
            ' First wildcard: any number of elements (0 up to Decimal.MaxValue) from the XML
            ' Schema namespace, validated only where a definition is available.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second wildcard: at least one element from the diffgram namespace, with no MaxOccurs
            ' set here.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A throwaway LabbieDataSet2 instance supplies the namespace and, below, the schema to
            ' compare.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DCPTestsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Comparison is only needed when xs already holds some schema for this target
            ' namespace; otherwise control drops straight to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1 and compared against each
                    ' candidate written into s2.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 lets one stream be reused for each candidate without
                        ' leftover bytes from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte loop runs only for
                        ' equal lengths; for example, 480 bytes against 512 skips straight to the
                        ' next candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step and stops at the end of s1 or at the
                            ' first unequal pair. For two 500-byte streams that differ at index 9,
                            ' both reads advance to position 10, the loop exits, and the check
                            ' below sees 10 rather than 500.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' s1 at its end is taken as a match: the schema is treated as already
                            ' present, and the type is returned without adding a second copy.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on every exit, including the early Return inside the loop, so both
                    ' memory streams are closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched; the dataset schema is
            ' added and the type returned.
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
    Public Class DCPReadingsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are filled by InitClass (new table) or InitVars (clone, deserialization);
        ''' until one of them runs they are Nothing and the typed column properties return Nothing.
        ''' </summary>
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnTotalBlows As Global.System.Data.DataColumn
        
        Private columnReading As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' mmDepth is the one Decimal column; the other numeric columns are Single, so
        ''' AddDCPReadingsRow takes a Decimal for it.
        ''' </summary>
        Private columnmmDepth As Global.System.Data.DataColumn
        
        Private columnIncrDepth As Global.System.Data.DataColumn
        
        Private columnmmPerBlow As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' CBR is held as text, limited to 8 characters by InitClass.
        ''' </summary>
        Private columnCBR As Global.System.Data.DataColumn
        
        Private columnUCS As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass so the table treats column and constraint setup
        ''' as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DCPReadings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only settings that differ from the source table's DataSet, so inherited values
        ''' stay inherited. The source must belong to a DataSet, since its DataSet properties are
        ''' read. No columns are built here, so the column fields stay Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, not by object identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the serialization info; InitVars
        ''' then binds the private fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns the field set by InitClass or InitVars, giving typed
        ''' callers direct access to the DataColumn without a name lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleIX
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
        Public ReadOnly Property mmDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmmDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncrDepthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncrDepth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mmPerBlowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmmPerBlow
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
        
        ''' <summary>
        ''' Same value as Rows.Count; Browsable(False) hides it from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the indexed row to the typed row; an index outside 0..Count-1 fails in the Rows
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DCPReadingsRow
            Get
                Return CType(Me.Rows(index),DCPReadingsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events below are raised only from the OnRow… overrides, after the
        ''' matching base handler has run.
        ''' </summary>
        Public Event DCPReadingsRowChanging As DCPReadingsRowChangeEventHandler
        
        Public Event DCPReadingsRowChanged As DCPReadingsRowChangeEventHandler
        
        Public Event DCPReadingsRowDeleting As DCPReadingsRowChangeEventHandler
        
        Public Event DCPReadingsRowDeleted As DCPReadingsRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row prepared by the caller, normally one from NewDCPReadingsRow with its fields
        ''' already set; constraints are checked here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDCPReadingsRow(ByVal row As DCPReadingsRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds the ItemArray in InitClass column order, with SampleIX taken from the parent test
        ''' row's first column. With a parent whose SampleIX is "S1" and TotalBlows 5, the new row's
        ''' key is ("S1", 5). With no parent, SampleIX stays unset and the non-null rule rejects the
        ''' add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDCPReadingsRow(ByVal parentDCPTestsRowByRel_DCPTest_Readings As DCPTestsRow, ByVal TotalBlows As Single, ByVal Reading As Single, ByVal mmDepth As Decimal, ByVal IncrDepth As Single, ByVal mmPerBlow As Single, ByVal CBR As String, ByVal UCS As Single) As DCPReadingsRow
            Dim rowDCPReadingsRow As DCPReadingsRow = CType(Me.NewRow,DCPReadingsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TotalBlows, Reading, mmDepth, IncrDepth, mmPerBlow, CBR, UCS}
            If (Not (parentDCPTestsRowByRel_DCPTest_Readings) Is Nothing) Then
                columnValuesArray(0) = parentDCPTestsRowByRel_DCPTest_Readings(0)
            End If
            rowDCPReadingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDCPReadingsRow)
            Return rowDCPReadingsRow
        End Function
        
        ''' <summary>
        ''' The key array order must match Constraint1's column order, SampleIX then TotalBlows.
        ''' FindBySampleIXTotalBlows("S1", 5) returns the row from the example above, or Nothing if
        ''' that pair is absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIXTotalBlows(ByVal SampleIX As String, ByVal TotalBlows As Single) As DCPReadingsRow
            Return CType(Me.Rows.Find(New Object() {SampleIX, TotalBlows}),DCPReadingsRow)
        End Function
        
        ''' <summary>
        ''' Same plain-collection enumeration as the tests table; the items are DCPReadingsRow
        ''' instances.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone leaves the copy's column fields empty, so InitVars must rebind them
        ''' before use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DCPReadingsDataTable = CType(MyBase.Clone,DCPReadingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Keeps Clone and Copy results typed as DCPReadingsDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DCPReadingsDataTable()
        End Function
        
        ''' <summary>
        ''' Name-based rebinding as for the tests table; a renamed column would leave its field
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnTotalBlows = MyBase.Columns("TotalBlows")
            Me.columnReading = MyBase.Columns("Reading")
            Me.columnmmDepth = MyBase.Columns("mmDepth")
            Me.columnIncrDepth = MyBase.Columns("IncrDepth")
            Me.columnmmPerBlow = MyBase.Columns("mmPerBlow")
            Me.columnCBR = MyBase.Columns("CBR")
            Me.columnUCS = MyBase.Columns("UCS")
        End Sub
        
        ''' <summary>
        ''' The column order here defines the ItemArray positions used by AddDCPReadingsRow:
        ''' SampleIX, TotalBlows, Reading, mmDepth, IncrDepth, mmPerBlow, CBR, UCS.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSampleIX = New Global.System.Data.DataColumn("SampleIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleIX)
            Me.columnTotalBlows = New Global.System.Data.DataColumn("TotalBlows", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalBlows)
            Me.columnReading = New Global.System.Data.DataColumn("Reading", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReading)
            Me.columnmmDepth = New Global.System.Data.DataColumn("mmDepth", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmmDepth)
            Me.columnIncrDepth = New Global.System.Data.DataColumn("IncrDepth", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncrDepth)
            Me.columnmmPerBlow = New Global.System.Data.DataColumn("mmPerBlow", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmmPerBlow)
            Me.columnCBR = New Global.System.Data.DataColumn("CBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCBR)
            Me.columnUCS = New Global.System.Data.DataColumn("UCS", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUCS)
            ' The composite primary key lets one SampleIX repeat across rows, provided each has a
            ' different TotalBlows; the pair itself must be unique, and FindBySampleIXTotalBlows
            ' depends on it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX, Me.columnTotalBlows}, true))
            ' Both key columns are non-null; the remaining columns may be left empty.
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.MaxLength = 12
            Me.columnTotalBlows.AllowDBNull = false
            Me.columnCBR.MaxLength = 8
        End Sub
        
        ''' <summary>
        ''' Detached typed row; pass it to AddDCPReadingsRow(row) once its fields are set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDCPReadingsRow() As DCPReadingsRow
            Return CType(Me.NewRow,DCPReadingsRow)
        End Function
        
        ''' <summary>
        ''' Makes every row created by this table a DCPReadingsRow, so the casts elsewhere in the
        ''' class hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DCPReadingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DCPReadingsRow)
        End Function
        
        ''' <summary>
        ''' Forwards to the typed Changed event only when handlers are attached, after the base
        ''' event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DCPReadingsRowChangedEvent) Is Nothing) Then
                RaiseEvent DCPReadingsRowChanged(Me, New DCPReadingsRowChangeEvent(CType(e.Row,DCPReadingsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed notification before a change is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DCPReadingsRowChangingEvent) Is Nothing) Then
                RaiseEvent DCPReadingsRowChanging(Me, New DCPReadingsRowChangeEvent(CType(e.Row,DCPReadingsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed notification after a row is marked deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DCPReadingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent DCPReadingsRowDeleted(Me, New DCPReadingsRowChangeEvent(CType(e.Row,DCPReadingsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Typed notification before a row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DCPReadingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent DCPReadingsRowDeleting(Me, New DCPReadingsRowChangeEvent(CType(e.Row,DCPReadingsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDCPReadingsRow(ByVal row As DCPReadingsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Same schema-provider logic as the tests table; only the fixed tableTypeName value
        ''' differs, so a change to the comparison or add logic should be made in both.
        ''' </summary>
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
            ' Names the typed class that XML readers should map this element to.
            attribute2.FixedValue = "DCPReadingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Add-if-absent check, comparing the written bytes of each schema already registered
            ' under the namespace.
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
                            
                            ' Stops at the end of s1 or at the first unequal byte pair; a full
                            ' pass counts as a match.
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
            ' No matching schema was found, so the dataset schema is registered here.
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
    Partial Public Class qryDCPTestDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Names the table "qryDCPTest" and runs InitClass between BeginInit and EndInit, so column
        ''' and constraint setup completes as one initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "qryDCPTest"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
