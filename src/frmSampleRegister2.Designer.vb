Partial Class frmSampleRegister
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim BatchIDLabel As System.Windows.Forms.Label
        Dim SeeTest_Label As System.Windows.Forms.Label
        Dim SubconOK_Label As System.Windows.Forms.Label
        Dim lblDateCast As System.Windows.Forms.Label
        Dim DateOnSiteRealLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSampleRegister))
        Dim DateMadeCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.txtJobID = New System.Windows.Forms.TextBox
        Me.JobsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.cmdResetCols = New System.Windows.Forms.ToolStripButton
        Me.cmdEnterSamples = New System.Windows.Forms.Button
        Me.tbCubes = New System.Windows.Forms.TabPage
        Me.cmdLabelsPrintOne = New System.Windows.Forms.Button
        Me.cmdLabelsPrintSets = New System.Windows.Forms.Button
        Me.cmdLabelsPrintSet = New System.Windows.Forms.Button
        Me.cmdMoreTests = New System.Windows.Forms.Button
        Me.cmdTestsPaste = New System.Windows.Forms.Button
        Me.cmdTestsCopy = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.dgvSamples = New BoundGrid ' Mono: see BoundGrid
        Me.JobIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClientRefDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SampleIXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateMade = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RoadDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LayerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dcbLabSite = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.CemPercDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CemMixTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.OK2Test = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.WhyNotOK = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TruckNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LaneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TempC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SamplesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBoxListTests = New System.Windows.Forms.CheckedListBox
        Me.cmdDuplicate = New System.Windows.Forms.Button
        Me.tabSamples = New System.Windows.Forms.TabControl
        Me.TbBilling = New System.Windows.Forms.TabPage
        Me.dgvBilling = New BoundGrid ' Mono: see BoundGrid
        Me.tbOther = New System.Windows.Forms.TabPage
        Me.ChkSubConOk = New System.Windows.Forms.CheckBox
        Me.SeeTest = New System.Windows.Forms.CheckBox
        Me.lblOtherTests = New System.Windows.Forms.Label
        Me.chkPosted = New System.Windows.Forms.CheckBox
        Me.SubcontTextBox1 = New System.Windows.Forms.TextBox
        Me.chkCollected = New System.Windows.Forms.CheckBox
        Me.EngSpecTextBox1 = New System.Windows.Forms.TextBox
        Me.chkFaxed = New System.Windows.Forms.CheckBox
        Me.OtherTextBox1 = New System.Windows.Forms.TextBox
        Me.chkEmailed = New System.Windows.Forms.CheckBox
        Me.lblConfidential = New System.Windows.Forms.Label
        Me.lblResults = New System.Windows.Forms.Label
        Me.lblTestSub = New System.Windows.Forms.Label
        Me.lblSpecEngineer = New System.Windows.Forms.Label
        Me.BindNavSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavDelete = New System.Windows.Forms.ToolStripButton
        Me.BindNavSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavJobs = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindNavCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindNavMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.BindNavMovePrevious = New System.Windows.Forms.ToolStripButton
        Me.BindNavSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavPosition = New System.Windows.Forms.ToolStripTextBox
        Me.BindNavSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavMoveNext = New System.Windows.Forms.ToolStripButton
        Me.BindNavMoveLast = New System.Windows.Forms.ToolStripButton
        Me.InvoiceItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.cmdProjects = New System.Windows.Forms.Button
        Me.cmdClient = New System.Windows.Forms.Button
        Me.WeatherTextBox = New System.Windows.Forms.TextBox
        Me.txtOurRef = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtYourRef = New System.Windows.Forms.TextBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.dtpDateMade = New System.Windows.Forms.DateTimePicker
        Me.dtpDateOnSite = New System.Windows.Forms.DateTimePicker
        Me.MadeByTextBox1 = New System.Windows.Forms.TextBox
        Me.DelivByTextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cboJobType = New System.Windows.Forms.ComboBox
        Me.txtEditedBy = New System.Windows.Forms.TextBox
        Me.txtEdited = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtCreatedBy = New System.Windows.Forms.TextBox
        Me.txtCreated = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmdOurRefNext = New System.Windows.Forms.Button
        Me.cmdOurRefBack = New System.Windows.Forms.Button
        Me.cboCostCentRef = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboSampleRef = New System.Windows.Forms.ComboBox
        Me.cmdBilling = New System.Windows.Forms.Button
        Me.txtKm = New System.Windows.Forms.TextBox
        Me.lblDelivered = New System.Windows.Forms.Label
        Me.lblCMadeBy = New System.Windows.Forms.Label
        Me.txtContactCell = New System.Windows.Forms.TextBox
        Me.ProjectsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtContactName = New System.Windows.Forms.TextBox
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboProject = New System.Windows.Forms.ComboBox
        Me.lblCell = New System.Windows.Forms.Label
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblProject = New System.Windows.Forms.Label
        Me.lblComment = New System.Windows.Forms.Label
        Me.lblWeather = New System.Windows.Forms.Label
        Me.lblTemp = New System.Windows.Forms.Label
        Me.txtPosition = New System.Windows.Forms.TextBox
        Me.dtpDateGotSamples = New System.Windows.Forms.DateTimePicker
        Me.txtTemp = New System.Windows.Forms.TextBox
        Me.lblKmTrv = New System.Windows.Forms.Label
        Me.lblCManager = New System.Windows.Forms.Label
        Me.lblDate = New System.Windows.Forms.Label
        Me.txtClientIX = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ClientRef = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ProjectPricesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PricesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
        Me.ProjectsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ProjectsTableAdapter
        Me.InvoiceItemsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.InvoiceItemsTableAdapter
        Me.JobsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.JobsTableAdapter
        Me.SamplesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
        Me.PricesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.PricesTableAdapter
        Me.SetupTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
        Me.ProjectPricesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ProjectPricesTableAdapter
        BatchIDLabel = New System.Windows.Forms.Label
        SeeTest_Label = New System.Windows.Forms.Label
        SubconOK_Label = New System.Windows.Forms.Label
        lblDateCast = New System.Windows.Forms.Label
        DateOnSiteRealLabel = New System.Windows.Forms.Label
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbCubes.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgvSamples, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSamples.SuspendLayout()
        Me.TbBilling.SuspendLayout()
        CType(Me.dgvBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbOther.SuspendLayout()
        CType(Me.BindNavJobs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNavJobs.SuspendLayout()
        CType(Me.InvoiceItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProjectsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectPricesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PricesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BatchIDLabel
        '
        BatchIDLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BatchIDLabel.AutoSize = True
        BatchIDLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BatchIDLabel.Enabled = False
        BatchIDLabel.Location = New System.Drawing.Point(781, 8)
        BatchIDLabel.Name = "BatchIDLabel"
        BatchIDLabel.Size = New System.Drawing.Size(41, 13)
        BatchIDLabel.TabIndex = 5
        BatchIDLabel.Text = "Job ID:"
        '
        'SeeTest_Label
        '
        SeeTest_Label.AutoSize = True
        SeeTest_Label.Location = New System.Drawing.Point(8, 75)
        SeeTest_Label.Name = "SeeTest_Label"
        SeeTest_Label.Size = New System.Drawing.Size(183, 13)
        SeeTest_Label.TabIndex = 6
        SeeTest_Label.Text = "Does Client wish to witness this test?:"
        '
        'SubconOK_Label
        '
        SubconOK_Label.AutoSize = True
        SubconOK_Label.Location = New System.Drawing.Point(9, 99)
        SubconOK_Label.Name = "SubconOK_Label"
        SubconOK_Label.Size = New System.Drawing.Size(196, 13)
        SubconOK_Label.TabIndex = 10
        SubconOK_Label.Text = "Are we allowed to use Sub-Contractors?"
        '
        'lblDateCast
        '
        lblDateCast.AutoSize = True
        lblDateCast.Location = New System.Drawing.Point(546, 48)
        lblDateCast.Name = "lblDateCast"
        lblDateCast.Size = New System.Drawing.Size(83, 13)
        lblDateCast.TabIndex = 10
        lblDateCast.Text = "When Sampled:"
        '
        'DateOnSiteRealLabel
        '
        DateOnSiteRealLabel.AutoSize = True
        DateOnSiteRealLabel.Location = New System.Drawing.Point(546, 76)
        DateOnSiteRealLabel.Name = "DateOnSiteRealLabel"
        DateOnSiteRealLabel.Size = New System.Drawing.Size(79, 13)
        DateOnSiteRealLabel.TabIndex = 16
        DateOnSiteRealLabel.Text = "Arrived on Site:"
        '
        'txtJobID
        '
        Me.txtJobID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtJobID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtJobID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "JobID", True))
        Me.txtJobID.Enabled = False
        Me.txtJobID.Location = New System.Drawing.Point(823, 8)
        Me.txtJobID.Name = "txtJobID"
        Me.txtJobID.Size = New System.Drawing.Size(40, 13)
        Me.txtJobID.TabIndex = 7
        '
        'JobsBindingSource
        '
        Me.JobsBindingSource.DataMember = "Jobs"
        Me.JobsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdResetCols
        '
        Me.cmdResetCols.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdResetCols.Image = CType(resources.GetObject("cmdResetCols.Image"), System.Drawing.Image)
        Me.cmdResetCols.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdResetCols.Name = "cmdResetCols"
        Me.cmdResetCols.Size = New System.Drawing.Size(23, 22)
        Me.cmdResetCols.Text = "ToolStripButton1"
        Me.cmdResetCols.ToolTipText = "Reset Column Widths (stored when you OK or Cancel, but not X)"
        '
        'cmdEnterSamples
        '
        Me.cmdEnterSamples.Location = New System.Drawing.Point(8, 48)
        Me.cmdEnterSamples.Name = "cmdEnterSamples"
        Me.cmdEnterSamples.Size = New System.Drawing.Size(136, 32)
        Me.cmdEnterSamples.TabIndex = 8
        Me.cmdEnterSamples.Text = "Enter Sample Data"
        Me.cmdEnterSamples.UseVisualStyleBackColor = True
        '
        'tbCubes
        '
        Me.tbCubes.AutoScroll = True
        Me.tbCubes.Controls.Add(Me.cmdLabelsPrintOne)
        Me.tbCubes.Controls.Add(Me.cmdLabelsPrintSets)
        Me.tbCubes.Controls.Add(Me.cmdLabelsPrintSet)
        Me.tbCubes.Controls.Add(Me.cmdMoreTests)
        Me.tbCubes.Controls.Add(Me.cmdTestsPaste)
        Me.tbCubes.Controls.Add(Me.cmdTestsCopy)
        Me.tbCubes.Controls.Add(Me.SplitContainer1)
        Me.tbCubes.Controls.Add(Me.cmdEnterSamples)
        Me.tbCubes.Controls.Add(Me.cmdDuplicate)
        Me.tbCubes.Location = New System.Drawing.Point(4, 22)
        Me.tbCubes.Name = "tbCubes"
        Me.tbCubes.Padding = New System.Windows.Forms.Padding(3)
        Me.tbCubes.Size = New System.Drawing.Size(961, 201)
        Me.tbCubes.TabIndex = 0
        Me.tbCubes.Text = "Samples and Tests"
        Me.tbCubes.UseVisualStyleBackColor = True
        '
        'cmdLabelsPrintOne
        '
        Me.cmdLabelsPrintOne.Location = New System.Drawing.Point(425, 3)
        Me.cmdLabelsPrintOne.Name = "cmdLabelsPrintOne"
        Me.cmdLabelsPrintOne.Size = New System.Drawing.Size(77, 23)
        Me.cmdLabelsPrintOne.TabIndex = 41
        Me.cmdLabelsPrintOne.Text = "Print 1 &Label"
        Me.ToolTip1.SetToolTip(Me.cmdLabelsPrintOne, "Print Sample Labels (Quantity per Tools  menu)")
        Me.cmdLabelsPrintOne.UseVisualStyleBackColor = True
        '
        'cmdLabelsPrintSets
        '
        Me.cmdLabelsPrintSets.Location = New System.Drawing.Point(252, 3)
        Me.cmdLabelsPrintSets.Name = "cmdLabelsPrintSets"
        Me.cmdLabelsPrintSets.Size = New System.Drawing.Size(102, 23)
        Me.cmdLabelsPrintSets.TabIndex = 40
        Me.cmdLabelsPrintSets.Text = "Print Label &Sets..."
        Me.ToolTip1.SetToolTip(Me.cmdLabelsPrintSets, "Print Sample Labels (Default Quantity per Tools  menu)")
        Me.cmdLabelsPrintSets.UseVisualStyleBackColor = True
        '
        'cmdLabelsPrintSet
        '
        Me.cmdLabelsPrintSet.Location = New System.Drawing.Point(355, 3)
        Me.cmdLabelsPrintSet.Name = "cmdLabelsPrintSet"
        Me.cmdLabelsPrintSet.Size = New System.Drawing.Size(69, 23)
        Me.cmdLabelsPrintSet.TabIndex = 39
        Me.cmdLabelsPrintSet.Text = "Print &1 Set"
        Me.ToolTip1.SetToolTip(Me.cmdLabelsPrintSet, "Print Sample Labels (1 Label per Sample)")
        Me.cmdLabelsPrintSet.UseVisualStyleBackColor = True
        '
        'cmdMoreTests
        '
        Me.cmdMoreTests.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdMoreTests.Location = New System.Drawing.Point(885, 4)
        Me.cmdMoreTests.Name = "cmdMoreTests"
        Me.cmdMoreTests.Size = New System.Drawing.Size(72, 23)
        Me.cmdMoreTests.TabIndex = 38
        Me.cmdMoreTests.Text = "&More >>"
        Me.ToolTip1.SetToolTip(Me.cmdMoreTests, "Show ALL Tests on the Billing tab for this Project")
        Me.cmdMoreTests.UseVisualStyleBackColor = True
        '
        'cmdTestsPaste
        '
        Me.cmdTestsPaste.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTestsPaste.Location = New System.Drawing.Point(802, 4)
        Me.cmdTestsPaste.Name = "cmdTestsPaste"
        Me.cmdTestsPaste.Size = New System.Drawing.Size(72, 23)
        Me.cmdTestsPaste.TabIndex = 37
        Me.cmdTestsPaste.Text = "&Paste Tests"
        Me.ToolTip1.SetToolTip(Me.cmdTestsPaste, "Paste Tests from Clipboard to current Sample in grid")
        Me.cmdTestsPaste.UseVisualStyleBackColor = True
        '
        'cmdTestsCopy
        '
        Me.cmdTestsCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTestsCopy.Location = New System.Drawing.Point(730, 4)
        Me.cmdTestsCopy.Name = "cmdTestsCopy"
        Me.cmdTestsCopy.Size = New System.Drawing.Size(72, 23)
        Me.cmdTestsCopy.TabIndex = 36
        Me.cmdTestsCopy.Text = "&Copy Tests"
        Me.ToolTip1.SetToolTip(Me.cmdTestsCopy, "Copy Tests below to Clipboard (for current Sample in grid)")
        Me.cmdTestsCopy.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 28)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvSamples)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBoxListTests)
        Me.SplitContainer1.Size = New System.Drawing.Size(955, 170)
        Me.SplitContainer1.SplitterDistance = 606
        Me.SplitContainer1.TabIndex = 9
        '
        'dgvSamples
        '
        Me.dgvSamples.AutoGenerateColumns = False
        Me.dgvSamples.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JobIDDataGridViewTextBoxColumn, Me.ClientRefDataGridViewTextBoxColumn, Me.SampleIXDataGridViewTextBoxColumn, Me.DateMade, Me.RoadDataGridViewTextBoxColumn, Me.CHDataGridViewTextBoxColumn, Me.LayerDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.dcbLabSite, Me.CemPercDataGridViewTextBoxColumn, Me.CemMixTypeDataGridViewTextBoxColumn, Me.OK2Test, Me.WhyNotOK, Me.TruckNoDataGridViewTextBoxColumn, Me.LaneDataGridViewTextBoxColumn, Me.TempC})
        Me.dgvSamples.DataSource = Me.SamplesBindingSource
        Me.dgvSamples.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSamples.Location = New System.Drawing.Point(0, 0)
        Me.dgvSamples.Name = "dgvSamples"
        Me.dgvSamples.RowHeadersWidth = 22
        Me.dgvSamples.RowTemplate.Height = 18
        Me.dgvSamples.Size = New System.Drawing.Size(606, 170)
        Me.dgvSamples.TabIndex = 8
        '
        'JobIDDataGridViewTextBoxColumn
        '
        Me.JobIDDataGridViewTextBoxColumn.DataPropertyName = "JobID"
        Me.JobIDDataGridViewTextBoxColumn.HeaderText = "JobID"
        Me.JobIDDataGridViewTextBoxColumn.Name = "JobIDDataGridViewTextBoxColumn"
        Me.JobIDDataGridViewTextBoxColumn.Visible = False
        Me.JobIDDataGridViewTextBoxColumn.Width = 20
        '
        'ClientRefDataGridViewTextBoxColumn
        '
        Me.ClientRefDataGridViewTextBoxColumn.DataPropertyName = "ClientRef"
        Me.ClientRefDataGridViewTextBoxColumn.HeaderText = "Client Ref"
        Me.ClientRefDataGridViewTextBoxColumn.Name = "ClientRefDataGridViewTextBoxColumn"
        Me.ClientRefDataGridViewTextBoxColumn.Width = 80
        '
        'SampleIXDataGridViewTextBoxColumn
        '
        Me.SampleIXDataGridViewTextBoxColumn.DataPropertyName = "SampleIX"
        Me.SampleIXDataGridViewTextBoxColumn.HeaderText = "Sample IX"
        Me.SampleIXDataGridViewTextBoxColumn.Name = "SampleIXDataGridViewTextBoxColumn"
        Me.SampleIXDataGridViewTextBoxColumn.Width = 12
        '
        'DateMade
        '
        Me.DateMade.DataPropertyName = "DateMade"
        DateMadeCellStyle.Format = "dd/MM/yyyy"
        DateMadeCellStyle.NullValue = Nothing
        Me.DateMade.DefaultCellStyle = DateMadeCellStyle
        Me.DateMade.HeaderText = "Date Made"
        Me.DateMade.Name = "DateMade"
        Me.DateMade.Width = 80
        '
        'RoadDataGridViewTextBoxColumn
        '
        Me.RoadDataGridViewTextBoxColumn.DataPropertyName = "Road"
        Me.RoadDataGridViewTextBoxColumn.HeaderText = "Road"
        Me.RoadDataGridViewTextBoxColumn.MaxInputLength = 100
        Me.RoadDataGridViewTextBoxColumn.Name = "RoadDataGridViewTextBoxColumn"
        '
        'CHDataGridViewTextBoxColumn
        '
        Me.CHDataGridViewTextBoxColumn.DataPropertyName = "CH"
        Me.CHDataGridViewTextBoxColumn.HeaderText = "CH"
        Me.CHDataGridViewTextBoxColumn.Name = "CHDataGridViewTextBoxColumn"
        Me.CHDataGridViewTextBoxColumn.Width = 80
        '
        'LayerDataGridViewTextBoxColumn
        '
        Me.LayerDataGridViewTextBoxColumn.DataPropertyName = "Layer"
        Me.LayerDataGridViewTextBoxColumn.HeaderText = "Layer"
        Me.LayerDataGridViewTextBoxColumn.Name = "LayerDataGridViewTextBoxColumn"
        Me.LayerDataGridViewTextBoxColumn.Width = 80
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.Width = 250
        '
        'dcbLabSite
        '
        Me.dcbLabSite.DataPropertyName = "LabSite"
        Me.dcbLabSite.HeaderText = "Stabilised"
        Me.dcbLabSite.Name = "dcbLabSite"
        Me.dcbLabSite.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dcbLabSite.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dcbLabSite.ToolTipText = "Stabilised On Site, In Lab, Not Stabilised"
        Me.dcbLabSite.Width = 80
        '
        'CemPercDataGridViewTextBoxColumn
        '
        Me.CemPercDataGridViewTextBoxColumn.DataPropertyName = "CemPerc"
        Me.CemPercDataGridViewTextBoxColumn.HeaderText = "% Cement"
        Me.CemPercDataGridViewTextBoxColumn.Name = "CemPercDataGridViewTextBoxColumn"
        Me.CemPercDataGridViewTextBoxColumn.ToolTipText = "Percentage of cement for stabilising"
        Me.CemPercDataGridViewTextBoxColumn.Width = 30
        '
        'CemMixTypeDataGridViewTextBoxColumn
        '
        Me.CemMixTypeDataGridViewTextBoxColumn.DataPropertyName = "CemMixType"
        Me.CemMixTypeDataGridViewTextBoxColumn.HeaderText = "Mix Type"
        Me.CemMixTypeDataGridViewTextBoxColumn.Name = "CemMixTypeDataGridViewTextBoxColumn"
        Me.CemMixTypeDataGridViewTextBoxColumn.ToolTipText = "Stabilising Info: Cement Mix Type"
        Me.CemMixTypeDataGridViewTextBoxColumn.Width = 40
        '
        'OK2Test
        '
        Me.OK2Test.DataPropertyName = "OK2Test?"
        Me.OK2Test.HeaderText = "Suitable?"
        Me.OK2Test.Name = "OK2Test"
        Me.OK2Test.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OK2Test.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.OK2Test.ToolTipText = "Is Sample Suitable for Testing?"
        Me.OK2Test.Width = 40
        '
        'WhyNotOK
        '
        Me.WhyNotOK.DataPropertyName = "WhyNotOK"
        Me.WhyNotOK.HeaderText = "Why Not OK?"
        Me.WhyNotOK.Name = "WhyNotOK"
        Me.WhyNotOK.ToolTipText = "Why is Sample NOT Suitable for Testing?"
        Me.WhyNotOK.Width = 80
        '
        'TruckNoDataGridViewTextBoxColumn
        '
        Me.TruckNoDataGridViewTextBoxColumn.DataPropertyName = "TruckNo"
        Me.TruckNoDataGridViewTextBoxColumn.HeaderText = "Truck No"
        Me.TruckNoDataGridViewTextBoxColumn.Name = "TruckNoDataGridViewTextBoxColumn"
        Me.TruckNoDataGridViewTextBoxColumn.ToolTipText = "Truck Number (for Asphalt only)"
        Me.TruckNoDataGridViewTextBoxColumn.Visible = False
        Me.TruckNoDataGridViewTextBoxColumn.Width = 40
        '
        'LaneDataGridViewTextBoxColumn
        '
        Me.LaneDataGridViewTextBoxColumn.DataPropertyName = "Lane"
        Me.LaneDataGridViewTextBoxColumn.HeaderText = "Lane"
        Me.LaneDataGridViewTextBoxColumn.Name = "LaneDataGridViewTextBoxColumn"
        Me.LaneDataGridViewTextBoxColumn.ToolTipText = "Lane (for Asphalt, Bitumen, Rubber)"
        Me.LaneDataGridViewTextBoxColumn.Visible = False
        Me.LaneDataGridViewTextBoxColumn.Width = 40
        '
        'TempC
        '
        Me.TempC.DataPropertyName = "TempC"
        Me.TempC.HeaderText = "Temp °C"
        Me.TempC.Name = "TempC"
        Me.TempC.ToolTipText = "Temperature °C (for Asphalt, Bitumen, Rubber)"
        Me.TempC.Visible = False
        Me.TempC.Width = 50
        '
        'SamplesBindingSource
        '
        Me.SamplesBindingSource.AllowNew = True
        ' DataSource before DataMember: Mono drops a DataMember that the source (not yet initialised) lacks.
        Me.SamplesBindingSource.DataSource = Me.JobsBindingSource
        Me.SamplesBindingSource.DataMember = "FK_Jobs_Samples"
        '
        'CheckBoxListTests
        '
        Me.CheckBoxListTests.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxListTests.CheckOnClick = True
        Me.CheckBoxListTests.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBoxListTests.FormattingEnabled = True
        Me.CheckBoxListTests.HorizontalScrollbar = True
        Me.CheckBoxListTests.Location = New System.Drawing.Point(0, 2)
        Me.CheckBoxListTests.Name = "CheckBoxListTests"
        Me.CheckBoxListTests.Size = New System.Drawing.Size(344, 169)
        Me.CheckBoxListTests.Sorted = True
        Me.CheckBoxListTests.TabIndex = 38
        Me.CheckBoxListTests.ThreeDCheckBoxes = True
        Me.CheckBoxListTests.Visible = False
        '
        'cmdDuplicate
        '
        Me.cmdDuplicate.Location = New System.Drawing.Point(4, 2)
        Me.cmdDuplicate.Name = "cmdDuplicate"
        Me.cmdDuplicate.Size = New System.Drawing.Size(172, 23)
        Me.cmdDuplicate.TabIndex = 35
        Me.cmdDuplicate.Text = "&Duplicate Sample and its Tests"
        Me.ToolTip1.SetToolTip(Me.cmdDuplicate, "Duplicate current Sample in grid and its Specified Tests")
        Me.cmdDuplicate.UseVisualStyleBackColor = True
        '
        'tabSamples
        '
        Me.tabSamples.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSamples.Controls.Add(Me.tbCubes)
        Me.tabSamples.Controls.Add(Me.TbBilling)
        Me.tabSamples.Controls.Add(Me.tbOther)
        Me.tabSamples.Location = New System.Drawing.Point(0, 220)
        Me.tabSamples.Name = "tabSamples"
        Me.tabSamples.SelectedIndex = 0
        Me.tabSamples.Size = New System.Drawing.Size(969, 227)
        Me.tabSamples.TabIndex = 4
        '
        'TbBilling
        '
        Me.TbBilling.AutoScroll = True
        Me.TbBilling.Controls.Add(Me.dgvBilling)
        Me.TbBilling.Location = New System.Drawing.Point(4, 22)
        Me.TbBilling.Name = "TbBilling"
        Me.TbBilling.Padding = New System.Windows.Forms.Padding(3)
        Me.TbBilling.Size = New System.Drawing.Size(961, 201)
        Me.TbBilling.TabIndex = 1
        Me.TbBilling.Text = "Billing"
        Me.TbBilling.UseVisualStyleBackColor = True
        '
        'dgvBilling
        '
        Me.dgvBilling.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBilling.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvBilling.Location = New System.Drawing.Point(3, 3)
        Me.dgvBilling.Name = "dgvBilling"
        Me.dgvBilling.RowHeadersWidth = 24
        Me.dgvBilling.Size = New System.Drawing.Size(955, 195)
        Me.dgvBilling.TabIndex = 48
        '
        'tbOther
        '
        Me.tbOther.Controls.Add(Me.ChkSubConOk)
        Me.tbOther.Controls.Add(Me.SeeTest)
        Me.tbOther.Controls.Add(Me.lblOtherTests)
        Me.tbOther.Controls.Add(Me.chkPosted)
        Me.tbOther.Controls.Add(Me.SubcontTextBox1)
        Me.tbOther.Controls.Add(Me.chkCollected)
        Me.tbOther.Controls.Add(Me.EngSpecTextBox1)
        Me.tbOther.Controls.Add(Me.chkFaxed)
        Me.tbOther.Controls.Add(Me.OtherTextBox1)
        Me.tbOther.Controls.Add(Me.chkEmailed)
        Me.tbOther.Controls.Add(SubconOK_Label)
        Me.tbOther.Controls.Add(Me.lblConfidential)
        Me.tbOther.Controls.Add(SeeTest_Label)
        Me.tbOther.Controls.Add(Me.lblResults)
        Me.tbOther.Controls.Add(Me.lblTestSub)
        Me.tbOther.Controls.Add(Me.lblSpecEngineer)
        Me.tbOther.Location = New System.Drawing.Point(4, 22)
        Me.tbOther.Name = "tbOther"
        Me.tbOther.Padding = New System.Windows.Forms.Padding(3)
        Me.tbOther.Size = New System.Drawing.Size(961, 201)
        Me.tbOther.TabIndex = 2
        Me.tbOther.Text = "Other"
        Me.tbOther.UseVisualStyleBackColor = True
        '
        'ChkSubConOk
        '
        Me.ChkSubConOk.AutoSize = True
        ' Checked, not CheckState: Mono's Binding cannot turn a Yes/No field into a CheckState.
        Me.ChkSubConOk.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "SubconOK?", True))
        Me.ChkSubConOk.Location = New System.Drawing.Point(211, 98)
        Me.ChkSubConOk.Name = "ChkSubConOk"
        Me.ChkSubConOk.Size = New System.Drawing.Size(44, 17)
        Me.ChkSubConOk.TabIndex = 52
        Me.ChkSubConOk.Text = "Yes"
        Me.ChkSubConOk.UseVisualStyleBackColor = True
        '
        'SeeTest
        '
        Me.SeeTest.AutoSize = True
        Me.SeeTest.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "SeeTest?", True))
        Me.SeeTest.Location = New System.Drawing.Point(197, 74)
        Me.SeeTest.Name = "SeeTest"
        Me.SeeTest.Size = New System.Drawing.Size(44, 17)
        Me.SeeTest.TabIndex = 51
        Me.SeeTest.Text = "Yes"
        Me.SeeTest.UseVisualStyleBackColor = True
        '
        'lblOtherTests
        '
        Me.lblOtherTests.AutoSize = True
        Me.lblOtherTests.Location = New System.Drawing.Point(8, 20)
        Me.lblOtherTests.Name = "lblOtherTests"
        Me.lblOtherTests.Size = New System.Drawing.Size(145, 13)
        Me.lblOtherTests.TabIndex = 0
        Me.lblOtherTests.Text = "Other Tests or Requirements:"
        '
        'chkPosted
        '
        Me.chkPosted.AutoSize = True
        Me.chkPosted.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "ResultByPost?", True))
        Me.chkPosted.Location = New System.Drawing.Point(316, 123)
        Me.chkPosted.Name = "chkPosted"
        Me.chkPosted.Size = New System.Drawing.Size(65, 17)
        Me.chkPosted.TabIndex = 50
        Me.chkPosted.Text = "Posted?"
        Me.chkPosted.UseVisualStyleBackColor = True
        '
        'SubcontTextBox1
        '
        Me.SubcontTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "Subcont", True))
        Me.SubcontTextBox1.Location = New System.Drawing.Point(152, 41)
        Me.SubcontTextBox1.Name = "SubcontTextBox1"
        Me.SubcontTextBox1.Size = New System.Drawing.Size(152, 20)
        Me.SubcontTextBox1.TabIndex = 3
        '
        'chkCollected
        '
        Me.chkCollected.AutoSize = True
        Me.chkCollected.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "ResultPickup?", True))
        Me.chkCollected.Location = New System.Drawing.Point(410, 123)
        Me.chkCollected.Name = "chkCollected"
        Me.chkCollected.Size = New System.Drawing.Size(76, 17)
        Me.chkCollected.TabIndex = 49
        Me.chkCollected.Text = "Collected?"
        Me.chkCollected.UseVisualStyleBackColor = True
        '
        'EngSpecTextBox1
        '
        Me.EngSpecTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "EngSpec", True))
        Me.EngSpecTextBox1.Location = New System.Drawing.Point(464, 42)
        Me.EngSpecTextBox1.Name = "EngSpecTextBox1"
        Me.EngSpecTextBox1.Size = New System.Drawing.Size(150, 20)
        Me.EngSpecTextBox1.TabIndex = 5
        '
        'chkFaxed
        '
        Me.chkFaxed.AutoSize = True
        Me.chkFaxed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "ResultByFax?", True))
        Me.chkFaxed.Location = New System.Drawing.Point(235, 123)
        Me.chkFaxed.Name = "chkFaxed"
        Me.chkFaxed.Size = New System.Drawing.Size(61, 17)
        Me.chkFaxed.TabIndex = 48
        Me.chkFaxed.Text = "Faxed?"
        Me.chkFaxed.UseVisualStyleBackColor = True
        '
        'OtherTextBox1
        '
        Me.OtherTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "Note", True))
        Me.OtherTextBox1.Location = New System.Drawing.Point(152, 15)
        Me.OtherTextBox1.Name = "OtherTextBox1"
        Me.OtherTextBox1.Size = New System.Drawing.Size(461, 20)
        Me.OtherTextBox1.TabIndex = 1
        '
        'chkEmailed
        '
        Me.chkEmailed.AutoSize = True
        Me.chkEmailed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.JobsBindingSource, "ResultByEMail?", True))
        Me.chkEmailed.Location = New System.Drawing.Point(146, 123)
        Me.chkEmailed.Name = "chkEmailed"
        Me.chkEmailed.Size = New System.Drawing.Size(69, 17)
        Me.chkEmailed.TabIndex = 47
        Me.chkEmailed.Text = "Emailed?"
        Me.chkEmailed.UseVisualStyleBackColor = True
        '
        'lblConfidential
        '
        Me.lblConfidential.AutoSize = True
        Me.lblConfidential.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfidential.Location = New System.Drawing.Point(256, 75)
        Me.lblConfidential.Name = "lblConfidential"
        Me.lblConfidential.Size = New System.Drawing.Size(203, 12)
        Me.lblConfidential.TabIndex = 9
        Me.lblConfidential.Text = "(If YES a confidentiality form must be completed)"
        '
        'lblResults
        '
        Me.lblResults.AutoSize = True
        Me.lblResults.Location = New System.Drawing.Point(9, 123)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(126, 13)
        Me.lblResults.TabIndex = 13
        Me.lblResults.Text = "Do you want your results:"
        '
        'lblTestSub
        '
        Me.lblTestSub.AutoSize = True
        Me.lblTestSub.Location = New System.Drawing.Point(8, 46)
        Me.lblTestSub.Name = "lblTestSub"
        Me.lblTestSub.Size = New System.Drawing.Size(131, 13)
        Me.lblTestSub.TabIndex = 2
        Me.lblTestSub.Text = "Test to be Subcontracted:"
        '
        'lblSpecEngineer
        '
        Me.lblSpecEngineer.AutoSize = True
        Me.lblSpecEngineer.Location = New System.Drawing.Point(324, 46)
        Me.lblSpecEngineer.Name = "lblSpecEngineer"
        Me.lblSpecEngineer.Size = New System.Drawing.Size(139, 13)
        Me.lblSpecEngineer.TabIndex = 4
        Me.lblSpecEngineer.Text = "Specification from Engineer:"
        '
        'BindNavSaveItem
        '
        Me.BindNavSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavSaveItem.Enabled = False
        Me.BindNavSaveItem.Image = CType(resources.GetObject("BindNavSaveItem.Image"), System.Drawing.Image)
        Me.BindNavSaveItem.Name = "BindNavSaveItem"
        Me.BindNavSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavSaveItem.Text = "Save Data"
        '
        'BindNavDelete
        '
        Me.BindNavDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavDelete.Image = CType(resources.GetObject("BindNavDelete.Image"), System.Drawing.Image)
        Me.BindNavDelete.Name = "BindNavDelete"
        Me.BindNavDelete.RightToLeftAutoMirrorImage = True
        Me.BindNavDelete.Size = New System.Drawing.Size(23, 22)
        Me.BindNavDelete.Text = "Delete a record"
        '
        'BindNavSeparator2
        '
        Me.BindNavSeparator2.Name = "BindNavSeparator2"
        Me.BindNavSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindNavNewItem
        '
        Me.BindNavNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavNewItem.Image = CType(resources.GetObject("BindNavNewItem.Image"), System.Drawing.Image)
        Me.BindNavNewItem.Name = "BindNavNewItem"
        Me.BindNavNewItem.RightToLeftAutoMirrorImage = True
        Me.BindNavNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavNewItem.Text = "Add a new record"
        '
        'BindNavJobs
        '
        Me.BindNavJobs.AddNewItem = Me.BindNavNewItem
        Me.BindNavJobs.BindingSource = Me.JobsBindingSource
        Me.BindNavJobs.CountItem = Me.BindNavCountItem
        Me.BindNavJobs.DeleteItem = Nothing
        Me.BindNavJobs.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindNavMoveFirst, Me.BindNavMovePrevious, Me.BindNavSeparator, Me.BindNavPosition, Me.BindNavCountItem, Me.BindNavSeparator1, Me.BindNavMoveNext, Me.BindNavMoveLast, Me.BindNavSeparator2, Me.BindNavNewItem, Me.BindNavDelete, Me.BindNavSaveItem, Me.cmdResetCols})
        Me.BindNavJobs.Location = New System.Drawing.Point(0, 0)
        Me.BindNavJobs.MoveFirstItem = Me.BindNavMoveFirst
        Me.BindNavJobs.MoveLastItem = Me.BindNavMoveLast
        Me.BindNavJobs.MoveNextItem = Me.BindNavMoveNext
        Me.BindNavJobs.MovePreviousItem = Me.BindNavMovePrevious
        Me.BindNavJobs.Name = "BindNavJobs"
        Me.BindNavJobs.PositionItem = Me.BindNavPosition
        Me.BindNavJobs.Size = New System.Drawing.Size(971, 25)
        Me.BindNavJobs.TabIndex = 9
        Me.BindNavJobs.Text = "Batches Binding Navigator"
        '
        'BindNavCountItem
        '
        Me.BindNavCountItem.Name = "BindNavCountItem"
        Me.BindNavCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindNavCountItem.Text = "of {0}"
        Me.BindNavCountItem.ToolTipText = "Total number of items"
        '
        'BindNavMoveFirst
        '
        Me.BindNavMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMoveFirst.Image = CType(resources.GetObject("BindNavMoveFirst.Image"), System.Drawing.Image)
        Me.BindNavMoveFirst.Name = "BindNavMoveFirst"
        Me.BindNavMoveFirst.RightToLeftAutoMirrorImage = True
        Me.BindNavMoveFirst.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMoveFirst.Text = "Move to first record"
        '
        'BindNavMovePrevious
        '
        Me.BindNavMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMovePrevious.Image = CType(resources.GetObject("BindNavMovePrevious.Image"), System.Drawing.Image)
        Me.BindNavMovePrevious.Name = "BindNavMovePrevious"
        Me.BindNavMovePrevious.RightToLeftAutoMirrorImage = True
        Me.BindNavMovePrevious.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMovePrevious.Text = "Move to previous record"
        '
        'BindNavSeparator
        '
        Me.BindNavSeparator.Name = "BindNavSeparator"
        Me.BindNavSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindNavPosition
        '
        Me.BindNavPosition.AccessibleName = "Position"
        Me.BindNavPosition.AutoSize = False
        Me.BindNavPosition.Name = "BindNavPosition"
        Me.BindNavPosition.Size = New System.Drawing.Size(50, 21)
        Me.BindNavPosition.Text = "0"
        Me.BindNavPosition.ToolTipText = "Current position"
        '
        'BindNavSeparator1
        '
        Me.BindNavSeparator1.Name = "BindNavSeparator1"
        Me.BindNavSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindNavMoveNext
        '
        Me.BindNavMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMoveNext.Image = CType(resources.GetObject("BindNavMoveNext.Image"), System.Drawing.Image)
        Me.BindNavMoveNext.Name = "BindNavMoveNext"
        Me.BindNavMoveNext.RightToLeftAutoMirrorImage = True
        Me.BindNavMoveNext.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMoveNext.Text = "Move to next record"
        '
        'BindNavMoveLast
        '
        Me.BindNavMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMoveLast.Image = CType(resources.GetObject("BindNavMoveLast.Image"), System.Drawing.Image)
        Me.BindNavMoveLast.Name = "BindNavMoveLast"
        Me.BindNavMoveLast.RightToLeftAutoMirrorImage = True
        Me.BindNavMoveLast.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMoveLast.Text = "Move to last record"
        '
        'InvoiceItemsBindingSource
        '
        Me.InvoiceItemsBindingSource.DataSource = Me.JobsBindingSource
        Me.InvoiceItemsBindingSource.DataMember = "FK_JobsInvoiceItems"
        '
        'cmdProjects
        '
        Me.cmdProjects.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProjects.Location = New System.Drawing.Point(286, 45)
        Me.cmdProjects.Name = "cmdProjects"
        Me.cmdProjects.Size = New System.Drawing.Size(24, 20)
        Me.cmdProjects.TabIndex = 6
        Me.cmdProjects.Text = "..."
        Me.ToolTip1.SetToolTip(Me.cmdProjects, "Pop up Projects form, showing selected Project (if any)")
        Me.cmdProjects.UseVisualStyleBackColor = True
        '
        'cmdClient
        '
        Me.cmdClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClient.Location = New System.Drawing.Point(286, 17)
        Me.cmdClient.Name = "cmdClient"
        Me.cmdClient.Size = New System.Drawing.Size(24, 20)
        Me.cmdClient.TabIndex = 2
        Me.cmdClient.Text = "..."
        Me.ToolTip1.SetToolTip(Me.cmdClient, "Pop up Clients form, showing selected Client (if any)")
        Me.cmdClient.UseVisualStyleBackColor = True
        '
        'WeatherTextBox
        '
        Me.WeatherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "Weather", True))
        Me.WeatherTextBox.Location = New System.Drawing.Point(71, 96)
        Me.WeatherTextBox.MaxLength = 80
        Me.WeatherTextBox.Name = "WeatherTextBox"
        Me.WeatherTextBox.Size = New System.Drawing.Size(95, 20)
        Me.WeatherTextBox.TabIndex = 19
        '
        'txtOurRef
        '
        Me.txtOurRef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "RefOur", True))
        Me.txtOurRef.Location = New System.Drawing.Point(256, 72)
        Me.txtOurRef.MaxLength = 40
        Me.txtOurRef.Name = "txtOurRef"
        Me.txtOurRef.Size = New System.Drawing.Size(240, 20)
        Me.txtOurRef.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.txtOurRef, "Our Reference: Double-click to re-do")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(184, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Our Ref:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(891, 164)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 35
        Me.cmdCancel.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Exit without saving")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtYourRef
        '
        Me.txtYourRef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "RefYour", True))
        Me.txtYourRef.Location = New System.Drawing.Point(72, 72)
        Me.txtYourRef.MaxLength = 40
        Me.txtYourRef.Name = "txtYourRef"
        Me.txtYourRef.Size = New System.Drawing.Size(95, 20)
        Me.txtYourRef.TabIndex = 13
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(891, 136)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 34
        Me.cmdOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.cmdOK, "Save and close Cubes Receiving ")
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 76)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Your Ref:"
        '
        'dtpDateMade
        '
        Me.dtpDateMade.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateMade.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateMade.CustomFormat = "dd MMM yyyy  HH:mm"
        Me.dtpDateMade.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "DateGotSamples", True))
        Me.dtpDateMade.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateMade.Location = New System.Drawing.Point(634, 44)
        Me.dtpDateMade.Name = "dtpDateMade"
        Me.dtpDateMade.Size = New System.Drawing.Size(128, 20)
        Me.dtpDateMade.TabIndex = 11
        Me.dtpDateMade.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'dtpDateOnSite
        '
        Me.dtpDateOnSite.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateOnSite.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateOnSite.CustomFormat = "dd MMM yyyy  HH:mm"
        Me.dtpDateOnSite.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "DateOnSite", True))
        Me.dtpDateOnSite.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateOnSite.Location = New System.Drawing.Point(634, 72)
        Me.dtpDateOnSite.Name = "dtpDateOnSite"
        Me.dtpDateOnSite.Size = New System.Drawing.Size(128, 20)
        Me.dtpDateOnSite.TabIndex = 17
        Me.dtpDateOnSite.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'MadeByTextBox1
        '
        Me.MadeByTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "SampledBy", True))
        Me.MadeByTextBox1.Location = New System.Drawing.Point(71, 120)
        Me.MadeByTextBox1.MaxLength = 80
        Me.MadeByTextBox1.Name = "MadeByTextBox1"
        Me.MadeByTextBox1.Size = New System.Drawing.Size(95, 20)
        Me.MadeByTextBox1.TabIndex = 25
        '
        'DelivByTextBox1
        '
        Me.DelivByTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "DeliveredBy", True))
        Me.DelivByTextBox1.Location = New System.Drawing.Point(256, 120)
        Me.DelivByTextBox1.MaxLength = 80
        Me.DelivByTextBox1.Name = "DelivByTextBox1"
        Me.DelivByTextBox1.Size = New System.Drawing.Size(95, 20)
        Me.DelivByTextBox1.TabIndex = 27
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cboJobType)
        Me.GroupBox1.Controls.Add(Me.txtEditedBy)
        Me.GroupBox1.Controls.Add(Me.txtEdited)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtCreatedBy)
        Me.GroupBox1.Controls.Add(Me.txtCreated)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cmdOurRefNext)
        Me.GroupBox1.Controls.Add(Me.cmdOurRefBack)
        Me.GroupBox1.Controls.Add(Me.cboCostCentRef)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cboSampleRef)
        Me.GroupBox1.Controls.Add(Me.cmdBilling)
        Me.GroupBox1.Controls.Add(Me.txtKm)
        Me.GroupBox1.Controls.Add(Me.cmdProjects)
        Me.GroupBox1.Controls.Add(Me.cmdClient)
        Me.GroupBox1.Controls.Add(Me.WeatherTextBox)
        Me.GroupBox1.Controls.Add(Me.txtOurRef)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmdCancel)
        Me.GroupBox1.Controls.Add(Me.txtYourRef)
        Me.GroupBox1.Controls.Add(Me.cmdOK)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(lblDateCast)
        Me.GroupBox1.Controls.Add(Me.dtpDateMade)
        Me.GroupBox1.Controls.Add(Me.dtpDateOnSite)
        Me.GroupBox1.Controls.Add(Me.MadeByTextBox1)
        Me.GroupBox1.Controls.Add(Me.DelivByTextBox1)
        Me.GroupBox1.Controls.Add(Me.lblDelivered)
        Me.GroupBox1.Controls.Add(Me.lblCMadeBy)
        Me.GroupBox1.Controls.Add(Me.txtContactCell)
        Me.GroupBox1.Controls.Add(Me.txtContactName)
        Me.GroupBox1.Controls.Add(Me.cboClient)
        Me.GroupBox1.Controls.Add(Me.cboProject)
        Me.GroupBox1.Controls.Add(Me.lblCell)
        Me.GroupBox1.Controls.Add(Me.lblClient)
        Me.GroupBox1.Controls.Add(Me.lblProject)
        Me.GroupBox1.Controls.Add(Me.lblComment)
        Me.GroupBox1.Controls.Add(Me.lblWeather)
        Me.GroupBox1.Controls.Add(Me.lblTemp)
        Me.GroupBox1.Controls.Add(Me.txtPosition)
        Me.GroupBox1.Controls.Add(Me.dtpDateGotSamples)
        Me.GroupBox1.Controls.Add(Me.txtTemp)
        Me.GroupBox1.Controls.Add(Me.lblKmTrv)
        Me.GroupBox1.Controls.Add(Me.lblCManager)
        Me.GroupBox1.Controls.Add(Me.lblDate)
        Me.GroupBox1.Controls.Add(DateOnSiteRealLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(969, 196)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "General"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(546, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Job Type:"
        '
        'cboJobType
        '
        Me.cboJobType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboJobType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboJobType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboJobType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.JobsBindingSource, "JobType", True))
        Me.cboJobType.FormattingEnabled = True
        Me.cboJobType.Location = New System.Drawing.Point(634, 96)
        Me.cboJobType.MaxDropDownItems = 12
        Me.cboJobType.MaxLength = 50
        Me.cboJobType.Name = "cboJobType"
        Me.cboJobType.Size = New System.Drawing.Size(128, 21)
        Me.cboJobType.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.cboJobType, "Choose a Type of Test")
        '
        'txtEditedBy
        '
        Me.txtEditedBy.BackColor = System.Drawing.SystemColors.Control
        Me.txtEditedBy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "EditedBy", True))
        Me.txtEditedBy.Enabled = False
        Me.txtEditedBy.Location = New System.Drawing.Point(913, 40)
        Me.txtEditedBy.Name = "txtEditedBy"
        Me.txtEditedBy.Size = New System.Drawing.Size(48, 20)
        Me.txtEditedBy.TabIndex = 553
        Me.txtEditedBy.TabStop = False
        '
        'txtEdited
        '
        Me.txtEdited.BackColor = System.Drawing.SystemColors.Control
        Me.txtEdited.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "Edited", True))
        Me.txtEdited.Enabled = False
        Me.txtEdited.Location = New System.Drawing.Point(817, 40)
        Me.txtEdited.Name = "txtEdited"
        Me.txtEdited.Size = New System.Drawing.Size(95, 20)
        Me.txtEdited.TabIndex = 552
        Me.txtEdited.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(768, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 551
        Me.Label6.Text = "Edited:"
        '
        'txtCreatedBy
        '
        Me.txtCreatedBy.BackColor = System.Drawing.SystemColors.Control
        Me.txtCreatedBy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "CreatedBy", True))
        Me.txtCreatedBy.Enabled = False
        Me.txtCreatedBy.Location = New System.Drawing.Point(913, 16)
        Me.txtCreatedBy.Name = "txtCreatedBy"
        Me.txtCreatedBy.Size = New System.Drawing.Size(48, 20)
        Me.txtCreatedBy.TabIndex = 550
        Me.txtCreatedBy.TabStop = False
        '
        'txtCreated
        '
        Me.txtCreated.BackColor = System.Drawing.SystemColors.Control
        Me.txtCreated.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "Created", True))
        Me.txtCreated.Enabled = False
        Me.txtCreated.Location = New System.Drawing.Point(817, 16)
        Me.txtCreated.Name = "txtCreated"
        Me.txtCreated.Size = New System.Drawing.Size(95, 20)
        Me.txtCreated.TabIndex = 548
        Me.txtCreated.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(768, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 547
        Me.Label5.Text = "Created:"
        '
        'cmdOurRefNext
        '
        Me.cmdOurRefNext.Font = New System.Drawing.Font("Wingdings 3", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmdOurRefNext.Location = New System.Drawing.Point(512, 72)
        Me.cmdOurRefNext.Name = "cmdOurRefNext"
        Me.cmdOurRefNext.Size = New System.Drawing.Size(14, 20)
        Me.cmdOurRefNext.TabIndex = 546
        Me.cmdOurRefNext.TabStop = False
        Me.cmdOurRefNext.Text = "}"
        Me.ToolTip1.SetToolTip(Me.cmdOurRefNext, "Calculate the Next ""Our Ref"" for this Project")
        Me.cmdOurRefNext.UseVisualStyleBackColor = True
        '
        'cmdOurRefBack
        '
        Me.cmdOurRefBack.Font = New System.Drawing.Font("Wingdings 3", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmdOurRefBack.Location = New System.Drawing.Point(497, 72)
        Me.cmdOurRefBack.Name = "cmdOurRefBack"
        Me.cmdOurRefBack.Size = New System.Drawing.Size(14, 20)
        Me.cmdOurRefBack.TabIndex = 545
        Me.cmdOurRefBack.TabStop = False
        Me.cmdOurRefBack.Text = "|"
        Me.ToolTip1.SetToolTip(Me.cmdOurRefBack, "Use a Previous ""Our Ref"" (cycle through up to 3 previous values)")
        Me.cmdOurRefBack.UseVisualStyleBackColor = True
        '
        'cboCostCentRef
        '
        Me.cboCostCentRef.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCostCentRef.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCostCentRef.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCostCentRef.FormattingEnabled = True
        Me.cboCostCentRef.Items.AddRange(New Object() {"Soil Tests", "Aggregate", "Asphalt", "Bitumen", "Rubber", "Cores"})
        Me.cboCostCentRef.Location = New System.Drawing.Point(392, 44)
        Me.cboCostCentRef.MaxDropDownItems = 12
        Me.cboCostCentRef.MaxLength = 50
        Me.cboCostCentRef.Name = "cboCostCentRef"
        Me.cboCostCentRef.Size = New System.Drawing.Size(136, 21)
        Me.cboCostCentRef.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.cboCostCentRef, "Choose a Type of Test")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(320, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "Cost Centre:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(320, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Sample Numbering:"
        '
        'cboSampleRef
        '
        Me.cboSampleRef.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboSampleRef.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleRef.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleRef.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.JobsBindingSource, "RefID", True))
        Me.cboSampleRef.FormattingEnabled = True
        Me.cboSampleRef.Location = New System.Drawing.Point(424, 16)
        Me.cboSampleRef.MaxDropDownItems = 12
        Me.cboSampleRef.MaxLength = 50
        Me.cboSampleRef.Name = "cboSampleRef"
        Me.cboSampleRef.Size = New System.Drawing.Size(104, 21)
        Me.cboSampleRef.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cboSampleRef, "Choose a Type of Test")
        '
        'cmdBilling
        '
        Me.cmdBilling.Location = New System.Drawing.Point(8, 168)
        Me.cmdBilling.Name = "cmdBilling"
        Me.cmdBilling.Size = New System.Drawing.Size(90, 23)
        Me.cmdBilling.TabIndex = 52
        Me.cmdBilling.Text = "&Recalc Billing"
        Me.ToolTip1.SetToolTip(Me.cmdBilling, "Recalculate and Replace Billing for this Job")
        Me.cmdBilling.UseVisualStyleBackColor = True
        '
        'txtKm
        '
        Me.txtKm.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "km", True))
        Me.txtKm.Location = New System.Drawing.Point(480, 96)
        Me.txtKm.Name = "txtKm"
        Me.txtKm.Size = New System.Drawing.Size(48, 20)
        Me.txtKm.TabIndex = 23
        '
        'lblDelivered
        '
        Me.lblDelivered.AutoSize = True
        Me.lblDelivered.Location = New System.Drawing.Point(184, 126)
        Me.lblDelivered.Name = "lblDelivered"
        Me.lblDelivered.Size = New System.Drawing.Size(70, 13)
        Me.lblDelivered.TabIndex = 26
        Me.lblDelivered.Text = "Delivered By:"
        '
        'lblCMadeBy
        '
        Me.lblCMadeBy.AutoSize = True
        Me.lblCMadeBy.Location = New System.Drawing.Point(8, 124)
        Me.lblCMadeBy.Name = "lblCMadeBy"
        Me.lblCMadeBy.Size = New System.Drawing.Size(66, 13)
        Me.lblCMadeBy.TabIndex = 25
        Me.lblCMadeBy.Text = "Sampled By:"
        '
        'txtContactCell
        '
        Me.txtContactCell.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "ContactCell", True))
        Me.txtContactCell.Location = New System.Drawing.Point(464, 168)
        Me.txtContactCell.Name = "txtContactCell"
        Me.txtContactCell.Size = New System.Drawing.Size(112, 20)
        Me.txtContactCell.TabIndex = 33
        '
        'ProjectsBindingSource
        '
        Me.ProjectsBindingSource.DataMember = "Projects"
        Me.ProjectsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'txtContactName
        '
        Me.txtContactName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "ContactName", True))
        Me.txtContactName.Location = New System.Drawing.Point(256, 168)
        Me.txtContactName.Name = "txtContactName"
        Me.txtContactName.Size = New System.Drawing.Size(147, 20)
        Me.txtContactName.TabIndex = 31
        '
        'cboClient
        '
        Me.cboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClient.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClient.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.JobsBindingSource, "ClientIX", True))
        Me.cboClient.DataSource = Me.ClientsBindingSource
        Me.cboClient.DisplayMember = "Client"
        Me.cboClient.DropDownHeight = 200
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.IntegralHeight = False
        Me.cboClient.Location = New System.Drawing.Point(72, 16)
        Me.cboClient.MaxDropDownItems = 20
        Me.cboClient.MaxLength = 50
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(215, 21)
        Me.cboClient.TabIndex = 1
        Me.cboClient.ValueMember = "ClientIX"
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'cboProject
        '
        Me.cboProject.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboProject.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboProject.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboProject.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.JobsBindingSource, "ProjectNo", True))
        Me.cboProject.DataSource = Me.ProjectsBindingSource
        Me.cboProject.DisplayMember = "Project"
        Me.cboProject.FormattingEnabled = True
        Me.cboProject.Location = New System.Drawing.Point(72, 44)
        Me.cboProject.MaxLength = 50
        Me.cboProject.Name = "cboProject"
        Me.cboProject.Size = New System.Drawing.Size(215, 21)
        Me.cboProject.TabIndex = 5
        Me.cboProject.ValueMember = "ProjectNo"
        '
        'lblCell
        '
        Me.lblCell.AutoSize = True
        Me.lblCell.Location = New System.Drawing.Point(416, 172)
        Me.lblCell.Name = "lblCell"
        Me.lblCell.Size = New System.Drawing.Size(47, 13)
        Me.lblCell.TabIndex = 32
        Me.lblCell.Text = "Cell No.:"
        '
        'lblClient
        '
        Me.lblClient.AutoSize = True
        Me.lblClient.Location = New System.Drawing.Point(8, 20)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(36, 13)
        Me.lblClient.TabIndex = 0
        Me.lblClient.Text = "Client:"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.Location = New System.Drawing.Point(8, 44)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(43, 13)
        Me.lblProject.TabIndex = 4
        Me.lblProject.Text = "Project:"
        '
        'lblComment
        '
        Me.lblComment.AutoSize = True
        Me.lblComment.Location = New System.Drawing.Point(7, 147)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(59, 13)
        Me.lblComment.TabIndex = 28
        Me.lblComment.Text = "Comments:"
        '
        'lblWeather
        '
        Me.lblWeather.AutoSize = True
        Me.lblWeather.Location = New System.Drawing.Point(8, 100)
        Me.lblWeather.Name = "lblWeather"
        Me.lblWeather.Size = New System.Drawing.Size(51, 13)
        Me.lblWeather.TabIndex = 18
        Me.lblWeather.Text = "Weather:"
        '
        'lblTemp
        '
        Me.lblTemp.AutoSize = True
        Me.lblTemp.Location = New System.Drawing.Point(184, 101)
        Me.lblTemp.Name = "lblTemp"
        Me.lblTemp.Size = New System.Drawing.Size(70, 13)
        Me.lblTemp.TabIndex = 20
        Me.lblTemp.Text = "Temperature:"
        '
        'txtPosition
        '
        Me.txtPosition.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPosition.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "Position", True))
        Me.txtPosition.Location = New System.Drawing.Point(71, 144)
        Me.txtPosition.MaxLength = 250
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Size = New System.Drawing.Size(789, 20)
        Me.txtPosition.TabIndex = 29
        '
        'dtpDateGotSamples
        '
        Me.dtpDateGotSamples.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateGotSamples.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateGotSamples.CustomFormat = "dd MMM yyyy"
        Me.dtpDateGotSamples.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JobsBindingSource, "JobDate", True))
        Me.dtpDateGotSamples.Enabled = False
        Me.dtpDateGotSamples.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateGotSamples.Location = New System.Drawing.Point(634, 16)
        Me.dtpDateGotSamples.Name = "dtpDateGotSamples"
        Me.dtpDateGotSamples.Size = New System.Drawing.Size(128, 20)
        Me.dtpDateGotSamples.TabIndex = 9
        Me.dtpDateGotSamples.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'txtTemp
        '
        Me.txtTemp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "Temp", True))
        Me.txtTemp.Location = New System.Drawing.Point(256, 96)
        Me.txtTemp.MaxLength = 30
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(48, 20)
        Me.txtTemp.TabIndex = 21
        '
        'lblKmTrv
        '
        Me.lblKmTrv.AutoSize = True
        Me.lblKmTrv.Location = New System.Drawing.Point(391, 100)
        Me.lblKmTrv.Name = "lblKmTrv"
        Me.lblKmTrv.Size = New System.Drawing.Size(71, 13)
        Me.lblKmTrv.TabIndex = 22
        Me.lblKmTrv.Text = "km Travelled:"
        '
        'lblCManager
        '
        Me.lblCManager.AutoSize = True
        Me.lblCManager.Location = New System.Drawing.Point(119, 171)
        Me.lblCManager.Name = "lblCManager"
        Me.lblCManager.Size = New System.Drawing.Size(131, 13)
        Me.lblCManager.TabIndex = 30
        Me.lblCManager.Text = "Contract Manager on Site:"
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(546, 20)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(82, 13)
        Me.lblDate.TabIndex = 8
        Me.lblDate.Text = "Date Received:"
        '
        'txtClientIX
        '
        Me.txtClientIX.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtClientIX.BackColor = System.Drawing.SystemColors.Control
        Me.txtClientIX.Location = New System.Drawing.Point(893, 4)
        Me.txtClientIX.MaxLength = 8
        Me.txtClientIX.Name = "txtClientIX"
        Me.txtClientIX.ReadOnly = True
        Me.txtClientIX.Size = New System.Drawing.Size(64, 20)
        Me.txtClientIX.TabIndex = 3
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "JobID"
        Me.DataGridViewTextBoxColumn2.HeaderText = "JobID"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'ClientRef
        '
        Me.ClientRef.DataPropertyName = "ClientRef"
        Me.ClientRef.HeaderText = "Client Ref"
        Me.ClientRef.Name = "ClientRef"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ClientRef"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Client Ref"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 70
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SampleIX"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Sample IX"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 70
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ProjectPricesBindingSource
        '
        Me.ProjectPricesBindingSource.DataSource = Me.ProjectsBindingSource
        Me.ProjectPricesBindingSource.DataMember = "ProjectsClientPrices"
        '
        'PricesBindingSource
        '
        Me.PricesBindingSource.DataMember = "Prices"
        Me.PricesBindingSource.DataSource = Me.LabbieDataSet2
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'ProjectsTableAdapter
        '
        Me.ProjectsTableAdapter.ClearBeforeFill = True
        '
        'InvoiceItemsTableAdapter
        '
        Me.InvoiceItemsTableAdapter.ClearBeforeFill = True
        '
        'JobsTableAdapter
        '
        Me.JobsTableAdapter.ClearBeforeFill = True
        '
        'SamplesTableAdapter
        '
        Me.SamplesTableAdapter.ClearBeforeFill = True
        '
        'PricesTableAdapter
        '
        Me.PricesTableAdapter.ClearBeforeFill = True
        '
        'SetupTableAdapter
        '
        Me.SetupTableAdapter.ClearBeforeFill = True
        '
        'ProjectPricesTableAdapter
        '
        Me.ProjectPricesTableAdapter.ClearBeforeFill = True
        '
        'frmSampleRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(971, 450)
        Me.Controls.Add(Me.txtClientIX)
        Me.Controls.Add(Me.txtJobID)
        Me.Controls.Add(BatchIDLabel)
        Me.Controls.Add(Me.tabSamples)
        Me.Controls.Add(Me.BindNavJobs)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmSampleRegister"
        Me.Text = "Sample Register"
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbCubes.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgvSamples, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSamples.ResumeLayout(False)
        Me.TbBilling.ResumeLayout(False)
        CType(Me.dgvBilling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbOther.ResumeLayout(False)
        Me.tbOther.PerformLayout()
        CType(Me.BindNavJobs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNavJobs.ResumeLayout(False)
        Me.BindNavJobs.PerformLayout()
        CType(Me.InvoiceItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ProjectsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono's BindingSource refuses a Sort before EndInit.
        Me.ClientsBindingSource.Sort = "Client"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectPricesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PricesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
