Namespace LabbieDataSet2TableAdapters
    
    Partial Public Class AsphaltTestsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overridable Overloads Function Update( _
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
                    ByVal SerialBath25 As String,  _
                    ByVal Original_SampleIX As String,  _
                    ByVal Original_PrIX As String,  _
                    ByVal Original_TestDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_TesterBRD As String,  _
                    ByVal Original_MassDry1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassDry2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassDry3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassDry4 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassDry5 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassDry6 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassWet1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassWet2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassWet3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassWet4 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassWet5 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassWet6 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassSubm1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassSubm2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassSubm3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassSubm4 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassSubm5 As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassSubm6 As Global.System.Nullable(Of Single),  _
                    ByVal Original_BRD As Global.System.Nullable(Of Single),  _
                    ByVal Original_TesterMarsh As String,  _
                    ByVal Original_Group1 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_Group2 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_Group3 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_Group4 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_Group5 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_Group6 As Global.System.Nullable(Of Byte),  _
                    ByVal Original_Height1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Height2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Height3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Height4 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Height5 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Height6 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Corr1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Corr2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Corr3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Corr4 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Corr5 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Corr6 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SDial1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SDial2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SDial3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SDial4 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SDial5 As Global.System.Nullable(Of Single),  _
                    ByVal Original_SDial6 As Global.System.Nullable(Of Single),  _
                    ByVal Original_LoadKN1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_LoadKN2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_LoadKN3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_LoadKN4 As Global.System.Nullable(Of Single),  _
                    ByVal Original_LoadKN5 As Global.System.Nullable(Of Single),  _
                    ByVal Original_LoadKN6 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Flow1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Flow2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Flow3 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Flow4 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Flow5 As Global.System.Nullable(Of Single),  _
                    ByVal Original_Flow6 As Global.System.Nullable(Of Single),  _
                    ByVal Original_StabFlow1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_StabFlow2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_StabS1 As Global.System.Nullable(Of Single),  _
                    ByVal Original_StabS2 As Global.System.Nullable(Of Single),  _
                    ByVal Original_ImmIdxC5 As Global.System.Nullable(Of Single),  _
                    ByVal Original_TesterRice As String,  _
                    ByVal Original_MassA As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassB As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassC As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassD As Global.System.Nullable(Of Single),  _
                    ByVal Original_MassX As Global.System.Nullable(Of Single),  _
                    ByVal Original_VolY As Global.System.Nullable(Of Single),  _
                    ByVal Original_MTRD As Global.System.Nullable(Of Single),  _
                    ByVal Original_Voids As Global.System.Nullable(Of Single),  _
                    ByVal Original_TesterITS As String,  _
                    ByVal Original_LoadP As Global.System.Nullable(Of Single),  _
                    ByVal Original_Length As Global.System.Nullable(Of Single),  _
                    ByVal Original_Diam As Global.System.Nullable(Of Single),  _
                    ByVal Original_ITS As Global.System.Nullable(Of Single),  _
                    ByVal Original_SerialScale As String,  _
                    ByVal Original_SerialHammer As String,  _
                    ByVal Original_SerialVernier As String,  _
                    ByVal Original_SerialMould1 As String,  _
                    ByVal Original_SerialMould2 As String,  _
                    ByVal Original_SerialMould3 As String,  _
                    ByVal Original_SerialMould4 As String,  _
                    ByVal Original_SerialMould5 As String,  _
                    ByVal Original_SerialMould6 As String,  _
                    ByVal Original_SerialPress As String,  _
                    ByVal Original_SerialMarshall As String,  _
                    ByVal Original_SerialITS As String,  _
                    ByVal Original_SerialBath60 As String,  _
                    ByVal Original_SerialBath25 As String) As Integer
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
            If (TestDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TestDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TesterBRD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TesterBRD,String)
            End If
            If (MassDry1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MassDry1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (MassDry2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MassDry2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MassDry3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(MassDry3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (MassDry4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(MassDry4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (MassDry5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(MassDry5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (MassDry6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(MassDry6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (MassWet1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(MassWet1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (MassWet2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(MassWet2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (MassWet3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MassWet3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MassWet4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MassWet4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MassWet5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MassWet5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MassWet6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MassWet6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MassSubm1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(MassSubm1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MassSubm2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(MassSubm2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MassSubm3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(MassSubm3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (MassSubm4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(MassSubm4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (MassSubm5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(MassSubm5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (MassSubm6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(MassSubm6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (BRD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(BRD.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (TesterMarsh Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(TesterMarsh,String)
            End If
            If (Group1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Group1.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Group2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Group2.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Group3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Group3.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Group4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Group4.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Group5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Group5.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Group6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Group6.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Height1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Height1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Height2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Height2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Height3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Height3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Height4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Height4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Height5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Height5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Height6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Height6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Corr1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Corr1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Corr2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Corr2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Corr3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Corr3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Corr4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Corr4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Corr5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Corr5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Corr6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Corr6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (SDial1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(SDial1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (SDial2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(SDial2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (SDial3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(SDial3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SDial4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(SDial4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (SDial5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(SDial5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (SDial6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(SDial6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (LoadKN1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(LoadKN1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (LoadKN2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(LoadKN2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (LoadKN3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(LoadKN3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (LoadKN4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(LoadKN4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (LoadKN5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(LoadKN5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (LoadKN6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(LoadKN6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Flow1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Flow1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Flow2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Flow2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Flow3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Flow3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Flow4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Flow4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Flow5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Flow5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Flow6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Flow6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (StabFlow1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(StabFlow1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (StabFlow2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(StabFlow2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (StabS1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(StabS1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (StabS2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(StabS2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (ImmIdxC5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(ImmIdxC5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (TesterRice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(TesterRice,String)
            End If
            If (MassA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(MassA.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (MassB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(MassB.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (MassC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(MassC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (MassD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(MassD.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (MassX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(MassX.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (VolY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(VolY.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (MTRD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(MTRD.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Voids.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Voids.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (TesterITS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(TesterITS,String)
            End If
            If (LoadP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(LoadP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Length.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Length.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Diam.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Diam.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (ITS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(ITS.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (SerialScale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(SerialScale,String)
            End If
            If (SerialHammer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(SerialHammer,String)
            End If
            If (SerialVernier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(SerialVernier,String)
            End If
            If (SerialMould1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(SerialMould1,String)
            End If
            If (SerialMould2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(SerialMould2,String)
            End If
            If (SerialMould3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(SerialMould3,String)
            End If
            If (SerialMould4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(SerialMould4,String)
            End If
            If (SerialMould5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(SerialMould5,String)
            End If
            If (SerialMould6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(SerialMould6,String)
            End If
            If (SerialPress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(SerialPress,String)
            End If
            If (SerialMarshall Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(SerialMarshall,String)
            End If
            If (SerialITS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(SerialITS,String)
            End If
            If (SerialBath60 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(SerialBath60,String)
            End If
            If (SerialBath25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(SerialBath25,String)
            End If
            If (Original_SampleIX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_SampleIX,String)
            End If
            If (Original_PrIX Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_PrIX,String)
            End If
            If (Original_TestDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_TestDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (Original_TesterBRD Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_TesterBRD,String)
            End If
            If (Original_MassDry1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_MassDry1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_MassDry2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_MassDry2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_MassDry3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_MassDry3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_MassDry4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_MassDry4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_MassDry5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_MassDry5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_MassDry6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_MassDry6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_MassWet1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_MassWet1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_MassWet2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_MassWet2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_MassWet3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_MassWet3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            End If
            If (Original_MassWet4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_MassWet4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            End If
            If (Original_MassWet5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_MassWet5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            End If
            If (Original_MassWet6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_MassWet6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            End If
            If (Original_MassSubm1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_MassSubm1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            End If
            If (Original_MassSubm2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_MassSubm2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (Original_MassSubm3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_MassSubm3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (Original_MassSubm4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_MassSubm4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (Original_MassSubm5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_MassSubm5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (Original_MassSubm6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_MassSubm6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (Original_BRD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_BRD.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (Original_TesterMarsh Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_TesterMarsh,String)
            End If
            If (Original_Group1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_Group1.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (Original_Group2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_Group2.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (Original_Group3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_Group3.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (Original_Group4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_Group4.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (Original_Group5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_Group5.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (Original_Group6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_Group6.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (Original_Height1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_Height1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (Original_Height2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(Original_Height2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (Original_Height3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(Original_Height3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (Original_Height4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(Original_Height4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (Original_Height5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(Original_Height5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (Original_Height6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(Original_Height6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (Original_Corr1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(Original_Corr1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (Original_Corr2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(Original_Corr2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (Original_Corr3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(Original_Corr3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (Original_Corr4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(Original_Corr4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (Original_Corr5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(Original_Corr5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (Original_Corr6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(Original_Corr6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (Original_SDial1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(Original_SDial1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (Original_SDial2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(Original_SDial2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (Original_SDial3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(Original_SDial3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (Original_SDial4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(Original_SDial4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (Original_SDial5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(Original_SDial5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (Original_SDial6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_SDial6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (Original_LoadKN1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(Original_LoadKN1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (Original_LoadKN2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(Original_LoadKN2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (Original_LoadKN3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(Original_LoadKN3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (Original_LoadKN4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_LoadKN4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (Original_LoadKN5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_LoadKN5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_LoadKN6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_LoadKN6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (Original_Flow1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_Flow1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_Flow2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_Flow2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_Flow3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_Flow3.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (Original_Flow4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_Flow4.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (Original_Flow5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_Flow5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (Original_Flow6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_Flow6.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (Original_StabFlow1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_StabFlow1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (Original_StabFlow2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_StabFlow2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (Original_StabS1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_StabS1.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (Original_StabS2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_StabS2.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (Original_ImmIdxC5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_ImmIdxC5.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (Original_TesterRice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_TesterRice,String)
            End If
            If (Original_MassA.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_MassA.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (Original_MassB.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_MassB.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (Original_MassC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(Original_MassC.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (Original_MassD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(Original_MassD.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (Original_MassX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(Original_MassX.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (Original_VolY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_VolY.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (Original_MTRD.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_MTRD.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (Original_Voids.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(Original_Voids.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (Original_TesterITS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(Original_TesterITS,String)
            End If
            If (Original_LoadP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(Original_LoadP.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (Original_Length.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_Length.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (Original_Diam.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(Original_Diam.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            End If
            If (Original_ITS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(Original_ITS.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            End If
            If (Original_SerialScale Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(Original_SerialScale,String)
            End If
            If (Original_SerialHammer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(Original_SerialHammer,String)
            End If
            If (Original_SerialVernier Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(Original_SerialVernier,String)
            End If
            If (Original_SerialMould1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(Original_SerialMould1,String)
            End If
            If (Original_SerialMould2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(Original_SerialMould2,String)
            End If
            If (Original_SerialMould3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(Original_SerialMould3,String)
            End If
            If (Original_SerialMould4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(Original_SerialMould4,String)
            End If
            If (Original_SerialMould5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(Original_SerialMould5,String)
            End If
            If (Original_SerialMould6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(Original_SerialMould6,String)
            End If
            If (Original_SerialPress Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(Original_SerialPress,String)
            End If
            If (Original_SerialMarshall Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(Original_SerialMarshall,String)
            End If
            If (Original_SerialITS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(Original_SerialITS,String)
            End If
            If (Original_SerialBath60 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(Original_SerialBath60,String)
            End If
            If (Original_SerialBath25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(Original_SerialBath25,String)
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
