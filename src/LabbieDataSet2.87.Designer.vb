Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qrySoilSummaryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UCS90() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.UCS90Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UCS90' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.UCS90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateGotSamples() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.DateGotSamplesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateGotSamples' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.DateGotSamplesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Position' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampledBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.SampledByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampledBy' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.SampledByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AASHTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.AASHTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AASHTO' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.AASHTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unified() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.UnifiedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unified' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.UnifiedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRH14() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.TRH14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRH14' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.TRH14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COLTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.COLTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COLTO' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.COLTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Graph() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.GraphColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Graph' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.GraphColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Logo1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sieve_Pass02000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Sieve_Pass02000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sieve_Pass02000' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Sieve_Pass02000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sieve_Pass00425() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Sieve_Pass00425Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sieve_Pass00425' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Sieve_Pass00425Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mech_Pass02000() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Mech_Pass02000Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mech_Pass02000' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Mech_Pass02000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mech_Pass00425() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.Mech_Pass00425Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mech_Pass00425' in table 'qrySoilSummary' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.Mech_Pass00425Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITS1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ITS1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITS1' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ITS1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITS2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ITS2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITS2' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ITS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITSComp1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ITSComp1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITSComp1' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ITSComp1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ITSComp2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ITSComp2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITSComp2' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ITSComp2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReqTRH14() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ReqTRH14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqTRH14' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ReqTRH14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReqCOLTO() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ReqCOLTOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqCOLTO' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ReqCOLTOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FootNotes() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.FootNotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FootNotes' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.FootNotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.ProjectRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectRef' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.ProjectRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CH() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.CHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CH' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.CHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Layer() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.LayerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Layer' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.LayerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CemMixType() As String
            Get
                Try 
                    Return CType(Me(Me.tableqrySoilSummary.CemMixTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CemMixType' in table 'qrySoilSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqrySoilSummary.CemMixTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{F3BF70E5-4BD2-4269-A80B-6BBB55D383DE}1")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{F3BF70E5-4BD2-4269-A80B-6BBB55D383DE}1"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientNull()
            Me(Me.tableqrySoilSummary.ClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ProjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectNull()
            Me(Me.tableqrySoilSummary.ProjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJobIDNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.JobIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJobIDNull()
            Me(Me.tableqrySoilSummary.JobIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleIXNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.SampleIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleIXNull()
            Me(Me.tableqrySoilSummary.SampleIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientRefNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.ClientRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientRefNull()
            Me(Me.tableqrySoilSummary.ClientRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableqrySoilSummary.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass75000Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass75000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass75000Null()
            Me(Me.tableqrySoilSummary.Pass75000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass63000Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass63000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass63000Null()
            Me(Me.tableqrySoilSummary.Pass63000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass53000Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass53000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass53000Null()
            Me(Me.tableqrySoilSummary.Pass53000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass37500Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass37500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass37500Null()
            Me(Me.tableqrySoilSummary.Pass37500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass26500Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass26500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass26500Null()
            Me(Me.tableqrySoilSummary.Pass26500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass19000Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass19000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass19000Null()
            Me(Me.tableqrySoilSummary.Pass19000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass13200Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass13200Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass13200Null()
            Me(Me.tableqrySoilSummary.Pass13200Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass04750Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass04750Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass04750Null()
            Me(Me.tableqrySoilSummary.Pass04750Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00250Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass00250Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00250Null()
            Me(Me.tableqrySoilSummary.Pass00250Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00150Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass00150Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00150Null()
            Me(Me.tableqrySoilSummary.Pass00150Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00075Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.Pass00075Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00075Null()
            Me(Me.tableqrySoilSummary.Pass00075Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGMNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.GMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGMNull()
            Me(Me.tableqrySoilSummary.GMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHPass00600Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.HPass00600Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHPass00600Null()
            Me(Me.tableqrySoilSummary.HPass00600Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHPass00500Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.HPass00500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHPass00500Null()
            Me(Me.tableqrySoilSummary.HPass00500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHPass00260Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.HPass00260Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHPass00260Null()
            Me(Me.tableqrySoilSummary.HPass00260Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHPass00150Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.HPass00150Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHPass00150Null()
            Me(Me.tableqrySoilSummary.HPass00150Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHPass00100Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.HPass00100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHPass00100Null()
            Me(Me.tableqrySoilSummary.HPass00100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHPass00074Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.HPass00074Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHPass00074Null()
            Me(Me.tableqrySoilSummary.HPass00074Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHPass00050Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.HPass00050Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHPass00050Null()
            Me(Me.tableqrySoilSummary.HPass00050Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHPass00036Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.HPass00036Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHPass00036Null()
            Me(Me.tableqrySoilSummary.HPass00036Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHPass00020Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.HPass00020Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHPass00020Null()
            Me(Me.tableqrySoilSummary.HPass00020Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHPass00015Null() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.HPass00015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHPass00015Null()
            Me(Me.tableqrySoilSummary.HPass00015Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLLNull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.LLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLLNull()
            Me(Me.tableqrySoilSummary.LLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPINull() As Boolean
            Return Me.IsNull(Me.tableqrySoilSummary.PIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPINull()
            Me(Me.tableqrySoilSummary.PIColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
