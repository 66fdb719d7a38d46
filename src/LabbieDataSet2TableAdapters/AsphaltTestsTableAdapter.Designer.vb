Namespace LabbieDataSet2TableAdapters
    
    Partial Public Class AsphaltTestsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal SampleIX As String,  _
                    ByVal PrIX As String,  _
                    ByVal TestDate As Global.System.Nullable(Of Date),  _
                    ByVal TesterBRD As String,  _
                    ByVal MassDry1 As Global.System.Nullable(Of Single),  _
                    ByVal MassDry2 As Global.System.Nullable(Of Single),  _
                    ByVal MassDry3 As Global.System.Nullable(Of Single),  _
                    ByVal MassDry4 As Global.System.Nullable(Of Single),  _
                    ByVal MassDry5 As Global.System.Nullable(Of Single),  _
                    ByVal MassDry6 As Global.System.Nullable(Of Single),  _
                    ByVal MassWet1 As Global.System.Nullable(Of Single),  _
                    ByVal MassWet2 As Global.System.Nullable(Of Single),  _
                    ByVal MassWet3 As Global.System.Nullable(Of Single),  _
                    ByVal MassWet4 As Global.System.Nullable(Of Single),  _
                    ByVal MassWet5 As Global.System.Nullable(Of Single),  _
                    ByVal MassWet6 As Global.System.Nullable(Of Single),  _
                    ByVal MassSubm1 As Global.System.Nullable(Of Single),  _
                    ByVal MassSubm2 As Global.System.Nullable(Of Single),  _
                    ByVal MassSubm3 As Global.System.Nullable(Of Single),  _
                    ByVal MassSubm4 As Global.System.Nullable(Of Single),  _
                    ByVal MassSubm5 As Global.System.Nullable(Of Single),  _
                    ByVal MassSubm6 As Global.System.Nullable(Of Single),  _
                    ByVal BRD As Global.System.Nullable(Of Single),  _
                    ByVal TesterMarsh As String,  _
                    ByVal Group1 As Global.System.Nullable(Of Byte),  _
                    ByVal Group2 As Global.System.Nullable(Of Byte),  _
                    ByVal Group3 As Global.System.Nullable(Of Byte),  _
                    ByVal Group4 As Global.System.Nullable(Of Byte),  _
                    ByVal Group5 As Global.System.Nullable(Of Byte),  _
                    ByVal Group6 As Global.System.Nullable(Of Byte),  _
                    ByVal Height1 As Global.System.Nullable(Of Single),  _
                    ByVal Height2 As Global.System.Nullable(Of Single),  _
                    ByVal Height3 As Global.System.Nullable(Of Single),  _
                    ByVal Height4 As Global.System.Nullable(Of Single),  _
                    ByVal Height5 As Global.System.Nullable(Of Single),  _
                    ByVal Height6 As Global.System.Nullable(Of Single),  _
                    ByVal Corr1 As Global.System.Nullable(Of Single),  _
                    ByVal Corr2 As Global.System.Nullable(Of Single),  _
                    ByVal Corr3 As Global.System.Nullable(Of Single),  _
                    ByVal Corr4 As Global.System.Nullable(Of Single),  _
                    ByVal Corr5 As Global.System.Nullable(Of Single),  _
                    ByVal Corr6 As Global.System.Nullable(Of Single),  _
                    ByVal SDial1 As Global.System.Nullable(Of Single),  _
                    ByVal SDial2 As Global.System.Nullable(Of Single),  _
                    ByVal SDial3 As Global.System.Nullable(Of Single),  _
                    ByVal SDial4 As Global.System.Nullable(Of Single),  _
                    ByVal SDial5 As Global.System.Nullable(Of Single),  _
                    ByVal SDial6 As Global.System.Nullable(Of Single),  _
                    ByVal LoadKN1 As Global.System.Nullable(Of Single),  _
                    ByVal LoadKN2 As Global.System.Nullable(Of Single),  _
                    ByVal LoadKN3 As Global.System.Nullable(Of Single),  _
                    ByVal LoadKN4 As Global.System.Nullable(Of Single),  _
                    ByVal LoadKN5 As Global.System.Nullable(Of Single),  _
                    ByVal LoadKN6 As Global.System.Nullable(Of Single),  _
                    ByVal Flow1 As Global.System.Nullable(Of Single),  _
                    ByVal Flow2 As Global.System.Nullable(Of Single),  _
                    ByVal Flow3 As Global.System.Nullable(Of Single),  _
                    ByVal Flow4 As Global.System.Nullable(Of Single),  _
                    ByVal Flow5 As Global.System.Nullable(Of Single),  _
                    ByVal Flow6 As Global.System.Nullable(Of Single),  _
                    ByVal StabFlow1 As Global.System.Nullable(Of Single),  _
                    ByVal StabFlow2 As Global.System.Nullable(Of Single),  _
                    ByVal StabS1 As Global.System.Nullable(Of Single),  _
                    ByVal StabS2 As Global.System.Nullable(Of Single),  _
                    ByVal ImmIdxC5 As Global.System.Nullable(Of Single),  _
                    ByVal TesterRice As String,  _
                    ByVal MassA As Global.System.Nullable(Of Single),  _
                    ByVal MassB As Global.System.Nullable(Of Single),  _
                    ByVal MassC As Global.System.Nullable(Of Single),  _
                    ByVal MassD As Global.System.Nullable(Of Single),  _
                    ByVal MassX As Global.System.Nullable(Of Single),  _
                    ByVal VolY As Global.System.Nullable(Of Single),  _
                    ByVal MTRD As Global.System.Nullable(Of Single),  _
                    ByVal Voids As Global.System.Nullable(Of Single),  _
                    ByVal TesterITS As String,  _
                    ByVal LoadP As Global.System.Nullable(Of Single),  _
                    ByVal Length As Global.System.Nullable(Of Single),  _
                    ByVal Diam As Global.System.Nullable(Of Single),  _
                    ByVal ITS As Global.System.Nullable(Of Single),  _
                    ByVal SerialScale As String,  _
                    ByVal SerialHammer As String,  _
                    ByVal SerialVernier As String,  _
                    ByVal SerialMould1 As String,  _
                    ByVal SerialMould2 As String,  _
                    ByVal SerialMould3 As String,  _
                    ByVal SerialMould4 As String,  _
                    ByVal SerialMould5 As String,  _
                    ByVal SerialMould6 As String,  _
                    ByVal SerialPress As String,  _
                    ByVal SerialMarshall As String,  _
                    ByVal SerialITS As String,  _
                    ByVal SerialBath60 As String,  _
                    ByVal SerialBath25 As String) As Integer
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
            If (TestDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(TestDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TesterBRD Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(TesterBRD,String)
            End If
            If (MassDry1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MassDry1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (MassDry2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MassDry2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MassDry3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MassDry3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MassDry4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(MassDry4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MassDry5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(MassDry5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MassDry6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(MassDry6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MassWet1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(MassWet1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MassWet2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(MassWet2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MassWet3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(MassWet3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MassWet4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(MassWet4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MassWet5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(MassWet5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MassWet6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MassWet6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MassSubm1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MassSubm1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MassSubm2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MassSubm2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MassSubm3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MassSubm3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (MassSubm4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(MassSubm4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (MassSubm5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(MassSubm5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (MassSubm6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(MassSubm6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BRD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(BRD.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (TesterMarsh Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(TesterMarsh,String)
            End If
            If (Group1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Group1.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Group2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Group2.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Group3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Group3.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Group4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Group4.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Group5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Group5.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Group6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Group6.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Height1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Height1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Height2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Height2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Height3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Height3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Height4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Height4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Height5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Height5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Height6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Height6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Corr1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Corr1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Corr2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Corr2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Corr3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Corr3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Corr4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Corr4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Corr5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Corr5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Corr6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Corr6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (SDial1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(SDial1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SDial2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(SDial2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (SDial3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(SDial3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SDial4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SDial4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (SDial5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(SDial5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SDial6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(SDial6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (LoadKN1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(LoadKN1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (LoadKN2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(LoadKN2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (LoadKN3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(LoadKN3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (LoadKN4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(LoadKN4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (LoadKN5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(LoadKN5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (LoadKN6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(LoadKN6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Flow1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Flow1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Flow2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Flow2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Flow3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(Flow3.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Flow4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Flow4.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Flow5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(Flow5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Flow6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Flow6.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (StabFlow1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(StabFlow1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (StabFlow2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(StabFlow2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (StabS1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(StabS1.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (StabS2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(StabS2.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ImmIdxC5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(64).Value = CType(ImmIdxC5.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (TesterRice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(65).Value = CType(TesterRice,String)
            End If
            If (MassA.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(66).Value = CType(MassA.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (MassB.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(67).Value = CType(MassB.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (MassC.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(68).Value = CType(MassC.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (MassD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(69).Value = CType(MassD.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (MassX.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(MassX.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (VolY.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(71).Value = CType(VolY.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (MTRD.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(72).Value = CType(MTRD.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Voids.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(73).Value = CType(Voids.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (TesterITS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(TesterITS,String)
            End If
            If (LoadP.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(75).Value = CType(LoadP.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Length.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(Length.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Diam.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Diam.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (ITS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(78).Value = CType(ITS.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (SerialScale Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(SerialScale,String)
            End If
            If (SerialHammer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(SerialHammer,String)
            End If
            If (SerialVernier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(SerialVernier,String)
            End If
            If (SerialMould1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(82).Value = CType(SerialMould1,String)
            End If
            If (SerialMould2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(83).Value = CType(SerialMould2,String)
            End If
            If (SerialMould3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(SerialMould3,String)
            End If
            If (SerialMould4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(85).Value = CType(SerialMould4,String)
            End If
            If (SerialMould5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(SerialMould5,String)
            End If
            If (SerialMould6 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(87).Value = CType(SerialMould6,String)
            End If
            If (SerialPress Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(SerialPress,String)
            End If
            If (SerialMarshall Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(SerialMarshall,String)
            End If
            If (SerialITS Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(SerialITS,String)
            End If
            If (SerialBath60 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(SerialBath60,String)
            End If
            If (SerialBath25 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(SerialBath25,String)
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
