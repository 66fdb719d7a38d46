Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CBRDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassWet1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassWet1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MouldVol1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMouldVol1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WetDens1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWetDens1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DryDens1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDryDens1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercComp1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercComp1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercSwell1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercSwell1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mould2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMould2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassMouldWet2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassMouldWet2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartSwell2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartSwell2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FinalSwell2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalSwell2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassMould2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassMould2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassWet2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassWet2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MouldVol2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMouldVol2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WetDens2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWetDens2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DryDens2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDryDens2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercComp2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercComp2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercSwell2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercSwell2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mould3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMould3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassMouldWet3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassMouldWet3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartSwell3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartSwell3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FinalSwell3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFinalSwell3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassMould3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassMould3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassWet3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassWet3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MouldVol3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMouldVol3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WetDens3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnWetDens3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DryDens3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDryDens3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercComp3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercComp3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercSwell3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercSwell3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod063Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod063
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod127Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod127
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod190Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod190
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod254Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod254
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod317Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod317
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod381Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod381
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod444Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod444
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod508Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod508
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod571Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod571
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod635Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod635
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod698Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod698
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod762Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod762
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod825Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod825
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod889Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod889
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenMod952Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenMod952
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB063Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB063
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB127Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB127
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB190Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB190
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB254Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB254
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB317Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB317
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB381Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB381
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB444Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB444
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB508Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB508
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB571Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB571
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB635Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB635
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB698Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB698
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB762Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB762
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB825Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB825
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB889Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB889
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenNRB952Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenNRB952
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc063Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc063
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc127Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc127
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc190Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc190
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc254Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc254
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc317Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc317
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc381Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc381
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc444Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc444
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc508Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc508
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc571Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc571
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc635Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc635
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc698Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc698
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc762Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc762
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc825Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc825
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc889Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc889
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PenProc952Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPenProc952
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModXintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModXint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModSlopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModSlope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModUse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NRBXintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNRBXint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NRBSlopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNRBSlope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NRBUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNRBUse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcXintColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcXint
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcSlopeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcSlope
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcUse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MethodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMethod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR98Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR98
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR97Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR97
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR93Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR93
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBR90Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBR90
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SwellColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSwell
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MDDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMDD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTinWet1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTinWet1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTinDry1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTinDry1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTin1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTinWet2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTinWet2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTinDry2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTinDry2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MassTin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassTin2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBRModColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBRMod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBRNRBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBRNRB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CBRProcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCBRProc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpH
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CBRRow
            Get
                Return CType(Me.Rows(index),CBRRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCBRRow(ByVal row As CBRRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCBRRow( _
                    ByVal parentSamplesRowByRel_DAD2910D_2252_4D9D As SamplesRow,  _
                    ByVal PrIX As String,  _
                    ByVal Tester As String,  _
                    ByVal TestDate As Date,  _
                    ByVal TinNo1 As String,  _
                    ByVal MC1 As Single,  _
                    ByVal TinNo2 As String,  _
                    ByVal MC2 As Single,  _
                    ByVal AMC As Single,  _
                    ByVal Mould1 As String,  _
                    ByVal MassMouldWet1 As Single,  _
                    ByVal StartSwell1 As Single,  _
                    ByVal FinalSwell1 As Single,  _
                    ByVal MassMould1 As Single,  _
                    ByVal MassWet1 As Single,  _
                    ByVal MouldVol1 As Single,  _
                    ByVal WetDens1 As Single,  _
                    ByVal DryDens1 As Single,  _
                    ByVal PercComp1 As Single,  _
                    ByVal PercSwell1 As Single,  _
                    ByVal Mould2 As String,  _
                    ByVal MassMouldWet2 As Single,  _
                    ByVal StartSwell2 As Single,  _
                    ByVal FinalSwell2 As Single,  _
                    ByVal MassMould2 As Single,  _
                    ByVal MassWet2 As Single,  _
                    ByVal MouldVol2 As Single,  _
                    ByVal WetDens2 As Single,  _
                    ByVal DryDens2 As Single,  _
                    ByVal PercComp2 As Single,  _
                    ByVal PercSwell2 As Single,  _
                    ByVal Mould3 As String,  _
                    ByVal MassMouldWet3 As Single,  _
                    ByVal StartSwell3 As Single,  _
                    ByVal FinalSwell3 As Single,  _
                    ByVal MassMould3 As Single,  _
                    ByVal MassWet3 As Single,  _
                    ByVal MouldVol3 As Single,  _
                    ByVal WetDens3 As Single,  _
                    ByVal DryDens3 As Single,  _
                    ByVal PercComp3 As Single,  _
                    ByVal PercSwell3 As Single,  _
                    ByVal PenMod063 As Single,  _
                    ByVal PenMod127 As Single,  _
                    ByVal PenMod190 As Single,  _
                    ByVal PenMod254 As Single,  _
                    ByVal PenMod317 As Single,  _
                    ByVal PenMod381 As Single,  _
                    ByVal PenMod444 As Single,  _
                    ByVal PenMod508 As Single,  _
                    ByVal PenMod571 As Single,  _
                    ByVal PenMod635 As Single,  _
                    ByVal PenMod698 As Single,  _
                    ByVal PenMod762 As Single,  _
                    ByVal PenMod825 As Single,  _
                    ByVal PenMod889 As Single,  _
                    ByVal PenMod952 As Single,  _
                    ByVal PenNRB063 As Single,  _
                    ByVal PenNRB127 As Single,  _
                    ByVal PenNRB190 As Single,  _
                    ByVal PenNRB254 As Single,  _
                    ByVal PenNRB317 As Single,  _
                    ByVal PenNRB381 As Single,  _
                    ByVal PenNRB444 As Single,  _
                    ByVal PenNRB508 As Single,  _
                    ByVal PenNRB571 As Single,  _
                    ByVal PenNRB635 As Single,  _
                    ByVal PenNRB698 As Single,  _
                    ByVal PenNRB762 As Single,  _
                    ByVal PenNRB825 As Single,  _
                    ByVal PenNRB889 As Single,  _
                    ByVal PenNRB952 As Single,  _
                    ByVal PenProc063 As Single,  _
                    ByVal PenProc127 As Single,  _
                    ByVal PenProc190 As Single,  _
                    ByVal PenProc254 As Single,  _
                    ByVal PenProc317 As Single,  _
                    ByVal PenProc381 As Single,  _
                    ByVal PenProc444 As Single,  _
                    ByVal PenProc508 As Single,  _
                    ByVal PenProc571 As Single,  _
                    ByVal PenProc635 As Single,  _
                    ByVal PenProc698 As Single,  _
                    ByVal PenProc762 As Single,  _
                    ByVal PenProc825 As Single,  _
                    ByVal PenProc889 As Single,  _
                    ByVal PenProc952 As Single,  _
                    ByVal ModXint As Single,  _
                    ByVal ModSlope As Single,  _
                    ByVal ModUse As Byte,  _
                    ByVal NRBXint As Single,  _
                    ByVal NRBSlope As Single,  _
                    ByVal NRBUse As Byte,  _
                    ByVal ProcXint As Single,  _
                    ByVal ProcSlope As Single,  _
                    ByVal ProcUse As Byte,  _
                    ByVal Method As Byte,  _
                    ByVal CBR100 As Single,  _
                    ByVal CBR98 As Single,  _
                    ByVal CBR97 As Single,  _
                    ByVal CBR95 As Single,  _
                    ByVal CBR93 As Single,  _
                    ByVal CBR90 As Single,  _
                    ByVal Swell As Single,  _
                    ByVal MDD As Single,  _
                    ByVal OMC As Single,  _
                    ByVal MassTinWet1 As Single,  _
                    ByVal MassTinDry1 As Single,  _
                    ByVal MassTin1 As Single,  _
                    ByVal MassTinWet2 As Single,  _
                    ByVal MassTinDry2 As Single,  _
                    ByVal MassTin2 As Single,  _
                    ByVal CBRMod As Single,  _
                    ByVal CBRNRB As Single,  _
                    ByVal CBRProc As Single,  _
                    ByVal Remarks As String,  _
                    ByVal pH As Single) As CBRRow
            Dim rowCBRRow As CBRRow = CType(Me.NewRow,CBRRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PrIX, Tester, TestDate, TinNo1, MC1, TinNo2, MC2, AMC, Mould1, MassMouldWet1, StartSwell1, FinalSwell1, MassMould1, MassWet1, MouldVol1, WetDens1, DryDens1, PercComp1, PercSwell1, Mould2, MassMouldWet2, StartSwell2, FinalSwell2, MassMould2, MassWet2, MouldVol2, WetDens2, DryDens2, PercComp2, PercSwell2, Mould3, MassMouldWet3, StartSwell3, FinalSwell3, MassMould3, MassWet3, MouldVol3, WetDens3, DryDens3, PercComp3, PercSwell3, PenMod063, PenMod127, PenMod190, PenMod254, PenMod317, PenMod381, PenMod444, PenMod508, PenMod571, PenMod635, PenMod698, PenMod762, PenMod825, PenMod889, PenMod952, PenNRB063, PenNRB127, PenNRB190, PenNRB254, PenNRB317, PenNRB381, PenNRB444, PenNRB508, PenNRB571, PenNRB635, PenNRB698, PenNRB762, PenNRB825, PenNRB889, PenNRB952, PenProc063, PenProc127, PenProc190, PenProc254, PenProc317, PenProc381, PenProc444, PenProc508, PenProc571, PenProc635, PenProc698, PenProc762, PenProc825, PenProc889, PenProc952, ModXint, ModSlope, ModUse, NRBXint, NRBSlope, NRBUse, ProcXint, ProcSlope, ProcUse, Method, CBR100, CBR98, CBR97, CBR95, CBR93, CBR90, Swell, MDD, OMC, MassTinWet1, MassTinDry1, MassTin1, MassTinWet2, MassTinDry2, MassTin2, CBRMod, CBRNRB, CBRProc, Remarks, pH}
            If (Not (parentSamplesRowByRel_DAD2910D_2252_4D9D) Is Nothing) Then
                columnValuesArray(0) = parentSamplesRowByRel_DAD2910D_2252_4D9D(0)
            End If
            rowCBRRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCBRRow)
            Return rowCBRRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySampleIX(ByVal SampleIX As String) As CBRRow
            Return CType(Me.Rows.Find(New Object() {SampleIX}),CBRRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CBRDataTable = CType(MyBase.Clone,CBRDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CBRDataTable
        End Function
        
    End Class
    
End Class
