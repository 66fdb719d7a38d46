Partial Class frmCubeReceive
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim BatchIDLabel As System.Windows.Forms.Label
        Dim lblDateCast As System.Windows.Forms.Label
        Dim DateOnSitePlanLabel As System.Windows.Forms.Label
        Dim DateOnSiteRealLabel As System.Windows.Forms.Label
        Dim DateCubesWetLabel As System.Windows.Forms.Label
        Dim SeeTest_Label As System.Windows.Forms.Label
        Dim SubconOK_Label As System.Windows.Forms.Label
        Dim SlumpSpecLabel As System.Windows.Forms.Label
        Dim SlumpMeasdLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCubeReceive))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.fraMain = New System.Windows.Forms.GroupBox
        Me.cmdDuplicateBatch = New System.Windows.Forms.Button
        Me.cmdOurRefNext = New System.Windows.Forms.Button
        Me.cmdOurRefBack = New System.Windows.Forms.Button
        Me.cboMadeBy = New System.Windows.Forms.ComboBox
        Me.CubeBatchesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.cboDelivBy = New System.Windows.Forms.ComboBox
        Me.cboSupplier = New System.Windows.Forms.ComboBox
        Me.cbokm = New System.Windows.Forms.ComboBox
        Me.cmdProjects = New System.Windows.Forms.Button
        Me.cmdClient = New System.Windows.Forms.Button
        Me.WeatherTextBox = New System.Windows.Forms.TextBox
        Me.TruckTextBox = New System.Windows.Forms.TextBox
        Me.txtSlumpMeasd = New System.Windows.Forms.TextBox
        Me.txtSlumpSpec = New System.Windows.Forms.TextBox
        Me.cmdDuplicate = New System.Windows.Forms.Button
        Me.txtOurRef = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtYourRef = New System.Windows.Forms.TextBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.mtxTravelTime = New System.Windows.Forms.MaskedTextBox
        Me.dtpDateCubesWet = New System.Windows.Forms.DateTimePicker
        Me.dtpDateCast = New System.Windows.Forms.DateTimePicker
        Me.dtpDateOnSitePlan = New System.Windows.Forms.DateTimePicker
        Me.dtpDateOnSiteReal = New System.Windows.Forms.DateTimePicker
        Me.lblDelivered = New System.Windows.Forms.Label
        Me.lblCMadeBy = New System.Windows.Forms.Label
        Me.txtClientIX = New System.Windows.Forms.TextBox
        Me.WeighBridgeTextBox = New System.Windows.Forms.TextBox
        Me.txtContactCell = New System.Windows.Forms.TextBox
        Me.ProjectsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtContactName = New System.Windows.Forms.TextBox
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboProject = New System.Windows.Forms.ComboBox
        Me.lblCell = New System.Windows.Forms.Label
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblProject = New System.Windows.Forms.Label
        Me.lblPosConcrete = New System.Windows.Forms.Label
        Me.lblReqMPa = New System.Windows.Forms.Label
        Me.lblWeather = New System.Windows.Forms.Label
        Me.lblTemp = New System.Windows.Forms.Label
        Me.lblCSupplier = New System.Windows.Forms.Label
        Me.lblTruck = New System.Windows.Forms.Label
        Me.PositionTextBox1 = New System.Windows.Forms.TextBox
        Me.dtpDateGotCubes = New System.Windows.Forms.DateTimePicker
        Me.txtReqdMPa = New System.Windows.Forms.TextBox
        Me.lblWBridge = New System.Windows.Forms.Label
        Me.lblTrvTine = New System.Windows.Forms.Label
        Me.TempTextBox = New System.Windows.Forms.TextBox
        Me.lblKmTrv = New System.Windows.Forms.Label
        Me.lblCManager = New System.Windows.Forms.Label
        Me.lblDate = New System.Windows.Forms.Label
        Me.CubeBatchesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CubeBatchesTableAdapter
        Me.ProjectsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ProjectsTableAdapter
        Me.CubesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CubesTableAdapter
        Me.ClientsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
        Me.BindingNavigatorBatches = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindNavNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindNavMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.BindNavMovePrevious = New System.Windows.Forms.ToolStripButton
        Me.BindNavSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavPosition = New System.Windows.Forms.ToolStripTextBox
        Me.BindNavSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavMoveNext = New System.Windows.Forms.ToolStripButton
        Me.BindNavMoveLast = New System.Windows.Forms.ToolStripButton
        Me.BindNavSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavDelete = New System.Windows.Forms.ToolStripButton
        Me.BindNavSaveItem = New System.Windows.Forms.ToolStripButton
        Me.cmdResetCols = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbEditData = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.txtBatchID = New System.Windows.Forms.TextBox
        Me.cmdEnterCubes = New System.Windows.Forms.Button
        Me.CubesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.SetupTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
        Me.tabCubes = New System.Windows.Forms.TabControl
        Me.tbCubes = New System.Windows.Forms.TabPage
        Me.dgvCubes = New BoundGrid ' Mono: see BoundGrid
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SizeSqre = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateDone = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CubeDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DayMPa = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Delete = New System.Windows.Forms.DataGridViewButtonColumn
        Me.TbBilling = New System.Windows.Forms.TabPage
        Me.dgvBilling = New System.Windows.Forms.DataGridView
        Me.tbOther = New System.Windows.Forms.TabPage
        Me.fraOther = New System.Windows.Forms.GroupBox
        Me.chkApproved = New System.Windows.Forms.CheckBox
        Me.ChkSubConOk = New System.Windows.Forms.CheckBox
        Me.SeeTest = New System.Windows.Forms.CheckBox
        Me.chkPosted = New System.Windows.Forms.CheckBox
        Me.chkCollected = New System.Windows.Forms.CheckBox
        Me.chkFaxed = New System.Windows.Forms.CheckBox
        Me.chkEmailed = New System.Windows.Forms.CheckBox
        Me.lblConfidential = New System.Windows.Forms.Label
        Me.lblResults = New System.Windows.Forms.Label
        Me.lblSpecEngineer = New System.Windows.Forms.Label
        Me.lblTestSub = New System.Windows.Forms.Label
        Me.lblOtherTests = New System.Windows.Forms.Label
        Me.OtherTextBox1 = New System.Windows.Forms.TextBox
        Me.EngSpecTextBox1 = New System.Windows.Forms.TextBox
        Me.SubcontTextBox1 = New System.Windows.Forms.TextBox
        Me.InvoiceItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InvoiceItemsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.InvoiceItemsTableAdapter
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        BatchIDLabel = New System.Windows.Forms.Label
        lblDateCast = New System.Windows.Forms.Label
        DateOnSitePlanLabel = New System.Windows.Forms.Label
        DateOnSiteRealLabel = New System.Windows.Forms.Label
        DateCubesWetLabel = New System.Windows.Forms.Label
        SeeTest_Label = New System.Windows.Forms.Label
        SubconOK_Label = New System.Windows.Forms.Label
        SlumpSpecLabel = New System.Windows.Forms.Label
        SlumpMeasdLabel = New System.Windows.Forms.Label
        Me.fraMain.SuspendLayout()
        CType(Me.CubeBatchesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigatorBatches, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigatorBatches.SuspendLayout()
        CType(Me.CubesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCubes.SuspendLayout()
        Me.tbCubes.SuspendLayout()
        CType(Me.dgvCubes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbBilling.SuspendLayout()
        CType(Me.dgvBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbOther.SuspendLayout()
        Me.fraOther.SuspendLayout()
        CType(Me.InvoiceItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BatchIDLabel
        '
        BatchIDLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        BatchIDLabel.AutoSize = True
        BatchIDLabel.Enabled = False
        BatchIDLabel.ForeColor = System.Drawing.Color.Black
        BatchIDLabel.Location = New System.Drawing.Point(536, 8)
        BatchIDLabel.Name = "BatchIDLabel"
        BatchIDLabel.Size = New System.Drawing.Size(52, 13)
        BatchIDLabel.TabIndex = 0
        BatchIDLabel.Text = "Batch ID:"
        '
        'lblDateCast
        '
        lblDateCast.AutoSize = True
        lblDateCast.Location = New System.Drawing.Point(16, 148)
        lblDateCast.Name = "lblDateCast"
        lblDateCast.Size = New System.Drawing.Size(91, 13)
        lblDateCast.TabIndex = 27
        lblDateCast.Text = "Date / Time Cast:"
        '
        'DateOnSitePlanLabel
        '
        DateOnSitePlanLabel.AutoSize = True
        DateOnSitePlanLabel.Location = New System.Drawing.Point(425, 148)
        DateOnSitePlanLabel.Name = "DateOnSitePlanLabel"
        DateOnSitePlanLabel.Size = New System.Drawing.Size(78, 13)
        DateOnSitePlanLabel.TabIndex = 31
        DateOnSitePlanLabel.Text = "Due on Site at:"
        '
        'DateOnSiteRealLabel
        '
        DateOnSiteRealLabel.AutoSize = True
        DateOnSiteRealLabel.Location = New System.Drawing.Point(425, 172)
        DateOnSiteRealLabel.Name = "DateOnSiteRealLabel"
        DateOnSiteRealLabel.Size = New System.Drawing.Size(79, 13)
        DateOnSiteRealLabel.TabIndex = 37
        DateOnSiteRealLabel.Text = "Arrived on Site:"
        '
        'DateCubesWetLabel
        '
        DateCubesWetLabel.AutoSize = True
        DateCubesWetLabel.Location = New System.Drawing.Point(260, 221)
        DateCubesWetLabel.Name = "DateCubesWetLabel"
        DateCubesWetLabel.Size = New System.Drawing.Size(89, 13)
        DateCubesWetLabel.TabIndex = 45
        DateCubesWetLabel.Text = "Date Cubes Wet:"
        '
        'SeeTest_Label
        '
        SeeTest_Label.AutoSize = True
        SeeTest_Label.Location = New System.Drawing.Point(15, 80)
        SeeTest_Label.Name = "SeeTest_Label"
        SeeTest_Label.Size = New System.Drawing.Size(183, 13)
        SeeTest_Label.TabIndex = 6
        SeeTest_Label.Text = "Does Client wish to witness this test?:"
        '
        'SubconOK_Label
        '
        SubconOK_Label.AutoSize = True
        SubconOK_Label.Location = New System.Drawing.Point(16, 104)
        SubconOK_Label.Name = "SubconOK_Label"
        SubconOK_Label.Size = New System.Drawing.Size(196, 13)
        SubconOK_Label.TabIndex = 10
        SubconOK_Label.Text = "Are we allowed to use Sub-Contractors?"
        '
        'SlumpSpecLabel
        '
        SlumpSpecLabel.AutoSize = True
        SlumpSpecLabel.Location = New System.Drawing.Point(260, 147)
        SlumpSpecLabel.Name = "SlumpSpecLabel"
        SlumpSpecLabel.Size = New System.Drawing.Size(86, 13)
        SlumpSpecLabel.TabIndex = 29
        SlumpSpecLabel.Text = "Slump Specified:"
        '
        'SlumpMeasdLabel
        '
        SlumpMeasdLabel.AutoSize = True
        SlumpMeasdLabel.Location = New System.Drawing.Point(260, 171)
        SlumpMeasdLabel.Name = "SlumpMeasdLabel"
        SlumpMeasdLabel.Size = New System.Drawing.Size(89, 13)
        SlumpMeasdLabel.TabIndex = 35
        SlumpMeasdLabel.Text = "Slump Measured:"
        '
        'fraMain
        '
        Me.fraMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraMain.Controls.Add(Me.cmdDuplicateBatch)
        Me.fraMain.Controls.Add(Me.cmdOurRefNext)
        Me.fraMain.Controls.Add(Me.cmdOurRefBack)
        Me.fraMain.Controls.Add(Me.cboMadeBy)
        Me.fraMain.Controls.Add(Me.cboDelivBy)
        Me.fraMain.Controls.Add(Me.cboSupplier)
        Me.fraMain.Controls.Add(Me.cbokm)
        Me.fraMain.Controls.Add(Me.cmdProjects)
        Me.fraMain.Controls.Add(Me.cmdClient)
        Me.fraMain.Controls.Add(Me.WeatherTextBox)
        Me.fraMain.Controls.Add(Me.TruckTextBox)
        Me.fraMain.Controls.Add(SlumpMeasdLabel)
        Me.fraMain.Controls.Add(Me.txtSlumpMeasd)
        Me.fraMain.Controls.Add(SlumpSpecLabel)
        Me.fraMain.Controls.Add(Me.txtSlumpSpec)
        Me.fraMain.Controls.Add(Me.cmdDuplicate)
        Me.fraMain.Controls.Add(Me.txtOurRef)
        Me.fraMain.Controls.Add(Me.Label2)
        Me.fraMain.Controls.Add(Me.cmdCancel)
        Me.fraMain.Controls.Add(Me.txtYourRef)
        Me.fraMain.Controls.Add(Me.cmdOK)
        Me.fraMain.Controls.Add(Me.Label1)
        Me.fraMain.Controls.Add(Me.mtxTravelTime)
        Me.fraMain.Controls.Add(Me.dtpDateCubesWet)
        Me.fraMain.Controls.Add(DateCubesWetLabel)
        Me.fraMain.Controls.Add(DateOnSitePlanLabel)
        Me.fraMain.Controls.Add(lblDateCast)
        Me.fraMain.Controls.Add(Me.dtpDateCast)
        Me.fraMain.Controls.Add(Me.dtpDateOnSitePlan)
        Me.fraMain.Controls.Add(Me.dtpDateOnSiteReal)
        Me.fraMain.Controls.Add(Me.lblDelivered)
        Me.fraMain.Controls.Add(Me.lblCMadeBy)
        Me.fraMain.Controls.Add(Me.txtClientIX)
        Me.fraMain.Controls.Add(Me.WeighBridgeTextBox)
        Me.fraMain.Controls.Add(Me.txtContactCell)
        Me.fraMain.Controls.Add(Me.txtContactName)
        Me.fraMain.Controls.Add(Me.cboClient)
        Me.fraMain.Controls.Add(Me.cboProject)
        Me.fraMain.Controls.Add(Me.lblCell)
        Me.fraMain.Controls.Add(Me.lblClient)
        Me.fraMain.Controls.Add(Me.lblProject)
        Me.fraMain.Controls.Add(Me.lblPosConcrete)
        Me.fraMain.Controls.Add(Me.lblReqMPa)
        Me.fraMain.Controls.Add(Me.lblWeather)
        Me.fraMain.Controls.Add(Me.lblTemp)
        Me.fraMain.Controls.Add(Me.lblCSupplier)
        Me.fraMain.Controls.Add(Me.lblTruck)
        Me.fraMain.Controls.Add(Me.PositionTextBox1)
        Me.fraMain.Controls.Add(Me.dtpDateGotCubes)
        Me.fraMain.Controls.Add(Me.txtReqdMPa)
        Me.fraMain.Controls.Add(Me.lblWBridge)
        Me.fraMain.Controls.Add(Me.lblTrvTine)
        Me.fraMain.Controls.Add(Me.TempTextBox)
        Me.fraMain.Controls.Add(Me.lblKmTrv)
        Me.fraMain.Controls.Add(Me.lblCManager)
        Me.fraMain.Controls.Add(Me.lblDate)
        Me.fraMain.Controls.Add(DateOnSiteRealLabel)
        Me.fraMain.Location = New System.Drawing.Point(8, 24)
        Me.fraMain.Name = "fraMain"
        Me.fraMain.Size = New System.Drawing.Size(648, 290)
        Me.fraMain.TabIndex = 0
        Me.fraMain.TabStop = False
        '
        'cmdDuplicateBatch
        '
        Me.cmdDuplicateBatch.Location = New System.Drawing.Point(112, 264)
        Me.cmdDuplicateBatch.Name = "cmdDuplicateBatch"
        Me.cmdDuplicateBatch.Size = New System.Drawing.Size(97, 23)
        Me.cmdDuplicateBatch.TabIndex = 546
        Me.cmdDuplicateBatch.Text = "Duplicate &Batch"
        Me.cmdDuplicateBatch.UseVisualStyleBackColor = True
        '
        'cmdOurRefNext
        '
        Me.cmdOurRefNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOurRefNext.Font = New System.Drawing.Font("Wingdings 3", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmdOurRefNext.Location = New System.Drawing.Point(635, 40)
        Me.cmdOurRefNext.Name = "cmdOurRefNext"
        Me.cmdOurRefNext.Size = New System.Drawing.Size(14, 20)
        Me.cmdOurRefNext.TabIndex = 544
        Me.cmdOurRefNext.TabStop = False
        Me.cmdOurRefNext.Text = "}"
        Me.ToolTip1.SetToolTip(Me.cmdOurRefNext, "Calculate the Next ""Our Ref"" for this Project")
        Me.cmdOurRefNext.UseVisualStyleBackColor = True
        '
        'cmdOurRefBack
        '
        Me.cmdOurRefBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOurRefBack.Font = New System.Drawing.Font("Wingdings 3", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.cmdOurRefBack.Location = New System.Drawing.Point(620, 40)
        Me.cmdOurRefBack.Name = "cmdOurRefBack"
        Me.cmdOurRefBack.Size = New System.Drawing.Size(14, 20)
        Me.cmdOurRefBack.TabIndex = 543
        Me.cmdOurRefBack.TabStop = False
        Me.cmdOurRefBack.Text = "|"
        Me.ToolTip1.SetToolTip(Me.cmdOurRefBack, "Use a Previous ""Our Ref"" (cycle through up to 3 previous values)")
        Me.cmdOurRefBack.UseVisualStyleBackColor = True
        '
        'cboMadeBy
        '
        Me.cboMadeBy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMadeBy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMadeBy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "MadeBy", True))
        Me.cboMadeBy.DropDownHeight = 300
        Me.cboMadeBy.FormattingEnabled = True
        Me.cboMadeBy.IntegralHeight = False
        Me.cboMadeBy.Location = New System.Drawing.Point(112, 168)
        Me.cboMadeBy.Name = "cboMadeBy"
        Me.cboMadeBy.Size = New System.Drawing.Size(128, 21)
        Me.cboMadeBy.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.cboMadeBy, "Type new name or select from list of previous values for Project.")
        '
        'CubeBatchesBindingSource
        '
        Me.CubeBatchesBindingSource.DataMember = "CubeBatches"
        Me.CubeBatchesBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboDelivBy
        '
        Me.cboDelivBy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboDelivBy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboDelivBy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "DelivBy", True))
        Me.cboDelivBy.DropDownHeight = 300
        Me.cboDelivBy.FormattingEnabled = True
        Me.cboDelivBy.IntegralHeight = False
        Me.cboDelivBy.Location = New System.Drawing.Point(112, 216)
        Me.cboDelivBy.Name = "cboDelivBy"
        Me.cboDelivBy.Size = New System.Drawing.Size(128, 21)
        Me.cboDelivBy.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.cboDelivBy, "Type new name or select from list of previous values for Project.")
        '
        'cboSupplier
        '
        Me.cboSupplier.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboSupplier.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSupplier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "Supplier", True))
        Me.cboSupplier.DropDownHeight = 300
        Me.cboSupplier.FormattingEnabled = True
        Me.cboSupplier.IntegralHeight = False
        Me.cboSupplier.Location = New System.Drawing.Point(112, 120)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.Size = New System.Drawing.Size(128, 21)
        Me.cboSupplier.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.cboSupplier, "Type new Supplier or select from list of previous Suppliers.")
        '
        'cbokm
        '
        Me.cbokm.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cbokm.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbokm.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "km", True))
        Me.cbokm.DropDownHeight = 300
        Me.cbokm.DropDownWidth = 56
        Me.cbokm.FormattingEnabled = True
        Me.cbokm.IntegralHeight = False
        Me.cbokm.Location = New System.Drawing.Point(112, 192)
        Me.cbokm.Name = "cbokm"
        Me.cbokm.Size = New System.Drawing.Size(56, 21)
        Me.cbokm.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.cbokm, "Type new km or select from list of previous values & Project km.")
        '
        'cmdProjects
        '
        Me.cmdProjects.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProjects.Location = New System.Drawing.Point(272, 41)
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
        Me.cmdClient.Location = New System.Drawing.Point(272, 16)
        Me.cmdClient.Name = "cmdClient"
        Me.cmdClient.Size = New System.Drawing.Size(24, 20)
        Me.cmdClient.TabIndex = 2
        Me.cmdClient.Text = "..."
        Me.ToolTip1.SetToolTip(Me.cmdClient, "Pop up Clients form, showing selected Client (if any)")
        Me.cmdClient.UseVisualStyleBackColor = True
        '
        'WeatherTextBox
        '
        Me.WeatherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "Weather", True))
        Me.WeatherTextBox.Location = New System.Drawing.Point(317, 96)
        Me.WeatherTextBox.MaxLength = 80
        Me.WeatherTextBox.Name = "WeatherTextBox"
        Me.WeatherTextBox.Size = New System.Drawing.Size(94, 20)
        Me.WeatherTextBox.TabIndex = 18
        '
        'TruckTextBox
        '
        Me.TruckTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "Truck", True))
        Me.TruckTextBox.Location = New System.Drawing.Point(317, 120)
        Me.TruckTextBox.MaxLength = 80
        Me.TruckTextBox.Name = "TruckTextBox"
        Me.TruckTextBox.Size = New System.Drawing.Size(94, 20)
        Me.TruckTextBox.TabIndex = 24
        '
        'txtSlumpMeasd
        '
        Me.txtSlumpMeasd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "SlumpMeasd", True))
        Me.txtSlumpMeasd.Location = New System.Drawing.Point(352, 169)
        Me.txtSlumpMeasd.Name = "txtSlumpMeasd"
        Me.txtSlumpMeasd.Size = New System.Drawing.Size(59, 20)
        Me.txtSlumpMeasd.TabIndex = 36
        '
        'txtSlumpSpec
        '
        Me.txtSlumpSpec.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "SlumpSpec", True))
        Me.txtSlumpSpec.Location = New System.Drawing.Point(352, 144)
        Me.txtSlumpSpec.Name = "txtSlumpSpec"
        Me.txtSlumpSpec.Size = New System.Drawing.Size(59, 20)
        Me.txtSlumpSpec.TabIndex = 30
        '
        'cmdDuplicate
        '
        Me.cmdDuplicate.Location = New System.Drawing.Point(0, 264)
        Me.cmdDuplicate.Name = "cmdDuplicate"
        Me.cmdDuplicate.Size = New System.Drawing.Size(90, 23)
        Me.cmdDuplicate.TabIndex = 51
        Me.cmdDuplicate.Text = "&Duplicate Cube"
        Me.ToolTip1.SetToolTip(Me.cmdDuplicate, "Duplicate current cube in grid")
        Me.cmdDuplicate.UseVisualStyleBackColor = True
        '
        'txtOurRef
        '
        Me.txtOurRef.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOurRef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "RefOur", True))
        Me.txtOurRef.ForeColor = System.Drawing.Color.Black
        Me.txtOurRef.Location = New System.Drawing.Point(508, 40)
        Me.txtOurRef.MaxLength = 40
        Me.txtOurRef.Name = "txtOurRef"
        Me.txtOurRef.Size = New System.Drawing.Size(112, 20)
        Me.txtOurRef.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(455, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Our Ref:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(560, 234)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 53
        Me.cmdCancel.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Exit without saving")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtYourRef
        '
        Me.txtYourRef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "RefYour", True))
        Me.txtYourRef.ForeColor = System.Drawing.Color.Black
        Me.txtYourRef.Location = New System.Drawing.Point(360, 40)
        Me.txtYourRef.MaxLength = 40
        Me.txtYourRef.Name = "txtYourRef"
        Me.txtYourRef.Size = New System.Drawing.Size(89, 20)
        Me.txtYourRef.TabIndex = 10
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(560, 202)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 52
        Me.cmdOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.cmdOK, "Save and close Cubes Receiving ")
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(304, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Your Ref:"
        '
        'mtxTravelTime
        '
        Me.mtxTravelTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "TravelTime", True))
        Me.mtxTravelTime.Location = New System.Drawing.Point(352, 192)
        Me.mtxTravelTime.Mask = "00:00"
        Me.mtxTravelTime.Name = "mtxTravelTime"
        Me.mtxTravelTime.Size = New System.Drawing.Size(40, 20)
        Me.mtxTravelTime.TabIndex = 42
        Me.mtxTravelTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dtpDateCubesWet
        '
        Me.dtpDateCubesWet.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateCubesWet.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.dtpDateCubesWet.CustomFormat = "dd MMM yyyy  HH:mm"
        Me.dtpDateCubesWet.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CubeBatchesBindingSource, "DateCubesWet", True))
        Me.dtpDateCubesWet.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateCubesWet.Location = New System.Drawing.Point(352, 217)
        Me.dtpDateCubesWet.Name = "dtpDateCubesWet"
        Me.dtpDateCubesWet.Size = New System.Drawing.Size(128, 20)
        Me.dtpDateCubesWet.TabIndex = 46
        Me.dtpDateCubesWet.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'dtpDateCast
        '
        Me.dtpDateCast.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateCast.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateCast.CustomFormat = "dd MMM yyyy  HH:mm"
        Me.dtpDateCast.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CubeBatchesBindingSource, "DateCast", True))
        Me.dtpDateCast.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateCast.Location = New System.Drawing.Point(112, 144)
        Me.dtpDateCast.Name = "dtpDateCast"
        Me.dtpDateCast.Size = New System.Drawing.Size(128, 20)
        Me.dtpDateCast.TabIndex = 28
        Me.dtpDateCast.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'dtpDateOnSitePlan
        '
        Me.dtpDateOnSitePlan.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateOnSitePlan.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateOnSitePlan.CustomFormat = "dd MMM yyyy  HH:mm"
        Me.dtpDateOnSitePlan.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CubeBatchesBindingSource, "DateOnSitePlan", True))
        Me.dtpDateOnSitePlan.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateOnSitePlan.Location = New System.Drawing.Point(508, 144)
        Me.dtpDateOnSitePlan.Name = "dtpDateOnSitePlan"
        Me.dtpDateOnSitePlan.Size = New System.Drawing.Size(124, 20)
        Me.dtpDateOnSitePlan.TabIndex = 32
        Me.dtpDateOnSitePlan.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'dtpDateOnSiteReal
        '
        Me.dtpDateOnSiteReal.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateOnSiteReal.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateOnSiteReal.CustomFormat = "dd MMM yyyy  HH:mm"
        Me.dtpDateOnSiteReal.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CubeBatchesBindingSource, "DateOnSiteReal", True))
        Me.dtpDateOnSiteReal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateOnSiteReal.Location = New System.Drawing.Point(508, 168)
        Me.dtpDateOnSiteReal.Name = "dtpDateOnSiteReal"
        Me.dtpDateOnSiteReal.Size = New System.Drawing.Size(124, 20)
        Me.dtpDateOnSiteReal.TabIndex = 38
        Me.dtpDateOnSiteReal.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'lblDelivered
        '
        Me.lblDelivered.AutoSize = True
        Me.lblDelivered.Location = New System.Drawing.Point(16, 220)
        Me.lblDelivered.Name = "lblDelivered"
        Me.lblDelivered.Size = New System.Drawing.Size(70, 13)
        Me.lblDelivered.TabIndex = 43
        Me.lblDelivered.Text = "Delivered By:"
        '
        'lblCMadeBy
        '
        Me.lblCMadeBy.AutoSize = True
        Me.lblCMadeBy.Location = New System.Drawing.Point(16, 172)
        Me.lblCMadeBy.Name = "lblCMadeBy"
        Me.lblCMadeBy.Size = New System.Drawing.Size(85, 13)
        Me.lblCMadeBy.TabIndex = 33
        Me.lblCMadeBy.Text = "Cubes Made By:"
        '
        'txtClientIX
        '
        Me.txtClientIX.BackColor = System.Drawing.SystemColors.Control
        Me.txtClientIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "ClientIX", True))
        Me.txtClientIX.Location = New System.Drawing.Point(296, 16)
        Me.txtClientIX.MaxLength = 8
        Me.txtClientIX.Name = "txtClientIX"
        Me.txtClientIX.ReadOnly = True
        Me.txtClientIX.Size = New System.Drawing.Size(64, 20)
        Me.txtClientIX.TabIndex = 3
        '
        'WeighBridgeTextBox
        '
        Me.WeighBridgeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "WeighBridge", True))
        Me.WeighBridgeTextBox.Location = New System.Drawing.Point(564, 120)
        Me.WeighBridgeTextBox.MaxLength = 80
        Me.WeighBridgeTextBox.Name = "WeighBridgeTextBox"
        Me.WeighBridgeTextBox.Size = New System.Drawing.Size(68, 20)
        Me.WeighBridgeTextBox.TabIndex = 26
        '
        'txtContactCell
        '
        Me.txtContactCell.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "ContactCell", True))
        Me.txtContactCell.Location = New System.Drawing.Point(451, 244)
        Me.txtContactCell.Name = "txtContactCell"
        Me.txtContactCell.Size = New System.Drawing.Size(94, 20)
        Me.txtContactCell.TabIndex = 50
        '
        'ProjectsBindingSource
        '
        Me.ProjectsBindingSource.DataMember = "Projects"
        Me.ProjectsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'txtContactName
        '
        Me.txtContactName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "ContactName", True))
        Me.txtContactName.Location = New System.Drawing.Point(245, 245)
        Me.txtContactName.Name = "txtContactName"
        Me.txtContactName.Size = New System.Drawing.Size(147, 20)
        Me.txtContactName.TabIndex = 48
        '
        'cboClient
        '
        Me.cboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClient.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClient.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CubeBatchesBindingSource, "ClientIX", True))
        Me.cboClient.DataSource = Me.ClientsBindingSource
        Me.cboClient.DisplayMember = "Client"
        Me.cboClient.DropDownHeight = 200
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.IntegralHeight = False
        Me.cboClient.Location = New System.Drawing.Point(72, 15)
        Me.cboClient.MaxDropDownItems = 20
        Me.cboClient.MaxLength = 50
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(201, 21)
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
        Me.cboProject.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CubeBatchesBindingSource, "ProjectNo", True))
        Me.cboProject.DataSource = Me.ProjectsBindingSource
        Me.cboProject.DisplayMember = "Project"
        Me.cboProject.FormattingEnabled = True
        Me.cboProject.Location = New System.Drawing.Point(72, 40)
        Me.cboProject.MaxLength = 50
        Me.cboProject.Name = "cboProject"
        Me.cboProject.Size = New System.Drawing.Size(201, 21)
        Me.cboProject.TabIndex = 5
        Me.cboProject.ValueMember = "ProjectNo"
        '
        'lblCell
        '
        Me.lblCell.AutoSize = True
        Me.lblCell.Location = New System.Drawing.Point(398, 247)
        Me.lblCell.Name = "lblCell"
        Me.lblCell.Size = New System.Drawing.Size(47, 13)
        Me.lblCell.TabIndex = 49
        Me.lblCell.Text = "Cell No.:"
        '
        'lblClient
        '
        Me.lblClient.AutoSize = True
        Me.lblClient.Location = New System.Drawing.Point(16, 20)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(36, 13)
        Me.lblClient.TabIndex = 0
        Me.lblClient.Text = "Client:"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.Location = New System.Drawing.Point(16, 44)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(43, 13)
        Me.lblProject.TabIndex = 4
        Me.lblProject.Text = "Project:"
        '
        'lblPosConcrete
        '
        Me.lblPosConcrete.AutoSize = True
        Me.lblPosConcrete.Location = New System.Drawing.Point(16, 75)
        Me.lblPosConcrete.Name = "lblPosConcrete"
        Me.lblPosConcrete.Size = New System.Drawing.Size(90, 13)
        Me.lblPosConcrete.TabIndex = 13
        Me.lblPosConcrete.Text = "Position of Conc.:"
        '
        'lblReqMPa
        '
        Me.lblReqMPa.AutoSize = True
        Me.lblReqMPa.Location = New System.Drawing.Point(16, 100)
        Me.lblReqMPa.Name = "lblReqMPa"
        Me.lblReqMPa.Size = New System.Drawing.Size(78, 13)
        Me.lblReqMPa.TabIndex = 15
        Me.lblReqMPa.Text = "Required MPa:"
        '
        'lblWeather
        '
        Me.lblWeather.AutoSize = True
        Me.lblWeather.Location = New System.Drawing.Point(260, 100)
        Me.lblWeather.Name = "lblWeather"
        Me.lblWeather.Size = New System.Drawing.Size(51, 13)
        Me.lblWeather.TabIndex = 17
        Me.lblWeather.Text = "Weather:"
        '
        'lblTemp
        '
        Me.lblTemp.AutoSize = True
        Me.lblTemp.Location = New System.Drawing.Point(466, 102)
        Me.lblTemp.Name = "lblTemp"
        Me.lblTemp.Size = New System.Drawing.Size(70, 13)
        Me.lblTemp.TabIndex = 19
        Me.lblTemp.Text = "Temperature:"
        '
        'lblCSupplier
        '
        Me.lblCSupplier.AutoSize = True
        Me.lblCSupplier.Location = New System.Drawing.Point(16, 124)
        Me.lblCSupplier.Name = "lblCSupplier"
        Me.lblCSupplier.Size = New System.Drawing.Size(94, 13)
        Me.lblCSupplier.TabIndex = 21
        Me.lblCSupplier.Text = "Concrete Supplier:"
        '
        'lblTruck
        '
        Me.lblTruck.AutoSize = True
        Me.lblTruck.Location = New System.Drawing.Point(260, 124)
        Me.lblTruck.Name = "lblTruck"
        Me.lblTruck.Size = New System.Drawing.Size(58, 13)
        Me.lblTruck.TabIndex = 23
        Me.lblTruck.Text = "Truck No.:"
        '
        'PositionTextBox1
        '
        Me.PositionTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PositionTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "Position", True))
        Me.PositionTextBox1.Location = New System.Drawing.Point(112, 72)
        Me.PositionTextBox1.MaxLength = 250
        Me.PositionTextBox1.Name = "PositionTextBox1"
        Me.PositionTextBox1.Size = New System.Drawing.Size(520, 20)
        Me.PositionTextBox1.TabIndex = 14
        '
        'dtpDateGotCubes
        '
        Me.dtpDateGotCubes.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateGotCubes.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateGotCubes.CustomFormat = "dd MMM yyyy"
        Me.dtpDateGotCubes.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CubeBatchesBindingSource, "DateGotCubes", True))
        Me.dtpDateGotCubes.Enabled = False
        Me.dtpDateGotCubes.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateGotCubes.Location = New System.Drawing.Point(536, 16)
        Me.dtpDateGotCubes.Name = "dtpDateGotCubes"
        Me.dtpDateGotCubes.Size = New System.Drawing.Size(96, 20)
        Me.dtpDateGotCubes.TabIndex = 8
        Me.dtpDateGotCubes.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'txtReqdMPa
        '
        Me.txtReqdMPa.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "ReqdMPa", True))
        Me.txtReqdMPa.Location = New System.Drawing.Point(112, 96)
        Me.txtReqdMPa.MaxLength = 3
        Me.txtReqdMPa.Name = "txtReqdMPa"
        Me.txtReqdMPa.Size = New System.Drawing.Size(48, 20)
        Me.txtReqdMPa.TabIndex = 16
        '
        'lblWBridge
        '
        Me.lblWBridge.AutoSize = True
        Me.lblWBridge.Location = New System.Drawing.Point(466, 127)
        Me.lblWBridge.Name = "lblWBridge"
        Me.lblWBridge.Size = New System.Drawing.Size(90, 13)
        Me.lblWBridge.TabIndex = 25
        Me.lblWBridge.Text = "Weighbridge No.:"
        '
        'lblTrvTine
        '
        Me.lblTrvTine.AutoSize = True
        Me.lblTrvTine.Location = New System.Drawing.Point(260, 195)
        Me.lblTrvTine.Name = "lblTrvTine"
        Me.lblTrvTine.Size = New System.Drawing.Size(78, 13)
        Me.lblTrvTine.TabIndex = 41
        Me.lblTrvTine.Text = "Standing Time:"
        '
        'TempTextBox
        '
        Me.TempTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "Temp", True))
        Me.TempTextBox.Location = New System.Drawing.Point(564, 95)
        Me.TempTextBox.MaxLength = 30
        Me.TempTextBox.Name = "TempTextBox"
        Me.TempTextBox.Size = New System.Drawing.Size(68, 20)
        Me.TempTextBox.TabIndex = 20
        '
        'lblKmTrv
        '
        Me.lblKmTrv.AutoSize = True
        Me.lblKmTrv.Location = New System.Drawing.Point(16, 196)
        Me.lblKmTrv.Name = "lblKmTrv"
        Me.lblKmTrv.Size = New System.Drawing.Size(71, 13)
        Me.lblKmTrv.TabIndex = 39
        Me.lblKmTrv.Text = "km Travelled:"
        '
        'lblCManager
        '
        Me.lblCManager.AutoSize = True
        Me.lblCManager.Location = New System.Drawing.Point(108, 248)
        Me.lblCManager.Name = "lblCManager"
        Me.lblCManager.Size = New System.Drawing.Size(131, 13)
        Me.lblCManager.TabIndex = 47
        Me.lblCManager.Text = "Contract Manager on Site:"
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(448, 20)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(82, 13)
        Me.lblDate.TabIndex = 7
        Me.lblDate.Text = "Date Received:"
        '
        'CubeBatchesTableAdapter
        '
        Me.CubeBatchesTableAdapter.ClearBeforeFill = True
        '
        'ProjectsTableAdapter
        '
        Me.ProjectsTableAdapter.ClearBeforeFill = True
        '
        'CubesTableAdapter
        '
        Me.CubesTableAdapter.ClearBeforeFill = True
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigatorBatches
        '
        Me.BindingNavigatorBatches.AddNewItem = Me.BindNavNewItem
        Me.BindingNavigatorBatches.BindingSource = Me.CubeBatchesBindingSource
        Me.BindingNavigatorBatches.CountItem = Me.BindNavCountItem
        Me.BindingNavigatorBatches.DeleteItem = Nothing
        Me.BindingNavigatorBatches.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindNavMoveFirst, Me.BindNavMovePrevious, Me.BindNavSeparator, Me.BindNavPosition, Me.BindNavCountItem, Me.BindNavSeparator1, Me.BindNavMoveNext, Me.BindNavMoveLast, Me.BindNavSeparator2, Me.BindNavNewItem, Me.BindNavDelete, Me.BindNavSaveItem, Me.cmdResetCols, Me.ToolStripSeparator1, Me.tsbEditData, Me.ToolStripSeparator2})
        Me.BindingNavigatorBatches.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigatorBatches.MoveFirstItem = Me.BindNavMoveFirst
        Me.BindingNavigatorBatches.MoveLastItem = Me.BindNavMoveLast
        Me.BindingNavigatorBatches.MoveNextItem = Me.BindNavMoveNext
        Me.BindingNavigatorBatches.MovePreviousItem = Me.BindNavMovePrevious
        Me.BindingNavigatorBatches.Name = "BindingNavigatorBatches"
        Me.BindingNavigatorBatches.PositionItem = Me.BindNavPosition
        Me.BindingNavigatorBatches.Size = New System.Drawing.Size(656, 25)
        Me.BindingNavigatorBatches.TabIndex = 3
        Me.BindingNavigatorBatches.Text = "Batches Binding Navigator"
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
        'BindNavSeparator2
        '
        Me.BindNavSeparator2.Name = "BindNavSeparator2"
        Me.BindNavSeparator2.Size = New System.Drawing.Size(6, 25)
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
        'BindNavSaveItem
        '
        Me.BindNavSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavSaveItem.Enabled = False
        Me.BindNavSaveItem.Image = CType(resources.GetObject("BindNavSaveItem.Image"), System.Drawing.Image)
        Me.BindNavSaveItem.Name = "BindNavSaveItem"
        Me.BindNavSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavSaveItem.Text = "Save Data"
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbEditData
        '
        Me.tsbEditData.CheckOnClick = True
        Me.tsbEditData.Image = My.Resources.Resources.Keys
        Me.tsbEditData.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditData.Name = "tsbEditData"
        Me.tsbEditData.Size = New System.Drawing.Size(71, 22)
        Me.tsbEditData.Text = "Edit Data"
        Me.tsbEditData.ToolTipText = "Unlock Data for Editing"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'txtBatchID
        '
        Me.txtBatchID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBatchID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBatchID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "BatchID", True))
        Me.txtBatchID.Enabled = False
        Me.txtBatchID.ForeColor = System.Drawing.Color.Black
        Me.txtBatchID.Location = New System.Drawing.Point(592, 8)
        Me.txtBatchID.Name = "txtBatchID"
        Me.txtBatchID.Size = New System.Drawing.Size(40, 13)
        Me.txtBatchID.TabIndex = 0
        '
        'cmdEnterCubes
        '
        Me.cmdEnterCubes.Location = New System.Drawing.Point(8, 320)
        Me.cmdEnterCubes.Name = "cmdEnterCubes"
        Me.cmdEnterCubes.Size = New System.Drawing.Size(104, 32)
        Me.cmdEnterCubes.TabIndex = 2
        Me.cmdEnterCubes.Text = "Enter Cube Data"
        Me.cmdEnterCubes.UseVisualStyleBackColor = True
        '
        'CubesBindingSource1
        '
        Me.CubesBindingSource1.DataMember = "CubeBatchesCubes"
        Me.CubesBindingSource1.DataSource = Me.CubeBatchesBindingSource
        '
        'SetupTableAdapter
        '
        Me.SetupTableAdapter.ClearBeforeFill = True
        '
        'tabCubes
        '
        Me.tabCubes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabCubes.Controls.Add(Me.tbCubes)
        Me.tabCubes.Controls.Add(Me.TbBilling)
        Me.tabCubes.Controls.Add(Me.tbOther)
        Me.tabCubes.Location = New System.Drawing.Point(8, 320)
        Me.tabCubes.Name = "tabCubes"
        Me.tabCubes.SelectedIndex = 0
        Me.tabCubes.Size = New System.Drawing.Size(649, 180)
        Me.tabCubes.TabIndex = 4
        '
        'tbCubes
        '
        Me.tbCubes.Controls.Add(Me.dgvCubes)
        Me.tbCubes.Location = New System.Drawing.Point(4, 22)
        Me.tbCubes.Name = "tbCubes"
        Me.tbCubes.Padding = New System.Windows.Forms.Padding(3)
        Me.tbCubes.Size = New System.Drawing.Size(641, 154)
        Me.tbCubes.TabIndex = 0
        Me.tbCubes.Text = "Cubes"
        Me.tbCubes.UseVisualStyleBackColor = True
        '
        'dgvCubes
        '
        Me.dgvCubes.AllowUserToOrderColumns = True
        Me.dgvCubes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCubes.AutoGenerateColumns = False
        Me.dgvCubes.ColumnHeadersHeight = 22
        Me.dgvCubes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn7, Me.SizeSqre, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn5, Me.DateDone, Me.CubeDate, Me.DataGridViewTextBoxColumn9, Me.DayMPa, Me.Delete})
        ' After the columns: Mono's grid sizes each added column over cells the new row lacks.
        Me.dgvCubes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgvCubes.DataSource = Me.CubesBindingSource1
        Me.dgvCubes.Location = New System.Drawing.Point(3, 3)
        Me.dgvCubes.MultiSelect = False
        Me.dgvCubes.Name = "dgvCubes"
        Me.dgvCubes.RowHeadersWidth = 22
        Me.dgvCubes.RowTemplate.Height = 18
        Me.dgvCubes.Size = New System.Drawing.Size(635, 145)
        Me.dgvCubes.TabIndex = 0
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ClientRef"
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = "Client Ref."
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn3.Width = 81
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CubeIX"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Our Ref."
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ToolTipText = "CubeIX: Filled in automatically"
        Me.DataGridViewTextBoxColumn1.Width = 72
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Size"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Side 1"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Length of Side 1 of Cube (mm)"
        Me.DataGridViewTextBoxColumn7.Width = 45
        '
        'SizeSqre
        '
        Me.SizeSqre.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SizeSqre.DataPropertyName = "Size2"
        Me.SizeSqre.HeaderText = "Side 2"
        Me.SizeSqre.Name = "SizeSqre"
        Me.SizeSqre.ToolTipText = "Length of Side 2 of Cube (mm)"
        Me.SizeSqre.Width = 45
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DateCast"
        DataGridViewCellStyle1.Format = "dd/MM/yyyy"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn4.HeaderText = "Date Cast"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Set this value above (Date / Time  Cast)"
        Me.DataGridViewTextBoxColumn4.Width = 79
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Days"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Test Day?"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ToolTipText = "Test on Day Number? (usually 7 or 28)"
        Me.DataGridViewTextBoxColumn8.Width = 65
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DateDue"
        DataGridViewCellStyle2.Format = "dd/MM/yyyy"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn5.HeaderText = "Date to Test"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Worked out from Test Day"
        Me.DataGridViewTextBoxColumn5.Width = 91
        '
        'DateDone
        '
        Me.DateDone.DataPropertyName = "DateDone"
        Me.DateDone.HeaderText = "DateDone"
        Me.DateDone.Name = "DateDone"
        Me.DateDone.Visible = False
        Me.DateDone.Width = 81
        '
        'CubeDate
        '
        Me.CubeDate.DataPropertyName = "CubeDate"
        Me.CubeDate.HeaderText = "CubeDate"
        Me.CubeDate.Name = "CubeDate"
        Me.CubeDate.Visible = False
        Me.CubeDate.Width = 80
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Condition"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Condition"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 76
        '
        'DayMPa
        '
        Me.DayMPa.DataPropertyName = "DayMPa"
        Me.DayMPa.HeaderText = "DayMPa"
        Me.DayMPa.Name = "DayMPa"
        Me.DayMPa.Visible = False
        Me.DayMPa.Width = 73
        '
        'Delete
        '
        Me.Delete.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Delete.DataPropertyName = "Del"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delete.DefaultCellStyle = DataGridViewCellStyle3
        Me.Delete.FillWeight = 50.0!
        Me.Delete.HeaderText = "Del"
        Me.Delete.MinimumWidth = 2
        Me.Delete.Name = "Delete"
        Me.Delete.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Delete.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Delete.Text = "X"
        Me.Delete.ToolTipText = "Delete Selected Cube"
        Me.Delete.UseColumnTextForButtonValue = True
        Me.Delete.Width = 48
        '
        'TbBilling
        '
        Me.TbBilling.AutoScroll = True
        Me.TbBilling.Controls.Add(Me.dgvBilling)
        Me.TbBilling.Location = New System.Drawing.Point(4, 22)
        Me.TbBilling.Name = "TbBilling"
        Me.TbBilling.Padding = New System.Windows.Forms.Padding(3)
        Me.TbBilling.Size = New System.Drawing.Size(641, 154)
        Me.TbBilling.TabIndex = 1
        Me.TbBilling.Text = "Billing"
        Me.TbBilling.UseVisualStyleBackColor = True
        '
        'dgvBilling
        '
        Me.dgvBilling.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvBilling.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBilling.Location = New System.Drawing.Point(3, 2)
        Me.dgvBilling.Name = "dgvBilling"
        Me.dgvBilling.RowHeadersWidth = 24
        Me.dgvBilling.Size = New System.Drawing.Size(622, 178)
        Me.dgvBilling.TabIndex = 48
        '
        'tbOther
        '
        Me.tbOther.Controls.Add(Me.fraOther)
        Me.tbOther.Location = New System.Drawing.Point(4, 22)
        Me.tbOther.Name = "tbOther"
        Me.tbOther.Padding = New System.Windows.Forms.Padding(3)
        Me.tbOther.Size = New System.Drawing.Size(641, 154)
        Me.tbOther.TabIndex = 2
        Me.tbOther.Text = "Other"
        Me.tbOther.UseVisualStyleBackColor = True
        '
        'fraOther
        '
        Me.fraOther.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fraOther.Controls.Add(Me.chkApproved)
        Me.fraOther.Controls.Add(Me.ChkSubConOk)
        Me.fraOther.Controls.Add(Me.SeeTest)
        Me.fraOther.Controls.Add(Me.chkPosted)
        Me.fraOther.Controls.Add(Me.chkCollected)
        Me.fraOther.Controls.Add(Me.chkFaxed)
        Me.fraOther.Controls.Add(Me.chkEmailed)
        Me.fraOther.Controls.Add(Me.lblConfidential)
        Me.fraOther.Controls.Add(Me.lblResults)
        Me.fraOther.Controls.Add(Me.lblSpecEngineer)
        Me.fraOther.Controls.Add(Me.lblTestSub)
        Me.fraOther.Controls.Add(Me.lblOtherTests)
        Me.fraOther.Controls.Add(SeeTest_Label)
        Me.fraOther.Controls.Add(SubconOK_Label)
        Me.fraOther.Controls.Add(Me.OtherTextBox1)
        Me.fraOther.Controls.Add(Me.EngSpecTextBox1)
        Me.fraOther.Controls.Add(Me.SubcontTextBox1)
        Me.fraOther.Location = New System.Drawing.Point(3, 4)
        Me.fraOther.Name = "fraOther"
        Me.fraOther.Size = New System.Drawing.Size(628, 176)
        Me.fraOther.TabIndex = 3
        Me.fraOther.TabStop = False
        Me.fraOther.Text = "Samples"
        '
        'chkApproved
        '
        Me.chkApproved.AutoSize = True
        Me.chkApproved.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkApproved.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.CubeBatchesBindingSource, "Approved?", True))
        Me.chkApproved.Enabled = False
        Me.chkApproved.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkApproved.Location = New System.Drawing.Point(16, 152)
        Me.chkApproved.Name = "chkApproved"
        Me.chkApproved.Size = New System.Drawing.Size(75, 17)
        Me.chkApproved.TabIndex = 53
        Me.chkApproved.Text = "Approved?"
        Me.chkApproved.UseVisualStyleBackColor = True
        '
        'ChkSubConOk
        '
        Me.ChkSubConOk.AutoSize = True
        Me.ChkSubConOk.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CubeBatchesBindingSource, "SubconOK?", True))
        Me.ChkSubConOk.Location = New System.Drawing.Point(218, 103)
        Me.ChkSubConOk.Name = "ChkSubConOk"
        Me.ChkSubConOk.Size = New System.Drawing.Size(44, 17)
        Me.ChkSubConOk.TabIndex = 52
        Me.ChkSubConOk.Text = "Yes"
        Me.ChkSubConOk.UseVisualStyleBackColor = True
        '
        'SeeTest
        '
        Me.SeeTest.AutoSize = True
        Me.SeeTest.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CubeBatchesBindingSource, "SeeTest?", True))
        Me.SeeTest.Location = New System.Drawing.Point(218, 79)
        Me.SeeTest.Name = "SeeTest"
        Me.SeeTest.Size = New System.Drawing.Size(44, 17)
        Me.SeeTest.TabIndex = 51
        Me.SeeTest.Text = "Yes"
        Me.SeeTest.UseVisualStyleBackColor = True
        '
        'chkPosted
        '
        Me.chkPosted.AutoSize = True
        Me.chkPosted.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPosted.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CubeBatchesBindingSource, "ResultByPost?", True))
        Me.chkPosted.Location = New System.Drawing.Point(323, 128)
        Me.chkPosted.Name = "chkPosted"
        Me.chkPosted.Size = New System.Drawing.Size(65, 17)
        Me.chkPosted.TabIndex = 50
        Me.chkPosted.Text = "Posted?"
        Me.chkPosted.UseVisualStyleBackColor = True
        '
        'chkCollected
        '
        Me.chkCollected.AutoSize = True
        Me.chkCollected.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCollected.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CubeBatchesBindingSource, "ResultPickup?", True))
        Me.chkCollected.Location = New System.Drawing.Point(417, 128)
        Me.chkCollected.Name = "chkCollected"
        Me.chkCollected.Size = New System.Drawing.Size(76, 17)
        Me.chkCollected.TabIndex = 49
        Me.chkCollected.Text = "Collected?"
        Me.chkCollected.UseVisualStyleBackColor = True
        '
        'chkFaxed
        '
        Me.chkFaxed.AutoSize = True
        Me.chkFaxed.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFaxed.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CubeBatchesBindingSource, "ResultByFax?", True))
        Me.chkFaxed.Location = New System.Drawing.Point(242, 128)
        Me.chkFaxed.Name = "chkFaxed"
        Me.chkFaxed.Size = New System.Drawing.Size(61, 17)
        Me.chkFaxed.TabIndex = 48
        Me.chkFaxed.Text = "Faxed?"
        Me.chkFaxed.UseVisualStyleBackColor = True
        '
        'chkEmailed
        '
        Me.chkEmailed.AutoSize = True
        Me.chkEmailed.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEmailed.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CubeBatchesBindingSource, "ResultByEMail?", True))
        Me.chkEmailed.Location = New System.Drawing.Point(150, 128)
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
        Me.lblConfidential.Location = New System.Drawing.Point(263, 80)
        Me.lblConfidential.Name = "lblConfidential"
        Me.lblConfidential.Size = New System.Drawing.Size(203, 12)
        Me.lblConfidential.TabIndex = 9
        Me.lblConfidential.Text = "(If YES a confidentiality form must be completed)"
        '
        'lblResults
        '
        Me.lblResults.AutoSize = True
        Me.lblResults.Location = New System.Drawing.Point(16, 128)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(126, 13)
        Me.lblResults.TabIndex = 13
        Me.lblResults.Text = "Do you want your results:"
        '
        'lblSpecEngineer
        '
        Me.lblSpecEngineer.AutoSize = True
        Me.lblSpecEngineer.Location = New System.Drawing.Point(331, 51)
        Me.lblSpecEngineer.Name = "lblSpecEngineer"
        Me.lblSpecEngineer.Size = New System.Drawing.Size(139, 13)
        Me.lblSpecEngineer.TabIndex = 4
        Me.lblSpecEngineer.Text = "Specification from Engineer:"
        '
        'lblTestSub
        '
        Me.lblTestSub.AutoSize = True
        Me.lblTestSub.Location = New System.Drawing.Point(15, 51)
        Me.lblTestSub.Name = "lblTestSub"
        Me.lblTestSub.Size = New System.Drawing.Size(131, 13)
        Me.lblTestSub.TabIndex = 2
        Me.lblTestSub.Text = "Test to be Subcontracted:"
        '
        'lblOtherTests
        '
        Me.lblOtherTests.AutoSize = True
        Me.lblOtherTests.Location = New System.Drawing.Point(15, 25)
        Me.lblOtherTests.Name = "lblOtherTests"
        Me.lblOtherTests.Size = New System.Drawing.Size(145, 13)
        Me.lblOtherTests.TabIndex = 0
        Me.lblOtherTests.Text = "Other Tests or Requirements:"
        '
        'OtherTextBox1
        '
        Me.OtherTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "Other", True))
        Me.OtherTextBox1.Location = New System.Drawing.Point(160, 20)
        Me.OtherTextBox1.Name = "OtherTextBox1"
        Me.OtherTextBox1.Size = New System.Drawing.Size(461, 20)
        Me.OtherTextBox1.TabIndex = 1
        '
        'EngSpecTextBox1
        '
        Me.EngSpecTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "EngSpec", True))
        Me.EngSpecTextBox1.Location = New System.Drawing.Point(471, 47)
        Me.EngSpecTextBox1.Name = "EngSpecTextBox1"
        Me.EngSpecTextBox1.Size = New System.Drawing.Size(150, 20)
        Me.EngSpecTextBox1.TabIndex = 5
        '
        'SubcontTextBox1
        '
        Me.SubcontTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBatchesBindingSource, "Subcont", True))
        Me.SubcontTextBox1.Location = New System.Drawing.Point(159, 46)
        Me.SubcontTextBox1.Name = "SubcontTextBox1"
        Me.SubcontTextBox1.Size = New System.Drawing.Size(152, 20)
        Me.SubcontTextBox1.TabIndex = 3
        '
        'InvoiceItemsBindingSource
        '
        Me.InvoiceItemsBindingSource.DataMember = "FK_CubeBatchesInvoiceItems1"
        Me.InvoiceItemsBindingSource.DataSource = Me.CubeBatchesBindingSource
        '
        'InvoiceItemsTableAdapter
        '
        Me.InvoiceItemsTableAdapter.ClearBeforeFill = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(409, 316)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(129, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'frmCubeReceive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(656, 503)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.tabCubes)
        Me.Controls.Add(Me.txtBatchID)
        Me.Controls.Add(BatchIDLabel)
        Me.Controls.Add(Me.BindingNavigatorBatches)
        Me.Controls.Add(Me.fraMain)
        Me.Controls.Add(Me.cmdEnterCubes)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCubeReceive"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cubes Receiving"
        Me.fraMain.ResumeLayout(False)
        Me.fraMain.PerformLayout()
        CType(Me.CubeBatchesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono's BindingSource refuses a Sort before EndInit.
        Me.ClientsBindingSource.Sort = "Client"
        CType(Me.BindingNavigatorBatches, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigatorBatches.ResumeLayout(False)
        Me.BindingNavigatorBatches.PerformLayout()
        CType(Me.CubesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCubes.ResumeLayout(False)
        Me.tbCubes.ResumeLayout(False)
        CType(Me.dgvCubes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbBilling.ResumeLayout(False)
        CType(Me.dgvBilling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbOther.ResumeLayout(False)
        Me.fraOther.ResumeLayout(False)
        Me.fraOther.PerformLayout()
        CType(Me.InvoiceItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono drops a relation DataMember given before the parent BindingSource is initialised.
        Me.CubesBindingSource1.DataMember = "CubeBatchesCubes"
        Me.InvoiceItemsBindingSource.DataMember = "FK_CubeBatchesInvoiceItems1"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
