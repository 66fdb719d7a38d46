Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class CBRTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ' The table's columns in its own order, which the parameters of Insert, Update and Delete follow.
        Private Const ColumnList As String = "SampleIX,PrIX,Tester,TestDate,MDD,OMC,TinNo1,MassTinWet1,MassTinDry1,MassTin1,MC1,TinNo2," & _
            "MassTinWet2,MassTinDry2,MassTin2,MC2,AMC,Mould1,MassMouldWet1,StartSwell1,FinalSwell1,MassMould1," & _
            "MassWet1,MouldVol1,WetDens1,DryDens1,PercComp1,PercSwell1,Mould2,MassMouldWet2,StartSwell2," & _
            "FinalSwell2,MassMould2,MassWet2,MouldVol2,WetDens2,DryDens2,PercComp2,PercSwell2,Mould3," & _
            "MassMouldWet3,StartSwell3,FinalSwell3,MassMould3,MassWet3,MouldVol3,WetDens3,DryDens3,PercComp3," & _
            "PercSwell3,PenMod063,PenMod127,PenMod190,PenMod254,PenMod317,PenMod381,PenMod444,PenMod508," & _
            "PenMod571,PenMod635,PenMod698,PenMod762,PenMod825,PenMod889,PenMod952,PenNRB063,PenNRB127,PenNRB190," & _
            "PenNRB254,PenNRB317,PenNRB381,PenNRB444,PenNRB508,PenNRB571,PenNRB635,PenNRB698,PenNRB762,PenNRB825," & _
            "PenNRB889,PenNRB952,PenProc063,PenProc127,PenProc190,PenProc254,PenProc317,PenProc381,PenProc444," & _
            "PenProc508,PenProc571,PenProc635,PenProc698,PenProc762,PenProc825,PenProc889,PenProc952,ModXint," & _
            "ModSlope,ModUse,NRBXint,NRBSlope,NRBUse,ProcXint,ProcSlope,ProcUse,Method,CBRMod,CBRNRB,CBRProc," & _
            "CBR100,CBR98,CBR97,CBR95,CBR93,CBR90,Swell,Remarks,pH"
        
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
                    Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand() {New Global.System.Data.OleDb.OleDbCommand(SelectText(New LabbieDataSet2.CBRDataTable(), ColumnList.Split(","c)), Me.Connection)}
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
            BuildCommands(Me._adapter, New LabbieDataSet2.CBRDataTable(), ColumnList.Split(","c), true)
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
        Public Overloads Overridable Function Fill(ByVal dataTable As LabbieDataSet2.CBRDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As LabbieDataSet2.CBRDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As LabbieDataSet2.CBRDataTable = New LabbieDataSet2.CBRDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As LabbieDataSet2.CBRDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
