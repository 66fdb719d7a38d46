Namespace LabbieDataSet2TableAdapters
    
    Partial Public Class CBRTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SampleIX As String, ByVal PrIX As String, ByVal Tester As String, ByVal TestDate As Global.System.Nullable(Of Date), ByVal MDD As Global.System.Nullable(Of Single), ByVal OMC As Global.System.Nullable(Of Single), _
                    ByVal TinNo1 As String, ByVal MassTinWet1 As Global.System.Nullable(Of Single), ByVal MassTinDry1 As Global.System.Nullable(Of Single), ByVal MassTin1 As Global.System.Nullable(Of Single), ByVal MC1 As Global.System.Nullable(Of Single), ByVal TinNo2 As String, _
                    ByVal MassTinWet2 As Global.System.Nullable(Of Single), ByVal MassTinDry2 As Global.System.Nullable(Of Single), ByVal MassTin2 As Global.System.Nullable(Of Single), ByVal MC2 As Global.System.Nullable(Of Single), ByVal AMC As Global.System.Nullable(Of Single), ByVal Mould1 As String, _
                    ByVal MassMouldWet1 As Global.System.Nullable(Of Single), ByVal StartSwell1 As Global.System.Nullable(Of Single), ByVal FinalSwell1 As Global.System.Nullable(Of Single), ByVal MassMould1 As Global.System.Nullable(Of Single), ByVal MassWet1 As Global.System.Nullable(Of Single), ByVal MouldVol1 As Global.System.Nullable(Of Single), _
                    ByVal WetDens1 As Global.System.Nullable(Of Single), ByVal DryDens1 As Global.System.Nullable(Of Single), ByVal PercComp1 As Global.System.Nullable(Of Single), ByVal PercSwell1 As Global.System.Nullable(Of Single), ByVal Mould2 As String, ByVal MassMouldWet2 As Global.System.Nullable(Of Single), _
                    ByVal StartSwell2 As Global.System.Nullable(Of Single), ByVal FinalSwell2 As Global.System.Nullable(Of Single), ByVal MassMould2 As Global.System.Nullable(Of Single), ByVal MassWet2 As Global.System.Nullable(Of Single), ByVal MouldVol2 As Global.System.Nullable(Of Single), ByVal WetDens2 As Global.System.Nullable(Of Single), _
                    ByVal DryDens2 As Global.System.Nullable(Of Single), ByVal PercComp2 As Global.System.Nullable(Of Single), ByVal PercSwell2 As Global.System.Nullable(Of Single), ByVal Mould3 As String, ByVal MassMouldWet3 As Global.System.Nullable(Of Single), ByVal StartSwell3 As Global.System.Nullable(Of Single), _
                    ByVal FinalSwell3 As Global.System.Nullable(Of Single), ByVal MassMould3 As Global.System.Nullable(Of Single), ByVal MassWet3 As Global.System.Nullable(Of Single), ByVal MouldVol3 As Global.System.Nullable(Of Single), ByVal WetDens3 As Global.System.Nullable(Of Single), ByVal DryDens3 As Global.System.Nullable(Of Single), _
                    ByVal PercComp3 As Global.System.Nullable(Of Single), ByVal PercSwell3 As Global.System.Nullable(Of Single), ByVal PenMod063 As Global.System.Nullable(Of Single), ByVal PenMod127 As Global.System.Nullable(Of Single), ByVal PenMod190 As Global.System.Nullable(Of Single), ByVal PenMod254 As Global.System.Nullable(Of Single), _
                    ByVal PenMod317 As Global.System.Nullable(Of Single), ByVal PenMod381 As Global.System.Nullable(Of Single), ByVal PenMod444 As Global.System.Nullable(Of Single), ByVal PenMod508 As Global.System.Nullable(Of Single), ByVal PenMod571 As Global.System.Nullable(Of Single), ByVal PenMod635 As Global.System.Nullable(Of Single), _
                    ByVal PenMod698 As Global.System.Nullable(Of Single), ByVal PenMod762 As Global.System.Nullable(Of Single), ByVal PenMod825 As Global.System.Nullable(Of Single), ByVal PenMod889 As Global.System.Nullable(Of Single), ByVal PenMod952 As Global.System.Nullable(Of Single), ByVal PenNRB063 As Global.System.Nullable(Of Single), _
                    ByVal PenNRB127 As Global.System.Nullable(Of Single), ByVal PenNRB190 As Global.System.Nullable(Of Single), ByVal PenNRB254 As Global.System.Nullable(Of Single), ByVal PenNRB317 As Global.System.Nullable(Of Single), ByVal PenNRB381 As Global.System.Nullable(Of Single), ByVal PenNRB444 As Global.System.Nullable(Of Single), _
                    ByVal PenNRB508 As Global.System.Nullable(Of Single), ByVal PenNRB571 As Global.System.Nullable(Of Single), ByVal PenNRB635 As Global.System.Nullable(Of Single), ByVal PenNRB698 As Global.System.Nullable(Of Single), ByVal PenNRB762 As Global.System.Nullable(Of Single), ByVal PenNRB825 As Global.System.Nullable(Of Single), _
                    ByVal PenNRB889 As Global.System.Nullable(Of Single), ByVal PenNRB952 As Global.System.Nullable(Of Single), ByVal PenProc063 As Global.System.Nullable(Of Single), ByVal PenProc127 As Global.System.Nullable(Of Single), ByVal PenProc190 As Global.System.Nullable(Of Single), ByVal PenProc254 As Global.System.Nullable(Of Single), _
                    ByVal PenProc317 As Global.System.Nullable(Of Single), ByVal PenProc381 As Global.System.Nullable(Of Single), ByVal PenProc444 As Global.System.Nullable(Of Single), ByVal PenProc508 As Global.System.Nullable(Of Single), ByVal PenProc571 As Global.System.Nullable(Of Single), ByVal PenProc635 As Global.System.Nullable(Of Single), _
                    ByVal PenProc698 As Global.System.Nullable(Of Single), ByVal PenProc762 As Global.System.Nullable(Of Single), ByVal PenProc825 As Global.System.Nullable(Of Single), ByVal PenProc889 As Global.System.Nullable(Of Single), ByVal PenProc952 As Global.System.Nullable(Of Single), ByVal ModXint As Global.System.Nullable(Of Single), _
                    ByVal ModSlope As Global.System.Nullable(Of Single), ByVal ModUse As Global.System.Nullable(Of Byte), ByVal NRBXint As Global.System.Nullable(Of Single), ByVal NRBSlope As Global.System.Nullable(Of Single), ByVal NRBUse As Global.System.Nullable(Of Byte), ByVal ProcXint As Global.System.Nullable(Of Single), _
                    ByVal ProcSlope As Global.System.Nullable(Of Single), ByVal ProcUse As Global.System.Nullable(Of Byte), ByVal Method As Global.System.Nullable(Of Byte), ByVal CBRMod As Global.System.Nullable(Of Single), ByVal CBRNRB As Global.System.Nullable(Of Single), ByVal CBRProc As Global.System.Nullable(Of Single), _
                    ByVal CBR100 As Global.System.Nullable(Of Single), ByVal CBR98 As Global.System.Nullable(Of Single), ByVal CBR97 As Global.System.Nullable(Of Single), ByVal CBR95 As Global.System.Nullable(Of Single), ByVal CBR93 As Global.System.Nullable(Of Single), ByVal CBR90 As Global.System.Nullable(Of Single), _
                    ByVal Swell As Global.System.Nullable(Of Single), ByVal Remarks As String, ByVal pH As Global.System.Nullable(Of Single)) As Integer
            If (SampleIX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(SampleIX,String)
            End If
            If (PrIX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(PrIX,String)
            End If
            If (Tester Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Tester,String)
            End If
            If (TestDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TestDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (MDD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MDD.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (OMC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(OMC.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (TinNo1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(TinNo1,String)
            End If
            If (MassTinWet1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MassTinWet1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MassTinDry1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MassTinDry1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MassTin1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MassTin1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MC1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MC1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (TinNo2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(TinNo2,String)
            End If
            If (MassTinWet2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MassTinWet2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MassTinDry2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MassTinDry2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MassTin2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MassTin2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MC2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MC2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (AMC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(AMC.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Mould1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Mould1,String)
            End If
            If (MassMouldWet1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MassMouldWet1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (StartSwell1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(StartSwell1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (FinalSwell1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(FinalSwell1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (MassMould1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MassMould1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (MassWet1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MassWet1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (MouldVol1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(MouldVol1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (WetDens1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(WetDens1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (DryDens1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(DryDens1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (PercComp1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(PercComp1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (PercSwell1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(PercSwell1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Mould2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Mould2,String)
            End If
            If (MassMouldWet2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(MassMouldWet2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (StartSwell2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(StartSwell2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (FinalSwell2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(FinalSwell2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (MassMould2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(MassMould2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (MassWet2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(MassWet2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (MouldVol2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(MouldVol2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (WetDens2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(WetDens2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (DryDens2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(DryDens2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (PercComp2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(PercComp2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (PercSwell2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(PercSwell2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Mould3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Mould3,String)
            End If
            If (MassMouldWet3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(MassMouldWet3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (StartSwell3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(StartSwell3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (FinalSwell3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(FinalSwell3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (MassMould3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(MassMould3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (MassWet3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(MassWet3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (MouldVol3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(MouldVol3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (WetDens3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(WetDens3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (DryDens3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(DryDens3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (PercComp3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(PercComp3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (PercSwell3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(PercSwell3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (PenMod063.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(PenMod063.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (PenMod127.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(PenMod127.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (PenMod190.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(PenMod190.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (PenMod254.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(PenMod254.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (PenMod317.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(PenMod317.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (PenMod381.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(PenMod381.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (PenMod444.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(PenMod444.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (PenMod508.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(PenMod508.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (PenMod571.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(PenMod571.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (PenMod635.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(PenMod635.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (PenMod698.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(PenMod698.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (PenMod762.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(PenMod762.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (PenMod825.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(PenMod825.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (PenMod889.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(PenMod889.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (PenMod952.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(PenMod952.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (PenNRB063.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(PenNRB063.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (PenNRB127.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(PenNRB127.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (PenNRB190.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(PenNRB190.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (PenNRB254.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(PenNRB254.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (PenNRB317.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(PenNRB317.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (PenNRB381.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(PenNRB381.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (PenNRB444.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(PenNRB444.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (PenNRB508.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(PenNRB508.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (PenNRB571.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(PenNRB571.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (PenNRB635.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(PenNRB635.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (PenNRB698.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(PenNRB698.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (PenNRB762.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(PenNRB762.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (PenNRB825.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(PenNRB825.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (PenNRB889.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(PenNRB889.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (PenNRB952.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(PenNRB952.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (PenProc063.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(PenProc063.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (PenProc127.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(PenProc127.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (PenProc190.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(PenProc190.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (PenProc254.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(PenProc254.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (PenProc317.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(PenProc317.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (PenProc381.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(PenProc381.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (PenProc444.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(PenProc444.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (PenProc508.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(PenProc508.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (PenProc571.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(PenProc571.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (PenProc635.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(PenProc635.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (PenProc698.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(PenProc698.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (PenProc762.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(PenProc762.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (PenProc825.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(PenProc825.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (PenProc889.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(PenProc889.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (PenProc952.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(94).Value = CType(PenProc952.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (ModXint.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(95).Value = CType(ModXint.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (ModSlope.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(ModSlope.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (ModUse.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(97).Value = CType(ModUse.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (NRBXint.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(98).Value = CType(NRBXint.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (NRBSlope.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(99).Value = CType(NRBSlope.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (NRBUse.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(NRBUse.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (ProcXint.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(ProcXint.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (ProcSlope.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(102).Value = CType(ProcSlope.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (ProcUse.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(103).Value = CType(ProcUse.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Method.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(104).Value = CType(Method.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (CBRMod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(105).Value = CType(CBRMod.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (CBRNRB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(106).Value = CType(CBRNRB.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (CBRProc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(107).Value = CType(CBRProc.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (CBR100.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(108).Value = CType(CBR100.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (CBR98.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(109).Value = CType(CBR98.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (CBR97.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(110).Value = CType(CBR97.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (CBR95.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(111).Value = CType(CBR95.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (CBR93.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(112).Value = CType(CBR93.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (CBR90.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(113).Value = CType(CBR90.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Swell.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(114).Value = CType(Swell.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (Remarks Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(Remarks,String)
            End If
            If (pH.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(116).Value = CType(pH.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
