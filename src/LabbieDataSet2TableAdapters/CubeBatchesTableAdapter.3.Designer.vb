Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class CubeBatchesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ' The table's columns in its own order, which the parameters of Insert, Update and Delete follow.
        Private Const ColumnList As String = "BatchID,ClientIX,ProjectNo,BatchNo,RefYour,RefOur,DateCast,DateOnSitePlan,DateOnSiteReal," & _
            "DateGotCubes,DateCubesWet,DateReported,Position,ReqdMPa,Weather,Temp,Supplier,Truck,WeighBridge," & _
            "TravelTime,WaitTime,km,MadeBy,DelivBy,Other,EngSpec,Subcont,SeeTest?,SubconOK?,SlumpSpec,SlumpMeasd," & _
            "Chargeable?,DateSignedOut,SignedOutBy,NoToBill,TestPrice,InvoiceNo,BatchDate,ApprovingID,Approved?," & _
            "Rejected?,WhyRejected,Note,ResultByEMail?,ResultByFax?,ResultByPost?,ResultPickup?,EMailed?,Faxed?," & _
            "PrintedPost?,PrintedPickUp?,Printed?,LastDays,LastkN,InvNo,Created,CreatedBy,Edited,EditedBy"
        
        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                Me.Adapter.InsertCommand.Connection = value
                Me.Adapter.DeleteCommand.Connection = value
                Me.Adapter.UpdateCommand.Connection = value
                Me.CommandCollection(0).Connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand() {New Global.System.Data.OleDb.OleDbCommand(SelectText(New LabbieDataSet2.CubeBatchesDataTable(), ColumnList.Split(","c)), Me.Connection)}
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            BuildCommands(Me._adapter, New LabbieDataSet2.CubeBatchesDataTable(), ColumnList.Split(","c), true)
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.Connection = Me.Connection
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Labbie.My.MySettings.Default.LabbieConnectionString2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LabbieDataSet2.CubeBatchesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As LabbieDataSet2.CubeBatchesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As LabbieDataSet2.CubeBatchesDataTable = New LabbieDataSet2.CubeBatchesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As LabbieDataSet2.CubeBatchesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal EditedBy As String,  _
                    ByVal Original_BatchID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_ClientIX As String,  _
                    ByVal Original_ProjectNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_BatchNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RefYour As String,  _
                    ByVal Original_RefOur As String,  _
                    ByVal Original_DateCast As Global.System.Nullable(Of Date),  _
                    ByVal Original_DateOnSitePlan As Global.System.Nullable(Of Date),  _
                    ByVal Original_DateOnSiteReal As Global.System.Nullable(Of Date),  _
                    ByVal Original_DateGotCubes As Global.System.Nullable(Of Date),  _
                    ByVal Original_DateCubesWet As Global.System.Nullable(Of Date),  _
                    ByVal Original_DateReported As Global.System.Nullable(Of Date),  _
                    ByVal Original_Position As String,  _
                    ByVal Original_ReqdMPa As Global.System.Nullable(Of Double),  _
                    ByVal Original_Weather As String,  _
                    ByVal Original_Temp As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Supplier As String,  _
                    ByVal Original_Truck As String,  _
                    ByVal Original_WeighBridge As String,  _
                    ByVal Original_TravelTime As String,  _
                    ByVal Original_WaitTime As String,  _
                    ByVal Original_km As Global.System.Nullable(Of Short),  _
                    ByVal Original_MadeBy As String,  _
                    ByVal Original_DelivBy As String,  _
                    ByVal Original_Other As String,  _
                    ByVal Original_EngSpec As String,  _
                    ByVal Original_Subcont As String,  _
                    ByVal _Original_SeeTest_ As Boolean,  _
                    ByVal _Original_SubconOK_ As Boolean,  _
                    ByVal Original_SlumpSpec As Global.System.Nullable(Of Double),  _
                    ByVal Original_SlumpMeasd As Global.System.Nullable(Of Double),  _
                    ByVal _Original_Chargeable_ As Boolean,  _
                    ByVal Original_DateSignedOut As Global.System.Nullable(Of Date),  _
                    ByVal Original_SignedOutBy As String,  _
                    ByVal Original_NoToBill As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TestPrice As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_InvoiceNo As String,  _
                    ByVal Original_BatchDate As Global.System.Nullable(Of Date),  _
                    ByVal Original_ApprovingID As Global.System.Nullable(Of Integer),  _
                    ByVal _Original_Approved_ As Boolean,  _
                    ByVal _Original_Rejected_ As Boolean,  _
                    ByVal Original_WhyRejected As String,  _
                    ByVal Original_Note As String,  _
                    ByVal _Original_ResultByEMail_ As Boolean,  _
                    ByVal _Original_ResultByFax_ As Boolean,  _
                    ByVal _Original_ResultByPost_ As Boolean,  _
                    ByVal _Original_ResultPickup_ As Boolean,  _
                    ByVal _Original_EMailed_ As Boolean,  _
                    ByVal _Original_Faxed_ As Boolean,  _
                    ByVal _Original_PrintedPost_ As Boolean,  _
                    ByVal _Original_PrintedPickUp_ As Boolean,  _
                    ByVal _Original_Printed_ As Boolean,  _
                    ByVal Original_LastDays As Global.System.Nullable(Of Integer),  _
                    ByVal Original_LastkN As Global.System.Nullable(Of Single),  _
                    ByVal Original_InvNo As Global.System.Nullable(Of Integer),  _
                    ByVal Original_Created As Global.System.Nullable(Of Date),  _
                    ByVal Original_CreatedBy As String,  _
                    ByVal Original_Edited As Global.System.Nullable(Of Date),  _
                    ByVal Original_EditedBy As String) As Integer
            Return Execute(Me.Adapter.UpdateCommand, New Object() {BatchID, ClientIX, ProjectNo, BatchNo, RefYour, RefOur, DateCast, DateOnSitePlan, DateOnSiteReal, DateGotCubes, DateCubesWet, DateReported, Position, ReqdMPa, Weather, Temp, Supplier, Truck, WeighBridge, TravelTime, WaitTime, km, MadeBy, DelivBy, Other, EngSpec, Subcont, _SeeTest_, _SubconOK_, SlumpSpec, SlumpMeasd, _Chargeable_, DateSignedOut, SignedOutBy, NoToBill, TestPrice, InvoiceNo, BatchDate, ApprovingID, _Approved_, _Rejected_, WhyRejected, Note, _ResultByEMail_, _ResultByFax_, _ResultByPost_, _ResultPickup_, _EMailed_, _Faxed_, _PrintedPost_, _PrintedPickUp_, _Printed_, LastDays, LastkN, InvNo, Created, CreatedBy, Edited, EditedBy, Original_BatchID, Original_ClientIX, Original_ProjectNo, Original_BatchNo, Original_RefYour, Original_RefOur, Original_DateCast, Original_DateOnSitePlan, Original_DateOnSiteReal, Original_DateGotCubes, Original_DateCubesWet, Original_DateReported, Original_Position, Original_ReqdMPa, Original_Weather, Original_Temp, Original_Supplier, Original_Truck, Original_WeighBridge, Original_TravelTime, Original_WaitTime, Original_km, Original_MadeBy, Original_DelivBy, Original_Other, Original_EngSpec, Original_Subcont, _Original_SeeTest_, _Original_SubconOK_, Original_SlumpSpec, Original_SlumpMeasd, _Original_Chargeable_, Original_DateSignedOut, Original_SignedOutBy, Original_NoToBill, Original_TestPrice, Original_InvoiceNo, Original_BatchDate, Original_ApprovingID, _Original_Approved_, _Original_Rejected_, Original_WhyRejected, Original_Note, _Original_ResultByEMail_, _Original_ResultByFax_, _Original_ResultByPost_, _Original_ResultPickup_, _Original_EMailed_, _Original_Faxed_, _Original_PrintedPost_, _Original_PrintedPickUp_, _Original_Printed_, Original_LastDays, Original_LastkN, Original_InvNo, Original_Created, Original_CreatedBy, Original_Edited, Original_EditedBy})
        End Function
    End Class
    
End Namespace
