Namespace LabbieDataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryCubeStrenghTableAdapter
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
            tableMapping.DataSetTable = "qryCubeStrengh"
            tableMapping.ColumnMappings.Add("Project", "Project")
            tableMapping.ColumnMappings.Add("Position", "Position")
            tableMapping.ColumnMappings.Add("ReqdMPa", "ReqdMPa")
            tableMapping.ColumnMappings.Add("Supplier", "Supplier")
            tableMapping.ColumnMappings.Add("MadeBy", "MadeBy")
            tableMapping.ColumnMappings.Add("LabTester", "LabTester")
            tableMapping.ColumnMappings.Add("EngSpec", "EngSpec")
            tableMapping.ColumnMappings.Add("DelivBy", "DelivBy")
            tableMapping.ColumnMappings.Add("SlumpSpec", "SlumpSpec")
            tableMapping.ColumnMappings.Add("SlumpMeasd", "SlumpMeasd")
            tableMapping.ColumnMappings.Add("Truck", "Truck")
            tableMapping.ColumnMappings.Add("DateOnSiteReal", "DateOnSiteReal")
            tableMapping.ColumnMappings.Add("DateCubesWet", "DateCubesWet")
            tableMapping.ColumnMappings.Add("BatchID", "BatchID")
            tableMapping.ColumnMappings.Add("ClientRef", "ClientRef")
            tableMapping.ColumnMappings.Add("DateCast", "DateCast")
            tableMapping.ColumnMappings.Add("DateDone", "DateDone")
            tableMapping.ColumnMappings.Add("Days", "Days")
            tableMapping.ColumnMappings.Add("DayMPa", "DayMPa")
            tableMapping.ColumnMappings.Add("Size", "Size")
            tableMapping.ColumnMappings.Add("Mass", "Mass")
            tableMapping.ColumnMappings.Add("Load", "Load")
            tableMapping.ColumnMappings.Add("Strength", "Strength")
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
            tableMapping.ColumnMappings.Add("Press", "Press")
            tableMapping.ColumnMappings.Add("Scale", "Scale")
            tableMapping.ColumnMappings.Add("CubeIX", "CubeIX")
            tableMapping.ColumnMappings.Add("Client", "Client")
            tableMapping.ColumnMappings.Add("Postal1", "Postal1")
            tableMapping.ColumnMappings.Add("Postal2", "Postal2")
            tableMapping.ColumnMappings.Add("PostOffice", "PostOffice")
            tableMapping.ColumnMappings.Add("Postcode", "Postcode")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("ContactName", "ContactName")
            tableMapping.ColumnMappings.Add("RefYour", "RefYour")
            tableMapping.ColumnMappings.Add("RefOur", "RefOur")
            tableMapping.ColumnMappings.Add("Printed?", "Printed?")
            tableMapping.ColumnMappings.Add("ProjectNo", "ProjectNo")
            tableMapping.ColumnMappings.Add("ClientIX", "ClientIX")
            tableMapping.ColumnMappings.Add("DateReported", "DateReported")
            tableMapping.ColumnMappings.Add("DateDue", "DateDue")
            tableMapping.ColumnMappings.Add("Logo", "Logo")
            tableMapping.ColumnMappings.Add("Company", "Company")
            tableMapping.ColumnMappings.Add("Approved?", "Approved?")
            tableMapping.ColumnMappings.Add("Signature", "Signature")
            tableMapping.ColumnMappings.Add("FailPattn", "FailPattn")
            tableMapping.ColumnMappings.Add("Size2", "Size2")
            tableMapping.ColumnMappings.Add("Blocked?", "Blocked?")
            tableMapping.ColumnMappings.Add("Rejected?", "Rejected?")
            tableMapping.ColumnMappings.Add("ApprovingID", "ApprovingID")
            tableMapping.ColumnMappings.Add("ResultByFax?", "ResultByFax?")
            tableMapping.ColumnMappings.Add("ResultPickup?", "ResultPickup?")
            tableMapping.ColumnMappings.Add("ResultByEMail?", "ResultByEMail?")
            tableMapping.ColumnMappings.Add("ResultByPost?", "ResultByPost?")
            tableMapping.ColumnMappings.Add("Logo1", "Logo1")
            tableMapping.ColumnMappings.Add("Condition", "Condition")
            tableMapping.ColumnMappings.Add("Problems", "Problems")
            tableMapping.ColumnMappings.Add("CubeDate", "CubeDate")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("DateDue2", "DateDue2")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Labbie.My.MySettings.Default.LabbieConnectionString2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(1) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Projects.Project, CubeBatches.[Position], CubeBatches.ReqdMPa, Cubeba"& _ 
                "tches.Supplier, CubeBatches.MadeBy, Cubes.LabTester, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubeba"& _ 
                "tches.EngSpec, CubeBatches.DelivBy, CubeBatches.SlumpSpec, CubeBatches.SlumpMeas"& _ 
                "d, CubeBatches.Truck, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubeba"& _ 
                "tches.DateOnSiteReal, CubeBatches.DateCubesWet, Cubes.BatchID, Cubes.ClientRef, "& _ 
                "Cubes.DateCast, Cubes.DateDone, Cubes.Days, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubes.DayMPa, Cubes.[Size],"& _ 
                " Cubes.Mass, Cubes.Load, Cubes.Strength, Cubes.DayMPa AS Expr1, Cubes.Press, Cubes"& _ 
                ".Scale, Cubes.CubeIX, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Clients.Client, Clients.Po"& _ 
                "stal1, Clients.Postal2, Clients.PostOffice, Clients.Postcode, Projects.ContactNa"& _ 
                "me, CubeBatches.RefYour, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      CubeBatches.RefOur, CubeBat"& _ 
                "ches.[Printed?], Projects.ProjectNo, Clients.ClientIX, CubeBatches.DateReported,"& _ 
                " Cubes.DateDue, Setup.Logo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Setup.Company, CubeBatches"& _ 
                ".[Approved?], Users.Signature, Cubes.FailPattn, Cubes.Size2, Clients.[Blocked?],"& _ 
                " CubeBatches.[Rejected?], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      CubeBatches.ApprovingID, Cu"& _ 
                "beBatches.[ResultByFax?], CubeBatches.[ResultPickup?], CubeBatches.[ResultByEMail"& _ 
                "?], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      CubeBatches.[ResultByPost?],"& _ 
                " Setup.Logo1, Cubes.Condition, Cubes.Problems, Cubes.CubeDate, Projects.Email, P"& _ 
                "rojects.Fax, #12/12/2008# AS DateDue2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         (((Projects INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      CubeBatches ON Projects.ClientIX = CubeBatches.Cli"& _ 
                "entIX AND Projects.ProjectNo = CubeBatches.ProjectNo) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "& _ 
                "  Cubes ON CubeBatches.BatchID = Cubes.BatchID) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  "& _ 
                "    Clients ON Projects.ClientIX = Clients.ClientIX), Setup, Users" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Clie"& _ 
                "nts.Client, Projects.Project, Cubes.BatchID, Cubes.Days, Cubes.CubeIX "
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     Projects.Project, CubeBatches.[Position], CubeBatches.ReqdMPa, Cubeba"& _ 
                "tches.Supplier, CubeBatches.MadeBy, Cubes.LabTester, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubeba"& _ 
                "tches.EngSpec, CubeBatches.DelivBy, CubeBatches.SlumpSpec, CubeBatches.SlumpMeas"& _ 
                "d, CubeBatches.Truck, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubeba"& _ 
                "tches.DateOnSiteReal, CubeBatches.DateCubesWet, Cubes.BatchID, Cubes.ClientRef, "& _ 
                "Cubes.DateCast, Cubes.DateDone, Cubes.Days, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubes.DayMPa, Cubes.[Size],"& _ 
                " Cubes.Mass, Cubes.Load, Cubes.Strength, Cubes.DayMPa AS Expr1, Cubes.Press, Cubes"& _ 
                ".Scale, Cubes.CubeIX, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Clients.Client, Clients.Po"& _ 
                "stal1, Clients.Postal2, Clients.PostOffice, Clients.Postcode, Projects.ContactNa"& _ 
                "me, CubeBatches.RefYour, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      CubeBatches.RefOur, CubeBat"& _ 
                "ches.[Printed?], Projects.ProjectNo, Clients.ClientIX, CubeBatches.DateReported,"& _ 
                " Cubes.DateDue, Setup.Logo, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Setup.Company, CubeBatches"& _ 
                ".[Approved?], CubeBatches.[Rejected?], CubeBatches.WhyRejected, CubeBatches.[Res"& _ 
                "ultByPost?], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      CubeBatches.[EMailed?], Cube"& _ 
                "Batches.[Faxed?], CubeBatches.[PrintedPost?], CubeBatches.[PrintedPickUp?], CubeB"& _ 
                "atches.[ResultByEMail?], " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      CubeBatches.[ResultPickup?]"& _ 
                ", CubeBatches.[ResultByFax?], Clients.[Blocked?], Cubes.FailPattn, Setup.Logo1, C"& _ 
                "ubes.Size2, Cubes.CubeDate, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubes.Proble"& _ 
                "ms, Cubes.Condition, Projects.Email, Projects.Fax" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         (((P"& _ 
                "rojects INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      CubeBatches ON Projects.Clie"& _ 
                "ntIX = CubeBatches.ClientIX AND Projects.ProjectNo = CubeBatches.ProjectNo) INNE"& _ 
                "R JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubes ON CubeBatches.BatchID = "& _ 
                "Cubes.BatchID) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Clients ON Projects.ClientI"& _ 
                "X = Clients.ClientIX), Setup "
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LabbieDataSet2.qryCubeStrenghDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As LabbieDataSet2.qryCubeStrenghDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As LabbieDataSet2.qryCubeStrenghDataTable = New LabbieDataSet2.qryCubeStrenghDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As LabbieDataSet2.qryCubeStrenghDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy() As LabbieDataSet2.qryCubeStrenghDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As LabbieDataSet2.qryCubeStrenghDataTable = New LabbieDataSet2.qryCubeStrenghDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryBatchCubes1TableAdapter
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
            tableMapping.DataSetTable = "qryBatchCubes1"
            tableMapping.ColumnMappings.Add("BatchID", "BatchID")
            tableMapping.ColumnMappings.Add("Client", "Client")
            tableMapping.ColumnMappings.Add("ProjectNo", "ProjectNo")
            tableMapping.ColumnMappings.Add("BatchNo", "BatchNo")
            tableMapping.ColumnMappings.Add("ClientIX", "ClientIX")
            tableMapping.ColumnMappings.Add("ReqdMPa", "ReqdMPa")
            tableMapping.ColumnMappings.Add("Expr1", "Expr1")
            tableMapping.ColumnMappings.Add("Expr2", "Expr2")
            tableMapping.ColumnMappings.Add("Expr3", "Expr3")
            tableMapping.ColumnMappings.Add("Expr4", "Expr4")
            tableMapping.ColumnMappings.Add("Expr5", "Expr5")
            tableMapping.ColumnMappings.Add("Expr6", "Expr6")
            tableMapping.ColumnMappings.Add("Expr7", "Expr7")
            tableMapping.ColumnMappings.Add("Expr8", "Expr8")
            tableMapping.ColumnMappings.Add("Expr9", "Expr9")
            tableMapping.ColumnMappings.Add("Expr10", "Expr10")
            tableMapping.ColumnMappings.Add("Expr11", "Expr11")
            tableMapping.ColumnMappings.Add("Expr12", "Expr12")
            tableMapping.ColumnMappings.Add("Expr13", "Expr13")
            tableMapping.ColumnMappings.Add("Expr14", "Expr14")
            tableMapping.ColumnMappings.Add("Expr15", "Expr15")
            tableMapping.ColumnMappings.Add("Expr16", "Expr16")
            tableMapping.ColumnMappings.Add("Expr17", "Expr17")
            tableMapping.ColumnMappings.Add("Expr18", "Expr18")
            tableMapping.ColumnMappings.Add("CubeIX", "CubeIX")
            tableMapping.ColumnMappings.Add("ClientRef", "ClientRef")
            tableMapping.ColumnMappings.Add("DateCast", "DateCast")
            tableMapping.ColumnMappings.Add("DateDue", "DateDue")
            tableMapping.ColumnMappings.Add("DateDone", "DateDone")
            tableMapping.ColumnMappings.Add("Size", "Size")
            tableMapping.ColumnMappings.Add("Days", "Days")
            tableMapping.ColumnMappings.Add("Condition", "Condition")
            tableMapping.ColumnMappings.Add("Mass", "Mass")
            tableMapping.ColumnMappings.Add("Load", "Load")
            tableMapping.ColumnMappings.Add("DayMPa", "DayMPa")
            tableMapping.ColumnMappings.Add("Strength", "Strength")
            tableMapping.ColumnMappings.Add("FailPattn", "FailPattn")
            tableMapping.ColumnMappings.Add("Problems", "Problems")
            tableMapping.ColumnMappings.Add("Press", "Press")
            tableMapping.ColumnMappings.Add("Scale", "Scale")
            tableMapping.ColumnMappings.Add("LabTester", "LabTester")
            tableMapping.ColumnMappings.Add("CubeDate", "CubeDate")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Labbie.My.MySettings.Default.LabbieConnectionString2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Clients.Client, CubeBatches.ProjectNo, CubeBatches.BatchNo, CubeBatch"& _ 
                "es.ClientIX, CubeBatches.ReqdMPa, Cubes.CubeIX AS Expr1, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "& _ 
                " Cubes.ClientRef AS Expr2, Cubes.DateCast AS Expr3, Cubes.DateDue AS Expr4, Cube"& _ 
                "s.DateDone AS Expr5, Cubes.[Size] AS Expr6, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubes.D"& _ 
                "ays AS Expr7, Cubes.Condition AS Expr8, Cubes.Mass AS Expr9, Cubes.Load AS Expr1"& _ 
                "0, Cubes.DayMPa AS Expr11, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubes.Strength AS Expr12, Cu"& _ 
                "bes.FailPattn AS Expr13, Cubes.Problems AS Expr14, Cubes.Press AS Expr15, Cubes.S"& _ 
                "cale AS Expr16, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubes.LabTester AS Expr17, Cu"& _ 
                "bes.BatchID AS Expr18, Cubes.CubeIX, Cubes.BatchID, Cubes.ClientRef, Cubes.DateCa"& _ 
                "st, Cubes.DateDue, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubes.DateDone, Cubes.[Size],"& _ 
                " Cubes.Days, Cubes.Condition, Cubes.Mass, Cubes.Load, Cubes.DayMPa, Cubes.Strength"& _ 
                ", Cubes.FailPattn, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubes.Problems, Cubes.Press,"& _ 
                " Cubes.Scale, Cubes.LabTester, Cubes.CubeDate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         ((Clients INNER JOIN"& _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      CubeBatches ON Clients.ClientIX = CubeBatches.Client"& _ 
                "IX) INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      Cubes ON CubeBatches.BatchID = "& _ 
                "Cubes.BatchID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As LabbieDataSet2.qryBatchCubes1DataTable) As Integer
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
        Public Overloads Overridable Function GetData() As LabbieDataSet2.qryBatchCubes1DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As LabbieDataSet2.qryBatchCubes1DataTable = New LabbieDataSet2.qryBatchCubes1DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
