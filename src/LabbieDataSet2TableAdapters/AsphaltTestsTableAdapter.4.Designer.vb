Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class AsphaltTestsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ' The table's columns in its own order, which the parameters of Insert, Update and Delete follow.
        Private Const ColumnList As String = "SampleIX,PrIX,TestDate,TesterBRD,MassDry1,MassDry2,MassDry3,MassDry4,MassDry5,MassDry6,MassWet1," & _
            "MassWet2,MassWet3,MassWet4,MassWet5,MassWet6,MassSubm1,MassSubm2,MassSubm3,MassSubm4,MassSubm5," & _
            "MassSubm6,BRD,TesterMarsh,Group1,Group2,Group3,Group4,Group5,Group6,Height1,Height2,Height3,Height4," & _
            "Height5,Height6,Corr1,Corr2,Corr3,Corr4,Corr5,Corr6,SDial1,SDial2,SDial3,SDial4,SDial5,SDial6," & _
            "LoadKN1,LoadKN2,LoadKN3,LoadKN4,LoadKN5,LoadKN6,Flow1,Flow2,Flow3,Flow4,Flow5,Flow6,StabFlow1," & _
            "StabFlow2,StabS1,StabS2,ImmIdxC5,TesterRice,MassA,MassB,MassC,MassD,MassX,VolY,MTRD,Voids,TesterITS," & _
            "LoadP,Length,Diam,ITS,SerialScale,SerialHammer,SerialVernier,SerialMould1,SerialMould2,SerialMould3," & _
            "SerialMould4,SerialMould5,SerialMould6,SerialPress,SerialMarshall,SerialITS,SerialBath60," & _
            "SerialBath25"
        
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
                    Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand() {New Global.System.Data.OleDb.OleDbCommand(SelectText(New LabbieDataSet2.AsphaltTestsDataTable(), ColumnList.Split(","c)), Me.Connection)}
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
            BuildCommands(Me._adapter, New LabbieDataSet2.AsphaltTestsDataTable(), ColumnList.Split(","c), true)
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
        Public Overloads Overridable Function Fill(ByVal dataTable As LabbieDataSet2.AsphaltTestsDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As LabbieDataSet2.AsphaltTestsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As LabbieDataSet2.AsphaltTestsDataTable = New LabbieDataSet2.AsphaltTestsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As LabbieDataSet2.AsphaltTestsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class
    
End Namespace
