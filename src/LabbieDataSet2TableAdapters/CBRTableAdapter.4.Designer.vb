Namespace LabbieDataSet2TableAdapters
    
    Partial Public Class CBRTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
            Return Me.Update(Original_SampleIX, PrIX, Tester, TestDate, MDD, OMC, TinNo1, MassTinWet1, MassTinDry1, MassTin1, MC1, TinNo2, MassTinWet2, MassTinDry2, MassTin2, MC2, AMC, Mould1, MassMouldWet1, StartSwell1, FinalSwell1, MassMould1, MassWet1, MouldVol1, WetDens1, DryDens1, PercComp1, PercSwell1, Mould2, MassMouldWet2, StartSwell2, FinalSwell2, MassMould2, MassWet2, MouldVol2, WetDens2, DryDens2, PercComp2, PercSwell2, Mould3, MassMouldWet3, StartSwell3, FinalSwell3, MassMould3, MassWet3, MouldVol3, WetDens3, DryDens3, PercComp3, PercSwell3, PenMod063, PenMod127, PenMod190, PenMod254, PenMod317, PenMod381, PenMod444, PenMod508, PenMod571, PenMod635, PenMod698, PenMod762, PenMod825, PenMod889, PenMod952, PenNRB063, PenNRB127, PenNRB190, PenNRB254, PenNRB317, PenNRB381, PenNRB444, PenNRB508, PenNRB571, PenNRB635, PenNRB698, PenNRB762, PenNRB825, PenNRB889, PenNRB952, PenProc063, PenProc127, PenProc190, PenProc254, PenProc317, PenProc381, PenProc444, PenProc508, PenProc571, PenProc635, PenProc698, PenProc762, PenProc825, PenProc889, PenProc952, ModXint, ModSlope, ModUse, NRBXint, NRBSlope, NRBUse, ProcXint, ProcSlope, ProcUse, Method, CBRMod, CBRNRB, CBRProc, CBR100, CBR98, CBR97, CBR95, CBR93, CBR90, Swell, Remarks, pH, Original_SampleIX, Original_PrIX, Original_Tester, Original_TestDate, Original_MDD, Original_OMC, Original_TinNo1, Original_MassTinWet1, Original_MassTinDry1, Original_MassTin1, Original_MC1, Original_TinNo2, Original_MassTinWet2, Original_MassTinDry2, Original_MassTin2, Original_MC2, Original_AMC, Original_Mould1, Original_MassMouldWet1, Original_StartSwell1, Original_FinalSwell1, Original_MassMould1, Original_MassWet1, Original_MouldVol1, Original_WetDens1, Original_DryDens1, Original_PercComp1, Original_PercSwell1, Original_Mould2, Original_MassMouldWet2, Original_StartSwell2, Original_FinalSwell2, Original_MassMould2, Original_MassWet2, Original_MouldVol2, Original_WetDens2, Original_DryDens2, Original_PercComp2, Original_PercSwell2, Original_Mould3, Original_MassMouldWet3, Original_StartSwell3, Original_FinalSwell3, Original_MassMould3, Original_MassWet3, Original_MouldVol3, Original_WetDens3, Original_DryDens3, Original_PercComp3, Original_PercSwell3, Original_PenMod063, Original_PenMod127, Original_PenMod190, Original_PenMod254, Original_PenMod317, Original_PenMod381, Original_PenMod444, Original_PenMod508, Original_PenMod571, Original_PenMod635, Original_PenMod698, Original_PenMod762, Original_PenMod825, Original_PenMod889, Original_PenMod952, Original_PenNRB063, Original_PenNRB127, Original_PenNRB190, Original_PenNRB254, Original_PenNRB317, Original_PenNRB381, Original_PenNRB444, Original_PenNRB508, Original_PenNRB571, Original_PenNRB635, Original_PenNRB698, Original_PenNRB762, Original_PenNRB825, Original_PenNRB889, Original_PenNRB952, Original_PenProc063, Original_PenProc127, Original_PenProc190, Original_PenProc254, Original_PenProc317, Original_PenProc381, Original_PenProc444, Original_PenProc508, Original_PenProc571, Original_PenProc635, Original_PenProc698, Original_PenProc762, Original_PenProc825, Original_PenProc889, Original_PenProc952, Original_ModXint, Original_ModSlope, Original_ModUse, Original_NRBXint, Original_NRBSlope, Original_NRBUse, Original_ProcXint, Original_ProcSlope, Original_ProcUse, Original_Method, Original_CBRMod, Original_CBRNRB, Original_CBRProc, Original_CBR100, Original_CBR98, Original_CBR97, Original_CBR95, Original_CBR93, Original_CBR90, Original_Swell, Original_Remarks, Original_pH)
        End Function
    End Class
    
End Namespace
