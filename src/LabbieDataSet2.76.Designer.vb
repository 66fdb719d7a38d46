Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SieveRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableSieve.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableSieve.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableSieve.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableSieve.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableSieve.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotMassNull() As Boolean
            Return Me.IsNull(Me.tableSieve.TotMassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotMassNull()
            Me(Me.tableSieve.TotMassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet75000Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret75000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet75000Null()
            Me(Me.tableSieve.Ret75000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet63000Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret63000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet63000Null()
            Me(Me.tableSieve.Ret63000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet53000Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret53000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet53000Null()
            Me(Me.tableSieve.Ret53000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet37500Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret37500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet37500Null()
            Me(Me.tableSieve.Ret37500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet26500Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret26500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet26500Null()
            Me(Me.tableSieve.Ret26500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet19000Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret19000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet19000Null()
            Me(Me.tableSieve.Ret19000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet13200Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret13200Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet13200Null()
            Me(Me.tableSieve.Ret13200Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet04750Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret04750Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet04750Null()
            Me(Me.tableSieve.Ret04750Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet02000Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret02000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet02000Null()
            Me(Me.tableSieve.Ret02000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet00425Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret00425Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet00425Null()
            Me(Me.tableSieve.Ret00425Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRet00075Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Ret00075Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRet00075Null()
            Me(Me.tableSieve.Ret00075Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetPanNull() As Boolean
            Return Me.IsNull(Me.tableSieve.RetPanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetPanNull()
            Me(Me.tableSieve.RetPanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass75000Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass75000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass75000Null()
            Me(Me.tableSieve.Pass75000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass63000Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass63000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass63000Null()
            Me(Me.tableSieve.Pass63000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass53000Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass53000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass53000Null()
            Me(Me.tableSieve.Pass53000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass37500Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass37500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass37500Null()
            Me(Me.tableSieve.Pass37500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass26500Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass26500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass26500Null()
            Me(Me.tableSieve.Pass26500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass19000Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass19000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass19000Null()
            Me(Me.tableSieve.Pass19000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass13200Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass13200Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass13200Null()
            Me(Me.tableSieve.Pass13200Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass04750Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass04750Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass04750Null()
            Me(Me.tableSieve.Pass04750Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass02000Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass02000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass02000Null()
            Me(Me.tableSieve.Pass02000Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00425Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass00425Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00425Null()
            Me(Me.tableSieve.Pass00425Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00075Null() As Boolean
            Return Me.IsNull(Me.tableSieve.Pass00075Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00075Null()
            Me(Me.tableSieve.Pass00075Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGMNull() As Boolean
            Return Me.IsNull(Me.tableSieve.GMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGMNull()
            Me(Me.tableSieve.GMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodNull() As Boolean
            Return Me.IsNull(Me.tableSieve.MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodNull()
            Me(Me.tableSieve.MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGraphNull() As Boolean
            Return Me.IsNull(Me.tableSieve.GraphColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGraphNull()
            Me(Me.tableSieve.GraphColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MODdataRow
        Inherits Global.System.Data.DataRow
        
        Private tableMODdata As MODdataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMODdata = CType(Me.Table,MODdataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableMODdata.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableMODdata.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercWater() As Single
            Get
                Return CType(Me(Me.tableMODdata.PercWaterColumn),Single)
            End Get
            Set
                Me(Me.tableMODdata.PercWaterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Use_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMODdata._Use_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Use?' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata._Use_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mould() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.MouldColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mould' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.MouldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassMould() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.MassMouldColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassMould' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.MassMouldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassMouldWet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.MassMouldWetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassMouldWet' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.MassMouldWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassWet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.MassWetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassWet' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.MassWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MouldVol() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.MouldVolColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MouldVol' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.MouldVolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WetDens() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.WetDensColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WetDens' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.WetDensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TinNo' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTinWet() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.MassTinWetColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTinWet' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.MassTinWetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTinDry() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.MassTinDryColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTinDry' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.MassTinDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTin() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.MassTinColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTin' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.MassTinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.MCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MC' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.MCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HygroM() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.HygroMColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HygroM' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.HygroMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Use4Avg_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMODdata._Use4Avg_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Use4Avg?' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata._Use4Avg_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HygroCorr() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.HygroCorrColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HygroCorr' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.HygroCorrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Moist() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.MoistColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moist' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.MoistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DryDens() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMODdata.DryDensColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DryDens' in table 'MODdata' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMODdata.DryDensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MODsRow() As MODsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("MODs_MODdata")),MODsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("MODs_MODdata"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Use_Null() As Boolean
            Return Me.IsNull(Me.tableMODdata._Use_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Use_Null()
            Me(Me.tableMODdata._Use_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMouldNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.MouldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMouldNull()
            Me(Me.tableMODdata.MouldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassMouldNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.MassMouldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassMouldNull()
            Me(Me.tableMODdata.MassMouldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassMouldWetNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.MassMouldWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassMouldWetNull()
            Me(Me.tableMODdata.MassMouldWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassWetNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.MassWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassWetNull()
            Me(Me.tableMODdata.MassWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMouldVolNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.MouldVolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMouldVolNull()
            Me(Me.tableMODdata.MouldVolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWetDensNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.WetDensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWetDensNull()
            Me(Me.tableMODdata.WetDensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinNoNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinNoNull()
            Me(Me.tableMODdata.TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTinWetNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.MassTinWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTinWetNull()
            Me(Me.tableMODdata.MassTinWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTinDryNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.MassTinDryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTinDryNull()
            Me(Me.tableMODdata.MassTinDryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTinNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.MassTinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTinNull()
            Me(Me.tableMODdata.MassTinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMCNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.MCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMCNull()
            Me(Me.tableMODdata.MCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHygroMNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.HygroMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHygroMNull()
            Me(Me.tableMODdata.HygroMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Use4Avg_Null() As Boolean
            Return Me.IsNull(Me.tableMODdata._Use4Avg_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Use4Avg_Null()
            Me(Me.tableMODdata._Use4Avg_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHygroCorrNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.HygroCorrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHygroCorrNull()
            Me(Me.tableMODdata.HygroCorrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoistNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.MoistColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoistNull()
            Me(Me.tableMODdata.MoistColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
