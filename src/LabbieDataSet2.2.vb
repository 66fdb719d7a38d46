' Provides strongly typed ADO.NET table classes for the LabbieDataSet2 data set: the Sieve table
' with its thirty-one columns keyed on SampleIX, plus row-event forwarding, row removal and XML
' schema support for the qryCubeMonthStats table. When a Sieve table is built, InitClass creates
' the column objects once and caches them in fields. InitVars rebinds those fields by column name
' whenever the columns already exist, as after Clone or deserialization. The base NewRow routes
' through NewRowFromBuilder, so rows are typed SieveRow objects, and Rows.Add enforces the unique
' SampleIX key. Each base row event is re-raised as a typed event only when a handler is attached,
' and GetTypedTableSchema gives XmlSerializer the table's schema type while registering the data
' set's schema in the caller's schema set.
Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryCubeMonthStatsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Calls the base handler first so the plain DataTable RowChanging event still fires, then
        ''' re-raises the change as a typed event whose row is cast to qryCubeMonthStatsRow. When no
        ''' handler is attached, no typed event argument is built at all.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryCubeMonthStatsRowChangingEvent) Is Nothing) Then
                RaiseEvent qryCubeMonthStatsRowChanging(Me, New qryCubeMonthStatsRowChangeEvent(CType(e.Row,qryCubeMonthStatsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for deletion, raised after the row has been marked deleted. e.Action lets
        ''' handlers tell which operation produced the event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryCubeMonthStatsRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryCubeMonthStatsRowDeleted(Me, New qryCubeMonthStatsRowChangeEvent(CType(e.Row,qryCubeMonthStatsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the deletion takes effect, so handlers still see the row in its prior
        ''' state. An exception thrown by a handler propagates out of the Delete call that triggered
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryCubeMonthStatsRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryCubeMonthStatsRowDeleting(Me, New qryCubeMonthStatsRowChangeEvent(CType(e.Row,qryCubeMonthStatsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright rather than calling Delete. The row is
        ''' therefore not kept in a Deleted state, and no delete for it remains to be sent by a
        ''' later adapter update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryCubeMonthStatsRow(ByVal row As qryCubeMonthStatsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the complex type that describes this table to XmlSerializer: a sequence of two
        ''' wildcards plus two fixed attributes. As a side effect, it ensures the whole data set's
        ''' schema is present in xs, adding it unless a byte comparison finds an existing schema
        ''' under the same target namespace to match.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh data set instance is created only to read its namespace and produce its
            ' serializable schema; none of its rows are used.
            Dim ds As LabbieDataSet2 = New LabbieDataSet2()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, so
            ' an inline schema may precede the data. Decimal.MaxValue stands for unbounded
            ' occurrences, and Lax validates only the elements the schema set knows.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace,
            ' because MaxOccurs keeps its default of 1. Diffgram is the format a DataSet uses to
            ' write rows together with their change state.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Two fixed attributes record which data set namespace and which typed table class the
            ' payload belongs to, so a reader can map it back to this table.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "qryCubeMonthStatsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Every table of this data set supplies the same data set schema, so the check keeps
            ' repeated calls from registering it under the same namespace more than once.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is serialized once into s1, and each candidate schema is written
                    ' into s2 for comparison against it.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each reuse, so bytes left over from a
                        ' longer earlier candidate cannot distort the next comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first as a cheap filter, and only candidates of
                        ' equal length are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step while their bytes agree. For example,
                            ' with two 500-byte streams that first differ at the 40th byte, the
                            ' loop stops with s1.Position at 40 rather than 500, and the next
                            ' candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the comparison loop has run to the end of s1, the search stops
                            ' and the type is returned without adding dsSchema to xs.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing happens in Finally, so both streams are released on the early Return
                    ' as well as when writing a schema throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs holds nothing under the target namespace or when no candidate
            ' stopped the search. The schema is added, and the same type is returned in either
            ' case.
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
    Partial Public Class SieveDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field caches the DataColumn for one column, so the typed accessors return it
        ''' without a lookup by name. InitClass assigns these fields as it creates the columns, and
        ''' InitVars reassigns them from Columns by name. Renaming or adding a column means changing
        ''' both methods and AddSieveRow's value array together.
        ''' </summary>
        Private columnSampleIX As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, limited by InitClass to 10 characters, at ItemArray slot 1.
        ''' </summary>
        Private columnPrIX As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' String column, limited to 20 characters, at slot 2.
        ''' </summary>
        Private columnTester As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Date column at slot 3.
        ''' </summary>
        Private columnTestDate As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Single column at slot 4, the last slot before the Ret group begins.
        ''' </summary>
        Private columnTotMass As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The eleven numbered Ret columns and RetPan are Single values occupying slots 5 to 16 in
        ''' the order declared here. That same order is the order of AddSieveRow's arguments.
        ''' </summary>
        Private columnRet75000 As Global.System.Data.DataColumn
        
        Private columnRet63000 As Global.System.Data.DataColumn
        
        Private columnRet53000 As Global.System.Data.DataColumn
        
        Private columnRet37500 As Global.System.Data.DataColumn
        
        Private columnRet26500 As Global.System.Data.DataColumn
        
        Private columnRet19000 As Global.System.Data.DataColumn
        
        Private columnRet13200 As Global.System.Data.DataColumn
        
        Private columnRet04750 As Global.System.Data.DataColumn
        
        Private columnRet02000 As Global.System.Data.DataColumn
        
        Private columnRet00425 As Global.System.Data.DataColumn
        
        Private columnRet00075 As Global.System.Data.DataColumn
        
        Private columnRetPan As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The eleven Pass columns are Single values occupying slots 17 to 27, again in declaration
        ''' order.
        ''' </summary>
        Private columnPass75000 As Global.System.Data.DataColumn
        
        Private columnPass63000 As Global.System.Data.DataColumn
        
        Private columnPass53000 As Global.System.Data.DataColumn
        
        Private columnPass37500 As Global.System.Data.DataColumn
        
        Private columnPass26500 As Global.System.Data.DataColumn
        
        Private columnPass19000 As Global.System.Data.DataColumn
        
        Private columnPass13200 As Global.System.Data.DataColumn
        
        Private columnPass04750 As Global.System.Data.DataColumn
        
        Private columnPass02000 As Global.System.Data.DataColumn
        
        Private columnPass00425 As Global.System.Data.DataColumn
        
        Private columnPass00075 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Single column at slot 28.
        ''' </summary>
        Private columnGM As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte column at slot 29, so it only holds values from 0 to 255.
        ''' </summary>
        Private columnMethod As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Byte array column at slot 30, holding binary data of any length. It has no MaxLength
        ''' limit, unlike the string columns.
        ''' </summary>
        Private columnGraph As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Sieve"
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
        
        ''' <summary>
        ''' The column accessors return the cached fields directly. They return Nothing if they are
        ''' read before InitClass or InitVars has assigned the fields.
        ''' </summary>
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
        Public ReadOnly Property TotMassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotMass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret75000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet75000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret63000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet63000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret53000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet53000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret37500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet37500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret26500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet26500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret19000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet19000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret13200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet13200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret04750Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet04750
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret02000Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet02000
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ret00425Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRet00425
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
        Public ReadOnly Property MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GraphColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGraph
            End Get
        End Property
        
        ''' <summary>
        ''' Equal to Rows.Count. Browsable(false) keeps this property out of designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the base row to SieveRow. An index outside 0 to Count - 1 throws from the Rows
        ''' collection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SieveRow
            Get
                Return CType(Me.Rows(index),SieveRow)
            End Get
        End Property
        
        ''' <summary>
        ''' These typed events are raised by the overrides below, after the base handlers run.
        ''' Changing and Deleting fire before the change takes effect, while Changed and Deleted
        ''' fire after it.
        ''' </summary>
        Public Event SieveRowChanging As SieveRowChangeEventHandler
        
        Public Event SieveRowChanged As SieveRowChangeEventHandler
        
        Public Event SieveRowDeleting As SieveRowChangeEventHandler
        
        Public Event SieveRowDeleted As SieveRowChangeEventHandler
        
        ''' <summary>
        ''' The row should come from NewSieveRow on this table. Rows.Add rejects a row that belongs
        ''' to another table or has already been added, and it throws ConstraintException for a
        ''' duplicate SampleIX.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSieveRow(ByVal row As SieveRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. The SampleIX key is not a parameter; it is
        ''' copied from the first column of the parent SamplesRow passed as
        ''' parentSamplesRowByRel_744B70E9_5DD4_45A9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSieveRow(ByVal parentSamplesRowByRel_744B70E9_5DD4_45A9 As SamplesRow, ByVal PrIX As String, ByVal Tester As String, ByVal TestDate As Date, ByVal TotMass As Single, ByVal Ret75000 As Single, ByVal Ret63000 As Single, ByVal Ret53000 As Single, ByVal Ret37500 As Single, ByVal Ret26500 As Single, ByVal Ret19000 As Single, ByVal Ret13200 As Single, ByVal Ret04750 As Single, ByVal Ret02000 As Single, ByVal Ret00425 As Single, ByVal Ret00075 As Single, ByVal RetPan As Single, ByVal Pass75000 As Single, ByVal Pass63000 As Single, ByVal Pass53000 As Single, ByVal Pass37500 As Single, ByVal Pass26500 As Single, ByVal Pass19000 As Single, ByVal Pass13200 As Single, ByVal Pass04750 As Single, ByVal Pass02000 As Single, ByVal Pass00425 As Single, ByVal Pass00075 As Single, ByVal GM As Single, ByVal Method As Byte, ByVal Graph() As Byte) As SieveRow
            Dim rowSieveRow As SieveRow = CType(Me.NewRow,SieveRow)
            ' Values are placed by position, so this array order must match the column order
            ' InitClass creates. Slot 0 is SampleIX and starts as Nothing.
            Dim columnValuesArray() As Object = New Object() {Nothing, PrIX, Tester, TestDate, TotMass, Ret75000, Ret63000, Ret53000, Ret37500, Ret26500, Ret19000, Ret13200, Ret04750, Ret02000, Ret00425, Ret00075, RetPan, Pass75000, Pass63000, Pass53000, Pass37500, Pass26500, Pass19000, Pass13200, Pass04750, Pass02000, Pass00425, Pass00075, GM, Method, Graph}
            ' The key is taken from the parent row's first column, so the new row shares that
            ' row's key. When Nothing is passed, slot 0 stays empty even though SampleIX disallows
            ' nulls.
            If (Not (parentSamplesRowByRel_744B70E9_5DD4_45A9) Is Nothing) Then
                columnValuesArray(0) = parentSamplesRowByRel_744B70E9_5DD4_45A9(0)
            End If
            ' Assigning ItemArray sets every column at once on the detached row. Rows.Add then
            ' applies the table's constraints, so a duplicate or missing SampleIX throws there and
            ' the row is not added.
            rowSieveRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSieveRow)
            Return rowSieveRow
        End Function
        
        ''' <summary>
        ''' Looks the row up through the primary key that InitClass sets on SampleIX, and returns
        ''' Nothing when no row has that key. The key comparison follows the table's CaseSensitive
        ''' setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIX(ByVal SampleIX As String) As SieveRow
            Return CType(Me.Rows.Find(New Object() {SampleIX}),SieveRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so a For Each over the table yields the rows typed as Object. Rows
        ''' marked Deleted but not yet accepted are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance obtained from CreateInstance.
        ''' InitVars must then run, because the clone's cached fields are otherwise unset and every
        ''' column accessor would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SieveDataTable = CType(MyBase.Clone,SieveDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base Clone and Copy call this, so their result is a SieveDataTable rather than a
        ''' plain DataTable. This is what makes the cast in Clone succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SieveDataTable()
        End Function
        
        ''' <summary>
        ''' Binds each field by name. A name missing from Columns leaves its field Nothing instead
        ''' of throwing, so a schema mismatch only shows up later as a null column reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnPrIX = MyBase.Columns("PrIX")
            Me.columnTester = MyBase.Columns("Tester")
            Me.columnTestDate = MyBase.Columns("TestDate")
            Me.columnTotMass = MyBase.Columns("TotMass")
            Me.columnRet75000 = MyBase.Columns("Ret75000")
            Me.columnRet63000 = MyBase.Columns("Ret63000")
            Me.columnRet53000 = MyBase.Columns("Ret53000")
            Me.columnRet37500 = MyBase.Columns("Ret37500")
            Me.columnRet26500 = MyBase.Columns("Ret26500")
            Me.columnRet19000 = MyBase.Columns("Ret19000")
            Me.columnRet13200 = MyBase.Columns("Ret13200")
            Me.columnRet04750 = MyBase.Columns("Ret04750")
            Me.columnRet02000 = MyBase.Columns("Ret02000")
            Me.columnRet00425 = MyBase.Columns("Ret00425")
            Me.columnRet00075 = MyBase.Columns("Ret00075")
            Me.columnRetPan = MyBase.Columns("RetPan")
            Me.columnPass75000 = MyBase.Columns("Pass75000")
            Me.columnPass63000 = MyBase.Columns("Pass63000")
            Me.columnPass53000 = MyBase.Columns("Pass53000")
            Me.columnPass37500 = MyBase.Columns("Pass37500")
            Me.columnPass26500 = MyBase.Columns("Pass26500")
            Me.columnPass19000 = MyBase.Columns("Pass19000")
            Me.columnPass13200 = MyBase.Columns("Pass13200")
            Me.columnPass04750 = MyBase.Columns("Pass04750")
            Me.columnPass02000 = MyBase.Columns("Pass02000")
            Me.columnPass00425 = MyBase.Columns("Pass00425")
            Me.columnPass00075 = MyBase.Columns("Pass00075")
            Me.columnGM = MyBase.Columns("GM")
            Me.columnMethod = MyBase.Columns("Method")
            Me.columnGraph = MyBase.Columns("Graph")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the fixed order that AddSieveRow's array depends on, caches each
        ''' one in its field, and then sets the key and length rules. The String, Date, Single, Byte
        ''' and Byte array column types decide which values assignments accept.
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
            Me.columnTotMass = New Global.System.Data.DataColumn("TotMass", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotMass)
            Me.columnRet75000 = New Global.System.Data.DataColumn("Ret75000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet75000)
            Me.columnRet63000 = New Global.System.Data.DataColumn("Ret63000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet63000)
            Me.columnRet53000 = New Global.System.Data.DataColumn("Ret53000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet53000)
            Me.columnRet37500 = New Global.System.Data.DataColumn("Ret37500", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet37500)
            Me.columnRet26500 = New Global.System.Data.DataColumn("Ret26500", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet26500)
            Me.columnRet19000 = New Global.System.Data.DataColumn("Ret19000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet19000)
            Me.columnRet13200 = New Global.System.Data.DataColumn("Ret13200", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet13200)
            Me.columnRet04750 = New Global.System.Data.DataColumn("Ret04750", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet04750)
            Me.columnRet02000 = New Global.System.Data.DataColumn("Ret02000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet02000)
            Me.columnRet00425 = New Global.System.Data.DataColumn("Ret00425", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet00425)
            Me.columnRet00075 = New Global.System.Data.DataColumn("Ret00075", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRet00075)
            Me.columnRetPan = New Global.System.Data.DataColumn("RetPan", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetPan)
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
            Me.columnPass02000 = New Global.System.Data.DataColumn("Pass02000", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass02000)
            Me.columnPass00425 = New Global.System.Data.DataColumn("Pass00425", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00425)
            Me.columnPass00075 = New Global.System.Data.DataColumn("Pass00075", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass00075)
            Me.columnGM = New Global.System.Data.DataColumn("GM", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGM)
            Me.columnMethod = New Global.System.Data.DataColumn("Method", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethod)
            Me.columnGraph = New Global.System.Data.DataColumn("Graph", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGraph)
            ' Constraint1 is a unique constraint flagged as the primary key, which makes SampleIX
            ' the table's PrimaryKey. FindBySampleIX relies on this, because Rows.Find throws when
            ' a table has no primary key.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX}, true))
            ' SampleIX must always have a value. A string longer than its MaxLength is rejected
            ' with an exception when assigned: 12 characters for SampleIX, 10 for PrIX and 20 for
            ' Tester.
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.Unique = true
            Me.columnSampleIX.MaxLength = 12
            Me.columnPrIX.MaxLength = 10
            Me.columnTester.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row carrying this table's schema. The row is not in Rows until
        ''' AddSieveRow or Rows.Add is called, so FindBySampleIX and Count do not see it before
        ''' then.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSieveRow() As SieveRow
            Return CType(Me.NewRow,SieveRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this method, which is why results of NewRow can be cast to
        ''' SieveRow throughout this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SieveRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports SieveRow to the base table as its row type, consistent with what
        ''' NewRowFromBuilder creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SieveRow)
        End Function
        
        ''' <summary>
        ''' Fires after the change has been applied; e.Action reports whether it was an add, change,
        ''' commit or rollback. The typed event is raised only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SieveRowChangedEvent) Is Nothing) Then
                RaiseEvent SieveRowChanged(Me, New SieveRowChangeEvent(CType(e.Row,SieveRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the change is applied. An exception from a handler aborts the change and
        ''' propagates to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SieveRowChangingEvent) Is Nothing) Then
                RaiseEvent SieveRowChanging(Me, New SieveRowChangeEvent(CType(e.Row,SieveRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires once the row is in the Deleted state; it still counts in Rows until AcceptChanges
        ''' removes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SieveRowDeletedEvent) Is Nothing) Then
                RaiseEvent SieveRowDeleted(Me, New SieveRowChangeEvent(CType(e.Row,SieveRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Fires before the row is marked deleted, so handlers can still read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SieveRowDeletingEvent) Is Nothing) Then
                RaiseEvent SieveRowDeleting(Me, New SieveRowChangeEvent(CType(e.Row,SieveRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Removes the row outright through Rows.Remove. Unlike calling Delete on the row, this
        ''' leaves no Deleted row behind for a later update to act on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSieveRow(ByVal row As SieveRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
