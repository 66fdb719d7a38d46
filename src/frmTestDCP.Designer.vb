<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestDCP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestDCP))
        Dim CompEffortLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim StartDepthLabel As System.Windows.Forms.Label
        Dim DCPTypeLabel As System.Windows.Forms.Label
        Dim lblSampleIX As System.Windows.Forms.Label
        Me.txtStartDepth = New System.Windows.Forms.TextBox
        Me.DCPTestsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.cboTester = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.dtpDateTested = New System.Windows.Forms.DateTimePicker
        Me.lblDate = New System.Windows.Forms.Label
        Me.txtSampleIX = New System.Windows.Forms.TextBox
        Me.DCPReadingsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RelDCPTestReadingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pbxGraph = New System.Windows.Forms.PictureBox
        Me.txtDCPType = New System.Windows.Forms.TextBox
        Me.cmdGraphPlot = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.lblProject = New System.Windows.Forms.Label
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox
        Me.SamplesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DCPReadingsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.DCPReadingsTableAdapter
        Me.DCPTestsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.DCPTestsTableAdapter
        Me.SamplesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
        Me.txtNoBlows = New System.Windows.Forms.TextBox
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavAdd = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Label = New System.Windows.Forms.Label
        Me.dgvReadings = New BoundGrid ' Mono: see BoundGrid
        Me.SampleIXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReadingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TotalBlowsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MmDepthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IncrDepthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MmPerBlowDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CBRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UCSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdGraphSize = New System.Windows.Forms.Button
        CompEffortLabel = New System.Windows.Forms.Label
        StartDepthLabel = New System.Windows.Forms.Label
        DCPTypeLabel = New System.Windows.Forms.Label
        lblSampleIX = New System.Windows.Forms.Label
        CType(Me.DCPTestsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DCPReadingsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelDCPTestReadingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        CType(Me.dgvReadings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CompEffortLabel
        '
        CompEffortLabel.AutoSize = True
        CompEffortLabel.Location = New System.Drawing.Point(156, 59)
        CompEffortLabel.Name = "CompEffortLabel"
        CompEffortLabel.Size = New System.Drawing.Size(95, 13)
        CompEffortLabel.TabIndex = 27
        CompEffortLabel.Text = "Number Of Blows: "
        '
        'StartDepthLabel
        '
        StartDepthLabel.AutoSize = True
        StartDepthLabel.Location = New System.Drawing.Point(363, 59)
        StartDepthLabel.Name = "StartDepthLabel"
        StartDepthLabel.Size = New System.Drawing.Size(92, 13)
        StartDepthLabel.TabIndex = 29
        StartDepthLabel.Text = "Start Depth (mm): "
        '
        'DCPTypeLabel
        '
        DCPTypeLabel.AutoSize = True
        DCPTypeLabel.Location = New System.Drawing.Point(10, 59)
        DCPTypeLabel.Name = "DCPTypeLabel"
        DCPTypeLabel.Size = New System.Drawing.Size(56, 13)
        DCPTypeLabel.TabIndex = 25
        DCPTypeLabel.Text = "DCP Type"
        '
        'lblSampleIX
        '
        lblSampleIX.AutoSize = True
        lblSampleIX.Location = New System.Drawing.Point(10, 36)
        lblSampleIX.Name = "lblSampleIX"
        lblSampleIX.Size = New System.Drawing.Size(58, 13)
        lblSampleIX.TabIndex = 19
        lblSampleIX.Text = "Sample IX:"
        '
        'txtStartDepth
        '
        Me.txtStartDepth.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DCPTestsBindingSource, "StartDepth", True))
        Me.txtStartDepth.Location = New System.Drawing.Point(461, 56)
        Me.txtStartDepth.Name = "txtStartDepth"
        Me.txtStartDepth.Size = New System.Drawing.Size(81, 20)
        Me.txtStartDepth.TabIndex = 30
        '
        'DCPTestsBindingSource
        '
        Me.DCPTestsBindingSource.DataMember = "DCPTests"
        Me.DCPTestsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboTester
        '
        Me.cboTester.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTester.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTester.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTester.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DCPTestsBindingSource, "Tester", True))
        Me.cboTester.DisplayMember = "Project"
        Me.cboTester.FormattingEnabled = True
        Me.cboTester.Location = New System.Drawing.Point(252, 28)
        Me.cboTester.MaxLength = 50
        Me.cboTester.Name = "cboTester"
        Me.cboTester.Size = New System.Drawing.Size(96, 21)
        Me.cboTester.TabIndex = 22
        Me.cboTester.ValueMember = "ProjectNo"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(156, 36)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 13)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "Name of Tester:"
        '
        'dtpDateTested
        '
        Me.dtpDateTested.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateTested.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateTested.CustomFormat = "dd MMM yyyy"
        Me.dtpDateTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DCPTestsBindingSource, "TestDate", True))
        Me.dtpDateTested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTested.Location = New System.Drawing.Point(460, 30)
        Me.dtpDateTested.Name = "dtpDateTested"
        Me.dtpDateTested.Size = New System.Drawing.Size(96, 20)
        Me.dtpDateTested.TabIndex = 24
        Me.dtpDateTested.Value = New Date(2009, 3, 19, 0, 0, 0, 0)
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(364, 36)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(69, 13)
        Me.lblDate.TabIndex = 23
        Me.lblDate.Text = "Date Tested:"
        '
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DCPTestsBindingSource, "SampleIX", True))
        Me.txtSampleIX.Location = New System.Drawing.Point(74, 29)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.Size = New System.Drawing.Size(76, 20)
        Me.txtSampleIX.TabIndex = 20
        '
        'DCPReadingsBindingSource1
        '
        Me.DCPReadingsBindingSource1.DataSource = Me.RelDCPTestReadingsBindingSource
        '
        'RelDCPTestReadingsBindingSource
        '
        Me.RelDCPTestReadingsBindingSource.DataMember = "Rel_DCPTest_Readings"
        Me.RelDCPTestReadingsBindingSource.DataSource = Me.DCPTestsBindingSource
        '
        'pbxGraph
        '
        Me.pbxGraph.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxGraph.BackColor = System.Drawing.Color.White
        Me.pbxGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxGraph.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.DCPTestsBindingSource, "DCPChart", True))
        Me.pbxGraph.Location = New System.Drawing.Point(-1, 3)
        Me.pbxGraph.Name = "pbxGraph"
        Me.pbxGraph.Size = New System.Drawing.Size(601, 514)
        Me.pbxGraph.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxGraph.TabIndex = 36
        Me.pbxGraph.TabStop = False
        '
        'txtDCPType
        '
        Me.txtDCPType.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDCPType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DCPTestsBindingSource, "DCPType", True))
        Me.txtDCPType.Location = New System.Drawing.Point(74, 56)
        Me.txtDCPType.Name = "txtDCPType"
        Me.txtDCPType.ReadOnly = True
        Me.txtDCPType.Size = New System.Drawing.Size(76, 20)
        Me.txtDCPType.TabIndex = 40
        '
        'cmdGraphPlot
        '
        Me.cmdGraphPlot.Location = New System.Drawing.Point(564, 59)
        Me.cmdGraphPlot.Name = "cmdGraphPlot"
        Me.cmdGraphPlot.Size = New System.Drawing.Size(74, 22)
        Me.cmdGraphPlot.TabIndex = 44
        Me.cmdGraphPlot.Text = "&Plot Graph"
        Me.ToolTip1.SetToolTip(Me.cmdGraphPlot, "Plot the Graph (larger for better resolution)")
        Me.cmdGraphPlot.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(644, 59)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 22)
        Me.cmdCancel.TabIndex = 43
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(644, 32)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 21)
        Me.cmdOK.TabIndex = 42
        Me.cmdOK.Text = "&OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblProject.Location = New System.Drawing.Point(363, 3)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(94, 13)
        Me.lblProject.TabIndex = 49
        Me.lblProject.Text = "Go to Sample No.:"
        '
        'cboSampleGoTo
        '
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DataSource = Me.SamplesBindingSource
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(460, 0)
        Me.cboSampleGoTo.MaxDropDownItems = 20
        Me.cboSampleGoTo.MaxLength = 50
        Me.cboSampleGoTo.Name = "cboSampleGoTo"
        Me.cboSampleGoTo.Size = New System.Drawing.Size(96, 21)
        Me.cboSampleGoTo.TabIndex = 50
        Me.cboSampleGoTo.ValueMember = "SampleIX"
        '
        'SamplesBindingSource
        '
        Me.SamplesBindingSource.DataMember = "Samples"
        Me.SamplesBindingSource.DataSource = Me.LabbieDataSet2
        '
        'DCPReadingsTableAdapter
        '
        Me.DCPReadingsTableAdapter.ClearBeforeFill = True
        '
        'DCPTestsTableAdapter
        '
        Me.DCPTestsTableAdapter.ClearBeforeFill = True
        '
        'SamplesTableAdapter
        '
        Me.SamplesTableAdapter.ClearBeforeFill = True
        '
        'txtNoBlows
        '
        Me.txtNoBlows.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtNoBlows.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DCPTestsBindingSource, "NoBlows", True))
        Me.txtNoBlows.Location = New System.Drawing.Point(252, 56)
        Me.txtNoBlows.Name = "txtNoBlows"
        Me.txtNoBlows.ReadOnly = True
        Me.txtNoBlows.Size = New System.Drawing.Size(80, 20)
        Me.txtNoBlows.TabIndex = 51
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'BindNavAdd
        '
        Me.BindNavAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavAdd.Image = CType(resources.GetObject("BindNavAdd.Image"), System.Drawing.Image)
        Me.BindNavAdd.Name = "BindNavAdd"
        Me.BindNavAdd.RightToLeftAutoMirrorImage = True
        Me.BindNavAdd.Size = New System.Drawing.Size(23, 22)
        Me.BindNavAdd.Text = "Add new"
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
        'BindNavSaveItem
        '
        Me.BindNavSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavSaveItem.Image = CType(resources.GetObject("BindNavSaveItem.Image"), System.Drawing.Image)
        Me.BindNavSaveItem.Name = "BindNavSaveItem"
        Me.BindNavSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavSaveItem.Text = "Save Data"
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindNavAdd
        Me.BindNav.BindingSource = Me.DCPTestsBindingSource
        Me.BindNav.CountItem = Me.BindingNavigatorCountItem
        Me.BindNav.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindNavAdd, Me.BindingNavigatorDeleteItem, Me.BindNavSaveItem})
        Me.BindNav.Location = New System.Drawing.Point(0, 0)
        Me.BindNav.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindNav.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindNav.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindNav.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindNav.Name = "BindNav"
        Me.BindNav.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindNav.Size = New System.Drawing.Size(1108, 25)
        Me.BindNav.TabIndex = 48
        Me.BindNav.Text = "BindingNavigator1"
        '
        'Label
        '
        Me.Label.AutoSize = True
        Me.Label.Location = New System.Drawing.Point(127, 21)
        Me.Label.Name = "Label"
        Me.Label.Size = New System.Drawing.Size(277, 13)
        Me.Label.TabIndex = 52
        Me.Label.Text = "Please select SampleIX and enter Start Depth to proceed"
        '
        'dgvReadings
        '
        Me.dgvReadings.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dgvReadings.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvReadings.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvReadings.AutoGenerateColumns = False
        Me.dgvReadings.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Single ' Mono paints no text in Raised cells
        Me.dgvReadings.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvReadings.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SampleIXDataGridViewTextBoxColumn, Me.ReadingDataGridViewTextBoxColumn, Me.TotalBlowsDataGridViewTextBoxColumn, Me.MmDepthDataGridViewTextBoxColumn, Me.IncrDepthDataGridViewTextBoxColumn, Me.MmPerBlowDataGridViewTextBoxColumn, Me.CBRDataGridViewTextBoxColumn, Me.UCSDataGridViewTextBoxColumn})
        Me.dgvReadings.DataSource = Me.DCPReadingsBindingSource1
        Me.dgvReadings.Location = New System.Drawing.Point(0, 3)
        Me.dgvReadings.Name = "dgvReadings"
        Me.dgvReadings.RowHeadersWidth = 20
        Me.dgvReadings.Size = New System.Drawing.Size(496, 514)
        Me.dgvReadings.TabIndex = 53
        '
        'SampleIXDataGridViewTextBoxColumn
        '
        Me.SampleIXDataGridViewTextBoxColumn.DataPropertyName = "SampleIX"
        Me.SampleIXDataGridViewTextBoxColumn.Frozen = True
        Me.SampleIXDataGridViewTextBoxColumn.HeaderText = "SampleIX"
        Me.SampleIXDataGridViewTextBoxColumn.MinimumWidth = 2
        Me.SampleIXDataGridViewTextBoxColumn.Name = "SampleIXDataGridViewTextBoxColumn"
        Me.SampleIXDataGridViewTextBoxColumn.Visible = False
        Me.SampleIXDataGridViewTextBoxColumn.Width = 60
        '
        'ReadingDataGridViewTextBoxColumn
        '
        Me.ReadingDataGridViewTextBoxColumn.DataPropertyName = "Reading"
        Me.ReadingDataGridViewTextBoxColumn.Frozen = True
        Me.ReadingDataGridViewTextBoxColumn.HeaderText = "Reading"
        Me.ReadingDataGridViewTextBoxColumn.Name = "ReadingDataGridViewTextBoxColumn"
        Me.ReadingDataGridViewTextBoxColumn.ToolTipText = "Click here then type Reading (mm)"
        Me.ReadingDataGridViewTextBoxColumn.Width = 60
        '
        'TotalBlowsDataGridViewTextBoxColumn
        '
        Me.TotalBlowsDataGridViewTextBoxColumn.DataPropertyName = "TotalBlows"
        Me.TotalBlowsDataGridViewTextBoxColumn.Frozen = True
        Me.TotalBlowsDataGridViewTextBoxColumn.HeaderText = "Total Blows"
        Me.TotalBlowsDataGridViewTextBoxColumn.Name = "TotalBlowsDataGridViewTextBoxColumn"
        Me.TotalBlowsDataGridViewTextBoxColumn.ToolTipText = "No of blows (automatic)"
        Me.TotalBlowsDataGridViewTextBoxColumn.Width = 70
        '
        'MmDepthDataGridViewTextBoxColumn
        '
        Me.MmDepthDataGridViewTextBoxColumn.DataPropertyName = "mmDepth"
        Me.MmDepthDataGridViewTextBoxColumn.HeaderText = "Depth in mm"
        Me.MmDepthDataGridViewTextBoxColumn.Name = "MmDepthDataGridViewTextBoxColumn"
        Me.MmDepthDataGridViewTextBoxColumn.ToolTipText = "Calculated depth"
        Me.MmDepthDataGridViewTextBoxColumn.Width = 70
        '
        'IncrDepthDataGridViewTextBoxColumn
        '
        Me.IncrDepthDataGridViewTextBoxColumn.DataPropertyName = "IncrDepth"
        Me.IncrDepthDataGridViewTextBoxColumn.HeaderText = "Incremental Depth"
        Me.IncrDepthDataGridViewTextBoxColumn.Name = "IncrDepthDataGridViewTextBoxColumn"
        Me.IncrDepthDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IncrDepthDataGridViewTextBoxColumn.ToolTipText = "Calculated"
        Me.IncrDepthDataGridViewTextBoxColumn.Width = 70
        '
        'MmPerBlowDataGridViewTextBoxColumn
        '
        Me.MmPerBlowDataGridViewTextBoxColumn.DataPropertyName = "mmPerBlow"
        Me.MmPerBlowDataGridViewTextBoxColumn.HeaderText = "mm per Blow"
        Me.MmPerBlowDataGridViewTextBoxColumn.Name = "MmPerBlowDataGridViewTextBoxColumn"
        Me.MmPerBlowDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MmPerBlowDataGridViewTextBoxColumn.ToolTipText = "Calculated"
        Me.MmPerBlowDataGridViewTextBoxColumn.Width = 70
        '
        'CBRDataGridViewTextBoxColumn
        '
        Me.CBRDataGridViewTextBoxColumn.DataPropertyName = "CBR"
        Me.CBRDataGridViewTextBoxColumn.HeaderText = "CBR% Value"
        Me.CBRDataGridViewTextBoxColumn.Name = "CBRDataGridViewTextBoxColumn"
        Me.CBRDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CBRDataGridViewTextBoxColumn.ToolTipText = "Calculated Approx CBR"
        Me.CBRDataGridViewTextBoxColumn.Width = 70
        '
        'UCSDataGridViewTextBoxColumn
        '
        Me.UCSDataGridViewTextBoxColumn.DataPropertyName = "UCS"
        Me.UCSDataGridViewTextBoxColumn.HeaderText = "UCS kPa"
        Me.UCSDataGridViewTextBoxColumn.Name = "UCSDataGridViewTextBoxColumn"
        Me.UCSDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.UCSDataGridViewTextBoxColumn.ToolTipText = "Calculated Approx UCS"
        Me.UCSDataGridViewTextBoxColumn.Width = 60
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(2, 82)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvReadings)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.pbxGraph)
        Me.SplitContainer1.Size = New System.Drawing.Size(1103, 520)
        Me.SplitContainer1.SplitterDistance = 499
        Me.SplitContainer1.TabIndex = 54
        '
        'cmdGraphSize
        '
        Me.cmdGraphSize.Location = New System.Drawing.Point(564, 32)
        Me.cmdGraphSize.Name = "cmdGraphSize"
        Me.cmdGraphSize.Size = New System.Drawing.Size(74, 22)
        Me.cmdGraphSize.TabIndex = 55
        Me.cmdGraphSize.Text = "&Graph Size"
        Me.ToolTip1.SetToolTip(Me.cmdGraphSize, "Size the Graph Panel for better resolution (Re-Plot)")
        Me.cmdGraphSize.UseVisualStyleBackColor = True
        '
        'frmTestDCP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1108, 602)
        Me.Controls.Add(Me.cmdGraphSize)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.txtNoBlows)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.BindNav)
        Me.Controls.Add(Me.cmdGraphPlot)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtDCPType)
        Me.Controls.Add(CompEffortLabel)
        Me.Controls.Add(StartDepthLabel)
        Me.Controls.Add(Me.txtStartDepth)
        Me.Controls.Add(DCPTypeLabel)
        Me.Controls.Add(Me.cboTester)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dtpDateTested)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(lblSampleIX)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Name = "frmTestDCP"
        Me.Text = "DCP"
        CType(Me.DCPTestsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DCPReadingsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelDCPTestReadingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        CType(Me.dgvReadings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtStartDepth As System.Windows.Forms.TextBox
    Friend WithEvents cboTester As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dtpDateTested As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtSampleIX As System.Windows.Forms.TextBox
    Friend WithEvents pbxGraph As System.Windows.Forms.PictureBox
    Friend WithEvents txtDCPType As System.Windows.Forms.TextBox
    Friend WithEvents cmdGraphPlot As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents cboSampleGoTo As System.Windows.Forms.ComboBox
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents DCPReadingsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DCPReadingsTableAdapter As Labbie.LabbieDataSet2TableAdapters.DCPReadingsTableAdapter
    Friend WithEvents DCPTestsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DCPTestsTableAdapter As Labbie.LabbieDataSet2TableAdapters.DCPTestsTableAdapter
    Friend WithEvents SamplesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SamplesTableAdapter As Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
    Friend WithEvents txtNoBlows As System.Windows.Forms.TextBox
    Friend WithEvents RelDCPTestReadingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNav As System.Windows.Forms.BindingNavigator
    Friend WithEvents Label As System.Windows.Forms.Label
    Friend WithEvents dgvReadings As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SampleIXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReadingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalBlowsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MmDepthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IncrDepthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MmPerBlowDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CBRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UCSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdGraphSize As System.Windows.Forms.Button
End Class
