Namespace LabbieDataSet2TableAdapters
    
    Partial Public Class CubeBatchesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal BatchID As Global.System.Nullable(Of Integer),  _
                    ByVal ClientIX As String,  _
                    ByVal ProjectNo As Global.System.Nullable(Of Integer),  _
                    ByVal BatchNo As Global.System.Nullable(Of Integer),  _
                    ByVal RefYour As String,  _
                    ByVal RefOur As String,  _
                    ByVal DateCast As Global.System.Nullable(Of Date),  _
                    ByVal DateOnSitePlan As Global.System.Nullable(Of Date),  _
                    ByVal DateOnSiteReal As Global.System.Nullable(Of Date),  _
                    ByVal DateGotCubes As Global.System.Nullable(Of Date),  _
                    ByVal DateCubesWet As Global.System.Nullable(Of Date),  _
                    ByVal DateReported As Global.System.Nullable(Of Date),  _
                    ByVal Position As String,  _
                    ByVal ReqdMPa As Global.System.Nullable(Of Double),  _
                    ByVal Weather As String,  _
                    ByVal Temp As Global.System.Nullable(Of Integer),  _
                    ByVal Supplier As String,  _
                    ByVal Truck As String,  _
                    ByVal WeighBridge As String,  _
                    ByVal TravelTime As String,  _
                    ByVal WaitTime As String,  _
                    ByVal km As Global.System.Nullable(Of Short),  _
                    ByVal MadeBy As String,  _
                    ByVal DelivBy As String,  _
                    ByVal Other As String,  _
                    ByVal EngSpec As String,  _
                    ByVal Subcont As String,  _
                    ByVal _SeeTest_ As Boolean,  _
                    ByVal _SubconOK_ As Boolean,  _
                    ByVal SlumpSpec As Global.System.Nullable(Of Double),  _
                    ByVal SlumpMeasd As Global.System.Nullable(Of Double),  _
                    ByVal _Chargeable_ As Boolean,  _
                    ByVal DateSignedOut As Global.System.Nullable(Of Date),  _
                    ByVal SignedOutBy As String,  _
                    ByVal NoToBill As Global.System.Nullable(Of Integer),  _
                    ByVal TestPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal InvoiceNo As String,  _
                    ByVal BatchDate As Global.System.Nullable(Of Date),  _
                    ByVal ApprovingID As Global.System.Nullable(Of Integer),  _
                    ByVal _Approved_ As Boolean,  _
                    ByVal _Rejected_ As Boolean,  _
                    ByVal WhyRejected As String,  _
                    ByVal Note As String,  _
                    ByVal _ResultByEMail_ As Boolean,  _
                    ByVal _ResultByFax_ As Boolean,  _
                    ByVal _ResultByPost_ As Boolean,  _
                    ByVal _ResultPickup_ As Boolean,  _
                    ByVal _EMailed_ As Boolean,  _
                    ByVal _Faxed_ As Boolean,  _
                    ByVal _PrintedPost_ As Boolean,  _
                    ByVal _PrintedPickUp_ As Boolean,  _
                    ByVal _Printed_ As Boolean,  _
                    ByVal LastDays As Global.System.Nullable(Of Integer),  _
                    ByVal LastkN As Global.System.Nullable(Of Single),  _
                    ByVal InvNo As Global.System.Nullable(Of Integer),  _
                    ByVal Created As Global.System.Nullable(Of Date),  _
                    ByVal CreatedBy As String,  _
                    ByVal Edited As Global.System.Nullable(Of Date),  _
                    ByVal EditedBy As String) As Integer
            If (BatchID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(BatchID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ClientIX Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ClientIX,String)
            End If
            If (ProjectNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ProjectNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (BatchNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(BatchNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (RefYour Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(RefYour,String)
            End If
            If (RefOur Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(RefOur,String)
            End If
            If (DateCast.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DateCast.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (DateOnSitePlan.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DateOnSitePlan.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (DateOnSiteReal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DateOnSiteReal.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DateGotCubes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DateGotCubes.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (DateCubesWet.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DateCubesWet.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DateReported.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DateReported.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Position Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Position,String)
            End If
            If (ReqdMPa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ReqdMPa.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Weather Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Weather,String)
            End If
            If (Temp.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Temp.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Supplier Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Supplier,String)
            End If
            If (Truck Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Truck,String)
            End If
            If (WeighBridge Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(WeighBridge,String)
            End If
            If (TravelTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(TravelTime,String)
            End If
            If (WaitTime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(WaitTime,String)
            End If
            If (km.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(km.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (MadeBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(MadeBy,String)
            End If
            If (DelivBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DelivBy,String)
            End If
            If (Other Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Other,String)
            End If
            If (EngSpec Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(EngSpec,String)
            End If
            If (Subcont Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Subcont,String)
            End If
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(_SeeTest_,Boolean)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(_SubconOK_,Boolean)
            If (SlumpSpec.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(SlumpSpec.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (SlumpMeasd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SlumpMeasd.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(_Chargeable_,Boolean)
            If (DateSignedOut.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(DateSignedOut.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (SignedOutBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(SignedOutBy,String)
            End If
            If (NoToBill.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(NoToBill.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (TestPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(TestPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (InvoiceNo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(InvoiceNo,String)
            End If
            If (BatchDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(BatchDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (ApprovingID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(ApprovingID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(_Approved_,Boolean)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(_Rejected_,Boolean)
            If (WhyRejected Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(WhyRejected,String)
            End If
            If (Note Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Note,String)
            End If
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(_ResultByEMail_,Boolean)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(_ResultByFax_,Boolean)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(_ResultByPost_,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(_ResultPickup_,Boolean)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(_EMailed_,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(_Faxed_,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(_PrintedPost_,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(_PrintedPickUp_,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(_Printed_,Boolean)
            If (LastDays.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(LastDays.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (LastkN.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(LastkN.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (InvNo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(InvNo.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Created.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(Created.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (CreatedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(CreatedBy,String)
            End If
            If (Edited.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(Edited.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (EditedBy Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(EditedBy,String)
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
