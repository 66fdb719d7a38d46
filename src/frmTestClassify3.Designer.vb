Partial Class frmTestClassify3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim SampleIXLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestClassify3))
        Me.BindNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.ClassificationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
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
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox
        Me.SamplesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTRH14Why = New System.Windows.Forms.TextBox
        Me.txtCOLTOWhy = New System.Windows.Forms.TextBox
        Me.txtFlakiness = New System.Windows.Forms.TextBox
        Me.txtFACT = New System.Windows.Forms.TextBox
        Me.txtSandEq = New System.Windows.Forms.TextBox
        Me.txtACV = New System.Windows.Forms.TextBox
        Me.cboReqTRH14 = New System.Windows.Forms.ComboBox
        Me.cboReqColto = New System.Windows.Forms.ComboBox
        Me.txtFACTWet = New System.Windows.Forms.TextBox
        Me.txtPerPassAfterDMT = New System.Windows.Forms.TextBox
        Me.txtDurabalityMill = New System.Windows.Forms.TextBox
        Me.lblProject = New System.Windows.Forms.Label
        Me.txtSampleIX = New System.Windows.Forms.TextBox
        Me.cmdCalc = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.ClassificationsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ClassificationsTableAdapter
        Me.RequestedCOLTOLabel = New System.Windows.Forms.Label
        Me.RequestedTRH14Label = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtUnified = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtAASHTO = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtTRH14 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCOLTO = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblfootnotes = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.cboRockGroup = New System.Windows.Forms.ComboBox
        Me.cboRockType = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtCrushOrUncrush = New System.Windows.Forms.TextBox
        SampleIXLabel = New System.Windows.Forms.Label
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        CType(Me.ClassificationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SampleIXLabel
        '
        SampleIXLabel.AutoSize = True
        SampleIXLabel.Location = New System.Drawing.Point(8, 40)
        SampleIXLabel.Name = "SampleIXLabel"
        SampleIXLabel.Size = New System.Drawing.Size(58, 13)
        SampleIXLabel.TabIndex = 3
        SampleIXLabel.Text = "Sample IX:"
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindNav.BindingSource = Me.ClassificationsBindingSource
        Me.BindNav.CountItem = Me.BindingNavigatorCountItem
        Me.BindNav.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindNav.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindNavSaveItem})
        Me.BindNav.Location = New System.Drawing.Point(0, 0)
        Me.BindNav.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindNav.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindNav.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindNav.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindNav.Name = "BindNav"
        Me.BindNav.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindNav.Size = New System.Drawing.Size(747, 25)
        Me.BindNav.TabIndex = 2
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
        'ClassificationsBindingSource
        '
        Me.ClassificationsBindingSource.DataMember = "Classifications"
        Me.ClassificationsBindingSource.DataSource = Me.LabbieDataSet2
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
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DataSource = Me.SamplesBindingSource
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(396, 0)
        Me.cboSampleGoTo.MaxDropDownItems = 20
        Me.cboSampleGoTo.MaxLength = 50
        Me.cboSampleGoTo.Name = "cboSampleGoTo"
        Me.cboSampleGoTo.Size = New System.Drawing.Size(88, 21)
        Me.cboSampleGoTo.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboSampleGoTo, "Add Test For New Samples")
        Me.cboSampleGoTo.ValueMember = "SampleIX"
        '
        'SamplesBindingSource
        '
        Me.SamplesBindingSource.DataMember = "Samples"
        Me.SamplesBindingSource.DataSource = Me.LabbieDataSet2
        '
        'txtTRH14Why
        '
        Me.txtTRH14Why.AcceptsReturn = True
        Me.txtTRH14Why.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTRH14Why.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "TRH14Why", True))
        Me.txtTRH14Why.Location = New System.Drawing.Point(92, 208)
        Me.txtTRH14Why.Multiline = True
        Me.txtTRH14Why.Name = "txtTRH14Why"
        Me.txtTRH14Why.ReadOnly = True
        Me.txtTRH14Why.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTRH14Why.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTRH14Why.Size = New System.Drawing.Size(299, 66)
        Me.txtTRH14Why.TabIndex = 18
        Me.txtTRH14Why.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtTRH14Why, "Double-click to enlarge Reason")
        '
        'txtCOLTOWhy
        '
        Me.txtCOLTOWhy.AcceptsReturn = True
        Me.txtCOLTOWhy.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCOLTOWhy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "COLTOWhy", True))
        Me.txtCOLTOWhy.Location = New System.Drawing.Point(92, 280)
        Me.txtCOLTOWhy.Multiline = True
        Me.txtCOLTOWhy.Name = "txtCOLTOWhy"
        Me.txtCOLTOWhy.ReadOnly = True
        Me.txtCOLTOWhy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCOLTOWhy.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCOLTOWhy.Size = New System.Drawing.Size(299, 64)
        Me.txtCOLTOWhy.TabIndex = 20
        Me.txtCOLTOWhy.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtCOLTOWhy, "Double-click to enlarge Reason")
        '
        'txtFlakiness
        '
        Me.txtFlakiness.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "Flakiness", True))
        Me.txtFlakiness.Location = New System.Drawing.Point(240, 120)
        Me.txtFlakiness.Name = "txtFlakiness"
        Me.txtFlakiness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlakiness.Size = New System.Drawing.Size(90, 20)
        Me.txtFlakiness.TabIndex = 9
        Me.txtFlakiness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFlakiness, "Flakiness index (average on the -26.5 mm +19,0 mm and -19.0 mm +13,2 mm fractions)" & _
                " for TRH14 C1/C2 & COLTO G1-G3: OK if <= 35, Flaky if > 35")
        '
        'txtFACT
        '
        Me.txtFACT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "FACT", True))
        Me.txtFACT.Location = New System.Drawing.Point(240, 168)
        Me.txtFACT.Name = "txtFACT"
        Me.txtFACT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFACT.Size = New System.Drawing.Size(90, 20)
        Me.txtFACT.TabIndex = 13
        Me.txtFACT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFACT, "10% FACT (Dry) for TRH14 C1-C2 & COLTO G1-G3: OK if  >= 110-200")
        '
        'txtSandEq
        '
        Me.txtSandEq.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "SandEq", True))
        Me.txtSandEq.Location = New System.Drawing.Point(240, 96)
        Me.txtSandEq.Name = "txtSandEq"
        Me.txtSandEq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSandEq.Size = New System.Drawing.Size(90, 20)
        Me.txtSandEq.TabIndex = 7
        Me.txtSandEq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSandEq, "Sand Equivalent for TRH14 Class C1/C2: OK if >= 30")
        '
        'txtACV
        '
        Me.txtACV.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "ACV", True))
        Me.txtACV.Location = New System.Drawing.Point(240, 144)
        Me.txtACV.Name = "txtACV"
        Me.txtACV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtACV.Size = New System.Drawing.Size(90, 20)
        Me.txtACV.TabIndex = 11
        Me.txtACV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtACV, "ACV (%) for TRH14 C1/C2 (OK if  <= 35) & COLTO G1-G3 (OK if  <= 21)")
        '
        'cboReqTRH14
        '
        Me.cboReqTRH14.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboReqTRH14.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboReqTRH14.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboReqTRH14.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClassificationsBindingSource, "ReqTRH14", True))
        Me.cboReqTRH14.DisplayMember = "SampleIX"
        Me.cboReqTRH14.FormattingEnabled = True
        Me.cboReqTRH14.Location = New System.Drawing.Point(176, 60)
        Me.cboReqTRH14.MaxDropDownItems = 20
        Me.cboReqTRH14.MaxLength = 50
        Me.cboReqTRH14.Name = "cboReqTRH14"
        Me.cboReqTRH14.Size = New System.Drawing.Size(90, 21)
        Me.cboReqTRH14.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cboReqTRH14, "Add Test For New Samples")
        Me.cboReqTRH14.ValueMember = "SampleIX"
        '
        'cboReqColto
        '
        Me.cboReqColto.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboReqColto.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboReqColto.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboReqColto.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClassificationsBindingSource, "ReqCOLTO", True))
        Me.cboReqColto.DisplayMember = "SampleIX"
        Me.cboReqColto.FormattingEnabled = True
        Me.cboReqColto.Location = New System.Drawing.Point(176, 84)
        Me.cboReqColto.MaxDropDownItems = 20
        Me.cboReqColto.MaxLength = 50
        Me.cboReqColto.Name = "cboReqColto"
        Me.cboReqColto.Size = New System.Drawing.Size(90, 21)
        Me.cboReqColto.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cboReqColto, "Add Test For New Samples")
        Me.cboReqColto.ValueMember = "SampleIX"
        '
        'txtFACTWet
        '
        Me.txtFACTWet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "FACTWet", True))
        Me.txtFACTWet.Location = New System.Drawing.Point(240, 192)
        Me.txtFACTWet.Name = "txtFACTWet"
        Me.txtFACTWet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFACTWet.Size = New System.Drawing.Size(90, 20)
        Me.txtFACTWet.TabIndex = 15
        Me.txtFACTWet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFACTWet, "10% FACT (Wet for COLTO G1-G3: OK if  >= 75% of 10% FACT (Dry) ")
        '
        'txtPerPassAfterDMT
        '
        Me.txtPerPassAfterDMT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "Pass425xDMI", True))
        Me.txtPerPassAfterDMT.Location = New System.Drawing.Point(240, 240)
        Me.txtPerPassAfterDMT.Name = "txtPerPassAfterDMT"
        Me.txtPerPassAfterDMT.Size = New System.Drawing.Size(90, 20)
        Me.txtPerPassAfterDMT.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.txtPerPassAfterDMT, "% Passing after the Durability Mill Test, for COLTO G4 (<=35 OK)")
        '
        'txtDurabalityMill
        '
        Me.txtDurabalityMill.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "DurMillIndex", True))
        Me.txtDurabalityMill.Location = New System.Drawing.Point(240, 216)
        Me.txtDurabalityMill.Name = "txtDurabalityMill"
        Me.txtDurabalityMill.Size = New System.Drawing.Size(90, 20)
        Me.txtDurabalityMill.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.txtDurabalityMill, "Durability Mill Index for COLTO G4 (<=125 OK for Basic crystalline rock)")
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblProject.Location = New System.Drawing.Point(300, 4)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(94, 13)
        Me.lblProject.TabIndex = 0
        Me.lblProject.Text = "Go to Sample No.:"
        '
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "SampleIX", True))
        Me.txtSampleIX.Location = New System.Drawing.Point(176, 36)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSampleIX.Size = New System.Drawing.Size(90, 20)
        Me.txtSampleIX.TabIndex = 4
        Me.txtSampleIX.TabStop = False
        Me.txtSampleIX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdCalc
        '
        Me.cmdCalc.Location = New System.Drawing.Point(404, 32)
        Me.cmdCalc.Name = "cmdCalc"
        Me.cmdCalc.Size = New System.Drawing.Size(110, 25)
        Me.cmdCalc.TabIndex = 23
        Me.cmdCalc.Text = "&Calculate"
        Me.cmdCalc.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(632, 32)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(106, 25)
        Me.cmdCancel.TabIndex = 25
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(520, 32)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(106, 25)
        Me.cmdOK.TabIndex = 24
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'ClassificationsTableAdapter
        '
        Me.ClassificationsTableAdapter.ClearBeforeFill = True
        '
        'RequestedCOLTOLabel
        '
        Me.RequestedCOLTOLabel.AutoSize = True
        Me.RequestedCOLTOLabel.Location = New System.Drawing.Point(8, 84)
        Me.RequestedCOLTOLabel.Name = "RequestedCOLTOLabel"
        Me.RequestedCOLTOLabel.Size = New System.Drawing.Size(101, 13)
        Me.RequestedCOLTOLabel.TabIndex = 7
        Me.RequestedCOLTOLabel.Text = "Requested COLTO:"
        '
        'RequestedTRH14Label
        '
        Me.RequestedTRH14Label.AutoSize = True
        Me.RequestedTRH14Label.Location = New System.Drawing.Point(8, 62)
        Me.RequestedTRH14Label.Name = "RequestedTRH14Label"
        Me.RequestedTRH14Label.Size = New System.Drawing.Size(100, 13)
        Me.RequestedTRH14Label.TabIndex = 5
        Me.RequestedTRH14Label.Text = "Requested TRH14:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 210)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "TRH 14 Reason"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 284)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "COLTO Reason"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.cboRockGroup)
        Me.GroupBox1.Controls.Add(Me.cboRockType)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtCrushOrUncrush)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.txtPerPassAfterDMT)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtDurabalityMill)
        Me.GroupBox1.Controls.Add(Me.txtFACTWet)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtACV)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtSandEq)
        Me.GroupBox1.Controls.Add(Me.txtFACT)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtFlakiness)
        Me.GroupBox1.Location = New System.Drawing.Point(400, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(340, 280)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Extra Data for TRH 14 C1/C2 and COLTO G1-G4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 243)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(188, 13)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "% Passing after the Durability Mill Test "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 219)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Durability Mill Index"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 196)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(188, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Crushing strength 10% FACT Wet (kN)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "ACV (max) (%)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Sand Equivalent (%)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Crushing strength 10% FACT Dry (kN)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Weighted Ave Flakiness Index (%)"
        '
        'txtUnified
        '
        Me.txtUnified.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtUnified.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "Unified", True))
        Me.txtUnified.Location = New System.Drawing.Point(176, 132)
        Me.txtUnified.Name = "txtUnified"
        Me.txtUnified.ReadOnly = True
        Me.txtUnified.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUnified.Size = New System.Drawing.Size(90, 20)
        Me.txtUnified.TabIndex = 12
        Me.txtUnified.TabStop = False
        Me.txtUnified.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Unified Classification"
        '
        'txtAASHTO
        '
        Me.txtAASHTO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAASHTO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "AASHTO", True))
        Me.txtAASHTO.Location = New System.Drawing.Point(176, 108)
        Me.txtAASHTO.Name = "txtAASHTO"
        Me.txtAASHTO.ReadOnly = True
        Me.txtAASHTO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAASHTO.Size = New System.Drawing.Size(90, 20)
        Me.txtAASHTO.TabIndex = 10
        Me.txtAASHTO.TabStop = False
        Me.txtAASHTO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "AASHTO (Group Index) (HRB)"
        '
        'txtTRH14
        '
        Me.txtTRH14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTRH14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "TRH14", True))
        Me.txtTRH14.Location = New System.Drawing.Point(176, 156)
        Me.txtTRH14.Name = "txtTRH14"
        Me.txtTRH14.ReadOnly = True
        Me.txtTRH14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTRH14.Size = New System.Drawing.Size(90, 20)
        Me.txtTRH14.TabIndex = 14
        Me.txtTRH14.TabStop = False
        Me.txtTRH14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "TRH 14 Material Type (1985)"
        '
        'txtCOLTO
        '
        Me.txtCOLTO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCOLTO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "COLTO", True))
        Me.txtCOLTO.Location = New System.Drawing.Point(176, 180)
        Me.txtCOLTO.Name = "txtCOLTO"
        Me.txtCOLTO.ReadOnly = True
        Me.txtCOLTO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCOLTO.Size = New System.Drawing.Size(90, 20)
        Me.txtCOLTO.TabIndex = 16
        Me.txtCOLTO.TabStop = False
        Me.txtCOLTO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 184)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "COLTO Type of Material (1998)†"
        '
        'lblfootnotes
        '
        Me.lblfootnotes.AutoSize = True
        Me.lblfootnotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "FootNotes", True))
        Me.lblfootnotes.Location = New System.Drawing.Point(8, 360)
        Me.lblfootnotes.Name = "lblfootnotes"
        Me.lblfootnotes.Size = New System.Drawing.Size(450, 26)
        Me.lblfootnotes.TabIndex = 21
        Me.lblfootnotes.Text = "† Limited COLTO uses only: Atterberg Limits (-0.425 mm fraction; not arithmetic me" & _
            "an), Nominal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   Max Size, Grading Curve, Coarse Sand Ratio, Grading Modulus, Strength" & _
            " (CBR), and Swell."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Rock Type: "
        '
        'cboRockGroup
        '
        Me.cboRockGroup.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClassificationsBindingSource, "Rockgroup", True))
        Me.cboRockGroup.FormattingEnabled = True
        Me.cboRockGroup.Location = New System.Drawing.Point(88, 70)
        Me.cboRockGroup.Name = "cboRockGroup"
        Me.cboRockGroup.Size = New System.Drawing.Size(244, 21)
        Me.cboRockGroup.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cboRockGroup, "Rock Type for COLTO G4")
        '
        'cboRockType
        '
        Me.cboRockType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ClassificationsBindingSource, "RockType", True))
        Me.cboRockType.FormattingEnabled = True
        Me.cboRockType.Location = New System.Drawing.Point(88, 48)
        Me.cboRockType.Name = "cboRockType"
        Me.cboRockType.Size = New System.Drawing.Size(244, 21)
        Me.cboRockType.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cboRockType, "Rock Type for COLTO G1-G3")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(65, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Rock Group"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 28)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Material"
        '
        'txtCrushOrUncrush
        '
        Me.txtCrushOrUncrush.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCrushOrUncrush.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCrushOrUncrush.Location = New System.Drawing.Point(88, 24)
        Me.txtCrushOrUncrush.Name = "txtCrushOrUncrush"
        Me.txtCrushOrUncrush.ReadOnly = True
        Me.txtCrushOrUncrush.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCrushOrUncrush.Size = New System.Drawing.Size(240, 20)
        Me.txtCrushOrUncrush.TabIndex = 1
        Me.txtCrushOrUncrush.TabStop = False
        Me.txtCrushOrUncrush.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.txtCrushOrUncrush, "Description from Sample Register (read only)")
        '
        'frmTestClassify3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(747, 409)
        Me.Controls.Add(Me.lblfootnotes)
        Me.Controls.Add(Me.cboReqColto)
        Me.Controls.Add(Me.cboReqTRH14)
        Me.Controls.Add(Me.RequestedCOLTOLabel)
        Me.Controls.Add(Me.RequestedTRH14Label)
        Me.Controls.Add(Me.txtTRH14Why)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCOLTOWhy)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtUnified)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtAASHTO)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtTRH14)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCOLTO)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Controls.Add(Me.cmdCalc)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(SampleIXLabel)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.BindNav)
        Me.Name = "frmTestClassify3"
        Me.Text = "Sample Classifications"
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        CType(Me.ClassificationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
