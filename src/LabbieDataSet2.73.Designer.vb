Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClassificationsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReqCOLTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.ReqCOLTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqCOLTO' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.ReqCOLTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RockType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.RockTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RockType' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.RockTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rockgroup() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.RockgroupColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rockgroup' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.RockgroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DurMillIndex() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.DurMillIndexColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DurMillIndex' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.DurMillIndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass425xDMI() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.Pass425xDMIColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass425xDMI' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.Pass425xDMIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FACTWet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.FACTWetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FACTWet' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.FACTWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FootNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableClassifications.FootNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FootNotes' in table 'Classifications' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClassifications.FootNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_8FAEE50C_9A0F_4BB4")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_8FAEE50C_9A0F_4BB4"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFACTNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.FACTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFACTNull()
            Me(Me.tableClassifications.FACTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlakinessNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.FlakinessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlakinessNull()
            Me(Me.tableClassifications.FlakinessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAASHTONull() As Boolean
            Return Me.IsNull(Me.tableClassifications.AASHTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAASHTONull()
            Me(Me.tableClassifications.AASHTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnifiedNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.UnifiedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnifiedNull()
            Me(Me.tableClassifications.UnifiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRH14Null() As Boolean
            Return Me.IsNull(Me.tableClassifications.TRH14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRH14Null()
            Me(Me.tableClassifications.TRH14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLTONull() As Boolean
            Return Me.IsNull(Me.tableClassifications.COLTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLTONull()
            Me(Me.tableClassifications.COLTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCrushNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.CrushColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCrushNull()
            Me(Me.tableClassifications.CrushColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableClassifications.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRH14WhyNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.TRH14WhyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRH14WhyNull()
            Me(Me.tableClassifications.TRH14WhyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOLTOWhyNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.COLTOWhyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOLTOWhyNull()
            Me(Me.tableClassifications.COLTOWhyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACVNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.ACVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACVNull()
            Me(Me.tableClassifications.ACVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSandEqNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.SandEqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSandEqNull()
            Me(Me.tableClassifications.SandEqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReqTRH14Null() As Boolean
            Return Me.IsNull(Me.tableClassifications.ReqTRH14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReqTRH14Null()
            Me(Me.tableClassifications.ReqTRH14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReqCOLTONull() As Boolean
            Return Me.IsNull(Me.tableClassifications.ReqCOLTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReqCOLTONull()
            Me(Me.tableClassifications.ReqCOLTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRockTypeNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.RockTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRockTypeNull()
            Me(Me.tableClassifications.RockTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRockgroupNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.RockgroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRockgroupNull()
            Me(Me.tableClassifications.RockgroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDurMillIndexNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.DurMillIndexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDurMillIndexNull()
            Me(Me.tableClassifications.DurMillIndexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass425xDMINull() As Boolean
            Return Me.IsNull(Me.tableClassifications.Pass425xDMIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass425xDMINull()
            Me(Me.tableClassifications.Pass425xDMIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFACTWetNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.FACTWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFACTWetNull()
            Me(Me.tableClassifications.FACTWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFootNotesNull() As Boolean
            Return Me.IsNull(Me.tableClassifications.FootNotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFootNotesNull()
            Me(Me.tableClassifications.FootNotesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AtterbergRow
        Inherits Global.System.Data.DataRow
        
        Private tableAtterberg As AtterbergDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAtterberg = CType(Me.Table,AtterbergDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableAtterberg.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableAtterberg.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tester() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.TesterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tester' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.TesterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.TestDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestDate' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.TestDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL1TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL1TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL1TinNo' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL1TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL1MassWet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL1MassWetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL1MassWet' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL1MassWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL1MassDry() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL1MassDryColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL1MassDry' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL1MassDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL1MassTin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL1MassTinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL1MassTin' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL1MassTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL1NoTaps() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL1NoTapsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL1NoTaps' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL1NoTapsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL2TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL2TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL2TinNo' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL2TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL2MassWet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL2MassWetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL2MassWet' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL2MassWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL2MassDry() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL2MassDryColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL2MassDry' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL2MassDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL2MassTin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL2MassTinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL2MassTin' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL2MassTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL2NoTaps() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL2NoTapsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL2NoTaps' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL2NoTapsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL3TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL3TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL3TinNo' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL3TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL3MassWet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL3MassWetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL3MassWet' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL3MassWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL3MassDry() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL3MassDryColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL3MassDry' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL3MassDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL3MassTin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL3MassTinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL3MassTin' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL3MassTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LL3NoTaps() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.LL3NoTapsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LL3NoTaps' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.LL3NoTapsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI1TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PI1TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI1TinNo' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PI1TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI1MassWet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PI1MassWetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI1MassWet' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PI1MassWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI1MassDry() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PI1MassDryColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI1MassDry' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PI1MassDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI1MassTin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PI1MassTinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI1MassTin' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PI1MassTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI1NoTaps() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PI1NoTapsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI1NoTaps' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PI1NoTapsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PI2TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAtterberg.PI2TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PI2TinNo' in table 'Atterberg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAtterberg.PI2TinNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
