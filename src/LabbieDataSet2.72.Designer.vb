Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FieldDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableFieldData.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableFieldData.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableFieldData.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableFieldData.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableFieldData.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableFieldData.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWetDensNull() As Boolean
            Return Me.IsNull(Me.tableFieldData.WetDensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWetDensNull()
            Me(Me.tableFieldData.WetDensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDryDensNull() As Boolean
            Return Me.IsNull(Me.tableFieldData.DryDensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDryDensNull()
            Me(Me.tableFieldData.DryDensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoistNull() As Boolean
            Return Me.IsNull(Me.tableFieldData.MoistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoistNull()
            Me(Me.tableFieldData.MoistColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMDDNull() As Boolean
            Return Me.IsNull(Me.tableFieldData.MDDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMDDNull()
            Me(Me.tableFieldData.MDDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOMCNull() As Boolean
            Return Me.IsNull(Me.tableFieldData.OMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOMCNull()
            Me(Me.tableFieldData.OMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompactNull() As Boolean
            Return Me.IsNull(Me.tableFieldData.CompactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompactNull()
            Me(Me.tableFieldData.CompactColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookupTinsRow
        Inherits Global.System.Data.DataRow
        
        Private tableLookupTins As LookupTinsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLookupTins = CType(Me.Table,LookupTinsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TinNo() As String
            Get
                Return CType(Me(Me.tableLookupTins.TinNoColumn),String)
            End Get
            Set
                Me(Me.tableLookupTins.TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mass() As Single
            Get
                Try 
                    Return CType(Me(Me.tableLookupTins.MassColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mass' in table 'LookupTins' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupTins.MassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassNull() As Boolean
            Return Me.IsNull(Me.tableLookupTins.MassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassNull()
            Me(Me.tableLookupTins.MassColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MechRow
        Inherits Global.System.Data.DataRow
        
        Private tableMech As MechDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMech = CType(Me.Table,MechDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableMech.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableMech.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableMech.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableMech.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMech.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret00425() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.Ret00425Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret00425' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.Ret00425Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret00250() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.Ret00250Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret00250' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.Ret00250Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret00150() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.Ret00150Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret00150' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.Ret00150Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ret00075() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.Ret00075Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ret00075' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.Ret00075Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RetPan() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.RetPanColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RetPan' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.RetPanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass02000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.Pass02000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass02000' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.Pass02000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00425() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.Pass00425Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00425' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.Pass00425Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00250() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.Pass00250Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00250' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.Pass00250Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00150() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.Pass00150Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00150' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.Pass00150Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00075() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.Pass00075Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00075' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.Pass00075Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMech.GMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GM' in table 'Mech' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMech.GMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_E97E4728_F686_48FE")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_E97E4728_F686_48FE"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableMech.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableMech.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableMech.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableMech.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableMech.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableMech.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet00425Null() As Boolean
            Return Me.IsNull(Me.tableMech.Ret00425Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet00425Null()
            Me(Me.tableMech.Ret00425Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet00250Null() As Boolean
            Return Me.IsNull(Me.tableMech.Ret00250Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet00250Null()
            Me(Me.tableMech.Ret00250Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet00150Null() As Boolean
            Return Me.IsNull(Me.tableMech.Ret00150Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet00150Null()
            Me(Me.tableMech.Ret00150Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet00075Null() As Boolean
            Return Me.IsNull(Me.tableMech.Ret00075Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet00075Null()
            Me(Me.tableMech.Ret00075Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetPanNull() As Boolean
            Return Me.IsNull(Me.tableMech.RetPanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetPanNull()
            Me(Me.tableMech.RetPanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass02000Null() As Boolean
            Return Me.IsNull(Me.tableMech.Pass02000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass02000Null()
            Me(Me.tableMech.Pass02000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00425Null() As Boolean
            Return Me.IsNull(Me.tableMech.Pass00425Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00425Null()
            Me(Me.tableMech.Pass00425Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00250Null() As Boolean
            Return Me.IsNull(Me.tableMech.Pass00250Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00250Null()
            Me(Me.tableMech.Pass00250Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00150Null() As Boolean
            Return Me.IsNull(Me.tableMech.Pass00150Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00150Null()
            Me(Me.tableMech.Pass00150Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00075Null() As Boolean
            Return Me.IsNull(Me.tableMech.Pass00075Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00075Null()
            Me(Me.tableMech.Pass00075Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGMNull() As Boolean
            Return Me.IsNull(Me.tableMech.GMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGMNull()
            Me(Me.tableMech.GMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ClassificationsRow
        Inherits Global.System.Data.DataRow
        
        Private tableClassifications As ClassificationsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClassifications = CType(Me.Table,ClassificationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableClassifications.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableClassifications.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.FACTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FACT' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.FACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flakiness() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.FlakinessColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flakiness' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.FlakinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AASHTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.AASHTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AASHTO' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.AASHTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unified() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.UnifiedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unified' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.UnifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRH14() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.TRH14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRH14' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.TRH14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.COLTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLTO' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.COLTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Crush() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.CrushColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Crush' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.CrushColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRH14Why() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.TRH14WhyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRH14Why' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.TRH14WhyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLTOWhy() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.COLTOWhyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLTOWhy' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.COLTOWhyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACV() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.ACVColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACV' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.ACVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SandEq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.SandEqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SandEq' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.SandEqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReqTRH14() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.ReqTRH14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqTRH14' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.ReqTRH14Column) = value
            End Set
        End Property
        
    End Class
    
End Class
