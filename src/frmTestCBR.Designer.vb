Partial Class frmTestCBR
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestCBR))
        Me.SampleIXLabel = New System.Windows.Forms.Label
        Me.CBRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.CBRTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CBRTableAdapter
        Me.SamplesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SamplesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.txtSampleIX = New System.Windows.Forms.TextBox
        Me.cboTester = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.dtpDateTested = New System.Windows.Forms.DateTimePicker
        Me.lblDate = New System.Windows.Forms.Label
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.BindNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavSaveItem = New System.Windows.Forms.ToolStripButton
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.tabControl = New System.Windows.Forms.TabControl
        Me.tabPage1 = New System.Windows.Forms.TabPage
        Me.txtpH = New System.Windows.Forms.TextBox
        Me.pHLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboTin2 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.cboTin1 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtMC2 = New System.Windows.Forms.TextBox
        Me.txtMassTin2 = New System.Windows.Forms.TextBox
        Me.txtMassTinDry2 = New System.Windows.Forms.TextBox
        Me.txtMassTinWet2 = New System.Windows.Forms.TextBox
        Me.txtMC1 = New System.Windows.Forms.TextBox
        Me.txtAMC = New System.Windows.Forms.TextBox
        Me.txtTinNo2 = New System.Windows.Forms.TextBox
        Me.txtMassTinDry1 = New System.Windows.Forms.TextBox
        Me.txtTinNo1 = New System.Windows.Forms.TextBox
        Me.txtMassTin1 = New System.Windows.Forms.TextBox
        Me.txtMassTinWet1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tabPage2 = New System.Windows.Forms.TabPage
        Me.lblDensWarn = New System.Windows.Forms.Label
        Me.lblPercComp90 = New System.Windows.Forms.Label
        Me.lblPercComp95 = New System.Windows.Forms.Label
        Me.lblPercComp100 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.lblSwellWarn = New System.Windows.Forms.Label
        Me.lblCompWarn = New System.Windows.Forms.Label
        Me.cmdCalcComp = New System.Windows.Forms.Button
        Me.cmdPasteDataComp = New System.Windows.Forms.Button
        Me.txtMDD = New System.Windows.Forms.TextBox
        Me.txtOMC = New System.Windows.Forms.TextBox
        Me.cmdLinkMod = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.cboMouldNo3 = New System.Windows.Forms.ComboBox
        Me.cboMouldNo2 = New System.Windows.Forms.ComboBox
        Me.cboMouldNo1 = New System.Windows.Forms.ComboBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.txtDryDens3 = New System.Windows.Forms.TextBox
        Me.txtWetDens3 = New System.Windows.Forms.TextBox
        Me.txtMouldVol3 = New System.Windows.Forms.TextBox
        Me.txtDryDens2 = New System.Windows.Forms.TextBox
        Me.txtMouldVol2 = New System.Windows.Forms.TextBox
        Me.txtWetDens2 = New System.Windows.Forms.TextBox
        Me.txtPercComp3 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtPercComp1 = New System.Windows.Forms.TextBox
        Me.txtPercSwell3 = New System.Windows.Forms.TextBox
        Me.txtPercSwell2 = New System.Windows.Forms.TextBox
        Me.txtPercSwell1 = New System.Windows.Forms.TextBox
        Me.txtFinalSwell2 = New System.Windows.Forms.TextBox
        Me.txtPercComp2 = New System.Windows.Forms.TextBox
        Me.txtStartSwell1 = New System.Windows.Forms.TextBox
        Me.txtStartSwell2 = New System.Windows.Forms.TextBox
        Me.txtStartSwell3 = New System.Windows.Forms.TextBox
        Me.txtFinalSwell3 = New System.Windows.Forms.TextBox
        Me.txtMould1 = New System.Windows.Forms.TextBox
        Me.txtMassMouldWet1 = New System.Windows.Forms.TextBox
        Me.txtMassMould1 = New System.Windows.Forms.TextBox
        Me.txtMassWet1 = New System.Windows.Forms.TextBox
        Me.txtMassMouldWet2 = New System.Windows.Forms.TextBox
        Me.txtWetDens1 = New System.Windows.Forms.TextBox
        Me.txtDryDens1 = New System.Windows.Forms.TextBox
        Me.txtFinalSwell1 = New System.Windows.Forms.TextBox
        Me.txtMassMould2 = New System.Windows.Forms.TextBox
        Me.txtMassMouldWet3 = New System.Windows.Forms.TextBox
        Me.txtMassWet2 = New System.Windows.Forms.TextBox
        Me.txtMassMould3 = New System.Windows.Forms.TextBox
        Me.txtMouldVol1 = New System.Windows.Forms.TextBox
        Me.txtMould2 = New System.Windows.Forms.TextBox
        Me.txtMould3 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtMassWet3 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tabPage3 = New System.Windows.Forms.TabPage
        Me.cmdRefreshPene = New System.Windows.Forms.Button
        Me.cmdPasteDataPene = New System.Windows.Forms.Button
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.txtPenProc952 = New System.Windows.Forms.TextBox
        Me.txtPenMod952 = New System.Windows.Forms.TextBox
        Me.txtPenNRB952 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtPenProc889 = New System.Windows.Forms.TextBox
        Me.txtPenProc825 = New System.Windows.Forms.TextBox
        Me.txtPenNRB889 = New System.Windows.Forms.TextBox
        Me.txtPenNRB825 = New System.Windows.Forms.TextBox
        Me.txtPenMod508 = New System.Windows.Forms.TextBox
        Me.txtPenMod571 = New System.Windows.Forms.TextBox
        Me.txtPenMod635 = New System.Windows.Forms.TextBox
        Me.txtPenMod698 = New System.Windows.Forms.TextBox
        Me.txtPenNRB571 = New System.Windows.Forms.TextBox
        Me.txtPenMod825 = New System.Windows.Forms.TextBox
        Me.txtPenMod889 = New System.Windows.Forms.TextBox
        Me.txtPenNRB635 = New System.Windows.Forms.TextBox
        Me.txtPenProc571 = New System.Windows.Forms.TextBox
        Me.txtPenNRB698 = New System.Windows.Forms.TextBox
        Me.txtPenProc635 = New System.Windows.Forms.TextBox
        Me.txtPenNRB508 = New System.Windows.Forms.TextBox
        Me.txtPenProc508 = New System.Windows.Forms.TextBox
        Me.txtPenProc698 = New System.Windows.Forms.TextBox
        Me.txtPMould1 = New System.Windows.Forms.TextBox
        Me.txtPMould2 = New System.Windows.Forms.TextBox
        Me.txtPMould3 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtPenProc444 = New System.Windows.Forms.TextBox
        Me.txtPenProc381 = New System.Windows.Forms.TextBox
        Me.txtPenProc317 = New System.Windows.Forms.TextBox
        Me.txtPenNRB444 = New System.Windows.Forms.TextBox
        Me.txtPenNRB317 = New System.Windows.Forms.TextBox
        Me.txtPenNRB381 = New System.Windows.Forms.TextBox
        Me.txtPenProc762 = New System.Windows.Forms.TextBox
        Me.txtPenMod762 = New System.Windows.Forms.TextBox
        Me.txtPenNRB762 = New System.Windows.Forms.TextBox
        Me.txtPenMod063 = New System.Windows.Forms.TextBox
        Me.txtPenMod127 = New System.Windows.Forms.TextBox
        Me.txtPenMod190 = New System.Windows.Forms.TextBox
        Me.txtPenMod254 = New System.Windows.Forms.TextBox
        Me.txtPenNRB127 = New System.Windows.Forms.TextBox
        Me.txtPenMod381 = New System.Windows.Forms.TextBox
        Me.txtPenMod444 = New System.Windows.Forms.TextBox
        Me.txtPenNRB190 = New System.Windows.Forms.TextBox
        Me.txtPenProc127 = New System.Windows.Forms.TextBox
        Me.txtPenNRB254 = New System.Windows.Forms.TextBox
        Me.txtPenProc190 = New System.Windows.Forms.TextBox
        Me.txtPenMod317 = New System.Windows.Forms.TextBox
        Me.txtPenNRB063 = New System.Windows.Forms.TextBox
        Me.txtPenProc063 = New System.Windows.Forms.TextBox
        Me.txtPenProc254 = New System.Windows.Forms.TextBox
        Me.tabPage4 = New System.Windows.Forms.TabPage
        Me.cmdPlotCorr3 = New System.Windows.Forms.Button
        Me.cmdPlotCorr2 = New System.Windows.Forms.Button
        Me.cmdPlotCorr1 = New System.Windows.Forms.Button
        Me.nudProcSlope = New System.Windows.Forms.NumericUpDown
        Me.nudProcXint = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.nudNRBSlope = New System.Windows.Forms.NumericUpDown
        Me.nudNRBXint = New System.Windows.Forms.NumericUpDown
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.nudModSlope = New System.Windows.Forms.NumericUpDown
        Me.nudModXint = New System.Windows.Forms.NumericUpDown
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.cmdGraphGuess = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optProctor = New System.Windows.Forms.RadioButton
        Me.optNRB = New System.Windows.Forms.RadioButton
        Me.optMOD = New System.Windows.Forms.RadioButton
        Me.cmdGraphPlot = New System.Windows.Forms.Button
        Me.pbxGraphCalc = New System.Windows.Forms.PictureBox
        Me.tabPage6 = New System.Windows.Forms.TabPage
        Me.txtSwellProc = New System.Windows.Forms.TextBox
        Me.txtSwellNRB = New System.Windows.Forms.TextBox
        Me.txtSwellMOD = New System.Windows.Forms.TextBox
        Me.txtCompacProc = New System.Windows.Forms.TextBox
        Me.txtCompacMOD = New System.Windows.Forms.TextBox
        Me.txtCompacNRB = New System.Windows.Forms.TextBox
        Me.cmdPlotFinalSwell = New System.Windows.Forms.Button
        Me.cmdPlotFinalCBR = New System.Windows.Forms.Button
        Me.txtSwell100 = New System.Windows.Forms.TextBox
        Me.txtCBR100 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.txtSwell98 = New System.Windows.Forms.TextBox
        Me.txtCBR98 = New System.Windows.Forms.TextBox
        Me.txtSwell97 = New System.Windows.Forms.TextBox
        Me.txtCBR97 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.txtCBR95 = New System.Windows.Forms.TextBox
        Me.txtCBR93 = New System.Windows.Forms.TextBox
        Me.txtCBR90 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.txtCBRmod = New System.Windows.Forms.TextBox
        Me.grpUseMOD = New System.Windows.Forms.GroupBox
        Me.optUseMOD3 = New System.Windows.Forms.RadioButton
        Me.optUseMOD2 = New System.Windows.Forms.RadioButton
        Me.optUseMOD1 = New System.Windows.Forms.RadioButton
        Me.txtCBRmod1 = New System.Windows.Forms.TextBox
        Me.txtCBRmod3 = New System.Windows.Forms.TextBox
        Me.txtCBRmod2 = New System.Windows.Forms.TextBox
        Me.txtModUse = New System.Windows.Forms.TextBox
        Me.grpUseNRB = New System.Windows.Forms.GroupBox
        Me.optUseNRB3 = New System.Windows.Forms.RadioButton
        Me.optUseNRB2 = New System.Windows.Forms.RadioButton
        Me.optUseNRB1 = New System.Windows.Forms.RadioButton
        Me.txtCBRnrb1 = New System.Windows.Forms.TextBox
        Me.txtCBRnrb3 = New System.Windows.Forms.TextBox
        Me.txtCBRnrb2 = New System.Windows.Forms.TextBox
        Me.txtNRBUse = New System.Windows.Forms.TextBox
        Me.grpUseProc = New System.Windows.Forms.GroupBox
        Me.optUseProc3 = New System.Windows.Forms.RadioButton
        Me.optUseProc2 = New System.Windows.Forms.RadioButton
        Me.optUseProc1 = New System.Windows.Forms.RadioButton
        Me.txtCBRProc1 = New System.Windows.Forms.TextBox
        Me.txtCBRProc3 = New System.Windows.Forms.TextBox
        Me.txtCBRProc2 = New System.Windows.Forms.TextBox
        Me.txtProcUse = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.cmdResults = New System.Windows.Forms.Button
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtCBRnrb = New System.Windows.Forms.TextBox
        Me.txtCBRproc = New System.Windows.Forms.TextBox
        Me.txtCorrProc1 = New System.Windows.Forms.TextBox
        Me.txtCorrProc2 = New System.Windows.Forms.TextBox
        Me.txtCorrProc3 = New System.Windows.Forms.TextBox
        Me.txtCorrNRB2 = New System.Windows.Forms.TextBox
        Me.txtCorrNRB3 = New System.Windows.Forms.TextBox
        Me.txtCorrMOD2 = New System.Windows.Forms.TextBox
        Me.txtCorrMOD3 = New System.Windows.Forms.TextBox
        Me.txtCorrNRB1 = New System.Windows.Forms.TextBox
        Me.txtCorrMOD1 = New System.Windows.Forms.TextBox
        Me.pbxGraphResult = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.CBRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        Me.tabControl.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        Me.tabPage2.SuspendLayout()
        Me.tabPage3.SuspendLayout()
        Me.tabPage4.SuspendLayout()
        CType(Me.nudProcSlope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudProcXint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNRBSlope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNRBXint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudModSlope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudModXint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbxGraphCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPage6.SuspendLayout()
        Me.grpUseMOD.SuspendLayout()
        Me.grpUseNRB.SuspendLayout()
        Me.grpUseProc.SuspendLayout()
        CType(Me.pbxGraphResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SampleIXLabel
        '
        Me.SampleIXLabel.AutoSize = True
        Me.SampleIXLabel.Location = New System.Drawing.Point(8, 32)
        Me.SampleIXLabel.Name = "SampleIXLabel"
        Me.SampleIXLabel.Size = New System.Drawing.Size(58, 13)
        Me.SampleIXLabel.TabIndex = 373
        Me.SampleIXLabel.Text = "Sample IX:"
        '
        'CBRBindingSource
        '
        Me.CBRBindingSource.DataMember = "CBR"
        Me.CBRBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CBRTableAdapter
        '
        Me.CBRTableAdapter.ClearBeforeFill = True
        '
        'SamplesBindingSource
        '
        Me.SamplesBindingSource.DataMember = "Samples"
        Me.SamplesBindingSource.DataSource = Me.LabbieDataSet2
        '
        'SamplesTableAdapter
        '
        Me.SamplesTableAdapter.ClearBeforeFill = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(584, 28)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 12
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(504, 28)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 10
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "SampleIX", True))
        Me.txtSampleIX.Location = New System.Drawing.Point(72, 28)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.Size = New System.Drawing.Size(72, 20)
        Me.txtSampleIX.TabIndex = 4
        '
        'cboTester
        '
        Me.cboTester.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTester.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTester.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTester.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "Tester", True))
        Me.cboTester.DisplayMember = "Project"
        Me.cboTester.FormattingEnabled = True
        Me.cboTester.Location = New System.Drawing.Point(224, 28)
        Me.cboTester.MaxLength = 50
        Me.cboTester.Name = "cboTester"
        Me.cboTester.Size = New System.Drawing.Size(88, 21)
        Me.cboTester.TabIndex = 6
        Me.cboTester.ValueMember = "ProjectNo"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(176, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 371
        Me.Label18.Text = "Tester:"
        '
        'dtpDateTested
        '
        Me.dtpDateTested.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateTested.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateTested.CustomFormat = "dd MMM yyyy"
        Me.dtpDateTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CBRBindingSource, "TestDate", True))
        Me.dtpDateTested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTested.Location = New System.Drawing.Point(408, 28)
        Me.dtpDateTested.Name = "dtpDateTested"
        Me.dtpDateTested.Size = New System.Drawing.Size(88, 20)
        Me.dtpDateTested.TabIndex = 8
        Me.dtpDateTested.Value = New Date(2009, 3, 17, 0, 0, 0, 0)
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(336, 32)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(69, 13)
        Me.lblDate.TabIndex = 369
        Me.lblDate.Text = "Date Tested:"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.RightToLeftAutoMirrorImage = True
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Move first"
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindNav.BindingSource = Me.CBRBindingSource
        Me.BindNav.CountItem = Me.BindingNavigatorCountItem
        Me.BindNav.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindNavSaveItem})
        Me.BindNav.Location = New System.Drawing.Point(0, 0)
        Me.BindNav.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindNav.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindNav.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindNav.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindNav.Name = "BindNav"
        Me.BindNav.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindNav.Size = New System.Drawing.Size(661, 25)
        Me.BindNav.TabIndex = 386
        Me.BindNav.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 20)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindNavSaveItem
        '
        Me.BindNavSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavSaveItem.Image = CType(resources.GetObject("BindNavSaveItem.Image"), System.Drawing.Image)
        Me.BindNavSaveItem.Name = "BindNavSaveItem"
        Me.BindNavSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavSaveItem.Text = "Save Data"
        '
        'cboSampleGoTo
        '
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DataSource = Me.SamplesBindingSource
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(408, 0)
        Me.cboSampleGoTo.MaxDropDownItems = 20
        Me.cboSampleGoTo.MaxLength = 50
        Me.cboSampleGoTo.Name = "cboSampleGoTo"
        Me.cboSampleGoTo.Size = New System.Drawing.Size(88, 21)
        Me.cboSampleGoTo.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cboSampleGoTo, "Add Test For New Samples")
        Me.cboSampleGoTo.ValueMember = "SampleIX"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(312, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(94, 13)
        Me.Label53.TabIndex = 388
        Me.Label53.Text = "Go to Sample No.:"
        '
        'tabControl
        '
        Me.tabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabControl.Controls.Add(Me.tabPage1)
        Me.tabControl.Controls.Add(Me.tabPage2)
        Me.tabControl.Controls.Add(Me.tabPage3)
        Me.tabControl.Controls.Add(Me.tabPage4)
        Me.tabControl.Controls.Add(Me.tabPage6)
        Me.tabControl.Location = New System.Drawing.Point(0, 60)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(664, 434)
        Me.tabControl.TabIndex = 14
        '
        'tabPage1
        '
        Me.tabPage1.Controls.Add(Me.txtpH)
        Me.tabPage1.Controls.Add(Me.pHLabel)
        Me.tabPage1.Controls.Add(Me.Label1)
        Me.tabPage1.Controls.Add(Me.cboTin2)
        Me.tabPage1.Controls.Add(Me.Label25)
        Me.tabPage1.Controls.Add(Me.cboTin1)
        Me.tabPage1.Controls.Add(Me.Label31)
        Me.tabPage1.Controls.Add(Me.Label34)
        Me.tabPage1.Controls.Add(Me.Label46)
        Me.tabPage1.Controls.Add(Me.txtMC2)
        Me.tabPage1.Controls.Add(Me.txtMassTin2)
        Me.tabPage1.Controls.Add(Me.txtMassTinDry2)
        Me.tabPage1.Controls.Add(Me.txtMassTinWet2)
        Me.tabPage1.Controls.Add(Me.txtMC1)
        Me.tabPage1.Controls.Add(Me.txtAMC)
        Me.tabPage1.Controls.Add(Me.txtTinNo2)
        Me.tabPage1.Controls.Add(Me.txtMassTinDry1)
        Me.tabPage1.Controls.Add(Me.txtTinNo1)
        Me.tabPage1.Controls.Add(Me.txtMassTin1)
        Me.tabPage1.Controls.Add(Me.txtMassTinWet1)
        Me.tabPage1.Controls.Add(Me.Label10)
        Me.tabPage1.Controls.Add(Me.Label9)
        Me.tabPage1.Controls.Add(Me.Label6)
        Me.tabPage1.Controls.Add(Me.Label5)
        Me.tabPage1.Controls.Add(Me.Label3)
        Me.tabPage1.Controls.Add(Me.Label2)
        Me.tabPage1.Location = New System.Drawing.Point(4, 22)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage1.Size = New System.Drawing.Size(656, 408)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "Moisture"
        Me.tabPage1.ToolTipText = "Hydroscopic Moisture Content"
        Me.tabPage1.UseVisualStyleBackColor = True
        '
        'txtpH
        '
        Me.txtpH.BackColor = System.Drawing.Color.White
        Me.txtpH.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "pH", True))
        Me.txtpH.Location = New System.Drawing.Point(192, 205)
        Me.txtpH.Name = "txtpH"
        Me.txtpH.Size = New System.Drawing.Size(50, 20)
        Me.txtpH.TabIndex = 405
        Me.txtpH.TabStop = False
        Me.txtpH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pHLabel
        '
        Me.pHLabel.AutoSize = True
        Me.pHLabel.Location = New System.Drawing.Point(24, 208)
        Me.pHLabel.Name = "pHLabel"
        Me.pHLabel.Size = New System.Drawing.Size(24, 13)
        Me.pHLabel.TabIndex = 406
        Me.pHLabel.Text = "pH:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 13)
        Me.Label1.TabIndex = 404
        Me.Label1.Text = "Moulding Moisture Content:"
        '
        'cboTin2
        '
        Me.cboTin2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTin2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTin2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTin2.DisplayMember = "TinNo"
        Me.cboTin2.DropDownWidth = 90
        Me.cboTin2.FormattingEnabled = True
        Me.cboTin2.Location = New System.Drawing.Point(216, 68)
        Me.cboTin2.MaxDropDownItems = 20
        Me.cboTin2.MaxLength = 50
        Me.cboTin2.Name = "cboTin2"
        Me.cboTin2.Size = New System.Drawing.Size(50, 21)
        Me.cboTin2.TabIndex = 6
        Me.cboTin2.ValueMember = "TinNo"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(24, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(117, 13)
        Me.Label25.TabIndex = 403
        Me.Label25.Text = "Change Tin Number to:"
        '
        'cboTin1
        '
        Me.cboTin1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTin1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTin1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTin1.DisplayMember = "TinNo"
        Me.cboTin1.DropDownWidth = 90
        Me.cboTin1.FormattingEnabled = True
        Me.cboTin1.Location = New System.Drawing.Point(168, 68)
        Me.cboTin1.MaxDropDownItems = 20
        Me.cboTin1.MaxLength = 50
        Me.cboTin1.Name = "cboTin1"
        Me.cboTin1.Size = New System.Drawing.Size(49, 21)
        Me.cboTin1.TabIndex = 0
        Me.cboTin1.ValueMember = "TinNo"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(240, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 402
        Me.Label31.Text = "2"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(184, 48)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 13)
        Me.Label34.TabIndex = 401
        Me.Label34.Text = "1"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(136, 48)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(31, 13)
        Me.Label46.TabIndex = 400
        Me.Label46.Text = "Test:"
        '
        'txtMC2
        '
        Me.txtMC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMC2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MC2", True))
        Me.txtMC2.Location = New System.Drawing.Point(216, 168)
        Me.txtMC2.Name = "txtMC2"
        Me.txtMC2.Size = New System.Drawing.Size(50, 20)
        Me.txtMC2.TabIndex = 11
        Me.txtMC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassTin2
        '
        Me.txtMassTin2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMassTin2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassTin2", True))
        Me.txtMassTin2.Location = New System.Drawing.Point(216, 148)
        Me.txtMassTin2.Name = "txtMassTin2"
        Me.txtMassTin2.Size = New System.Drawing.Size(50, 20)
        Me.txtMassTin2.TabIndex = 10
        Me.txtMassTin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassTinDry2
        '
        Me.txtMassTinDry2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassTinDry2", True))
        Me.txtMassTinDry2.Location = New System.Drawing.Point(216, 128)
        Me.txtMassTinDry2.Name = "txtMassTinDry2"
        Me.txtMassTinDry2.Size = New System.Drawing.Size(50, 20)
        Me.txtMassTinDry2.TabIndex = 9
        Me.txtMassTinDry2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassTinWet2
        '
        Me.txtMassTinWet2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassTinWet2", True))
        Me.txtMassTinWet2.Location = New System.Drawing.Point(216, 108)
        Me.txtMassTinWet2.Name = "txtMassTinWet2"
        Me.txtMassTinWet2.Size = New System.Drawing.Size(50, 20)
        Me.txtMassTinWet2.TabIndex = 8
        Me.txtMassTinWet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMC1
        '
        Me.txtMC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMC1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MC1", True))
        Me.txtMC1.Location = New System.Drawing.Point(168, 168)
        Me.txtMC1.Name = "txtMC1"
        Me.txtMC1.Size = New System.Drawing.Size(50, 20)
        Me.txtMC1.TabIndex = 5
        Me.txtMC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAMC
        '
        Me.txtAMC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAMC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "AMC", True))
        Me.txtAMC.Location = New System.Drawing.Point(192, 188)
        Me.txtAMC.Name = "txtAMC"
        Me.txtAMC.Size = New System.Drawing.Size(50, 20)
        Me.txtAMC.TabIndex = 12
        Me.txtAMC.TabStop = False
        Me.txtAMC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTinNo2
        '
        Me.txtTinNo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "TinNo2", True))
        Me.txtTinNo2.Location = New System.Drawing.Point(216, 88)
        Me.txtTinNo2.Name = "txtTinNo2"
        Me.txtTinNo2.Size = New System.Drawing.Size(50, 20)
        Me.txtTinNo2.TabIndex = 7
        Me.txtTinNo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassTinDry1
        '
        Me.txtMassTinDry1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassTinDry1", True))
        Me.txtMassTinDry1.Location = New System.Drawing.Point(168, 128)
        Me.txtMassTinDry1.Name = "txtMassTinDry1"
        Me.txtMassTinDry1.Size = New System.Drawing.Size(50, 20)
        Me.txtMassTinDry1.TabIndex = 3
        Me.txtMassTinDry1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTinNo1
        '
        Me.txtTinNo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "TinNo1", True))
        Me.txtTinNo1.Location = New System.Drawing.Point(168, 88)
        Me.txtTinNo1.Name = "txtTinNo1"
        Me.txtTinNo1.Size = New System.Drawing.Size(50, 20)
        Me.txtTinNo1.TabIndex = 1
        Me.txtTinNo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassTin1
        '
        Me.txtMassTin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMassTin1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassTin1", True))
        Me.txtMassTin1.Location = New System.Drawing.Point(168, 148)
        Me.txtMassTin1.Name = "txtMassTin1"
        Me.txtMassTin1.Size = New System.Drawing.Size(50, 20)
        Me.txtMassTin1.TabIndex = 4
        Me.txtMassTin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassTinWet1
        '
        Me.txtMassTinWet1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassTinWet1", True))
        Me.txtMassTinWet1.Location = New System.Drawing.Point(168, 108)
        Me.txtMassTinWet1.Name = "txtMassTinWet1"
        Me.txtMassTinWet1.Size = New System.Drawing.Size(50, 20)
        Me.txtMassTinWet1.TabIndex = 2
        Me.txtMassTinWet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(24, 191)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 13)
        Me.Label10.TabIndex = 397
        Me.Label10.Text = "Average % Moisture"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(24, 111)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(134, 13)
        Me.Label9.TabIndex = 396
        Me.Label9.Text = "Mass of Tin && Wet Material"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 172)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 13)
        Me.Label6.TabIndex = 395
        Me.Label6.Text = "% Moisture"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 394
        Me.Label5.Text = "Tin Number:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 13)
        Me.Label3.TabIndex = 393
        Me.Label3.Text = "Mass of Tin && Dry Material"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 392
        Me.Label2.Text = "Mass of Tin (g)"
        '
        'tabPage2
        '
        Me.tabPage2.Controls.Add(Me.lblDensWarn)
        Me.tabPage2.Controls.Add(Me.lblPercComp90)
        Me.tabPage2.Controls.Add(Me.lblPercComp95)
        Me.tabPage2.Controls.Add(Me.lblPercComp100)
        Me.tabPage2.Controls.Add(Me.Label96)
        Me.tabPage2.Controls.Add(Me.lblSwellWarn)
        Me.tabPage2.Controls.Add(Me.lblCompWarn)
        Me.tabPage2.Controls.Add(Me.cmdCalcComp)
        Me.tabPage2.Controls.Add(Me.cmdPasteDataComp)
        Me.tabPage2.Controls.Add(Me.txtMDD)
        Me.tabPage2.Controls.Add(Me.txtOMC)
        Me.tabPage2.Controls.Add(Me.cmdLinkMod)
        Me.tabPage2.Controls.Add(Me.Label42)
        Me.tabPage2.Controls.Add(Me.Label41)
        Me.tabPage2.Controls.Add(Me.cboMouldNo3)
        Me.tabPage2.Controls.Add(Me.cboMouldNo2)
        Me.tabPage2.Controls.Add(Me.cboMouldNo1)
        Me.tabPage2.Controls.Add(Me.Label48)
        Me.tabPage2.Controls.Add(Me.Label49)
        Me.tabPage2.Controls.Add(Me.Label52)
        Me.tabPage2.Controls.Add(Me.Label50)
        Me.tabPage2.Controls.Add(Me.Label47)
        Me.tabPage2.Controls.Add(Me.txtDryDens3)
        Me.tabPage2.Controls.Add(Me.txtWetDens3)
        Me.tabPage2.Controls.Add(Me.txtMouldVol3)
        Me.tabPage2.Controls.Add(Me.txtDryDens2)
        Me.tabPage2.Controls.Add(Me.txtMouldVol2)
        Me.tabPage2.Controls.Add(Me.txtWetDens2)
        Me.tabPage2.Controls.Add(Me.txtPercComp3)
        Me.tabPage2.Controls.Add(Me.Label23)
        Me.tabPage2.Controls.Add(Me.Label22)
        Me.tabPage2.Controls.Add(Me.txtPercComp1)
        Me.tabPage2.Controls.Add(Me.txtPercSwell3)
        Me.tabPage2.Controls.Add(Me.txtPercSwell2)
        Me.tabPage2.Controls.Add(Me.txtPercSwell1)
        Me.tabPage2.Controls.Add(Me.txtFinalSwell2)
        Me.tabPage2.Controls.Add(Me.txtPercComp2)
        Me.tabPage2.Controls.Add(Me.txtStartSwell1)
        Me.tabPage2.Controls.Add(Me.txtStartSwell2)
        Me.tabPage2.Controls.Add(Me.txtStartSwell3)
        Me.tabPage2.Controls.Add(Me.txtFinalSwell3)
        Me.tabPage2.Controls.Add(Me.txtMould1)
        Me.tabPage2.Controls.Add(Me.txtMassMouldWet1)
        Me.tabPage2.Controls.Add(Me.txtMassMould1)
        Me.tabPage2.Controls.Add(Me.txtMassWet1)
        Me.tabPage2.Controls.Add(Me.txtMassMouldWet2)
        Me.tabPage2.Controls.Add(Me.txtWetDens1)
        Me.tabPage2.Controls.Add(Me.txtDryDens1)
        Me.tabPage2.Controls.Add(Me.txtFinalSwell1)
        Me.tabPage2.Controls.Add(Me.txtMassMould2)
        Me.tabPage2.Controls.Add(Me.txtMassMouldWet3)
        Me.tabPage2.Controls.Add(Me.txtMassWet2)
        Me.tabPage2.Controls.Add(Me.txtMassMould3)
        Me.tabPage2.Controls.Add(Me.txtMouldVol1)
        Me.tabPage2.Controls.Add(Me.txtMould2)
        Me.tabPage2.Controls.Add(Me.txtMould3)
        Me.tabPage2.Controls.Add(Me.Label20)
        Me.tabPage2.Controls.Add(Me.Label19)
        Me.tabPage2.Controls.Add(Me.Label17)
        Me.tabPage2.Controls.Add(Me.Label16)
        Me.tabPage2.Controls.Add(Me.Label15)
        Me.tabPage2.Controls.Add(Me.Label14)
        Me.tabPage2.Controls.Add(Me.Label13)
        Me.tabPage2.Controls.Add(Me.Label12)
        Me.tabPage2.Controls.Add(Me.txtMassWet3)
        Me.tabPage2.Controls.Add(Me.Label8)
        Me.tabPage2.Controls.Add(Me.Label7)
        Me.tabPage2.Controls.Add(Me.Label4)
        Me.tabPage2.Location = New System.Drawing.Point(4, 22)
        Me.tabPage2.Name = "tabPage2"
        Me.tabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPage2.Size = New System.Drawing.Size(656, 408)
        Me.tabPage2.TabIndex = 1
        Me.tabPage2.Text = "Compaction Data"
        Me.tabPage2.UseVisualStyleBackColor = True
        '
        'lblDensWarn
        '
        Me.lblDensWarn.AutoSize = True
        Me.lblDensWarn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDensWarn.ForeColor = System.Drawing.Color.Red
        Me.lblDensWarn.Location = New System.Drawing.Point(320, 168)
        Me.lblDensWarn.Name = "lblDensWarn"
        Me.lblDensWarn.Size = New System.Drawing.Size(39, 13)
        Me.lblDensWarn.TabIndex = 67
        Me.lblDensWarn.Text = "        "
        '
        'lblPercComp90
        '
        Me.lblPercComp90.AutoSize = True
        Me.lblPercComp90.Location = New System.Drawing.Point(280, 216)
        Me.lblPercComp90.Name = "lblPercComp90"
        Me.lblPercComp90.Size = New System.Drawing.Size(27, 13)
        Me.lblPercComp90.TabIndex = 66
        Me.lblPercComp90.Text = "90%"
        Me.lblPercComp90.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPercComp95
        '
        Me.lblPercComp95.AutoSize = True
        Me.lblPercComp95.Location = New System.Drawing.Point(224, 216)
        Me.lblPercComp95.Name = "lblPercComp95"
        Me.lblPercComp95.Size = New System.Drawing.Size(27, 13)
        Me.lblPercComp95.TabIndex = 65
        Me.lblPercComp95.Text = "95%"
        Me.lblPercComp95.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPercComp100
        '
        Me.lblPercComp100.AutoSize = True
        Me.lblPercComp100.Location = New System.Drawing.Point(160, 216)
        Me.lblPercComp100.Name = "lblPercComp100"
        Me.lblPercComp100.Size = New System.Drawing.Size(33, 13)
        Me.lblPercComp100.TabIndex = 64
        Me.lblPercComp100.Text = "100%"
        Me.lblPercComp100.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(8, 216)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(100, 13)
        Me.Label96.TabIndex = 63
        Me.Label96.Text = "Target Compaction:"
        '
        'lblSwellWarn
        '
        Me.lblSwellWarn.AutoSize = True
        Me.lblSwellWarn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSwellWarn.ForeColor = System.Drawing.Color.Red
        Me.lblSwellWarn.Location = New System.Drawing.Point(320, 288)
        Me.lblSwellWarn.Name = "lblSwellWarn"
        Me.lblSwellWarn.Size = New System.Drawing.Size(39, 13)
        Me.lblSwellWarn.TabIndex = 62
        Me.lblSwellWarn.Text = "        "
        '
        'lblCompWarn
        '
        Me.lblCompWarn.AutoSize = True
        Me.lblCompWarn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompWarn.ForeColor = System.Drawing.Color.Red
        Me.lblCompWarn.Location = New System.Drawing.Point(320, 196)
        Me.lblCompWarn.Name = "lblCompWarn"
        Me.lblCompWarn.Size = New System.Drawing.Size(39, 13)
        Me.lblCompWarn.TabIndex = 41
        Me.lblCompWarn.Text = "        "
        '
        'cmdCalcComp
        '
        Me.cmdCalcComp.Location = New System.Drawing.Point(320, 124)
        Me.cmdCalcComp.Name = "cmdCalcComp"
        Me.cmdCalcComp.Size = New System.Drawing.Size(80, 27)
        Me.cmdCalcComp.TabIndex = 40
        Me.cmdCalcComp.Text = "Recalculate"
        Me.ToolTip1.SetToolTip(Me.cmdCalcComp, "Paste 6 Swell Values from Spreadsheet")
        Me.cmdCalcComp.UseVisualStyleBackColor = True
        '
        'cmdPasteDataComp
        '
        Me.cmdPasteDataComp.Location = New System.Drawing.Point(320, 244)
        Me.cmdPasteDataComp.Name = "cmdPasteDataComp"
        Me.cmdPasteDataComp.Size = New System.Drawing.Size(80, 27)
        Me.cmdPasteDataComp.TabIndex = 54
        Me.cmdPasteDataComp.Text = "Paste Values"
        Me.ToolTip1.SetToolTip(Me.cmdPasteDataComp, "Paste 6 Swell Values from Spreadsheet")
        Me.cmdPasteDataComp.UseVisualStyleBackColor = True
        '
        'txtMDD
        '
        Me.txtMDD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MDD", True))
        Me.txtMDD.Location = New System.Drawing.Point(528, 52)
        Me.txtMDD.Name = "txtMDD"
        Me.txtMDD.Size = New System.Drawing.Size(56, 20)
        Me.txtMDD.TabIndex = 60
        Me.txtMDD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOMC
        '
        Me.txtOMC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "OMC", True))
        Me.txtOMC.Location = New System.Drawing.Point(528, 72)
        Me.txtOMC.Name = "txtOMC"
        Me.txtOMC.Size = New System.Drawing.Size(56, 20)
        Me.txtOMC.TabIndex = 61
        Me.txtOMC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdLinkMod
        '
        Me.cmdLinkMod.Location = New System.Drawing.Point(520, 24)
        Me.cmdLinkMod.Name = "cmdLinkMod"
        Me.cmdLinkMod.Size = New System.Drawing.Size(75, 23)
        Me.cmdLinkMod.TabIndex = 56
        Me.cmdLinkMod.Text = "&Link Mod"
        Me.ToolTip1.SetToolTip(Me.cmdLinkMod, "Click to look up MDD and OMC from MOD calculation.")
        Me.cmdLinkMod.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(344, 36)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(123, 13)
        Me.Label42.TabIndex = 57
        Me.Label42.Text = "or Enter Manually below:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(344, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(172, 13)
        Me.Label41.TabIndex = 55
        Me.Label41.Text = "Click 'Link Mod' for MDD and OMC"
        '
        'cboMouldNo3
        '
        Me.cboMouldNo3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMouldNo3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMouldNo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMouldNo3.DisplayMember = "MouldNo"
        Me.cboMouldNo3.DropDownWidth = 90
        Me.cboMouldNo3.FormattingEnabled = True
        Me.cboMouldNo3.Location = New System.Drawing.Point(264, 24)
        Me.cboMouldNo3.MaxDropDownItems = 20
        Me.cboMouldNo3.MaxLength = 50
        Me.cboMouldNo3.Name = "cboMouldNo3"
        Me.cboMouldNo3.Size = New System.Drawing.Size(50, 21)
        Me.cboMouldNo3.TabIndex = 31
        Me.cboMouldNo3.ValueMember = "MouldNo"
        '
        'cboMouldNo2
        '
        Me.cboMouldNo2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMouldNo2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMouldNo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMouldNo2.DisplayMember = "TinNo"
        Me.cboMouldNo2.DropDownWidth = 90
        Me.cboMouldNo2.FormattingEnabled = True
        Me.cboMouldNo2.Location = New System.Drawing.Point(208, 24)
        Me.cboMouldNo2.MaxDropDownItems = 20
        Me.cboMouldNo2.MaxLength = 50
        Me.cboMouldNo2.Name = "cboMouldNo2"
        Me.cboMouldNo2.Size = New System.Drawing.Size(50, 21)
        Me.cboMouldNo2.TabIndex = 21
        Me.cboMouldNo2.ValueMember = "TinNo"
        '
        'cboMouldNo1
        '
        Me.cboMouldNo1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMouldNo1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMouldNo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboMouldNo1.DisplayMember = "TinNo"
        Me.cboMouldNo1.DropDownWidth = 90
        Me.cboMouldNo1.FormattingEnabled = True
        Me.cboMouldNo1.Location = New System.Drawing.Point(152, 24)
        Me.cboMouldNo1.MaxDropDownItems = 20
        Me.cboMouldNo1.MaxLength = 50
        Me.cboMouldNo1.Name = "cboMouldNo1"
        Me.cboMouldNo1.Size = New System.Drawing.Size(50, 21)
        Me.cboMouldNo1.TabIndex = 3
        Me.cboMouldNo1.ValueMember = "TinNo"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(272, 8)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 13)
        Me.Label48.TabIndex = 30
        Me.Label48.Text = "Proctor"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(216, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(30, 13)
        Me.Label49.TabIndex = 20
        Me.Label49.Text = "NRB"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(160, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(32, 13)
        Me.Label52.TabIndex = 1
        Me.Label52.Text = "MOD"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(12, 28)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(131, 13)
        Me.Label50.TabIndex = 2
        Me.Label50.Text = "Change Mould Number to:"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(120, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(31, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Test:"
        '
        'txtDryDens3
        '
        Me.txtDryDens3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDryDens3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "DryDens3", True))
        Me.txtDryDens3.Location = New System.Drawing.Point(264, 164)
        Me.txtDryDens3.Name = "txtDryDens3"
        Me.txtDryDens3.Size = New System.Drawing.Size(50, 20)
        Me.txtDryDens3.TabIndex = 38
        Me.txtDryDens3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWetDens3
        '
        Me.txtWetDens3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtWetDens3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "WetDens3", True))
        Me.txtWetDens3.Location = New System.Drawing.Point(264, 144)
        Me.txtWetDens3.Name = "txtWetDens3"
        Me.txtWetDens3.Size = New System.Drawing.Size(50, 20)
        Me.txtWetDens3.TabIndex = 37
        Me.txtWetDens3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMouldVol3
        '
        Me.txtMouldVol3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMouldVol3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MouldVol3", True))
        Me.txtMouldVol3.Location = New System.Drawing.Point(264, 124)
        Me.txtMouldVol3.Name = "txtMouldVol3"
        Me.txtMouldVol3.Size = New System.Drawing.Size(50, 20)
        Me.txtMouldVol3.TabIndex = 36
        Me.txtMouldVol3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDryDens2
        '
        Me.txtDryDens2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDryDens2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "DryDens2", True))
        Me.txtDryDens2.Location = New System.Drawing.Point(208, 164)
        Me.txtDryDens2.Name = "txtDryDens2"
        Me.txtDryDens2.Size = New System.Drawing.Size(50, 20)
        Me.txtDryDens2.TabIndex = 28
        Me.txtDryDens2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMouldVol2
        '
        Me.txtMouldVol2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMouldVol2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MouldVol2", True))
        Me.txtMouldVol2.Location = New System.Drawing.Point(208, 124)
        Me.txtMouldVol2.Name = "txtMouldVol2"
        Me.txtMouldVol2.Size = New System.Drawing.Size(50, 20)
        Me.txtMouldVol2.TabIndex = 26
        Me.txtMouldVol2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWetDens2
        '
        Me.txtWetDens2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtWetDens2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "WetDens2", True))
        Me.txtWetDens2.Location = New System.Drawing.Point(208, 144)
        Me.txtWetDens2.Name = "txtWetDens2"
        Me.txtWetDens2.Size = New System.Drawing.Size(50, 20)
        Me.txtWetDens2.TabIndex = 27
        Me.txtWetDens2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPercComp3
        '
        Me.txtPercComp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPercComp3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercComp3", True))
        Me.txtPercComp3.Location = New System.Drawing.Point(264, 192)
        Me.txtPercComp3.Name = "txtPercComp3"
        Me.txtPercComp3.Size = New System.Drawing.Size(50, 20)
        Me.txtPercComp3.TabIndex = 39
        Me.txtPercComp3.TabStop = False
        Me.txtPercComp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 288)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(43, 13)
        Me.Label23.TabIndex = 46
        Me.Label23.Text = "% Swell"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 269)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 13)
        Me.Label22.TabIndex = 44
        Me.Label22.Text = "Final swell"
        '
        'txtPercComp1
        '
        Me.txtPercComp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPercComp1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercComp1", True))
        Me.txtPercComp1.Location = New System.Drawing.Point(152, 192)
        Me.txtPercComp1.Name = "txtPercComp1"
        Me.txtPercComp1.Size = New System.Drawing.Size(50, 20)
        Me.txtPercComp1.TabIndex = 19
        Me.txtPercComp1.TabStop = False
        Me.txtPercComp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPercSwell3
        '
        Me.txtPercSwell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPercSwell3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercSwell3", True))
        Me.txtPercSwell3.Location = New System.Drawing.Point(264, 284)
        Me.txtPercSwell3.Name = "txtPercSwell3"
        Me.txtPercSwell3.Size = New System.Drawing.Size(50, 20)
        Me.txtPercSwell3.TabIndex = 53
        Me.txtPercSwell3.TabStop = False
        Me.txtPercSwell3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPercSwell2
        '
        Me.txtPercSwell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPercSwell2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercSwell2", True))
        Me.txtPercSwell2.Location = New System.Drawing.Point(208, 284)
        Me.txtPercSwell2.Name = "txtPercSwell2"
        Me.txtPercSwell2.Size = New System.Drawing.Size(50, 20)
        Me.txtPercSwell2.TabIndex = 50
        Me.txtPercSwell2.TabStop = False
        Me.txtPercSwell2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPercSwell1
        '
        Me.txtPercSwell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPercSwell1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercSwell1", True))
        Me.txtPercSwell1.Location = New System.Drawing.Point(152, 284)
        Me.txtPercSwell1.Name = "txtPercSwell1"
        Me.txtPercSwell1.Size = New System.Drawing.Size(50, 20)
        Me.txtPercSwell1.TabIndex = 47
        Me.txtPercSwell1.TabStop = False
        Me.txtPercSwell1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFinalSwell2
        '
        Me.txtFinalSwell2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "FinalSwell2", True))
        Me.txtFinalSwell2.Location = New System.Drawing.Point(208, 264)
        Me.txtFinalSwell2.Name = "txtFinalSwell2"
        Me.txtFinalSwell2.Size = New System.Drawing.Size(50, 20)
        Me.txtFinalSwell2.TabIndex = 49
        Me.txtFinalSwell2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPercComp2
        '
        Me.txtPercComp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPercComp2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercComp2", True))
        Me.txtPercComp2.Location = New System.Drawing.Point(208, 192)
        Me.txtPercComp2.Name = "txtPercComp2"
        Me.txtPercComp2.Size = New System.Drawing.Size(50, 20)
        Me.txtPercComp2.TabIndex = 29
        Me.txtPercComp2.TabStop = False
        Me.txtPercComp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStartSwell1
        '
        Me.txtStartSwell1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "StartSwell1", True))
        Me.txtStartSwell1.Location = New System.Drawing.Point(152, 244)
        Me.txtStartSwell1.Name = "txtStartSwell1"
        Me.txtStartSwell1.Size = New System.Drawing.Size(50, 20)
        Me.txtStartSwell1.TabIndex = 43
        Me.txtStartSwell1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStartSwell2
        '
        Me.txtStartSwell2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "StartSwell2", True))
        Me.txtStartSwell2.Location = New System.Drawing.Point(208, 244)
        Me.txtStartSwell2.Name = "txtStartSwell2"
        Me.txtStartSwell2.Size = New System.Drawing.Size(50, 20)
        Me.txtStartSwell2.TabIndex = 48
        Me.txtStartSwell2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStartSwell3
        '
        Me.txtStartSwell3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "StartSwell3", True))
        Me.txtStartSwell3.Location = New System.Drawing.Point(264, 244)
        Me.txtStartSwell3.Name = "txtStartSwell3"
        Me.txtStartSwell3.Size = New System.Drawing.Size(50, 20)
        Me.txtStartSwell3.TabIndex = 51
        Me.txtStartSwell3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFinalSwell3
        '
        Me.txtFinalSwell3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "FinalSwell3", True))
        Me.txtFinalSwell3.Location = New System.Drawing.Point(264, 264)
        Me.txtFinalSwell3.Name = "txtFinalSwell3"
        Me.txtFinalSwell3.Size = New System.Drawing.Size(50, 20)
        Me.txtFinalSwell3.TabIndex = 52
        Me.txtFinalSwell3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMould1
        '
        Me.txtMould1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "Mould1", True))
        Me.txtMould1.Location = New System.Drawing.Point(152, 44)
        Me.txtMould1.Name = "txtMould1"
        Me.txtMould1.Size = New System.Drawing.Size(50, 20)
        Me.txtMould1.TabIndex = 5
        Me.txtMould1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassMouldWet1
        '
        Me.txtMassMouldWet1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassMouldWet1", True))
        Me.txtMassMouldWet1.Location = New System.Drawing.Point(152, 64)
        Me.txtMassMouldWet1.Name = "txtMassMouldWet1"
        Me.txtMassMouldWet1.Size = New System.Drawing.Size(50, 20)
        Me.txtMassMouldWet1.TabIndex = 7
        Me.txtMassMouldWet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassMould1
        '
        Me.txtMassMould1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMassMould1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassMould1", True))
        Me.txtMassMould1.Location = New System.Drawing.Point(152, 84)
        Me.txtMassMould1.Name = "txtMassMould1"
        Me.txtMassMould1.Size = New System.Drawing.Size(50, 20)
        Me.txtMassMould1.TabIndex = 9
        Me.txtMassMould1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassWet1
        '
        Me.txtMassWet1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMassWet1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassWet1", True))
        Me.txtMassWet1.Location = New System.Drawing.Point(152, 104)
        Me.txtMassWet1.Name = "txtMassWet1"
        Me.txtMassWet1.Size = New System.Drawing.Size(50, 20)
        Me.txtMassWet1.TabIndex = 11
        Me.txtMassWet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassMouldWet2
        '
        Me.txtMassMouldWet2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassMouldWet2", True))
        Me.txtMassMouldWet2.Location = New System.Drawing.Point(208, 64)
        Me.txtMassMouldWet2.Name = "txtMassMouldWet2"
        Me.txtMassMouldWet2.Size = New System.Drawing.Size(50, 20)
        Me.txtMassMouldWet2.TabIndex = 23
        Me.txtMassMouldWet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWetDens1
        '
        Me.txtWetDens1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtWetDens1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "WetDens1", True))
        Me.txtWetDens1.Location = New System.Drawing.Point(152, 144)
        Me.txtWetDens1.Name = "txtWetDens1"
        Me.txtWetDens1.Size = New System.Drawing.Size(50, 20)
        Me.txtWetDens1.TabIndex = 15
        Me.txtWetDens1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDryDens1
        '
        Me.txtDryDens1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDryDens1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "DryDens1", True))
        Me.txtDryDens1.Location = New System.Drawing.Point(152, 164)
        Me.txtDryDens1.Name = "txtDryDens1"
        Me.txtDryDens1.Size = New System.Drawing.Size(50, 20)
        Me.txtDryDens1.TabIndex = 17
        Me.txtDryDens1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFinalSwell1
        '
        Me.txtFinalSwell1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "FinalSwell1", True))
        Me.txtFinalSwell1.Location = New System.Drawing.Point(152, 264)
        Me.txtFinalSwell1.Name = "txtFinalSwell1"
        Me.txtFinalSwell1.Size = New System.Drawing.Size(50, 20)
        Me.txtFinalSwell1.TabIndex = 45
        Me.txtFinalSwell1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassMould2
        '
        Me.txtMassMould2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMassMould2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassMould2", True))
        Me.txtMassMould2.Location = New System.Drawing.Point(208, 84)
        Me.txtMassMould2.Name = "txtMassMould2"
        Me.txtMassMould2.Size = New System.Drawing.Size(50, 20)
        Me.txtMassMould2.TabIndex = 24
        Me.txtMassMould2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassMouldWet3
        '
        Me.txtMassMouldWet3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassMouldWet3", True))
        Me.txtMassMouldWet3.Location = New System.Drawing.Point(264, 64)
        Me.txtMassMouldWet3.Name = "txtMassMouldWet3"
        Me.txtMassMouldWet3.Size = New System.Drawing.Size(50, 20)
        Me.txtMassMouldWet3.TabIndex = 33
        Me.txtMassMouldWet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassWet2
        '
        Me.txtMassWet2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMassWet2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassWet2", True))
        Me.txtMassWet2.Location = New System.Drawing.Point(208, 104)
        Me.txtMassWet2.Name = "txtMassWet2"
        Me.txtMassWet2.Size = New System.Drawing.Size(50, 20)
        Me.txtMassWet2.TabIndex = 25
        Me.txtMassWet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassMould3
        '
        Me.txtMassMould3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMassMould3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassMould3", True))
        Me.txtMassMould3.Location = New System.Drawing.Point(264, 84)
        Me.txtMassMould3.Name = "txtMassMould3"
        Me.txtMassMould3.Size = New System.Drawing.Size(50, 20)
        Me.txtMassMould3.TabIndex = 34
        Me.txtMassMould3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMouldVol1
        '
        Me.txtMouldVol1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMouldVol1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MouldVol1", True))
        Me.txtMouldVol1.Location = New System.Drawing.Point(152, 124)
        Me.txtMouldVol1.Name = "txtMouldVol1"
        Me.txtMouldVol1.Size = New System.Drawing.Size(50, 20)
        Me.txtMouldVol1.TabIndex = 13
        Me.txtMouldVol1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMould2
        '
        Me.txtMould2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "Mould2", True))
        Me.txtMould2.Location = New System.Drawing.Point(208, 44)
        Me.txtMould2.Name = "txtMould2"
        Me.txtMould2.Size = New System.Drawing.Size(50, 20)
        Me.txtMould2.TabIndex = 22
        Me.txtMould2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMould3
        '
        Me.txtMould3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "Mould3", True))
        Me.txtMould3.Location = New System.Drawing.Point(264, 44)
        Me.txtMould3.Name = "txtMould3"
        Me.txtMould3.Size = New System.Drawing.Size(50, 20)
        Me.txtMould3.TabIndex = 32
        Me.txtMould3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 66)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(134, 13)
        Me.Label20.TabIndex = 6
        Me.Label20.Text = "Mass of mould and wet soil"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 104)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(82, 13)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Mass of wet soil"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 84)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 13)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Mass of Mould"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(344, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(178, 13)
        Me.Label16.TabIndex = 61
        Me.Label16.Text = "OMC: Optimum Moisture Content (%)"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 13)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Mould no."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 13)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Volume of mould"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Wet density"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 164)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(59, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Dry density"
        '
        'txtMassWet3
        '
        Me.txtMassWet3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMassWet3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "MassWet3", True))
        Me.txtMassWet3.Location = New System.Drawing.Point(264, 104)
        Me.txtMassWet3.Name = "txtMassWet3"
        Me.txtMassWet3.Size = New System.Drawing.Size(50, 20)
        Me.txtMassWet3.TabIndex = 35
        Me.txtMassWet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "Initial swell"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(344, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(179, 13)
        Me.Label7.TabIndex = 58
        Me.Label7.Text = "MDD: Maximum Dry Density (kg/m³) "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "% Compaction"
        '
        'tabPage3
        '
        Me.tabPage3.Controls.Add(Me.cmdRefreshPene)
        Me.tabPage3.Controls.Add(Me.cmdPasteDataPene)
        Me.tabPage3.Controls.Add(Me.Label68)
        Me.tabPage3.Controls.Add(Me.Label67)
        Me.tabPage3.Controls.Add(Me.Label66)
        Me.tabPage3.Controls.Add(Me.txtPenProc952)
        Me.tabPage3.Controls.Add(Me.txtPenMod952)
        Me.tabPage3.Controls.Add(Me.txtPenNRB952)
        Me.tabPage3.Controls.Add(Me.Label11)
        Me.tabPage3.Controls.Add(Me.Label21)
        Me.tabPage3.Controls.Add(Me.Label40)
        Me.tabPage3.Controls.Add(Me.Label30)
        Me.tabPage3.Controls.Add(Me.txtPenProc889)
        Me.tabPage3.Controls.Add(Me.txtPenProc825)
        Me.tabPage3.Controls.Add(Me.txtPenNRB889)
        Me.tabPage3.Controls.Add(Me.txtPenNRB825)
        Me.tabPage3.Controls.Add(Me.txtPenMod508)
        Me.tabPage3.Controls.Add(Me.txtPenMod571)
        Me.tabPage3.Controls.Add(Me.txtPenMod635)
        Me.tabPage3.Controls.Add(Me.txtPenMod698)
        Me.tabPage3.Controls.Add(Me.txtPenNRB571)
        Me.tabPage3.Controls.Add(Me.txtPenMod825)
        Me.tabPage3.Controls.Add(Me.txtPenMod889)
        Me.tabPage3.Controls.Add(Me.txtPenNRB635)
        Me.tabPage3.Controls.Add(Me.txtPenProc571)
        Me.tabPage3.Controls.Add(Me.txtPenNRB698)
        Me.tabPage3.Controls.Add(Me.txtPenProc635)
        Me.tabPage3.Controls.Add(Me.txtPenNRB508)
        Me.tabPage3.Controls.Add(Me.txtPenProc508)
        Me.tabPage3.Controls.Add(Me.txtPenProc698)
        Me.tabPage3.Controls.Add(Me.txtPMould1)
        Me.tabPage3.Controls.Add(Me.txtPMould2)
        Me.tabPage3.Controls.Add(Me.txtPMould3)
        Me.tabPage3.Controls.Add(Me.Label45)
        Me.tabPage3.Controls.Add(Me.Label44)
        Me.tabPage3.Controls.Add(Me.Label43)
        Me.tabPage3.Controls.Add(Me.Label39)
        Me.tabPage3.Controls.Add(Me.Label38)
        Me.tabPage3.Controls.Add(Me.Label37)
        Me.tabPage3.Controls.Add(Me.Label36)
        Me.tabPage3.Controls.Add(Me.Label35)
        Me.tabPage3.Controls.Add(Me.Label33)
        Me.tabPage3.Controls.Add(Me.Label32)
        Me.tabPage3.Controls.Add(Me.Label29)
        Me.tabPage3.Controls.Add(Me.Label28)
        Me.tabPage3.Controls.Add(Me.Label27)
        Me.tabPage3.Controls.Add(Me.Label26)
        Me.tabPage3.Controls.Add(Me.Label24)
        Me.tabPage3.Controls.Add(Me.txtPenProc444)
        Me.tabPage3.Controls.Add(Me.txtPenProc381)
        Me.tabPage3.Controls.Add(Me.txtPenProc317)
        Me.tabPage3.Controls.Add(Me.txtPenNRB444)
        Me.tabPage3.Controls.Add(Me.txtPenNRB317)
        Me.tabPage3.Controls.Add(Me.txtPenNRB381)
        Me.tabPage3.Controls.Add(Me.txtPenProc762)
        Me.tabPage3.Controls.Add(Me.txtPenMod762)
        Me.tabPage3.Controls.Add(Me.txtPenNRB762)
        Me.tabPage3.Controls.Add(Me.txtPenMod063)
        Me.tabPage3.Controls.Add(Me.txtPenMod127)
        Me.tabPage3.Controls.Add(Me.txtPenMod190)
        Me.tabPage3.Controls.Add(Me.txtPenMod254)
        Me.tabPage3.Controls.Add(Me.txtPenNRB127)
        Me.tabPage3.Controls.Add(Me.txtPenMod381)
        Me.tabPage3.Controls.Add(Me.txtPenMod444)
        Me.tabPage3.Controls.Add(Me.txtPenNRB190)
        Me.tabPage3.Controls.Add(Me.txtPenProc127)
        Me.tabPage3.Controls.Add(Me.txtPenNRB254)
        Me.tabPage3.Controls.Add(Me.txtPenProc190)
        Me.tabPage3.Controls.Add(Me.txtPenMod317)
        Me.tabPage3.Controls.Add(Me.txtPenNRB063)
        Me.tabPage3.Controls.Add(Me.txtPenProc063)
        Me.tabPage3.Controls.Add(Me.txtPenProc254)
        Me.tabPage3.Location = New System.Drawing.Point(4, 22)
        Me.tabPage3.Name = "tabPage3"
        Me.tabPage3.Size = New System.Drawing.Size(656, 408)
        Me.tabPage3.TabIndex = 2
        Me.tabPage3.Text = "Penetration Data"
        Me.tabPage3.UseVisualStyleBackColor = True
        '
        'cmdRefreshPene
        '
        Me.cmdRefreshPene.Location = New System.Drawing.Point(264, 20)
        Me.cmdRefreshPene.Name = "cmdRefreshPene"
        Me.cmdRefreshPene.Size = New System.Drawing.Size(80, 27)
        Me.cmdRefreshPene.TabIndex = 450
        Me.cmdRefreshPene.Text = "Refresh"
        Me.ToolTip1.SetToolTip(Me.cmdRefreshPene, "Copy Mould Numbers from Compaction Data sheet")
        Me.cmdRefreshPene.UseVisualStyleBackColor = True
        '
        'cmdPasteDataPene
        '
        Me.cmdPasteDataPene.Location = New System.Drawing.Point(263, 64)
        Me.cmdPasteDataPene.Name = "cmdPasteDataPene"
        Me.cmdPasteDataPene.Size = New System.Drawing.Size(80, 27)
        Me.cmdPasteDataPene.TabIndex = 48
        Me.cmdPasteDataPene.Text = "Paste Values"
        Me.ToolTip1.SetToolTip(Me.cmdPasteDataPene, "Paste All Load Values from Spreadsheet")
        Me.cmdPasteDataPene.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(103, 48)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(145, 13)
        Me.Label68.TabIndex = 449
        Me.Label68.Text = "Load (kN) for each case"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(8, 48)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(71, 13)
        Me.Label67.TabIndex = 448
        Me.Label67.Text = "Depth (mm)"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(24, 338)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(34, 13)
        Me.Label66.TabIndex = 447
        Me.Label66.Text = "9.525"
        '
        'txtPenProc952
        '
        Me.txtPenProc952.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc952", True))
        Me.txtPenProc952.Location = New System.Drawing.Point(208, 336)
        Me.txtPenProc952.Name = "txtPenProc952"
        Me.txtPenProc952.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc952.TabIndex = 44
        Me.txtPenProc952.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod952
        '
        Me.txtPenMod952.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod952", True))
        Me.txtPenMod952.Location = New System.Drawing.Point(96, 336)
        Me.txtPenMod952.Name = "txtPenMod952"
        Me.txtPenMod952.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod952.TabIndex = 14
        Me.txtPenMod952.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB952
        '
        Me.txtPenNRB952.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB952", True))
        Me.txtPenNRB952.Location = New System.Drawing.Point(152, 336)
        Me.txtPenNRB952.Name = "txtPenNRB952"
        Me.txtPenNRB952.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB952.TabIndex = 29
        Me.txtPenNRB952.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(215, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 443
        Me.Label11.Text = "Proctor"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(159, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 13)
        Me.Label21.TabIndex = 442
        Me.Label21.Text = "NRB"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(104, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 13)
        Me.Label40.TabIndex = 441
        Me.Label40.Text = "MOD"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(94, 13)
        Me.Label30.TabIndex = 425
        Me.Label30.Text = "Compaction Effort:"
        '
        'txtPenProc889
        '
        Me.txtPenProc889.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc889", True))
        Me.txtPenProc889.Location = New System.Drawing.Point(208, 316)
        Me.txtPenProc889.Name = "txtPenProc889"
        Me.txtPenProc889.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc889.TabIndex = 43
        Me.txtPenProc889.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc825
        '
        Me.txtPenProc825.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc825", True))
        Me.txtPenProc825.Location = New System.Drawing.Point(208, 296)
        Me.txtPenProc825.Name = "txtPenProc825"
        Me.txtPenProc825.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc825.TabIndex = 42
        Me.txtPenProc825.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB889
        '
        Me.txtPenNRB889.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB889", True))
        Me.txtPenNRB889.Location = New System.Drawing.Point(152, 316)
        Me.txtPenNRB889.Name = "txtPenNRB889"
        Me.txtPenNRB889.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB889.TabIndex = 28
        Me.txtPenNRB889.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB825
        '
        Me.txtPenNRB825.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB825", True))
        Me.txtPenNRB825.Location = New System.Drawing.Point(152, 296)
        Me.txtPenNRB825.Name = "txtPenNRB825"
        Me.txtPenNRB825.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB825.TabIndex = 27
        Me.txtPenNRB825.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod508
        '
        Me.txtPenMod508.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod508", True))
        Me.txtPenMod508.Location = New System.Drawing.Point(96, 202)
        Me.txtPenMod508.Name = "txtPenMod508"
        Me.txtPenMod508.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod508.TabIndex = 7
        Me.txtPenMod508.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod571
        '
        Me.txtPenMod571.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod571", True))
        Me.txtPenMod571.Location = New System.Drawing.Point(96, 221)
        Me.txtPenMod571.Name = "txtPenMod571"
        Me.txtPenMod571.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod571.TabIndex = 8
        Me.txtPenMod571.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod635
        '
        Me.txtPenMod635.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod635", True))
        Me.txtPenMod635.Location = New System.Drawing.Point(96, 240)
        Me.txtPenMod635.Name = "txtPenMod635"
        Me.txtPenMod635.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod635.TabIndex = 9
        Me.txtPenMod635.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod698
        '
        Me.txtPenMod698.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod698", True))
        Me.txtPenMod698.Location = New System.Drawing.Point(96, 259)
        Me.txtPenMod698.Name = "txtPenMod698"
        Me.txtPenMod698.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod698.TabIndex = 10
        Me.txtPenMod698.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB571
        '
        Me.txtPenNRB571.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB571", True))
        Me.txtPenNRB571.Location = New System.Drawing.Point(152, 221)
        Me.txtPenNRB571.Name = "txtPenNRB571"
        Me.txtPenNRB571.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB571.TabIndex = 23
        Me.txtPenNRB571.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod825
        '
        Me.txtPenMod825.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod825", True))
        Me.txtPenMod825.Location = New System.Drawing.Point(96, 296)
        Me.txtPenMod825.Name = "txtPenMod825"
        Me.txtPenMod825.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod825.TabIndex = 12
        Me.txtPenMod825.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod889
        '
        Me.txtPenMod889.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod889", True))
        Me.txtPenMod889.Location = New System.Drawing.Point(96, 316)
        Me.txtPenMod889.Name = "txtPenMod889"
        Me.txtPenMod889.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod889.TabIndex = 13
        Me.txtPenMod889.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB635
        '
        Me.txtPenNRB635.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB635", True))
        Me.txtPenNRB635.Location = New System.Drawing.Point(152, 240)
        Me.txtPenNRB635.Name = "txtPenNRB635"
        Me.txtPenNRB635.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB635.TabIndex = 24
        Me.txtPenNRB635.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc571
        '
        Me.txtPenProc571.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc571", True))
        Me.txtPenProc571.Location = New System.Drawing.Point(208, 221)
        Me.txtPenProc571.Name = "txtPenProc571"
        Me.txtPenProc571.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc571.TabIndex = 38
        Me.txtPenProc571.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB698
        '
        Me.txtPenNRB698.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB698", True))
        Me.txtPenNRB698.Location = New System.Drawing.Point(152, 259)
        Me.txtPenNRB698.Name = "txtPenNRB698"
        Me.txtPenNRB698.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB698.TabIndex = 25
        Me.txtPenNRB698.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc635
        '
        Me.txtPenProc635.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc635", True))
        Me.txtPenProc635.Location = New System.Drawing.Point(208, 240)
        Me.txtPenProc635.Name = "txtPenProc635"
        Me.txtPenProc635.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc635.TabIndex = 39
        Me.txtPenProc635.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB508
        '
        Me.txtPenNRB508.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB508", True))
        Me.txtPenNRB508.Location = New System.Drawing.Point(152, 202)
        Me.txtPenNRB508.Name = "txtPenNRB508"
        Me.txtPenNRB508.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB508.TabIndex = 22
        Me.txtPenNRB508.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc508
        '
        Me.txtPenProc508.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc508", True))
        Me.txtPenProc508.Location = New System.Drawing.Point(208, 202)
        Me.txtPenProc508.Name = "txtPenProc508"
        Me.txtPenProc508.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc508.TabIndex = 37
        Me.txtPenProc508.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc698
        '
        Me.txtPenProc698.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc698", True))
        Me.txtPenProc698.Location = New System.Drawing.Point(208, 259)
        Me.txtPenProc698.Name = "txtPenProc698"
        Me.txtPenProc698.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc698.TabIndex = 40
        Me.txtPenProc698.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPMould1
        '
        Me.txtPMould1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPMould1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "Mould1", True))
        Me.txtPMould1.Location = New System.Drawing.Point(96, 24)
        Me.txtPMould1.Name = "txtPMould1"
        Me.txtPMould1.ReadOnly = True
        Me.txtPMould1.Size = New System.Drawing.Size(50, 20)
        Me.txtPMould1.TabIndex = 32
        Me.txtPMould1.TabStop = False
        Me.txtPMould1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPMould2
        '
        Me.txtPMould2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPMould2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "Mould2", True))
        Me.txtPMould2.Location = New System.Drawing.Point(151, 24)
        Me.txtPMould2.Name = "txtPMould2"
        Me.txtPMould2.ReadOnly = True
        Me.txtPMould2.Size = New System.Drawing.Size(50, 20)
        Me.txtPMould2.TabIndex = 16
        Me.txtPMould2.TabStop = False
        Me.txtPMould2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPMould3
        '
        Me.txtPMould3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPMould3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "Mould3", True))
        Me.txtPMould3.Location = New System.Drawing.Point(207, 24)
        Me.txtPMould3.Name = "txtPMould3"
        Me.txtPMould3.ReadOnly = True
        Me.txtPMould3.Size = New System.Drawing.Size(50, 20)
        Me.txtPMould3.TabIndex = 0
        Me.txtPMould3.TabStop = False
        Me.txtPMould3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(24, 280)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(39, 13)
        Me.Label45.TabIndex = 418
        Me.Label45.Text = "7.620"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(24, 320)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(34, 13)
        Me.Label44.TabIndex = 417
        Me.Label44.Text = "8.890"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(24, 300)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(34, 13)
        Me.Label43.TabIndex = 416
        Me.Label43.Text = "8.255"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(24, 184)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(34, 13)
        Me.Label39.TabIndex = 415
        Me.Label39.Text = "4.445"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(24, 124)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(39, 13)
        Me.Label38.TabIndex = 414
        Me.Label38.Text = "2.540"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(24, 104)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(34, 13)
        Me.Label37.TabIndex = 413
        Me.Label37.Text = "1.905"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(24, 64)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 13)
        Me.Label36.TabIndex = 412
        Me.Label36.Text = "0.635"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(24, 84)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(34, 13)
        Me.Label35.TabIndex = 411
        Me.Label35.Text = "1.270"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(24, 144)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 13)
        Me.Label33.TabIndex = 410
        Me.Label33.Text = "3.175"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(24, 164)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 13)
        Me.Label32.TabIndex = 409
        Me.Label32.Text = "3.810"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 13)
        Me.Label29.TabIndex = 408
        Me.Label29.Text = "Mould No"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(24, 220)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 13)
        Me.Label28.TabIndex = 407
        Me.Label28.Text = "5.715"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(24, 240)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 13)
        Me.Label27.TabIndex = 406
        Me.Label27.Text = "6.350"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(24, 260)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 13)
        Me.Label26.TabIndex = 405
        Me.Label26.Text = "6.985"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(24, 202)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(39, 13)
        Me.Label24.TabIndex = 404
        Me.Label24.Text = "5.080"
        '
        'txtPenProc444
        '
        Me.txtPenProc444.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc444", True))
        Me.txtPenProc444.Location = New System.Drawing.Point(208, 184)
        Me.txtPenProc444.Name = "txtPenProc444"
        Me.txtPenProc444.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc444.TabIndex = 36
        Me.txtPenProc444.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc381
        '
        Me.txtPenProc381.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc381", True))
        Me.txtPenProc381.Location = New System.Drawing.Point(208, 164)
        Me.txtPenProc381.Name = "txtPenProc381"
        Me.txtPenProc381.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc381.TabIndex = 35
        Me.txtPenProc381.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc317
        '
        Me.txtPenProc317.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc317", True))
        Me.txtPenProc317.Location = New System.Drawing.Point(208, 144)
        Me.txtPenProc317.Name = "txtPenProc317"
        Me.txtPenProc317.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc317.TabIndex = 34
        Me.txtPenProc317.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB444
        '
        Me.txtPenNRB444.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB444", True))
        Me.txtPenNRB444.Location = New System.Drawing.Point(152, 184)
        Me.txtPenNRB444.Name = "txtPenNRB444"
        Me.txtPenNRB444.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB444.TabIndex = 21
        Me.txtPenNRB444.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB317
        '
        Me.txtPenNRB317.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB317", True))
        Me.txtPenNRB317.Location = New System.Drawing.Point(152, 144)
        Me.txtPenNRB317.Name = "txtPenNRB317"
        Me.txtPenNRB317.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB317.TabIndex = 19
        Me.txtPenNRB317.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB381
        '
        Me.txtPenNRB381.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB381", True))
        Me.txtPenNRB381.Location = New System.Drawing.Point(152, 164)
        Me.txtPenNRB381.Name = "txtPenNRB381"
        Me.txtPenNRB381.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB381.TabIndex = 20
        Me.txtPenNRB381.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc762
        '
        Me.txtPenProc762.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc762", True))
        Me.txtPenProc762.Location = New System.Drawing.Point(208, 278)
        Me.txtPenProc762.Name = "txtPenProc762"
        Me.txtPenProc762.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc762.TabIndex = 41
        Me.txtPenProc762.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod762
        '
        Me.txtPenMod762.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod762", True))
        Me.txtPenMod762.Location = New System.Drawing.Point(96, 278)
        Me.txtPenMod762.Name = "txtPenMod762"
        Me.txtPenMod762.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod762.TabIndex = 11
        Me.txtPenMod762.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB762
        '
        Me.txtPenNRB762.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB762", True))
        Me.txtPenNRB762.Location = New System.Drawing.Point(152, 278)
        Me.txtPenNRB762.Name = "txtPenNRB762"
        Me.txtPenNRB762.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB762.TabIndex = 26
        Me.txtPenNRB762.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod063
        '
        Me.txtPenMod063.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod063", True))
        Me.txtPenMod063.Location = New System.Drawing.Point(96, 64)
        Me.txtPenMod063.Name = "txtPenMod063"
        Me.txtPenMod063.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod063.TabIndex = 0
        Me.txtPenMod063.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod127
        '
        Me.txtPenMod127.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod127", True))
        Me.txtPenMod127.Location = New System.Drawing.Point(96, 84)
        Me.txtPenMod127.Name = "txtPenMod127"
        Me.txtPenMod127.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod127.TabIndex = 1
        Me.txtPenMod127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod190
        '
        Me.txtPenMod190.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod190", True))
        Me.txtPenMod190.Location = New System.Drawing.Point(96, 104)
        Me.txtPenMod190.Name = "txtPenMod190"
        Me.txtPenMod190.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod190.TabIndex = 2
        Me.txtPenMod190.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod254
        '
        Me.txtPenMod254.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod254", True))
        Me.txtPenMod254.Location = New System.Drawing.Point(96, 124)
        Me.txtPenMod254.Name = "txtPenMod254"
        Me.txtPenMod254.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod254.TabIndex = 3
        Me.txtPenMod254.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB127
        '
        Me.txtPenNRB127.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB127", True))
        Me.txtPenNRB127.Location = New System.Drawing.Point(152, 84)
        Me.txtPenNRB127.Name = "txtPenNRB127"
        Me.txtPenNRB127.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB127.TabIndex = 16
        Me.txtPenNRB127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod381
        '
        Me.txtPenMod381.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod381", True))
        Me.txtPenMod381.Location = New System.Drawing.Point(96, 164)
        Me.txtPenMod381.Name = "txtPenMod381"
        Me.txtPenMod381.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod381.TabIndex = 5
        Me.txtPenMod381.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod444
        '
        Me.txtPenMod444.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod444", True))
        Me.txtPenMod444.Location = New System.Drawing.Point(96, 184)
        Me.txtPenMod444.Name = "txtPenMod444"
        Me.txtPenMod444.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod444.TabIndex = 6
        Me.txtPenMod444.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB190
        '
        Me.txtPenNRB190.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB190", True))
        Me.txtPenNRB190.Location = New System.Drawing.Point(152, 104)
        Me.txtPenNRB190.Name = "txtPenNRB190"
        Me.txtPenNRB190.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB190.TabIndex = 17
        Me.txtPenNRB190.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc127
        '
        Me.txtPenProc127.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc127", True))
        Me.txtPenProc127.Location = New System.Drawing.Point(208, 84)
        Me.txtPenProc127.Name = "txtPenProc127"
        Me.txtPenProc127.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc127.TabIndex = 31
        Me.txtPenProc127.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB254
        '
        Me.txtPenNRB254.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB254", True))
        Me.txtPenNRB254.Location = New System.Drawing.Point(152, 124)
        Me.txtPenNRB254.Name = "txtPenNRB254"
        Me.txtPenNRB254.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB254.TabIndex = 18
        Me.txtPenNRB254.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc190
        '
        Me.txtPenProc190.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc190", True))
        Me.txtPenProc190.Location = New System.Drawing.Point(208, 104)
        Me.txtPenProc190.Name = "txtPenProc190"
        Me.txtPenProc190.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc190.TabIndex = 32
        Me.txtPenProc190.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenMod317
        '
        Me.txtPenMod317.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenMod317", True))
        Me.txtPenMod317.Location = New System.Drawing.Point(96, 144)
        Me.txtPenMod317.Name = "txtPenMod317"
        Me.txtPenMod317.Size = New System.Drawing.Size(50, 20)
        Me.txtPenMod317.TabIndex = 4
        Me.txtPenMod317.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenNRB063
        '
        Me.txtPenNRB063.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenNRB063", True))
        Me.txtPenNRB063.Location = New System.Drawing.Point(152, 64)
        Me.txtPenNRB063.Name = "txtPenNRB063"
        Me.txtPenNRB063.Size = New System.Drawing.Size(50, 20)
        Me.txtPenNRB063.TabIndex = 15
        Me.txtPenNRB063.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc063
        '
        Me.txtPenProc063.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc063", True))
        Me.txtPenProc063.Location = New System.Drawing.Point(208, 64)
        Me.txtPenProc063.Name = "txtPenProc063"
        Me.txtPenProc063.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc063.TabIndex = 30
        Me.txtPenProc063.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPenProc254
        '
        Me.txtPenProc254.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PenProc254", True))
        Me.txtPenProc254.Location = New System.Drawing.Point(208, 124)
        Me.txtPenProc254.Name = "txtPenProc254"
        Me.txtPenProc254.Size = New System.Drawing.Size(50, 20)
        Me.txtPenProc254.TabIndex = 33
        Me.txtPenProc254.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabPage4
        '
        Me.tabPage4.Controls.Add(Me.cmdPlotCorr3)
        Me.tabPage4.Controls.Add(Me.cmdPlotCorr2)
        Me.tabPage4.Controls.Add(Me.cmdPlotCorr1)
        Me.tabPage4.Controls.Add(Me.nudProcSlope)
        Me.tabPage4.Controls.Add(Me.nudProcXint)
        Me.tabPage4.Controls.Add(Me.Label64)
        Me.tabPage4.Controls.Add(Me.Label65)
        Me.tabPage4.Controls.Add(Me.nudNRBSlope)
        Me.tabPage4.Controls.Add(Me.nudNRBXint)
        Me.tabPage4.Controls.Add(Me.Label62)
        Me.tabPage4.Controls.Add(Me.Label63)
        Me.tabPage4.Controls.Add(Me.nudModSlope)
        Me.tabPage4.Controls.Add(Me.nudModXint)
        Me.tabPage4.Controls.Add(Me.Label60)
        Me.tabPage4.Controls.Add(Me.Label61)
        Me.tabPage4.Controls.Add(Me.Label54)
        Me.tabPage4.Controls.Add(Me.Label57)
        Me.tabPage4.Controls.Add(Me.Label58)
        Me.tabPage4.Controls.Add(Me.Label59)
        Me.tabPage4.Controls.Add(Me.cmdGraphGuess)
        Me.tabPage4.Controls.Add(Me.GroupBox1)
        Me.tabPage4.Controls.Add(Me.cmdGraphPlot)
        Me.tabPage4.Controls.Add(Me.pbxGraphCalc)
        Me.tabPage4.Location = New System.Drawing.Point(4, 22)
        Me.tabPage4.Name = "tabPage4"
        Me.tabPage4.Size = New System.Drawing.Size(656, 408)
        Me.tabPage4.TabIndex = 3
        Me.tabPage4.Text = "Curve Correction"
        Me.tabPage4.UseVisualStyleBackColor = True
        '
        'cmdPlotCorr3
        '
        Me.cmdPlotCorr3.Font = New System.Drawing.Font("Wingdings 3", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmdPlotCorr3.Location = New System.Drawing.Point(152, 276)
        Me.cmdPlotCorr3.Name = "cmdPlotCorr3"
        Me.cmdPlotCorr3.Size = New System.Drawing.Size(24, 27)
        Me.cmdPlotCorr3.TabIndex = 20
        Me.cmdPlotCorr3.Text = "}"
        Me.ToolTip1.SetToolTip(Me.cmdPlotCorr3, "Plot on Graph >")
        Me.cmdPlotCorr3.UseVisualStyleBackColor = True
        '
        'cmdPlotCorr2
        '
        Me.cmdPlotCorr2.Font = New System.Drawing.Font("Wingdings 3", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmdPlotCorr2.Location = New System.Drawing.Point(152, 212)
        Me.cmdPlotCorr2.Name = "cmdPlotCorr2"
        Me.cmdPlotCorr2.Size = New System.Drawing.Size(24, 27)
        Me.cmdPlotCorr2.TabIndex = 14
        Me.cmdPlotCorr2.Text = "}"
        Me.ToolTip1.SetToolTip(Me.cmdPlotCorr2, "Plot on Graph >")
        Me.cmdPlotCorr2.UseVisualStyleBackColor = True
        '
        'cmdPlotCorr1
        '
        Me.cmdPlotCorr1.Font = New System.Drawing.Font("Wingdings 3", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmdPlotCorr1.Location = New System.Drawing.Point(152, 148)
        Me.cmdPlotCorr1.Name = "cmdPlotCorr1"
        Me.cmdPlotCorr1.Size = New System.Drawing.Size(24, 27)
        Me.cmdPlotCorr1.TabIndex = 8
        Me.cmdPlotCorr1.Text = "}"
        Me.ToolTip1.SetToolTip(Me.cmdPlotCorr1, "Plot on Graph >")
        Me.cmdPlotCorr1.UseVisualStyleBackColor = True
        '
        'nudProcSlope
        '
        Me.nudProcSlope.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CBRBindingSource, "ProcSlope", True))
        Me.nudProcSlope.DecimalPlaces = 2
        Me.nudProcSlope.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudProcSlope.Location = New System.Drawing.Point(88, 288)
        Me.nudProcSlope.Name = "nudProcSlope"
        Me.nudProcSlope.Size = New System.Drawing.Size(64, 20)
        Me.nudProcSlope.TabIndex = 19
        Me.nudProcSlope.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudProcSlope.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.nudProcSlope, "Use Scroll buttons to increase or decrease, or type your own value")
        '
        'nudProcXint
        '
        Me.nudProcXint.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CBRBindingSource, "ProcXint", True))
        Me.nudProcXint.DecimalPlaces = 2
        Me.nudProcXint.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudProcXint.Location = New System.Drawing.Point(88, 268)
        Me.nudProcXint.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.nudProcXint.Name = "nudProcXint"
        Me.nudProcXint.Size = New System.Drawing.Size(64, 20)
        Me.nudProcXint.TabIndex = 17
        Me.nudProcXint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudProcXint.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.nudProcXint, "Use Scroll buttons to increase or decrease, or type your own value")
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(16, 292)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(64, 13)
        Me.Label64.TabIndex = 18
        Me.Label64.Text = "Slope dy/dx"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(16, 272)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(58, 13)
        Me.Label65.TabIndex = 16
        Me.Label65.Text = "X-intercept"
        '
        'nudNRBSlope
        '
        Me.nudNRBSlope.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CBRBindingSource, "NRBSlope", True))
        Me.nudNRBSlope.DecimalPlaces = 2
        Me.nudNRBSlope.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudNRBSlope.Location = New System.Drawing.Point(88, 224)
        Me.nudNRBSlope.Name = "nudNRBSlope"
        Me.nudNRBSlope.Size = New System.Drawing.Size(64, 20)
        Me.nudNRBSlope.TabIndex = 13
        Me.nudNRBSlope.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudNRBSlope.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.nudNRBSlope, "Use Scroll buttons to increase or decrease, or type your own value")
        '
        'nudNRBXint
        '
        Me.nudNRBXint.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CBRBindingSource, "NRBXint", True))
        Me.nudNRBXint.DecimalPlaces = 2
        Me.nudNRBXint.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudNRBXint.Location = New System.Drawing.Point(88, 204)
        Me.nudNRBXint.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.nudNRBXint.Name = "nudNRBXint"
        Me.nudNRBXint.Size = New System.Drawing.Size(64, 20)
        Me.nudNRBXint.TabIndex = 11
        Me.nudNRBXint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudNRBXint.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.nudNRBXint, "Use Scroll buttons to increase or decrease, or type your own value")
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(16, 228)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(64, 13)
        Me.Label62.TabIndex = 12
        Me.Label62.Text = "Slope dy/dx"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(16, 208)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(58, 13)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "X-intercept"
        '
        'nudModSlope
        '
        Me.nudModSlope.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CBRBindingSource, "ModSlope", True))
        Me.nudModSlope.DecimalPlaces = 2
        Me.nudModSlope.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudModSlope.Location = New System.Drawing.Point(88, 160)
        Me.nudModSlope.Name = "nudModSlope"
        Me.nudModSlope.Size = New System.Drawing.Size(64, 20)
        Me.nudModSlope.TabIndex = 7
        Me.nudModSlope.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudModSlope.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.nudModSlope, "Use Scroll buttons to increase or decrease, or type your own value")
        '
        'nudModXint
        '
        Me.nudModXint.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CBRBindingSource, "ModXint", True))
        Me.nudModXint.DecimalPlaces = 2
        Me.nudModXint.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudModXint.Location = New System.Drawing.Point(88, 140)
        Me.nudModXint.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.nudModXint.Name = "nudModXint"
        Me.nudModXint.Size = New System.Drawing.Size(64, 20)
        Me.nudModXint.TabIndex = 5
        Me.nudModXint.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudModXint.ThousandsSeparator = True
        Me.ToolTip1.SetToolTip(Me.nudModXint, "Use Scroll buttons to increase or decrease, or type your own value")
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(16, 164)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(64, 13)
        Me.Label60.TabIndex = 6
        Me.Label60.Text = "Slope dy/dx"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(16, 144)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(58, 13)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "X-intercept"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(8, 252)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(41, 13)
        Me.Label54.TabIndex = 15
        Me.Label54.Text = "Proctor"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(8, 188)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(30, 13)
        Me.Label57.TabIndex = 9
        Me.Label57.Text = "NRB"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(8, 124)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(32, 13)
        Me.Label58.TabIndex = 3
        Me.Label58.Text = "MOD"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(8, 100)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(140, 13)
        Me.Label59.TabIndex = 2
        Me.Label59.Text = "Leftmost Correction for:"
        '
        'cmdGraphGuess
        '
        Me.cmdGraphGuess.Location = New System.Drawing.Point(96, 56)
        Me.cmdGraphGuess.Name = "cmdGraphGuess"
        Me.cmdGraphGuess.Size = New System.Drawing.Size(80, 27)
        Me.cmdGraphGuess.TabIndex = 2
        Me.cmdGraphGuess.Text = "&Best Guess"
        Me.ToolTip1.SetToolTip(Me.cmdGraphGuess, "Recalculate X-intercept and Slope for selected Test")
        Me.cmdGraphGuess.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optProctor)
        Me.GroupBox1.Controls.Add(Me.optNRB)
        Me.GroupBox1.Controls.Add(Me.optMOD)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 44)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Which Test?"
        '
        'optProctor
        '
        Me.optProctor.AutoSize = True
        Me.optProctor.Location = New System.Drawing.Point(112, 16)
        Me.optProctor.Name = "optProctor"
        Me.optProctor.Size = New System.Drawing.Size(59, 17)
        Me.optProctor.TabIndex = 2
        Me.optProctor.Text = "Proctor"
        Me.optProctor.UseVisualStyleBackColor = True
        '
        'optNRB
        '
        Me.optNRB.AutoSize = True
        Me.optNRB.Location = New System.Drawing.Point(64, 16)
        Me.optNRB.Name = "optNRB"
        Me.optNRB.Size = New System.Drawing.Size(48, 17)
        Me.optNRB.TabIndex = 1
        Me.optNRB.Text = "NRB"
        Me.optNRB.UseVisualStyleBackColor = True
        '
        'optMOD
        '
        Me.optMOD.AutoSize = True
        Me.optMOD.Checked = True
        Me.optMOD.Location = New System.Drawing.Point(8, 16)
        Me.optMOD.Name = "optMOD"
        Me.optMOD.Size = New System.Drawing.Size(50, 17)
        Me.optMOD.TabIndex = 0
        Me.optMOD.TabStop = True
        Me.optMOD.Text = "MOD"
        Me.optMOD.UseVisualStyleBackColor = True
        '
        'cmdGraphPlot
        '
        Me.cmdGraphPlot.Location = New System.Drawing.Point(8, 56)
        Me.cmdGraphPlot.Name = "cmdGraphPlot"
        Me.cmdGraphPlot.Size = New System.Drawing.Size(80, 27)
        Me.cmdGraphPlot.TabIndex = 1
        Me.cmdGraphPlot.Text = "&Plot Graph"
        Me.ToolTip1.SetToolTip(Me.cmdGraphPlot, "Plot the Graph for selected Test")
        Me.cmdGraphPlot.UseVisualStyleBackColor = True
        '
        'pbxGraphCalc
        '
        Me.pbxGraphCalc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxGraphCalc.BackColor = System.Drawing.Color.White
        Me.pbxGraphCalc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxGraphCalc.Location = New System.Drawing.Point(184, 0)
        Me.pbxGraphCalc.Name = "pbxGraphCalc"
        Me.pbxGraphCalc.Size = New System.Drawing.Size(472, 408)
        Me.pbxGraphCalc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxGraphCalc.TabIndex = 347
        Me.pbxGraphCalc.TabStop = False
        '
        'tabPage6
        '
        Me.tabPage6.Controls.Add(Me.txtSwellProc)
        Me.tabPage6.Controls.Add(Me.txtSwellNRB)
        Me.tabPage6.Controls.Add(Me.txtSwellMOD)
        Me.tabPage6.Controls.Add(Me.txtCompacProc)
        Me.tabPage6.Controls.Add(Me.txtCompacMOD)
        Me.tabPage6.Controls.Add(Me.txtCompacNRB)
        Me.tabPage6.Controls.Add(Me.cmdPlotFinalSwell)
        Me.tabPage6.Controls.Add(Me.cmdPlotFinalCBR)
        Me.tabPage6.Controls.Add(Me.txtSwell100)
        Me.tabPage6.Controls.Add(Me.txtCBR100)
        Me.tabPage6.Controls.Add(Me.Label95)
        Me.tabPage6.Controls.Add(Me.txtSwell98)
        Me.tabPage6.Controls.Add(Me.txtCBR98)
        Me.tabPage6.Controls.Add(Me.txtSwell97)
        Me.tabPage6.Controls.Add(Me.txtCBR97)
        Me.tabPage6.Controls.Add(Me.Label93)
        Me.tabPage6.Controls.Add(Me.Label94)
        Me.tabPage6.Controls.Add(Me.Label90)
        Me.tabPage6.Controls.Add(Me.Label91)
        Me.tabPage6.Controls.Add(Me.Label92)
        Me.tabPage6.Controls.Add(Me.Label86)
        Me.tabPage6.Controls.Add(Me.Label87)
        Me.tabPage6.Controls.Add(Me.Label88)
        Me.tabPage6.Controls.Add(Me.Label89)
        Me.tabPage6.Controls.Add(Me.txtCBR95)
        Me.tabPage6.Controls.Add(Me.txtCBR93)
        Me.tabPage6.Controls.Add(Me.txtCBR90)
        Me.tabPage6.Controls.Add(Me.Label81)
        Me.tabPage6.Controls.Add(Me.Label82)
        Me.tabPage6.Controls.Add(Me.Label83)
        Me.tabPage6.Controls.Add(Me.Label84)
        Me.tabPage6.Controls.Add(Me.txtCBRmod)
        Me.tabPage6.Controls.Add(Me.grpUseMOD)
        Me.tabPage6.Controls.Add(Me.grpUseNRB)
        Me.tabPage6.Controls.Add(Me.grpUseProc)
        Me.tabPage6.Controls.Add(Me.Label72)
        Me.tabPage6.Controls.Add(Me.cmdResults)
        Me.tabPage6.Controls.Add(Me.Label55)
        Me.tabPage6.Controls.Add(Me.Label56)
        Me.tabPage6.Controls.Add(Me.Label69)
        Me.tabPage6.Controls.Add(Me.Label70)
        Me.tabPage6.Controls.Add(Me.Label71)
        Me.tabPage6.Controls.Add(Me.Label73)
        Me.tabPage6.Controls.Add(Me.Label74)
        Me.tabPage6.Controls.Add(Me.Label75)
        Me.tabPage6.Controls.Add(Me.Label76)
        Me.tabPage6.Controls.Add(Me.Label77)
        Me.tabPage6.Controls.Add(Me.Label78)
        Me.tabPage6.Controls.Add(Me.Label79)
        Me.tabPage6.Controls.Add(Me.txtCBRnrb)
        Me.tabPage6.Controls.Add(Me.txtCBRproc)
        Me.tabPage6.Controls.Add(Me.txtCorrProc1)
        Me.tabPage6.Controls.Add(Me.txtCorrProc2)
        Me.tabPage6.Controls.Add(Me.txtCorrProc3)
        Me.tabPage6.Controls.Add(Me.txtCorrNRB2)
        Me.tabPage6.Controls.Add(Me.txtCorrNRB3)
        Me.tabPage6.Controls.Add(Me.txtCorrMOD2)
        Me.tabPage6.Controls.Add(Me.txtCorrMOD3)
        Me.tabPage6.Controls.Add(Me.txtCorrNRB1)
        Me.tabPage6.Controls.Add(Me.txtCorrMOD1)
        Me.tabPage6.Controls.Add(Me.pbxGraphResult)
        Me.tabPage6.Location = New System.Drawing.Point(4, 22)
        Me.tabPage6.Name = "tabPage6"
        Me.tabPage6.Size = New System.Drawing.Size(656, 408)
        Me.tabPage6.TabIndex = 5
        Me.tabPage6.Text = "Results"
        Me.tabPage6.UseVisualStyleBackColor = True
        '
        'txtSwellProc
        '
        Me.txtSwellProc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSwellProc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercSwell3", True))
        Me.txtSwellProc.Location = New System.Drawing.Point(224, 288)
        Me.txtSwellProc.Name = "txtSwellProc"
        Me.txtSwellProc.Size = New System.Drawing.Size(50, 20)
        Me.txtSwellProc.TabIndex = 58
        Me.txtSwellProc.TabStop = False
        Me.txtSwellProc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSwellNRB
        '
        Me.txtSwellNRB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSwellNRB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercSwell2", True))
        Me.txtSwellNRB.Location = New System.Drawing.Point(152, 288)
        Me.txtSwellNRB.Name = "txtSwellNRB"
        Me.txtSwellNRB.Size = New System.Drawing.Size(50, 20)
        Me.txtSwellNRB.TabIndex = 64
        Me.txtSwellNRB.TabStop = False
        Me.txtSwellNRB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSwellMOD
        '
        Me.txtSwellMOD.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSwellMOD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercSwell1", True))
        Me.txtSwellMOD.Location = New System.Drawing.Point(80, 288)
        Me.txtSwellMOD.Name = "txtSwellMOD"
        Me.txtSwellMOD.Size = New System.Drawing.Size(50, 20)
        Me.txtSwellMOD.TabIndex = 70
        Me.txtSwellMOD.TabStop = False
        Me.txtSwellMOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCompacProc
        '
        Me.txtCompacProc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompacProc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercComp3", True))
        Me.txtCompacProc.Location = New System.Drawing.Point(224, 248)
        Me.txtCompacProc.Name = "txtCompacProc"
        Me.txtCompacProc.Size = New System.Drawing.Size(50, 20)
        Me.txtCompacProc.TabIndex = 54
        Me.txtCompacProc.TabStop = False
        Me.txtCompacProc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCompacMOD
        '
        Me.txtCompacMOD.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompacMOD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercComp1", True))
        Me.txtCompacMOD.Location = New System.Drawing.Point(80, 248)
        Me.txtCompacMOD.Name = "txtCompacMOD"
        Me.txtCompacMOD.Size = New System.Drawing.Size(50, 20)
        Me.txtCompacMOD.TabIndex = 66
        Me.txtCompacMOD.TabStop = False
        Me.txtCompacMOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCompacNRB
        '
        Me.txtCompacNRB.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompacNRB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "PercComp2", True))
        Me.txtCompacNRB.Location = New System.Drawing.Point(152, 248)
        Me.txtCompacNRB.Name = "txtCompacNRB"
        Me.txtCompacNRB.Size = New System.Drawing.Size(50, 20)
        Me.txtCompacNRB.TabIndex = 60
        Me.txtCompacNRB.TabStop = False
        Me.txtCompacNRB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdPlotFinalSwell
        '
        Me.cmdPlotFinalSwell.Font = New System.Drawing.Font("Wingdings 3", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmdPlotFinalSwell.Location = New System.Drawing.Point(280, 288)
        Me.cmdPlotFinalSwell.Name = "cmdPlotFinalSwell"
        Me.cmdPlotFinalSwell.Size = New System.Drawing.Size(24, 20)
        Me.cmdPlotFinalSwell.TabIndex = 74
        Me.cmdPlotFinalSwell.Text = "}"
        Me.ToolTip1.SetToolTip(Me.cmdPlotFinalSwell, "Plot Swell Graph >")
        Me.cmdPlotFinalSwell.UseVisualStyleBackColor = True
        '
        'cmdPlotFinalCBR
        '
        Me.cmdPlotFinalCBR.Font = New System.Drawing.Font("Wingdings 3", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmdPlotFinalCBR.Location = New System.Drawing.Point(280, 268)
        Me.cmdPlotFinalCBR.Name = "cmdPlotFinalCBR"
        Me.cmdPlotFinalCBR.Size = New System.Drawing.Size(24, 20)
        Me.cmdPlotFinalCBR.TabIndex = 72
        Me.cmdPlotFinalCBR.Text = "}"
        Me.ToolTip1.SetToolTip(Me.cmdPlotFinalCBR, "Plot CBR Graph >")
        Me.cmdPlotFinalCBR.UseVisualStyleBackColor = True
        '
        'txtSwell100
        '
        Me.txtSwell100.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSwell100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "Swell", True))
        Me.txtSwell100.Location = New System.Drawing.Point(264, 376)
        Me.txtSwell100.Name = "txtSwell100"
        Me.txtSwell100.Size = New System.Drawing.Size(40, 20)
        Me.txtSwell100.TabIndex = 86
        Me.txtSwell100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCBR100
        '
        Me.txtCBR100.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBR100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "CBR100", True))
        Me.txtCBR100.Location = New System.Drawing.Point(264, 356)
        Me.txtCBR100.Name = "txtCBR100"
        Me.txtCBR100.Size = New System.Drawing.Size(40, 20)
        Me.txtCBR100.TabIndex = 85
        Me.txtCBR100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(272, 340)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(33, 13)
        Me.Label95.TabIndex = 537
        Me.Label95.Text = "100%"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtSwell98
        '
        Me.txtSwell98.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSwell98.Location = New System.Drawing.Point(224, 376)
        Me.txtSwell98.Name = "txtSwell98"
        Me.txtSwell98.Size = New System.Drawing.Size(40, 20)
        Me.txtSwell98.TabIndex = 84
        Me.txtSwell98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSwell98.Visible = False
        '
        'txtCBR98
        '
        Me.txtCBR98.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBR98.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "CBR98", True))
        Me.txtCBR98.Location = New System.Drawing.Point(224, 356)
        Me.txtCBR98.Name = "txtCBR98"
        Me.txtCBR98.Size = New System.Drawing.Size(40, 20)
        Me.txtCBR98.TabIndex = 83
        Me.txtCBR98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSwell97
        '
        Me.txtSwell97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSwell97.Location = New System.Drawing.Point(184, 376)
        Me.txtSwell97.Name = "txtSwell97"
        Me.txtSwell97.Size = New System.Drawing.Size(40, 20)
        Me.txtSwell97.TabIndex = 82
        Me.txtSwell97.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSwell97.Visible = False
        '
        'txtCBR97
        '
        Me.txtCBR97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBR97.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "CBR97", True))
        Me.txtCBR97.Location = New System.Drawing.Point(184, 356)
        Me.txtCBR97.Name = "txtCBR97"
        Me.txtCBR97.Size = New System.Drawing.Size(40, 20)
        Me.txtCBR97.TabIndex = 81
        Me.txtCBR97.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(112, 340)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(27, 13)
        Me.Label93.TabIndex = 530
        Me.Label93.Text = "93%"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(192, 340)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(27, 13)
        Me.Label94.TabIndex = 529
        Me.Label94.Text = "97%"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(72, 340)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(27, 13)
        Me.Label90.TabIndex = 527
        Me.Label90.Text = "90%"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(152, 340)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(27, 13)
        Me.Label91.TabIndex = 526
        Me.Label91.Text = "95%"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(232, 340)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(27, 13)
        Me.Label92.TabIndex = 525
        Me.Label92.Text = "98%"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(13, 380)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(49, 13)
        Me.Label86.TabIndex = 520
        Me.Label86.Text = "Swell (%)"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(56, 320)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(248, 13)
        Me.Label87.TabIndex = 519
        Me.Label87.Text = "Results Interpolated using 2 Straight lines:"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(16, 340)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(48, 13)
        Me.Label88.TabIndex = 518
        Me.Label88.Text = "% Comp."
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(16, 360)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(46, 13)
        Me.Label89.TabIndex = 517
        Me.Label89.Text = "CBR (%)"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCBR95
        '
        Me.txtCBR95.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBR95.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "CBR95", True))
        Me.txtCBR95.Location = New System.Drawing.Point(144, 356)
        Me.txtCBR95.Name = "txtCBR95"
        Me.txtCBR95.Size = New System.Drawing.Size(40, 20)
        Me.txtCBR95.TabIndex = 80
        Me.txtCBR95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCBR93
        '
        Me.txtCBR93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBR93.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "CBR93", True))
        Me.txtCBR93.Location = New System.Drawing.Point(104, 356)
        Me.txtCBR93.Name = "txtCBR93"
        Me.txtCBR93.Size = New System.Drawing.Size(40, 20)
        Me.txtCBR93.TabIndex = 78
        Me.txtCBR93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCBR90
        '
        Me.txtCBR90.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBR90.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "CBR90", True))
        Me.txtCBR90.Location = New System.Drawing.Point(64, 356)
        Me.txtCBR90.Name = "txtCBR90"
        Me.txtCBR90.Size = New System.Drawing.Size(40, 20)
        Me.txtCBR90.TabIndex = 76
        Me.txtCBR90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(25, 292)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(49, 13)
        Me.Label81.TabIndex = 503
        Me.Label81.Text = "Swell (%)"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(96, 228)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(131, 13)
        Me.Label82.TabIndex = 502
        Me.Label82.Text = "Data For Interpolation"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(0, 252)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(74, 13)
        Me.Label83.TabIndex = 501
        Me.Label83.Text = "% Compaction"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(28, 272)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(46, 13)
        Me.Label84.TabIndex = 500
        Me.Label84.Text = "CBR (%)"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCBRmod
        '
        Me.txtCBRmod.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRmod.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "CBRMod", True))
        Me.txtCBRmod.Location = New System.Drawing.Point(80, 268)
        Me.txtCBRmod.Name = "txtCBRmod"
        Me.txtCBRmod.Size = New System.Drawing.Size(50, 20)
        Me.txtCBRmod.TabIndex = 68
        Me.txtCBRmod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpUseMOD
        '
        Me.grpUseMOD.Controls.Add(Me.optUseMOD3)
        Me.grpUseMOD.Controls.Add(Me.optUseMOD2)
        Me.grpUseMOD.Controls.Add(Me.optUseMOD1)
        Me.grpUseMOD.Controls.Add(Me.txtCBRmod1)
        Me.grpUseMOD.Controls.Add(Me.txtCBRmod3)
        Me.grpUseMOD.Controls.Add(Me.txtCBRmod2)
        Me.grpUseMOD.Controls.Add(Me.txtModUse)
        Me.grpUseMOD.Location = New System.Drawing.Point(72, 140)
        Me.grpUseMOD.Name = "grpUseMOD"
        Me.grpUseMOD.Size = New System.Drawing.Size(72, 80)
        Me.grpUseMOD.TabIndex = 496
        Me.grpUseMOD.TabStop = False
        '
        'optUseMOD3
        '
        Me.optUseMOD3.AutoSize = True
        Me.optUseMOD3.Location = New System.Drawing.Point(56, 56)
        Me.optUseMOD3.Name = "optUseMOD3"
        Me.optUseMOD3.Size = New System.Drawing.Size(14, 13)
        Me.optUseMOD3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.optUseMOD3, "Use 7.620 mm MOD")
        Me.optUseMOD3.UseVisualStyleBackColor = True
        '
        'optUseMOD2
        '
        Me.optUseMOD2.AutoSize = True
        Me.optUseMOD2.Location = New System.Drawing.Point(56, 36)
        Me.optUseMOD2.Name = "optUseMOD2"
        Me.optUseMOD2.Size = New System.Drawing.Size(14, 13)
        Me.optUseMOD2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.optUseMOD2, "Use 5.080 mm MOD")
        Me.optUseMOD2.UseVisualStyleBackColor = True
        '
        'optUseMOD1
        '
        Me.optUseMOD1.AutoSize = True
        Me.optUseMOD1.Checked = True
        Me.optUseMOD1.Location = New System.Drawing.Point(56, 16)
        Me.optUseMOD1.Name = "optUseMOD1"
        Me.optUseMOD1.Size = New System.Drawing.Size(14, 13)
        Me.optUseMOD1.TabIndex = 0
        Me.optUseMOD1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.optUseMOD1, "Use 2.540 mm MOD")
        Me.optUseMOD1.UseVisualStyleBackColor = True
        '
        'txtCBRmod1
        '
        Me.txtCBRmod1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRmod1.Location = New System.Drawing.Point(8, 12)
        Me.txtCBRmod1.Name = "txtCBRmod1"
        Me.txtCBRmod1.ReadOnly = True
        Me.txtCBRmod1.Size = New System.Drawing.Size(46, 20)
        Me.txtCBRmod1.TabIndex = 48
        Me.txtCBRmod1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCBRmod3
        '
        Me.txtCBRmod3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRmod3.Location = New System.Drawing.Point(8, 52)
        Me.txtCBRmod3.Name = "txtCBRmod3"
        Me.txtCBRmod3.ReadOnly = True
        Me.txtCBRmod3.Size = New System.Drawing.Size(46, 20)
        Me.txtCBRmod3.TabIndex = 52
        Me.txtCBRmod3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCBRmod2
        '
        Me.txtCBRmod2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRmod2.Location = New System.Drawing.Point(8, 32)
        Me.txtCBRmod2.Name = "txtCBRmod2"
        Me.txtCBRmod2.ReadOnly = True
        Me.txtCBRmod2.Size = New System.Drawing.Size(46, 20)
        Me.txtCBRmod2.TabIndex = 50
        Me.txtCBRmod2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtModUse
        '
        Me.txtModUse.BackColor = System.Drawing.Color.Yellow
        Me.txtModUse.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "ModUse", True))
        Me.txtModUse.Location = New System.Drawing.Point(56, -4)
        Me.txtModUse.Name = "txtModUse"
        Me.txtModUse.ReadOnly = True
        Me.txtModUse.Size = New System.Drawing.Size(24, 20)
        Me.txtModUse.TabIndex = 516
        Me.txtModUse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtModUse.Visible = False
        '
        'grpUseNRB
        '
        Me.grpUseNRB.Controls.Add(Me.optUseNRB3)
        Me.grpUseNRB.Controls.Add(Me.optUseNRB2)
        Me.grpUseNRB.Controls.Add(Me.optUseNRB1)
        Me.grpUseNRB.Controls.Add(Me.txtCBRnrb1)
        Me.grpUseNRB.Controls.Add(Me.txtCBRnrb3)
        Me.grpUseNRB.Controls.Add(Me.txtCBRnrb2)
        Me.grpUseNRB.Controls.Add(Me.txtNRBUse)
        Me.grpUseNRB.Location = New System.Drawing.Point(144, 140)
        Me.grpUseNRB.Name = "grpUseNRB"
        Me.grpUseNRB.Size = New System.Drawing.Size(72, 80)
        Me.grpUseNRB.TabIndex = 496
        Me.grpUseNRB.TabStop = False
        '
        'optUseNRB3
        '
        Me.optUseNRB3.AutoSize = True
        Me.optUseNRB3.Location = New System.Drawing.Point(56, 56)
        Me.optUseNRB3.Name = "optUseNRB3"
        Me.optUseNRB3.Size = New System.Drawing.Size(14, 13)
        Me.optUseNRB3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.optUseNRB3, "Use 7.620 mm NRB")
        Me.optUseNRB3.UseVisualStyleBackColor = True
        '
        'optUseNRB2
        '
        Me.optUseNRB2.AutoSize = True
        Me.optUseNRB2.Location = New System.Drawing.Point(56, 36)
        Me.optUseNRB2.Name = "optUseNRB2"
        Me.optUseNRB2.Size = New System.Drawing.Size(14, 13)
        Me.optUseNRB2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.optUseNRB2, "Use 5.080 mm NRB")
        Me.optUseNRB2.UseVisualStyleBackColor = True
        '
        'optUseNRB1
        '
        Me.optUseNRB1.AutoSize = True
        Me.optUseNRB1.Checked = True
        Me.optUseNRB1.Location = New System.Drawing.Point(56, 16)
        Me.optUseNRB1.Name = "optUseNRB1"
        Me.optUseNRB1.Size = New System.Drawing.Size(14, 13)
        Me.optUseNRB1.TabIndex = 0
        Me.optUseNRB1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.optUseNRB1, "Use 2.540 mm NRB")
        Me.optUseNRB1.UseVisualStyleBackColor = True
        '
        'txtCBRnrb1
        '
        Me.txtCBRnrb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRnrb1.Location = New System.Drawing.Point(8, 12)
        Me.txtCBRnrb1.Name = "txtCBRnrb1"
        Me.txtCBRnrb1.ReadOnly = True
        Me.txtCBRnrb1.Size = New System.Drawing.Size(46, 20)
        Me.txtCBRnrb1.TabIndex = 42
        Me.txtCBRnrb1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCBRnrb3
        '
        Me.txtCBRnrb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRnrb3.Location = New System.Drawing.Point(8, 52)
        Me.txtCBRnrb3.Name = "txtCBRnrb3"
        Me.txtCBRnrb3.ReadOnly = True
        Me.txtCBRnrb3.Size = New System.Drawing.Size(46, 20)
        Me.txtCBRnrb3.TabIndex = 46
        Me.txtCBRnrb3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCBRnrb2
        '
        Me.txtCBRnrb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRnrb2.Location = New System.Drawing.Point(8, 32)
        Me.txtCBRnrb2.Name = "txtCBRnrb2"
        Me.txtCBRnrb2.ReadOnly = True
        Me.txtCBRnrb2.Size = New System.Drawing.Size(46, 20)
        Me.txtCBRnrb2.TabIndex = 44
        Me.txtCBRnrb2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNRBUse
        '
        Me.txtNRBUse.BackColor = System.Drawing.Color.Yellow
        Me.txtNRBUse.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "NRBUse", True))
        Me.txtNRBUse.Location = New System.Drawing.Point(56, -4)
        Me.txtNRBUse.Name = "txtNRBUse"
        Me.txtNRBUse.ReadOnly = True
        Me.txtNRBUse.Size = New System.Drawing.Size(24, 20)
        Me.txtNRBUse.TabIndex = 513
        Me.txtNRBUse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNRBUse.Visible = False
        '
        'grpUseProc
        '
        Me.grpUseProc.Controls.Add(Me.optUseProc3)
        Me.grpUseProc.Controls.Add(Me.optUseProc2)
        Me.grpUseProc.Controls.Add(Me.optUseProc1)
        Me.grpUseProc.Controls.Add(Me.txtCBRProc1)
        Me.grpUseProc.Controls.Add(Me.txtCBRProc3)
        Me.grpUseProc.Controls.Add(Me.txtCBRProc2)
        Me.grpUseProc.Controls.Add(Me.txtProcUse)
        Me.grpUseProc.Location = New System.Drawing.Point(216, 140)
        Me.grpUseProc.Name = "grpUseProc"
        Me.grpUseProc.Size = New System.Drawing.Size(72, 80)
        Me.grpUseProc.TabIndex = 495
        Me.grpUseProc.TabStop = False
        '
        'optUseProc3
        '
        Me.optUseProc3.AutoSize = True
        Me.optUseProc3.Location = New System.Drawing.Point(56, 56)
        Me.optUseProc3.Name = "optUseProc3"
        Me.optUseProc3.Size = New System.Drawing.Size(14, 13)
        Me.optUseProc3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.optUseProc3, "Use 7.620 mm Proctor")
        Me.optUseProc3.UseVisualStyleBackColor = True
        '
        'optUseProc2
        '
        Me.optUseProc2.AutoSize = True
        Me.optUseProc2.Location = New System.Drawing.Point(56, 36)
        Me.optUseProc2.Name = "optUseProc2"
        Me.optUseProc2.Size = New System.Drawing.Size(14, 13)
        Me.optUseProc2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.optUseProc2, "Use 5.080 mm Proctor")
        Me.optUseProc2.UseVisualStyleBackColor = True
        '
        'optUseProc1
        '
        Me.optUseProc1.AutoSize = True
        Me.optUseProc1.Checked = True
        Me.optUseProc1.Location = New System.Drawing.Point(56, 16)
        Me.optUseProc1.Name = "optUseProc1"
        Me.optUseProc1.Size = New System.Drawing.Size(14, 13)
        Me.optUseProc1.TabIndex = 0
        Me.optUseProc1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.optUseProc1, "Use 2.540 mm Proctor")
        Me.optUseProc1.UseVisualStyleBackColor = True
        '
        'txtCBRProc1
        '
        Me.txtCBRProc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRProc1.Location = New System.Drawing.Point(8, 12)
        Me.txtCBRProc1.Name = "txtCBRProc1"
        Me.txtCBRProc1.ReadOnly = True
        Me.txtCBRProc1.Size = New System.Drawing.Size(46, 20)
        Me.txtCBRProc1.TabIndex = 36
        Me.txtCBRProc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCBRProc3
        '
        Me.txtCBRProc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRProc3.Location = New System.Drawing.Point(8, 52)
        Me.txtCBRProc3.Name = "txtCBRProc3"
        Me.txtCBRProc3.ReadOnly = True
        Me.txtCBRProc3.Size = New System.Drawing.Size(46, 20)
        Me.txtCBRProc3.TabIndex = 40
        Me.txtCBRProc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCBRProc2
        '
        Me.txtCBRProc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRProc2.Location = New System.Drawing.Point(8, 32)
        Me.txtCBRProc2.Name = "txtCBRProc2"
        Me.txtCBRProc2.ReadOnly = True
        Me.txtCBRProc2.Size = New System.Drawing.Size(46, 20)
        Me.txtCBRProc2.TabIndex = 38
        Me.txtCBRProc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtProcUse
        '
        Me.txtProcUse.BackColor = System.Drawing.Color.Yellow
        Me.txtProcUse.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "ProcUse", True))
        Me.txtProcUse.Location = New System.Drawing.Point(56, -4)
        Me.txtProcUse.Name = "txtProcUse"
        Me.txtProcUse.ReadOnly = True
        Me.txtProcUse.Size = New System.Drawing.Size(24, 20)
        Me.txtProcUse.TabIndex = 510
        Me.txtProcUse.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtProcUse.Visible = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(16, 124)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(50, 26)
        Me.Label72.TabIndex = 494
        Me.Label72.Text = "Calif Std" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vals (kN)"
        '
        'cmdResults
        '
        Me.cmdResults.Location = New System.Drawing.Point(8, 4)
        Me.cmdResults.Name = "cmdResults"
        Me.cmdResults.Size = New System.Drawing.Size(80, 27)
        Me.cmdResults.TabIndex = 16
        Me.cmdResults.Text = "Calculate"
        Me.ToolTip1.SetToolTip(Me.cmdResults, "(Re-)calculate Values")
        Me.cmdResults.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(96, 16)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(176, 13)
        Me.Label55.TabIndex = 492
        Me.Label55.Text = "kN for Corrected Penetrations"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(8, 36)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(61, 13)
        Me.Label56.TabIndex = 491
        Me.Label56.Text = "Depth (mm)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(224, 36)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(41, 13)
        Me.Label69.TabIndex = 490
        Me.Label69.Text = "Proctor"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(160, 37)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 13)
        Me.Label70.TabIndex = 489
        Me.Label70.Text = "NRB"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(87, 36)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(32, 13)
        Me.Label71.TabIndex = 488
        Me.Label71.Text = "MOD"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(24, 196)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(40, 13)
        Me.Label73.TabIndex = 486
        Me.Label73.Text = "25.354"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(96, 124)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(154, 13)
        Me.Label74.TabIndex = 485
        Me.Label74.Text = "Corrected CBR Values (%)"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(24, 96)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(34, 13)
        Me.Label75.TabIndex = 484
        Me.Label75.Text = "7.620"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(24, 56)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(34, 13)
        Me.Label76.TabIndex = 483
        Me.Label76.Text = "2.540"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(24, 76)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(34, 13)
        Me.Label77.TabIndex = 482
        Me.Label77.Text = "5.080"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(24, 156)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(40, 13)
        Me.Label78.TabIndex = 481
        Me.Label78.Text = "13.344"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(24, 176)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(40, 13)
        Me.Label79.TabIndex = 480
        Me.Label79.Text = "20.016"
        '
        'txtCBRnrb
        '
        Me.txtCBRnrb.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRnrb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "CBRNRB", True))
        Me.txtCBRnrb.Location = New System.Drawing.Point(152, 268)
        Me.txtCBRnrb.Name = "txtCBRnrb"
        Me.txtCBRnrb.Size = New System.Drawing.Size(50, 20)
        Me.txtCBRnrb.TabIndex = 62
        Me.txtCBRnrb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCBRproc
        '
        Me.txtCBRproc.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCBRproc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CBRBindingSource, "CBRProc", True))
        Me.txtCBRproc.Location = New System.Drawing.Point(224, 268)
        Me.txtCBRproc.Name = "txtCBRproc"
        Me.txtCBRproc.Size = New System.Drawing.Size(50, 20)
        Me.txtCBRproc.TabIndex = 56
        Me.txtCBRproc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCorrProc1
        '
        Me.txtCorrProc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorrProc1.Location = New System.Drawing.Point(224, 52)
        Me.txtCorrProc1.Name = "txtCorrProc1"
        Me.txtCorrProc1.ReadOnly = True
        Me.txtCorrProc1.Size = New System.Drawing.Size(50, 20)
        Me.txtCorrProc1.TabIndex = 18
        Me.txtCorrProc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCorrProc2
        '
        Me.txtCorrProc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorrProc2.Location = New System.Drawing.Point(224, 72)
        Me.txtCorrProc2.Name = "txtCorrProc2"
        Me.txtCorrProc2.ReadOnly = True
        Me.txtCorrProc2.Size = New System.Drawing.Size(50, 20)
        Me.txtCorrProc2.TabIndex = 20
        Me.txtCorrProc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCorrProc3
        '
        Me.txtCorrProc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorrProc3.Location = New System.Drawing.Point(224, 92)
        Me.txtCorrProc3.Name = "txtCorrProc3"
        Me.txtCorrProc3.ReadOnly = True
        Me.txtCorrProc3.Size = New System.Drawing.Size(50, 20)
        Me.txtCorrProc3.TabIndex = 22
        Me.txtCorrProc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCorrNRB2
        '
        Me.txtCorrNRB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorrNRB2.Location = New System.Drawing.Point(152, 72)
        Me.txtCorrNRB2.Name = "txtCorrNRB2"
        Me.txtCorrNRB2.ReadOnly = True
        Me.txtCorrNRB2.Size = New System.Drawing.Size(50, 20)
        Me.txtCorrNRB2.TabIndex = 26
        Me.txtCorrNRB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCorrNRB3
        '
        Me.txtCorrNRB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorrNRB3.Location = New System.Drawing.Point(152, 92)
        Me.txtCorrNRB3.Name = "txtCorrNRB3"
        Me.txtCorrNRB3.ReadOnly = True
        Me.txtCorrNRB3.Size = New System.Drawing.Size(50, 20)
        Me.txtCorrNRB3.TabIndex = 28
        Me.txtCorrNRB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCorrMOD2
        '
        Me.txtCorrMOD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorrMOD2.Location = New System.Drawing.Point(80, 72)
        Me.txtCorrMOD2.Name = "txtCorrMOD2"
        Me.txtCorrMOD2.ReadOnly = True
        Me.txtCorrMOD2.Size = New System.Drawing.Size(50, 20)
        Me.txtCorrMOD2.TabIndex = 32
        Me.txtCorrMOD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCorrMOD3
        '
        Me.txtCorrMOD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorrMOD3.Location = New System.Drawing.Point(80, 92)
        Me.txtCorrMOD3.Name = "txtCorrMOD3"
        Me.txtCorrMOD3.ReadOnly = True
        Me.txtCorrMOD3.Size = New System.Drawing.Size(50, 20)
        Me.txtCorrMOD3.TabIndex = 34
        Me.txtCorrMOD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCorrNRB1
        '
        Me.txtCorrNRB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorrNRB1.Location = New System.Drawing.Point(152, 52)
        Me.txtCorrNRB1.Name = "txtCorrNRB1"
        Me.txtCorrNRB1.ReadOnly = True
        Me.txtCorrNRB1.Size = New System.Drawing.Size(50, 20)
        Me.txtCorrNRB1.TabIndex = 24
        Me.txtCorrNRB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCorrMOD1
        '
        Me.txtCorrMOD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorrMOD1.Location = New System.Drawing.Point(80, 52)
        Me.txtCorrMOD1.Name = "txtCorrMOD1"
        Me.txtCorrMOD1.ReadOnly = True
        Me.txtCorrMOD1.Size = New System.Drawing.Size(50, 20)
        Me.txtCorrMOD1.TabIndex = 30
        Me.txtCorrMOD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pbxGraphResult
        '
        Me.pbxGraphResult.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxGraphResult.BackColor = System.Drawing.Color.White
        Me.pbxGraphResult.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxGraphResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxGraphResult.Location = New System.Drawing.Point(312, 0)
        Me.pbxGraphResult.Name = "pbxGraphResult"
        Me.pbxGraphResult.Size = New System.Drawing.Size(344, 408)
        Me.pbxGraphResult.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxGraphResult.TabIndex = 348
        Me.pbxGraphResult.TabStop = False
        '
        'frmTestCBR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 491)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.BindNav)
        Me.Controls.Add(Me.SampleIXLabel)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Controls.Add(Me.cboTester)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dtpDateTested)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Name = "frmTestCBR"
        Me.Text = "CBR Test"
        CType(Me.CBRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        Me.tabControl.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        Me.tabPage1.PerformLayout()
        Me.tabPage2.ResumeLayout(False)
        Me.tabPage2.PerformLayout()
        Me.tabPage3.ResumeLayout(False)
        Me.tabPage3.PerformLayout()
        Me.tabPage4.ResumeLayout(False)
        Me.tabPage4.PerformLayout()
        CType(Me.nudProcSlope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudProcXint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNRBSlope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNRBXint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudModSlope, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudModXint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pbxGraphCalc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPage6.ResumeLayout(False)
        Me.tabPage6.PerformLayout()
        Me.grpUseMOD.ResumeLayout(False)
        Me.grpUseMOD.PerformLayout()
        Me.grpUseNRB.ResumeLayout(False)
        Me.grpUseNRB.PerformLayout()
        Me.grpUseProc.ResumeLayout(False)
        Me.grpUseProc.PerformLayout()
        CType(Me.pbxGraphResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
