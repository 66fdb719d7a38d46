#Region "Imports"
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.Windows.Forms
Imports Labbie.CommonTasks
Imports Labbie.DCcube
Imports Labbie.DCregister
Imports Microsoft.VisualBasic.Compatibility
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO
Imports System.Math
Imports System.Reflection.Assembly

#End Region

Partial Public Class MDImain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDImain))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileLogIn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileReconnect = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileCloseForm = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileCloseAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSplitDatabase = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileImportHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileImportClients = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileImportPrices = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileImportTins = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileImportMoulds = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileImportDB = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFilePrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFilePreview = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFilePrintSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditUndo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditRedo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewToolBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewStatusBar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewResetColumnWidths = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCube = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeReceive = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeCrushDiary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeEnterResults = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeApprove = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeViewRejected = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeViewPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCubeSearchCubes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeRegister = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeCubeBatches = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCubeCuringBath = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeCuringChamber = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeVerificationScale = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeVerificationPress = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCubeReceiveData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCubeReceiveBlank = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRept = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeResNoLttrHead = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeResCustom = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeProgress = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeExceptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuReportCubeDiaryToday = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeDiarySearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeDiaryTodayExt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeDiaryExtSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeCrushingDiaryPast = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeCrushingDiaryMissedCubes = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuReportScale = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportPress = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuReportCubeVar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeVarByCubeID = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportCubeVarWithDetail = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportChartTemp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportChartHumid = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuReportCubeList = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTests = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsReg1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsReg2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsReg3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTestsSieveAnalysis = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsMechAnalysis = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsHydroAnalysis = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsAtterberg = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsMod = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsCBR = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsUCS = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDCP = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsFieldData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsFieldDiagram = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsGeneric = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsClassify0 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsClassify = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTestsSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuTestsTins = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsMoulds = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTestsHydroCorrec = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResult = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultApprove = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultRejected = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultOutput = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuResultSummary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultIndicRoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultIndicFound = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultIndicFoundExt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultMDD = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultDCP = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultColumnar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultColumnar2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultFieldData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuResultFieldDiag = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAsphalt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAsphaltReg1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAsphaltReg2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAsphaltReg3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAsphaltBinder = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAsphaltSieve = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAsphaltTests = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAsphaltGeneric = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAsphaltSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAsphaltReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAsphaltExceptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOther = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOtherReg1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOtherReg2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOtherReg3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOtherGeneric = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuOtherSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOtherReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetup = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupCompany = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupUsers = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupRefs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupHolidays = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSetupPrice = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupClients = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupProjects = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupPricing = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSetupTestComponents = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupGenericTests = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSetupSecurity = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSetupLicense = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsInvoicing = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsInvPrinter = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsInvPrinterNone = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuToolsLabelsSoilView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsLabelPrinter = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsLabelPrinterNone = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsLabelNrCopies = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuToolsSpellCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsSpellAuto = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsDictionary = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsCompactRepair = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWind = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindCascade = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindTileVertical = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindTileHorizontal = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindCloseAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindArrange = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpContents = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpIndex = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpWhatsNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpMore = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpDebug = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpLogView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpLogLimit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpUpdt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpUpdt0Now = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpUpdt1EveryTime = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpUpdt2Daily = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpUpdt3Weekly = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpUpdt4Never = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpWhosOn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpEmailBug = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.tsbPreview = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrintButton = New System.Windows.Forms.ToolStripButton()
        Me.tsbFaxButton = New System.Windows.Forms.ToolStripButton()
        Me.tsbEmailButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSearch = New System.Windows.Forms.ToolStripButton()
        Me.tssepSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbMoveBack = New System.Windows.Forms.ToolStripButton()
        Me.tsbMoveNext = New System.Windows.Forms.ToolStripButton()
        Me.tssepSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tslblReason = New System.Windows.Forms.ToolStripLabel()
        Me.tstxtReason = New System.Windows.Forms.ToolStripTextBox()
        Me.tsbReason = New System.Windows.Forms.ToolStripButton()
        Me.MsgToolStripLabel = New System.Windows.Forms.ToolStripLabel()
        Me.tslblPosition = New System.Windows.Forms.ToolStripLabel()
        Me.tssepSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tslblTellTale = New System.Windows.Forms.ToolStripLabel()
        Me.tsbInvoiceNow = New System.Windows.Forms.ToolStripButton()
        Me.tsbHelp = New System.Windows.Forms.ToolStripButton()
        Me.StatusBar1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusBar1.SuspendLayout()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuView, Me.mnuCube, Me.mnuRept, Me.mnuTests, Me.mnuResult, Me.mnuAsphalt, Me.mnuOther, Me.mnuSetup, Me.mnuTools, Me.mnuWind, Me.mnuHelp})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.mnuWind
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(736, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileLogIn, Me.mnuFileNew, Me.mnuFileOpen, Me.mnuFileReconnect, Me.ToolStripSeparator3, Me.mnuFileCloseForm, Me.mnuFileCloseAll, Me.mnuFileSave, Me.mnuFileSaveAs, Me.mnuFileSplitDatabase, Me.ToolStripSeparator4, Me.mnuFileImport, Me.ToolStripSeparator19, Me.mnuFilePrint, Me.mnuFilePreview, Me.mnuFilePrintSetup, Me.ToolStripSeparator5, Me.mnuFileExit})
        Me.mnuFile.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.ShortcutKeyDisplayString = "Ctrl+L"
        Me.mnuFile.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuFileLogIn
        '
        Me.mnuFileLogIn.Image = My.Resources.Resources.NOTE131
        Me.mnuFileLogIn.Name = "mnuFileLogIn"
        Me.mnuFileLogIn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuFileLogIn.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileLogIn.Text = "&Log in..."
        '
        'mnuFileNew
        '
        Me.mnuFileNew.Image = CType(resources.GetObject("mnuFileNew.Image"), System.Drawing.Image)
        Me.mnuFileNew.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFileNew.Name = "mnuFileNew"
        Me.mnuFileNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuFileNew.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileNew.Text = "&New"
        Me.mnuFileNew.ToolTipText = "Requires the Set-Up of a New Database"
        Me.mnuFileNew.Visible = False
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Image = CType(resources.GetObject("mnuFileOpen.Image"), System.Drawing.Image)
        Me.mnuFileOpen.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFileOpen.Name = "mnuFileOpen"
        Me.mnuFileOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuFileOpen.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileOpen.Text = "&Open"
        Me.mnuFileOpen.ToolTipText = "Opens a new Back-end Database"
        '
        'mnuFileReconnect
        '
        Me.mnuFileReconnect.Name = "mnuFileReconnect"
        Me.mnuFileReconnect.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileReconnect.Text = "Restore Connection"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(166, 6)
        '
        'mnuFileCloseForm
        '
        Me.mnuFileCloseForm.Enabled = False
        Me.mnuFileCloseForm.Name = "mnuFileCloseForm"
        Me.mnuFileCloseForm.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileCloseForm.Text = "&Close Form"
        Me.mnuFileCloseForm.ToolTipText = "Closes the active file"
        '
        'mnuFileCloseAll
        '
        Me.mnuFileCloseAll.Name = "mnuFileCloseAll"
        Me.mnuFileCloseAll.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileCloseAll.Text = "Close All Forms"
        '
        'mnuFileSave
        '
        Me.mnuFileSave.Image = CType(resources.GetObject("mnuFileSave.Image"), System.Drawing.Image)
        Me.mnuFileSave.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFileSave.Name = "mnuFileSave"
        Me.mnuFileSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuFileSave.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileSave.Text = "&Save"
        '
        'mnuFileSaveAs
        '
        Me.mnuFileSaveAs.AutoToolTip = True
        Me.mnuFileSaveAs.Name = "mnuFileSaveAs"
        Me.mnuFileSaveAs.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileSaveAs.Text = "Save &As..."
        '
        'mnuFileSplitDatabase
        '
        Me.mnuFileSplitDatabase.Name = "mnuFileSplitDatabase"
        Me.mnuFileSplitDatabase.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileSplitDatabase.Text = "Split Database..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(166, 6)
        '
        'mnuFileImport
        '
        Me.mnuFileImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileImportHelp, Me.ToolStripSeparator28, Me.mnuFileImportClients, Me.mnuFileImportPrices, Me.mnuFileImportTins, Me.mnuFileImportMoulds, Me.ToolStripSeparator27, Me.mnuFileImportDB})
        Me.mnuFileImport.Enabled = False
        Me.mnuFileImport.Name = "mnuFileImport"
        Me.mnuFileImport.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileImport.Text = "Import"
        '
        'mnuFileImportHelp
        '
        Me.mnuFileImportHelp.Image = CType(resources.GetObject("mnuFileImportHelp.Image"), System.Drawing.Image)
        Me.mnuFileImportHelp.Name = "mnuFileImportHelp"
        Me.mnuFileImportHelp.Size = New System.Drawing.Size(145, 22)
        Me.mnuFileImportHelp.Text = "Help on Import"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(142, 6)
        '
        'mnuFileImportClients
        '
        Me.mnuFileImportClients.Image = My.Resources.Resources.Benefactor
        Me.mnuFileImportClients.Name = "mnuFileImportClients"
        Me.mnuFileImportClients.Size = New System.Drawing.Size(145, 22)
        Me.mnuFileImportClients.Text = "Clients..."
        '
        'mnuFileImportPrices
        '
        Me.mnuFileImportPrices.Name = "mnuFileImportPrices"
        Me.mnuFileImportPrices.Size = New System.Drawing.Size(145, 22)
        Me.mnuFileImportPrices.Text = "Price List..."
        '
        'mnuFileImportTins
        '
        Me.mnuFileImportTins.Name = "mnuFileImportTins"
        Me.mnuFileImportTins.Size = New System.Drawing.Size(145, 22)
        Me.mnuFileImportTins.Text = "Tins..."
        '
        'mnuFileImportMoulds
        '
        Me.mnuFileImportMoulds.Name = "mnuFileImportMoulds"
        Me.mnuFileImportMoulds.Size = New System.Drawing.Size(145, 22)
        Me.mnuFileImportMoulds.Text = "Moulds..."
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(142, 6)
        '
        'mnuFileImportDB
        '
        Me.mnuFileImportDB.Name = "mnuFileImportDB"
        Me.mnuFileImportDB.Size = New System.Drawing.Size(145, 22)
        Me.mnuFileImportDB.Text = "Database..."
        Me.mnuFileImportDB.ToolTipText = "Import parts of, or entire, Labbie database"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(166, 6)
        '
        'mnuFilePrint
        '
        Me.mnuFilePrint.Image = CType(resources.GetObject("mnuFilePrint.Image"), System.Drawing.Image)
        Me.mnuFilePrint.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFilePrint.Name = "mnuFilePrint"
        Me.mnuFilePrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuFilePrint.Size = New System.Drawing.Size(169, 22)
        Me.mnuFilePrint.Text = "&Print"
        '
        'mnuFilePreview
        '
        Me.mnuFilePreview.Image = CType(resources.GetObject("mnuFilePreview.Image"), System.Drawing.Image)
        Me.mnuFilePreview.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuFilePreview.Name = "mnuFilePreview"
        Me.mnuFilePreview.Size = New System.Drawing.Size(169, 22)
        Me.mnuFilePreview.Text = "Print Pre&view"
        '
        'mnuFilePrintSetup
        '
        Me.mnuFilePrintSetup.Name = "mnuFilePrintSetup"
        Me.mnuFilePrintSetup.Size = New System.Drawing.Size(169, 22)
        Me.mnuFilePrintSetup.Text = "Print Setup"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(166, 6)
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Image = CType(resources.GetObject("mnuFileExit.Image"), System.Drawing.Image)
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(169, 22)
        Me.mnuFileExit.Text = "E&xit"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditUndo, Me.mnuEditRedo, Me.ToolStripSeparator6, Me.mnuEditCut, Me.mnuEditCopy, Me.mnuEditPaste, Me.ToolStripSeparator7, Me.mnuEditSearch, Me.ToolStripSeparator12, Me.mnuEditSelectAll})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(37, 20)
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuEditUndo
        '
        Me.mnuEditUndo.Image = CType(resources.GetObject("mnuEditUndo.Image"), System.Drawing.Image)
        Me.mnuEditUndo.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuEditUndo.Name = "mnuEditUndo"
        Me.mnuEditUndo.Size = New System.Drawing.Size(155, 22)
        Me.mnuEditUndo.Text = "&Undo  Ctrl+Z"
        '
        'mnuEditRedo
        '
        Me.mnuEditRedo.Image = CType(resources.GetObject("mnuEditRedo.Image"), System.Drawing.Image)
        Me.mnuEditRedo.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuEditRedo.Name = "mnuEditRedo"
        Me.mnuEditRedo.Size = New System.Drawing.Size(155, 22)
        Me.mnuEditRedo.Text = "&Redo  Ctrl+Y"
        Me.mnuEditRedo.Visible = False
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(152, 6)
        '
        'mnuEditCut
        '
        Me.mnuEditCut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.mnuEditCut.Image = CType(resources.GetObject("mnuEditCut.Image"), System.Drawing.Image)
        Me.mnuEditCut.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuEditCut.Name = "mnuEditCut"
        Me.mnuEditCut.Size = New System.Drawing.Size(155, 22)
        Me.mnuEditCut.Text = "Cu&t  Ctrl+X"
        Me.mnuEditCut.ToolTipText = "Right-Click your Mouse to Enable"
        '
        'mnuEditCopy
        '
        Me.mnuEditCopy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.mnuEditCopy.Image = CType(resources.GetObject("mnuEditCopy.Image"), System.Drawing.Image)
        Me.mnuEditCopy.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuEditCopy.Name = "mnuEditCopy"
        Me.mnuEditCopy.Size = New System.Drawing.Size(155, 22)
        Me.mnuEditCopy.Text = "&Copy  Ctrl+C"
        Me.mnuEditCopy.ToolTipText = "Right-Click your Mouse to Enable"
        '
        'mnuEditPaste
        '
        Me.mnuEditPaste.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.mnuEditPaste.Image = CType(resources.GetObject("mnuEditPaste.Image"), System.Drawing.Image)
        Me.mnuEditPaste.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnuEditPaste.Name = "mnuEditPaste"
        Me.mnuEditPaste.Size = New System.Drawing.Size(155, 22)
        Me.mnuEditPaste.Text = "&Paste  Ctrl+V"
        Me.mnuEditPaste.ToolTipText = "Right-Click your Mouse to Enable"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(152, 6)
        '
        'mnuEditSearch
        '
        Me.mnuEditSearch.Image = My.Resources.Resources.BINOCULR
        Me.mnuEditSearch.Name = "mnuEditSearch"
        Me.mnuEditSearch.Size = New System.Drawing.Size(155, 22)
        Me.mnuEditSearch.Text = "Search"
        Me.mnuEditSearch.ToolTipText = "Launch Search Utility"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(152, 6)
        '
        'mnuEditSelectAll
        '
        Me.mnuEditSelectAll.Name = "mnuEditSelectAll"
        Me.mnuEditSelectAll.Size = New System.Drawing.Size(155, 22)
        Me.mnuEditSelectAll.Text = "Select &All  Ctrl+A"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewToolBar, Me.mnuViewStatusBar, Me.mnuViewResetColumnWidths})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuViewToolBar
        '
        Me.mnuViewToolBar.Checked = True
        Me.mnuViewToolBar.CheckOnClick = True
        Me.mnuViewToolBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewToolBar.Name = "mnuViewToolBar"
        Me.mnuViewToolBar.Size = New System.Drawing.Size(176, 22)
        Me.mnuViewToolBar.Text = "&Toolbar"
        '
        'mnuViewStatusBar
        '
        Me.mnuViewStatusBar.Checked = True
        Me.mnuViewStatusBar.CheckOnClick = True
        Me.mnuViewStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewStatusBar.Name = "mnuViewStatusBar"
        Me.mnuViewStatusBar.Size = New System.Drawing.Size(176, 22)
        Me.mnuViewStatusBar.Text = "&Status Bar"
        '
        'mnuViewResetColumnWidths
        '
        Me.mnuViewResetColumnWidths.Image = CType(resources.GetObject("mnuViewResetColumnWidths.Image"), System.Drawing.Image)
        Me.mnuViewResetColumnWidths.Name = "mnuViewResetColumnWidths"
        Me.mnuViewResetColumnWidths.Size = New System.Drawing.Size(176, 22)
        Me.mnuViewResetColumnWidths.Text = "&Reset Column Widths"
        '
        'mnuCube
        '
        Me.mnuCube.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCubeReceive, Me.mnuCubeCrushDiary, Me.mnuCubeEnterResults, Me.mnuCubeApprove, Me.mnuCubeViewRejected, Me.mnuCubeViewPrint, Me.ToolStripSeparator16, Me.mnuCubeSearchCubes, Me.mnuCubeRegister, Me.mnuCubeCubeBatches, Me.ToolStripSeparator10, Me.mnuCubeCuringBath, Me.mnuCubeCuringChamber, Me.mnuCubeVerificationScale, Me.mnuCubeVerificationPress, Me.ToolStripSeparator9, Me.mnuCubeReceiveData, Me.mnuCubeReceiveBlank})
        Me.mnuCube.Enabled = False
        Me.mnuCube.Name = "mnuCube"
        Me.mnuCube.Size = New System.Drawing.Size(49, 20)
        Me.mnuCube.Text = "&Cubes"
        '
        'mnuCubeReceive
        '
        Me.mnuCubeReceive.Image = My.Resources.Resources.PICK
        Me.mnuCubeReceive.Name = "mnuCubeReceive"
        Me.mnuCubeReceive.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeReceive.Text = "&Receive Cubes"
        '
        'mnuCubeCrushDiary
        '
        Me.mnuCubeCrushDiary.Image = My.Resources.Resources.Diary2
        Me.mnuCubeCrushDiary.Name = "mnuCubeCrushDiary"
        Me.mnuCubeCrushDiary.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeCrushDiary.Text = "Cube Crushing &Diary - Next 7 Days"
        '
        'mnuCubeEnterResults
        '
        Me.mnuCubeEnterResults.Image = My.Resources.Resources.pressed
        Me.mnuCubeEnterResults.Name = "mnuCubeEnterResults"
        Me.mnuCubeEnterResults.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeEnterResults.Text = "&Enter Cube Crushing Results"
        Me.mnuCubeEnterResults.ToolTipText = "Worksheet for Testing"
        '
        'mnuCubeApprove
        '
        Me.mnuCubeApprove.Enabled = False
        Me.mnuCubeApprove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.mnuCubeApprove.Image = My.Resources.Resources.CHECKMRK
        Me.mnuCubeApprove.Name = "mnuCubeApprove"
        Me.mnuCubeApprove.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeApprove.Text = "&Approve Cube Results"
        '
        'mnuCubeViewRejected
        '
        Me.mnuCubeViewRejected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.mnuCubeViewRejected.Image = CType(resources.GetObject("mnuCubeViewRejected.Image"), System.Drawing.Image)
        Me.mnuCubeViewRejected.Name = "mnuCubeViewRejected"
        Me.mnuCubeViewRejected.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeViewRejected.Text = "&View Rejected Batches"
        '
        'mnuCubeViewPrint
        '
        Me.mnuCubeViewPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.mnuCubeViewPrint.Image = My.Resources.Resources.printer
        Me.mnuCubeViewPrint.Name = "mnuCubeViewPrint"
        Me.mnuCubeViewPrint.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeViewPrint.Text = "&Preview and Print Results..."
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(243, 6)
        '
        'mnuCubeSearchCubes
        '
        Me.mnuCubeSearchCubes.Image = My.Resources.Resources.BINOCULR
        Me.mnuCubeSearchCubes.Name = "mnuCubeSearchCubes"
        Me.mnuCubeSearchCubes.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeSearchCubes.Text = "&Search Received Cubes..."
        '
        'mnuCubeRegister
        '
        Me.mnuCubeRegister.Image = My.Resources.Resources.NOTE13
        Me.mnuCubeRegister.Name = "mnuCubeRegister"
        Me.mnuCubeRegister.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeRegister.Text = "&Cube Register..."
        '
        'mnuCubeCubeBatches
        '
        Me.mnuCubeCubeBatches.Image = My.Resources.Resources.Cube
        Me.mnuCubeCubeBatches.Name = "mnuCubeCubeBatches"
        Me.mnuCubeCubeBatches.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeCubeBatches.Text = "C&ube Batches..."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(243, 6)
        '
        'mnuCubeCuringBath
        '
        Me.mnuCubeCuringBath.Image = My.Resources.Resources.VERT
        Me.mnuCubeCuringBath.Name = "mnuCubeCuringBath"
        Me.mnuCubeCuringBath.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeCuringBath.Text = "Curing &Bath Temperature"
        '
        'mnuCubeCuringChamber
        '
        Me.mnuCubeCuringChamber.Image = My.Resources.Resources.WATER
        Me.mnuCubeCuringChamber.Name = "mnuCubeCuringChamber"
        Me.mnuCubeCuringChamber.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeCuringChamber.Text = "Curing Chamber &Humidity"
        '
        'mnuCubeVerificationScale
        '
        Me.mnuCubeVerificationScale.Image = My.Resources.Resources.scaleok
        Me.mnuCubeVerificationScale.Name = "mnuCubeVerificationScale"
        Me.mnuCubeVerificationScale.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeVerificationScale.Text = "Verification of Sca&le"
        '
        'mnuCubeVerificationPress
        '
        Me.mnuCubeVerificationPress.Image = My.Resources.Resources.pressok
        Me.mnuCubeVerificationPress.Name = "mnuCubeVerificationPress"
        Me.mnuCubeVerificationPress.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeVerificationPress.Text = "Verification of &Press"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(243, 6)
        '
        'mnuCubeReceiveData
        '
        Me.mnuCubeReceiveData.Name = "mnuCubeReceiveData"
        Me.mnuCubeReceiveData.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeReceiveData.Text = "Cube Receiving form (&with Data)..."
        '
        'mnuCubeReceiveBlank
        '
        Me.mnuCubeReceiveBlank.Name = "mnuCubeReceiveBlank"
        Me.mnuCubeReceiveBlank.Size = New System.Drawing.Size(246, 22)
        Me.mnuCubeReceiveBlank.Text = "Cube Receiving form (&Blank Sample)"
        '
        'mnuRept
        '
        Me.mnuRept.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReportCubeResNoLttrHead, Me.mnuReportCubeResCustom, Me.mnuReportCubeProgress, Me.mnuReportCubeExceptions, Me.mnuReportCubeSummary, Me.ToolStripSeparator13, Me.mnuReportCubeDiaryToday, Me.mnuReportCubeDiarySearch, Me.mnuReportCubeDiaryTodayExt, Me.mnuReportCubeDiaryExtSearch, Me.mnuReportCubeCrushingDiaryPast, Me.mnuReportCubeCrushingDiaryMissedCubes, Me.ToolStripSeparator18, Me.mnuReportScale, Me.mnuReportPress, Me.ToolStripSeparator11, Me.mnuReportCubeVar, Me.mnuReportChartTemp, Me.mnuReportChartHumid, Me.ToolStripSeparator1, Me.mnuReportCubeList})
        Me.mnuRept.Enabled = False
        Me.mnuRept.Name = "mnuRept"
        Me.mnuRept.Size = New System.Drawing.Size(85, 20)
        Me.mnuRept.Text = "Cube &Reports"
        '
        'mnuReportCubeResNoLttrHead
        '
        Me.mnuReportCubeResNoLttrHead.Image = My.Resources.Resources.acc_report
        Me.mnuReportCubeResNoLttrHead.Name = "mnuReportCubeResNoLttrHead"
        Me.mnuReportCubeResNoLttrHead.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeResNoLttrHead.Text = "Report to Client - No Letterhead "
        '
        'mnuReportCubeResCustom
        '
        Me.mnuReportCubeResCustom.Image = My.Resources.Resources.acc_report
        Me.mnuReportCubeResCustom.Name = "mnuReportCubeResCustom"
        Me.mnuReportCubeResCustom.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeResCustom.Text = "Report to Client - Custom Letterhead"
        '
        'mnuReportCubeProgress
        '
        Me.mnuReportCubeProgress.Image = My.Resources.Resources.Flag_redHS
        Me.mnuReportCubeProgress.Name = "mnuReportCubeProgress"
        Me.mnuReportCubeProgress.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeProgress.Text = "Cube &Progress"
        '
        'mnuReportCubeExceptions
        '
        Me.mnuReportCubeExceptions.Image = CType(resources.GetObject("mnuReportCubeExceptions.Image"), System.Drawing.Image)
        Me.mnuReportCubeExceptions.Name = "mnuReportCubeExceptions"
        Me.mnuReportCubeExceptions.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeExceptions.Text = "Cube E&xceptions"
        Me.mnuReportCubeExceptions.Visible = False
        '
        'mnuReportCubeSummary
        '
        Me.mnuReportCubeSummary.Name = "mnuReportCubeSummary"
        Me.mnuReportCubeSummary.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeSummary.Text = "Statistics: Cube Count by Month Received "
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(317, 6)
        '
        'mnuReportCubeDiaryToday
        '
        Me.mnuReportCubeDiaryToday.Image = My.Resources.Resources.Diary2
        Me.mnuReportCubeDiaryToday.Name = "mnuReportCubeDiaryToday"
        Me.mnuReportCubeDiaryToday.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeDiaryToday.Text = "Cube &Crushing Diary - Today"
        '
        'mnuReportCubeDiarySearch
        '
        Me.mnuReportCubeDiarySearch.Image = My.Resources.Resources.MagnifyingGlass
        Me.mnuReportCubeDiarySearch.Name = "mnuReportCubeDiarySearch"
        Me.mnuReportCubeDiarySearch.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeDiarySearch.Text = "Cube Crushing Diary - Searc&h"
        '
        'mnuReportCubeDiaryTodayExt
        '
        Me.mnuReportCubeDiaryTodayExt.Image = My.Resources.Resources.Diary2
        Me.mnuReportCubeDiaryTodayExt.Name = "mnuReportCubeDiaryTodayExt"
        Me.mnuReportCubeDiaryTodayExt.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeDiaryTodayExt.Text = "Cube Crushing Diary with Previous Results - Today"
        '
        'mnuReportCubeDiaryExtSearch
        '
        Me.mnuReportCubeDiaryExtSearch.Image = My.Resources.Resources.BINOCULR
        Me.mnuReportCubeDiaryExtSearch.Name = "mnuReportCubeDiaryExtSearch"
        Me.mnuReportCubeDiaryExtSearch.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeDiaryExtSearch.Text = "Cube Crushing Diary with Previous Results - Search"
        '
        'mnuReportCubeCrushingDiaryPast
        '
        Me.mnuReportCubeCrushingDiaryPast.Name = "mnuReportCubeCrushingDiaryPast"
        Me.mnuReportCubeCrushingDiaryPast.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeCrushingDiaryPast.Text = "Cube &Crushing Diary - Past Tests Done"
        '
        'mnuReportCubeCrushingDiaryMissedCubes
        '
        Me.mnuReportCubeCrushingDiaryMissedCubes.Name = "mnuReportCubeCrushingDiaryMissedCubes"
        Me.mnuReportCubeCrushingDiaryMissedCubes.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeCrushingDiaryMissedCubes.Text = "Cube Crushing Diary - Missed Cubes"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(317, 6)
        '
        'mnuReportScale
        '
        Me.mnuReportScale.Image = My.Resources.Resources.scaleok
        Me.mnuReportScale.Name = "mnuReportScale"
        Me.mnuReportScale.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportScale.Text = "Verification of &Scale Report"
        '
        'mnuReportPress
        '
        Me.mnuReportPress.Image = My.Resources.Resources.pressok
        Me.mnuReportPress.Name = "mnuReportPress"
        Me.mnuReportPress.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportPress.Text = "Verification of &Press Report"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(317, 6)
        '
        'mnuReportCubeVar
        '
        Me.mnuReportCubeVar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReportCubeVarByCubeID, Me.mnuReportCubeVarWithDetail})
        Me.mnuReportCubeVar.Image = My.Resources.Resources.GRAPH07
        Me.mnuReportCubeVar.Name = "mnuReportCubeVar"
        Me.mnuReportCubeVar.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeVar.Text = "Cube &Variation Graphs"
        '
        'mnuReportCubeVarByCubeID
        '
        Me.mnuReportCubeVarByCubeID.Name = "mnuReportCubeVarByCubeID"
        Me.mnuReportCubeVarByCubeID.Size = New System.Drawing.Size(141, 22)
        Me.mnuReportCubeVarByCubeID.Text = "By Cube ID"
        '
        'mnuReportCubeVarWithDetail
        '
        Me.mnuReportCubeVarWithDetail.Name = "mnuReportCubeVarWithDetail"
        Me.mnuReportCubeVarWithDetail.Size = New System.Drawing.Size(141, 22)
        Me.mnuReportCubeVarWithDetail.Text = "With Data List"
        '
        'mnuReportChartTemp
        '
        Me.mnuReportChartTemp.Image = My.Resources.Resources.VERT
        Me.mnuReportChartTemp.Name = "mnuReportChartTemp"
        Me.mnuReportChartTemp.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportChartTemp.Text = "&Temperature Chart"
        '
        'mnuReportChartHumid
        '
        Me.mnuReportChartHumid.Image = My.Resources.Resources.WATER
        Me.mnuReportChartHumid.Name = "mnuReportChartHumid"
        Me.mnuReportChartHumid.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportChartHumid.Text = "&Humidity Chart"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(317, 6)
        '
        'mnuReportCubeList
        '
        Me.mnuReportCubeList.Name = "mnuReportCubeList"
        Me.mnuReportCubeList.Size = New System.Drawing.Size(320, 22)
        Me.mnuReportCubeList.Text = "Cube List (Integrity Chec&k)"
        '
        'mnuTests
        '
        Me.mnuTests.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTestsReg1, Me.mnuTestsReg2, Me.mnuTestsReg3, Me.ToolStripSeparator22, Me.mnuTestsSieveAnalysis, Me.mnuTestsMechAnalysis, Me.mnuTestsHydroAnalysis, Me.mnuTestsAtterberg, Me.mnuTestsMod, Me.mnuTestsCBR, Me.mnuTestsUCS, Me.mnuDCP, Me.mnuTestsFieldData, Me.mnuTestsFieldDiagram, Me.mnuTestsGeneric, Me.mnuTestsClassify0, Me.mnuTestsClassify, Me.mnuTestsSeparator1, Me.mnuTestsSearch, Me.mnuTestsSeparator2, Me.mnuTestsTins, Me.mnuTestsMoulds, Me.mnuTestsHydroCorrec})
        Me.mnuTests.Enabled = False
        Me.mnuTests.Name = "mnuTests"
        Me.mnuTests.Size = New System.Drawing.Size(64, 20)
        Me.mnuTests.Text = "So&il Tests"
        '
        'mnuTestsReg1
        '
        Me.mnuTestsReg1.Image = My.Resources.Resources.Microscope
        Me.mnuTestsReg1.Name = "mnuTestsReg1"
        Me.mnuTestsReg1.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsReg1.Text = "&Register Samples"
        '
        'mnuTestsReg2
        '
        Me.mnuTestsReg2.Name = "mnuTestsReg2"
        Me.mnuTestsReg2.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsReg2.Text = "Register Samples"
        Me.mnuTestsReg2.Visible = False
        '
        'mnuTestsReg3
        '
        Me.mnuTestsReg3.Name = "mnuTestsReg3"
        Me.mnuTestsReg3.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsReg3.Text = "Register Samples"
        Me.mnuTestsReg3.Visible = False
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(188, 6)
        '
        'mnuTestsSieveAnalysis
        '
        Me.mnuTestsSieveAnalysis.Name = "mnuTestsSieveAnalysis"
        Me.mnuTestsSieveAnalysis.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsSieveAnalysis.Text = "&Sieve Analysis"
        '
        'mnuTestsMechAnalysis
        '
        Me.mnuTestsMechAnalysis.Name = "mnuTestsMechAnalysis"
        Me.mnuTestsMechAnalysis.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsMechAnalysis.Text = "&Mechanical Analysis"
        '
        'mnuTestsHydroAnalysis
        '
        Me.mnuTestsHydroAnalysis.Name = "mnuTestsHydroAnalysis"
        Me.mnuTestsHydroAnalysis.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsHydroAnalysis.Text = "&Hydrometer Analysis"
        '
        'mnuTestsAtterberg
        '
        Me.mnuTestsAtterberg.Name = "mnuTestsAtterberg"
        Me.mnuTestsAtterberg.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsAtterberg.Text = "&Atterberg Limits"
        '
        'mnuTestsMod
        '
        Me.mnuTestsMod.Name = "mnuTestsMod"
        Me.mnuTestsMod.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsMod.Text = "Maximum &Dry Density"
        '
        'mnuTestsCBR
        '
        Me.mnuTestsCBR.Name = "mnuTestsCBR"
        Me.mnuTestsCBR.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsCBR.Text = "&CBR"
        '
        'mnuTestsUCS
        '
        Me.mnuTestsUCS.Name = "mnuTestsUCS"
        Me.mnuTestsUCS.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsUCS.Text = "&UCS && ITS"
        '
        'mnuDCP
        '
        Me.mnuDCP.Name = "mnuDCP"
        Me.mnuDCP.Size = New System.Drawing.Size(191, 22)
        Me.mnuDCP.Text = "DC&P"
        '
        'mnuTestsFieldData
        '
        Me.mnuTestsFieldData.Name = "mnuTestsFieldData"
        Me.mnuTestsFieldData.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsFieldData.Text = "&Field Data"
        Me.mnuTestsFieldData.ToolTipText = "Input Field Density Test Data"
        '
        'mnuTestsFieldDiagram
        '
        Me.mnuTestsFieldDiagram.Name = "mnuTestsFieldDiagram"
        Me.mnuTestsFieldDiagram.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsFieldDiagram.Text = "Field Diagram"
        Me.mnuTestsFieldDiagram.ToolTipText = "Diagram for Field Tests (one per Job)"
        '
        'mnuTestsGeneric
        '
        Me.mnuTestsGeneric.Name = "mnuTestsGeneric"
        Me.mnuTestsGeneric.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsGeneric.Text = "&Generic Tests"
        '
        'mnuTestsClassify0
        '
        Me.mnuTestsClassify0.Name = "mnuTestsClassify0"
        Me.mnuTestsClassify0.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsClassify0.Text = "Classifications (simpler)"
        '
        'mnuTestsClassify
        '
        Me.mnuTestsClassify.Name = "mnuTestsClassify"
        Me.mnuTestsClassify.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsClassify.Text = "Classifications (rigorous)"
        '
        'mnuTestsSeparator1
        '
        Me.mnuTestsSeparator1.Name = "mnuTestsSeparator1"
        Me.mnuTestsSeparator1.Size = New System.Drawing.Size(188, 6)
        '
        'mnuTestsSearch
        '
        Me.mnuTestsSearch.Image = My.Resources.Resources.BINOCULR
        Me.mnuTestsSearch.Name = "mnuTestsSearch"
        Me.mnuTestsSearch.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsSearch.Text = "Search Sample Register"
        '
        'mnuTestsSeparator2
        '
        Me.mnuTestsSeparator2.Name = "mnuTestsSeparator2"
        Me.mnuTestsSeparator2.Size = New System.Drawing.Size(188, 6)
        '
        'mnuTestsTins
        '
        Me.mnuTestsTins.Name = "mnuTestsTins"
        Me.mnuTestsTins.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsTins.Text = "Lookup &Tins"
        '
        'mnuTestsMoulds
        '
        Me.mnuTestsMoulds.Name = "mnuTestsMoulds"
        Me.mnuTestsMoulds.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsMoulds.Text = "&Lookup Moulds"
        '
        'mnuTestsHydroCorrec
        '
        Me.mnuTestsHydroCorrec.Name = "mnuTestsHydroCorrec"
        Me.mnuTestsHydroCorrec.Size = New System.Drawing.Size(191, 22)
        Me.mnuTestsHydroCorrec.Text = "H&ydrometer Corrections"
        '
        'mnuResult
        '
        Me.mnuResult.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuResultApprove, Me.mnuResultRejected, Me.mnuResultOutput, Me.mnuResultSeparator1, Me.mnuResultSummary, Me.mnuResultIndicRoad, Me.mnuResultIndicFound, Me.mnuResultIndicFoundExt, Me.mnuResultMDD, Me.mnuResultDCP, Me.mnuResultColumnar, Me.mnuResultColumnar2, Me.mnuResultFieldData, Me.mnuResultFieldDiag})
        Me.mnuResult.Enabled = False
        Me.mnuResult.Name = "mnuResult"
        Me.mnuResult.Size = New System.Drawing.Size(73, 20)
        Me.mnuResult.Text = "Soi&l Results"
        '
        'mnuResultApprove
        '
        Me.mnuResultApprove.Enabled = False
        Me.mnuResultApprove.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.mnuResultApprove.Image = My.Resources.Resources.CHECKMRK
        Me.mnuResultApprove.Name = "mnuResultApprove"
        Me.mnuResultApprove.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultApprove.Text = "&Approve Sample Results"
        '
        'mnuResultRejected
        '
        Me.mnuResultRejected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.mnuResultRejected.Image = CType(resources.GetObject("mnuResultRejected.Image"), System.Drawing.Image)
        Me.mnuResultRejected.Name = "mnuResultRejected"
        Me.mnuResultRejected.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultRejected.Text = "&View Rejected Jobs"
        '
        'mnuResultOutput
        '
        Me.mnuResultOutput.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.mnuResultOutput.Image = My.Resources.Resources.printer
        Me.mnuResultOutput.Name = "mnuResultOutput"
        Me.mnuResultOutput.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultOutput.Text = "View / &Print Sample Results"
        '
        'mnuResultSeparator1
        '
        Me.mnuResultSeparator1.Name = "mnuResultSeparator1"
        Me.mnuResultSeparator1.Size = New System.Drawing.Size(263, 6)
        '
        'mnuResultSummary
        '
        Me.mnuResultSummary.Image = My.Resources.Resources.acc_report
        Me.mnuResultSummary.Name = "mnuResultSummary"
        Me.mnuResultSummary.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultSummary.Text = "Soil Test Summary"
        '
        'mnuResultIndicRoad
        '
        Me.mnuResultIndicRoad.Image = My.Resources.Resources.acc_report
        Me.mnuResultIndicRoad.Name = "mnuResultIndicRoad"
        Me.mnuResultIndicRoad.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultIndicRoad.Text = "Road Indicator"
        '
        'mnuResultIndicFound
        '
        Me.mnuResultIndicFound.Image = My.Resources.Resources.acc_report
        Me.mnuResultIndicFound.Name = "mnuResultIndicFound"
        Me.mnuResultIndicFound.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultIndicFound.Text = "Foundation Indicator"
        '
        'mnuResultIndicFoundExt
        '
        Me.mnuResultIndicFoundExt.Image = My.Resources.Resources.acc_report
        Me.mnuResultIndicFoundExt.Name = "mnuResultIndicFoundExt"
        Me.mnuResultIndicFoundExt.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultIndicFoundExt.Text = "Foundation Indicator with MDD and CBR"
        '
        'mnuResultMDD
        '
        Me.mnuResultMDD.Image = My.Resources.Resources.acc_report
        Me.mnuResultMDD.Name = "mnuResultMDD"
        Me.mnuResultMDD.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultMDD.Text = "Maximum Dry Density"
        '
        'mnuResultDCP
        '
        Me.mnuResultDCP.Image = My.Resources.Resources.acc_report
        Me.mnuResultDCP.Name = "mnuResultDCP"
        Me.mnuResultDCP.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultDCP.Text = "Dynamic Cone Penetration"
        '
        'mnuResultColumnar
        '
        Me.mnuResultColumnar.Image = My.Resources.Resources.acc_report
        Me.mnuResultColumnar.Name = "mnuResultColumnar"
        Me.mnuResultColumnar.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultColumnar.Text = "Columnar Report"
        Me.mnuResultColumnar.ToolTipText = "Report up to 6 Samples in Columns"
        '
        'mnuResultColumnar2
        '
        Me.mnuResultColumnar2.Image = My.Resources.Resources.acc_report
        Me.mnuResultColumnar2.Name = "mnuResultColumnar2"
        Me.mnuResultColumnar2.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultColumnar2.Text = "Columnar Report (small)"
        '
        'mnuResultFieldData
        '
        Me.mnuResultFieldData.Enabled = False
        Me.mnuResultFieldData.Image = My.Resources.Resources.acc_report
        Me.mnuResultFieldData.Name = "mnuResultFieldData"
        Me.mnuResultFieldData.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultFieldData.Text = "Field Data"
        '
        'mnuResultFieldDiag
        '
        Me.mnuResultFieldDiag.Enabled = False
        Me.mnuResultFieldDiag.Image = My.Resources.Resources.acc_report
        Me.mnuResultFieldDiag.Name = "mnuResultFieldDiag"
        Me.mnuResultFieldDiag.Size = New System.Drawing.Size(266, 22)
        Me.mnuResultFieldDiag.Text = "Field Diagram"
        '
        'mnuAsphalt
        '
        Me.mnuAsphalt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAsphaltReg1, Me.mnuAsphaltReg2, Me.mnuAsphaltReg3, Me.ToolStripSeparator24, Me.mnuAsphaltBinder, Me.mnuAsphaltSieve, Me.mnuAsphaltTests, Me.mnuAsphaltGeneric, Me.ToolStripSeparator20, Me.mnuAsphaltSearch, Me.ToolStripSeparator21, Me.mnuAsphaltReport, Me.mnuAsphaltExceptions})
        Me.mnuAsphalt.Enabled = False
        Me.mnuAsphalt.Name = "mnuAsphalt"
        Me.mnuAsphalt.Size = New System.Drawing.Size(55, 20)
        Me.mnuAsphalt.Text = "&Asphalt"
        '
        'mnuAsphaltReg1
        '
        Me.mnuAsphaltReg1.Name = "mnuAsphaltReg1"
        Me.mnuAsphaltReg1.Size = New System.Drawing.Size(201, 22)
        Me.mnuAsphaltReg1.Text = "&Register Samples"
        '
        'mnuAsphaltReg2
        '
        Me.mnuAsphaltReg2.Name = "mnuAsphaltReg2"
        Me.mnuAsphaltReg2.Size = New System.Drawing.Size(201, 22)
        Me.mnuAsphaltReg2.Text = "Register"
        '
        'mnuAsphaltReg3
        '
        Me.mnuAsphaltReg3.Name = "mnuAsphaltReg3"
        Me.mnuAsphaltReg3.Size = New System.Drawing.Size(201, 22)
        Me.mnuAsphaltReg3.Text = "Register"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(198, 6)
        '
        'mnuAsphaltBinder
        '
        Me.mnuAsphaltBinder.Name = "mnuAsphaltBinder"
        Me.mnuAsphaltBinder.Size = New System.Drawing.Size(201, 22)
        Me.mnuAsphaltBinder.Text = "Enter &Binder Content"
        '
        'mnuAsphaltSieve
        '
        Me.mnuAsphaltSieve.Name = "mnuAsphaltSieve"
        Me.mnuAsphaltSieve.Size = New System.Drawing.Size(201, 22)
        Me.mnuAsphaltSieve.Text = "Enter &Sieve Analysis"
        '
        'mnuAsphaltTests
        '
        Me.mnuAsphaltTests.Name = "mnuAsphaltTests"
        Me.mnuAsphaltTests.Size = New System.Drawing.Size(201, 22)
        Me.mnuAsphaltTests.Text = "Enter Asphalt &Test Results"
        '
        'mnuAsphaltGeneric
        '
        Me.mnuAsphaltGeneric.Name = "mnuAsphaltGeneric"
        Me.mnuAsphaltGeneric.Size = New System.Drawing.Size(201, 22)
        Me.mnuAsphaltGeneric.Text = "Enter &Generic Results"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(198, 6)
        '
        'mnuAsphaltSearch
        '
        Me.mnuAsphaltSearch.Image = My.Resources.Resources.BINOCULR
        Me.mnuAsphaltSearch.Name = "mnuAsphaltSearch"
        Me.mnuAsphaltSearch.Size = New System.Drawing.Size(201, 22)
        Me.mnuAsphaltSearch.Text = "Search Sample Register"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(198, 6)
        '
        'mnuAsphaltReport
        '
        Me.mnuAsphaltReport.Name = "mnuAsphaltReport"
        Me.mnuAsphaltReport.Size = New System.Drawing.Size(201, 22)
        Me.mnuAsphaltReport.Text = "&Asphalt Report"
        '
        'mnuAsphaltExceptions
        '
        Me.mnuAsphaltExceptions.Name = "mnuAsphaltExceptions"
        Me.mnuAsphaltExceptions.Size = New System.Drawing.Size(201, 22)
        Me.mnuAsphaltExceptions.Text = "&Exceptions Report"
        '
        'mnuOther
        '
        Me.mnuOther.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOtherReg1, Me.mnuOtherReg2, Me.mnuOtherReg3, Me.ToolStripSeparator23, Me.mnuOtherGeneric, Me.ToolStripSeparator25, Me.mnuOtherSearch, Me.mnuOtherReport})
        Me.mnuOther.Enabled = False
        Me.mnuOther.Name = "mnuOther"
        Me.mnuOther.Size = New System.Drawing.Size(76, 20)
        Me.mnuOther.Text = "&Other Tests"
        '
        'mnuOtherReg1
        '
        Me.mnuOtherReg1.Name = "mnuOtherReg1"
        Me.mnuOtherReg1.Size = New System.Drawing.Size(187, 22)
        Me.mnuOtherReg1.Text = "&Register Samples"
        '
        'mnuOtherReg2
        '
        Me.mnuOtherReg2.Name = "mnuOtherReg2"
        Me.mnuOtherReg2.Size = New System.Drawing.Size(187, 22)
        Me.mnuOtherReg2.Text = "Register Samples"
        Me.mnuOtherReg2.Visible = False
        '
        'mnuOtherReg3
        '
        Me.mnuOtherReg3.Name = "mnuOtherReg3"
        Me.mnuOtherReg3.Size = New System.Drawing.Size(187, 22)
        Me.mnuOtherReg3.Text = "Register Samples"
        Me.mnuOtherReg3.Visible = False
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(184, 6)
        '
        'mnuOtherGeneric
        '
        Me.mnuOtherGeneric.Name = "mnuOtherGeneric"
        Me.mnuOtherGeneric.Size = New System.Drawing.Size(187, 22)
        Me.mnuOtherGeneric.Text = "Enter &Generic Results"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(184, 6)
        '
        'mnuOtherSearch
        '
        Me.mnuOtherSearch.Image = My.Resources.Resources.BINOCULR
        Me.mnuOtherSearch.Name = "mnuOtherSearch"
        Me.mnuOtherSearch.Size = New System.Drawing.Size(187, 22)
        Me.mnuOtherSearch.Text = "Search Sample Register"
        '
        'mnuOtherReport
        '
        Me.mnuOtherReport.Name = "mnuOtherReport"
        Me.mnuOtherReport.Size = New System.Drawing.Size(187, 22)
        Me.mnuOtherReport.Text = "Columnar Report"
        '
        'mnuSetup
        '
        Me.mnuSetup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSetupCompany, Me.mnuSetupUsers, Me.mnuSetupRefs, Me.mnuSetupHolidays, Me.mnuSetupSeparator2, Me.mnuSetupPrice, Me.mnuSetupClients, Me.mnuSetupProjects, Me.mnuSetupPricing, Me.mnuSetupSeparator1, Me.mnuSetupTestComponents, Me.mnuSetupGenericTests, Me.ToolStripSeparator14, Me.mnuSetupSecurity, Me.mnuSetupLicense})
        Me.mnuSetup.Enabled = False
        Me.mnuSetup.Name = "mnuSetup"
        Me.mnuSetup.Size = New System.Drawing.Size(47, 20)
        Me.mnuSetup.Text = "&Setup"
        '
        'mnuSetupCompany
        '
        Me.mnuSetupCompany.Image = CType(resources.GetObject("mnuSetupCompany.Image"), System.Drawing.Image)
        Me.mnuSetupCompany.Name = "mnuSetupCompany"
        Me.mnuSetupCompany.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupCompany.Text = "C&ompany"
        '
        'mnuSetupUsers
        '
        Me.mnuSetupUsers.Image = My.Resources.Resources.people2
        Me.mnuSetupUsers.Name = "mnuSetupUsers"
        Me.mnuSetupUsers.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupUsers.Text = "&Users"
        '
        'mnuSetupRefs
        '
        Me.mnuSetupRefs.Image = My.Resources.Resources.Books
        Me.mnuSetupRefs.Name = "mnuSetupRefs"
        Me.mnuSetupRefs.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupRefs.Text = "Reference Numbers"
        '
        'mnuSetupHolidays
        '
        Me.mnuSetupHolidays.Image = CType(resources.GetObject("mnuSetupHolidays.Image"), System.Drawing.Image)
        Me.mnuSetupHolidays.Name = "mnuSetupHolidays"
        Me.mnuSetupHolidays.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupHolidays.Text = "&Holidays"
        '
        'mnuSetupSeparator2
        '
        Me.mnuSetupSeparator2.Name = "mnuSetupSeparator2"
        Me.mnuSetupSeparator2.Size = New System.Drawing.Size(166, 6)
        '
        'mnuSetupPrice
        '
        Me.mnuSetupPrice.Image = CType(resources.GetObject("mnuSetupPrice.Image"), System.Drawing.Image)
        Me.mnuSetupPrice.Name = "mnuSetupPrice"
        Me.mnuSetupPrice.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupPrice.Text = "&Price List"
        '
        'mnuSetupClients
        '
        Me.mnuSetupClients.Image = My.Resources.Resources.Benefactor
        Me.mnuSetupClients.Name = "mnuSetupClients"
        Me.mnuSetupClients.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupClients.Text = "&Clients"
        '
        'mnuSetupProjects
        '
        Me.mnuSetupProjects.Image = CType(resources.GetObject("mnuSetupProjects.Image"), System.Drawing.Image)
        Me.mnuSetupProjects.Name = "mnuSetupProjects"
        Me.mnuSetupProjects.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupProjects.Text = "&Projects (Sites)"
        '
        'mnuSetupPricing
        '
        Me.mnuSetupPricing.Image = My.Resources.Resources.Calc
        Me.mnuSetupPricing.Name = "mnuSetupPricing"
        Me.mnuSetupPricing.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupPricing.Text = "&Project Pricing"
        '
        'mnuSetupSeparator1
        '
        Me.mnuSetupSeparator1.Name = "mnuSetupSeparator1"
        Me.mnuSetupSeparator1.Size = New System.Drawing.Size(166, 6)
        '
        'mnuSetupTestComponents
        '
        Me.mnuSetupTestComponents.Name = "mnuSetupTestComponents"
        Me.mnuSetupTestComponents.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupTestComponents.Text = "&Test Components"
        '
        'mnuSetupGenericTests
        '
        Me.mnuSetupGenericTests.Name = "mnuSetupGenericTests"
        Me.mnuSetupGenericTests.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupGenericTests.Text = "&Generic Tests"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(166, 6)
        '
        'mnuSetupSecurity
        '
        Me.mnuSetupSecurity.Image = My.Resources.Resources.Keys
        Me.mnuSetupSecurity.Name = "mnuSetupSecurity"
        Me.mnuSetupSecurity.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupSecurity.Text = "&Security"
        '
        'mnuSetupLicense
        '
        Me.mnuSetupLicense.Image = My.Resources.Resources.SETUP1
        Me.mnuSetupLicense.Name = "mnuSetupLicense"
        Me.mnuSetupLicense.Size = New System.Drawing.Size(169, 22)
        Me.mnuSetupLicense.Text = "&Licensing"
        Me.mnuSetupLicense.ToolTipText = "Set up licensing of each PC"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuToolsInvoicing, Me.mnuToolsInvPrinter, Me.mnuToolsInvPrinterNone, Me.ToolStripSeparator17, Me.mnuToolsLabelsSoilView, Me.mnuToolsLabelPrinter, Me.mnuToolsLabelPrinterNone, Me.mnuToolsLabelNrCopies, Me.ToolStripSeparator26, Me.mnuToolsSpellCheck, Me.mnuToolsSpellAuto, Me.mnuToolsDictionary, Me.mnuToolsOptions, Me.mnuToolsCompactRepair})
        Me.mnuTools.Enabled = False
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(44, 20)
        Me.mnuTools.Text = "&Tools"
        '
        'mnuToolsInvoicing
        '
        Me.mnuToolsInvoicing.Image = My.Resources.Resources.bill
        Me.mnuToolsInvoicing.Name = "mnuToolsInvoicing"
        Me.mnuToolsInvoicing.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsInvoicing.Text = "&Invoicing..."
        '
        'mnuToolsInvPrinter
        '
        Me.mnuToolsInvPrinter.Image = CType(resources.GetObject("mnuToolsInvPrinter.Image"), System.Drawing.Image)
        Me.mnuToolsInvPrinter.Name = "mnuToolsInvPrinter"
        Me.mnuToolsInvPrinter.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsInvPrinter.Text = "Set Invoice &Printer"
        '
        'mnuToolsInvPrinterNone
        '
        Me.mnuToolsInvPrinterNone.Name = "mnuToolsInvPrinterNone"
        Me.mnuToolsInvPrinterNone.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsInvPrinterNone.Text = "&No Invoice Printing"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(217, 6)
        '
        'mnuToolsLabelsSoilView
        '
        Me.mnuToolsLabelsSoilView.Name = "mnuToolsLabelsSoilView"
        Me.mnuToolsLabelsSoilView.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsLabelsSoilView.Text = "View Sample &Labels..."
        '
        'mnuToolsLabelPrinter
        '
        Me.mnuToolsLabelPrinter.Image = CType(resources.GetObject("mnuToolsLabelPrinter.Image"), System.Drawing.Image)
        Me.mnuToolsLabelPrinter.Name = "mnuToolsLabelPrinter"
        Me.mnuToolsLabelPrinter.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsLabelPrinter.Text = "&Set Label Printer"
        '
        'mnuToolsLabelPrinterNone
        '
        Me.mnuToolsLabelPrinterNone.Name = "mnuToolsLabelPrinterNone"
        Me.mnuToolsLabelPrinterNone.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsLabelPrinterNone.Text = "N&o Label Printing"
        '
        'mnuToolsLabelNrCopies
        '
        Me.mnuToolsLabelNrCopies.Name = "mnuToolsLabelNrCopies"
        Me.mnuToolsLabelNrCopies.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsLabelNrCopies.Text = "Number of Copies..."
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(217, 6)
        '
        'mnuToolsSpellCheck
        '
        Me.mnuToolsSpellCheck.Name = "mnuToolsSpellCheck"
        Me.mnuToolsSpellCheck.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsSpellCheck.Text = "&Check Spelling Now"
        '
        'mnuToolsSpellAuto
        '
        Me.mnuToolsSpellAuto.Checked = True
        Me.mnuToolsSpellAuto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuToolsSpellAuto.Name = "mnuToolsSpellAuto"
        Me.mnuToolsSpellAuto.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsSpellAuto.Text = "&Automatically Check Spelling"
        '
        'mnuToolsDictionary
        '
        Me.mnuToolsDictionary.Name = "mnuToolsDictionary"
        Me.mnuToolsDictionary.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsDictionary.Text = "Edit &Dictionary"
        '
        'mnuToolsOptions
        '
        Me.mnuToolsOptions.Image = My.Resources.Resources.ISAPI_1
        Me.mnuToolsOptions.Name = "mnuToolsOptions"
        Me.mnuToolsOptions.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsOptions.Text = "&Options"
        Me.mnuToolsOptions.Visible = False
        '
        'mnuToolsCompactRepair
        '
        Me.mnuToolsCompactRepair.Name = "mnuToolsCompactRepair"
        Me.mnuToolsCompactRepair.Size = New System.Drawing.Size(220, 22)
        Me.mnuToolsCompactRepair.Text = "Compact and &Repair Database"
        '
        'mnuWind
        '
        Me.mnuWind.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWindNew, Me.mnuWindCascade, Me.mnuWindTileVertical, Me.mnuWindTileHorizontal, Me.mnuWindCloseAll, Me.mnuWindArrange})
        Me.mnuWind.Name = "mnuWind"
        Me.mnuWind.Size = New System.Drawing.Size(62, 20)
        Me.mnuWind.Text = "&Windows"
        '
        'mnuWindNew
        '
        Me.mnuWindNew.Image = CType(resources.GetObject("mnuWindNew.Image"), System.Drawing.Image)
        Me.mnuWindNew.Name = "mnuWindNew"
        Me.mnuWindNew.Size = New System.Drawing.Size(142, 22)
        Me.mnuWindNew.Text = "&New Window"
        Me.mnuWindNew.Visible = False
        '
        'mnuWindCascade
        '
        Me.mnuWindCascade.Image = CType(resources.GetObject("mnuWindCascade.Image"), System.Drawing.Image)
        Me.mnuWindCascade.Name = "mnuWindCascade"
        Me.mnuWindCascade.Size = New System.Drawing.Size(142, 22)
        Me.mnuWindCascade.Text = "&Cascade"
        '
        'mnuWindTileVertical
        '
        Me.mnuWindTileVertical.Image = CType(resources.GetObject("mnuWindTileVertical.Image"), System.Drawing.Image)
        Me.mnuWindTileVertical.Name = "mnuWindTileVertical"
        Me.mnuWindTileVertical.Size = New System.Drawing.Size(142, 22)
        Me.mnuWindTileVertical.Text = "Tile &Vertical"
        '
        'mnuWindTileHorizontal
        '
        Me.mnuWindTileHorizontal.Image = CType(resources.GetObject("mnuWindTileHorizontal.Image"), System.Drawing.Image)
        Me.mnuWindTileHorizontal.Name = "mnuWindTileHorizontal"
        Me.mnuWindTileHorizontal.Size = New System.Drawing.Size(142, 22)
        Me.mnuWindTileHorizontal.Text = "Tile &Horizontal"
        '
        'mnuWindCloseAll
        '
        Me.mnuWindCloseAll.Image = CType(resources.GetObject("mnuWindCloseAll.Image"), System.Drawing.Image)
        Me.mnuWindCloseAll.Name = "mnuWindCloseAll"
        Me.mnuWindCloseAll.Size = New System.Drawing.Size(142, 22)
        Me.mnuWindCloseAll.Text = "C&lose All"
        '
        'mnuWindArrange
        '
        Me.mnuWindArrange.Image = CType(resources.GetObject("mnuWindArrange.Image"), System.Drawing.Image)
        Me.mnuWindArrange.Name = "mnuWindArrange"
        Me.mnuWindArrange.Size = New System.Drawing.Size(142, 22)
        Me.mnuWindArrange.Text = "&Arrange Icons"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpContents, Me.mnuHelpIndex, Me.mnuHelpWhatsNew, Me.ToolStripSeparator8, Me.mnuHelpAbout, Me.mnuHelpMore, Me.ToolStripSeparator15, Me.mnuHelpDebug, Me.mnuHelpLogView, Me.mnuHelpLogLimit, Me.mnuHelpUpdt, Me.mnuHelpWhosOn, Me.mnuHelpEmailBug})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpContents
        '
        Me.mnuHelpContents.Image = CType(resources.GetObject("mnuHelpContents.Image"), System.Drawing.Image)
        Me.mnuHelpContents.Name = "mnuHelpContents"
        Me.mnuHelpContents.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.mnuHelpContents.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpContents.Text = "&Contents"
        '
        'mnuHelpIndex
        '
        Me.mnuHelpIndex.Image = CType(resources.GetObject("mnuHelpIndex.Image"), System.Drawing.Image)
        Me.mnuHelpIndex.Name = "mnuHelpIndex"
        Me.mnuHelpIndex.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.mnuHelpIndex.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpIndex.Text = "Help Index"
        '
        'mnuHelpWhatsNew
        '
        Me.mnuHelpWhatsNew.Image = CType(resources.GetObject("mnuHelpWhatsNew.Image"), System.Drawing.Image)
        Me.mnuHelpWhatsNew.Name = "mnuHelpWhatsNew"
        Me.mnuHelpWhatsNew.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpWhatsNew.Text = "What's New?"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(172, 6)
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Image = My.Resources.Resources.POINTER
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpAbout.Text = "&About Labbie ..."
        '
        'mnuHelpMore
        '
        Me.mnuHelpMore.Image = CType(resources.GetObject("mnuHelpMore.Image"), System.Drawing.Image)
        Me.mnuHelpMore.Name = "mnuHelpMore"
        Me.mnuHelpMore.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpMore.Text = "More about..."
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(172, 6)
        '
        'mnuHelpDebug
        '
        Me.mnuHelpDebug.Image = My.Resources.Resources.CHECKMRK
        Me.mnuHelpDebug.Name = "mnuHelpDebug"
        Me.mnuHelpDebug.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpDebug.Text = "Debug"
        '
        'mnuHelpLogView
        '
        Me.mnuHelpLogView.Image = My.Resources.Resources.NOTE13
        Me.mnuHelpLogView.Name = "mnuHelpLogView"
        Me.mnuHelpLogView.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpLogView.Text = "View Log File..."
        '
        'mnuHelpLogLimit
        '
        Me.mnuHelpLogLimit.Name = "mnuHelpLogLimit"
        Me.mnuHelpLogLimit.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpLogLimit.Text = "Limit Log File..."
        '
        'mnuHelpUpdt
        '
        Me.mnuHelpUpdt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpUpdt0Now, Me.mnuHelpUpdt1EveryTime, Me.mnuHelpUpdt2Daily, Me.mnuHelpUpdt3Weekly, Me.mnuHelpUpdt4Never})
        Me.mnuHelpUpdt.Image = My.Resources.Resources.SETUP1
        Me.mnuHelpUpdt.Name = "mnuHelpUpdt"
        Me.mnuHelpUpdt.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpUpdt.Text = "Check for Updates"
        '
        'mnuHelpUpdt0Now
        '
        Me.mnuHelpUpdt0Now.Name = "mnuHelpUpdt0Now"
        Me.mnuHelpUpdt0Now.Size = New System.Drawing.Size(164, 22)
        Me.mnuHelpUpdt0Now.Text = "Now!"
        '
        'mnuHelpUpdt1EveryTime
        '
        Me.mnuHelpUpdt1EveryTime.Name = "mnuHelpUpdt1EveryTime"
        Me.mnuHelpUpdt1EveryTime.Size = New System.Drawing.Size(164, 22)
        Me.mnuHelpUpdt1EveryTime.Text = "Every time I run"
        '
        'mnuHelpUpdt2Daily
        '
        Me.mnuHelpUpdt2Daily.Name = "mnuHelpUpdt2Daily"
        Me.mnuHelpUpdt2Daily.Size = New System.Drawing.Size(164, 22)
        Me.mnuHelpUpdt2Daily.Text = "Daily when I run"
        '
        'mnuHelpUpdt3Weekly
        '
        Me.mnuHelpUpdt3Weekly.Name = "mnuHelpUpdt3Weekly"
        Me.mnuHelpUpdt3Weekly.Size = New System.Drawing.Size(164, 22)
        Me.mnuHelpUpdt3Weekly.Text = "Weekly when I run"
        '
        'mnuHelpUpdt4Never
        '
        Me.mnuHelpUpdt4Never.Name = "mnuHelpUpdt4Never"
        Me.mnuHelpUpdt4Never.Size = New System.Drawing.Size(164, 22)
        Me.mnuHelpUpdt4Never.Text = "Never"
        '
        'mnuHelpWhosOn
        '
        Me.mnuHelpWhosOn.Image = CType(resources.GetObject("mnuHelpWhosOn.Image"), System.Drawing.Image)
        Me.mnuHelpWhosOn.Name = "mnuHelpWhosOn"
        Me.mnuHelpWhosOn.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpWhosOn.Text = "Who's Logged On?"
        '
        'mnuHelpEmailBug
        '
        Me.mnuHelpEmailBug.Name = "mnuHelpEmailBug"
        Me.mnuHelpEmailBug.Size = New System.Drawing.Size(175, 22)
        Me.mnuHelpEmailBug.Text = "&e-mail Bug Report"
        '
        'ToolStrip
        '
        Me.HelpProvider1.SetHelpKeyword(Me.ToolStrip, "Toolbar")
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbPreview, Me.tsbPrintButton, Me.tsbFaxButton, Me.tsbEmailButton, Me.ToolStripSeparator2, Me.tsbSearch, Me.tssepSeparator1, Me.tsbMoveBack, Me.tsbMoveNext, Me.tssepSeparator2, Me.tslblReason, Me.tstxtReason, Me.tsbReason, Me.MsgToolStripLabel, Me.tslblPosition, Me.tssepSeparator3, Me.tslblTellTale, Me.tsbInvoiceNow, Me.tsbHelp})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.HelpProvider1.SetShowHelp(Me.ToolStrip, True)
        Me.ToolStrip.Size = New System.Drawing.Size(736, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'tsbPreview
        '
        Me.tsbPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPreview.Image = CType(resources.GetObject("tsbPreview.Image"), System.Drawing.Image)
        Me.tsbPreview.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsbPreview.Name = "tsbPreview"
        Me.tsbPreview.Size = New System.Drawing.Size(23, 22)
        Me.tsbPreview.Text = "Preview"
        Me.tsbPreview.ToolTipText = "Print Preview"
        '
        'tsbPrintButton
        '
        Me.tsbPrintButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPrintButton.Image = CType(resources.GetObject("tsbPrintButton.Image"), System.Drawing.Image)
        Me.tsbPrintButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsbPrintButton.Name = "tsbPrintButton"
        Me.tsbPrintButton.Size = New System.Drawing.Size(23, 22)
        Me.tsbPrintButton.Text = "Print"
        Me.tsbPrintButton.ToolTipText = "Print Dialog"
        '
        'tsbFaxButton
        '
        Me.tsbFaxButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbFaxButton.Image = CType(resources.GetObject("tsbFaxButton.Image"), System.Drawing.Image)
        Me.tsbFaxButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbFaxButton.Name = "tsbFaxButton"
        Me.tsbFaxButton.Size = New System.Drawing.Size(23, 22)
        Me.tsbFaxButton.Text = "Fax"
        Me.tsbFaxButton.ToolTipText = "Send by Fax"
        '
        'tsbEmailButton
        '
        Me.tsbEmailButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbEmailButton.Image = CType(resources.GetObject("tsbEmailButton.Image"), System.Drawing.Image)
        Me.tsbEmailButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEmailButton.Name = "tsbEmailButton"
        Me.tsbEmailButton.Size = New System.Drawing.Size(23, 22)
        Me.tsbEmailButton.Text = "e-mail"
        Me.tsbEmailButton.ToolTipText = "Send by e-mail"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbSearch
        '
        Me.tsbSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSearch.Image = CType(resources.GetObject("tsbSearch.Image"), System.Drawing.Image)
        Me.tsbSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSearch.Name = "tsbSearch"
        Me.tsbSearch.Size = New System.Drawing.Size(23, 22)
        Me.tsbSearch.Text = "Search"
        Me.tsbSearch.ToolTipText = "Search by Criteria"
        '
        'tssepSeparator1
        '
        Me.tssepSeparator1.Name = "tssepSeparator1"
        Me.tssepSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbMoveBack
        '
        Me.tsbMoveBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbMoveBack.Image = CType(resources.GetObject("tsbMoveBack.Image"), System.Drawing.Image)
        Me.tsbMoveBack.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbMoveBack.Name = "tsbMoveBack"
        Me.tsbMoveBack.Size = New System.Drawing.Size(23, 22)
        Me.tsbMoveBack.Text = "Back"
        Me.tsbMoveBack.ToolTipText = "Show Previous Report (Shift=by 5, Ctrl=20, Shift+Ctrl=100, Alt=First)"
        '
        'tsbMoveNext
        '
        Me.tsbMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbMoveNext.Image = CType(resources.GetObject("tsbMoveNext.Image"), System.Drawing.Image)
        Me.tsbMoveNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbMoveNext.Name = "tsbMoveNext"
        Me.tsbMoveNext.Size = New System.Drawing.Size(23, 22)
        Me.tsbMoveNext.Text = "Next"
        Me.tsbMoveNext.ToolTipText = "Show Next Report  (Shift=Jump 5, Ctrl=20, Shift+Ctrl=100, Alt=Last)"
        '
        'tssepSeparator2
        '
        Me.tssepSeparator2.Name = "tssepSeparator2"
        Me.tssepSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tslblReason
        '
        Me.tslblReason.Name = "tslblReason"
        Me.tslblReason.Size = New System.Drawing.Size(50, 22)
        Me.tslblReason.Text = "Reason: "
        Me.tslblReason.Visible = False
        '
        'tstxtReason
        '
        Me.tstxtReason.Name = "tstxtReason"
        Me.tstxtReason.Size = New System.Drawing.Size(100, 25)
        Me.tstxtReason.Visible = False
        '
        'tsbReason
        '
        Me.tsbReason.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbReason.Image = CType(resources.GetObject("tsbReason.Image"), System.Drawing.Image)
        Me.tsbReason.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbReason.Name = "tsbReason"
        Me.tsbReason.Size = New System.Drawing.Size(23, 22)
        Me.tsbReason.Text = "Reason"
        Me.tsbReason.ToolTipText = "Add Reason for Rejection"
        '
        'MsgToolStripLabel
        '
        Me.MsgToolStripLabel.Name = "MsgToolStripLabel"
        Me.MsgToolStripLabel.Size = New System.Drawing.Size(0, 22)
        '
        'tslblPosition
        '
        Me.tslblPosition.Name = "tslblPosition"
        Me.tslblPosition.Size = New System.Drawing.Size(10, 22)
        Me.tslblPosition.Text = " "
        '
        'tssepSeparator3
        '
        Me.tssepSeparator3.Name = "tssepSeparator3"
        Me.tssepSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tslblTellTale
        '
        Me.tslblTellTale.Name = "tslblTellTale"
        Me.tslblTellTale.Size = New System.Drawing.Size(10, 22)
        Me.tslblTellTale.Text = " "
        '
        'tsbInvoiceNow
        '
        Me.tsbInvoiceNow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbInvoiceNow.Image = My.Resources.Resources.bill
        Me.tsbInvoiceNow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbInvoiceNow.Name = "tsbInvoiceNow"
        Me.tsbInvoiceNow.Size = New System.Drawing.Size(23, 22)
        Me.tsbInvoiceNow.Text = "Invoice Now"
        Me.tsbInvoiceNow.ToolTipText = "Print and Export All Invoices Now!"
        '
        'tsbHelp
        '
        Me.tsbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbHelp.Image = CType(resources.GetObject("tsbHelp.Image"), System.Drawing.Image)
        Me.tsbHelp.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsbHelp.Name = "tsbHelp"
        Me.tsbHelp.Size = New System.Drawing.Size(23, 22)
        Me.tsbHelp.Text = "Help"
        Me.tsbHelp.ToolTipText = "Display Help File"
        '
        'StatusBar1
        '
        Me.StatusBar1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusBar1.Location = New System.Drawing.Point(0, 403)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.ShowItemToolTips = True
        Me.StatusBar1.Size = New System.Drawing.Size(736, 22)
        Me.StatusBar1.TabIndex = 7
        Me.StatusBar1.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(721, 17)
        Me.ToolStripStatusLabel.Spring = True
        Me.ToolStripStatusLabel.Text = "Status"
        Me.ToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel.ToolTipText = "Current Status"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(0, 17)
        Me.ToolStripStatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolTip
        '
        Me.ToolTip.StripAmpersands = True
        Me.ToolTip.UseFading = False
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Work\BrisaRia\Labbie1\Labbie.chm"
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MDImain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        ' Not AutoSize: Mono lays the MDI client area of an AutoSize form out at 1 x 1, hiding every child.
        Me.AutoSize = False
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(736, 425)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusBar1)
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDImain"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Labbie"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusBar1.ResumeLayout(False)
        Me.StatusBar1.PerformLayout()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
