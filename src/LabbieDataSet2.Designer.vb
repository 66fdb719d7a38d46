Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("LabbieDataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet

    Private tableClients As ClientsDataTable

    Private tableCubeBathTemps As CubeBathTempsDataTable

    Private tableCubeHumidity As CubeHumidityDataTable

    Private tableCubePressChecks As CubePressChecksDataTable

    Private tableCubes As CubesDataTable

    Private tableScaleChecks As ScaleChecksDataTable

    Private tableUpdates As UpdatesDataTable

    Private tableqryBatchCubes1 As qryBatchCubes1DataTable

    Private tableqryCubeStrengh As qryCubeStrenghDataTable

    Private tableProjects As ProjectsDataTable

    Private tableQryCubeStrengthSig As QryCubeStrengthSigDataTable

    Private tableInvoiceRptQry As InvoiceRptQryDataTable

    Private tableProjectPrices As ProjectPricesDataTable

    Private tablePrices As PricesDataTable

    Private tableInvoices As InvoicesDataTable

    Private tableInvoiceItems As InvoiceItemsDataTable

    Private tableCubeBatches As CubeBatchesDataTable

    Private tableUsers As UsersDataTable

    Private tableLookupMoulds As LookupMouldsDataTable

    Private tableJobs As JobsDataTable

    Private tableSampleTests As SampleTestsDataTable

    Private tableGenResults As GenResultsDataTable

    Private tableGenFields As GenFieldsDataTable

    Private tableDictionary As DictionaryDataTable

    Private tableHydro As HydroDataTable

    Private tableHydroTimes As HydroTimesDataTable

    Private tableCBR As CBRDataTable

    Private tableUCS As UCSDataTable

    Private tableFieldData As FieldDataDataTable

    Private tableLookupTins As LookupTinsDataTable

    Private tableMech As MechDataTable

    Private tableClassifications As ClassificationsDataTable

    Private tableAtterberg As AtterbergDataTable

    Private tableqryCubeMonthStats As qryCubeMonthStatsDataTable

    Private tableSieve As SieveDataTable

    Private tableMODdata As MODdataDataTable

    Private tableSetup As SetupDataTable

    Private tableMODs As MODsDataTable

    Private tableqrySoilMOD As qrySoilMODDataTable

    Private tableHydroCorrections As HydroCorrectionsDataTable

    Private tableHydroCurves As HydroCurvesDataTable

    Private tableAsphaltBinder As AsphaltBinderDataTable

    Private tableComponents As ComponentsDataTable

    Private tableSamples As SamplesDataTable

    Private tableAsphaltTests As AsphaltTestsDataTable

    Private tableAsphaltSieve As AsphaltSieveDataTable

    Private tableRefNumbers As RefNumbersDataTable

    Private tableHolidays As HolidaysDataTable

    Private tableqrySoilSummary As qrySoilSummaryDataTable

    Private tableDCPTests As DCPTestsDataTable

    Private tableDCPReadings As DCPReadingsDataTable

    Private tableqryDCPTest As qryDCPTestDataTable

    Private tableDocumentNos As DocumentNosDataTable

    Private tableLookUpReportSection As LookUpReportSectionDataTable

    Private tableLookUpReportName As LookUpReportNameDataTable

    Private tableDocumentNos1 As DocumentNos1DataTable

    Private tabletblSoilColumnar As tblSoilColumnarDataTable

    Private tableDataTable As DataTableDataTable

    Private relationFK_Prices_GenResults As Global.System.Data.DataRelation

    Private relationFK_Prices_GenFields As Global.System.Data.DataRelation

    Private relationMODs_MODdata As Global.System.Data.DataRelation

    Private relationHydroCorrections_HydroCurves As Global.System.Data.DataRelation

    Private relationRel_DCPTest_Readings As Global.System.Data.DataRelation

    Private relationClientsProjects As Global.System.Data.DataRelation

    Private relationCubeBatchesCubes1 As Global.System.Data.DataRelation

    Private relationCubeBatchesCubes4 As Global.System.Data.DataRelation

    Private relationClientsClientPrices As Global.System.Data.DataRelation

    Private relationInvoicesInvoiceItems As Global.System.Data.DataRelation

    Private relationClientsProjects1 As Global.System.Data.DataRelation

    Private relationFK_InvoiceItemsPrices As Global.System.Data.DataRelation

    Private relationFK_ProjectPricesPrices As Global.System.Data.DataRelation

    Private relationProjectsClientPrices As Global.System.Data.DataRelation

    Private relationFK_CubeBatchesInvoiceItems As Global.System.Data.DataRelation

    Private relationCubeBatchesCubes As Global.System.Data.DataRelation

    Private relationProjectsCubeBatches As Global.System.Data.DataRelation

    Private relationFK_CubeBatchesInvoiceItems1 As Global.System.Data.DataRelation

    Private relationCubeBatchesCubes2 As Global.System.Data.DataRelation

    Private relationClientsProjects2 As Global.System.Data.DataRelation

    Private relationClientsClientPrices2 As Global.System.Data.DataRelation

    Private relationRel_60C6125D_810B_45C3 As Global.System.Data.DataRelation

    Private relationFK_JobsProjects As Global.System.Data.DataRelation

    Private relationProjectsInvoices As Global.System.Data.DataRelation

    Private relationInvoiceProjPrices As Global.System.Data.DataRelation

    Private relationSetup_Clients As Global.System.Data.DataRelation

    Private relationFK_JobsInvoiceItems As Global.System.Data.DataRelation

    Private relationFK_PrIX As Global.System.Data.DataRelation

    Private relationFK_PrIX2 As Global.System.Data.DataRelation

    Private relationFK_GenResults As Global.System.Data.DataRelation

    Private relationRel_DF598A1E_0008_43DD As Global.System.Data.DataRelation

    Private relationRel_DAD2910D_2252_4D9D As Global.System.Data.DataRelation

    Private relationRel_BFF79A3F_39A8_4E7C As Global.System.Data.DataRelation

    Private relationRel_91AEC43B_DAA8_4424 As Global.System.Data.DataRelation

    Private relationRel_8FAEE50C_9A0F_4BB4 As Global.System.Data.DataRelation

    Private relationRel_6E8216D9_A911_4954 As Global.System.Data.DataRelation

    Private relationRel_744B70E9_5DD4_45A9 As Global.System.Data.DataRelation

    Private relationRel_A432B30A_384D_4199 As Global.System.Data.DataRelation

    Private relationRel_9518B610_1367_4DE5 As Global.System.Data.DataRelation

    Private relationFK_Jobs_Samples As Global.System.Data.DataRelation

    Private relationFK_Samples_SampleTests As Global.System.Data.DataRelation

    Private relationRel_172B108B_7E18_44DF As Global.System.Data.DataRelation

    Private relationRel_0E65E2E2_2092_4EFB As Global.System.Data.DataRelation

    Private relationInvoicesCubeBatches As Global.System.Data.DataRelation

    Private relationRel_E97E4728_F686_48FE As Global.System.Data.DataRelation

    Private _relation_F3BF70E5_4BD2_4269_A80B_6BBB55D383DE_1 As Global.System.Data.DataRelation

    Private relationRel_DCP_qryDCP As Global.System.Data.DataRelation

    Private relationFK_Samples_DCPTests As Global.System.Data.DataRelation

    Private _relation_073ACBF7_9BC0_4ED4_9ABB_915AB0246848_ As Global.System.Data.DataRelation

    Private _relation_0F61AD35_FC88_437F_A5A0_9EBDC9A312EE_ As Global.System.Data.DataRelation

    Private relationqrySoilSummary_DocumentNos As Global.System.Data.DataRelation

    Private relationDocumentNos_DocumentNos1 As Global.System.Data.DataRelation

    Private relationDocumentNos_DataTable As Global.System.Data.DataRelation

    Private relationDocumentNos_DocumentNos11 As Global.System.Data.DataRelation

    Private relationFK_RefID As Global.System.Data.DataRelation

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Clients")) Is Nothing) Then
                MyBase.Tables.Add(New ClientsDataTable(ds.Tables("Clients")))
            End If
            If (Not (ds.Tables("CubeBathTemps")) Is Nothing) Then
                MyBase.Tables.Add(New CubeBathTempsDataTable(ds.Tables("CubeBathTemps")))
            End If
            If (Not (ds.Tables("CubeHumidity")) Is Nothing) Then
                MyBase.Tables.Add(New CubeHumidityDataTable(ds.Tables("CubeHumidity")))
            End If
            If (Not (ds.Tables("CubePressChecks")) Is Nothing) Then
                MyBase.Tables.Add(New CubePressChecksDataTable(ds.Tables("CubePressChecks")))
            End If
            If (Not (ds.Tables("Cubes")) Is Nothing) Then
                MyBase.Tables.Add(New CubesDataTable(ds.Tables("Cubes")))
            End If
            If (Not (ds.Tables("ScaleChecks")) Is Nothing) Then
                MyBase.Tables.Add(New ScaleChecksDataTable(ds.Tables("ScaleChecks")))
            End If
            If (Not (ds.Tables("Updates")) Is Nothing) Then
                MyBase.Tables.Add(New UpdatesDataTable(ds.Tables("Updates")))
            End If
            If (Not (ds.Tables("qryBatchCubes1")) Is Nothing) Then
                MyBase.Tables.Add(New qryBatchCubes1DataTable(ds.Tables("qryBatchCubes1")))
            End If
            If (Not (ds.Tables("qryCubeStrengh")) Is Nothing) Then
                MyBase.Tables.Add(New qryCubeStrenghDataTable(ds.Tables("qryCubeStrengh")))
            End If
            If (Not (ds.Tables("Projects")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectsDataTable(ds.Tables("Projects")))
            End If
            If (Not (ds.Tables("QryCubeStrengthSig")) Is Nothing) Then
                MyBase.Tables.Add(New QryCubeStrengthSigDataTable(ds.Tables("QryCubeStrengthSig")))
            End If
            If (Not (ds.Tables("InvoiceRptQry")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceRptQryDataTable(ds.Tables("InvoiceRptQry")))
            End If
            If (Not (ds.Tables("ProjectPrices")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectPricesDataTable(ds.Tables("ProjectPrices")))
            End If
            If (Not (ds.Tables("Prices")) Is Nothing) Then
                MyBase.Tables.Add(New PricesDataTable(ds.Tables("Prices")))
            End If
            If (Not (ds.Tables("Invoices")) Is Nothing) Then
                MyBase.Tables.Add(New InvoicesDataTable(ds.Tables("Invoices")))
            End If
            If (Not (ds.Tables("InvoiceItems")) Is Nothing) Then
                MyBase.Tables.Add(New InvoiceItemsDataTable(ds.Tables("InvoiceItems")))
            End If
            If (Not (ds.Tables("CubeBatches")) Is Nothing) Then
                MyBase.Tables.Add(New CubeBatchesDataTable(ds.Tables("CubeBatches")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("LookupMoulds")) Is Nothing) Then
                MyBase.Tables.Add(New LookupMouldsDataTable(ds.Tables("LookupMoulds")))
            End If
            If (Not (ds.Tables("Jobs")) Is Nothing) Then
                MyBase.Tables.Add(New JobsDataTable(ds.Tables("Jobs")))
            End If
            If (Not (ds.Tables("SampleTests")) Is Nothing) Then
                MyBase.Tables.Add(New SampleTestsDataTable(ds.Tables("SampleTests")))
            End If
            If (Not (ds.Tables("GenResults")) Is Nothing) Then
                MyBase.Tables.Add(New GenResultsDataTable(ds.Tables("GenResults")))
            End If
            If (Not (ds.Tables("GenFields")) Is Nothing) Then
                MyBase.Tables.Add(New GenFieldsDataTable(ds.Tables("GenFields")))
            End If
            If (Not (ds.Tables("Dictionary")) Is Nothing) Then
                MyBase.Tables.Add(New DictionaryDataTable(ds.Tables("Dictionary")))
            End If
            If (Not (ds.Tables("Hydro")) Is Nothing) Then
                MyBase.Tables.Add(New HydroDataTable(ds.Tables("Hydro")))
            End If
            If (Not (ds.Tables("HydroTimes")) Is Nothing) Then
                MyBase.Tables.Add(New HydroTimesDataTable(ds.Tables("HydroTimes")))
            End If
            If (Not (ds.Tables("CBR")) Is Nothing) Then
                MyBase.Tables.Add(New CBRDataTable(ds.Tables("CBR")))
            End If
            If (Not (ds.Tables("UCS")) Is Nothing) Then
                MyBase.Tables.Add(New UCSDataTable(ds.Tables("UCS")))
            End If
            If (Not (ds.Tables("FieldData")) Is Nothing) Then
                MyBase.Tables.Add(New FieldDataDataTable(ds.Tables("FieldData")))
            End If
            If (Not (ds.Tables("LookupTins")) Is Nothing) Then
                MyBase.Tables.Add(New LookupTinsDataTable(ds.Tables("LookupTins")))
            End If
            If (Not (ds.Tables("Mech")) Is Nothing) Then
                MyBase.Tables.Add(New MechDataTable(ds.Tables("Mech")))
            End If
            If (Not (ds.Tables("Classifications")) Is Nothing) Then
                MyBase.Tables.Add(New ClassificationsDataTable(ds.Tables("Classifications")))
            End If
            If (Not (ds.Tables("Atterberg")) Is Nothing) Then
                MyBase.Tables.Add(New AtterbergDataTable(ds.Tables("Atterberg")))
            End If
            If (Not (ds.Tables("qryCubeMonthStats")) Is Nothing) Then
                MyBase.Tables.Add(New qryCubeMonthStatsDataTable(ds.Tables("qryCubeMonthStats")))
            End If
            If (Not (ds.Tables("Sieve")) Is Nothing) Then
                MyBase.Tables.Add(New SieveDataTable(ds.Tables("Sieve")))
            End If
            If (Not (ds.Tables("MODdata")) Is Nothing) Then
                MyBase.Tables.Add(New MODdataDataTable(ds.Tables("MODdata")))
            End If
            If (Not (ds.Tables("Setup")) Is Nothing) Then
                MyBase.Tables.Add(New SetupDataTable(ds.Tables("Setup")))
            End If
            If (Not (ds.Tables("MODs")) Is Nothing) Then
                MyBase.Tables.Add(New MODsDataTable(ds.Tables("MODs")))
            End If
            If (Not (ds.Tables("qrySoilMOD")) Is Nothing) Then
                MyBase.Tables.Add(New qrySoilMODDataTable(ds.Tables("qrySoilMOD")))
            End If
            If (Not (ds.Tables("HydroCorrections")) Is Nothing) Then
                MyBase.Tables.Add(New HydroCorrectionsDataTable(ds.Tables("HydroCorrections")))
            End If
            If (Not (ds.Tables("HydroCurves")) Is Nothing) Then
                MyBase.Tables.Add(New HydroCurvesDataTable(ds.Tables("HydroCurves")))
            End If
            If (Not (ds.Tables("AsphaltBinder")) Is Nothing) Then
                MyBase.Tables.Add(New AsphaltBinderDataTable(ds.Tables("AsphaltBinder")))
            End If
            If (Not (ds.Tables("Components")) Is Nothing) Then
                MyBase.Tables.Add(New ComponentsDataTable(ds.Tables("Components")))
            End If
            If (Not (ds.Tables("Samples")) Is Nothing) Then
                MyBase.Tables.Add(New SamplesDataTable(ds.Tables("Samples")))
            End If
            If (Not (ds.Tables("AsphaltTests")) Is Nothing) Then
                MyBase.Tables.Add(New AsphaltTestsDataTable(ds.Tables("AsphaltTests")))
            End If
            If (Not (ds.Tables("AsphaltSieve")) Is Nothing) Then
                MyBase.Tables.Add(New AsphaltSieveDataTable(ds.Tables("AsphaltSieve")))
            End If
            If (Not (ds.Tables("RefNumbers")) Is Nothing) Then
                MyBase.Tables.Add(New RefNumbersDataTable(ds.Tables("RefNumbers")))
            End If
            If (Not (ds.Tables("Holidays")) Is Nothing) Then
                MyBase.Tables.Add(New HolidaysDataTable(ds.Tables("Holidays")))
            End If
            If (Not (ds.Tables("qrySoilSummary")) Is Nothing) Then
                MyBase.Tables.Add(New qrySoilSummaryDataTable(ds.Tables("qrySoilSummary")))
            End If
            If (Not (ds.Tables("DCPTests")) Is Nothing) Then
                MyBase.Tables.Add(New DCPTestsDataTable(ds.Tables("DCPTests")))
            End If
            If (Not (ds.Tables("DCPReadings")) Is Nothing) Then
                MyBase.Tables.Add(New DCPReadingsDataTable(ds.Tables("DCPReadings")))
            End If
            If (Not (ds.Tables("qryDCPTest")) Is Nothing) Then
                MyBase.Tables.Add(New qryDCPTestDataTable(ds.Tables("qryDCPTest")))
            End If
            If (Not (ds.Tables("DocumentNos")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentNosDataTable(ds.Tables("DocumentNos")))
            End If
            If (Not (ds.Tables("LookUpReportSection")) Is Nothing) Then
                MyBase.Tables.Add(New LookUpReportSectionDataTable(ds.Tables("LookUpReportSection")))
            End If
            If (Not (ds.Tables("LookUpReportName")) Is Nothing) Then
                MyBase.Tables.Add(New LookUpReportNameDataTable(ds.Tables("LookUpReportName")))
            End If
            If (Not (ds.Tables("DocumentNos1")) Is Nothing) Then
                MyBase.Tables.Add(New DocumentNos1DataTable(ds.Tables("DocumentNos1")))
            End If
            If (Not (ds.Tables("tblSoilColumnar")) Is Nothing) Then
                MyBase.Tables.Add(New tblSoilColumnarDataTable(ds.Tables("tblSoilColumnar")))
            End If
            If (Not (ds.Tables("DataTable")) Is Nothing) Then
                MyBase.Tables.Add(New DataTableDataTable(ds.Tables("DataTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Clients() As ClientsDataTable
        Get
            Return Me.tableClients
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CubeBathTemps() As CubeBathTempsDataTable
        Get
            Return Me.tableCubeBathTemps
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CubeHumidity() As CubeHumidityDataTable
        Get
            Return Me.tableCubeHumidity
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CubePressChecks() As CubePressChecksDataTable
        Get
            Return Me.tableCubePressChecks
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Cubes() As CubesDataTable
        Get
            Return Me.tableCubes
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ScaleChecks() As ScaleChecksDataTable
        Get
            Return Me.tableScaleChecks
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Updates() As UpdatesDataTable
        Get
            Return Me.tableUpdates
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qryBatchCubes1() As qryBatchCubes1DataTable
        Get
            Return Me.tableqryBatchCubes1
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property qryCubeStrengh() As qryCubeStrenghDataTable
        Get
            Return Me.tableqryCubeStrengh
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Projects() As ProjectsDataTable
        Get
            Return Me.tableProjects
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property QryCubeStrengthSig() As QryCubeStrengthSigDataTable
        Get
            Return Me.tableQryCubeStrengthSig
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property InvoiceRptQry() As InvoiceRptQryDataTable
        Get
            Return Me.tableInvoiceRptQry
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ProjectPrices() As ProjectPricesDataTable
        Get
            Return Me.tableProjectPrices
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Prices() As PricesDataTable
        Get
            Return Me.tablePrices
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Invoices() As InvoicesDataTable
        Get
            Return Me.tableInvoices
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property InvoiceItems() As InvoiceItemsDataTable
        Get
            Return Me.tableInvoiceItems
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CubeBatches() As CubeBatchesDataTable
        Get
            Return Me.tableCubeBatches
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property LookupMoulds() As LookupMouldsDataTable
        Get
            Return Me.tableLookupMoulds
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Jobs() As JobsDataTable
        Get
            Return Me.tableJobs
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property SampleTests() As SampleTestsDataTable
        Get
            Return Me.tableSampleTests
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property GenResults() As GenResultsDataTable
        Get
            Return Me.tableGenResults
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property GenFields() As GenFieldsDataTable
        Get
            Return Me.tableGenFields
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Dictionary() As DictionaryDataTable
        Get
            Return Me.tableDictionary
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Hydro() As HydroDataTable
        Get
            Return Me.tableHydro
        End Get
    End Property

End Class
