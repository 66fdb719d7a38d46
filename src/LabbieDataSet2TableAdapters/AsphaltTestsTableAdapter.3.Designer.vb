Namespace LabbieDataSet2TableAdapters
    
    Partial Public Class AsphaltTestsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal PrIX As String,  _
                    ByVal TestDate As System.Nullable(Of System.DateTime),  _
                    ByVal TesterBRD As String,  _
                    ByVal MassDry1 As System.Nullable(Of Single),  _
                    ByVal MassDry2 As System.Nullable(Of Single),  _
                    ByVal MassDry3 As System.Nullable(Of Single),  _
                    ByVal MassDry4 As System.Nullable(Of Single),  _
                    ByVal MassDry5 As System.Nullable(Of Single),  _
                    ByVal MassDry6 As System.Nullable(Of Single),  _
                    ByVal MassWet1 As System.Nullable(Of Single),  _
                    ByVal MassWet2 As System.Nullable(Of Single),  _
                    ByVal MassWet3 As System.Nullable(Of Single),  _
                    ByVal MassWet4 As System.Nullable(Of Single),  _
                    ByVal MassWet5 As System.Nullable(Of Single),  _
                    ByVal MassWet6 As System.Nullable(Of Single),  _
                    ByVal MassSubm1 As System.Nullable(Of Single),  _
                    ByVal MassSubm2 As System.Nullable(Of Single),  _
                    ByVal MassSubm3 As System.Nullable(Of Single),  _
                    ByVal MassSubm4 As System.Nullable(Of Single),  _
                    ByVal MassSubm5 As System.Nullable(Of Single),  _
                    ByVal MassSubm6 As System.Nullable(Of Single),  _
                    ByVal BRD As System.Nullable(Of Single),  _
                    ByVal TesterMarsh As String,  _
                    ByVal Group1 As System.Nullable(Of Byte),  _
                    ByVal Group2 As System.Nullable(Of Byte),  _
                    ByVal Group3 As System.Nullable(Of Byte),  _
                    ByVal Group4 As System.Nullable(Of Byte),  _
                    ByVal Group5 As System.Nullable(Of Byte),  _
                    ByVal Group6 As System.Nullable(Of Byte),  _
                    ByVal Height1 As System.Nullable(Of Single),  _
                    ByVal Height2 As System.Nullable(Of Single),  _
                    ByVal Height3 As System.Nullable(Of Single),  _
                    ByVal Height4 As System.Nullable(Of Single),  _
                    ByVal Height5 As System.Nullable(Of Single),  _
                    ByVal Height6 As System.Nullable(Of Single),  _
                    ByVal Corr1 As System.Nullable(Of Single),  _
                    ByVal Corr2 As System.Nullable(Of Single),  _
                    ByVal Corr3 As System.Nullable(Of Single),  _
                    ByVal Corr4 As System.Nullable(Of Single),  _
                    ByVal Corr5 As System.Nullable(Of Single),  _
                    ByVal Corr6 As System.Nullable(Of Single),  _
                    ByVal SDial1 As System.Nullable(Of Single),  _
                    ByVal SDial2 As System.Nullable(Of Single),  _
                    ByVal SDial3 As System.Nullable(Of Single),  _
                    ByVal SDial4 As System.Nullable(Of Single),  _
                    ByVal SDial5 As System.Nullable(Of Single),  _
                    ByVal SDial6 As System.Nullable(Of Single),  _
                    ByVal LoadKN1 As System.Nullable(Of Single),  _
                    ByVal LoadKN2 As System.Nullable(Of Single),  _
                    ByVal LoadKN3 As System.Nullable(Of Single),  _
                    ByVal LoadKN4 As System.Nullable(Of Single),  _
                    ByVal LoadKN5 As System.Nullable(Of Single),  _
                    ByVal LoadKN6 As System.Nullable(Of Single),  _
                    ByVal Flow1 As System.Nullable(Of Single),  _
                    ByVal Flow2 As System.Nullable(Of Single),  _
                    ByVal Flow3 As System.Nullable(Of Single),  _
                    ByVal Flow4 As System.Nullable(Of Single),  _
                    ByVal Flow5 As System.Nullable(Of Single),  _
                    ByVal Flow6 As System.Nullable(Of Single),  _
                    ByVal StabFlow1 As System.Nullable(Of Single),  _
                    ByVal StabFlow2 As System.Nullable(Of Single),  _
                    ByVal StabS1 As System.Nullable(Of Single),  _
                    ByVal StabS2 As System.Nullable(Of Single),  _
                    ByVal ImmIdxC5 As System.Nullable(Of Single),  _
                    ByVal TesterRice As String,  _
                    ByVal MassA As System.Nullable(Of Single),  _
                    ByVal MassB As System.Nullable(Of Single),  _
                    ByVal MassC As System.Nullable(Of Single),  _
                    ByVal MassD As System.Nullable(Of Single),  _
                    ByVal MassX As System.Nullable(Of Single),  _
                    ByVal VolY As System.Nullable(Of Single),  _
                    ByVal MTRD As System.Nullable(Of Single),  _
                    ByVal Voids As System.Nullable(Of Single),  _
                    ByVal TesterITS As String,  _
                    ByVal LoadP As System.Nullable(Of Single),  _
                    ByVal Length As System.Nullable(Of Single),  _
                    ByVal Diam As System.Nullable(Of Single),  _
                    ByVal ITS As System.Nullable(Of Single),  _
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
                    ByVal Original_TestDate As System.Nullable(Of System.DateTime),  _
                    ByVal Original_TesterBRD As String,  _
                    ByVal Original_MassDry1 As System.Nullable(Of Single),  _
                    ByVal Original_MassDry2 As System.Nullable(Of Single),  _
                    ByVal Original_MassDry3 As System.Nullable(Of Single),  _
                    ByVal Original_MassDry4 As System.Nullable(Of Single),  _
                    ByVal Original_MassDry5 As System.Nullable(Of Single),  _
                    ByVal Original_MassDry6 As System.Nullable(Of Single),  _
                    ByVal Original_MassWet1 As System.Nullable(Of Single),  _
                    ByVal Original_MassWet2 As System.Nullable(Of Single),  _
                    ByVal Original_MassWet3 As System.Nullable(Of Single),  _
                    ByVal Original_MassWet4 As System.Nullable(Of Single),  _
                    ByVal Original_MassWet5 As System.Nullable(Of Single),  _
                    ByVal Original_MassWet6 As System.Nullable(Of Single),  _
                    ByVal Original_MassSubm1 As System.Nullable(Of Single),  _
                    ByVal Original_MassSubm2 As System.Nullable(Of Single),  _
                    ByVal Original_MassSubm3 As System.Nullable(Of Single),  _
                    ByVal Original_MassSubm4 As System.Nullable(Of Single),  _
                    ByVal Original_MassSubm5 As System.Nullable(Of Single),  _
                    ByVal Original_MassSubm6 As System.Nullable(Of Single),  _
                    ByVal Original_BRD As System.Nullable(Of Single),  _
                    ByVal Original_TesterMarsh As String,  _
                    ByVal Original_Group1 As System.Nullable(Of Byte),  _
                    ByVal Original_Group2 As System.Nullable(Of Byte),  _
                    ByVal Original_Group3 As System.Nullable(Of Byte),  _
                    ByVal Original_Group4 As System.Nullable(Of Byte),  _
                    ByVal Original_Group5 As System.Nullable(Of Byte),  _
                    ByVal Original_Group6 As System.Nullable(Of Byte),  _
                    ByVal Original_Height1 As System.Nullable(Of Single),  _
                    ByVal Original_Height2 As System.Nullable(Of Single),  _
                    ByVal Original_Height3 As System.Nullable(Of Single),  _
                    ByVal Original_Height4 As System.Nullable(Of Single),  _
                    ByVal Original_Height5 As System.Nullable(Of Single),  _
                    ByVal Original_Height6 As System.Nullable(Of Single),  _
                    ByVal Original_Corr1 As System.Nullable(Of Single),  _
                    ByVal Original_Corr2 As System.Nullable(Of Single),  _
                    ByVal Original_Corr3 As System.Nullable(Of Single),  _
                    ByVal Original_Corr4 As System.Nullable(Of Single),  _
                    ByVal Original_Corr5 As System.Nullable(Of Single),  _
                    ByVal Original_Corr6 As System.Nullable(Of Single),  _
                    ByVal Original_SDial1 As System.Nullable(Of Single),  _
                    ByVal Original_SDial2 As System.Nullable(Of Single),  _
                    ByVal Original_SDial3 As System.Nullable(Of Single),  _
                    ByVal Original_SDial4 As System.Nullable(Of Single),  _
                    ByVal Original_SDial5 As System.Nullable(Of Single),  _
                    ByVal Original_SDial6 As System.Nullable(Of Single),  _
                    ByVal Original_LoadKN1 As System.Nullable(Of Single),  _
                    ByVal Original_LoadKN2 As System.Nullable(Of Single),  _
                    ByVal Original_LoadKN3 As System.Nullable(Of Single),  _
                    ByVal Original_LoadKN4 As System.Nullable(Of Single),  _
                    ByVal Original_LoadKN5 As System.Nullable(Of Single),  _
                    ByVal Original_LoadKN6 As System.Nullable(Of Single),  _
                    ByVal Original_Flow1 As System.Nullable(Of Single),  _
                    ByVal Original_Flow2 As System.Nullable(Of Single),  _
                    ByVal Original_Flow3 As System.Nullable(Of Single),  _
                    ByVal Original_Flow4 As System.Nullable(Of Single),  _
                    ByVal Original_Flow5 As System.Nullable(Of Single),  _
                    ByVal Original_Flow6 As System.Nullable(Of Single),  _
                    ByVal Original_StabFlow1 As System.Nullable(Of Single),  _
                    ByVal Original_StabFlow2 As System.Nullable(Of Single),  _
                    ByVal Original_StabS1 As System.Nullable(Of Single),  _
                    ByVal Original_StabS2 As System.Nullable(Of Single),  _
                    ByVal Original_ImmIdxC5 As System.Nullable(Of Single),  _
                    ByVal Original_TesterRice As String,  _
                    ByVal Original_MassA As System.Nullable(Of Single),  _
                    ByVal Original_MassB As System.Nullable(Of Single),  _
                    ByVal Original_MassC As System.Nullable(Of Single),  _
                    ByVal Original_MassD As System.Nullable(Of Single),  _
                    ByVal Original_MassX As System.Nullable(Of Single),  _
                    ByVal Original_VolY As System.Nullable(Of Single),  _
                    ByVal Original_MTRD As System.Nullable(Of Single),  _
                    ByVal Original_Voids As System.Nullable(Of Single),  _
                    ByVal Original_TesterITS As String,  _
                    ByVal Original_LoadP As System.Nullable(Of Single),  _
                    ByVal Original_Length As System.Nullable(Of Single),  _
                    ByVal Original_Diam As System.Nullable(Of Single),  _
                    ByVal Original_ITS As System.Nullable(Of Single),  _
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
            Return Me.Update(Original_SampleIX, PrIX, TestDate, TesterBRD, MassDry1, MassDry2, MassDry3, MassDry4, MassDry5, MassDry6, MassWet1, MassWet2, MassWet3, MassWet4, MassWet5, MassWet6, MassSubm1, MassSubm2, MassSubm3, MassSubm4, MassSubm5, MassSubm6, BRD, TesterMarsh, Group1, Group2, Group3, Group4, Group5, Group6, Height1, Height2, Height3, Height4, Height5, Height6, Corr1, Corr2, Corr3, Corr4, Corr5, Corr6, SDial1, SDial2, SDial3, SDial4, SDial5, SDial6, LoadKN1, LoadKN2, LoadKN3, LoadKN4, LoadKN5, LoadKN6, Flow1, Flow2, Flow3, Flow4, Flow5, Flow6, StabFlow1, StabFlow2, StabS1, StabS2, ImmIdxC5, TesterRice, MassA, MassB, MassC, MassD, MassX, VolY, MTRD, Voids, TesterITS, LoadP, Length, Diam, ITS, SerialScale, SerialHammer, SerialVernier, SerialMould1, SerialMould2, SerialMould3, SerialMould4, SerialMould5, SerialMould6, SerialPress, SerialMarshall, SerialITS, SerialBath60, SerialBath25, Original_SampleIX, Original_PrIX, Original_TestDate, Original_TesterBRD, Original_MassDry1, Original_MassDry2, Original_MassDry3, Original_MassDry4, Original_MassDry5, Original_MassDry6, Original_MassWet1, Original_MassWet2, Original_MassWet3, Original_MassWet4, Original_MassWet5, Original_MassWet6, Original_MassSubm1, Original_MassSubm2, Original_MassSubm3, Original_MassSubm4, Original_MassSubm5, Original_MassSubm6, Original_BRD, Original_TesterMarsh, Original_Group1, Original_Group2, Original_Group3, Original_Group4, Original_Group5, Original_Group6, Original_Height1, Original_Height2, Original_Height3, Original_Height4, Original_Height5, Original_Height6, Original_Corr1, Original_Corr2, Original_Corr3, Original_Corr4, Original_Corr5, Original_Corr6, Original_SDial1, Original_SDial2, Original_SDial3, Original_SDial4, Original_SDial5, Original_SDial6, Original_LoadKN1, Original_LoadKN2, Original_LoadKN3, Original_LoadKN4, Original_LoadKN5, Original_LoadKN6, Original_Flow1, Original_Flow2, Original_Flow3, Original_Flow4, Original_Flow5, Original_Flow6, Original_StabFlow1, Original_StabFlow2, Original_StabS1, Original_StabS2, Original_ImmIdxC5, Original_TesterRice, Original_MassA, Original_MassB, Original_MassC, Original_MassD, Original_MassX, Original_VolY, Original_MTRD, Original_Voids, Original_TesterITS, Original_LoadP, Original_Length, Original_Diam, Original_ITS, Original_SerialScale, Original_SerialHammer, Original_SerialVernier, Original_SerialMould1, Original_SerialMould2, Original_SerialMould3, Original_SerialMould4, Original_SerialMould5, Original_SerialMould6, Original_SerialPress, Original_SerialMarshall, Original_SerialITS, Original_SerialBath60, Original_SerialBath25)
        End Function
    End Class
    
End Namespace
