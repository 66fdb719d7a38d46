Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CBRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcUse() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCBR.ProcUseColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcUse' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.ProcUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MethodColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR100() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.CBR100Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR100' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.CBR100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR98() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.CBR98Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR98' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.CBR98Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR97() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.CBR97Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR97' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.CBR97Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR95() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.CBR95Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR95' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.CBR95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR93() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.CBR93Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR93' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.CBR93Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBR90() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.CBR90Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBR90' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.CBR90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Swell() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.SwellColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Swell' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.SwellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MDD() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MDDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDD' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MDDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OMC() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.OMCColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OMC' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.OMCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTinWet1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassTinWet1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTinWet1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassTinWet1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTinDry1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassTinDry1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTinDry1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassTinDry1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTin1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassTin1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTin1' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassTin1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTinWet2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassTinWet2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTinWet2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassTinWet2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTinDry2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassTinDry2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTinDry2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassTinDry2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassTin2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.MassTin2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassTin2' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.MassTin2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBRMod() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.CBRModColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBRMod' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.CBRModColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBRNRB() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.CBRNRBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBRNRB' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.CBRNRBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CBRProc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.CBRProcColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBRProc' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.CBRProcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableCBR.RemarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remarks' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.RemarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pH() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCBR.pHColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pH' in table 'CBR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCBR.pHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SamplesRow() As SamplesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Rel_DAD2910D_2252_4D9D")),SamplesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Rel_DAD2910D_2252_4D9D"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrIXNull() As Boolean
            Return Me.IsNull(Me.tableCBR.PrIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrIXNull()
            Me(Me.tableCBR.PrIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterNull() As Boolean
            Return Me.IsNull(Me.tableCBR.TesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterNull()
            Me(Me.tableCBR.TesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTestDateNull() As Boolean
            Return Me.IsNull(Me.tableCBR.TestDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTestDateNull()
            Me(Me.tableCBR.TestDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinNo1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.TinNo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinNo1Null()
            Me(Me.tableCBR.TinNo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMC1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MC1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMC1Null()
            Me(Me.tableCBR.MC1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinNo2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.TinNo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinNo2Null()
            Me(Me.tableCBR.TinNo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMC2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MC2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMC2Null()
            Me(Me.tableCBR.MC2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAMCNull() As Boolean
            Return Me.IsNull(Me.tableCBR.AMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAMCNull()
            Me(Me.tableCBR.AMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMould1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.Mould1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMould1Null()
            Me(Me.tableCBR.Mould1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassMouldWet1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassMouldWet1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassMouldWet1Null()
            Me(Me.tableCBR.MassMouldWet1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartSwell1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.StartSwell1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartSwell1Null()
            Me(Me.tableCBR.StartSwell1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFinalSwell1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.FinalSwell1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFinalSwell1Null()
            Me(Me.tableCBR.FinalSwell1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassMould1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassMould1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassMould1Null()
            Me(Me.tableCBR.MassMould1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassWet1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassWet1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassWet1Null()
            Me(Me.tableCBR.MassWet1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMouldVol1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MouldVol1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMouldVol1Null()
            Me(Me.tableCBR.MouldVol1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWetDens1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.WetDens1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWetDens1Null()
            Me(Me.tableCBR.WetDens1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDryDens1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.DryDens1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDryDens1Null()
            Me(Me.tableCBR.DryDens1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercComp1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PercComp1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercComp1Null()
            Me(Me.tableCBR.PercComp1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercSwell1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PercSwell1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercSwell1Null()
            Me(Me.tableCBR.PercSwell1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMould2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.Mould2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMould2Null()
            Me(Me.tableCBR.Mould2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassMouldWet2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassMouldWet2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassMouldWet2Null()
            Me(Me.tableCBR.MassMouldWet2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartSwell2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.StartSwell2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartSwell2Null()
            Me(Me.tableCBR.StartSwell2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFinalSwell2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.FinalSwell2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFinalSwell2Null()
            Me(Me.tableCBR.FinalSwell2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassMould2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassMould2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassMould2Null()
            Me(Me.tableCBR.MassMould2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassWet2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassWet2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassWet2Null()
            Me(Me.tableCBR.MassWet2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMouldVol2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MouldVol2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMouldVol2Null()
            Me(Me.tableCBR.MouldVol2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWetDens2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.WetDens2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWetDens2Null()
            Me(Me.tableCBR.WetDens2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDryDens2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.DryDens2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDryDens2Null()
            Me(Me.tableCBR.DryDens2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercComp2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PercComp2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercComp2Null()
            Me(Me.tableCBR.PercComp2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercSwell2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PercSwell2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercSwell2Null()
            Me(Me.tableCBR.PercSwell2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMould3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.Mould3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMould3Null()
            Me(Me.tableCBR.Mould3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassMouldWet3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassMouldWet3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassMouldWet3Null()
            Me(Me.tableCBR.MassMouldWet3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartSwell3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.StartSwell3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartSwell3Null()
            Me(Me.tableCBR.StartSwell3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFinalSwell3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.FinalSwell3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFinalSwell3Null()
            Me(Me.tableCBR.FinalSwell3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassMould3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassMould3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassMould3Null()
            Me(Me.tableCBR.MassMould3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassWet3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassWet3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassWet3Null()
            Me(Me.tableCBR.MassWet3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMouldVol3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MouldVol3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMouldVol3Null()
            Me(Me.tableCBR.MouldVol3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWetDens3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.WetDens3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWetDens3Null()
            Me(Me.tableCBR.WetDens3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDryDens3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.DryDens3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDryDens3Null()
            Me(Me.tableCBR.DryDens3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercComp3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PercComp3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercComp3Null()
            Me(Me.tableCBR.PercComp3Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
