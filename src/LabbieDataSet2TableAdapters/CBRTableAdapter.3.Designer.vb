Option Strict Off
Option Explicit On

Namespace LabbieDataSet2TableAdapters
    
    Partial Public Class CBRTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal SampleIX As String,  _
                    ByVal PrIX As String,  _
                    ByVal Tester As String,  _
                    ByVal TestDate As Global.System.Nullable(Of Date),  _
                    ByVal MDD As Global.System.Nullable(Of Single),  _
                    ByVal OMC As Global.System.Nullable(Of Single),  _
                    ByVal TinNo1 As String,  _
                    ByVal MassTinWet1 As Global.System.Nullable(Of Single),  _
                    ByVal MassTinDry1 As Global.System.Nullable(Of Single),  _
                    ByVal MassTin1 As Global.System.Nullable(Of Single),  _
                    ByVal MC1 As Global.System.Nullable(Of Single),  _
                    ByVal TinNo2 As String,  _
                    ByVal MassTinWet2 As Global.System.Nullable(Of Single),  _
                    ByVal MassTinDry2 As Global.System.Nullable(Of Single),  _
                    ByVal MassTin2 As Global.System.Nullable(Of Single),  _
                    ByVal MC2 As Global.System.Nullable(Of Single),  _
                    ByVal AMC As Global.System.Nullable(Of Single),  _
                    ByVal Mould1 As String,  _
                    ByVal MassMouldWet1 As Global.System.Nullable(Of Single),  _
                    ByVal StartSwell1 As Global.System.Nullable(Of Single),  _
                    ByVal FinalSwell1 As Global.System.Nullable(Of Single),  _
                    ByVal MassMould1 As Global.System.Nullable(Of Single),  _
                    ByVal MassWet1 As Global.System.Nullable(Of Single),  _
                    ByVal MouldVol1 As Global.System.Nullable(Of Single),  _
                    ByVal WetDens1 As Global.System.Nullable(Of Single),  _
                    ByVal DryDens1 As Global.System.Nullable(Of Single),  _
                    ByVal PercComp1 As Global.System.Nullable(Of Single),  _
                    ByVal PercSwell1 As Global.System.Nullable(Of Single),  _
                    ByVal Mould2 As String,  _
                    ByVal MassMouldWet2 As Global.System.Nullable(Of Single),  _
                    ByVal StartSwell2 As Global.System.Nullable(Of Single),  _
                    ByVal FinalSwell2 As Global.System.Nullable(Of Single),  _
                    ByVal MassMould2 As Global.System.Nullable(Of Single),  _
                    ByVal MassWet2 As Global.System.Nullable(Of Single),  _
                    ByVal MouldVol2 As Global.System.Nullable(Of Single),  _
                    ByVal WetDens2 As Global.System.Nullable(Of Single),  _
                    ByVal DryDens2 As Global.System.Nullable(Of Single),  _
                    ByVal PercComp2 As Global.System.Nullable(Of Single),  _
                    ByVal PercSwell2 As Global.System.Nullable(Of Single),  _
                    ByVal Mould3 As String,  _
                    ByVal MassMouldWet3 As Global.System.Nullable(Of Single),  _
                    ByVal StartSwell3 As Global.System.Nullable(Of Single),  _
                    ByVal FinalSwell3 As Global.System.Nullable(Of Single),  _
                    ByVal MassMould3 As Global.System.Nullable(Of Single),  _
                    ByVal MassWet3 As Global.System.Nullable(Of Single),  _
                    ByVal MouldVol3 As Global.System.Nullable(Of Single),  _
                    ByVal WetDens3 As Global.System.Nullable(Of Single),  _
                    ByVal DryDens3 As Global.System.Nullable(Of Single),  _
                    ByVal PercComp3 As Global.System.Nullable(Of Single),  _
                    ByVal PercSwell3 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod063 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod127 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod190 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod254 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod317 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod381 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod444 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod508 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod571 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod635 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod698 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod762 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod825 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod889 As Global.System.Nullable(Of Single),  _
                    ByVal PenMod952 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB063 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB127 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB190 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB254 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB317 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB381 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB444 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB508 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB571 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB635 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB698 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB762 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB825 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB889 As Global.System.Nullable(Of Single),  _
                    ByVal PenNRB952 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc063 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc127 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc190 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc254 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc317 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc381 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc444 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc508 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc571 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc635 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc698 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc762 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc825 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc889 As Global.System.Nullable(Of Single),  _
                    ByVal PenProc952 As Global.System.Nullable(Of Single),  _
                    ByVal ModXint As Global.System.Nullable(Of Single),  _
                    ByVal ModSlope As Global.System.Nullable(Of Single),  _
                    ByVal ModUse As Global.System.Nullable(Of Byte),  _
                    ByVal NRBXint As Global.System.Nullable(Of Single),  _
                    ByVal NRBSlope As Global.System.Nullable(Of Single),  _
                    ByVal NRBUse As Global.System.Nullable(Of Byte),  _
                    ByVal ProcXint As Global.System.Nullable(Of Single),  _
                    ByVal ProcSlope As Global.System.Nullable(Of Single),  _
                    ByVal ProcUse As Global.System.Nullable(Of Byte),  _
                    ByVal Method As Global.System.Nullable(Of Byte),  _
                    ByVal CBRMod As Global.System.Nullable(Of Single),  _
                    ByVal CBRNRB As Global.System.Nullable(Of Single),  _
                    ByVal CBRProc As Global.System.Nullable(Of Single),  _
                    ByVal CBR100 As Global.System.Nullable(Of Single),  _
                    ByVal CBR98 As Global.System.Nullable(Of Single),  _
                    ByVal CBR97 As Global.System.Nullable(Of Single),  _
                    ByVal CBR95 As Global.System.Nullable(Of Single),  _
                    ByVal CBR93 As Global.System.Nullable(Of Single),  _
                    ByVal CBR90 As Global.System.Nullable(Of Single),  _
                    ByVal Swell As Global.System.Nullable(Of Single),  _
                    ByVal Remarks As String,  _
                    ByVal pH As Global.System.Nullable(Of Single),  _
                    ByVal Original_SampleIX As String,  _
                    ByVal Original_PrIX As String,  _
                    ByVal Original_Tester As String,  _
                    ByVal Original_TestDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_MDD As Global.System.Nullable(Of Single),  _
                    ByVal Original_OMC As Global.System.Nullable(Of Single),  _
                    ByVal Original_TinNo1 As String,  _
                    ByVal Original_MassTinWet1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassTinDry1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassTin1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MC1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_TinNo2 As String,  _
                    ByVal Original_MassTinWet2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassTinDry2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassTin2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MC2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_AMC As Global.System.Nullable(Of Single),  _
                    ByVal Original_Mould1 As String,  _
                    ByVal Original_MassMouldWet1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_StartSwell1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_FinalSwell1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassMould1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassWet1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MouldVol1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_WetDens1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DryDens1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PercComp1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PercSwell1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Mould2 As String,  _
                    ByVal Original_MassMouldWet2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_StartSwell2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_FinalSwell2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassMould2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassWet2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MouldVol2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_WetDens2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DryDens2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PercComp2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PercSwell2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Mould3 As String,  _
                    ByVal Original_MassMouldWet3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_StartSwell3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_FinalSwell3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassMould3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassWet3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MouldVol3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_WetDens3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_DryDens3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PercComp3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PercSwell3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod063 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod127 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod190 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod254 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod317 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod381 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod444 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod508 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod571 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod635 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod698 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod762 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod825 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod889 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenMod952 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB063 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB127 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB190 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB254 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB317 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB381 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB444 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB508 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB571 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB635 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB698 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB762 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB825 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB889 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenNRB952 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc063 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc127 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc190 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc254 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc317 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc381 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc444 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc508 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc571 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc635 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc698 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc762 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc825 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc889 As Global.System.Nullable(Of Single),  _
                    ByVal Original_PenProc952 As Global.System.Nullable(Of Single),  _
                    ByVal Original_ModXint As Global.System.Nullable(Of Single),  _
                    ByVal Original_ModSlope As Global.System.Nullable(Of Single),  _
                    ByVal Original_ModUse As Global.System.Nullable(Of Byte),  _
                    ByVal Original_NRBXint As Global.System.Nullable(Of Single),  _
                    ByVal Original_NRBSlope As Global.System.Nullable(Of Single),  _
                    ByVal Original_NRBUse As Global.System.Nullable(Of Byte),  _
                    ByVal Original_ProcXint As Global.System.Nullable(Of Single),  _
                    ByVal Original_ProcSlope As Global.System.Nullable(Of Single),  _
                    ByVal Original_ProcUse As Global.System.Nullable(Of Byte),  _
                    ByVal Original_Method As Global.System.Nullable(Of Byte),  _
                    ByVal Original_CBRMod As Global.System.Nullable(Of Single),  _
                    ByVal Original_CBRNRB As Global.System.Nullable(Of Single),  _
                    ByVal Original_CBRProc As Global.System.Nullable(Of Single),  _
                    ByVal Original_CBR100 As Global.System.Nullable(Of Single),  _
                    ByVal Original_CBR98 As Global.System.Nullable(Of Single),  _
                    ByVal Original_CBR97 As Global.System.Nullable(Of Single),  _
                    ByVal Original_CBR95 As Global.System.Nullable(Of Single),  _
                    ByVal Original_CBR93 As Global.System.Nullable(Of Single),  _
                    ByVal Original_CBR90 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Swell As Global.System.Nullable(Of Single),  _
                    ByVal Original_Remarks As String,  _
                    ByVal Original_pH As Global.System.Nullable(Of Single)) As Integer
            If (SampleIX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SampleIX,String)
            End If
            If (PrIX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(PrIX,String)
            End If
            If (Tester Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Tester,String)
            End If
            If (TestDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TestDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (MDD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MDD.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OMC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(OMC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (TinNo1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TinNo1,String)
            End If
            If (MassTinWet1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MassTinWet1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MassTinDry1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MassTinDry1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MassTin1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MassTin1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MC1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (TinNo2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TinNo2,String)
            End If
            If (MassTinWet2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MassTinWet2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MassTinDry2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MassTinDry2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MassTin2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MassTin2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MC2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (AMC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(AMC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Mould1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Mould1,String)
            End If
            If (MassMouldWet1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MassMouldWet1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (StartSwell1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(StartSwell1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (FinalSwell1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(FinalSwell1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (MassMould1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(MassMould1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (MassWet1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(MassWet1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (MouldVol1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(MouldVol1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (WetDens1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(WetDens1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DryDens1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(DryDens1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PercComp1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(PercComp1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (PercSwell1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(PercSwell1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Mould2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Mould2,String)
            End If
            If (MassMouldWet2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(MassMouldWet2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (StartSwell2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(StartSwell2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (FinalSwell2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(FinalSwell2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (MassMould2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(MassMould2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (MassWet2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(MassWet2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (MouldVol2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(MouldVol2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (WetDens2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(WetDens2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DryDens2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(DryDens2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (PercComp2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PercComp2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PercSwell2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(PercSwell2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Mould3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Mould3,String)
            End If
            If (MassMouldWet3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(MassMouldWet3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (StartSwell3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(StartSwell3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FinalSwell3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(FinalSwell3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (MassMould3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(MassMould3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (MassWet3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(MassWet3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MouldVol3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(MouldVol3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (WetDens3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(WetDens3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DryDens3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(DryDens3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PercComp3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(PercComp3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PercSwell3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(PercSwell3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PenMod063.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(PenMod063.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PenMod127.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(PenMod127.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PenMod190.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(PenMod190.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (PenMod254.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(PenMod254.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PenMod317.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(PenMod317.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (PenMod381.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(PenMod381.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (PenMod444.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(PenMod444.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (PenMod508.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(PenMod508.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (PenMod571.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(PenMod571.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (PenMod635.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(PenMod635.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (PenMod698.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(PenMod698.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (PenMod762.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(PenMod762.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (PenMod825.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(PenMod825.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (PenMod889.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(PenMod889.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (PenMod952.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(PenMod952.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (PenNRB063.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(PenNRB063.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (PenNRB127.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(PenNRB127.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (PenNRB190.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(PenNRB190.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (PenNRB254.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(PenNRB254.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (PenNRB317.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(PenNRB317.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PenNRB381.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(PenNRB381.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (PenNRB444.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(PenNRB444.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (PenNRB508.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(PenNRB508.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (PenNRB571.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(PenNRB571.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (PenNRB635.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(PenNRB635.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (PenNRB698.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(PenNRB698.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (PenNRB762.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(PenNRB762.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (PenNRB825.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(PenNRB825.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (PenNRB889.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(PenNRB889.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (PenNRB952.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(PenNRB952.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (PenProc063.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(PenProc063.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PenProc127.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(PenProc127.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (PenProc190.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(PenProc190.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (PenProc254.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(PenProc254.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (PenProc317.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(PenProc317.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (PenProc381.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(PenProc381.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (PenProc444.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(PenProc444.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (PenProc508.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(PenProc508.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (PenProc571.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(PenProc571.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (PenProc635.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(PenProc635.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (PenProc698.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(PenProc698.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (PenProc762.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(PenProc762.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (PenProc825.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(PenProc825.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (PenProc889.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(PenProc889.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (PenProc952.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(PenProc952.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (ModXint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(ModXint.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (ModSlope.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(ModSlope.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (ModUse.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(ModUse.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (NRBXint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(NRBXint.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (NRBSlope.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(NRBSlope.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (NRBUse.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(NRBUse.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (ProcXint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(ProcXint.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (ProcSlope.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(ProcSlope.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (ProcUse.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(ProcUse.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Method.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Method.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (CBRMod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(CBRMod.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (CBRNRB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(CBRNRB.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (CBRProc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(CBRProc.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (CBR100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(CBR100.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (CBR98.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(CBR98.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (CBR97.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(CBR97.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (CBR95.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(CBR95.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (CBR93.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(CBR93.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (CBR90.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(CBR90.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Swell.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Swell.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Remarks Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Remarks,String)
            End If
            If (pH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(pH.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (Original_SampleIX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_SampleIX,String)
            End If
            If (Original_PrIX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_PrIX,String)
            End If
            If (Original_Tester Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Tester,String)
            End If
            If (Original_TestDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_TestDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_MDD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_MDD.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_OMC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_OMC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_TinNo1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_TinNo1,String)
            End If
            If (Original_MassTinWet1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_MassTinWet1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_MassTinDry1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_MassTinDry1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_MassTin1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_MassTin1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_MC1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_MC1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_TinNo2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_TinNo2,String)
            End If
            If (Original_MassTinWet2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_MassTinWet2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_MassTinDry2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_MassTinDry2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_MassTin2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_MassTin2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_MC2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_MC2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_AMC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_AMC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_Mould1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Mould1,String)
            End If
            If (Original_MassMouldWet1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_MassMouldWet1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_StartSwell1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_StartSwell1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_FinalSwell1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_FinalSwell1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_MassMould1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_MassMould1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_MassWet1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_MassWet1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_MouldVol1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_MouldVol1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_WetDens1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_WetDens1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_DryDens1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_DryDens1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_PercComp1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_PercComp1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_PercSwell1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_PercSwell1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_Mould2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_Mould2,String)
            End If
            If (Original_MassMouldWet2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_MassMouldWet2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_StartSwell2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_StartSwell2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_FinalSwell2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_FinalSwell2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_MassMould2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_MassMould2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_MassWet2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_MassWet2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_MouldVol2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_MouldVol2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_WetDens2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_WetDens2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_DryDens2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_DryDens2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_PercComp2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_PercComp2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_PercSwell2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_PercSwell2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_Mould3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_Mould3,String)
            End If
            If (Original_MassMouldWet3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_MassMouldWet3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_StartSwell3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_StartSwell3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_FinalSwell3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_FinalSwell3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_MassMould3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_MassMould3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_MassWet3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_MassWet3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_MouldVol3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_MouldVol3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_WetDens3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_WetDens3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_DryDens3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_DryDens3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_PercComp3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_PercComp3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_PercSwell3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_PercSwell3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod063.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_PenMod063.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod127.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_PenMod127.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod190.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_PenMod190.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod254.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_PenMod254.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod317.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_PenMod317.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod381.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_PenMod381.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod444.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_PenMod444.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod508.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_PenMod508.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod571.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_PenMod571.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod635.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_PenMod635.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod698.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_PenMod698.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod762.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_PenMod762.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod825.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_PenMod825.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod889.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_PenMod889.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (Original_PenMod952.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_PenMod952.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB063.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_PenNRB063.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB127.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_PenNRB127.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB190.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_PenNRB190.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB254.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_PenNRB254.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB317.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_PenNRB317.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB381.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_PenNRB381.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB444.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_PenNRB444.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB508.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_PenNRB508.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB571.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_PenNRB571.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB635.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_PenNRB635.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB698.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_PenNRB698.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB762.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_PenNRB762.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB825.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_PenNRB825.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB889.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_PenNRB889.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
            End If
            If (Original_PenNRB952.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_PenNRB952.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc063.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_PenProc063.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc127.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(Original_PenProc127.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(279).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc190.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(Original_PenProc190.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(281).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc254.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(Original_PenProc254.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(283).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc317.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(Original_PenProc317.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(285).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc381.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(Original_PenProc381.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(287).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc444.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(Original_PenProc444.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(289).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc508.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(Original_PenProc508.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(291).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc571.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(Original_PenProc571.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(293).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc635.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(Original_PenProc635.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(295).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc698.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(Original_PenProc698.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(297).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc762.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(Original_PenProc762.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(299).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc825.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(Original_PenProc825.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(301).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc889.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(Original_PenProc889.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(303).Value = Global.System.DBNull.Value
            End If
            If (Original_PenProc952.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(Original_PenProc952.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(305).Value = Global.System.DBNull.Value
            End If
            If (Original_ModXint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(Original_ModXint.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(307).Value = Global.System.DBNull.Value
            End If
            If (Original_ModSlope.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(Original_ModSlope.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(309).Value = Global.System.DBNull.Value
            End If
            If (Original_ModUse.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(Original_ModUse.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(311).Value = Global.System.DBNull.Value
            End If
            If (Original_NRBXint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(Original_NRBXint.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(313).Value = Global.System.DBNull.Value
            End If
            If (Original_NRBSlope.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(Original_NRBSlope.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(315).Value = Global.System.DBNull.Value
            End If
            If (Original_NRBUse.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(Original_NRBUse.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(317).Value = Global.System.DBNull.Value
            End If
            If (Original_ProcXint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(Original_ProcXint.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(319).Value = Global.System.DBNull.Value
            End If
            If (Original_ProcSlope.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(Original_ProcSlope.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(321).Value = Global.System.DBNull.Value
            End If
            If (Original_ProcUse.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(Original_ProcUse.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(323).Value = Global.System.DBNull.Value
            End If
            If (Original_Method.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(Original_Method.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(325).Value = Global.System.DBNull.Value
            End If
            If (Original_CBRMod.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(Original_CBRMod.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(327).Value = Global.System.DBNull.Value
            End If
            If (Original_CBRNRB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(Original_CBRNRB.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(329).Value = Global.System.DBNull.Value
            End If
            If (Original_CBRProc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(Original_CBRProc.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(331).Value = Global.System.DBNull.Value
            End If
            If (Original_CBR100.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(Original_CBR100.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(333).Value = Global.System.DBNull.Value
            End If
            If (Original_CBR98.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(Original_CBR98.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(335).Value = Global.System.DBNull.Value
            End If
            If (Original_CBR97.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(Original_CBR97.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(337).Value = Global.System.DBNull.Value
            End If
            If (Original_CBR95.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(Original_CBR95.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(339).Value = Global.System.DBNull.Value
            End If
            If (Original_CBR93.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(Original_CBR93.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(341).Value = Global.System.DBNull.Value
            End If
            If (Original_CBR90.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(Original_CBR90.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(343).Value = Global.System.DBNull.Value
            End If
            If (Original_Swell.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(Original_Swell.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(345).Value = Global.System.DBNull.Value
            End If
            If (Original_Remarks Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(347).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(Original_Remarks,String)
            End If
            If (Original_pH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(Original_pH.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(349).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
