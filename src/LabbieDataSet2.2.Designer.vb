Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars(ByVal initTable As Boolean)
        Me.tableClients = CType(MyBase.Tables("Clients"),ClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClients) Is Nothing) Then
                Me.tableClients.InitVars
            End If
        End If
        Me.tableCubeBathTemps = CType(MyBase.Tables("CubeBathTemps"),CubeBathTempsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCubeBathTemps) Is Nothing) Then
                Me.tableCubeBathTemps.InitVars
            End If
        End If
        Me.tableCubeHumidity = CType(MyBase.Tables("CubeHumidity"),CubeHumidityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCubeHumidity) Is Nothing) Then
                Me.tableCubeHumidity.InitVars
            End If
        End If
        Me.tableCubePressChecks = CType(MyBase.Tables("CubePressChecks"),CubePressChecksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCubePressChecks) Is Nothing) Then
                Me.tableCubePressChecks.InitVars
            End If
        End If
        Me.tableCubes = CType(MyBase.Tables("Cubes"),CubesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCubes) Is Nothing) Then
                Me.tableCubes.InitVars
            End If
        End If
        Me.tableScaleChecks = CType(MyBase.Tables("ScaleChecks"),ScaleChecksDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScaleChecks) Is Nothing) Then
                Me.tableScaleChecks.InitVars
            End If
        End If
        Me.tableUpdates = CType(MyBase.Tables("Updates"),UpdatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUpdates) Is Nothing) Then
                Me.tableUpdates.InitVars
            End If
        End If
        Me.tableqryBatchCubes1 = CType(MyBase.Tables("qryBatchCubes1"),qryBatchCubes1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryBatchCubes1) Is Nothing) Then
                Me.tableqryBatchCubes1.InitVars
            End If
        End If
        Me.tableqryCubeStrengh = CType(MyBase.Tables("qryCubeStrengh"),qryCubeStrenghDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCubeStrengh) Is Nothing) Then
                Me.tableqryCubeStrengh.InitVars
            End If
        End If
        Me.tableProjects = CType(MyBase.Tables("Projects"),ProjectsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjects) Is Nothing) Then
                Me.tableProjects.InitVars
            End If
        End If
        Me.tableQryCubeStrengthSig = CType(MyBase.Tables("QryCubeStrengthSig"),QryCubeStrengthSigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQryCubeStrengthSig) Is Nothing) Then
                Me.tableQryCubeStrengthSig.InitVars
            End If
        End If
        Me.tableInvoiceRptQry = CType(MyBase.Tables("InvoiceRptQry"),InvoiceRptQryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceRptQry) Is Nothing) Then
                Me.tableInvoiceRptQry.InitVars
            End If
        End If
        Me.tableProjectPrices = CType(MyBase.Tables("ProjectPrices"),ProjectPricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectPrices) Is Nothing) Then
                Me.tableProjectPrices.InitVars
            End If
        End If
        Me.tablePrices = CType(MyBase.Tables("Prices"),PricesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrices) Is Nothing) Then
                Me.tablePrices.InitVars
            End If
        End If
        Me.tableInvoices = CType(MyBase.Tables("Invoices"),InvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoices) Is Nothing) Then
                Me.tableInvoices.InitVars
            End If
        End If
        Me.tableInvoiceItems = CType(MyBase.Tables("InvoiceItems"),InvoiceItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInvoiceItems) Is Nothing) Then
                Me.tableInvoiceItems.InitVars
            End If
        End If
        Me.tableCubeBatches = CType(MyBase.Tables("CubeBatches"),CubeBatchesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCubeBatches) Is Nothing) Then
                Me.tableCubeBatches.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableLookupMoulds = CType(MyBase.Tables("LookupMoulds"),LookupMouldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookupMoulds) Is Nothing) Then
                Me.tableLookupMoulds.InitVars
            End If
        End If
        Me.tableJobs = CType(MyBase.Tables("Jobs"),JobsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobs) Is Nothing) Then
                Me.tableJobs.InitVars
            End If
        End If
        Me.tableSampleTests = CType(MyBase.Tables("SampleTests"),SampleTestsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSampleTests) Is Nothing) Then
                Me.tableSampleTests.InitVars
            End If
        End If
        Me.tableGenResults = CType(MyBase.Tables("GenResults"),GenResultsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenResults) Is Nothing) Then
                Me.tableGenResults.InitVars
            End If
        End If
        Me.tableGenFields = CType(MyBase.Tables("GenFields"),GenFieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGenFields) Is Nothing) Then
                Me.tableGenFields.InitVars
            End If
        End If
        Me.tableDictionary = CType(MyBase.Tables("Dictionary"),DictionaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDictionary) Is Nothing) Then
                Me.tableDictionary.InitVars
            End If
        End If
        Me.tableHydro = CType(MyBase.Tables("Hydro"),HydroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHydro) Is Nothing) Then
                Me.tableHydro.InitVars
            End If
        End If
        Me.tableHydroTimes = CType(MyBase.Tables("HydroTimes"),HydroTimesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHydroTimes) Is Nothing) Then
                Me.tableHydroTimes.InitVars
            End If
        End If
        Me.tableCBR = CType(MyBase.Tables("CBR"),CBRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCBR) Is Nothing) Then
                Me.tableCBR.InitVars
            End If
        End If
        Me.tableUCS = CType(MyBase.Tables("UCS"),UCSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUCS) Is Nothing) Then
                Me.tableUCS.InitVars
            End If
        End If
        Me.tableFieldData = CType(MyBase.Tables("FieldData"),FieldDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFieldData) Is Nothing) Then
                Me.tableFieldData.InitVars
            End If
        End If
        Me.tableLookupTins = CType(MyBase.Tables("LookupTins"),LookupTinsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookupTins) Is Nothing) Then
                Me.tableLookupTins.InitVars
            End If
        End If
        Me.tableMech = CType(MyBase.Tables("Mech"),MechDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMech) Is Nothing) Then
                Me.tableMech.InitVars
            End If
        End If
        Me.tableClassifications = CType(MyBase.Tables("Classifications"),ClassificationsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClassifications) Is Nothing) Then
                Me.tableClassifications.InitVars
            End If
        End If
        Me.tableAtterberg = CType(MyBase.Tables("Atterberg"),AtterbergDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAtterberg) Is Nothing) Then
                Me.tableAtterberg.InitVars
            End If
        End If
        Me.tableqryCubeMonthStats = CType(MyBase.Tables("qryCubeMonthStats"),qryCubeMonthStatsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryCubeMonthStats) Is Nothing) Then
                Me.tableqryCubeMonthStats.InitVars
            End If
        End If
        Me.tableSieve = CType(MyBase.Tables("Sieve"),SieveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSieve) Is Nothing) Then
                Me.tableSieve.InitVars
            End If
        End If
        Me.tableMODdata = CType(MyBase.Tables("MODdata"),MODdataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMODdata) Is Nothing) Then
                Me.tableMODdata.InitVars
            End If
        End If
        Me.tableSetup = CType(MyBase.Tables("Setup"),SetupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSetup) Is Nothing) Then
                Me.tableSetup.InitVars
            End If
        End If
        Me.tableMODs = CType(MyBase.Tables("MODs"),MODsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMODs) Is Nothing) Then
                Me.tableMODs.InitVars
            End If
        End If
        Me.tableqrySoilMOD = CType(MyBase.Tables("qrySoilMOD"),qrySoilMODDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqrySoilMOD) Is Nothing) Then
                Me.tableqrySoilMOD.InitVars
            End If
        End If
        Me.tableHydroCorrections = CType(MyBase.Tables("HydroCorrections"),HydroCorrectionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHydroCorrections) Is Nothing) Then
                Me.tableHydroCorrections.InitVars
            End If
        End If
        Me.tableHydroCurves = CType(MyBase.Tables("HydroCurves"),HydroCurvesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHydroCurves) Is Nothing) Then
                Me.tableHydroCurves.InitVars
            End If
        End If
        Me.tableAsphaltBinder = CType(MyBase.Tables("AsphaltBinder"),AsphaltBinderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAsphaltBinder) Is Nothing) Then
                Me.tableAsphaltBinder.InitVars
            End If
        End If
        Me.tableComponents = CType(MyBase.Tables("Components"),ComponentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComponents) Is Nothing) Then
                Me.tableComponents.InitVars
            End If
        End If
        Me.tableSamples = CType(MyBase.Tables("Samples"),SamplesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSamples) Is Nothing) Then
                Me.tableSamples.InitVars
            End If
        End If
        Me.tableAsphaltTests = CType(MyBase.Tables("AsphaltTests"),AsphaltTestsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAsphaltTests) Is Nothing) Then
                Me.tableAsphaltTests.InitVars
            End If
        End If
        Me.tableAsphaltSieve = CType(MyBase.Tables("AsphaltSieve"),AsphaltSieveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAsphaltSieve) Is Nothing) Then
                Me.tableAsphaltSieve.InitVars
            End If
        End If
        Me.tableRefNumbers = CType(MyBase.Tables("RefNumbers"),RefNumbersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRefNumbers) Is Nothing) Then
                Me.tableRefNumbers.InitVars
            End If
        End If
        Me.tableHolidays = CType(MyBase.Tables("Holidays"),HolidaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHolidays) Is Nothing) Then
                Me.tableHolidays.InitVars
            End If
        End If
        Me.tableqrySoilSummary = CType(MyBase.Tables("qrySoilSummary"),qrySoilSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqrySoilSummary) Is Nothing) Then
                Me.tableqrySoilSummary.InitVars
            End If
        End If
        Me.tableDCPTests = CType(MyBase.Tables("DCPTests"),DCPTestsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDCPTests) Is Nothing) Then
                Me.tableDCPTests.InitVars
            End If
        End If
        Me.tableDCPReadings = CType(MyBase.Tables("DCPReadings"),DCPReadingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDCPReadings) Is Nothing) Then
                Me.tableDCPReadings.InitVars
            End If
        End If
        Me.tableqryDCPTest = CType(MyBase.Tables("qryDCPTest"),qryDCPTestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableqryDCPTest) Is Nothing) Then
                Me.tableqryDCPTest.InitVars
            End If
        End If
        Me.tableDocumentNos = CType(MyBase.Tables("DocumentNos"),DocumentNosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentNos) Is Nothing) Then
                Me.tableDocumentNos.InitVars
            End If
        End If
        Me.tableLookUpReportSection = CType(MyBase.Tables("LookUpReportSection"),LookUpReportSectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookUpReportSection) Is Nothing) Then
                Me.tableLookUpReportSection.InitVars
            End If
        End If
        Me.tableLookUpReportName = CType(MyBase.Tables("LookUpReportName"),LookUpReportNameDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLookUpReportName) Is Nothing) Then
                Me.tableLookUpReportName.InitVars
            End If
        End If
        Me.tableDocumentNos1 = CType(MyBase.Tables("DocumentNos1"),DocumentNos1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDocumentNos1) Is Nothing) Then
                Me.tableDocumentNos1.InitVars
            End If
        End If
        Me.tabletblSoilColumnar = CType(MyBase.Tables("tblSoilColumnar"),tblSoilColumnarDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSoilColumnar) Is Nothing) Then
                Me.tabletblSoilColumnar.InitVars
            End If
        End If
        Me.tableDataTable = CType(MyBase.Tables("DataTable"),DataTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDataTable) Is Nothing) Then
                Me.tableDataTable.InitVars
            End If
        End If
        Me.relationFK_Prices_GenResults = Me.Relations("FK_Prices_GenResults")
        Me.relationFK_Prices_GenFields = Me.Relations("FK_Prices_GenFields")
        Me.relationMODs_MODdata = Me.Relations("MODs_MODdata")
        Me.relationHydroCorrections_HydroCurves = Me.Relations("HydroCorrections_HydroCurves")
        Me.relationRel_DCPTest_Readings = Me.Relations("Rel_DCPTest_Readings")
        Me.relationClientsProjects = Me.Relations("ClientsProjects")
        Me.relationCubeBatchesCubes1 = Me.Relations("CubeBatchesCubes1")
        Me.relationCubeBatchesCubes4 = Me.Relations("CubeBatchesCubes4")
        Me.relationClientsClientPrices = Me.Relations("ClientsClientPrices")
        Me.relationInvoicesInvoiceItems = Me.Relations("InvoicesInvoiceItems")
        Me.relationClientsProjects1 = Me.Relations("ClientsProjects1")
        Me.relationFK_InvoiceItemsPrices = Me.Relations("FK_InvoiceItemsPrices")
        Me.relationFK_ProjectPricesPrices = Me.Relations("FK_ProjectPricesPrices")
        Me.relationProjectsClientPrices = Me.Relations("ProjectsClientPrices")
        Me.relationFK_CubeBatchesInvoiceItems = Me.Relations("FK_CubeBatchesInvoiceItems")
        Me.relationCubeBatchesCubes = Me.Relations("CubeBatchesCubes")
        Me.relationProjectsCubeBatches = Me.Relations("ProjectsCubeBatches")
        Me.relationFK_CubeBatchesInvoiceItems1 = Me.Relations("FK_CubeBatchesInvoiceItems1")
        Me.relationCubeBatchesCubes2 = Me.Relations("CubeBatchesCubes2")
        Me.relationClientsProjects2 = Me.Relations("ClientsProjects2")
        Me.relationClientsClientPrices2 = Me.Relations("ClientsClientPrices2")
        Me.relationRel_60C6125D_810B_45C3 = Me.Relations("Rel_60C6125D_810B_45C3")
        Me.relationFK_JobsProjects = Me.Relations("FK_JobsProjects")
        Me.relationProjectsInvoices = Me.Relations("ProjectsInvoices")
        Me.relationInvoiceProjPrices = Me.Relations("InvoiceProjPrices")
        Me.relationSetup_Clients = Me.Relations("Setup_Clients")
        Me.relationFK_JobsInvoiceItems = Me.Relations("FK_JobsInvoiceItems")
        Me.relationFK_PrIX = Me.Relations("FK_PrIX")
        Me.relationFK_PrIX2 = Me.Relations("FK_PrIX2")
        Me.relationFK_GenResults = Me.Relations("FK_GenResults")
        Me.relationRel_DF598A1E_0008_43DD = Me.Relations("Rel_DF598A1E_0008_43DD")
        Me.relationRel_DAD2910D_2252_4D9D = Me.Relations("Rel_DAD2910D_2252_4D9D")
        Me.relationRel_BFF79A3F_39A8_4E7C = Me.Relations("Rel_BFF79A3F_39A8_4E7C")
        Me.relationRel_91AEC43B_DAA8_4424 = Me.Relations("Rel_91AEC43B_DAA8_4424")
        Me.relationRel_8FAEE50C_9A0F_4BB4 = Me.Relations("Rel_8FAEE50C_9A0F_4BB4")
        Me.relationRel_6E8216D9_A911_4954 = Me.Relations("Rel_6E8216D9_A911_4954")
        Me.relationRel_744B70E9_5DD4_45A9 = Me.Relations("Rel_744B70E9_5DD4_45A9")
        Me.relationRel_A432B30A_384D_4199 = Me.Relations("Rel_A432B30A_384D_4199")
        Me.relationRel_9518B610_1367_4DE5 = Me.Relations("Rel_9518B610_1367_4DE5")
        Me.relationFK_Jobs_Samples = Me.Relations("FK_Jobs_Samples")
        Me.relationFK_Samples_SampleTests = Me.Relations("FK_Samples_SampleTests")
        Me.relationRel_172B108B_7E18_44DF = Me.Relations("Rel_172B108B_7E18_44DF")
        Me.relationRel_0E65E2E2_2092_4EFB = Me.Relations("Rel_0E65E2E2_2092_4EFB")
        Me.relationInvoicesCubeBatches = Me.Relations("InvoicesCubeBatches")
        Me.relationRel_E97E4728_F686_48FE = Me.Relations("Rel_E97E4728_F686_48FE")
        Me._relation_F3BF70E5_4BD2_4269_A80B_6BBB55D383DE_1 = Me.Relations("{F3BF70E5-4BD2-4269-A80B-6BBB55D383DE}1")
        Me.relationRel_DCP_qryDCP = Me.Relations("Rel_DCP_qryDCP")
        Me.relationFK_Samples_DCPTests = Me.Relations("FK_Samples_DCPTests")
        Me._relation_073ACBF7_9BC0_4ED4_9ABB_915AB0246848_ = Me.Relations("{073ACBF7-9BC0-4ED4-9ABB-915AB0246848}")
        Me._relation_0F61AD35_FC88_437F_A5A0_9EBDC9A312EE_ = Me.Relations("{0F61AD35-FC88-437F-A5A0-9EBDC9A312EE}")
        Me.relationqrySoilSummary_DocumentNos = Me.Relations("qrySoilSummary_DocumentNos")
        Me.relationDocumentNos_DocumentNos1 = Me.Relations("DocumentNos_DocumentNos1")
        Me.relationDocumentNos_DataTable = Me.Relations("DocumentNos_DataTable")
        Me.relationDocumentNos_DocumentNos11 = Me.Relations("DocumentNos_DocumentNos11")
        Me.relationFK_RefID = Me.Relations("FK_RefID")
    End Sub
    
End Class
