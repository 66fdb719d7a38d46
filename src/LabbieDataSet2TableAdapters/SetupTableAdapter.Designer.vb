Namespace LabbieDataSet2TableAdapters
    
    Partial Public Class SetupTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Company As String,  _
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
                    ByVal Licence5 As String) As Integer
            If (Company Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Company")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Company,String)
            End If
            If (Contact Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Contact,String)
            End If
            If (Physical1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Physical1,String)
            End If
            If (Physical2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Physical2,String)
            End If
            If (Physical3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Physical3,String)
            End If
            If (PhysicalCity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(PhysicalCity,String)
            End If
            If (Postal1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Postal1,String)
            End If
            If (Postal2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Postal2,String)
            End If
            If (Postal3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Postal3,String)
            End If
            If (PostOffice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PostOffice,String)
            End If
            If (Postcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Postcode,String)
            End If
            If (Tel Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Tel,String)
            End If
            If (Fax Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Fax,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Email,String)
            End If
            If (VATNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(VATNo,String)
            End If
            If (VATRate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(VATRate.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (PaymentNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(PaymentNote,String)
            End If
            If (OurBank Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(OurBank,String)
            End If
            If (InvoiceNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(InvoiceNote,String)
            End If
            If (HeadNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(HeadNote,String)
            End If
            If (FootNote Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(FootNote,String)
            End If
            If (Logo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Logo,Byte())
            End If
            If (LogoPlace.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(LogoPlace.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Logo1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Logo1,Byte())
            End If
            If (Logo1Place.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Logo1Place.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Logo2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Logo2,Byte())
            End If
            If (Logo2Place.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Logo2Place.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Font1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Font1,String)
            End If
            If (Font2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Font2,String)
            End If
            If (Font3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Font3,String)
            End If
            If (DBVersion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(DBVersion.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (ClientRefNoOfLetters.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(ClientRefNoOfLetters.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (ClientRefNoOfNumbers.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(ClientRefNoOfNumbers.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (ProjectRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(ProjectRef,String)
            End If
            If (BatchRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(BatchRef,String)
            End If
            If (CubeRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(CubeRef,String)
            End If
            If (SampleRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(SampleRef,String)
            End If
            If (ProjResetEvery.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(ProjResetEvery.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (BatResetEvery.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(BatResetEvery.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (CubeResetEvery.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(CubeResetEvery.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (SampleResetEvery.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(SampleResetEvery.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (ServerAdd Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(ServerAdd,String)
            End If
            If (RemarksCubes Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(RemarksCubes,String)
            End If
            If (HtHeader.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(HtHeader.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (HtFooter.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(HtFooter.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (SetCubeRpt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(SetCubeRpt.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Path Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Path,String)
            End If
            If (Key1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Key1,String)
            End If
            If (Key2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(Key2,String)
            End If
            If (Archived.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(Archived.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (JobRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(JobRef,String)
            End If
            If (JobResetEvery.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(JobResetEvery.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TypeRefs Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(TypeRefs,String)
            End If
            If (CoID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(CoID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (AsphaltRef Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(AsphaltRef,String)
            End If
            If (AsphaltReset.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(AsphaltReset.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (RemarksSoil Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(RemarksSoil,String)
            End If
            If (RemarksAsphalt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(RemarksAsphalt,String)
            End If
            If (NewDB Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(NewDB,String)
            End If
            If (Licence1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(Licence1,String)
            End If
            If (Licence2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(Licence2,String)
            End If
            If (Licence3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(Licence3,String)
            End If
            If (Licence4 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(Licence4,String)
            End If
            If (Licence5 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(Licence5,String)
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
