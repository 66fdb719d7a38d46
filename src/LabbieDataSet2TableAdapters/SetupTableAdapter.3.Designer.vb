Namespace LabbieDataSet2TableAdapters
    
    Partial Public Class SetupTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update( _
                    ByVal Contact As String,  _
                    ByVal Physical1 As String,  _
                    ByVal Physical2 As String,  _
                    ByVal Physical3 As String,  _
                    ByVal PhysicalCity As String,  _
                    ByVal Postal1 As String,  _
                    ByVal Postal2 As String,  _
                    ByVal Postal3 As String,  _
                    ByVal PostOffice As String,  _
                    ByVal Postcode As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal VATNo As String,  _
                    ByVal VATRate As Global.System.Nullable(Of Single),  _
                    ByVal PaymentNote As String,  _
                    ByVal OurBank As String,  _
                    ByVal InvoiceNote As String,  _
                    ByVal HeadNote As String,  _
                    ByVal FootNote As String,  _
                    ByVal Logo() As Byte,  _
                    ByVal LogoPlace As Global.System.Nullable(Of Integer),  _
                    ByVal Logo1() As Byte,  _
                    ByVal Logo1Place As Global.System.Nullable(Of Integer),  _
                    ByVal Logo2() As Byte,  _
                    ByVal Logo2Place As Global.System.Nullable(Of Integer),  _
                    ByVal Font1 As String,  _
                    ByVal Font2 As String,  _
                    ByVal Font3 As String,  _
                    ByVal DBVersion As Global.System.Nullable(Of Integer),  _
                    ByVal ClientRefNoOfLetters As Global.System.Nullable(Of Integer),  _
                    ByVal ClientRefNoOfNumbers As Global.System.Nullable(Of Integer),  _
                    ByVal ProjectRef As String,  _
                    ByVal BatchRef As String,  _
                    ByVal CubeRef As String,  _
                    ByVal SampleRef As String,  _
                    ByVal ProjResetEvery As Global.System.Nullable(Of Integer),  _
                    ByVal BatResetEvery As Global.System.Nullable(Of Integer),  _
                    ByVal CubeResetEvery As Global.System.Nullable(Of Integer),  _
                    ByVal SampleResetEvery As Global.System.Nullable(Of Integer),  _
                    ByVal ServerAdd As String,  _
                    ByVal RemarksCubes As String,  _
                    ByVal HtHeader As Global.System.Nullable(Of Integer),  _
                    ByVal HtFooter As Global.System.Nullable(Of Integer),  _
                    ByVal SetCubeRpt As Global.System.Nullable(Of Byte),  _
                    ByVal Path As String,  _
                    ByVal Key1 As String,  _
                    ByVal Key2 As String,  _
                    ByVal Archived As Global.System.Nullable(Of Date),  _
                    ByVal JobRef As String,  _
                    ByVal JobResetEvery As Global.System.Nullable(Of Integer),  _
                    ByVal TypeRefs As String,  _
                    ByVal CoID As Global.System.Nullable(Of Integer),  _
                    ByVal AsphaltRef As String,  _
                    ByVal AsphaltReset As Global.System.Nullable(Of Byte),  _
                    ByVal RemarksSoil As String,  _
                    ByVal RemarksAsphalt As String,  _
                    ByVal NewDB As String,  _
                    ByVal Licence1 As String,  _
                    ByVal Licence2 As String,  _
                    ByVal Licence3 As String,  _
                    ByVal Licence4 As String,  _
                    ByVal Licence5 As String,  _
                    ByVal Original_Company As String,  _
                    ByVal Original_Contact As String,  _
                    ByVal Original_Physical1 As String,  _
                    ByVal Original_Physical2 As String,  _
                    ByVal Original_Physical3 As String,  _
                    ByVal Original_PhysicalCity As String,  _
                    ByVal Original_Postal1 As String,  _
                    ByVal Original_Postal2 As String,  _
                    ByVal Original_Postal3 As String,  _
                    ByVal Original_PostOffice As String,  _
                    ByVal Original_Postcode As String,  _
                    ByVal Original_Tel As String,  _
                    ByVal Original_Fax As String,  _
                    ByVal Original_Email As String,  _
                    ByVal Original_VATNo As String,  _
                    ByVal Original_VATRate As Global.System.Nullable(Of Single),  _
                    ByVal Original_PaymentNote As String,  _
                    ByVal Original_OurBank As String,  _
                    ByVal Original_InvoiceNote As String,  _
                    ByVal Original_HeadNote As String,  _
                    ByVal Original_FootNote As String,  _
                    ByVal Original_LogoPlace As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Logo1Place As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Logo2Place As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Font1 As String,  _
                    ByVal Original_Font2 As String,  _
                    ByVal Original_Font3 As String,  _
                    ByVal Original_DBVersion As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ClientRefNoOfLetters As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ClientRefNoOfNumbers As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ProjectRef As String,  _
                    ByVal Original_BatchRef As String,  _
                    ByVal Original_CubeRef As String,  _
                    ByVal Original_SampleRef As String,  _
                    ByVal Original_ProjResetEvery As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BatResetEvery As Global.System.Nullable(Of Integer),  _
                    ByVal Original_CubeResetEvery As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SampleResetEvery As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ServerAdd As String,  _
                    ByVal Original_HtHeader As Global.System.Nullable(Of Integer),  _
                    ByVal Original_HtFooter As Global.System.Nullable(Of Integer),  _
                    ByVal Original_SetCubeRpt As Global.System.Nullable(Of Byte),  _
                    ByVal Original_Path As String,  _
                    ByVal Original_Key1 As String,  _
                    ByVal Original_Key2 As String,  _
                    ByVal Original_Archived As Global.System.Nullable(Of Date),  _
                    ByVal Original_JobRef As String,  _
                    ByVal Original_JobResetEvery As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TypeRefs As String,  _
                    ByVal Original_CoID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_AsphaltRef As String,  _
                    ByVal Original_AsphaltReset As Global.System.Nullable(Of Byte),  _
                    ByVal Original_NewDB As String,  _
                    ByVal Original_Licence1 As String,  _
                    ByVal Original_Licence2 As String,  _
                    ByVal Original_Licence3 As String,  _
                    ByVal Original_Licence4 As String,  _
                    ByVal Original_Licence5 As String) As Integer
            Return Me.Update(Original_Company, Contact, Physical1, Physical2, Physical3, PhysicalCity, Postal1, Postal2, Postal3, PostOffice, Postcode, Tel, Fax, Email, VATNo, VATRate, PaymentNote, OurBank, InvoiceNote, HeadNote, FootNote, Logo, LogoPlace, Logo1, Logo1Place, Logo2, Logo2Place, Font1, Font2, Font3, DBVersion, ClientRefNoOfLetters, ClientRefNoOfNumbers, ProjectRef, BatchRef, CubeRef, SampleRef, ProjResetEvery, BatResetEvery, CubeResetEvery, SampleResetEvery, ServerAdd, RemarksCubes, HtHeader, HtFooter, SetCubeRpt, Path, Key1, Key2, Archived, JobRef, JobResetEvery, TypeRefs, CoID, AsphaltRef, AsphaltReset, RemarksSoil, RemarksAsphalt, NewDB, Licence1, Licence2, Licence3, Licence4, Licence5, Original_Company, Original_Contact, Original_Physical1, Original_Physical2, Original_Physical3, Original_PhysicalCity, Original_Postal1, Original_Postal2, Original_Postal3, Original_PostOffice, Original_Postcode, Original_Tel, Original_Fax, Original_Email, Original_VATNo, Original_VATRate, Original_PaymentNote, Original_OurBank, Original_InvoiceNote, Original_HeadNote, Original_FootNote, Original_LogoPlace, Original_Logo1Place, Original_Logo2Place, Original_Font1, Original_Font2, Original_Font3, Original_DBVersion, Original_ClientRefNoOfLetters, Original_ClientRefNoOfNumbers, Original_ProjectRef, Original_BatchRef, Original_CubeRef, Original_SampleRef, Original_ProjResetEvery, Original_BatResetEvery, Original_CubeResetEvery, Original_SampleResetEvery, Original_ServerAdd, Original_HtHeader, Original_HtFooter, Original_SetCubeRpt, Original_Path, Original_Key1, Original_Key2, Original_Archived, Original_JobRef, Original_JobResetEvery, Original_TypeRefs, Original_CoID, Original_AsphaltRef, Original_AsphaltReset, Original_NewDB, Original_Licence1, Original_Licence2, Original_Licence3, Original_Licence4, Original_Licence5)
        End Function
    End Class
    
End Namespace
