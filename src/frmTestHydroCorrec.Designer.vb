<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestHydroCorrec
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestHydroCorrec))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.HydroCorrectionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HydroCorrectionsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.HydroCorrectionsTableAdapter
        Me.BindNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindNavAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindNavDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavSaveItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.txtHydrometer = New System.Windows.Forms.TextBox
        Me.txtCylinder = New System.Windows.Forms.TextBox
        Me.txtCorrection = New System.Windows.Forms.TextBox
        Me.HydroCurvesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HydroCurvesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.HydroCurvesTableAdapter
        Me.dgvHydroData = New BoundGrid ' Mono: see BoundGrid
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Temperature = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HydReading = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdPlot = New System.Windows.Forms.Button
        Me.pbxGraph = New System.Windows.Forms.PictureBox
        Me.cmdRecalc = New System.Windows.Forms.Button
        Me.cboTester = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.dtpDateTested = New System.Windows.Forms.DateTimePicker
        Me.lblDate = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cboGoToHydro = New System.Windows.Forms.ComboBox
        Me.cboGoToCyl = New System.Windows.Forms.ComboBox
        Dim HydrometerLabel As System.Windows.Forms.Label
        Dim CylinderLabel As System.Windows.Forms.Label
        Dim CorrectionLabel As System.Windows.Forms.Label
        HydrometerLabel = New System.Windows.Forms.Label
        CylinderLabel = New System.Windows.Forms.Label
        CorrectionLabel = New System.Windows.Forms.Label
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HydroCorrectionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        CType(Me.HydroCurvesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvHydroData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HydrometerLabel
        '
        HydrometerLabel.AutoSize = True
        HydrometerLabel.Location = New System.Drawing.Point(0, 36)
        HydrometerLabel.Name = "HydrometerLabel"
        HydrometerLabel.Size = New System.Drawing.Size(113, 13)
        HydrometerLabel.TabIndex = 2
        HydrometerLabel.Text = "Hydrometer Serial No.:"
        '
        'CylinderLabel
        '
        CylinderLabel.AutoSize = True
        CylinderLabel.Location = New System.Drawing.Point(208, 36)
        CylinderLabel.Name = "CylinderLabel"
        CylinderLabel.Size = New System.Drawing.Size(90, 13)
        CylinderLabel.TabIndex = 4
        CylinderLabel.Text = "Cylinder Number::"
        '
        'CorrectionLabel
        '
        CorrectionLabel.AutoSize = True
        CorrectionLabel.Location = New System.Drawing.Point(400, 36)
        CorrectionLabel.Name = "CorrectionLabel"
        CorrectionLabel.Size = New System.Drawing.Size(91, 13)
        CorrectionLabel.TabIndex = 6
        CorrectionLabel.Text = "Correction Factor:"
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HydroCorrectionsBindingSource
        '
        Me.HydroCorrectionsBindingSource.DataMember = "HydroCorrections"
        Me.HydroCorrectionsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'HydroCorrectionsTableAdapter
        '
        Me.HydroCorrectionsTableAdapter.ClearBeforeFill = True
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindNavAddNewItem
        Me.BindNav.BindingSource = Me.HydroCorrectionsBindingSource
        Me.BindNav.CountItem = Me.BindNavCountItem
        Me.BindNav.DeleteItem = Me.BindNavDeleteItem
        Me.BindNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindNavMoveFirstItem, Me.BindNavMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindNavPositionItem, Me.BindNavCountItem, Me.BindingNavigatorSeparator1, Me.BindNavMoveNextItem, Me.BindNavMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindNavAddNewItem, Me.BindNavDeleteItem, Me.BindNavSaveItem, Me.BindNavSeparator1, Me.ToolStripLabel1, Me.ToolStripLabel3, Me.ToolStripLabel2})
        Me.BindNav.Location = New System.Drawing.Point(0, 0)
        Me.BindNav.MoveFirstItem = Me.BindNavMoveFirstItem
        Me.BindNav.MoveLastItem = Me.BindNavMoveLastItem
        Me.BindNav.MoveNextItem = Me.BindNavMoveNextItem
        Me.BindNav.MovePreviousItem = Me.BindNavMovePreviousItem
        Me.BindNav.Name = "BindNav"
        Me.BindNav.PositionItem = Me.BindNavPositionItem
        Me.BindNav.Size = New System.Drawing.Size(655, 25)
        Me.BindNav.TabIndex = 0
        Me.BindNav.Text = "BindingNavigator1"
        '
        'BindNavAddNewItem
        '
        Me.BindNavAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavAddNewItem.Image = CType(resources.GetObject("BindNavAddNewItem.Image"), System.Drawing.Image)
        Me.BindNavAddNewItem.Name = "BindNavAddNewItem"
        Me.BindNavAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindNavAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavAddNewItem.Text = "Add new"
        '
        'BindNavCountItem
        '
        Me.BindNavCountItem.Name = "BindNavCountItem"
        Me.BindNavCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindNavCountItem.Text = "of {0}"
        Me.BindNavCountItem.ToolTipText = "Total number of items"
        '
        'BindNavDeleteItem
        '
        Me.BindNavDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavDeleteItem.Image = CType(resources.GetObject("BindNavDeleteItem.Image"), System.Drawing.Image)
        Me.BindNavDeleteItem.Name = "BindNavDeleteItem"
        Me.BindNavDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindNavDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavDeleteItem.Text = "Delete"
        '
        'BindNavMoveFirstItem
        '
        Me.BindNavMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMoveFirstItem.Image = CType(resources.GetObject("BindNavMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindNavMoveFirstItem.Name = "BindNavMoveFirstItem"
        Me.BindNavMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindNavMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMoveFirstItem.Text = "Move first"
        '
        'BindNavMovePreviousItem
        '
        Me.BindNavMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMovePreviousItem.Image = CType(resources.GetObject("BindNavMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindNavMovePreviousItem.Name = "BindNavMovePreviousItem"
        Me.BindNavMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindNavMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindNavPositionItem
        '
        Me.BindNavPositionItem.AccessibleName = "Position"
        Me.BindNavPositionItem.AutoSize = False
        Me.BindNavPositionItem.Name = "BindNavPositionItem"
        Me.BindNavPositionItem.Size = New System.Drawing.Size(50, 20)
        Me.BindNavPositionItem.Text = "0"
        Me.BindNavPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindNavMoveNextItem
        '
        Me.BindNavMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMoveNextItem.Image = CType(resources.GetObject("BindNavMoveNextItem.Image"), System.Drawing.Image)
        Me.BindNavMoveNextItem.Name = "BindNavMoveNextItem"
        Me.BindNavMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindNavMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMoveNextItem.Text = "Move next"
        '
        'BindNavMoveLastItem
        '
        Me.BindNavMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMoveLastItem.Image = CType(resources.GetObject("BindNavMoveLastItem.Image"), System.Drawing.Image)
        Me.BindNavMoveLastItem.Name = "BindNavMoveLastItem"
        Me.BindNavMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindNavMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMoveLastItem.Text = "Move last"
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
        'BindNavSeparator1
        '
        Me.BindNavSeparator1.Name = "BindNavSeparator1"
        Me.BindNavSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripLabel1.Text = "Go to Hydrometer:"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(94, 22)
        Me.ToolStripLabel3.Text = "                             "
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(73, 22)
        Me.ToolStripLabel2.Text = " and Cylinder:"
        '
        'txtHydrometer
        '
        Me.txtHydrometer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroCorrectionsBindingSource, "Hydrometer", True))
        Me.txtHydrometer.Location = New System.Drawing.Point(112, 32)
        Me.txtHydrometer.Name = "txtHydrometer"
        Me.txtHydrometer.Size = New System.Drawing.Size(88, 20)
        Me.txtHydrometer.TabIndex = 3
        '
        'txtCylinder
        '
        Me.txtCylinder.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroCorrectionsBindingSource, "Cylinder", True))
        Me.txtCylinder.Location = New System.Drawing.Point(304, 32)
        Me.txtCylinder.Name = "txtCylinder"
        Me.txtCylinder.Size = New System.Drawing.Size(88, 20)
        Me.txtCylinder.TabIndex = 5
        '
        'txtCorrection
        '
        Me.txtCorrection.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroCorrectionsBindingSource, "Correction", True))
        Me.txtCorrection.Location = New System.Drawing.Point(496, 33)
        Me.txtCorrection.Name = "txtCorrection"
        Me.txtCorrection.Size = New System.Drawing.Size(72, 20)
        Me.txtCorrection.TabIndex = 7
        '
        'HydroCurvesBindingSource
        '
        Me.HydroCurvesBindingSource.DataSource = Me.HydroCorrectionsBindingSource
        Me.HydroCurvesBindingSource.DataMember = "HydroCorrections_HydroCurves"
        '
        'HydroCurvesTableAdapter
        '
        Me.HydroCurvesTableAdapter.ClearBeforeFill = True
        '
        'dgvHydroData
        '
        Me.dgvHydroData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvHydroData.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvHydroData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvHydroData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHydroData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.Temperature, Me.HydReading})
        Me.dgvHydroData.DataSource = Me.HydroCurvesBindingSource
        Me.dgvHydroData.Location = New System.Drawing.Point(0, 88)
        Me.dgvHydroData.Name = "dgvHydroData"
        Me.dgvHydroData.RowHeadersWidth = 24
        Me.dgvHydroData.Size = New System.Drawing.Size(240, 366)
        Me.dgvHydroData.TabIndex = 12
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "HyCurID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "HyCurID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 20
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Hydrometer"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Hydrometer"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Cylinder"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Cylinder"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Visible = False
        '
        'Temperature
        '
        Me.Temperature.DataPropertyName = "Temper"
        Me.Temperature.HeaderText = "Temperature ºC"
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Width = 80
        '
        'HydReading
        '
        Me.HydReading.DataPropertyName = "HydReading"
        Me.HydReading.HeaderText = "Hydrometer Reading"
        Me.HydReading.Name = "HydReading"
        Me.HydReading.Width = 80
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(578, 56)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(72, 27)
        Me.cmdCancel.TabIndex = 16
        Me.cmdCancel.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Close Form without saving")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(578, 28)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(72, 27)
        Me.cmdOK.TabIndex = 15
        Me.cmdOK.Text = "&OK"
        Me.ToolTip1.SetToolTip(Me.cmdOK, "Sabe and Close Form")
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdPlot
        '
        Me.cmdPlot.Location = New System.Drawing.Point(416, 56)
        Me.cmdPlot.Name = "cmdPlot"
        Me.cmdPlot.Size = New System.Drawing.Size(72, 27)
        Me.cmdPlot.TabIndex = 13
        Me.cmdPlot.Text = "&Plot"
        Me.ToolTip1.SetToolTip(Me.cmdPlot, "Plot Graph of Readings")
        Me.cmdPlot.UseVisualStyleBackColor = True
        '
        'pbxGraph
        '
        Me.pbxGraph.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxGraph.BackColor = System.Drawing.Color.White
        Me.pbxGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxGraph.InitialImage = CType(resources.GetObject("pbxGraph.InitialImage"), System.Drawing.Image)
        Me.pbxGraph.Location = New System.Drawing.Point(248, 88)
        Me.pbxGraph.Name = "pbxGraph"
        Me.pbxGraph.Size = New System.Drawing.Size(402, 366)
        Me.pbxGraph.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxGraph.TabIndex = 458
        Me.pbxGraph.TabStop = False
        '
        'cmdRecalc
        '
        Me.cmdRecalc.Location = New System.Drawing.Point(496, 56)
        Me.cmdRecalc.Name = "cmdRecalc"
        Me.cmdRecalc.Size = New System.Drawing.Size(72, 27)
        Me.cmdRecalc.TabIndex = 14
        Me.cmdRecalc.Text = "&Recalculate"
        Me.ToolTip1.SetToolTip(Me.cmdRecalc, "Recalculate Correction Factor")
        Me.cmdRecalc.UseVisualStyleBackColor = True
        '
        'cboTester
        '
        Me.cboTester.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTester.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTester.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTester.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.HydroCorrectionsBindingSource, "Tester", True))
        Me.cboTester.DisplayMember = "Tester"
        Me.cboTester.FormattingEnabled = True
        Me.cboTester.Location = New System.Drawing.Point(112, 56)
        Me.cboTester.MaxLength = 50
        Me.cboTester.Name = "cboTester"
        Me.cboTester.Size = New System.Drawing.Size(88, 21)
        Me.cboTester.TabIndex = 9
        Me.cboTester.ValueMember = "Tester"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(64, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "Tester:"
        '
        'dtpDateTested
        '
        Me.dtpDateTested.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateTested.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateTested.CustomFormat = "dd MMM yyyy"
        Me.dtpDateTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.HydroCorrectionsBindingSource, "TestDate", True))
        Me.dtpDateTested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTested.Location = New System.Drawing.Point(304, 56)
        Me.dtpDateTested.Name = "dtpDateTested"
        Me.dtpDateTested.Size = New System.Drawing.Size(88, 20)
        Me.dtpDateTested.TabIndex = 11
        Me.dtpDateTested.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(224, 60)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(69, 13)
        Me.lblDate.TabIndex = 10
        Me.lblDate.Text = "Date Tested:"
        '
        'cboGoToHydro
        '
        Me.cboGoToHydro.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboGoToHydro.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGoToHydro.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboGoToHydro.FormattingEnabled = True
        Me.cboGoToHydro.Location = New System.Drawing.Point(376, 2)
        Me.cboGoToHydro.MaxLength = 50
        Me.cboGoToHydro.Name = "cboGoToHydro"
        Me.cboGoToHydro.Size = New System.Drawing.Size(88, 21)
        Me.cboGoToHydro.TabIndex = 1
        '
        'cboGoToCyl
        '
        Me.cboGoToCyl.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboGoToCyl.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboGoToCyl.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboGoToCyl.FormattingEnabled = True
        Me.cboGoToCyl.Location = New System.Drawing.Point(544, 2)
        Me.cboGoToCyl.MaxLength = 50
        Me.cboGoToCyl.Name = "cboGoToCyl"
        Me.cboGoToCyl.Size = New System.Drawing.Size(88, 21)
        Me.cboGoToCyl.TabIndex = 2
        '
        'frmTestHydroCorrec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(655, 456)
        Me.Controls.Add(Me.cboGoToCyl)
        Me.Controls.Add(Me.cboGoToHydro)
        Me.Controls.Add(Me.cboTester)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dtpDateTested)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cmdPlot)
        Me.Controls.Add(Me.pbxGraph)
        Me.Controls.Add(Me.cmdRecalc)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.dgvHydroData)
        Me.Controls.Add(CorrectionLabel)
        Me.Controls.Add(Me.txtCorrection)
        Me.Controls.Add(CylinderLabel)
        Me.Controls.Add(Me.txtCylinder)
        Me.Controls.Add(HydrometerLabel)
        Me.Controls.Add(Me.txtHydrometer)
        Me.Controls.Add(Me.BindNav)
        Me.Name = "frmTestHydroCorrec"
        Me.Text = "Hydrometer Corrections"
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HydroCorrectionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        CType(Me.HydroCurvesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvHydroData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents HydroCorrectionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HydroCorrectionsTableAdapter As Labbie.LabbieDataSet2TableAdapters.HydroCorrectionsTableAdapter
    Friend WithEvents BindNav As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindNavAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindNavDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtHydrometer As System.Windows.Forms.TextBox
    Friend WithEvents txtCylinder As System.Windows.Forms.TextBox
    Friend WithEvents txtCorrection As System.Windows.Forms.TextBox
    Friend WithEvents HydroCurvesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HydroCurvesTableAdapter As Labbie.LabbieDataSet2TableAdapters.HydroCurvesTableAdapter
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents dgvHydroData As System.Windows.Forms.DataGridView
    Friend WithEvents BindNavSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdPlot As System.Windows.Forms.Button
    Friend WithEvents pbxGraph As System.Windows.Forms.PictureBox
    Friend WithEvents cmdRecalc As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cboTester As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dtpDateTested As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboGoToHydro As System.Windows.Forms.ComboBox
    Friend WithEvents cboGoToCyl As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Temperature As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HydReading As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
