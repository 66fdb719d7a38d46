Partial Class frmAsphaltTests
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAsphaltTests))
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdCalcBRD = New System.Windows.Forms.Button()
        Me.cmdCalcMarshall = New System.Windows.Forms.Button()
        Me.txtMassA = New System.Windows.Forms.TextBox()
        Me.AsphaltTestsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtMassB = New System.Windows.Forms.TextBox()
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox()
        Me.lblProject = New System.Windows.Forms.Label()
        Me.txtMassD = New System.Windows.Forms.TextBox()
        Me.txtMassC = New System.Windows.Forms.TextBox()
        Me.txtMassX = New System.Windows.Forms.TextBox()
        Me.txtVolY = New System.Windows.Forms.TextBox()
        Me.txtMTRD = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtpTested = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.cboTesterBRD = New System.Windows.Forms.ComboBox()
        Me.txtSampleIX = New System.Windows.Forms.TextBox()
        Me.BindNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindNavSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.tsbEditData = New System.Windows.Forms.ToolStripButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtBRD = New System.Windows.Forms.TextBox()
        Me.txtBRD1 = New System.Windows.Forms.TextBox()
        Me.txtMassSubm1 = New System.Windows.Forms.TextBox()
        Me.txtMassWet1 = New System.Windows.Forms.TextBox()
        Me.txtMassDry1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtHeight11 = New System.Windows.Forms.TextBox()
        Me.txtCorr11 = New System.Windows.Forms.TextBox()
        Me.txtSDial11 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN11 = New System.Windows.Forms.TextBox()
        Me.txtStab11 = New System.Windows.Forms.TextBox()
        Me.txtFlow11 = New System.Windows.Forms.TextBox()
        Me.txtStabS1 = New System.Windows.Forms.TextBox()
        Me.txtStabFlow1 = New System.Windows.Forms.TextBox()
        Me.txtVoids = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtStabS2 = New System.Windows.Forms.TextBox()
        Me.txtStabFlow2 = New System.Windows.Forms.TextBox()
        Me.txtFlow21 = New System.Windows.Forms.TextBox()
        Me.txtStab21 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN21 = New System.Windows.Forms.TextBox()
        Me.txtSDial21 = New System.Windows.Forms.TextBox()
        Me.txtCorr21 = New System.Windows.Forms.TextBox()
        Me.txtHeight21 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtImmIdxC5 = New System.Windows.Forms.TextBox()
        Me.txtITS = New System.Windows.Forms.TextBox()
        Me.txtLoadP = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtLength = New System.Windows.Forms.TextBox()
        Me.txtBRD2 = New System.Windows.Forms.TextBox()
        Me.txtMassSubm2 = New System.Windows.Forms.TextBox()
        Me.txtMassWet2 = New System.Windows.Forms.TextBox()
        Me.txtMassDry2 = New System.Windows.Forms.TextBox()
        Me.txtBRD3 = New System.Windows.Forms.TextBox()
        Me.txtMassSubm3 = New System.Windows.Forms.TextBox()
        Me.txtMassWet3 = New System.Windows.Forms.TextBox()
        Me.txtMassDry3 = New System.Windows.Forms.TextBox()
        Me.txtBRD4 = New System.Windows.Forms.TextBox()
        Me.txtMassSubm4 = New System.Windows.Forms.TextBox()
        Me.txtMassWet4 = New System.Windows.Forms.TextBox()
        Me.txtMassDry4 = New System.Windows.Forms.TextBox()
        Me.txtBRD5 = New System.Windows.Forms.TextBox()
        Me.txtMassSubm5 = New System.Windows.Forms.TextBox()
        Me.txtMassWet5 = New System.Windows.Forms.TextBox()
        Me.TxtMassDry5 = New System.Windows.Forms.TextBox()
        Me.txtBRD6 = New System.Windows.Forms.TextBox()
        Me.txtMassSubm6 = New System.Windows.Forms.TextBox()
        Me.txtMassWet6 = New System.Windows.Forms.TextBox()
        Me.txtMassDry6 = New System.Windows.Forms.TextBox()
        Me.AsphaltTestsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.AsphaltTestsTableAdapter()
        Me.txtFlow12 = New System.Windows.Forms.TextBox()
        Me.txtStab12 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN12 = New System.Windows.Forms.TextBox()
        Me.txtSDial12 = New System.Windows.Forms.TextBox()
        Me.txtCorr12 = New System.Windows.Forms.TextBox()
        Me.txtHeight12 = New System.Windows.Forms.TextBox()
        Me.txtFlow13 = New System.Windows.Forms.TextBox()
        Me.txtStab13 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN13 = New System.Windows.Forms.TextBox()
        Me.txtSDial13 = New System.Windows.Forms.TextBox()
        Me.txtCorr13 = New System.Windows.Forms.TextBox()
        Me.txtHeight13 = New System.Windows.Forms.TextBox()
        Me.txtFlow23 = New System.Windows.Forms.TextBox()
        Me.txtStab23 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN23 = New System.Windows.Forms.TextBox()
        Me.txtSDial23 = New System.Windows.Forms.TextBox()
        Me.txtCorr23 = New System.Windows.Forms.TextBox()
        Me.txtHeight23 = New System.Windows.Forms.TextBox()
        Me.txtFlow22 = New System.Windows.Forms.TextBox()
        Me.txtStab22 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN22 = New System.Windows.Forms.TextBox()
        Me.txtSDial22 = New System.Windows.Forms.TextBox()
        Me.txtCorr22 = New System.Windows.Forms.TextBox()
        Me.txtHeight22 = New System.Windows.Forms.TextBox()
        Me.txtFlow25 = New System.Windows.Forms.TextBox()
        Me.txtStab25 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN25 = New System.Windows.Forms.TextBox()
        Me.txtSDial25 = New System.Windows.Forms.TextBox()
        Me.txtCorr25 = New System.Windows.Forms.TextBox()
        Me.txtHeight25 = New System.Windows.Forms.TextBox()
        Me.txtFlow26 = New System.Windows.Forms.TextBox()
        Me.txtStab26 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN26 = New System.Windows.Forms.TextBox()
        Me.txtSDial26 = New System.Windows.Forms.TextBox()
        Me.txtCorr26 = New System.Windows.Forms.TextBox()
        Me.txtHeight26 = New System.Windows.Forms.TextBox()
        Me.txtFlow16 = New System.Windows.Forms.TextBox()
        Me.txtStab16 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN16 = New System.Windows.Forms.TextBox()
        Me.txtSDial16 = New System.Windows.Forms.TextBox()
        Me.txtCorr16 = New System.Windows.Forms.TextBox()
        Me.txtHeight16 = New System.Windows.Forms.TextBox()
        Me.txtFlow15 = New System.Windows.Forms.TextBox()
        Me.txtStab15 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN15 = New System.Windows.Forms.TextBox()
        Me.txtSDial15 = New System.Windows.Forms.TextBox()
        Me.txtCorr15 = New System.Windows.Forms.TextBox()
        Me.txtHeight15 = New System.Windows.Forms.TextBox()
        Me.txtFlow24 = New System.Windows.Forms.TextBox()
        Me.txtStab24 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN24 = New System.Windows.Forms.TextBox()
        Me.txtSDial24 = New System.Windows.Forms.TextBox()
        Me.txtCorr24 = New System.Windows.Forms.TextBox()
        Me.txtHeight24 = New System.Windows.Forms.TextBox()
        Me.txtFlow14 = New System.Windows.Forms.TextBox()
        Me.txtStab14 = New System.Windows.Forms.TextBox()
        Me.txtLoadKN14 = New System.Windows.Forms.TextBox()
        Me.txtSDial14 = New System.Windows.Forms.TextBox()
        Me.txtCorr14 = New System.Windows.Forms.TextBox()
        Me.txtHeight14 = New System.Windows.Forms.TextBox()
        Me.chkGroup11 = New System.Windows.Forms.CheckBox()
        Me.chkGroup12 = New System.Windows.Forms.CheckBox()
        Me.chkGroup13 = New System.Windows.Forms.CheckBox()
        Me.chkGroup16 = New System.Windows.Forms.CheckBox()
        Me.chkGroup15 = New System.Windows.Forms.CheckBox()
        Me.chkGroup14 = New System.Windows.Forms.CheckBox()
        Me.chkGroup26 = New System.Windows.Forms.CheckBox()
        Me.chkGroup25 = New System.Windows.Forms.CheckBox()
        Me.chkGroup24 = New System.Windows.Forms.CheckBox()
        Me.chkGroup23 = New System.Windows.Forms.CheckBox()
        Me.chkGroup22 = New System.Windows.Forms.CheckBox()
        Me.chkGroup21 = New System.Windows.Forms.CheckBox()
        Me.cboTesterRice = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtDiam = New System.Windows.Forms.TextBox()
        Me.cboTesterITS = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtSerialScale = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtSerialHammer = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtSerialVernier = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtSerialMould1 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtSerialPress = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtSerialMould2 = New System.Windows.Forms.TextBox()
        Me.txtSerialMould3 = New System.Windows.Forms.TextBox()
        Me.txtSerialMould6 = New System.Windows.Forms.TextBox()
        Me.txtSerialMould5 = New System.Windows.Forms.TextBox()
        Me.txtSerialMould4 = New System.Windows.Forms.TextBox()
        Me.txtSerialBath60 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtSerialITS = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtSerialMarshall = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtSerialBath25 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txtGroup6 = New System.Windows.Forms.TextBox()
        Me.txtGroup5 = New System.Windows.Forms.TextBox()
        Me.txtGroup4 = New System.Windows.Forms.TextBox()
        Me.txtGroup3 = New System.Windows.Forms.TextBox()
        Me.txtGroup2 = New System.Windows.Forms.TextBox()
        Me.txtGroup1 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Dim SampleIXLabel As System.Windows.Forms.Label
        SampleIXLabel = New System.Windows.Forms.Label()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsphaltTestsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        Me.SuspendLayout()
        '
        'SampleIXLabel
        '
        SampleIXLabel.AutoSize = True
        SampleIXLabel.Location = New System.Drawing.Point(560, 4)
        SampleIXLabel.Name = "SampleIXLabel"
        SampleIXLabel.Size = New System.Drawing.Size(58, 13)
        SampleIXLabel.TabIndex = 3
        SampleIXLabel.Text = "Sample IX:"
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(712, 544)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 211
        Me.cmdCancel.Text = "&Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Exit without saving")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(632, 544)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 210
        Me.cmdOK.Text = "&OK"
        Me.ToolTip1.SetToolTip(Me.cmdOK, "Save and close Cubes Receiving ")
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCalcBRD
        '
        Me.cmdCalcBRD.Location = New System.Drawing.Point(424, 164)
        Me.cmdCalcBRD.Name = "cmdCalcBRD"
        Me.cmdCalcBRD.Size = New System.Drawing.Size(72, 27)
        Me.cmdCalcBRD.TabIndex = 49
        Me.cmdCalcBRD.Text = "Calcu&late"
        Me.ToolTip1.SetToolTip(Me.cmdCalcBRD, "Recalculate Results")
        Me.cmdCalcBRD.UseVisualStyleBackColor = True
        '
        'cmdCalcMarshall
        '
        Me.cmdCalcMarshall.Location = New System.Drawing.Point(424, 544)
        Me.cmdCalcMarshall.Name = "cmdCalcMarshall"
        Me.cmdCalcMarshall.Size = New System.Drawing.Size(72, 27)
        Me.cmdCalcMarshall.TabIndex = 164
        Me.cmdCalcMarshall.Text = "Calcula&te"
        Me.ToolTip1.SetToolTip(Me.cmdCalcMarshall, "Recalculate Results")
        Me.cmdCalcMarshall.UseVisualStyleBackColor = True
        '
        'txtMassA
        '
        Me.txtMassA.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassA", True))
        Me.txtMassA.Location = New System.Drawing.Point(728, 88)
        Me.txtMassA.Name = "txtMassA"
        Me.txtMassA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassA.Size = New System.Drawing.Size(56, 20)
        Me.txtMassA.TabIndex = 170
        Me.txtMassA.Tag = "Edit"
        Me.txtMassA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AsphaltTestsBindingSource
        '
        Me.AsphaltTestsBindingSource.DataMember = "AsphaltTests"
        Me.AsphaltTestsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'txtMassB
        '
        Me.txtMassB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassB", True))
        Me.txtMassB.Location = New System.Drawing.Point(728, 108)
        Me.txtMassB.Name = "txtMassB"
        Me.txtMassB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassB.Size = New System.Drawing.Size(56, 20)
        Me.txtMassB.TabIndex = 172
        Me.txtMassB.Tag = "Edit"
        Me.txtMassB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboSampleGoTo
        '
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(464, 0)
        Me.cboSampleGoTo.MaxDropDownItems = 20
        Me.cboSampleGoTo.MaxLength = 50
        Me.cboSampleGoTo.Name = "cboSampleGoTo"
        Me.cboSampleGoTo.Size = New System.Drawing.Size(88, 21)
        Me.cboSampleGoTo.TabIndex = 2
        Me.cboSampleGoTo.ValueMember = "SampleIX"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblProject.Location = New System.Drawing.Point(368, 4)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(94, 13)
        Me.lblProject.TabIndex = 1
        Me.lblProject.Text = "Go to Sample No.:"
        '
        'txtMassD
        '
        Me.txtMassD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassD", True))
        Me.txtMassD.Location = New System.Drawing.Point(728, 148)
        Me.txtMassD.Name = "txtMassD"
        Me.txtMassD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassD.Size = New System.Drawing.Size(56, 20)
        Me.txtMassD.TabIndex = 176
        Me.txtMassD.Tag = "Edit"
        Me.txtMassD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassC
        '
        Me.txtMassC.AcceptsReturn = True
        Me.txtMassC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassC", True))
        Me.txtMassC.Location = New System.Drawing.Point(728, 128)
        Me.txtMassC.Name = "txtMassC"
        Me.txtMassC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassC.Size = New System.Drawing.Size(56, 20)
        Me.txtMassC.TabIndex = 174
        Me.txtMassC.Tag = "Edit"
        Me.txtMassC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassX
        '
        Me.txtMassX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMassX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassX", True))
        Me.txtMassX.ForeColor = System.Drawing.Color.Black
        Me.txtMassX.Location = New System.Drawing.Point(728, 168)
        Me.txtMassX.Name = "txtMassX"
        Me.txtMassX.ReadOnly = True
        Me.txtMassX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassX.Size = New System.Drawing.Size(56, 20)
        Me.txtMassX.TabIndex = 178
        Me.txtMassX.TabStop = False
        Me.txtMassX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVolY
        '
        Me.txtVolY.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtVolY.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "VolY", True))
        Me.txtVolY.ForeColor = System.Drawing.Color.Black
        Me.txtVolY.Location = New System.Drawing.Point(728, 188)
        Me.txtVolY.Name = "txtVolY"
        Me.txtVolY.ReadOnly = True
        Me.txtVolY.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVolY.Size = New System.Drawing.Size(56, 20)
        Me.txtVolY.TabIndex = 180
        Me.txtVolY.TabStop = False
        Me.txtVolY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMTRD
        '
        Me.txtMTRD.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtMTRD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MTRD", True))
        Me.txtMTRD.ForeColor = System.Drawing.Color.Black
        Me.txtMTRD.Location = New System.Drawing.Point(728, 208)
        Me.txtMTRD.Name = "txtMTRD"
        Me.txtMTRD.ReadOnly = True
        Me.txtMTRD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMTRD.Size = New System.Drawing.Size(56, 20)
        Me.txtMTRD.TabIndex = 182
        Me.txtMTRD.TabStop = False
        Me.txtMTRD.Tag = "Edit"
        Me.txtMTRD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(208, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Tag = ""
        Me.Label18.Text = "Tester:"
        '
        'dtpTested
        '
        Me.dtpTested.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpTested.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpTested.CustomFormat = "dd MMM yyyy"
        Me.dtpTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AsphaltTestsBindingSource, "TestDate", True))
        Me.dtpTested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTested.Location = New System.Drawing.Point(400, 28)
        Me.dtpTested.Name = "dtpTested"
        Me.dtpTested.Size = New System.Drawing.Size(96, 20)
        Me.dtpTested.TabIndex = 9
        Me.dtpTested.Tag = "Edit"
        Me.dtpTested.Value = New Date(2009, 3, 5, 0, 0, 0, 0)
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(344, 32)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(58, 13)
        Me.lblDate.TabIndex = 8
        Me.lblDate.Tag = ""
        Me.lblDate.Text = "Tested on:"
        '
        'cboTesterBRD
        '
        Me.cboTesterBRD.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTesterBRD.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTesterBRD.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTesterBRD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "TesterBRD", True))
        Me.cboTesterBRD.DisplayMember = "Project"
        Me.cboTesterBRD.FormattingEnabled = True
        Me.cboTesterBRD.Location = New System.Drawing.Point(248, 28)
        Me.cboTesterBRD.MaxDropDownItems = 20
        Me.cboTesterBRD.MaxLength = 50
        Me.cboTesterBRD.Name = "cboTesterBRD"
        Me.cboTesterBRD.Size = New System.Drawing.Size(88, 21)
        Me.cboTesterBRD.TabIndex = 7
        Me.cboTesterBRD.Tag = "Edit"
        Me.cboTesterBRD.ValueMember = "ProjectNo"
        '
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SampleIX", True))
        Me.txtSampleIX.ForeColor = System.Drawing.Color.Black
        Me.txtSampleIX.Location = New System.Drawing.Point(624, 0)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.Size = New System.Drawing.Size(64, 20)
        Me.txtSampleIX.TabIndex = 4
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindNav.BindingSource = Me.AsphaltTestsBindingSource
        Me.BindNav.CountItem = Me.BindingNavigatorCountItem
        Me.BindNav.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindNav.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindNavSaveItem, Me.tsbEditData})
        Me.BindNav.Location = New System.Drawing.Point(0, 0)
        Me.BindNav.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindNav.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindNav.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindNav.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindNav.Name = "BindNav"
        Me.BindNav.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindNav.Size = New System.Drawing.Size(793, 25)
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
        'tsbEditData
        '
        Me.tsbEditData.Image = Global.Labbie.My.Resources.Resources.Keys
        Me.tsbEditData.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEditData.Name = "tsbEditData"
        Me.tsbEditData.Size = New System.Drawing.Size(71, 22)
        Me.tsbEditData.Text = "Edit Data"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 73)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(131, 13)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "Dry mass of briquette in air"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(167, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Bulk Relative Density (BRD)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(552, 212)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 13)
        Me.Label12.TabIndex = 181
        Me.Label12.Text = "MTRD"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(552, 192)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(129, 13)
        Me.Label9.TabIndex = 179
        Me.Label9.Text = "Volume sample (-air voids)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(552, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 13)
        Me.Label10.TabIndex = 177
        Me.Label10.Text = "Mass sample in air"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(552, 152)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(124, 13)
        Me.Label7.TabIndex = 175
        Me.Label7.Text = "Mass flask + water alone"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(552, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(163, 13)
        Me.Label8.TabIndex = 173
        Me.Label8.Text = "Mass flask + sample + water (-air)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(552, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 171
        Me.Label3.Text = "Mask flask + sample"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(552, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 169
        Me.Label2.Text = "Mass flask"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(552, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(223, 13)
        Me.Label4.TabIndex = 165
        Me.Label4.Text = "Maximum Theoretical Relative Density"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "BRD: Average of six samples"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 13)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Bulk Relative Density per sample"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 115)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 13)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "Mass of briquette in water"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 94)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(170, 13)
        Me.Label15.TabIndex = 24
        Me.Label15.Text = "Mass of surface–dry briquette in air"
        '
        'txtBRD
        '
        Me.txtBRD.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBRD.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "BRD", True))
        Me.txtBRD.ForeColor = System.Drawing.Color.Black
        Me.txtBRD.Location = New System.Drawing.Point(208, 152)
        Me.txtBRD.Name = "txtBRD"
        Me.txtBRD.ReadOnly = True
        Me.txtBRD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBRD.Size = New System.Drawing.Size(48, 20)
        Me.txtBRD.TabIndex = 46
        Me.txtBRD.TabStop = False
        Me.txtBRD.Tag = "Edit"
        Me.txtBRD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBRD1
        '
        Me.txtBRD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBRD1.ForeColor = System.Drawing.Color.Black
        Me.txtBRD1.Location = New System.Drawing.Point(208, 132)
        Me.txtBRD1.Name = "txtBRD1"
        Me.txtBRD1.ReadOnly = True
        Me.txtBRD1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBRD1.Size = New System.Drawing.Size(48, 20)
        Me.txtBRD1.TabIndex = 39
        Me.txtBRD1.TabStop = False
        Me.txtBRD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassSubm1
        '
        Me.txtMassSubm1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassSubm1", True))
        Me.txtMassSubm1.Location = New System.Drawing.Point(208, 112)
        Me.txtMassSubm1.Name = "txtMassSubm1"
        Me.txtMassSubm1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassSubm1.Size = New System.Drawing.Size(48, 20)
        Me.txtMassSubm1.TabIndex = 32
        Me.txtMassSubm1.Tag = "Edit"
        Me.txtMassSubm1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassWet1
        '
        Me.txtMassWet1.AcceptsReturn = True
        Me.txtMassWet1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassWet1", True))
        Me.txtMassWet1.Location = New System.Drawing.Point(208, 92)
        Me.txtMassWet1.Name = "txtMassWet1"
        Me.txtMassWet1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassWet1.Size = New System.Drawing.Size(48, 20)
        Me.txtMassWet1.TabIndex = 25
        Me.txtMassWet1.Tag = "Edit"
        Me.txtMassWet1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassDry1
        '
        Me.txtMassDry1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassDry1", True))
        Me.txtMassDry1.Location = New System.Drawing.Point(208, 72)
        Me.txtMassDry1.Name = "txtMassDry1"
        Me.txtMassDry1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassDry1.Size = New System.Drawing.Size(48, 20)
        Me.txtMassDry1.TabIndex = 18
        Me.txtMassDry1.Tag = "Edit"
        Me.txtMassDry1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 200)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(197, 13)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "Marshall Stability && Flow, Group 1"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 368)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(179, 13)
        Me.Label17.TabIndex = 107
        Me.Label17.Text = "Average Marshall stability of Group 1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 326)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 92
        Me.Label19.Text = "Flow (mm)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 305)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(90, 13)
        Me.Label20.TabIndex = 85
        Me.Label20.Text = "Corrected stability"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 284)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 13)
        Me.Label21.TabIndex = 78
        Me.Label21.Text = "True load (kN)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 263)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 13)
        Me.Label22.TabIndex = 71
        Me.Label22.Text = "Stability dial reading"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 242)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(190, 13)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "Correction factor [looked up from table]"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 221)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(119, 13)
        Me.Label24.TabIndex = 57
        Me.Label24.Text = "Height of briquette (mm)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 347)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(189, 13)
        Me.Label25.TabIndex = 99
        Me.Label25.Text = "Stab/Flow Ratio = Ave Stab/Ave Flow"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 178)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 13)
        Me.Label26.TabIndex = 47
        Me.Label26.Text = "% Voids"
        '
        'txtHeight11
        '
        Me.txtHeight11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height1", True))
        Me.txtHeight11.Location = New System.Drawing.Point(208, 216)
        Me.txtHeight11.Name = "txtHeight11"
        Me.txtHeight11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight11.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight11.TabIndex = 58
        Me.txtHeight11.Tag = "Edit"
        Me.txtHeight11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight11.Visible = False
        '
        'txtCorr11
        '
        Me.txtCorr11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr1", True))
        Me.txtCorr11.Enabled = False
        Me.txtCorr11.ForeColor = System.Drawing.Color.Black
        Me.txtCorr11.Location = New System.Drawing.Point(208, 237)
        Me.txtCorr11.Name = "txtCorr11"
        Me.txtCorr11.ReadOnly = True
        Me.txtCorr11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr11.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr11.TabIndex = 65
        Me.txtCorr11.TabStop = False
        Me.txtCorr11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr11.Visible = False
        '
        'txtSDial11
        '
        Me.txtSDial11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial1", True))
        Me.txtSDial11.Location = New System.Drawing.Point(208, 258)
        Me.txtSDial11.Name = "txtSDial11"
        Me.txtSDial11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial11.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial11.TabIndex = 72
        Me.txtSDial11.Tag = "Edit"
        Me.txtSDial11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial11.Visible = False
        '
        'txtLoadKN11
        '
        Me.txtLoadKN11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN1", True))
        Me.txtLoadKN11.Location = New System.Drawing.Point(208, 279)
        Me.txtLoadKN11.Name = "txtLoadKN11"
        Me.txtLoadKN11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN11.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN11.TabIndex = 79
        Me.txtLoadKN11.Tag = "Edit"
        Me.txtLoadKN11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN11.Visible = False
        '
        'txtStab11
        '
        Me.txtStab11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab11.Enabled = False
        Me.txtStab11.ForeColor = System.Drawing.Color.Black
        Me.txtStab11.Location = New System.Drawing.Point(208, 300)
        Me.txtStab11.Name = "txtStab11"
        Me.txtStab11.ReadOnly = True
        Me.txtStab11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab11.Size = New System.Drawing.Size(48, 20)
        Me.txtStab11.TabIndex = 86
        Me.txtStab11.TabStop = False
        Me.txtStab11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab11.Visible = False
        '
        'txtFlow11
        '
        Me.txtFlow11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow1", True))
        Me.txtFlow11.Location = New System.Drawing.Point(208, 321)
        Me.txtFlow11.Name = "txtFlow11"
        Me.txtFlow11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow11.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow11.TabIndex = 93
        Me.txtFlow11.Tag = "Edit"
        Me.txtFlow11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow11.Visible = False
        '
        'txtStabS1
        '
        Me.txtStabS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStabS1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "StabS1", True))
        Me.txtStabS1.ForeColor = System.Drawing.Color.Black
        Me.txtStabS1.Location = New System.Drawing.Point(208, 363)
        Me.txtStabS1.Name = "txtStabS1"
        Me.txtStabS1.ReadOnly = True
        Me.txtStabS1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStabS1.Size = New System.Drawing.Size(48, 20)
        Me.txtStabS1.TabIndex = 108
        Me.txtStabS1.TabStop = False
        Me.txtStabS1.Tag = "Edit"
        Me.txtStabS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStabFlow1
        '
        Me.txtStabFlow1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStabFlow1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "StabFlow1", True))
        Me.txtStabFlow1.ForeColor = System.Drawing.Color.Black
        Me.txtStabFlow1.Location = New System.Drawing.Point(208, 342)
        Me.txtStabFlow1.Name = "txtStabFlow1"
        Me.txtStabFlow1.ReadOnly = True
        Me.txtStabFlow1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStabFlow1.Size = New System.Drawing.Size(48, 20)
        Me.txtStabFlow1.TabIndex = 100
        Me.txtStabFlow1.TabStop = False
        Me.txtStabFlow1.Tag = "Edit"
        Me.txtStabFlow1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVoids
        '
        Me.txtVoids.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtVoids.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Voids", True))
        Me.txtVoids.ForeColor = System.Drawing.Color.Black
        Me.txtVoids.Location = New System.Drawing.Point(208, 172)
        Me.txtVoids.Name = "txtVoids"
        Me.txtVoids.ReadOnly = True
        Me.txtVoids.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtVoids.Size = New System.Drawing.Size(48, 20)
        Me.txtVoids.TabIndex = 48
        Me.txtVoids.TabStop = False
        Me.txtVoids.Tag = "Edit"
        Me.txtVoids.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 531)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(189, 13)
        Me.Label27.TabIndex = 158
        Me.Label27.Text = "Stab/Flow Ratio = Ave Stab/Ave Flow"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 392)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(197, 13)
        Me.Label28.TabIndex = 109
        Me.Label28.Text = "Marshall Stability && Flow, Group 2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 551)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(179, 13)
        Me.Label29.TabIndex = 160
        Me.Label29.Text = "Average Marshall stability of Group 2"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 511)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(54, 13)
        Me.Label30.TabIndex = 151
        Me.Label30.Text = "Flow (mm)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 491)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(90, 13)
        Me.Label31.TabIndex = 144
        Me.Label31.Text = "Corrected stability"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 471)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(75, 13)
        Me.Label32.TabIndex = 137
        Me.Label32.Text = "True load (kN)"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(8, 451)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 13)
        Me.Label33.TabIndex = 130
        Me.Label33.Text = "Stability dial reading"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(8, 431)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(190, 13)
        Me.Label34.TabIndex = 123
        Me.Label34.Text = "Correction factor [looked up from table]"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(8, 411)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(119, 13)
        Me.Label35.TabIndex = 116
        Me.Label35.Text = "Height of briquette (mm)"
        '
        'txtStabS2
        '
        Me.txtStabS2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStabS2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "StabS2", True))
        Me.txtStabS2.ForeColor = System.Drawing.Color.Black
        Me.txtStabS2.Location = New System.Drawing.Point(208, 548)
        Me.txtStabS2.Name = "txtStabS2"
        Me.txtStabS2.ReadOnly = True
        Me.txtStabS2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStabS2.Size = New System.Drawing.Size(48, 20)
        Me.txtStabS2.TabIndex = 161
        Me.txtStabS2.TabStop = False
        Me.txtStabS2.Tag = "Edit"
        Me.txtStabS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStabFlow2
        '
        Me.txtStabFlow2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStabFlow2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "StabFlow2", True))
        Me.txtStabFlow2.ForeColor = System.Drawing.Color.Black
        Me.txtStabFlow2.Location = New System.Drawing.Point(208, 528)
        Me.txtStabFlow2.Name = "txtStabFlow2"
        Me.txtStabFlow2.ReadOnly = True
        Me.txtStabFlow2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStabFlow2.Size = New System.Drawing.Size(48, 20)
        Me.txtStabFlow2.TabIndex = 159
        Me.txtStabFlow2.TabStop = False
        Me.txtStabFlow2.Tag = "Edit"
        Me.txtStabFlow2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFlow21
        '
        Me.txtFlow21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow1", True))
        Me.txtFlow21.Location = New System.Drawing.Point(208, 508)
        Me.txtFlow21.Name = "txtFlow21"
        Me.txtFlow21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow21.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow21.TabIndex = 152
        Me.txtFlow21.Tag = "Edit"
        Me.txtFlow21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow21.Visible = False
        '
        'txtStab21
        '
        Me.txtStab21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab21.Enabled = False
        Me.txtStab21.ForeColor = System.Drawing.Color.Black
        Me.txtStab21.Location = New System.Drawing.Point(208, 488)
        Me.txtStab21.Name = "txtStab21"
        Me.txtStab21.ReadOnly = True
        Me.txtStab21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab21.Size = New System.Drawing.Size(48, 20)
        Me.txtStab21.TabIndex = 145
        Me.txtStab21.TabStop = False
        Me.txtStab21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab21.Visible = False
        '
        'txtLoadKN21
        '
        Me.txtLoadKN21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN1", True))
        Me.txtLoadKN21.Location = New System.Drawing.Point(208, 468)
        Me.txtLoadKN21.Name = "txtLoadKN21"
        Me.txtLoadKN21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN21.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN21.TabIndex = 138
        Me.txtLoadKN21.Tag = "Edit"
        Me.txtLoadKN21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN21.Visible = False
        '
        'txtSDial21
        '
        Me.txtSDial21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial1", True))
        Me.txtSDial21.Location = New System.Drawing.Point(208, 448)
        Me.txtSDial21.Name = "txtSDial21"
        Me.txtSDial21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial21.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial21.TabIndex = 131
        Me.txtSDial21.Tag = "Edit"
        Me.txtSDial21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial21.Visible = False
        '
        'txtCorr21
        '
        Me.txtCorr21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr1", True))
        Me.txtCorr21.Enabled = False
        Me.txtCorr21.ForeColor = System.Drawing.Color.Black
        Me.txtCorr21.Location = New System.Drawing.Point(208, 428)
        Me.txtCorr21.Name = "txtCorr21"
        Me.txtCorr21.ReadOnly = True
        Me.txtCorr21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr21.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr21.TabIndex = 124
        Me.txtCorr21.TabStop = False
        Me.txtCorr21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr21.Visible = False
        '
        'txtHeight21
        '
        Me.txtHeight21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height1", True))
        Me.txtHeight21.Location = New System.Drawing.Point(208, 408)
        Me.txtHeight21.Name = "txtHeight21"
        Me.txtHeight21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight21.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight21.TabIndex = 117
        Me.txtHeight21.Tag = "Edit"
        Me.txtHeight21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight21.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(280, 551)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 13)
        Me.Label36.TabIndex = 162
        Me.Label36.Text = "Immersion Index"
        '
        'txtImmIdxC5
        '
        Me.txtImmIdxC5.AcceptsReturn = True
        Me.txtImmIdxC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtImmIdxC5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "ImmIdxC5", True))
        Me.txtImmIdxC5.ForeColor = System.Drawing.Color.Black
        Me.txtImmIdxC5.Location = New System.Drawing.Point(368, 548)
        Me.txtImmIdxC5.Name = "txtImmIdxC5"
        Me.txtImmIdxC5.ReadOnly = True
        Me.txtImmIdxC5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtImmIdxC5.Size = New System.Drawing.Size(48, 20)
        Me.txtImmIdxC5.TabIndex = 163
        Me.txtImmIdxC5.TabStop = False
        Me.txtImmIdxC5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtITS
        '
        Me.txtITS.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtITS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "ITS", True))
        Me.txtITS.ForeColor = System.Drawing.Color.Black
        Me.txtITS.Location = New System.Drawing.Point(728, 340)
        Me.txtITS.Name = "txtITS"
        Me.txtITS.ReadOnly = True
        Me.txtITS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtITS.Size = New System.Drawing.Size(56, 20)
        Me.txtITS.TabIndex = 193
        Me.txtITS.TabStop = False
        Me.txtITS.Tag = "Edit"
        Me.txtITS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLoadP
        '
        Me.txtLoadP.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadP", True))
        Me.txtLoadP.Location = New System.Drawing.Point(728, 280)
        Me.txtLoadP.Name = "txtLoadP"
        Me.txtLoadP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadP.Size = New System.Drawing.Size(56, 20)
        Me.txtLoadP.TabIndex = 187
        Me.txtLoadP.Tag = "Edit"
        Me.txtLoadP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(552, 240)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(179, 13)
        Me.Label37.TabIndex = 183
        Me.Label37.Text = "Indirect Tensile Strength (ITS)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(552, 344)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(129, 13)
        Me.Label38.TabIndex = 192
        Me.Label38.Text = "ITS = T = 2 * P / (π * l * d)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(552, 323)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(66, 13)
        Me.Label39.TabIndex = 190
        Me.Label39.Text = "Diameter (m)"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(552, 302)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(106, 13)
        Me.Label40.TabIndex = 188
        Me.Label40.Text = "Length measured (m)"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(552, 281)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(172, 13)
        Me.Label41.TabIndex = 186
        Me.Label41.Text = "True Load from Marshall press (kN)"
        '
        'txtLength
        '
        Me.txtLength.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Length", True))
        Me.txtLength.Location = New System.Drawing.Point(728, 300)
        Me.txtLength.Name = "txtLength"
        Me.txtLength.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLength.Size = New System.Drawing.Size(56, 20)
        Me.txtLength.TabIndex = 189
        Me.txtLength.Tag = "Edit"
        Me.txtLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBRD2
        '
        Me.txtBRD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBRD2.ForeColor = System.Drawing.Color.Black
        Me.txtBRD2.Location = New System.Drawing.Point(256, 132)
        Me.txtBRD2.Name = "txtBRD2"
        Me.txtBRD2.ReadOnly = True
        Me.txtBRD2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBRD2.Size = New System.Drawing.Size(48, 20)
        Me.txtBRD2.TabIndex = 40
        Me.txtBRD2.TabStop = False
        Me.txtBRD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassSubm2
        '
        Me.txtMassSubm2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassSubm2", True))
        Me.txtMassSubm2.Location = New System.Drawing.Point(256, 112)
        Me.txtMassSubm2.Name = "txtMassSubm2"
        Me.txtMassSubm2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassSubm2.Size = New System.Drawing.Size(48, 20)
        Me.txtMassSubm2.TabIndex = 33
        Me.txtMassSubm2.Tag = "Edit"
        Me.txtMassSubm2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassWet2
        '
        Me.txtMassWet2.AcceptsReturn = True
        Me.txtMassWet2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassWet2", True))
        Me.txtMassWet2.Location = New System.Drawing.Point(256, 92)
        Me.txtMassWet2.Name = "txtMassWet2"
        Me.txtMassWet2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassWet2.Size = New System.Drawing.Size(48, 20)
        Me.txtMassWet2.TabIndex = 26
        Me.txtMassWet2.Tag = "Edit"
        Me.txtMassWet2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassDry2
        '
        Me.txtMassDry2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassDry2", True))
        Me.txtMassDry2.Location = New System.Drawing.Point(256, 72)
        Me.txtMassDry2.Name = "txtMassDry2"
        Me.txtMassDry2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassDry2.Size = New System.Drawing.Size(48, 20)
        Me.txtMassDry2.TabIndex = 19
        Me.txtMassDry2.Tag = "Edit"
        Me.txtMassDry2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBRD3
        '
        Me.txtBRD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBRD3.ForeColor = System.Drawing.Color.Black
        Me.txtBRD3.Location = New System.Drawing.Point(304, 132)
        Me.txtBRD3.Name = "txtBRD3"
        Me.txtBRD3.ReadOnly = True
        Me.txtBRD3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBRD3.Size = New System.Drawing.Size(48, 20)
        Me.txtBRD3.TabIndex = 41
        Me.txtBRD3.TabStop = False
        Me.txtBRD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassSubm3
        '
        Me.txtMassSubm3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassSubm3", True))
        Me.txtMassSubm3.Location = New System.Drawing.Point(304, 112)
        Me.txtMassSubm3.Name = "txtMassSubm3"
        Me.txtMassSubm3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassSubm3.Size = New System.Drawing.Size(48, 20)
        Me.txtMassSubm3.TabIndex = 34
        Me.txtMassSubm3.Tag = "Edit"
        Me.txtMassSubm3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassWet3
        '
        Me.txtMassWet3.AcceptsReturn = True
        Me.txtMassWet3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassWet3", True))
        Me.txtMassWet3.Location = New System.Drawing.Point(304, 92)
        Me.txtMassWet3.Name = "txtMassWet3"
        Me.txtMassWet3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassWet3.Size = New System.Drawing.Size(48, 20)
        Me.txtMassWet3.TabIndex = 27
        Me.txtMassWet3.Tag = "Edit"
        Me.txtMassWet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassDry3
        '
        Me.txtMassDry3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassDry3", True))
        Me.txtMassDry3.Location = New System.Drawing.Point(304, 72)
        Me.txtMassDry3.Name = "txtMassDry3"
        Me.txtMassDry3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassDry3.Size = New System.Drawing.Size(48, 20)
        Me.txtMassDry3.TabIndex = 20
        Me.txtMassDry3.Tag = "Edit"
        Me.txtMassDry3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBRD4
        '
        Me.txtBRD4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBRD4.ForeColor = System.Drawing.Color.Black
        Me.txtBRD4.Location = New System.Drawing.Point(352, 132)
        Me.txtBRD4.Name = "txtBRD4"
        Me.txtBRD4.ReadOnly = True
        Me.txtBRD4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBRD4.Size = New System.Drawing.Size(48, 20)
        Me.txtBRD4.TabIndex = 42
        Me.txtBRD4.TabStop = False
        Me.txtBRD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassSubm4
        '
        Me.txtMassSubm4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassSubm4", True))
        Me.txtMassSubm4.Location = New System.Drawing.Point(352, 112)
        Me.txtMassSubm4.Name = "txtMassSubm4"
        Me.txtMassSubm4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassSubm4.Size = New System.Drawing.Size(48, 20)
        Me.txtMassSubm4.TabIndex = 35
        Me.txtMassSubm4.Tag = "Edit"
        Me.txtMassSubm4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassWet4
        '
        Me.txtMassWet4.AcceptsReturn = True
        Me.txtMassWet4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassWet4", True))
        Me.txtMassWet4.Location = New System.Drawing.Point(352, 92)
        Me.txtMassWet4.Name = "txtMassWet4"
        Me.txtMassWet4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassWet4.Size = New System.Drawing.Size(48, 20)
        Me.txtMassWet4.TabIndex = 28
        Me.txtMassWet4.Tag = "Edit"
        Me.txtMassWet4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassDry4
        '
        Me.txtMassDry4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassDry4", True))
        Me.txtMassDry4.Location = New System.Drawing.Point(352, 72)
        Me.txtMassDry4.Name = "txtMassDry4"
        Me.txtMassDry4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassDry4.Size = New System.Drawing.Size(48, 20)
        Me.txtMassDry4.TabIndex = 21
        Me.txtMassDry4.Tag = "Edit"
        Me.txtMassDry4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBRD5
        '
        Me.txtBRD5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBRD5.ForeColor = System.Drawing.Color.Black
        Me.txtBRD5.Location = New System.Drawing.Point(400, 132)
        Me.txtBRD5.Name = "txtBRD5"
        Me.txtBRD5.ReadOnly = True
        Me.txtBRD5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBRD5.Size = New System.Drawing.Size(48, 20)
        Me.txtBRD5.TabIndex = 43
        Me.txtBRD5.TabStop = False
        Me.txtBRD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassSubm5
        '
        Me.txtMassSubm5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassSubm5", True))
        Me.txtMassSubm5.Location = New System.Drawing.Point(400, 112)
        Me.txtMassSubm5.Name = "txtMassSubm5"
        Me.txtMassSubm5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassSubm5.Size = New System.Drawing.Size(48, 20)
        Me.txtMassSubm5.TabIndex = 36
        Me.txtMassSubm5.Tag = "Edit"
        Me.txtMassSubm5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassWet5
        '
        Me.txtMassWet5.AcceptsReturn = True
        Me.txtMassWet5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassWet5", True))
        Me.txtMassWet5.Location = New System.Drawing.Point(400, 92)
        Me.txtMassWet5.Name = "txtMassWet5"
        Me.txtMassWet5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassWet5.Size = New System.Drawing.Size(48, 20)
        Me.txtMassWet5.TabIndex = 29
        Me.txtMassWet5.Tag = "Edit"
        Me.txtMassWet5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtMassDry5
        '
        Me.TxtMassDry5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassDry5", True))
        Me.TxtMassDry5.Location = New System.Drawing.Point(400, 72)
        Me.TxtMassDry5.Name = "TxtMassDry5"
        Me.TxtMassDry5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtMassDry5.Size = New System.Drawing.Size(48, 20)
        Me.TxtMassDry5.TabIndex = 22
        Me.TxtMassDry5.Tag = "Edit"
        Me.TxtMassDry5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBRD6
        '
        Me.txtBRD6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtBRD6.ForeColor = System.Drawing.Color.Black
        Me.txtBRD6.Location = New System.Drawing.Point(448, 132)
        Me.txtBRD6.Name = "txtBRD6"
        Me.txtBRD6.ReadOnly = True
        Me.txtBRD6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtBRD6.Size = New System.Drawing.Size(48, 20)
        Me.txtBRD6.TabIndex = 44
        Me.txtBRD6.TabStop = False
        Me.txtBRD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassSubm6
        '
        Me.txtMassSubm6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassSubm6", True))
        Me.txtMassSubm6.Location = New System.Drawing.Point(448, 112)
        Me.txtMassSubm6.Name = "txtMassSubm6"
        Me.txtMassSubm6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassSubm6.Size = New System.Drawing.Size(48, 20)
        Me.txtMassSubm6.TabIndex = 37
        Me.txtMassSubm6.Tag = "Edit"
        Me.txtMassSubm6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassWet6
        '
        Me.txtMassWet6.AcceptsReturn = True
        Me.txtMassWet6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassWet6", True))
        Me.txtMassWet6.Location = New System.Drawing.Point(448, 92)
        Me.txtMassWet6.Name = "txtMassWet6"
        Me.txtMassWet6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassWet6.Size = New System.Drawing.Size(48, 20)
        Me.txtMassWet6.TabIndex = 30
        Me.txtMassWet6.Tag = "Edit"
        Me.txtMassWet6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMassDry6
        '
        Me.txtMassDry6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "MassDry6", True))
        Me.txtMassDry6.Location = New System.Drawing.Point(448, 72)
        Me.txtMassDry6.Name = "txtMassDry6"
        Me.txtMassDry6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMassDry6.Size = New System.Drawing.Size(48, 20)
        Me.txtMassDry6.TabIndex = 23
        Me.txtMassDry6.Tag = "Edit"
        Me.txtMassDry6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AsphaltTestsTableAdapter
        '
        Me.AsphaltTestsTableAdapter.ClearBeforeFill = True
        '
        'txtFlow12
        '
        Me.txtFlow12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow2", True))
        Me.txtFlow12.Location = New System.Drawing.Point(256, 321)
        Me.txtFlow12.Name = "txtFlow12"
        Me.txtFlow12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow12.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow12.TabIndex = 94
        Me.txtFlow12.Tag = "Edit"
        Me.txtFlow12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow12.Visible = False
        '
        'txtStab12
        '
        Me.txtStab12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab12.Enabled = False
        Me.txtStab12.ForeColor = System.Drawing.Color.Black
        Me.txtStab12.Location = New System.Drawing.Point(256, 300)
        Me.txtStab12.Name = "txtStab12"
        Me.txtStab12.ReadOnly = True
        Me.txtStab12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab12.Size = New System.Drawing.Size(48, 20)
        Me.txtStab12.TabIndex = 87
        Me.txtStab12.TabStop = False
        Me.txtStab12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab12.Visible = False
        '
        'txtLoadKN12
        '
        Me.txtLoadKN12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN2", True))
        Me.txtLoadKN12.Location = New System.Drawing.Point(256, 279)
        Me.txtLoadKN12.Name = "txtLoadKN12"
        Me.txtLoadKN12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN12.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN12.TabIndex = 80
        Me.txtLoadKN12.Tag = "Edit"
        Me.txtLoadKN12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN12.Visible = False
        '
        'txtSDial12
        '
        Me.txtSDial12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial2", True))
        Me.txtSDial12.Location = New System.Drawing.Point(256, 258)
        Me.txtSDial12.Name = "txtSDial12"
        Me.txtSDial12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial12.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial12.TabIndex = 73
        Me.txtSDial12.Tag = "Edit"
        Me.txtSDial12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial12.Visible = False
        '
        'txtCorr12
        '
        Me.txtCorr12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr2", True))
        Me.txtCorr12.Enabled = False
        Me.txtCorr12.ForeColor = System.Drawing.Color.Black
        Me.txtCorr12.Location = New System.Drawing.Point(256, 237)
        Me.txtCorr12.Name = "txtCorr12"
        Me.txtCorr12.ReadOnly = True
        Me.txtCorr12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr12.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr12.TabIndex = 66
        Me.txtCorr12.TabStop = False
        Me.txtCorr12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr12.Visible = False
        '
        'txtHeight12
        '
        Me.txtHeight12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height2", True))
        Me.txtHeight12.Location = New System.Drawing.Point(256, 216)
        Me.txtHeight12.Name = "txtHeight12"
        Me.txtHeight12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight12.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight12.TabIndex = 59
        Me.txtHeight12.Tag = "Edit"
        Me.txtHeight12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight12.Visible = False
        '
        'txtFlow13
        '
        Me.txtFlow13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow3", True))
        Me.txtFlow13.Location = New System.Drawing.Point(304, 321)
        Me.txtFlow13.Name = "txtFlow13"
        Me.txtFlow13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow13.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow13.TabIndex = 95
        Me.txtFlow13.Tag = "Edit"
        Me.txtFlow13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow13.Visible = False
        '
        'txtStab13
        '
        Me.txtStab13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab13.Enabled = False
        Me.txtStab13.ForeColor = System.Drawing.Color.Black
        Me.txtStab13.Location = New System.Drawing.Point(304, 300)
        Me.txtStab13.Name = "txtStab13"
        Me.txtStab13.ReadOnly = True
        Me.txtStab13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab13.Size = New System.Drawing.Size(48, 20)
        Me.txtStab13.TabIndex = 88
        Me.txtStab13.TabStop = False
        Me.txtStab13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab13.Visible = False
        '
        'txtLoadKN13
        '
        Me.txtLoadKN13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN3", True))
        Me.txtLoadKN13.Location = New System.Drawing.Point(304, 279)
        Me.txtLoadKN13.Name = "txtLoadKN13"
        Me.txtLoadKN13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN13.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN13.TabIndex = 81
        Me.txtLoadKN13.Tag = "Edit"
        Me.txtLoadKN13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN13.Visible = False
        '
        'txtSDial13
        '
        Me.txtSDial13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial3", True))
        Me.txtSDial13.Location = New System.Drawing.Point(304, 258)
        Me.txtSDial13.Name = "txtSDial13"
        Me.txtSDial13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial13.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial13.TabIndex = 74
        Me.txtSDial13.Tag = "Edit"
        Me.txtSDial13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial13.Visible = False
        '
        'txtCorr13
        '
        Me.txtCorr13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr3", True))
        Me.txtCorr13.Enabled = False
        Me.txtCorr13.ForeColor = System.Drawing.Color.Black
        Me.txtCorr13.Location = New System.Drawing.Point(304, 237)
        Me.txtCorr13.Name = "txtCorr13"
        Me.txtCorr13.ReadOnly = True
        Me.txtCorr13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr13.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr13.TabIndex = 67
        Me.txtCorr13.TabStop = False
        Me.txtCorr13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr13.Visible = False
        '
        'txtHeight13
        '
        Me.txtHeight13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height3", True))
        Me.txtHeight13.Location = New System.Drawing.Point(304, 216)
        Me.txtHeight13.Name = "txtHeight13"
        Me.txtHeight13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight13.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight13.TabIndex = 60
        Me.txtHeight13.Tag = "Edit"
        Me.txtHeight13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight13.Visible = False
        '
        'txtFlow23
        '
        Me.txtFlow23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow3", True))
        Me.txtFlow23.Location = New System.Drawing.Point(304, 508)
        Me.txtFlow23.Name = "txtFlow23"
        Me.txtFlow23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow23.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow23.TabIndex = 154
        Me.txtFlow23.Tag = "Edit"
        Me.txtFlow23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow23.Visible = False
        '
        'txtStab23
        '
        Me.txtStab23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab23.Enabled = False
        Me.txtStab23.ForeColor = System.Drawing.Color.Black
        Me.txtStab23.Location = New System.Drawing.Point(304, 488)
        Me.txtStab23.Name = "txtStab23"
        Me.txtStab23.ReadOnly = True
        Me.txtStab23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab23.Size = New System.Drawing.Size(48, 20)
        Me.txtStab23.TabIndex = 147
        Me.txtStab23.TabStop = False
        Me.txtStab23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab23.Visible = False
        '
        'txtLoadKN23
        '
        Me.txtLoadKN23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN3", True))
        Me.txtLoadKN23.Location = New System.Drawing.Point(304, 468)
        Me.txtLoadKN23.Name = "txtLoadKN23"
        Me.txtLoadKN23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN23.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN23.TabIndex = 140
        Me.txtLoadKN23.Tag = "Edit"
        Me.txtLoadKN23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN23.Visible = False
        '
        'txtSDial23
        '
        Me.txtSDial23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial3", True))
        Me.txtSDial23.Location = New System.Drawing.Point(304, 448)
        Me.txtSDial23.Name = "txtSDial23"
        Me.txtSDial23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial23.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial23.TabIndex = 133
        Me.txtSDial23.Tag = "Edit"
        Me.txtSDial23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial23.Visible = False
        '
        'txtCorr23
        '
        Me.txtCorr23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr3", True))
        Me.txtCorr23.Enabled = False
        Me.txtCorr23.ForeColor = System.Drawing.Color.Black
        Me.txtCorr23.Location = New System.Drawing.Point(304, 428)
        Me.txtCorr23.Name = "txtCorr23"
        Me.txtCorr23.ReadOnly = True
        Me.txtCorr23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr23.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr23.TabIndex = 126
        Me.txtCorr23.TabStop = False
        Me.txtCorr23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr23.Visible = False
        '
        'txtHeight23
        '
        Me.txtHeight23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height3", True))
        Me.txtHeight23.Location = New System.Drawing.Point(304, 408)
        Me.txtHeight23.Name = "txtHeight23"
        Me.txtHeight23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight23.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight23.TabIndex = 119
        Me.txtHeight23.Tag = "Edit"
        Me.txtHeight23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight23.Visible = False
        '
        'txtFlow22
        '
        Me.txtFlow22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow2", True))
        Me.txtFlow22.Location = New System.Drawing.Point(256, 508)
        Me.txtFlow22.Name = "txtFlow22"
        Me.txtFlow22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow22.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow22.TabIndex = 153
        Me.txtFlow22.Tag = "Edit"
        Me.txtFlow22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow22.Visible = False
        '
        'txtStab22
        '
        Me.txtStab22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab22.Enabled = False
        Me.txtStab22.ForeColor = System.Drawing.Color.Black
        Me.txtStab22.Location = New System.Drawing.Point(256, 488)
        Me.txtStab22.Name = "txtStab22"
        Me.txtStab22.ReadOnly = True
        Me.txtStab22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab22.Size = New System.Drawing.Size(48, 20)
        Me.txtStab22.TabIndex = 146
        Me.txtStab22.TabStop = False
        Me.txtStab22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab22.Visible = False
        '
        'txtLoadKN22
        '
        Me.txtLoadKN22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN2", True))
        Me.txtLoadKN22.Location = New System.Drawing.Point(256, 468)
        Me.txtLoadKN22.Name = "txtLoadKN22"
        Me.txtLoadKN22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN22.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN22.TabIndex = 139
        Me.txtLoadKN22.Tag = "Edit"
        Me.txtLoadKN22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN22.Visible = False
        '
        'txtSDial22
        '
        Me.txtSDial22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial2", True))
        Me.txtSDial22.Location = New System.Drawing.Point(256, 448)
        Me.txtSDial22.Name = "txtSDial22"
        Me.txtSDial22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial22.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial22.TabIndex = 132
        Me.txtSDial22.Tag = "Edit"
        Me.txtSDial22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial22.Visible = False
        '
        'txtCorr22
        '
        Me.txtCorr22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr2", True))
        Me.txtCorr22.Enabled = False
        Me.txtCorr22.ForeColor = System.Drawing.Color.Black
        Me.txtCorr22.Location = New System.Drawing.Point(256, 428)
        Me.txtCorr22.Name = "txtCorr22"
        Me.txtCorr22.ReadOnly = True
        Me.txtCorr22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr22.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr22.TabIndex = 125
        Me.txtCorr22.TabStop = False
        Me.txtCorr22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr22.Visible = False
        '
        'txtHeight22
        '
        Me.txtHeight22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height2", True))
        Me.txtHeight22.Location = New System.Drawing.Point(256, 408)
        Me.txtHeight22.Name = "txtHeight22"
        Me.txtHeight22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight22.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight22.TabIndex = 118
        Me.txtHeight22.Tag = "Edit"
        Me.txtHeight22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight22.Visible = False
        '
        'txtFlow25
        '
        Me.txtFlow25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow5", True))
        Me.txtFlow25.Location = New System.Drawing.Point(400, 508)
        Me.txtFlow25.Name = "txtFlow25"
        Me.txtFlow25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow25.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow25.TabIndex = 156
        Me.txtFlow25.Tag = "Edit"
        Me.txtFlow25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow25.Visible = False
        '
        'txtStab25
        '
        Me.txtStab25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab25.Enabled = False
        Me.txtStab25.ForeColor = System.Drawing.Color.Black
        Me.txtStab25.Location = New System.Drawing.Point(400, 488)
        Me.txtStab25.Name = "txtStab25"
        Me.txtStab25.ReadOnly = True
        Me.txtStab25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab25.Size = New System.Drawing.Size(48, 20)
        Me.txtStab25.TabIndex = 149
        Me.txtStab25.TabStop = False
        Me.txtStab25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab25.Visible = False
        '
        'txtLoadKN25
        '
        Me.txtLoadKN25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN5", True))
        Me.txtLoadKN25.Location = New System.Drawing.Point(400, 468)
        Me.txtLoadKN25.Name = "txtLoadKN25"
        Me.txtLoadKN25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN25.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN25.TabIndex = 142
        Me.txtLoadKN25.Tag = "Edit"
        Me.txtLoadKN25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN25.Visible = False
        '
        'txtSDial25
        '
        Me.txtSDial25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial5", True))
        Me.txtSDial25.Location = New System.Drawing.Point(400, 448)
        Me.txtSDial25.Name = "txtSDial25"
        Me.txtSDial25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial25.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial25.TabIndex = 135
        Me.txtSDial25.Tag = "Edit"
        Me.txtSDial25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial25.Visible = False
        '
        'txtCorr25
        '
        Me.txtCorr25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr5", True))
        Me.txtCorr25.Enabled = False
        Me.txtCorr25.ForeColor = System.Drawing.Color.Black
        Me.txtCorr25.Location = New System.Drawing.Point(400, 428)
        Me.txtCorr25.Name = "txtCorr25"
        Me.txtCorr25.ReadOnly = True
        Me.txtCorr25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr25.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr25.TabIndex = 128
        Me.txtCorr25.TabStop = False
        Me.txtCorr25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr25.Visible = False
        '
        'txtHeight25
        '
        Me.txtHeight25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height5", True))
        Me.txtHeight25.Location = New System.Drawing.Point(400, 408)
        Me.txtHeight25.Name = "txtHeight25"
        Me.txtHeight25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight25.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight25.TabIndex = 121
        Me.txtHeight25.Tag = "Edit"
        Me.txtHeight25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight25.Visible = False
        '
        'txtFlow26
        '
        Me.txtFlow26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow6", True))
        Me.txtFlow26.Location = New System.Drawing.Point(448, 508)
        Me.txtFlow26.Name = "txtFlow26"
        Me.txtFlow26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow26.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow26.TabIndex = 157
        Me.txtFlow26.Tag = "Edit"
        Me.txtFlow26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow26.Visible = False
        '
        'txtStab26
        '
        Me.txtStab26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab26.Enabled = False
        Me.txtStab26.ForeColor = System.Drawing.Color.Black
        Me.txtStab26.Location = New System.Drawing.Point(448, 488)
        Me.txtStab26.Name = "txtStab26"
        Me.txtStab26.ReadOnly = True
        Me.txtStab26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab26.Size = New System.Drawing.Size(48, 20)
        Me.txtStab26.TabIndex = 150
        Me.txtStab26.TabStop = False
        Me.txtStab26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab26.Visible = False
        '
        'txtLoadKN26
        '
        Me.txtLoadKN26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN6", True))
        Me.txtLoadKN26.Location = New System.Drawing.Point(448, 468)
        Me.txtLoadKN26.Name = "txtLoadKN26"
        Me.txtLoadKN26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN26.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN26.TabIndex = 143
        Me.txtLoadKN26.Tag = "Edit"
        Me.txtLoadKN26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN26.Visible = False
        '
        'txtSDial26
        '
        Me.txtSDial26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial6", True))
        Me.txtSDial26.Location = New System.Drawing.Point(448, 448)
        Me.txtSDial26.Name = "txtSDial26"
        Me.txtSDial26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial26.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial26.TabIndex = 136
        Me.txtSDial26.Tag = "Edit"
        Me.txtSDial26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial26.Visible = False
        '
        'txtCorr26
        '
        Me.txtCorr26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr6", True))
        Me.txtCorr26.Enabled = False
        Me.txtCorr26.ForeColor = System.Drawing.Color.Black
        Me.txtCorr26.Location = New System.Drawing.Point(448, 428)
        Me.txtCorr26.Name = "txtCorr26"
        Me.txtCorr26.ReadOnly = True
        Me.txtCorr26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr26.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr26.TabIndex = 129
        Me.txtCorr26.TabStop = False
        Me.txtCorr26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr26.Visible = False
        '
        'txtHeight26
        '
        Me.txtHeight26.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height6", True))
        Me.txtHeight26.Location = New System.Drawing.Point(448, 408)
        Me.txtHeight26.Name = "txtHeight26"
        Me.txtHeight26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight26.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight26.TabIndex = 122
        Me.txtHeight26.Tag = "Edit"
        Me.txtHeight26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight26.Visible = False
        '
        'txtFlow16
        '
        Me.txtFlow16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow6", True))
        Me.txtFlow16.Location = New System.Drawing.Point(448, 321)
        Me.txtFlow16.Name = "txtFlow16"
        Me.txtFlow16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow16.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow16.TabIndex = 98
        Me.txtFlow16.Tag = "Edit"
        Me.txtFlow16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow16.Visible = False
        '
        'txtStab16
        '
        Me.txtStab16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab16.Enabled = False
        Me.txtStab16.ForeColor = System.Drawing.Color.Black
        Me.txtStab16.Location = New System.Drawing.Point(448, 300)
        Me.txtStab16.Name = "txtStab16"
        Me.txtStab16.ReadOnly = True
        Me.txtStab16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab16.Size = New System.Drawing.Size(48, 20)
        Me.txtStab16.TabIndex = 91
        Me.txtStab16.TabStop = False
        Me.txtStab16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab16.Visible = False
        '
        'txtLoadKN16
        '
        Me.txtLoadKN16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN6", True))
        Me.txtLoadKN16.Location = New System.Drawing.Point(448, 279)
        Me.txtLoadKN16.Name = "txtLoadKN16"
        Me.txtLoadKN16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN16.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN16.TabIndex = 84
        Me.txtLoadKN16.Tag = "Edit"
        Me.txtLoadKN16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN16.Visible = False
        '
        'txtSDial16
        '
        Me.txtSDial16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial6", True))
        Me.txtSDial16.Location = New System.Drawing.Point(448, 258)
        Me.txtSDial16.Name = "txtSDial16"
        Me.txtSDial16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial16.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial16.TabIndex = 77
        Me.txtSDial16.Tag = "Edit"
        Me.txtSDial16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial16.Visible = False
        '
        'txtCorr16
        '
        Me.txtCorr16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr6", True))
        Me.txtCorr16.Enabled = False
        Me.txtCorr16.ForeColor = System.Drawing.Color.Black
        Me.txtCorr16.Location = New System.Drawing.Point(448, 237)
        Me.txtCorr16.Name = "txtCorr16"
        Me.txtCorr16.ReadOnly = True
        Me.txtCorr16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr16.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr16.TabIndex = 70
        Me.txtCorr16.TabStop = False
        Me.txtCorr16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr16.Visible = False
        '
        'txtHeight16
        '
        Me.txtHeight16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height6", True))
        Me.txtHeight16.Location = New System.Drawing.Point(448, 216)
        Me.txtHeight16.Name = "txtHeight16"
        Me.txtHeight16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight16.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight16.TabIndex = 63
        Me.txtHeight16.Tag = "Edit"
        Me.txtHeight16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight16.Visible = False
        '
        'txtFlow15
        '
        Me.txtFlow15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow5", True))
        Me.txtFlow15.Location = New System.Drawing.Point(400, 321)
        Me.txtFlow15.Name = "txtFlow15"
        Me.txtFlow15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow15.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow15.TabIndex = 97
        Me.txtFlow15.Tag = "Edit"
        Me.txtFlow15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow15.Visible = False
        '
        'txtStab15
        '
        Me.txtStab15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab15.Enabled = False
        Me.txtStab15.ForeColor = System.Drawing.Color.Black
        Me.txtStab15.Location = New System.Drawing.Point(400, 300)
        Me.txtStab15.Name = "txtStab15"
        Me.txtStab15.ReadOnly = True
        Me.txtStab15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab15.Size = New System.Drawing.Size(48, 20)
        Me.txtStab15.TabIndex = 90
        Me.txtStab15.TabStop = False
        Me.txtStab15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab15.Visible = False
        '
        'txtLoadKN15
        '
        Me.txtLoadKN15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN5", True))
        Me.txtLoadKN15.Location = New System.Drawing.Point(400, 279)
        Me.txtLoadKN15.Name = "txtLoadKN15"
        Me.txtLoadKN15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN15.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN15.TabIndex = 83
        Me.txtLoadKN15.Tag = "Edit"
        Me.txtLoadKN15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN15.Visible = False
        '
        'txtSDial15
        '
        Me.txtSDial15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial5", True))
        Me.txtSDial15.Location = New System.Drawing.Point(400, 258)
        Me.txtSDial15.Name = "txtSDial15"
        Me.txtSDial15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial15.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial15.TabIndex = 76
        Me.txtSDial15.Tag = "Edit"
        Me.txtSDial15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial15.Visible = False
        '
        'txtCorr15
        '
        Me.txtCorr15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr5", True))
        Me.txtCorr15.Enabled = False
        Me.txtCorr15.ForeColor = System.Drawing.Color.Black
        Me.txtCorr15.Location = New System.Drawing.Point(400, 237)
        Me.txtCorr15.Name = "txtCorr15"
        Me.txtCorr15.ReadOnly = True
        Me.txtCorr15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr15.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr15.TabIndex = 69
        Me.txtCorr15.TabStop = False
        Me.txtCorr15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr15.Visible = False
        '
        'txtHeight15
        '
        Me.txtHeight15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height5", True))
        Me.txtHeight15.Location = New System.Drawing.Point(400, 216)
        Me.txtHeight15.Name = "txtHeight15"
        Me.txtHeight15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight15.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight15.TabIndex = 62
        Me.txtHeight15.Tag = "Edit"
        Me.txtHeight15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight15.Visible = False
        '
        'txtFlow24
        '
        Me.txtFlow24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow4", True))
        Me.txtFlow24.Location = New System.Drawing.Point(352, 508)
        Me.txtFlow24.Name = "txtFlow24"
        Me.txtFlow24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow24.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow24.TabIndex = 155
        Me.txtFlow24.Tag = "Edit"
        Me.txtFlow24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow24.Visible = False
        '
        'txtStab24
        '
        Me.txtStab24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab24.Enabled = False
        Me.txtStab24.ForeColor = System.Drawing.Color.Black
        Me.txtStab24.Location = New System.Drawing.Point(352, 488)
        Me.txtStab24.Name = "txtStab24"
        Me.txtStab24.ReadOnly = True
        Me.txtStab24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab24.Size = New System.Drawing.Size(48, 20)
        Me.txtStab24.TabIndex = 148
        Me.txtStab24.TabStop = False
        Me.txtStab24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab24.Visible = False
        '
        'txtLoadKN24
        '
        Me.txtLoadKN24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN4", True))
        Me.txtLoadKN24.Location = New System.Drawing.Point(352, 468)
        Me.txtLoadKN24.Name = "txtLoadKN24"
        Me.txtLoadKN24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN24.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN24.TabIndex = 141
        Me.txtLoadKN24.Tag = "Edit"
        Me.txtLoadKN24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN24.Visible = False
        '
        'txtSDial24
        '
        Me.txtSDial24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial4", True))
        Me.txtSDial24.Location = New System.Drawing.Point(352, 448)
        Me.txtSDial24.Name = "txtSDial24"
        Me.txtSDial24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial24.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial24.TabIndex = 134
        Me.txtSDial24.Tag = "Edit"
        Me.txtSDial24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial24.Visible = False
        '
        'txtCorr24
        '
        Me.txtCorr24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr4", True))
        Me.txtCorr24.Enabled = False
        Me.txtCorr24.ForeColor = System.Drawing.Color.Black
        Me.txtCorr24.Location = New System.Drawing.Point(352, 428)
        Me.txtCorr24.Name = "txtCorr24"
        Me.txtCorr24.ReadOnly = True
        Me.txtCorr24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr24.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr24.TabIndex = 127
        Me.txtCorr24.TabStop = False
        Me.txtCorr24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr24.Visible = False
        '
        'txtHeight24
        '
        Me.txtHeight24.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height4", True))
        Me.txtHeight24.Location = New System.Drawing.Point(352, 408)
        Me.txtHeight24.Name = "txtHeight24"
        Me.txtHeight24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight24.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight24.TabIndex = 120
        Me.txtHeight24.Tag = "Edit"
        Me.txtHeight24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight24.Visible = False
        '
        'txtFlow14
        '
        Me.txtFlow14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Flow4", True))
        Me.txtFlow14.Location = New System.Drawing.Point(352, 321)
        Me.txtFlow14.Name = "txtFlow14"
        Me.txtFlow14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlow14.Size = New System.Drawing.Size(48, 20)
        Me.txtFlow14.TabIndex = 96
        Me.txtFlow14.Tag = "Edit"
        Me.txtFlow14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtFlow14.Visible = False
        '
        'txtStab14
        '
        Me.txtStab14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtStab14.Enabled = False
        Me.txtStab14.ForeColor = System.Drawing.Color.Black
        Me.txtStab14.Location = New System.Drawing.Point(352, 300)
        Me.txtStab14.Name = "txtStab14"
        Me.txtStab14.ReadOnly = True
        Me.txtStab14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtStab14.Size = New System.Drawing.Size(48, 20)
        Me.txtStab14.TabIndex = 89
        Me.txtStab14.TabStop = False
        Me.txtStab14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStab14.Visible = False
        '
        'txtLoadKN14
        '
        Me.txtLoadKN14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "LoadKN4", True))
        Me.txtLoadKN14.Location = New System.Drawing.Point(352, 279)
        Me.txtLoadKN14.Name = "txtLoadKN14"
        Me.txtLoadKN14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLoadKN14.Size = New System.Drawing.Size(48, 20)
        Me.txtLoadKN14.TabIndex = 82
        Me.txtLoadKN14.Tag = "Edit"
        Me.txtLoadKN14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtLoadKN14.Visible = False
        '
        'txtSDial14
        '
        Me.txtSDial14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SDial4", True))
        Me.txtSDial14.Location = New System.Drawing.Point(352, 258)
        Me.txtSDial14.Name = "txtSDial14"
        Me.txtSDial14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSDial14.Size = New System.Drawing.Size(48, 20)
        Me.txtSDial14.TabIndex = 75
        Me.txtSDial14.Tag = "Edit"
        Me.txtSDial14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSDial14.Visible = False
        '
        'txtCorr14
        '
        Me.txtCorr14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCorr14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Corr4", True))
        Me.txtCorr14.Enabled = False
        Me.txtCorr14.ForeColor = System.Drawing.Color.Black
        Me.txtCorr14.Location = New System.Drawing.Point(352, 237)
        Me.txtCorr14.Name = "txtCorr14"
        Me.txtCorr14.ReadOnly = True
        Me.txtCorr14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCorr14.Size = New System.Drawing.Size(48, 20)
        Me.txtCorr14.TabIndex = 68
        Me.txtCorr14.TabStop = False
        Me.txtCorr14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtCorr14.Visible = False
        '
        'txtHeight14
        '
        Me.txtHeight14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Height4", True))
        Me.txtHeight14.Location = New System.Drawing.Point(352, 216)
        Me.txtHeight14.Name = "txtHeight14"
        Me.txtHeight14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeight14.Size = New System.Drawing.Size(48, 20)
        Me.txtHeight14.TabIndex = 61
        Me.txtHeight14.Tag = "Edit"
        Me.txtHeight14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtHeight14.Visible = False
        '
        'chkGroup11
        '
        Me.chkGroup11.AutoSize = True
        Me.chkGroup11.Location = New System.Drawing.Point(208, 200)
        Me.chkGroup11.Name = "chkGroup11"
        Me.chkGroup11.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup11.TabIndex = 51
        Me.chkGroup11.Tag = "Edit"
        Me.chkGroup11.Text = "Brq1"
        Me.chkGroup11.UseVisualStyleBackColor = True
        '
        'chkGroup12
        '
        Me.chkGroup12.AutoSize = True
        Me.chkGroup12.Location = New System.Drawing.Point(256, 200)
        Me.chkGroup12.Name = "chkGroup12"
        Me.chkGroup12.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup12.TabIndex = 52
        Me.chkGroup12.Tag = "Edit"
        Me.chkGroup12.Text = "Brq2"
        Me.chkGroup12.UseVisualStyleBackColor = True
        '
        'chkGroup13
        '
        Me.chkGroup13.AutoSize = True
        Me.chkGroup13.Location = New System.Drawing.Point(304, 200)
        Me.chkGroup13.Name = "chkGroup13"
        Me.chkGroup13.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup13.TabIndex = 53
        Me.chkGroup13.Tag = "Edit"
        Me.chkGroup13.Text = "Brq3"
        Me.chkGroup13.UseVisualStyleBackColor = True
        '
        'chkGroup16
        '
        Me.chkGroup16.AutoSize = True
        Me.chkGroup16.Location = New System.Drawing.Point(448, 200)
        Me.chkGroup16.Name = "chkGroup16"
        Me.chkGroup16.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup16.TabIndex = 56
        Me.chkGroup16.Tag = "Edit"
        Me.chkGroup16.Text = "Brq6"
        Me.chkGroup16.UseVisualStyleBackColor = True
        '
        'chkGroup15
        '
        Me.chkGroup15.AutoSize = True
        Me.chkGroup15.Location = New System.Drawing.Point(400, 200)
        Me.chkGroup15.Name = "chkGroup15"
        Me.chkGroup15.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup15.TabIndex = 55
        Me.chkGroup15.Tag = "Edit"
        Me.chkGroup15.Text = "Brq5"
        Me.chkGroup15.UseVisualStyleBackColor = True
        '
        'chkGroup14
        '
        Me.chkGroup14.AutoSize = True
        Me.chkGroup14.Location = New System.Drawing.Point(352, 200)
        Me.chkGroup14.Name = "chkGroup14"
        Me.chkGroup14.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup14.TabIndex = 54
        Me.chkGroup14.Tag = "Edit"
        Me.chkGroup14.Text = "Brq4"
        Me.chkGroup14.UseVisualStyleBackColor = True
        '
        'chkGroup26
        '
        Me.chkGroup26.AutoSize = True
        Me.chkGroup26.Location = New System.Drawing.Point(448, 392)
        Me.chkGroup26.Name = "chkGroup26"
        Me.chkGroup26.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup26.TabIndex = 115
        Me.chkGroup26.Tag = "Edit"
        Me.chkGroup26.Text = "Brq6"
        Me.chkGroup26.UseVisualStyleBackColor = True
        '
        'chkGroup25
        '
        Me.chkGroup25.AutoSize = True
        Me.chkGroup25.Location = New System.Drawing.Point(400, 392)
        Me.chkGroup25.Name = "chkGroup25"
        Me.chkGroup25.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup25.TabIndex = 114
        Me.chkGroup25.Tag = "Edit"
        Me.chkGroup25.Text = "Brq5"
        Me.chkGroup25.UseVisualStyleBackColor = True
        '
        'chkGroup24
        '
        Me.chkGroup24.AutoSize = True
        Me.chkGroup24.Location = New System.Drawing.Point(352, 392)
        Me.chkGroup24.Name = "chkGroup24"
        Me.chkGroup24.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup24.TabIndex = 113
        Me.chkGroup24.Tag = "Edit"
        Me.chkGroup24.Text = "Brq4"
        Me.chkGroup24.UseVisualStyleBackColor = True
        '
        'chkGroup23
        '
        Me.chkGroup23.AutoSize = True
        Me.chkGroup23.Location = New System.Drawing.Point(304, 392)
        Me.chkGroup23.Name = "chkGroup23"
        Me.chkGroup23.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup23.TabIndex = 112
        Me.chkGroup23.Tag = "Edit"
        Me.chkGroup23.Text = "Brq3"
        Me.chkGroup23.UseVisualStyleBackColor = True
        '
        'chkGroup22
        '
        Me.chkGroup22.AutoSize = True
        Me.chkGroup22.Location = New System.Drawing.Point(256, 392)
        Me.chkGroup22.Name = "chkGroup22"
        Me.chkGroup22.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup22.TabIndex = 111
        Me.chkGroup22.Tag = "Edit"
        Me.chkGroup22.Text = "Brq2"
        Me.chkGroup22.UseVisualStyleBackColor = True
        '
        'chkGroup21
        '
        Me.chkGroup21.AutoSize = True
        Me.chkGroup21.Location = New System.Drawing.Point(208, 392)
        Me.chkGroup21.Name = "chkGroup21"
        Me.chkGroup21.Size = New System.Drawing.Size(48, 17)
        Me.chkGroup21.TabIndex = 110
        Me.chkGroup21.Tag = "Edit"
        Me.chkGroup21.Text = "Brq1"
        Me.chkGroup21.UseVisualStyleBackColor = True
        '
        'cboTesterRice
        '
        Me.cboTesterRice.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTesterRice.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTesterRice.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTesterRice.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "TesterRice", True))
        Me.cboTesterRice.DisplayMember = "Project"
        Me.cboTesterRice.FormattingEnabled = True
        Me.cboTesterRice.Location = New System.Drawing.Point(696, 64)
        Me.cboTesterRice.MaxDropDownItems = 20
        Me.cboTesterRice.MaxLength = 50
        Me.cboTesterRice.Name = "cboTesterRice"
        Me.cboTesterRice.Size = New System.Drawing.Size(88, 21)
        Me.cboTesterRice.TabIndex = 168
        Me.cboTesterRice.Tag = "Edit"
        Me.cboTesterRice.ValueMember = "ProjectNo"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(551, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "Tester:"
        '
        'txtDiam
        '
        Me.txtDiam.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtDiam.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Diam", True))
        Me.txtDiam.ForeColor = System.Drawing.Color.Black
        Me.txtDiam.Location = New System.Drawing.Point(728, 320)
        Me.txtDiam.Name = "txtDiam"
        Me.txtDiam.ReadOnly = True
        Me.txtDiam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDiam.Size = New System.Drawing.Size(56, 20)
        Me.txtDiam.TabIndex = 191
        Me.txtDiam.TabStop = False
        Me.txtDiam.Text = "0.100"
        Me.txtDiam.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboTesterITS
        '
        Me.cboTesterITS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTesterITS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTesterITS.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTesterITS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "TesterITS", True))
        Me.cboTesterITS.DisplayMember = "Project"
        Me.cboTesterITS.FormattingEnabled = True
        Me.cboTesterITS.Location = New System.Drawing.Point(696, 256)
        Me.cboTesterITS.MaxDropDownItems = 20
        Me.cboTesterITS.MaxLength = 50
        Me.cboTesterITS.Name = "cboTesterITS"
        Me.cboTesterITS.Size = New System.Drawing.Size(88, 21)
        Me.cboTesterITS.TabIndex = 185
        Me.cboTesterITS.Tag = "Edit"
        Me.cboTesterITS.ValueMember = "ProjectNo"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(551, 260)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 13)
        Me.Label42.TabIndex = 184
        Me.Label42.Text = "Tester:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(552, 48)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(101, 13)
        Me.Label43.TabIndex = 166
        Me.Label43.Text = "(Rice’s Method):"
        '
        'txtSerialScale
        '
        Me.txtSerialScale.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialScale", True))
        Me.txtSerialScale.Location = New System.Drawing.Point(728, 376)
        Me.txtSerialScale.Name = "txtSerialScale"
        Me.txtSerialScale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialScale.Size = New System.Drawing.Size(56, 20)
        Me.txtSerialScale.TabIndex = 195
        Me.txtSerialScale.Tag = "Edit"
        Me.txtSerialScale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(552, 378)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(115, 13)
        Me.Label44.TabIndex = 194
        Me.Label44.Text = "Serial Number of Scale"
        '
        'txtSerialHammer
        '
        Me.txtSerialHammer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialHammer", True))
        Me.txtSerialHammer.Location = New System.Drawing.Point(728, 396)
        Me.txtSerialHammer.Name = "txtSerialHammer"
        Me.txtSerialHammer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialHammer.Size = New System.Drawing.Size(56, 20)
        Me.txtSerialHammer.TabIndex = 197
        Me.txtSerialHammer.Tag = "Edit"
        Me.txtSerialHammer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(552, 398)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(127, 13)
        Me.Label45.TabIndex = 196
        Me.Label45.Text = "Serial Number of Hammer"
        '
        'txtSerialVernier
        '
        Me.txtSerialVernier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialVernier", True))
        Me.txtSerialVernier.Location = New System.Drawing.Point(728, 416)
        Me.txtSerialVernier.Name = "txtSerialVernier"
        Me.txtSerialVernier.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialVernier.Size = New System.Drawing.Size(56, 20)
        Me.txtSerialVernier.TabIndex = 199
        Me.txtSerialVernier.Tag = "Edit"
        Me.txtSerialVernier.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(552, 418)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(121, 13)
        Me.Label46.TabIndex = 198
        Me.Label46.Text = "Serial Number of Vernier"
        '
        'txtSerialMould1
        '
        Me.txtSerialMould1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialMould1", True))
        Me.txtSerialMould1.Location = New System.Drawing.Point(208, 52)
        Me.txtSerialMould1.Name = "txtSerialMould1"
        Me.txtSerialMould1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialMould1.Size = New System.Drawing.Size(48, 20)
        Me.txtSerialMould1.TabIndex = 11
        Me.txtSerialMould1.Tag = "Edit"
        Me.txtSerialMould1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(8, 52)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(127, 13)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "Serial Numbers of Moulds"
        '
        'txtSerialPress
        '
        Me.txtSerialPress.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialPress", True))
        Me.txtSerialPress.Location = New System.Drawing.Point(728, 436)
        Me.txtSerialPress.Name = "txtSerialPress"
        Me.txtSerialPress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialPress.Size = New System.Drawing.Size(56, 20)
        Me.txtSerialPress.TabIndex = 201
        Me.txtSerialPress.Tag = "Edit"
        Me.txtSerialPress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(552, 438)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(114, 13)
        Me.Label48.TabIndex = 200
        Me.Label48.Text = "Serial Number of Press"
        '
        'txtSerialMould2
        '
        Me.txtSerialMould2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialMould2", True))
        Me.txtSerialMould2.Location = New System.Drawing.Point(256, 52)
        Me.txtSerialMould2.Name = "txtSerialMould2"
        Me.txtSerialMould2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialMould2.Size = New System.Drawing.Size(48, 20)
        Me.txtSerialMould2.TabIndex = 12
        Me.txtSerialMould2.Tag = "Edit"
        Me.txtSerialMould2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSerialMould3
        '
        Me.txtSerialMould3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialMould3", True))
        Me.txtSerialMould3.Location = New System.Drawing.Point(304, 52)
        Me.txtSerialMould3.Name = "txtSerialMould3"
        Me.txtSerialMould3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialMould3.Size = New System.Drawing.Size(48, 20)
        Me.txtSerialMould3.TabIndex = 13
        Me.txtSerialMould3.Tag = "Edit"
        Me.txtSerialMould3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSerialMould6
        '
        Me.txtSerialMould6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialMould6", True))
        Me.txtSerialMould6.Location = New System.Drawing.Point(448, 52)
        Me.txtSerialMould6.Name = "txtSerialMould6"
        Me.txtSerialMould6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialMould6.Size = New System.Drawing.Size(48, 20)
        Me.txtSerialMould6.TabIndex = 16
        Me.txtSerialMould6.Tag = "Edit"
        Me.txtSerialMould6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSerialMould5
        '
        Me.txtSerialMould5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialMould5", True))
        Me.txtSerialMould5.Location = New System.Drawing.Point(400, 52)
        Me.txtSerialMould5.Name = "txtSerialMould5"
        Me.txtSerialMould5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialMould5.Size = New System.Drawing.Size(48, 20)
        Me.txtSerialMould5.TabIndex = 15
        Me.txtSerialMould5.Tag = "Edit"
        Me.txtSerialMould5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSerialMould4
        '
        Me.txtSerialMould4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialMould4", True))
        Me.txtSerialMould4.Location = New System.Drawing.Point(352, 52)
        Me.txtSerialMould4.Name = "txtSerialMould4"
        Me.txtSerialMould4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialMould4.Size = New System.Drawing.Size(48, 20)
        Me.txtSerialMould4.TabIndex = 14
        Me.txtSerialMould4.Tag = "Edit"
        Me.txtSerialMould4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSerialBath60
        '
        Me.txtSerialBath60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialBath60", True))
        Me.txtSerialBath60.Location = New System.Drawing.Point(728, 496)
        Me.txtSerialBath60.Name = "txtSerialBath60"
        Me.txtSerialBath60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialBath60.Size = New System.Drawing.Size(56, 20)
        Me.txtSerialBath60.TabIndex = 207
        Me.txtSerialBath60.Tag = "Edit"
        Me.txtSerialBath60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(552, 498)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(157, 13)
        Me.Label49.TabIndex = 206
        Me.Label49.Text = "Serial Number of Waterbath 60°"
        '
        'txtSerialITS
        '
        Me.txtSerialITS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialITS", True))
        Me.txtSerialITS.Location = New System.Drawing.Point(728, 476)
        Me.txtSerialITS.Name = "txtSerialITS"
        Me.txtSerialITS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialITS.Size = New System.Drawing.Size(56, 20)
        Me.txtSerialITS.TabIndex = 205
        Me.txtSerialITS.Tag = "Edit"
        Me.txtSerialITS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(552, 478)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(134, 13)
        Me.Label50.TabIndex = 204
        Me.Label50.Text = "Serial Number of ITS Head"
        '
        'txtSerialMarshall
        '
        Me.txtSerialMarshall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialMarshall", True))
        Me.txtSerialMarshall.Location = New System.Drawing.Point(728, 456)
        Me.txtSerialMarshall.Name = "txtSerialMarshall"
        Me.txtSerialMarshall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialMarshall.Size = New System.Drawing.Size(56, 20)
        Me.txtSerialMarshall.TabIndex = 203
        Me.txtSerialMarshall.Tag = "Edit"
        Me.txtSerialMarshall.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(552, 458)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(156, 13)
        Me.Label51.TabIndex = 202
        Me.Label51.Text = "Serial Number of Marshall Head"
        '
        'txtSerialBath25
        '
        Me.txtSerialBath25.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "SerialBath25", True))
        Me.txtSerialBath25.Location = New System.Drawing.Point(728, 516)
        Me.txtSerialBath25.Name = "txtSerialBath25"
        Me.txtSerialBath25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerialBath25.Size = New System.Drawing.Size(56, 20)
        Me.txtSerialBath25.TabIndex = 209
        Me.txtSerialBath25.Tag = "Edit"
        Me.txtSerialBath25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(552, 518)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(157, 13)
        Me.Label52.TabIndex = 208
        Me.Label52.Text = "Serial Number of Waterbath 25°"
        '
        'txtGroup6
        '
        Me.txtGroup6.BackColor = System.Drawing.SystemColors.Control
        Me.txtGroup6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGroup6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Group6", True))
        Me.txtGroup6.Enabled = False
        Me.txtGroup6.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup6.ForeColor = System.Drawing.SystemColors.Control
        Me.txtGroup6.Location = New System.Drawing.Point(472, 352)
        Me.txtGroup6.Name = "txtGroup6"
        Me.txtGroup6.ReadOnly = True
        Me.txtGroup6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGroup6.Size = New System.Drawing.Size(24, 3)
        Me.txtGroup6.TabIndex = 106
        Me.txtGroup6.TabStop = False
        Me.txtGroup6.Text = "T"
        '
        'txtGroup5
        '
        Me.txtGroup5.BackColor = System.Drawing.SystemColors.Control
        Me.txtGroup5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGroup5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Group5", True))
        Me.txtGroup5.Enabled = False
        Me.txtGroup5.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup5.ForeColor = System.Drawing.SystemColors.Control
        Me.txtGroup5.Location = New System.Drawing.Point(424, 352)
        Me.txtGroup5.Name = "txtGroup5"
        Me.txtGroup5.ReadOnly = True
        Me.txtGroup5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGroup5.Size = New System.Drawing.Size(24, 3)
        Me.txtGroup5.TabIndex = 105
        Me.txtGroup5.TabStop = False
        Me.txtGroup5.Text = "T"
        '
        'txtGroup4
        '
        Me.txtGroup4.BackColor = System.Drawing.SystemColors.Control
        Me.txtGroup4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGroup4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Group4", True))
        Me.txtGroup4.Enabled = False
        Me.txtGroup4.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup4.ForeColor = System.Drawing.SystemColors.Control
        Me.txtGroup4.Location = New System.Drawing.Point(376, 352)
        Me.txtGroup4.Name = "txtGroup4"
        Me.txtGroup4.ReadOnly = True
        Me.txtGroup4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGroup4.Size = New System.Drawing.Size(24, 3)
        Me.txtGroup4.TabIndex = 104
        Me.txtGroup4.TabStop = False
        Me.txtGroup4.Text = "T"
        '
        'txtGroup3
        '
        Me.txtGroup3.BackColor = System.Drawing.SystemColors.Control
        Me.txtGroup3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGroup3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Group3", True))
        Me.txtGroup3.Enabled = False
        Me.txtGroup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup3.ForeColor = System.Drawing.SystemColors.Control
        Me.txtGroup3.Location = New System.Drawing.Point(328, 352)
        Me.txtGroup3.Name = "txtGroup3"
        Me.txtGroup3.ReadOnly = True
        Me.txtGroup3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGroup3.Size = New System.Drawing.Size(24, 3)
        Me.txtGroup3.TabIndex = 103
        Me.txtGroup3.TabStop = False
        Me.txtGroup3.Text = "T"
        '
        'txtGroup2
        '
        Me.txtGroup2.BackColor = System.Drawing.SystemColors.Control
        Me.txtGroup2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGroup2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Group2", True))
        Me.txtGroup2.Enabled = False
        Me.txtGroup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup2.ForeColor = System.Drawing.SystemColors.Control
        Me.txtGroup2.Location = New System.Drawing.Point(280, 352)
        Me.txtGroup2.Name = "txtGroup2"
        Me.txtGroup2.ReadOnly = True
        Me.txtGroup2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGroup2.Size = New System.Drawing.Size(24, 3)
        Me.txtGroup2.TabIndex = 102
        Me.txtGroup2.TabStop = False
        Me.txtGroup2.Text = "T"
        '
        'txtGroup1
        '
        Me.txtGroup1.BackColor = System.Drawing.SystemColors.Control
        Me.txtGroup1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGroup1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltTestsBindingSource, "Group1", True))
        Me.txtGroup1.Enabled = False
        Me.txtGroup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup1.ForeColor = System.Drawing.SystemColors.Control
        Me.txtGroup1.Location = New System.Drawing.Point(256, 352)
        Me.txtGroup1.Name = "txtGroup1"
        Me.txtGroup1.ReadOnly = True
        Me.txtGroup1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGroup1.Size = New System.Drawing.Size(24, 3)
        Me.txtGroup1.TabIndex = 101
        Me.txtGroup1.TabStop = False
        Me.txtGroup1.Text = "T"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(256, 360)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(294, 13)
        Me.Label53.TabIndex = 212
        Me.Label53.Text = "NB: Do not delete the ""invisible"" txtGroup Text boxes above!"
        Me.Label53.Visible = False
        '
        'frmAsphaltTests
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(793, 572)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.txtGroup6)
        Me.Controls.Add(Me.txtGroup5)
        Me.Controls.Add(Me.txtGroup4)
        Me.Controls.Add(Me.txtGroup3)
        Me.Controls.Add(Me.txtGroup2)
        Me.Controls.Add(Me.txtGroup1)
        Me.Controls.Add(Me.txtSerialBath25)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.txtSerialBath60)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.txtSerialITS)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.txtSerialMarshall)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.txtSerialMould6)
        Me.Controls.Add(Me.txtSerialMould5)
        Me.Controls.Add(Me.txtSerialMould4)
        Me.Controls.Add(Me.txtSerialMould3)
        Me.Controls.Add(Me.txtSerialMould2)
        Me.Controls.Add(Me.txtSerialPress)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.txtSerialMould1)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.txtSerialVernier)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.txtSerialHammer)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.txtSerialScale)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.cboTesterITS)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.txtDiam)
        Me.Controls.Add(Me.cboTesterRice)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkGroup26)
        Me.Controls.Add(Me.chkGroup25)
        Me.Controls.Add(Me.chkGroup24)
        Me.Controls.Add(Me.chkGroup23)
        Me.Controls.Add(Me.chkGroup22)
        Me.Controls.Add(Me.chkGroup21)
        Me.Controls.Add(Me.chkGroup16)
        Me.Controls.Add(Me.chkGroup15)
        Me.Controls.Add(Me.chkGroup14)
        Me.Controls.Add(Me.chkGroup13)
        Me.Controls.Add(Me.chkGroup12)
        Me.Controls.Add(Me.chkGroup11)
        Me.Controls.Add(Me.cmdCalcMarshall)
        Me.Controls.Add(Me.txtFlow25)
        Me.Controls.Add(Me.txtStab25)
        Me.Controls.Add(Me.txtLoadKN25)
        Me.Controls.Add(Me.txtSDial25)
        Me.Controls.Add(Me.txtCorr25)
        Me.Controls.Add(Me.txtHeight25)
        Me.Controls.Add(Me.txtFlow26)
        Me.Controls.Add(Me.txtStab26)
        Me.Controls.Add(Me.txtLoadKN26)
        Me.Controls.Add(Me.txtSDial26)
        Me.Controls.Add(Me.txtCorr26)
        Me.Controls.Add(Me.txtHeight26)
        Me.Controls.Add(Me.txtFlow16)
        Me.Controls.Add(Me.txtStab16)
        Me.Controls.Add(Me.txtLoadKN16)
        Me.Controls.Add(Me.txtSDial16)
        Me.Controls.Add(Me.txtCorr16)
        Me.Controls.Add(Me.txtHeight16)
        Me.Controls.Add(Me.txtFlow15)
        Me.Controls.Add(Me.txtStab15)
        Me.Controls.Add(Me.txtLoadKN15)
        Me.Controls.Add(Me.txtSDial15)
        Me.Controls.Add(Me.txtCorr15)
        Me.Controls.Add(Me.txtHeight15)
        Me.Controls.Add(Me.txtFlow24)
        Me.Controls.Add(Me.txtStab24)
        Me.Controls.Add(Me.txtLoadKN24)
        Me.Controls.Add(Me.txtSDial24)
        Me.Controls.Add(Me.txtCorr24)
        Me.Controls.Add(Me.txtHeight24)
        Me.Controls.Add(Me.txtFlow14)
        Me.Controls.Add(Me.txtStab14)
        Me.Controls.Add(Me.txtLoadKN14)
        Me.Controls.Add(Me.txtSDial14)
        Me.Controls.Add(Me.txtCorr14)
        Me.Controls.Add(Me.txtHeight14)
        Me.Controls.Add(Me.txtFlow22)
        Me.Controls.Add(Me.txtStab22)
        Me.Controls.Add(Me.txtLoadKN22)
        Me.Controls.Add(Me.txtSDial22)
        Me.Controls.Add(Me.txtCorr22)
        Me.Controls.Add(Me.txtHeight22)
        Me.Controls.Add(Me.txtFlow23)
        Me.Controls.Add(Me.txtStab23)
        Me.Controls.Add(Me.txtLoadKN23)
        Me.Controls.Add(Me.txtSDial23)
        Me.Controls.Add(Me.txtCorr23)
        Me.Controls.Add(Me.txtHeight23)
        Me.Controls.Add(Me.txtFlow13)
        Me.Controls.Add(Me.txtStab13)
        Me.Controls.Add(Me.txtLoadKN13)
        Me.Controls.Add(Me.txtSDial13)
        Me.Controls.Add(Me.txtCorr13)
        Me.Controls.Add(Me.txtHeight13)
        Me.Controls.Add(Me.txtFlow12)
        Me.Controls.Add(Me.txtStab12)
        Me.Controls.Add(Me.txtLoadKN12)
        Me.Controls.Add(Me.txtSDial12)
        Me.Controls.Add(Me.txtCorr12)
        Me.Controls.Add(Me.txtHeight12)
        Me.Controls.Add(SampleIXLabel)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Controls.Add(Me.txtBRD6)
        Me.Controls.Add(Me.txtMassSubm6)
        Me.Controls.Add(Me.txtMassWet6)
        Me.Controls.Add(Me.txtMassDry6)
        Me.Controls.Add(Me.txtBRD5)
        Me.Controls.Add(Me.txtMassSubm5)
        Me.Controls.Add(Me.txtMassWet5)
        Me.Controls.Add(Me.TxtMassDry5)
        Me.Controls.Add(Me.txtBRD4)
        Me.Controls.Add(Me.txtMassSubm4)
        Me.Controls.Add(Me.txtMassWet4)
        Me.Controls.Add(Me.txtMassDry4)
        Me.Controls.Add(Me.txtBRD3)
        Me.Controls.Add(Me.txtMassSubm3)
        Me.Controls.Add(Me.txtMassWet3)
        Me.Controls.Add(Me.txtMassDry3)
        Me.Controls.Add(Me.txtBRD2)
        Me.Controls.Add(Me.txtMassSubm2)
        Me.Controls.Add(Me.txtMassWet2)
        Me.Controls.Add(Me.txtMassDry2)
        Me.Controls.Add(Me.txtLength)
        Me.Controls.Add(Me.txtITS)
        Me.Controls.Add(Me.txtLoadP)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.txtImmIdxC5)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.txtStabS2)
        Me.Controls.Add(Me.txtStabFlow2)
        Me.Controls.Add(Me.txtFlow21)
        Me.Controls.Add(Me.txtStab21)
        Me.Controls.Add(Me.txtLoadKN21)
        Me.Controls.Add(Me.txtSDial21)
        Me.Controls.Add(Me.txtCorr21)
        Me.Controls.Add(Me.txtHeight21)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.txtVoids)
        Me.Controls.Add(Me.txtStabS1)
        Me.Controls.Add(Me.txtStabFlow1)
        Me.Controls.Add(Me.txtFlow11)
        Me.Controls.Add(Me.txtStab11)
        Me.Controls.Add(Me.txtLoadKN11)
        Me.Controls.Add(Me.txtSDial11)
        Me.Controls.Add(Me.txtCorr11)
        Me.Controls.Add(Me.txtHeight11)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtBRD)
        Me.Controls.Add(Me.txtBRD1)
        Me.Controls.Add(Me.txtMassSubm1)
        Me.Controls.Add(Me.txtMassWet1)
        Me.Controls.Add(Me.txtMassDry1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.cmdCalcBRD)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.BindNav)
        Me.Controls.Add(Me.cboTesterBRD)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dtpTested)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtMTRD)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtVolY)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtMassX)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtMassD)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtMassC)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtMassB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtMassA)
        Me.Controls.Add(Me.Label2)
        Me.Name = "frmAsphaltTests"
        Me.Text = "Asphalt Test Results"
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsphaltTestsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
