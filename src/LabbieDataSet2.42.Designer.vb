Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RefNumbersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Core_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCore_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Othr_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnOthr_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InCentreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInCentre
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RefNumbersRow
            Get
                Return CType(Me.Rows(index),RefNumbersRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRefNumbersRow(ByVal row As RefNumbersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRefNumbersRow(ByVal RefName As String, ByVal RefFormat As String, ByVal ResetAt As Byte, ByVal _Cube_ As Boolean, ByVal _Soil_ As Boolean, ByVal _Aggr_ As Boolean, ByVal _Asph_ As Boolean, ByVal _Bitu_ As Boolean, ByVal _Rubb_ As Boolean, ByVal _Core_ As Boolean, ByVal _Othr_ As Boolean, ByVal InCentre As Integer) As RefNumbersRow
            Dim rowRefNumbersRow As RefNumbersRow = CType(Me.NewRow,RefNumbersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RefName, RefFormat, ResetAt, _Cube_, _Soil_, _Aggr_, _Asph_, _Bitu_, _Rubb_, _Core_, _Othr_, InCentre}
            rowRefNumbersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRefNumbersRow)
            Return rowRefNumbersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRefID(ByVal RefID As Integer) As RefNumbersRow
            Return CType(Me.Rows.Find(New Object() {RefID}),RefNumbersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RefNumbersDataTable = CType(MyBase.Clone,RefNumbersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RefNumbersDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRefID = MyBase.Columns("RefID")
            Me.columnRefName = MyBase.Columns("RefName")
            Me.columnRefFormat = MyBase.Columns("RefFormat")
            Me.columnResetAt = MyBase.Columns("ResetAt")
            Me._columnCube_ = MyBase.Columns("Cube?")
            Me._columnSoil_ = MyBase.Columns("Soil?")
            Me._columnAggr_ = MyBase.Columns("Aggr?")
            Me._columnAsph_ = MyBase.Columns("Asph?")
            Me._columnBitu_ = MyBase.Columns("Bitu?")
            Me._columnRubb_ = MyBase.Columns("Rubb?")
            Me._columnCore_ = MyBase.Columns("Core?")
            Me._columnOthr_ = MyBase.Columns("Othr?")
            Me.columnInCentre = MyBase.Columns("InCentre")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRefID = New Global.System.Data.DataColumn("RefID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefID)
            Me.columnRefName = New Global.System.Data.DataColumn("RefName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefName)
            Me.columnRefFormat = New Global.System.Data.DataColumn("RefFormat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefFormat)
            Me.columnResetAt = New Global.System.Data.DataColumn("ResetAt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResetAt)
            Me._columnCube_ = New Global.System.Data.DataColumn("Cube?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCube_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCube_")
            Me._columnCube_.ExtendedProperties.Add("Generator_UserColumnName", "Cube?")
            MyBase.Columns.Add(Me._columnCube_)
            Me._columnSoil_ = New Global.System.Data.DataColumn("Soil?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSoil_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSoil_")
            Me._columnSoil_.ExtendedProperties.Add("Generator_UserColumnName", "Soil?")
            MyBase.Columns.Add(Me._columnSoil_)
            Me._columnAggr_ = New Global.System.Data.DataColumn("Aggr?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAggr_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAggr_")
            Me._columnAggr_.ExtendedProperties.Add("Generator_UserColumnName", "Aggr?")
            MyBase.Columns.Add(Me._columnAggr_)
            Me._columnAsph_ = New Global.System.Data.DataColumn("Asph?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAsph_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAsph_")
            Me._columnAsph_.ExtendedProperties.Add("Generator_UserColumnName", "Asph?")
            MyBase.Columns.Add(Me._columnAsph_)
            Me._columnBitu_ = New Global.System.Data.DataColumn("Bitu?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBitu_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBitu_")
            Me._columnBitu_.ExtendedProperties.Add("Generator_UserColumnName", "Bitu?")
            MyBase.Columns.Add(Me._columnBitu_)
            Me._columnRubb_ = New Global.System.Data.DataColumn("Rubb?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRubb_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRubb_")
            Me._columnRubb_.ExtendedProperties.Add("Generator_UserColumnName", "Rubb?")
            MyBase.Columns.Add(Me._columnRubb_)
            Me._columnCore_ = New Global.System.Data.DataColumn("Core?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCore_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCore_")
            Me._columnCore_.ExtendedProperties.Add("Generator_UserColumnName", "Core?")
            MyBase.Columns.Add(Me._columnCore_)
            Me._columnOthr_ = New Global.System.Data.DataColumn("Othr?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOthr_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOthr_")
            Me._columnOthr_.ExtendedProperties.Add("Generator_UserColumnName", "Othr?")
            MyBase.Columns.Add(Me._columnOthr_)
            Me.columnInCentre = New Global.System.Data.DataColumn("InCentre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInCentre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRefID}, true))
            Me.columnRefID.AutoIncrement = true
            Me.columnRefID.AllowDBNull = false
            Me.columnRefID.Unique = true
            Me.columnRefName.MaxLength = 40
            Me.columnRefFormat.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRefNumbersRow() As RefNumbersRow
            Return CType(Me.NewRow,RefNumbersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RefNumbersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RefNumbersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RefNumbersRowChangedEvent) Is Nothing) Then
                RaiseEvent RefNumbersRowChanged(Me, New RefNumbersRowChangeEvent(CType(e.Row,RefNumbersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RefNumbersRowChangingEvent) Is Nothing) Then
                RaiseEvent RefNumbersRowChanging(Me, New RefNumbersRowChangeEvent(CType(e.Row,RefNumbersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RefNumbersRowDeletedEvent) Is Nothing) Then
                RaiseEvent RefNumbersRowDeleted(Me, New RefNumbersRowChangeEvent(CType(e.Row,RefNumbersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RefNumbersRowDeletingEvent) Is Nothing) Then
                RaiseEvent RefNumbersRowDeleting(Me, New RefNumbersRowChangeEvent(CType(e.Row,RefNumbersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRefNumbersRow(ByVal row As RefNumbersRow)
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
            attribute2.FixedValue = "RefNumbersDataTable"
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
    Partial Public Class HolidaysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnHolidate As Global.System.Data.DataColumn
        
        Private columnHoliday As Global.System.Data.DataColumn
        
        Private _columnDayOff_ As Global.System.Data.DataColumn
        
        Private _columnFixedDate_ As Global.System.Data.DataColumn
        
        Private columnModifiedBy As Global.System.Data.DataColumn
        
        Private columnModifiedOn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Holidays"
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
        Public ReadOnly Property HolidateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHolidate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HolidayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoliday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _DayOff_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnDayOff_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _FixedDate_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnFixedDate_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModifiedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModifiedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedOn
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As HolidaysRow
            Get
                Return CType(Me.Rows(index),HolidaysRow)
            End Get
        End Property
        
        Public Event HolidaysRowChanging As HolidaysRowChangeEventHandler
        
        Public Event HolidaysRowChanged As HolidaysRowChangeEventHandler
        
        Public Event HolidaysRowDeleting As HolidaysRowChangeEventHandler
        
        Public Event HolidaysRowDeleted As HolidaysRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddHolidaysRow(ByVal row As HolidaysRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddHolidaysRow(ByVal Holidate As Date, ByVal Holiday As String, ByVal _DayOff_ As Boolean, ByVal _FixedDate_ As Boolean, ByVal ModifiedBy As String, ByVal ModifiedOn As Date) As HolidaysRow
            Dim rowHolidaysRow As HolidaysRow = CType(Me.NewRow,HolidaysRow)
            Dim columnValuesArray() As Object = New Object() {Holidate, Holiday, _DayOff_, _FixedDate_, ModifiedBy, ModifiedOn}
            rowHolidaysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHolidaysRow)
            Return rowHolidaysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByHolidate(ByVal Holidate As Date) As HolidaysRow
            Return CType(Me.Rows.Find(New Object() {Holidate}),HolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HolidaysDataTable = CType(MyBase.Clone,HolidaysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HolidaysDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnHolidate = MyBase.Columns("Holidate")
            Me.columnHoliday = MyBase.Columns("Holiday")
            Me._columnDayOff_ = MyBase.Columns("DayOff?")
            Me._columnFixedDate_ = MyBase.Columns("FixedDate?")
            Me.columnModifiedBy = MyBase.Columns("ModifiedBy")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnHolidate = New Global.System.Data.DataColumn("Holidate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolidate)
            Me.columnHoliday = New Global.System.Data.DataColumn("Holiday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoliday)
            Me._columnDayOff_ = New Global.System.Data.DataColumn("DayOff?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnDayOff_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnDayOff_")
            Me._columnDayOff_.ExtendedProperties.Add("Generator_UserColumnName", "DayOff?")
            MyBase.Columns.Add(Me._columnDayOff_)
            Me._columnFixedDate_ = New Global.System.Data.DataColumn("FixedDate?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnFixedDate_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnFixedDate_")
            Me._columnFixedDate_.ExtendedProperties.Add("Generator_UserColumnName", "FixedDate?")
            MyBase.Columns.Add(Me._columnFixedDate_)
            Me.columnModifiedBy = New Global.System.Data.DataColumn("ModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedBy)
            Me.columnModifiedOn = New Global.System.Data.DataColumn("ModifiedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnHolidate}, true))
            Me.columnHolidate.AllowDBNull = false
            Me.columnHolidate.Unique = true
            Me.columnHoliday.MaxLength = 50
            Me.columnModifiedBy.MaxLength = 24
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewHolidaysRow() As HolidaysRow
            Return CType(Me.NewRow,HolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HolidaysRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.HolidaysRowChangedEvent) Is Nothing) Then
                RaiseEvent HolidaysRowChanged(Me, New HolidaysRowChangeEvent(CType(e.Row,HolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.HolidaysRowChangingEvent) Is Nothing) Then
                RaiseEvent HolidaysRowChanging(Me, New HolidaysRowChangeEvent(CType(e.Row,HolidaysRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.HolidaysRowDeletedEvent) Is Nothing) Then
                RaiseEvent HolidaysRowDeleted(Me, New HolidaysRowChangeEvent(CType(e.Row,HolidaysRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
