Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CBRRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercSwell3Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PercSwell3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercSwell3Null()
            Me(Me.tableCBR.PercSwell3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod063Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod063Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod063Null()
            Me(Me.tableCBR.PenMod063Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod127Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod127Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod127Null()
            Me(Me.tableCBR.PenMod127Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod190Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod190Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod190Null()
            Me(Me.tableCBR.PenMod190Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod254Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod254Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod254Null()
            Me(Me.tableCBR.PenMod254Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod317Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod317Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod317Null()
            Me(Me.tableCBR.PenMod317Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod381Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod381Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod381Null()
            Me(Me.tableCBR.PenMod381Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod444Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod444Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod444Null()
            Me(Me.tableCBR.PenMod444Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod508Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod508Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod508Null()
            Me(Me.tableCBR.PenMod508Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod571Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod571Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod571Null()
            Me(Me.tableCBR.PenMod571Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod635Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod635Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod635Null()
            Me(Me.tableCBR.PenMod635Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod698Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod698Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod698Null()
            Me(Me.tableCBR.PenMod698Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod762Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod762Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod762Null()
            Me(Me.tableCBR.PenMod762Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod825Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod825Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod825Null()
            Me(Me.tableCBR.PenMod825Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod889Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod889Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod889Null()
            Me(Me.tableCBR.PenMod889Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenMod952Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenMod952Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenMod952Null()
            Me(Me.tableCBR.PenMod952Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB063Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB063Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB063Null()
            Me(Me.tableCBR.PenNRB063Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB127Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB127Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB127Null()
            Me(Me.tableCBR.PenNRB127Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB190Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB190Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB190Null()
            Me(Me.tableCBR.PenNRB190Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB254Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB254Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB254Null()
            Me(Me.tableCBR.PenNRB254Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB317Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB317Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB317Null()
            Me(Me.tableCBR.PenNRB317Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB381Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB381Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB381Null()
            Me(Me.tableCBR.PenNRB381Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB444Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB444Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB444Null()
            Me(Me.tableCBR.PenNRB444Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB508Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB508Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB508Null()
            Me(Me.tableCBR.PenNRB508Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB571Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB571Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB571Null()
            Me(Me.tableCBR.PenNRB571Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB635Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB635Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB635Null()
            Me(Me.tableCBR.PenNRB635Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB698Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB698Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB698Null()
            Me(Me.tableCBR.PenNRB698Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB762Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB762Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB762Null()
            Me(Me.tableCBR.PenNRB762Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB825Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB825Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB825Null()
            Me(Me.tableCBR.PenNRB825Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB889Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB889Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB889Null()
            Me(Me.tableCBR.PenNRB889Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenNRB952Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenNRB952Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenNRB952Null()
            Me(Me.tableCBR.PenNRB952Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc063Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc063Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc063Null()
            Me(Me.tableCBR.PenProc063Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc127Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc127Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc127Null()
            Me(Me.tableCBR.PenProc127Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc190Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc190Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc190Null()
            Me(Me.tableCBR.PenProc190Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc254Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc254Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc254Null()
            Me(Me.tableCBR.PenProc254Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc317Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc317Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc317Null()
            Me(Me.tableCBR.PenProc317Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc381Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc381Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc381Null()
            Me(Me.tableCBR.PenProc381Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc444Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc444Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc444Null()
            Me(Me.tableCBR.PenProc444Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc508Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc508Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc508Null()
            Me(Me.tableCBR.PenProc508Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc571Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc571Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc571Null()
            Me(Me.tableCBR.PenProc571Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc635Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc635Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc635Null()
            Me(Me.tableCBR.PenProc635Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc698Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc698Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc698Null()
            Me(Me.tableCBR.PenProc698Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc762Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc762Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc762Null()
            Me(Me.tableCBR.PenProc762Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc825Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc825Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc825Null()
            Me(Me.tableCBR.PenProc825Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc889Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc889Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc889Null()
            Me(Me.tableCBR.PenProc889Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPenProc952Null() As Boolean
            Return Me.IsNull(Me.tableCBR.PenProc952Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPenProc952Null()
            Me(Me.tableCBR.PenProc952Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModXintNull() As Boolean
            Return Me.IsNull(Me.tableCBR.ModXintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModXintNull()
            Me(Me.tableCBR.ModXintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModSlopeNull() As Boolean
            Return Me.IsNull(Me.tableCBR.ModSlopeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModSlopeNull()
            Me(Me.tableCBR.ModSlopeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsModUseNull() As Boolean
            Return Me.IsNull(Me.tableCBR.ModUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetModUseNull()
            Me(Me.tableCBR.ModUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNRBXintNull() As Boolean
            Return Me.IsNull(Me.tableCBR.NRBXintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNRBXintNull()
            Me(Me.tableCBR.NRBXintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNRBSlopeNull() As Boolean
            Return Me.IsNull(Me.tableCBR.NRBSlopeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNRBSlopeNull()
            Me(Me.tableCBR.NRBSlopeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNRBUseNull() As Boolean
            Return Me.IsNull(Me.tableCBR.NRBUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNRBUseNull()
            Me(Me.tableCBR.NRBUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcXintNull() As Boolean
            Return Me.IsNull(Me.tableCBR.ProcXintColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcXintNull()
            Me(Me.tableCBR.ProcXintColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcSlopeNull() As Boolean
            Return Me.IsNull(Me.tableCBR.ProcSlopeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcSlopeNull()
            Me(Me.tableCBR.ProcSlopeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcUseNull() As Boolean
            Return Me.IsNull(Me.tableCBR.ProcUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcUseNull()
            Me(Me.tableCBR.ProcUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodNull() As Boolean
            Return Me.IsNull(Me.tableCBR.MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodNull()
            Me(Me.tableCBR.MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR100Null() As Boolean
            Return Me.IsNull(Me.tableCBR.CBR100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR100Null()
            Me(Me.tableCBR.CBR100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR98Null() As Boolean
            Return Me.IsNull(Me.tableCBR.CBR98Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR98Null()
            Me(Me.tableCBR.CBR98Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR97Null() As Boolean
            Return Me.IsNull(Me.tableCBR.CBR97Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR97Null()
            Me(Me.tableCBR.CBR97Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR95Null() As Boolean
            Return Me.IsNull(Me.tableCBR.CBR95Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR95Null()
            Me(Me.tableCBR.CBR95Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR93Null() As Boolean
            Return Me.IsNull(Me.tableCBR.CBR93Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR93Null()
            Me(Me.tableCBR.CBR93Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBR90Null() As Boolean
            Return Me.IsNull(Me.tableCBR.CBR90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBR90Null()
            Me(Me.tableCBR.CBR90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSwellNull() As Boolean
            Return Me.IsNull(Me.tableCBR.SwellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSwellNull()
            Me(Me.tableCBR.SwellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMDDNull() As Boolean
            Return Me.IsNull(Me.tableCBR.MDDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMDDNull()
            Me(Me.tableCBR.MDDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOMCNull() As Boolean
            Return Me.IsNull(Me.tableCBR.OMCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOMCNull()
            Me(Me.tableCBR.OMCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTinWet1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassTinWet1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTinWet1Null()
            Me(Me.tableCBR.MassTinWet1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTinDry1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassTinDry1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTinDry1Null()
            Me(Me.tableCBR.MassTinDry1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTin1Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassTin1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTin1Null()
            Me(Me.tableCBR.MassTin1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTinWet2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassTinWet2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTinWet2Null()
            Me(Me.tableCBR.MassTinWet2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTinDry2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassTinDry2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTinDry2Null()
            Me(Me.tableCBR.MassTinDry2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassTin2Null() As Boolean
            Return Me.IsNull(Me.tableCBR.MassTin2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassTin2Null()
            Me(Me.tableCBR.MassTin2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBRModNull() As Boolean
            Return Me.IsNull(Me.tableCBR.CBRModColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBRModNull()
            Me(Me.tableCBR.CBRModColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBRNRBNull() As Boolean
            Return Me.IsNull(Me.tableCBR.CBRNRBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBRNRBNull()
            Me(Me.tableCBR.CBRNRBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCBRProcNull() As Boolean
            Return Me.IsNull(Me.tableCBR.CBRProcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCBRProcNull()
            Me(Me.tableCBR.CBRProcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tableCBR.RemarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarksNull()
            Me(Me.tableCBR.RemarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspHNull() As Boolean
            Return Me.IsNull(Me.tableCBR.pHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpHNull()
            Me(Me.tableCBR.pHColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
