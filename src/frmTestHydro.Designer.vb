Partial Class frmTestHydro
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SampleIXLabel As System.Windows.Forms.Label
        Dim CylinderLabel As System.Windows.Forms.Label
        Dim HydrometerLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestHydro))
        Me.cboTester = New System.Windows.Forms.ComboBox
        Me.HydroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.Label18 = New System.Windows.Forms.Label
        Me.dtpDateTested = New System.Windows.Forms.DateTimePicker
        Me.lblDate = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAirDryMass = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtCorrection = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtSpecGrav = New System.Windows.Forms.TextBox
        Me.txtMassTin = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtMassTinOvenDry = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtMassTinAirDry = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtTinNo = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.txtOvenDryMass = New System.Windows.Forms.TextBox
        Me.txtHygroMF = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtGSCcorrec = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtHydType = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.HydroTableAdapter = New Labbie.LabbieDataSet2TableAdapters.HydroTableAdapter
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
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.txtSampleIX = New System.Windows.Forms.TextBox
        Me.HydroTimesBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.HydroTimesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.HydroTimesTableAdapter
        Me.dgvHydroData = New BoundGrid ' Mono: see BoundGrid
        Me.SampleIX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox
        Me.SamplesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.SamplesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
        Me.cboTin = New System.Windows.Forms.ComboBox
        Me.LookupTinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LookupTinsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.LookupTinsTableAdapter
        Me.Label32 = New System.Windows.Forms.Label
        Me.cboHydrometer = New System.Windows.Forms.ComboBox
        Me.HydroCorrectionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboCylinder = New System.Windows.Forms.ComboBox
        Me.HydroCorrectionsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.HydroCorrectionsTableAdapter
        Me.cmdAddTimes = New System.Windows.Forms.Button
        Me.txtPass00260 = New System.Windows.Forms.TextBox
        Me.txtPass00500 = New System.Windows.Forms.TextBox
        Me.txtPass00600 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPass00074 = New System.Windows.Forms.TextBox
        Me.txtPass00100 = New System.Windows.Forms.TextBox
        Me.txtPass00150 = New System.Windows.Forms.TextBox
        Me.lblPass00100 = New System.Windows.Forms.Label
        Me.lblPass00074 = New System.Windows.Forms.Label
        Me.lblPass00150 = New System.Windows.Forms.Label
        Me.txtPass00020 = New System.Windows.Forms.TextBox
        Me.txtPass00036 = New System.Windows.Forms.TextBox
        Me.txtPass00050 = New System.Windows.Forms.TextBox
        Me.lblPass00036 = New System.Windows.Forms.Label
        Me.lblPass00020 = New System.Windows.Forms.Label
        Me.lblPass00050 = New System.Windows.Forms.Label
        Me.txtPass00015 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmdInterpolate = New System.Windows.Forms.Button
        Me.pbxGraph = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        SampleIXLabel = New System.Windows.Forms.Label
        CylinderLabel = New System.Windows.Forms.Label
        HydrometerLabel = New System.Windows.Forms.Label
        CType(Me.HydroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        CType(Me.HydroTimesBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvHydroData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupTinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HydroCorrectionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SampleIXLabel
        '
        SampleIXLabel.AutoSize = True
        SampleIXLabel.Location = New System.Drawing.Point(8, 36)
        SampleIXLabel.Name = "SampleIXLabel"
        SampleIXLabel.Size = New System.Drawing.Size(58, 13)
        SampleIXLabel.TabIndex = 3
        SampleIXLabel.Text = "Sample IX:"
        '
        'CylinderLabel
        '
        CylinderLabel.AutoSize = True
        CylinderLabel.Location = New System.Drawing.Point(272, 122)
        CylinderLabel.Name = "CylinderLabel"
        CylinderLabel.Size = New System.Drawing.Size(90, 13)
        CylinderLabel.TabIndex = 29
        CylinderLabel.Text = "Cylinder  Number:"
        '
        'HydrometerLabel
        '
        HydrometerLabel.AutoSize = True
        HydrometerLabel.Location = New System.Drawing.Point(272, 102)
        HydrometerLabel.Name = "HydrometerLabel"
        HydrometerLabel.Size = New System.Drawing.Size(133, 13)
        HydrometerLabel.TabIndex = 27
        HydrometerLabel.Text = "Hydrometer Serial Number:"
        '
        'cboTester
        '
        Me.cboTester.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTester.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTester.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTester.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Tester", True))
        Me.cboTester.DisplayMember = "Project"
        Me.cboTester.FormattingEnabled = True
        Me.cboTester.Location = New System.Drawing.Point(200, 32)
        Me.cboTester.MaxLength = 50
        Me.cboTester.Name = "cboTester"
        Me.cboTester.Size = New System.Drawing.Size(96, 21)
        Me.cboTester.TabIndex = 6
        Me.cboTester.ValueMember = "ProjectNo"
        '
        'HydroBindingSource
        '
        Me.HydroBindingSource.DataMember = "Hydro"
        Me.HydroBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(152, 36)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "&Tester:"
        '
        'dtpDateTested
        '
        Me.dtpDateTested.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateTested.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateTested.CustomFormat = "dd MMM yyyy"
        Me.dtpDateTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HydroBindingSource, "TestDate", True))
        Me.dtpDateTested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTested.Location = New System.Drawing.Point(384, 32)
        Me.dtpDateTested.Name = "dtpDateTested"
        Me.dtpDateTested.Size = New System.Drawing.Size(88, 20)
        Me.dtpDateTested.TabIndex = 8
        Me.dtpDateTested.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(312, 36)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(69, 13)
        Me.lblDate.TabIndex = 7
        Me.lblDate.Text = "Date Tested:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(555, 25)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 42
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(478, 25)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 41
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(131, 403)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 139
        Me.Label12.Text = "0.050"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(173, 403)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = "0.026"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(89, 403)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 124
        Me.Label5.Text = "0.060"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Test Data:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(272, 162)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(185, 13)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "Air-dry sample: Mass passing 2 mm (g)"
        '
        'txtAirDryMass
        '
        Me.txtAirDryMass.BackColor = System.Drawing.SystemColors.Window
        Me.txtAirDryMass.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "AirDryMass", True))
        Me.txtAirDryMass.Location = New System.Drawing.Point(480, 158)
        Me.txtAirDryMass.Name = "txtAirDryMass"
        Me.txtAirDryMass.Size = New System.Drawing.Size(56, 20)
        Me.txtAirDryMass.TabIndex = 34
        Me.txtAirDryMass.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(272, 142)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(91, 13)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "Correction Factor:"
        '
        'txtCorrection
        '
        Me.txtCorrection.BackColor = System.Drawing.SystemColors.Window
        Me.txtCorrection.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Correction", True))
        Me.txtCorrection.Location = New System.Drawing.Point(480, 138)
        Me.txtCorrection.Name = "txtCorrection"
        Me.txtCorrection.Size = New System.Drawing.Size(56, 20)
        Me.txtCorrection.TabIndex = 32
        Me.txtCorrection.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 202)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 13)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Specific Gravity Gs:"
        '
        'txtSpecGrav
        '
        Me.txtSpecGrav.BackColor = System.Drawing.SystemColors.Window
        Me.txtSpecGrav.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "SpecGrav", True))
        Me.txtSpecGrav.Location = New System.Drawing.Point(184, 198)
        Me.txtSpecGrav.Name = "txtSpecGrav"
        Me.txtSpecGrav.Size = New System.Drawing.Size(56, 20)
        Me.txtSpecGrav.TabIndex = 23
        Me.txtSpecGrav.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassTin
        '
        Me.txtMassTin.BackColor = System.Drawing.SystemColors.Window
        Me.txtMassTin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "MassTin", True))
        Me.txtMassTin.Location = New System.Drawing.Point(184, 158)
        Me.txtMassTin.Name = "txtMassTin"
        Me.txtMassTin.Size = New System.Drawing.Size(56, 20)
        Me.txtMassTin.TabIndex = 19
        Me.txtMassTin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 162)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Mass of Tin (g)"
        '
        'txtMassTinOvenDry
        '
        Me.txtMassTinOvenDry.BackColor = System.Drawing.SystemColors.Window
        Me.txtMassTinOvenDry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "MassTinOvenDry", True))
        Me.txtMassTinOvenDry.Location = New System.Drawing.Point(184, 138)
        Me.txtMassTinOvenDry.Name = "txtMassTinOvenDry"
        Me.txtMassTinOvenDry.Size = New System.Drawing.Size(56, 20)
        Me.txtMassTinOvenDry.TabIndex = 17
        Me.txtMassTinOvenDry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 142)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(157, 13)
        Me.Label25.TabIndex = 16
        Me.Label25.Text = "Mass of Tin && Oven-Dry Sample"
        '
        'txtMassTinAirDry
        '
        Me.txtMassTinAirDry.BackColor = System.Drawing.SystemColors.Window
        Me.txtMassTinAirDry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "MassTinAirDry", True))
        Me.txtMassTinAirDry.Location = New System.Drawing.Point(184, 118)
        Me.txtMassTinAirDry.Name = "txtMassTinAirDry"
        Me.txtMassTinAirDry.Size = New System.Drawing.Size(56, 20)
        Me.txtMassTinAirDry.TabIndex = 15
        Me.txtMassTinAirDry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 122)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(143, 13)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "Mass of Tin && Air-Dry Sample"
        '
        'txtTinNo
        '
        Me.txtTinNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTinNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "TinNo", True))
        Me.txtTinNo.Location = New System.Drawing.Point(184, 98)
        Me.txtTinNo.Name = "txtTinNo"
        Me.txtTinNo.Size = New System.Drawing.Size(56, 20)
        Me.txtTinNo.TabIndex = 13
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 102)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(65, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Tin Number:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 58)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(191, 13)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Hygroscopic Moisture Correction"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(272, 58)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(125, 13)
        Me.Label29.TabIndex = 24
        Me.Label29.Text = "Common Information:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(272, 182)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(199, 13)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "Oven-dry sample: Mass passing 2 mm (g)"
        '
        'txtOvenDryMass
        '
        Me.txtOvenDryMass.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtOvenDryMass.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "OvenDryMass", True))
        Me.txtOvenDryMass.Location = New System.Drawing.Point(480, 178)
        Me.txtOvenDryMass.Name = "txtOvenDryMass"
        Me.txtOvenDryMass.ReadOnly = True
        Me.txtOvenDryMass.Size = New System.Drawing.Size(56, 20)
        Me.txtOvenDryMass.TabIndex = 36
        Me.txtOvenDryMass.TabStop = False
        Me.txtOvenDryMass.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHygroMF
        '
        Me.txtHygroMF.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtHygroMF.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "HygroMF", True))
        Me.txtHygroMF.Location = New System.Drawing.Point(184, 178)
        Me.txtHygroMF.Name = "txtHygroMF"
        Me.txtHygroMF.Size = New System.Drawing.Size(56, 20)
        Me.txtHygroMF.TabIndex = 21
        Me.txtHygroMF.TabStop = False
        Me.txtHygroMF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 182)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(142, 13)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Hygroscopic Moisture Factor"
        '
        'txtGSCcorrec
        '
        Me.txtGSCcorrec.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtGSCcorrec.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "GSCcorrec", True))
        Me.txtGSCcorrec.Location = New System.Drawing.Point(480, 198)
        Me.txtGSCcorrec.Name = "txtGSCcorrec"
        Me.txtGSCcorrec.ReadOnly = True
        Me.txtGSCcorrec.Size = New System.Drawing.Size(56, 20)
        Me.txtGSCcorrec.TabIndex = 38
        Me.txtGSCcorrec.TabStop = False
        Me.txtGSCcorrec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(272, 202)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(175, 13)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "Gs correction factor α (D442 Tbl 1):"
        '
        'txtHydType
        '
        Me.txtHydType.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtHydType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHydType.Location = New System.Drawing.Point(480, 78)
        Me.txtHydType.Name = "txtHydType"
        Me.txtHydType.ReadOnly = True
        Me.txtHydType.Size = New System.Drawing.Size(56, 20)
        Me.txtHydType.TabIndex = 26
        Me.txtHydType.TabStop = False
        Me.txtHydType.Text = "152H"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(272, 82)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(87, 13)
        Me.Label35.TabIndex = 25
        Me.Label35.Text = "Hydrometer type:"
        '
        'HydroTableAdapter
        '
        Me.HydroTableAdapter.ClearBeforeFill = True
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindNav.BindingSource = Me.HydroBindingSource
        Me.BindNav.CountItem = Me.BindingNavigatorCountItem
        Me.BindNav.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindNavSaveItem, Me.ToolStripSeparator1})
        Me.BindNav.Location = New System.Drawing.Point(0, 0)
        Me.BindNav.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindNav.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindNav.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindNav.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindNav.Name = "BindNav"
        Me.BindNav.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindNav.Size = New System.Drawing.Size(889, 25)
        Me.BindNav.TabIndex = 0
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "SampleIX", True))
        Me.txtSampleIX.Location = New System.Drawing.Point(72, 32)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.Size = New System.Drawing.Size(72, 20)
        Me.txtSampleIX.TabIndex = 4
        '
        'HydroTimesBindingSource2
        '
        Me.HydroTimesBindingSource2.DataSource = Me.HydroBindingSource
        Me.HydroTimesBindingSource2.DataMember = "Rel_60C6125D_810B_45C3"
        '
        'HydroTimesTableAdapter
        '
        Me.HydroTimesTableAdapter.ClearBeforeFill = True
        '
        'dgvHydroData
        '
        Me.dgvHydroData.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or (System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)), System.Windows.Forms.AnchorStyles)
        Me.dgvHydroData.AutoGenerateColumns = False
        Me.dgvHydroData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHydroData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SampleIX, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.dgvHydroData.DataSource = Me.HydroTimesBindingSource2
        Me.dgvHydroData.Location = New System.Drawing.Point(0, 251)
        Me.dgvHydroData.Name = "dgvHydroData"
        Me.dgvHydroData.RowHeadersWidth = 22
        Me.dgvHydroData.Size = New System.Drawing.Size(536, 148)
        Me.dgvHydroData.TabIndex = 40
        '
        'SampleIX
        '
        Me.SampleIX.DataPropertyName = "SampleIX"
        Me.SampleIX.HeaderText = "SampleIX"
        Me.SampleIX.Name = "SampleIX"
        Me.SampleIX.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TimeRead"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Actual Time (mins)"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 120
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "HydRead"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Hydrometer Reading"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 130
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "TempRead"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Temperature"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Diamm"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Diam (mm)"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 90
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "PercFiner"
        Me.DataGridViewTextBoxColumn6.HeaderText = "% Finer than"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 90
        '
        'cboSampleGoTo
        '
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DataSource = Me.SamplesBindingSource
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(384, 0)
        Me.cboSampleGoTo.MaxDropDownItems = 20
        Me.cboSampleGoTo.MaxLength = 50
        Me.cboSampleGoTo.Name = "cboSampleGoTo"
        Me.cboSampleGoTo.Size = New System.Drawing.Size(88, 21)
        Me.cboSampleGoTo.TabIndex = 2
        Me.cboSampleGoTo.ValueMember = "SampleIX"
        '
        'SamplesBindingSource
        '
        Me.SamplesBindingSource.DataMember = "Samples"
        Me.SamplesBindingSource.DataSource = Me.LabbieDataSet2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(288, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Go to Sample No.:"
        '
        'SamplesTableAdapter
        '
        Me.SamplesTableAdapter.ClearBeforeFill = True
        '
        'cboTin
        '
        Me.cboTin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTin.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "TinNo", True))
        Me.cboTin.DataSource = Me.LookupTinsBindingSource
        Me.cboTin.DisplayMember = "TinNo"
        Me.cboTin.DropDownWidth = 90
        Me.cboTin.FormattingEnabled = True
        Me.cboTin.Location = New System.Drawing.Point(184, 78)
        Me.cboTin.MaxDropDownItems = 20
        Me.cboTin.MaxLength = 50
        Me.cboTin.Name = "cboTin"
        Me.cboTin.Size = New System.Drawing.Size(72, 21)
        Me.cboTin.TabIndex = 11
        Me.cboTin.ValueMember = "TinNo"
        '
        'LookupTinsBindingSource
        '
        Me.LookupTinsBindingSource.DataMember = "LookupTins"
        Me.LookupTinsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LookupTinsTableAdapter
        '
        Me.LookupTinsTableAdapter.ClearBeforeFill = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 82)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(117, 13)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "Change Tin Number to:"
        '
        'cboHydrometer
        '
        Me.cboHydrometer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboHydrometer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHydrometer.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboHydrometer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Hydrometer", True))
        Me.cboHydrometer.DisplayMember = "Hydrometer"
        Me.cboHydrometer.FormattingEnabled = True
        Me.cboHydrometer.Location = New System.Drawing.Point(440, 98)
        Me.cboHydrometer.MaxLength = 20
        Me.cboHydrometer.Name = "cboHydrometer"
        Me.cboHydrometer.Size = New System.Drawing.Size(96, 21)
        Me.cboHydrometer.TabIndex = 28
        Me.cboHydrometer.ValueMember = "Hydrometer"
        '
        'HydroCorrectionsBindingSource
        '
        Me.HydroCorrectionsBindingSource.DataMember = "HydroCorrections"
        Me.HydroCorrectionsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'cboCylinder
        '
        Me.cboCylinder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCylinder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCylinder.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCylinder.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Cylinder", True))
        Me.cboCylinder.DisplayMember = "Cylinder"
        Me.cboCylinder.FormattingEnabled = True
        Me.cboCylinder.Location = New System.Drawing.Point(440, 118)
        Me.cboCylinder.MaxLength = 50
        Me.cboCylinder.Name = "cboCylinder"
        Me.cboCylinder.Size = New System.Drawing.Size(96, 21)
        Me.cboCylinder.TabIndex = 30
        Me.cboCylinder.ValueMember = "Cylinder"
        '
        'HydroCorrectionsTableAdapter
        '
        Me.HydroCorrectionsTableAdapter.ClearBeforeFill = True
        '
        'cmdAddTimes
        '
        Me.cmdAddTimes.Location = New System.Drawing.Point(123, 229)
        Me.cmdAddTimes.Name = "cmdAddTimes"
        Me.cmdAddTimes.Size = New System.Drawing.Size(117, 24)
        Me.cmdAddTimes.TabIndex = 248
        Me.cmdAddTimes.Text = "&Add Default Times"
        Me.cmdAddTimes.UseVisualStyleBackColor = True
        Me.cmdAddTimes.Visible = True
        '
        'txtPass00260
        '
        Me.txtPass00260.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPass00260.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00260.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Pass00260", True))
        Me.txtPass00260.Location = New System.Drawing.Point(172, 419)
        Me.txtPass00260.Name = "txtPass00260"
        Me.txtPass00260.Size = New System.Drawing.Size(41, 20)
        Me.txtPass00260.TabIndex = 251
        Me.txtPass00260.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass00500
        '
        Me.txtPass00500.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPass00500.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00500.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Pass00500", True))
        Me.txtPass00500.Location = New System.Drawing.Point(128, 419)
        Me.txtPass00500.Name = "txtPass00500"
        Me.txtPass00500.Size = New System.Drawing.Size(41, 20)
        Me.txtPass00500.TabIndex = 250
        Me.txtPass00500.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass00600
        '
        Me.txtPass00600.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPass00600.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00600.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Pass00600", True))
        Me.txtPass00600.Location = New System.Drawing.Point(84, 419)
        Me.txtPass00600.Name = "txtPass00600"
        Me.txtPass00600.Size = New System.Drawing.Size(41, 20)
        Me.txtPass00600.TabIndex = 249
        Me.txtPass00600.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 402)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 252
        Me.Label3.Text = "Std Size (mm)"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 422)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 253
        Me.Label6.Text = "% &Passing"
        '
        'txtPass00074
        '
        Me.txtPass00074.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPass00074.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00074.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Pass00074", True))
        Me.txtPass00074.Location = New System.Drawing.Point(304, 419)
        Me.txtPass00074.Name = "txtPass00074"
        Me.txtPass00074.Size = New System.Drawing.Size(41, 20)
        Me.txtPass00074.TabIndex = 259
        Me.txtPass00074.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass00100
        '
        Me.txtPass00100.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPass00100.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Pass00100", True))
        Me.txtPass00100.Location = New System.Drawing.Point(260, 419)
        Me.txtPass00100.Name = "txtPass00100"
        Me.txtPass00100.Size = New System.Drawing.Size(41, 20)
        Me.txtPass00100.TabIndex = 258
        Me.txtPass00100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass00150
        '
        Me.txtPass00150.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPass00150.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00150.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Pass00150", True))
        Me.txtPass00150.Location = New System.Drawing.Point(216, 419)
        Me.txtPass00150.Name = "txtPass00150"
        Me.txtPass00150.Size = New System.Drawing.Size(41, 20)
        Me.txtPass00150.TabIndex = 257
        Me.txtPass00150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPass00100
        '
        Me.lblPass00100.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPass00100.AutoSize = True
        Me.lblPass00100.Location = New System.Drawing.Point(262, 403)
        Me.lblPass00100.Name = "lblPass00100"
        Me.lblPass00100.Size = New System.Drawing.Size(34, 13)
        Me.lblPass00100.TabIndex = 256
        Me.lblPass00100.Text = "0.010"
        Me.lblPass00100.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPass00074
        '
        Me.lblPass00074.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPass00074.AutoSize = True
        Me.lblPass00074.Location = New System.Drawing.Point(305, 403)
        Me.lblPass00074.Name = "lblPass00074"
        Me.lblPass00074.Size = New System.Drawing.Size(40, 13)
        Me.lblPass00074.TabIndex = 255
        Me.lblPass00074.Text = "0.0074"
        Me.lblPass00074.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPass00150
        '
        Me.lblPass00150.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPass00150.AutoSize = True
        Me.lblPass00150.Location = New System.Drawing.Point(222, 403)
        Me.lblPass00150.Name = "lblPass00150"
        Me.lblPass00150.Size = New System.Drawing.Size(34, 13)
        Me.lblPass00150.TabIndex = 254
        Me.lblPass00150.Text = "0.015"
        Me.lblPass00150.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtPass00020
        '
        Me.txtPass00020.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPass00020.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00020.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Pass00020", True))
        Me.txtPass00020.Location = New System.Drawing.Point(436, 419)
        Me.txtPass00020.Name = "txtPass00020"
        Me.txtPass00020.Size = New System.Drawing.Size(41, 20)
        Me.txtPass00020.TabIndex = 265
        Me.txtPass00020.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass00036
        '
        Me.txtPass00036.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPass00036.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00036.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Pass00036", True))
        Me.txtPass00036.Location = New System.Drawing.Point(392, 419)
        Me.txtPass00036.Name = "txtPass00036"
        Me.txtPass00036.Size = New System.Drawing.Size(41, 20)
        Me.txtPass00036.TabIndex = 264
        Me.txtPass00036.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass00050
        '
        Me.txtPass00050.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPass00050.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00050.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Pass00050", True))
        Me.txtPass00050.Location = New System.Drawing.Point(348, 419)
        Me.txtPass00050.Name = "txtPass00050"
        Me.txtPass00050.Size = New System.Drawing.Size(41, 20)
        Me.txtPass00050.TabIndex = 263
        Me.txtPass00050.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPass00036
        '
        Me.lblPass00036.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPass00036.AutoSize = True
        Me.lblPass00036.Location = New System.Drawing.Point(393, 403)
        Me.lblPass00036.Name = "lblPass00036"
        Me.lblPass00036.Size = New System.Drawing.Size(40, 13)
        Me.lblPass00036.TabIndex = 262
        Me.lblPass00036.Text = "0.0036"
        Me.lblPass00036.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPass00020
        '
        Me.lblPass00020.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPass00020.AutoSize = True
        Me.lblPass00020.Location = New System.Drawing.Point(437, 403)
        Me.lblPass00020.Name = "lblPass00020"
        Me.lblPass00020.Size = New System.Drawing.Size(40, 13)
        Me.lblPass00020.TabIndex = 261
        Me.lblPass00020.Text = "0.0020"
        Me.lblPass00020.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPass00050
        '
        Me.lblPass00050.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPass00050.AutoSize = True
        Me.lblPass00050.Location = New System.Drawing.Point(347, 402)
        Me.lblPass00050.Name = "lblPass00050"
        Me.lblPass00050.Size = New System.Drawing.Size(40, 13)
        Me.lblPass00050.TabIndex = 260
        Me.lblPass00050.Text = "0.0050"
        Me.lblPass00050.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtPass00015
        '
        Me.txtPass00015.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPass00015.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00015.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroBindingSource, "Pass00015", True))
        Me.txtPass00015.Location = New System.Drawing.Point(480, 419)
        Me.txtPass00015.Name = "txtPass00015"
        Me.txtPass00015.Size = New System.Drawing.Size(41, 20)
        Me.txtPass00015.TabIndex = 267
        Me.txtPass00015.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = "lblPass00015"
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(481, 403)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 266
        Me.Label7.Text = "0.0015"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdInterpolate
        '
        Me.cmdInterpolate.Location = New System.Drawing.Point(396, 229)
        Me.cmdInterpolate.Name = "cmdInterpolate"
        Me.cmdInterpolate.Size = New System.Drawing.Size(140, 24)
        Me.cmdInterpolate.TabIndex = 268
        Me.cmdInterpolate.Text = "&Interpolate % at Std Sizes"
        Me.cmdInterpolate.UseVisualStyleBackColor = True
        '
        'pbxGraph
        '
        Me.pbxGraph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pbxGraph.BackColor = System.Drawing.Color.White
        Me.pbxGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxGraph.InitialImage = CType(resources.GetObject("pbxGraph.InitialImage"), System.Drawing.Image)
        Me.pbxGraph.Location = New System.Drawing.Point(545, 58)
        Me.pbxGraph.Name = "pbxGraph"
        Me.pbxGraph.Size = New System.Drawing.Size(342, 341)
        Me.pbxGraph.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxGraph.TabIndex = 456
        Me.pbxGraph.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(73, 235)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(315, 13)
        Me.Label8.TabIndex = 457
        Me.Label8.Text = "Typical Times per ASTM: 2, 5, 15, 30, 60, 250, and 1440 minutes"
        '
        'frmTestHydro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 448)
        Me.Controls.Add(Me.pbxGraph)
        Me.Controls.Add(Me.cmdInterpolate)
        Me.Controls.Add(Me.txtPass00015)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtPass00020)
        Me.Controls.Add(Me.txtPass00036)
        Me.Controls.Add(Me.txtPass00050)
        Me.Controls.Add(Me.lblPass00036)
        Me.Controls.Add(Me.lblPass00020)
        Me.Controls.Add(Me.lblPass00050)
        Me.Controls.Add(Me.txtPass00074)
        Me.Controls.Add(Me.txtPass00100)
        Me.Controls.Add(Me.txtPass00150)
        Me.Controls.Add(Me.lblPass00100)
        Me.Controls.Add(Me.lblPass00074)
        Me.Controls.Add(Me.lblPass00150)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPass00260)
        Me.Controls.Add(Me.txtPass00500)
        Me.Controls.Add(Me.txtPass00600)
        Me.Controls.Add(Me.cmdAddTimes)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cboCylinder)
        Me.Controls.Add(Me.cboHydrometer)
        Me.Controls.Add(CylinderLabel)
        Me.Controls.Add(HydrometerLabel)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.cboTin)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dgvHydroData)
        Me.Controls.Add(SampleIXLabel)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Controls.Add(Me.txtGSCcorrec)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.txtHydType)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtOvenDryMass)
        Me.Controls.Add(Me.txtHygroMF)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtAirDryMass)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtCorrection)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtSpecGrav)
        Me.Controls.Add(Me.txtMassTin)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtMassTinOvenDry)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtMassTinAirDry)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtTinNo)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.cboTester)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dtpDateTested)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BindNav)
        Me.Name = "frmTestHydro"
        Me.Text = "Hydrometer Analysis – ASTM Standard D422–63 (2002)"
        CType(Me.HydroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        CType(Me.HydroTimesBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvHydroData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupTinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HydroCorrectionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
