Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HydroRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HygroMF() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.HygroMFColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HygroMF' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.HygroMFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AirDryMass() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.AirDryMassColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirDryMass' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.AirDryMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OvenDryMass() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.OvenDryMassColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OvenDryMass' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.OvenDryMassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GSCcorrec() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.GSCcorrecColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GSCcorrec' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.GSCcorrecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00600() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.Pass00600Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00600' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.Pass00600Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00500() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.Pass00500Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00500' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.Pass00500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00260() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.Pass00260Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00260' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.Pass00260Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00150() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.Pass00150Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00150' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.Pass00150Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00100() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.Pass00100Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00100' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.Pass00100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00074() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.Pass00074Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00074' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.Pass00074Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00050() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.Pass00050Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00050' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.Pass00050Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00036() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.Pass00036Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00036' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.Pass00036Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00020() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.Pass00020Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00020' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.Pass00020Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass00015() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.Pass00015Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pass00015' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.Pass00015Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TinNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableHydro.TinNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TinNo' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.TinNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTinAirDry() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.MassTinAirDryColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTinAirDry' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.MassTinAirDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTinOvenDry() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.MassTinOvenDryColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTinOvenDry' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.MassTinOvenDryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hydrometer() As String
            Get
                Try 
                    Return CType(Me(Me.tableHydro.HydrometerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hydrometer' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.HydrometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cylinder() As String
            Get
                Try 
                    Return CType(Me(Me.tableHydro.CylinderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cylinder' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.CylinderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Correction() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydro.CorrectionColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Correction' in table 'Hydro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydro.CorrectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_DF598A1E_0008_43DD")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_DF598A1E_0008_43DD"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableHydro.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableHydro.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableHydro.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableHydro.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableHydro.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableHydro.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTinNull() As Boolean
            Return Me.IsNull(Me.tableHydro.MassTinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTinNull()
            Me(Me.tableHydro.MassTinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecGravNull() As Boolean
            Return Me.IsNull(Me.tableHydro.SpecGravColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecGravNull()
            Me(Me.tableHydro.SpecGravColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHygroMFNull() As Boolean
            Return Me.IsNull(Me.tableHydro.HygroMFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHygroMFNull()
            Me(Me.tableHydro.HygroMFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAirDryMassNull() As Boolean
            Return Me.IsNull(Me.tableHydro.AirDryMassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAirDryMassNull()
            Me(Me.tableHydro.AirDryMassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOvenDryMassNull() As Boolean
            Return Me.IsNull(Me.tableHydro.OvenDryMassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOvenDryMassNull()
            Me(Me.tableHydro.OvenDryMassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGSCcorrecNull() As Boolean
            Return Me.IsNull(Me.tableHydro.GSCcorrecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGSCcorrecNull()
            Me(Me.tableHydro.GSCcorrecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00600Null() As Boolean
            Return Me.IsNull(Me.tableHydro.Pass00600Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00600Null()
            Me(Me.tableHydro.Pass00600Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00500Null() As Boolean
            Return Me.IsNull(Me.tableHydro.Pass00500Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00500Null()
            Me(Me.tableHydro.Pass00500Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00260Null() As Boolean
            Return Me.IsNull(Me.tableHydro.Pass00260Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00260Null()
            Me(Me.tableHydro.Pass00260Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00150Null() As Boolean
            Return Me.IsNull(Me.tableHydro.Pass00150Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00150Null()
            Me(Me.tableHydro.Pass00150Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00100Null() As Boolean
            Return Me.IsNull(Me.tableHydro.Pass00100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00100Null()
            Me(Me.tableHydro.Pass00100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00074Null() As Boolean
            Return Me.IsNull(Me.tableHydro.Pass00074Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00074Null()
            Me(Me.tableHydro.Pass00074Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00050Null() As Boolean
            Return Me.IsNull(Me.tableHydro.Pass00050Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00050Null()
            Me(Me.tableHydro.Pass00050Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00036Null() As Boolean
            Return Me.IsNull(Me.tableHydro.Pass00036Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00036Null()
            Me(Me.tableHydro.Pass00036Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00020Null() As Boolean
            Return Me.IsNull(Me.tableHydro.Pass00020Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00020Null()
            Me(Me.tableHydro.Pass00020Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPass00015Null() As Boolean
            Return Me.IsNull(Me.tableHydro.Pass00015Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPass00015Null()
            Me(Me.tableHydro.Pass00015Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinNoNull() As Boolean
            Return Me.IsNull(Me.tableHydro.TinNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinNoNull()
            Me(Me.tableHydro.TinNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTinAirDryNull() As Boolean
            Return Me.IsNull(Me.tableHydro.MassTinAirDryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTinAirDryNull()
            Me(Me.tableHydro.MassTinAirDryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTinOvenDryNull() As Boolean
            Return Me.IsNull(Me.tableHydro.MassTinOvenDryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTinOvenDryNull()
            Me(Me.tableHydro.MassTinOvenDryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHydrometerNull() As Boolean
            Return Me.IsNull(Me.tableHydro.HydrometerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHydrometerNull()
            Me(Me.tableHydro.HydrometerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCylinderNull() As Boolean
            Return Me.IsNull(Me.tableHydro.CylinderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCylinderNull()
            Me(Me.tableHydro.CylinderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorrectionNull() As Boolean
            Return Me.IsNull(Me.tableHydro.CorrectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorrectionNull()
            Me(Me.tableHydro.CorrectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetHydroTimesRows() As HydroTimesRow()
            If (Me.Table.ChildRelations("Rel_60C6125D_810B_45C3") Is Nothing) Then
                Return New HydroTimesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Rel_60C6125D_810B_45C3")),HydroTimesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HydroTimesRow
        Inherits Global.System.Data.DataRow
        
        Private tableHydroTimes As HydroTimesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHydroTimes = CType(Me.Table,HydroTimesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableHydroTimes.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableHydroTimes.SampleIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeRead() As Single
            Get
                Return CType(Me(Me.tableHydroTimes.TimeReadColumn),Single)
            End Get
            Set
                Me(Me.tableHydroTimes.TimeReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HydRead() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydroTimes.HydReadColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HydRead' in table 'HydroTimes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroTimes.HydReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempRead() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydroTimes.TempReadColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TempRead' in table 'HydroTimes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroTimes.TempReadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Diamm() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydroTimes.DiammColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diamm' in table 'HydroTimes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroTimes.DiammColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercFiner() As Single
            Get
                Try 
                    Return CType(Me(Me.tableHydroTimes.PercFinerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercFiner' in table 'HydroTimes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHydroTimes.PercFinerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HydroRow() As HydroRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_60C6125D_810B_45C3")),HydroRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_60C6125D_810B_45C3"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHydReadNull() As Boolean
            Return Me.IsNull(Me.tableHydroTimes.HydReadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHydReadNull()
            Me(Me.tableHydroTimes.HydReadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempReadNull() As Boolean
            Return Me.IsNull(Me.tableHydroTimes.TempReadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempReadNull()
            Me(Me.tableHydroTimes.TempReadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiammNull() As Boolean
            Return Me.IsNull(Me.tableHydroTimes.DiammColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiammNull()
            Me(Me.tableHydroTimes.DiammColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercFinerNull() As Boolean
            Return Me.IsNull(Me.tableHydroTimes.PercFinerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercFinerNull()
            Me(Me.tableHydroTimes.PercFinerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CBRRow
        Inherits Global.System.Data.DataRow
        
        Private tableCBR As CBRDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCBR = CType(Me.Table,CBRDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleIX() As String
            Get
                Return CType(Me(Me.tableCBR.SampleIXColumn),String)
            End Get
            Set
                Me(Me.tableCBR.SampleIXColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
