<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestMDD
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim lblSampleIX As System.Windows.Forms.Label
        Dim NatStabLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim CompEffortLabel As System.Windows.Forms.Label
        Dim GuessMCLabel As System.Windows.Forms.Label
        Dim GuessDDLabel As System.Windows.Forms.Label
        Dim OMCLabel As System.Windows.Forms.Label
        Dim MDDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestMDD))
        Me.BindNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindNavAddItem = New System.Windows.Forms.ToolStripButton()
        Me.MDDsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindNavDelete = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindNavSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.txtSampleIX = New System.Windows.Forms.TextBox()
        Me.MODdataTableAdapter = New Labbie.LabbieDataSet2TableAdapters.MODdataTableAdapter()
        Me.LookupMouldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabControl1 = New System.Windows.Forms.TabControl()
        Me.tbpTab1 = New System.Windows.Forms.TabPage()
        Me.dgvMODtrial = New BoundGrid() ' Mono: see BoundGrid
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gcbMould = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.MouldNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MassMould = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDDdataBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtGuessDD = New System.Windows.Forms.TextBox()
        Me.txtGuessMC = New System.Windows.Forms.TextBox()
        Me.tbpTab2 = New System.Windows.Forms.TabPage()
        Me.dgvResults = New BoundGrid() ' Mono: see BoundGrid
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WetDens = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.LookupTinsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cboTester = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtpDateTested = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.SamplesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.txtMDD = New System.Windows.Forms.TextBox()
        Me.txtOMC = New System.Windows.Forms.TextBox()
        Me.cboNatStab = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LookupMouldsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.LookupMouldsTableAdapter()
        Me.LookupTinsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.LookupTinsTableAdapter()
        Me.MODsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.MODsTableAdapter()
        Me.SamplesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter()
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox()
        Me.lblProject = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.pbxGraph = New System.Windows.Forms.PictureBox()
        Me.cmdGraphPlot = New System.Windows.Forms.Button()
        Me.cboCompEffort = New System.Windows.Forms.ComboBox()
        lblSampleIX = New System.Windows.Forms.Label()
        NatStabLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        CompEffortLabel = New System.Windows.Forms.Label()
        GuessMCLabel = New System.Windows.Forms.Label()
        GuessDDLabel = New System.Windows.Forms.Label()
        MDDLabel = New System.Windows.Forms.Label()
        OMCLabel = New System.Windows.Forms.Label()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        CType(Me.MDDsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupMouldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl1.SuspendLayout()
        Me.tbpTab1.SuspendLayout()
        CType(Me.dgvMODtrial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MDDdataBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbpTab2.SuspendLayout()
        CType(Me.dgvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupTinsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSampleIX
        '
        lblSampleIX.AutoSize = True
        lblSampleIX.Location = New System.Drawing.Point(8, 36)
        lblSampleIX.Name = "lblSampleIX"
        lblSampleIX.Size = New System.Drawing.Size(58, 13)
        lblSampleIX.TabIndex = 3
        lblSampleIX.Text = "Sample IX:"
        '
        'NatStabLabel
        '
        NatStabLabel.AutoSize = True
        NatStabLabel.Location = New System.Drawing.Point(8, 64)
        NatStabLabel.Name = "NatStabLabel"
        NatStabLabel.Size = New System.Drawing.Size(94, 13)
        NatStabLabel.TabIndex = 9
        NatStabLabel.Text = "Natural/Stabilised:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(8, 92)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        DescriptionLabel.TabIndex = 13
        DescriptionLabel.Text = "Description:"
        '
        'CompEffortLabel
        '
        CompEffortLabel.AutoSize = True
        CompEffortLabel.Location = New System.Drawing.Point(192, 64)
        CompEffortLabel.Name = "CompEffortLabel"
        CompEffortLabel.Size = New System.Drawing.Size(94, 13)
        CompEffortLabel.TabIndex = 11
        CompEffortLabel.Text = "Compactive Effort:"
        '
        'GuessMCLabel
        '
        GuessMCLabel.AutoSize = True
        GuessMCLabel.Location = New System.Drawing.Point(12, 8)
        GuessMCLabel.Name = "GuessMCLabel"
        GuessMCLabel.Size = New System.Drawing.Size(164, 13)
        GuessMCLabel.TabIndex = 0
        GuessMCLabel.Text = "PC's Guess Moisture Content (%):"
        '
        'GuessDDLabel
        '
        GuessDDLabel.AutoSize = True
        GuessDDLabel.Location = New System.Drawing.Point(228, 9)
        GuessDDLabel.Name = "GuessDDLabel"
        GuessDDLabel.Size = New System.Drawing.Size(150, 13)
        GuessDDLabel.TabIndex = 2
        GuessDDLabel.Text = "Estimated Dry Density (kg/m³):"
        '
        'MDDLabel
        '
        MDDLabel.AutoSize = True
        MDDLabel.Location = New System.Drawing.Point(8, 44)
        MDDLabel.Name = "MDDLabel"
        MDDLabel.Size = New System.Drawing.Size(148, 13)
        MDDLabel.TabIndex = 72
        MDDLabel.Text = "Maximum Dry Density (kg/m³):"
        '
        'OMCLabel
        '
        OMCLabel.AutoSize = True
        OMCLabel.Location = New System.Drawing.Point(8, 20)
        OMCLabel.Name = "OMCLabel"
        OMCLabel.Size = New System.Drawing.Size(151, 13)
        OMCLabel.TabIndex = 73
        OMCLabel.Text = "Optimum Moisture Content (%):"
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindNavAddItem
        Me.BindNav.BindingSource = Me.MDDsBindingSource
        Me.BindNav.CountItem = Me.BindingNavigatorCountItem
        Me.BindNav.DeleteItem = Me.BindNavDelete
        Me.BindNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindNavAddItem, Me.BindNavDelete, Me.BindNavSaveItem})
        Me.BindNav.Location = New System.Drawing.Point(0, 0)
        Me.BindNav.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindNav.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindNav.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindNav.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindNav.Name = "BindNav"
        Me.BindNav.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindNav.Size = New System.Drawing.Size(968, 25)
        Me.BindNav.TabIndex = 0
        Me.BindNav.Text = "BindingNavigator1"
        '
        'BindNavAddItem
        '
        Me.BindNavAddItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavAddItem.Image = CType(resources.GetObject("BindNavAddItem.Image"), System.Drawing.Image)
        Me.BindNavAddItem.Name = "BindNavAddItem"
        Me.BindNavAddItem.RightToLeftAutoMirrorImage = True
        Me.BindNavAddItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavAddItem.Text = "Add new"
        '
        'MDDsBindingSource
        '
        Me.MDDsBindingSource.DataMember = "MODs"
        Me.MDDsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindNavDelete
        '
        Me.BindNavDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavDelete.Image = CType(resources.GetObject("BindNavDelete.Image"), System.Drawing.Image)
        Me.BindNavDelete.Name = "BindNavDelete"
        Me.BindNavDelete.RightToLeftAutoMirrorImage = True
        Me.BindNavDelete.Size = New System.Drawing.Size(23, 22)
        Me.BindNavDelete.Text = "Delete"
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
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MDDsBindingSource, "SampleIX", True))
        Me.txtSampleIX.Location = New System.Drawing.Point(104, 32)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.Size = New System.Drawing.Size(64, 20)
        Me.txtSampleIX.TabIndex = 4
        '
        'MODdataTableAdapter
        '
        Me.MODdataTableAdapter.ClearBeforeFill = True
        '
        'LookupMouldsBindingSource
        '
        Me.LookupMouldsBindingSource.DataMember = "LookupMoulds"
        Me.LookupMouldsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.tbpTab1)
        Me.tabControl1.Controls.Add(Me.tbpTab2)
        Me.tabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl1.Location = New System.Drawing.Point(0, 0)
        Me.tabControl1.Multiline = True
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(557, 325)
        Me.tabControl1.TabIndex = 0
        '
        'tbpTab1
        '
        Me.tbpTab1.AutoScroll = True
        Me.tbpTab1.Controls.Add(Me.dgvMODtrial)
        Me.tbpTab1.Controls.Add(GuessDDLabel)
        Me.tbpTab1.Controls.Add(Me.txtGuessDD)
        Me.tbpTab1.Controls.Add(GuessMCLabel)
        Me.tbpTab1.Controls.Add(Me.txtGuessMC)
        Me.tbpTab1.Location = New System.Drawing.Point(4, 22)
        Me.tbpTab1.Name = "tbpTab1"
        Me.tbpTab1.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpTab1.Size = New System.Drawing.Size(549, 299)
        Me.tbpTab1.TabIndex = 0
        Me.tbpTab1.Text = "Compaction Data"
        Me.tbpTab1.UseVisualStyleBackColor = True
        '
        'dgvMODtrial
        '
        Me.dgvMODtrial.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvMODtrial.AutoGenerateColumns = False
        Me.dgvMODtrial.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMODtrial.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewTextBoxColumn4, Me.gcbMould, Me.MouldNo, Me.DataGridViewTextBoxColumn6, Me.MassMould, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.dgvMODtrial.DataSource = Me.MDDdataBindingSource1
        Me.dgvMODtrial.Location = New System.Drawing.Point(0, 32)
        Me.dgvMODtrial.Name = "dgvMODtrial"
        Me.dgvMODtrial.RowHeadersWidth = 22
        Me.dgvMODtrial.RowTemplate.Height = 18
        Me.dgvMODtrial.Size = New System.Drawing.Size(551, 271)
        Me.dgvMODtrial.TabIndex = 4
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SampleIX"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SampleIX"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Use?"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Use?"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ToolTipText = "Use in this Calculations?"
        Me.DataGridViewCheckBoxColumn1.Width = 40
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "PercWater"
        Me.DataGridViewTextBoxColumn4.HeaderText = "% Water"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Percentage Water Added"
        Me.DataGridViewTextBoxColumn4.Width = 50
        '
        'gcbMould
        '
        Me.gcbMould.AutoComplete = False
        Me.gcbMould.DataSource = Me.LookupMouldsBindingSource
        Me.gcbMould.DisplayMember = "MouldNo"
        Me.gcbMould.HeaderText = "Pick Mould"
        Me.gcbMould.MaxDropDownItems = 20
        Me.gcbMould.Name = "gcbMould"
        Me.gcbMould.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.gcbMould.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.gcbMould.ToolTipText = "Mould Number"
        Me.gcbMould.ValueMember = "MouldNo"
        Me.gcbMould.Width = 60
        '
        'MouldNo
        '
        Me.MouldNo.DataPropertyName = "Mould"
        Me.MouldNo.HeaderText = "Mould No"
        Me.MouldNo.Name = "MouldNo"
        Me.MouldNo.Width = 60
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "MassMouldWet"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Mass Mould + Wet Matl"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ToolTipText = "Mass of Mould + Wet Material"
        '
        'MassMould
        '
        Me.MassMould.DataPropertyName = "MassMould"
        Me.MassMould.HeaderText = "Mass Mould"
        Me.MassMould.Name = "MassMould"
        Me.MassMould.Width = 50
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "MassWet"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Mass Wet"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Mass of Wet Material only"
        Me.DataGridViewTextBoxColumn7.Width = 50
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "MouldVol"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Mould Vol"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ToolTipText = "Mould Volume cc"
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "WetDens"
        Me.DataGridViewTextBoxColumn9.HeaderText = "Wet Dens"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ToolTipText = "Wet Density"
        Me.DataGridViewTextBoxColumn9.Width = 50
        '
        'MDDdataBindingSource1
        '
        Me.MDDdataBindingSource1.DataSource = Me.MDDsBindingSource
        Me.MDDdataBindingSource1.DataMember = "MODs_MODdata"
        '
        'txtGuessDD
        '
        Me.txtGuessDD.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtGuessDD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MDDsBindingSource, "GuessDD", True))
        Me.txtGuessDD.Location = New System.Drawing.Point(384, 4)
        Me.txtGuessDD.Name = "txtGuessDD"
        Me.txtGuessDD.ReadOnly = True
        Me.txtGuessDD.Size = New System.Drawing.Size(40, 20)
        Me.txtGuessDD.TabIndex = 3
        Me.txtGuessDD.TabStop = False
        '
        'txtGuessMC
        '
        Me.txtGuessMC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtGuessMC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MDDsBindingSource, "GuessMC", True))
        Me.txtGuessMC.Location = New System.Drawing.Point(176, 4)
        Me.txtGuessMC.Name = "txtGuessMC"
        Me.txtGuessMC.ReadOnly = True
        Me.txtGuessMC.Size = New System.Drawing.Size(40, 20)
        Me.txtGuessMC.TabIndex = 1
        Me.txtGuessMC.TabStop = False
        '
        'tbpTab2
        '
        Me.tbpTab2.Controls.Add(Me.dgvResults)
        Me.tbpTab2.Location = New System.Drawing.Point(4, 22)
        Me.tbpTab2.Name = "tbpTab2"
        Me.tbpTab2.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpTab2.Size = New System.Drawing.Size(549, 299)
        Me.tbpTab2.TabIndex = 1
        Me.tbpTab2.Text = "Moisture Content Data"
        Me.tbpTab2.UseVisualStyleBackColor = True
        '
        'dgvResults
        '
        Me.dgvResults.AllowUserToAddRows = False
        Me.dgvResults.AllowUserToDeleteRows = False
        Me.dgvResults.AllowUserToOrderColumns = True
        Me.dgvResults.AutoGenerateColumns = False
        Me.dgvResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvResults.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.WetDens, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn10, Me.DataGridViewComboBoxColumn2, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.dgvResults.DataSource = Me.MDDdataBindingSource1
        Me.dgvResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvResults.Location = New System.Drawing.Point(3, 3)
        Me.dgvResults.Name = "dgvResults"
        Me.dgvResults.RowHeadersWidth = 22
        Me.dgvResults.RowTemplate.Height = 18
        Me.dgvResults.Size = New System.Drawing.Size(543, 293)
        Me.dgvResults.TabIndex = 6
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SampleIX"
        Me.DataGridViewTextBoxColumn5.Frozen = True
        Me.DataGridViewTextBoxColumn5.HeaderText = "SampleIX"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Visible = False
        '
        'WetDens
        '
        Me.WetDens.DataPropertyName = "WetDens"
        Me.WetDens.Frozen = True
        Me.WetDens.HeaderText = "WetDens"
        Me.WetDens.Name = "WetDens"
        Me.WetDens.Visible = False
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Use?"
        Me.DataGridViewCheckBoxColumn3.Frozen = True
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Use?"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ToolTipText = "Use in this Calculations?"
        Me.DataGridViewCheckBoxColumn3.Width = 40
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "PercWater"
        Me.DataGridViewTextBoxColumn10.Frozen = True
        Me.DataGridViewTextBoxColumn10.HeaderText = "% Water"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.ToolTipText = "Percentage Water Added"
        Me.DataGridViewTextBoxColumn10.Width = 50
        '
        'DataGridViewComboBoxColumn2
        '
        Me.DataGridViewComboBoxColumn2.DataPropertyName = "TinNo"
        Me.DataGridViewComboBoxColumn2.DataSource = Me.LookupTinsBindingSource
        Me.DataGridViewComboBoxColumn2.DisplayMember = "TinNo"
        Me.DataGridViewComboBoxColumn2.HeaderText = "Tin No"
        Me.DataGridViewComboBoxColumn2.MaxDropDownItems = 20
        Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
        Me.DataGridViewComboBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn2.ToolTipText = "Container Number"
        Me.DataGridViewComboBoxColumn2.ValueMember = "TinNo"
        Me.DataGridViewComboBoxColumn2.Width = 50
        '
        'LookupTinsBindingSource
        '
        Me.LookupTinsBindingSource.DataMember = "LookupTins"
        Me.LookupTinsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MassTinWet"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Mass Tin+Wet"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ToolTipText = "Mass of Container + Wet Material"
        Me.DataGridViewTextBoxColumn23.Width = 50
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "MassTinDry"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Mass Tin+Dry"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ToolTipText = "Mass of Container + Dry Material"
        Me.DataGridViewTextBoxColumn24.Width = 50
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "MassTin"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Mass Tin"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ToolTipText = "Mass of Container"
        Me.DataGridViewTextBoxColumn25.Width = 50
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "MC"
        Me.DataGridViewTextBoxColumn26.HeaderText = "MC"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ToolTipText = "Approximate Moisture Content"
        Me.DataGridViewTextBoxColumn26.Width = 50
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "HygroM"
        Me.DataGridViewTextBoxColumn27.HeaderText = "Hygro Moist"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ToolTipText = "Hygroscopic Moisture"
        Me.DataGridViewTextBoxColumn27.Visible = False
        Me.DataGridViewTextBoxColumn27.Width = 50
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "Use4Avg?"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Use for Avg?"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.ToolTipText = "Use this for Average Hygroscopic Moisture?"
        Me.DataGridViewCheckBoxColumn4.Visible = False
        Me.DataGridViewCheckBoxColumn4.Width = 50
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "HygroCorr"
        Me.DataGridViewTextBoxColumn28.HeaderText = "Hygro Corr"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ToolTipText = "Hygroscopic Moisture Correction"
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 50
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Moist"
        Me.DataGridViewTextBoxColumn29.HeaderText = "Moisture"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ToolTipText = "True Moisture Content"
        Me.DataGridViewTextBoxColumn29.Visible = False
        Me.DataGridViewTextBoxColumn29.Width = 50
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "DryDens"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Dry Dens"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ToolTipText = "Dry Density"
        Me.DataGridViewTextBoxColumn30.Width = 50
        '
        'cboTester
        '
        Me.cboTester.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTester.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTester.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTester.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MDDsBindingSource, "Tester", True))
        Me.cboTester.DisplayMember = "Project"
        Me.cboTester.FormattingEnabled = True
        Me.cboTester.Location = New System.Drawing.Point(288, 32)
        Me.cboTester.MaxLength = 50
        Me.cboTester.Name = "cboTester"
        Me.cboTester.Size = New System.Drawing.Size(96, 21)
        Me.cboTester.TabIndex = 6
        Me.cboTester.ValueMember = "ProjectNo"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(192, 36)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Name of Tester:"
        '
        'dtpDateTested
        '
        Me.dtpDateTested.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateTested.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateTested.CustomFormat = "dd MMM yyyy"
        Me.dtpDateTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MDDsBindingSource, "TestDate", True))
        Me.dtpDateTested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTested.Location = New System.Drawing.Point(472, 32)
        Me.dtpDateTested.Name = "dtpDateTested"
        Me.dtpDateTested.Size = New System.Drawing.Size(96, 20)
        Me.dtpDateTested.TabIndex = 8
        Me.dtpDateTested.Value = New Date(2009, 3, 19, 0, 0, 0, 0)
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(400, 36)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(69, 13)
        Me.lblDate.TabIndex = 7
        Me.lblDate.Text = "Date Tested:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(891, 64)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 17
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(891, 32)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 16
        Me.cmdOK.Text = "&OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'SamplesBindingSource
        '
        Me.SamplesBindingSource.DataMember = "Samples"
        Me.SamplesBindingSource.DataSource = Me.LabbieDataSet2
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MDDsBindingSource, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(104, 88)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(280, 20)
        Me.txtDescription.TabIndex = 14
        '
        'txtMDD
        '
        Me.txtMDD.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMDD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MDDsBindingSource, "MDD", True))
        Me.txtMDD.Location = New System.Drawing.Point(168, 40)
        Me.txtMDD.Name = "txtMDD"
        Me.txtMDD.Size = New System.Drawing.Size(40, 20)
        Me.txtMDD.TabIndex = 18
        Me.txtMDD.TabStop = False
        '
        'txtOMC
        '
        Me.txtOMC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtOMC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MDDsBindingSource, "OMC", True))
        Me.txtOMC.Location = New System.Drawing.Point(168, 16)
        Me.txtOMC.Name = "txtOMC"
        Me.txtOMC.Size = New System.Drawing.Size(40, 20)
        Me.txtOMC.TabIndex = 16
        Me.txtOMC.TabStop = False
        '
        'cboNatStab
        '
        Me.cboNatStab.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboNatStab.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboNatStab.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboNatStab.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MDDsBindingSource, "NatStab", True))
        Me.cboNatStab.FormattingEnabled = True
        Me.cboNatStab.Location = New System.Drawing.Point(104, 60)
        Me.cboNatStab.MaxLength = 50
        Me.cboNatStab.Name = "cboNatStab"
        Me.cboNatStab.Size = New System.Drawing.Size(80, 21)
        Me.cboNatStab.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtMDD)
        Me.GroupBox1.Controls.Add(MDDLabel)
        Me.GroupBox1.Controls.Add(OMCLabel)
        Me.GroupBox1.Controls.Add(Me.txtOMC)
        Me.GroupBox1.Location = New System.Drawing.Point(392, 56)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(216, 68)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Results"
        '
        'LookupMouldsTableAdapter
        '
        Me.LookupMouldsTableAdapter.ClearBeforeFill = True
        '
        'LookupTinsTableAdapter
        '
        Me.LookupTinsTableAdapter.ClearBeforeFill = True
        '
        'MODsTableAdapter
        '
        Me.MODsTableAdapter.ClearBeforeFill = True
        '
        'SamplesTableAdapter
        '
        Me.SamplesTableAdapter.ClearBeforeFill = True
        '
        'cboSampleGoTo
        '
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DataSource = Me.SamplesBindingSource
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(472, 0)
        Me.cboSampleGoTo.MaxDropDownItems = 20
        Me.cboSampleGoTo.MaxLength = 50
        Me.cboSampleGoTo.Name = "cboSampleGoTo"
        Me.cboSampleGoTo.Size = New System.Drawing.Size(96, 21)
        Me.cboSampleGoTo.TabIndex = 2
        Me.cboSampleGoTo.ValueMember = "SampleIX"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblProject.Location = New System.Drawing.Point(376, 4)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(94, 13)
        Me.lblProject.TabIndex = 1
        Me.lblProject.Text = "Go to Sample No.:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 128)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.tabControl1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.pbxGraph)
        Me.SplitContainer1.Size = New System.Drawing.Size(972, 325)
        Me.SplitContainer1.SplitterDistance = 557
        Me.SplitContainer1.TabIndex = 85
        '
        'pbxGraph
        '
        Me.pbxGraph.BackColor = System.Drawing.Color.White
        Me.pbxGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxGraph.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.MDDsBindingSource, "MDDChart", True))
        Me.pbxGraph.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbxGraph.Location = New System.Drawing.Point(0, 0)
        Me.pbxGraph.Name = "pbxGraph"
        Me.pbxGraph.Size = New System.Drawing.Size(411, 325)
        Me.pbxGraph.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxGraph.TabIndex = 346
        Me.pbxGraph.TabStop = False
        '
        'cmdGraphPlot
        '
        Me.cmdGraphPlot.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGraphPlot.Location = New System.Drawing.Point(891, 98)
        Me.cmdGraphPlot.Name = "cmdGraphPlot"
        Me.cmdGraphPlot.Size = New System.Drawing.Size(74, 27)
        Me.cmdGraphPlot.TabIndex = 18
        Me.cmdGraphPlot.Text = "&Plot Graph"
        Me.cmdGraphPlot.UseVisualStyleBackColor = True
        '
        'cboCompEffort
        '
        Me.cboCompEffort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCompEffort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCompEffort.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCompEffort.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MDDsBindingSource, "CompEffort", True))
        Me.cboCompEffort.FormattingEnabled = True
        Me.cboCompEffort.Location = New System.Drawing.Point(288, 60)
        Me.cboCompEffort.MaxLength = 50
        Me.cboCompEffort.Name = "cboCompEffort"
        Me.cboCompEffort.Size = New System.Drawing.Size(96, 21)
        Me.cboCompEffort.TabIndex = 12
        '
        'frmTestMDD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(968, 452)
        Me.Controls.Add(Me.cboCompEffort)
        Me.Controls.Add(Me.cmdGraphPlot)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cboNatStab)
        Me.Controls.Add(CompEffortLabel)
        Me.Controls.Add(DescriptionLabel)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(NatStabLabel)
        Me.Controls.Add(Me.cboTester)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dtpDateTested)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(lblSampleIX)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Controls.Add(Me.BindNav)
        Me.Name = "frmTestMDD"
        Me.Text = "MOD: Moisture/Density Relationship (TMH1: Method A7)"
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        CType(Me.MDDsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupMouldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl1.ResumeLayout(False)
        Me.tbpTab1.ResumeLayout(False)
        Me.tbpTab1.PerformLayout()
        CType(Me.dgvMODtrial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MDDdataBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbpTab2.ResumeLayout(False)
        CType(Me.dgvResults, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupTinsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindNav As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindNavAddItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindNavDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtSampleIX As System.Windows.Forms.TextBox
    Friend WithEvents MODdataTableAdapter As Labbie.LabbieDataSet2TableAdapters.MODdataTableAdapter
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tbpTab1 As System.Windows.Forms.TabPage
    Friend WithEvents tbpTab2 As System.Windows.Forms.TabPage
    Friend WithEvents cboTester As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dtpDateTested As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtGuessDD As System.Windows.Forms.TextBox
    Friend WithEvents txtGuessMC As System.Windows.Forms.TextBox
    Friend WithEvents txtMDD As System.Windows.Forms.TextBox
    Friend WithEvents txtOMC As System.Windows.Forms.TextBox
    Friend WithEvents cboNatStab As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LookupMouldsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupMouldsTableAdapter As Labbie.LabbieDataSet2TableAdapters.LookupMouldsTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LookupTinsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupTinsTableAdapter As Labbie.LabbieDataSet2TableAdapters.LookupTinsTableAdapter
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents dgvMODtrial As System.Windows.Forms.DataGridView
    Friend WithEvents MDDsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MODsTableAdapter As Labbie.LabbieDataSet2TableAdapters.MODsTableAdapter
    Friend WithEvents SamplesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SamplesTableAdapter As Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
    Friend WithEvents cboSampleGoTo As System.Windows.Forms.ComboBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents dgvResults As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents pbxGraph As System.Windows.Forms.PictureBox
    Friend WithEvents cmdGraphPlot As System.Windows.Forms.Button
    Friend WithEvents MDDdataBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents cboCompEffort As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WetDens As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gcbMould As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents MouldNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MassMould As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
