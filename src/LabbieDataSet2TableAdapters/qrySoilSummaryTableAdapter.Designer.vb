Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class qrySoilSummaryTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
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
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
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
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "qrySoilSummary"
            tableMapping.ColumnMappings.Add("Client", "Client")
            tableMapping.ColumnMappings.Add("Project", "Project")
            tableMapping.ColumnMappings.Add("JobID", "JobID")
            tableMapping.ColumnMappings.Add("SampleIX", "SampleIX")
            tableMapping.ColumnMappings.Add("ClientRef", "ClientRef")
            tableMapping.ColumnMappings.Add("Description", "Description")
            tableMapping.ColumnMappings.Add("Pass75000", "Pass75000")
            tableMapping.ColumnMappings.Add("Pass63000", "Pass63000")
            tableMapping.ColumnMappings.Add("Pass53000", "Pass53000")
            tableMapping.ColumnMappings.Add("Pass37500", "Pass37500")
            tableMapping.ColumnMappings.Add("Pass26500", "Pass26500")
            tableMapping.ColumnMappings.Add("Pass19000", "Pass19000")
            tableMapping.ColumnMappings.Add("Pass13200", "Pass13200")
            tableMapping.ColumnMappings.Add("Pass04750", "Pass04750")
            tableMapping.ColumnMappings.Add("Pass00250", "Pass00250")
            tableMapping.ColumnMappings.Add("Pass00150", "Pass00150")
            tableMapping.ColumnMappings.Add("Pass00075", "Pass00075")
            tableMapping.ColumnMappings.Add("GM", "GM")
            tableMapping.ColumnMappings.Add("HPass00600", "HPass00600")
            tableMapping.ColumnMappings.Add("HPass00500", "HPass00500")
            tableMapping.ColumnMappings.Add("HPass00260", "HPass00260")
            tableMapping.ColumnMappings.Add("HPass00150", "HPass00150")
            tableMapping.ColumnMappings.Add("HPass00100", "HPass00100")
            tableMapping.ColumnMappings.Add("HPass00074", "HPass00074")
            tableMapping.ColumnMappings.Add("HPass00050", "HPass00050")
            tableMapping.ColumnMappings.Add("HPass00036", "HPass00036")
            tableMapping.ColumnMappings.Add("HPass00020", "HPass00020")
            tableMapping.ColumnMappings.Add("HPass00015", "HPass00015")
            tableMapping.ColumnMappings.Add("LL", "LL")
            tableMapping.ColumnMappings.Add("PI", "PI")
            tableMapping.ColumnMappings.Add("LS", "LS")
            tableMapping.ColumnMappings.Add("ExpanChart", "ExpanChart")
            tableMapping.ColumnMappings.Add("MDD", "MDD")
            tableMapping.ColumnMappings.Add("OMC", "OMC")
            tableMapping.ColumnMappings.Add("CBR100", "CBR100")
            tableMapping.ColumnMappings.Add("CBR98", "CBR98")
            tableMapping.ColumnMappings.Add("CBR97", "CBR97")
            tableMapping.ColumnMappings.Add("CBR95", "CBR95")
            tableMapping.ColumnMappings.Add("CBR93", "CBR93")
            tableMapping.ColumnMappings.Add("CBR90", "CBR90")
            tableMapping.ColumnMappings.Add("Swell", "Swell")
            tableMapping.ColumnMappings.Add("UCS100", "UCS100")
            tableMapping.ColumnMappings.Add("UCS98", "UCS98")
            tableMapping.ColumnMappings.Add("UCS97", "UCS97")
            tableMapping.ColumnMappings.Add("UCS95", "UCS95")
            tableMapping.ColumnMappings.Add("UCS93", "UCS93")
            tableMapping.ColumnMappings.Add("UCS90", "UCS90")
            tableMapping.ColumnMappings.Add("DateGotSamples", "DateGotSamples")
            tableMapping.ColumnMappings.Add("Position", "Position")
            tableMapping.ColumnMappings.Add("SampledBy", "SampledBy")
            tableMapping.ColumnMappings.Add("AASHTO", "AASHTO")
            tableMapping.ColumnMappings.Add("Unified", "Unified")
            tableMapping.ColumnMappings.Add("TRH14", "TRH14")
            tableMapping.ColumnMappings.Add("COLTO", "COLTO")
            tableMapping.ColumnMappings.Add("Graph", "Graph")
            tableMapping.ColumnMappings.Add("Logo", "Logo")
            tableMapping.ColumnMappings.Add("Logo1", "Logo1")
            tableMapping.ColumnMappings.Add("Sieve.Pass02000", "Sieve_Pass02000")
            tableMapping.ColumnMappings.Add("Sieve.Pass00425", "Sieve_Pass00425")
            tableMapping.ColumnMappings.Add("Mech.Pass02000", "Mech_Pass02000")
            tableMapping.ColumnMappings.Add("Mech.Pass00425", "Mech_Pass00425")
            tableMapping.ColumnMappings.Add("ITS1", "ITS1")
            tableMapping.ColumnMappings.Add("ITS2", "ITS2")
            tableMapping.ColumnMappings.Add("ITSComp1", "ITSComp1")
            tableMapping.ColumnMappings.Add("ITSComp2", "ITSComp2")
            tableMapping.ColumnMappings.Add("ReqTRH14", "ReqTRH14")
            tableMapping.ColumnMappings.Add("ReqCOLTO", "ReqCOLTO")
            tableMapping.ColumnMappings.Add("FootNotes", "FootNotes")
            tableMapping.ColumnMappings.Add("ProjectRef", "ProjectRef")
            tableMapping.ColumnMappings.Add("CH", "CH")
            tableMapping.ColumnMappings.Add("Layer", "Layer")
            tableMapping.ColumnMappings.Add("CemMixType", "CemMixType")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.LabbieConnectionString2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Clients.Client, Projects.Project, Projects.ProjectRef, Jobs.JobID, Sample"& _ 
                "s.SampleIX, Samples.ClientRef, Samples.Description, Samples.CH, Samples.Layer, S"& _ 
                "amples.CemMixType, Sieve.Pass75000, Sieve.Pass63000, Sieve.Pass53000, Sieve.Pass3"& _ 
                "7500, Sieve.Pass26500, Sieve.Pass19000, Sieve.Pass13200, Sieve.Pass04750, Sieve.P"& _ 
                "ass02000, Sieve.Pass00425, Mech.Pass02000, Mech.Pass00425, Mech.Pass00250, Mech.P"& _ 
                "ass00150,Mech.Pass00075,Mech.GM, Hydro.Pass00600 AS HPass00600, Hydro.Pass00500 A"& _ 
                "S HPass00500, Hydro.Pass00260 AS HPass00260, Hydro.Pass00150 AS HPass00150, Hydro"& _ 
                ".Pass00100 AS HPass00100, Hydro.Pass00074 AS HPass00074, Hydro.Pass00050 AS HPass"& _ 
                "00050, Hydro.Pass00036 AS HPass00036, Hydro.Pass00020 AS HPass00020, Hydro.Pass00"& _ 
                "015 AS HPass00015, Atterberg.LL, Atterberg.PI, Atterberg.LS, Atterberg.ExpanChart"& _ 
                ", MODs.MDD, MODs.OMC, IIF(ISNULL(CBR.CBR100),UCS.UCS100,CBR.CBR100) AS CBR100, II"& _ 
                "F(ISNULL(CBR.CBR98), UCS.UCS98, CBR.CBR98) AS CBR98, IIF(ISNULL(CBR.CBR97), UCS.U"& _ 
                "CS97, CBR.CBR97) AS CBR97, IIF(ISNULL(CBR.CBR95), UCS.UCS95, CBR.CBR95) AS CBR95,"& _ 
                " IIF(ISNULL(CBR.CBR93), UCS.UCS93, CBR.CBR93) AS CBR93, IIF(ISNULL(CBR.CBR90), UC"& _ 
                "S.UCS90, CBR.CBR90) AS CBR90, CBR.Swell, UCS.UCS100, UCS.UCS98, UCS.UCS97, UCS.UC"& _ 
                "S95, UCS.UCS93, UCS.UCS90, UCS.ITS1, UCS.ITS2, UCS.ITSComp1, UCS.ITSComp2, Jobs.D"& _ 
                "ateGotSamples, Jobs.[Position], Jobs.SampledBy, Classifications.AASHTO, Classifi"& _ 
                "cations.Unified, Classifications.TRH14, Classifications.COLTO, Classifications.F"& _ 
                "ootNotes,Classifications.ReqTRH14,Classifications.ReqCOLTO, Sieve.Graph, Setup.Lo"& _ 
                "go, Setup.Logo1 FROM ((((((((((Clients LEFT JOIN Setup ON Clients.CoID = Setup.Co"& _ 
                "ID) INNER JOIN Projects ON Clients.ClientIX = Projects.ClientIX) INNER JOIN (Jobs"& _ 
                " INNER JOIN Samples ON Jobs.JobID=Samples.JobID) ON (Projects.ProjectNo = Jobs.Pr"& _ 
                "ojectNo) AND (Projects.ClientIX = Jobs.ClientIX)) LEFT JOIN Atterberg ON Samples."& _ 
                "SampleIX = Atterberg.SampleIX) LEFT JOIN Sieve ON Samples.SampleIX = Sieve.Sample"& _ 
                "IX) LEFT JOIN Classifications ON Samples.SampleIX = Classifications.SampleIX) LE"& _ 
                "FT JOIN MODs ON Samples.SampleIX=MODs.SampleIX) LEFT JOIN CBR ON Samples.SampleIX"& _ 
                " = CBR.SampleIX) LEFT JOIN UCS ON Samples.SampleIX = UCS.SampleIX) LEFT JOIN Mech"& _ 
                " ON Samples.SampleIX=Mech.SampleIX) LEFT JOIN Hydro ON Samples.SampleIX=Hydro.Sam"& _ 
                "pleIX "
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LabbieDataSet2.qrySoilSummaryDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As LabbieDataSet2.qrySoilSummaryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As LabbieDataSet2.qrySoilSummaryDataTable = New LabbieDataSet2.qrySoilSummaryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
