Partial Class frmTestAtterberg
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestAtterberg))
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboTester = New System.Windows.Forms.ComboBox()
        Me.AtterbergBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtpDateTested = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.txtPI1MassTin = New System.Windows.Forms.TextBox()
        Me.txtLL3NoTaps = New System.Windows.Forms.TextBox()
        Me.txtLL3MassTin = New System.Windows.Forms.TextBox()
        Me.txtPI1MassDry = New System.Windows.Forms.TextBox()
        Me.txtPI1MassWet = New System.Windows.Forms.TextBox()
        Me.txtLL3MassDry = New System.Windows.Forms.TextBox()
        Me.txtLL3MassWet = New System.Windows.Forms.TextBox()
        Me.txtPI1TinNo = New System.Windows.Forms.TextBox()
        Me.txtLL2NoTaps = New System.Windows.Forms.TextBox()
        Me.txtLL3TinNo = New System.Windows.Forms.TextBox()
        Me.txtLL1NoTaps = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtLL2MassTin = New System.Windows.Forms.TextBox()
        Me.txtLL2MassDry = New System.Windows.Forms.TextBox()
        Me.txtLL1MassTin = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtLL1MassDry = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtLL2MassWet = New System.Windows.Forms.TextBox()
        Me.txtLL2TinNo = New System.Windows.Forms.TextBox()
        Me.txtLL1MassWet = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtLL1TinNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPI2MassTin = New System.Windows.Forms.TextBox()
        Me.txtPI2MassDry = New System.Windows.Forms.TextBox()
        Me.txtPI2MassWet = New System.Windows.Forms.TextBox()
        Me.txtPI2TinNo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtPI2MC = New System.Windows.Forms.TextBox()
        Me.txtPI2MassDrySoil = New System.Windows.Forms.TextBox()
        Me.txtPI2MassWater = New System.Windows.Forms.TextBox()
        Me.txtPI1MC = New System.Windows.Forms.TextBox()
        Me.txtLL = New System.Windows.Forms.TextBox()
        Me.txtLL3MC = New System.Windows.Forms.TextBox()
        Me.txtPI1MassDrySoil = New System.Windows.Forms.TextBox()
        Me.txtPI1MassWater = New System.Windows.Forms.TextBox()
        Me.txtLL3MassDrySoil = New System.Windows.Forms.TextBox()
        Me.txtLL3MassWater = New System.Windows.Forms.TextBox()
        Me.txtTap3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtLL2MC = New System.Windows.Forms.TextBox()
        Me.txtLL2MassDrySoil = New System.Windows.Forms.TextBox()
        Me.txtLL1MC = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtLL1MassDrySoil = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtLL2MassWater = New System.Windows.Forms.TextBox()
        Me.txtTap2 = New System.Windows.Forms.TextBox()
        Me.txtLL1MassWater = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtTap1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtLL1pt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPI = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtPL = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtLS = New System.Windows.Forms.TextBox()
        Me.txtLS3Shrink = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtLS2Shrink = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtLS1Shrink = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.pbxGraph = New System.Windows.Forms.PictureBox()
        Me.AtterbergTableAdapter = New Labbie.LabbieDataSet2TableAdapters.AtterbergTableAdapter()
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox()
        Me.SamplesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label31 = New System.Windows.Forms.Label()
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
        Me.txtSampleIX = New System.Windows.Forms.TextBox()
        Me.SamplesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter()
        Me.cboLL1Tin = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cboLL2Tin = New System.Windows.Forms.ComboBox()
        Me.cboLL3Tin = New System.Windows.Forms.ComboBox()
        Me.cboPI2Tin = New System.Windows.Forms.ComboBox()
        Me.cboPI1Tin = New System.Windows.Forms.ComboBox()
        Me.cmdPotenExpan = New System.Windows.Forms.Button()
        Me.cmdRecalc = New System.Windows.Forms.Button()
        Me.cmdSetNP = New System.Windows.Forms.Button()
        Me.cmdSetSP = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtPas00020 = New System.Windows.Forms.TextBox()
        Me.pbxPotenExpan = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Dim SampleIXLabel As System.Windows.Forms.Label
        SampleIXLabel = New System.Windows.Forms.Label()
        CType(Me.AtterbergBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        CType(Me.pbxPotenExpan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SampleIXLabel
        '
        SampleIXLabel.AutoSize = True
        SampleIXLabel.Location = New System.Drawing.Point(8, 32)
        SampleIXLabel.Name = "SampleIXLabel"
        SampleIXLabel.Size = New System.Drawing.Size(58, 13)
        SampleIXLabel.TabIndex = 262
        SampleIXLabel.Text = "Sample IX:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(368, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 161
        Me.Label9.Text = "4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(304, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 160
        Me.Label20.Text = "3"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(248, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 159
        Me.Label6.Text = "2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(192, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(126, 32)
        Me.Label19.TabIndex = 158
        Me.Label19.Text = "Liquid Limit:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TMH 1 - Method A2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboTester
        '
        Me.cboTester.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTester.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTester.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTester.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "Tester", True))
        Me.cboTester.DisplayMember = "Project"
        Me.cboTester.FormattingEnabled = True
        Me.cboTester.Location = New System.Drawing.Point(240, 28)
        Me.cboTester.MaxLength = 50
        Me.cboTester.Name = "cboTester"
        Me.cboTester.Size = New System.Drawing.Size(88, 21)
        Me.cboTester.TabIndex = 6
        Me.cboTester.ValueMember = "ProjectNo"
        '
        'AtterbergBindingSource
        '
        Me.AtterbergBindingSource.DataMember = "Atterberg"
        Me.AtterbergBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(192, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 156
        Me.Label18.Text = "Tester:"
        '
        'dtpDateTested
        '
        Me.dtpDateTested.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateTested.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateTested.CustomFormat = "dd MMM yyyy"
        Me.dtpDateTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AtterbergBindingSource, "TestDate", True))
        Me.dtpDateTested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTested.Location = New System.Drawing.Point(416, 28)
        Me.dtpDateTested.Name = "dtpDateTested"
        Me.dtpDateTested.Size = New System.Drawing.Size(96, 20)
        Me.dtpDateTested.TabIndex = 8
        Me.dtpDateTested.Value = New Date(2007, 10, 3, 0, 0, 0, 0)
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(344, 32)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(69, 13)
        Me.lblDate.TabIndex = 154
        Me.lblDate.Text = "Date Tested:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(768, 28)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 130
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(688, 28)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 128
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'txtPI1MassTin
        '
        Me.txtPI1MassTin.BackColor = System.Drawing.Color.White
        Me.txtPI1MassTin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI1MassTin", True))
        Me.txtPI1MassTin.Location = New System.Drawing.Point(344, 188)
        Me.txtPI1MassTin.Name = "txtPI1MassTin"
        Me.txtPI1MassTin.Size = New System.Drawing.Size(56, 20)
        Me.txtPI1MassTin.TabIndex = 82
        Me.txtPI1MassTin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL3NoTaps
        '
        Me.txtLL3NoTaps.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL3NoTaps.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL3NoTaps", True))
        Me.txtLL3NoTaps.Location = New System.Drawing.Point(280, 208)
        Me.txtLL3NoTaps.Name = "txtLL3NoTaps"
        Me.txtLL3NoTaps.Size = New System.Drawing.Size(56, 20)
        Me.txtLL3NoTaps.TabIndex = 60
        Me.txtLL3NoTaps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL3MassTin
        '
        Me.txtLL3MassTin.BackColor = System.Drawing.Color.White
        Me.txtLL3MassTin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL3MassTin", True))
        Me.txtLL3MassTin.Location = New System.Drawing.Point(280, 188)
        Me.txtLL3MassTin.Name = "txtLL3MassTin"
        Me.txtLL3MassTin.Size = New System.Drawing.Size(56, 20)
        Me.txtLL3MassTin.TabIndex = 58
        Me.txtLL3MassTin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI1MassDry
        '
        Me.txtPI1MassDry.BackColor = System.Drawing.SystemColors.Window
        Me.txtPI1MassDry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI1MassDry", True))
        Me.txtPI1MassDry.Location = New System.Drawing.Point(344, 168)
        Me.txtPI1MassDry.Name = "txtPI1MassDry"
        Me.txtPI1MassDry.Size = New System.Drawing.Size(56, 20)
        Me.txtPI1MassDry.TabIndex = 80
        Me.txtPI1MassDry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI1MassWet
        '
        Me.txtPI1MassWet.BackColor = System.Drawing.SystemColors.Window
        Me.txtPI1MassWet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI1MassWet", True))
        Me.txtPI1MassWet.Location = New System.Drawing.Point(344, 148)
        Me.txtPI1MassWet.Name = "txtPI1MassWet"
        Me.txtPI1MassWet.Size = New System.Drawing.Size(56, 20)
        Me.txtPI1MassWet.TabIndex = 78
        Me.txtPI1MassWet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL3MassDry
        '
        Me.txtLL3MassDry.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL3MassDry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL3MassDry", True))
        Me.txtLL3MassDry.Location = New System.Drawing.Point(280, 168)
        Me.txtLL3MassDry.Name = "txtLL3MassDry"
        Me.txtLL3MassDry.Size = New System.Drawing.Size(56, 20)
        Me.txtLL3MassDry.TabIndex = 56
        Me.txtLL3MassDry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL3MassWet
        '
        Me.txtLL3MassWet.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL3MassWet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL3MassWet", True))
        Me.txtLL3MassWet.Location = New System.Drawing.Point(280, 148)
        Me.txtLL3MassWet.Name = "txtLL3MassWet"
        Me.txtLL3MassWet.Size = New System.Drawing.Size(56, 20)
        Me.txtLL3MassWet.TabIndex = 54
        Me.txtLL3MassWet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI1TinNo
        '
        Me.txtPI1TinNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtPI1TinNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI1TinNo", True))
        Me.txtPI1TinNo.Location = New System.Drawing.Point(344, 128)
        Me.txtPI1TinNo.Name = "txtPI1TinNo"
        Me.txtPI1TinNo.Size = New System.Drawing.Size(56, 20)
        Me.txtPI1TinNo.TabIndex = 76
        Me.txtPI1TinNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL2NoTaps
        '
        Me.txtLL2NoTaps.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL2NoTaps.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL2NoTaps", True))
        Me.txtLL2NoTaps.Location = New System.Drawing.Point(224, 208)
        Me.txtLL2NoTaps.Name = "txtLL2NoTaps"
        Me.txtLL2NoTaps.Size = New System.Drawing.Size(56, 20)
        Me.txtLL2NoTaps.TabIndex = 40
        Me.txtLL2NoTaps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL3TinNo
        '
        Me.txtLL3TinNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL3TinNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL3TinNo", True))
        Me.txtLL3TinNo.Location = New System.Drawing.Point(280, 128)
        Me.txtLL3TinNo.Name = "txtLL3TinNo"
        Me.txtLL3TinNo.Size = New System.Drawing.Size(56, 20)
        Me.txtLL3TinNo.TabIndex = 52
        Me.txtLL3TinNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL1NoTaps
        '
        Me.txtLL1NoTaps.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL1NoTaps.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL1NoTaps", True))
        Me.txtLL1NoTaps.Location = New System.Drawing.Point(168, 208)
        Me.txtLL1NoTaps.Name = "txtLL1NoTaps"
        Me.txtLL1NoTaps.Size = New System.Drawing.Size(56, 20)
        Me.txtLL1NoTaps.TabIndex = 20
        Me.txtLL1NoTaps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 212)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 13)
        Me.Label10.TabIndex = 134
        Me.Label10.Text = "No of Taps"
        '
        'txtLL2MassTin
        '
        Me.txtLL2MassTin.BackColor = System.Drawing.Color.White
        Me.txtLL2MassTin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL2MassTin", True))
        Me.txtLL2MassTin.Location = New System.Drawing.Point(224, 188)
        Me.txtLL2MassTin.Name = "txtLL2MassTin"
        Me.txtLL2MassTin.Size = New System.Drawing.Size(56, 20)
        Me.txtLL2MassTin.TabIndex = 38
        Me.txtLL2MassTin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL2MassDry
        '
        Me.txtLL2MassDry.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL2MassDry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL2MassDry", True))
        Me.txtLL2MassDry.Location = New System.Drawing.Point(224, 168)
        Me.txtLL2MassDry.Name = "txtLL2MassDry"
        Me.txtLL2MassDry.Size = New System.Drawing.Size(56, 20)
        Me.txtLL2MassDry.TabIndex = 36
        Me.txtLL2MassDry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL1MassTin
        '
        Me.txtLL1MassTin.BackColor = System.Drawing.Color.White
        Me.txtLL1MassTin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL1MassTin", True))
        Me.txtLL1MassTin.Location = New System.Drawing.Point(168, 188)
        Me.txtLL1MassTin.Name = "txtLL1MassTin"
        Me.txtLL1MassTin.Size = New System.Drawing.Size(56, 20)
        Me.txtLL1MassTin.TabIndex = 18
        Me.txtLL1MassTin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "Mass of Tin (g)"
        '
        'txtLL1MassDry
        '
        Me.txtLL1MassDry.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL1MassDry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL1MassDry", True))
        Me.txtLL1MassDry.Location = New System.Drawing.Point(168, 168)
        Me.txtLL1MassDry.Name = "txtLL1MassDry"
        Me.txtLL1MassDry.Size = New System.Drawing.Size(56, 20)
        Me.txtLL1MassDry.TabIndex = 16
        Me.txtLL1MassDry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 13)
        Me.Label8.TabIndex = 128
        Me.Label8.Text = "Mass Tin + Dry Soil (g)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(192, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 125
        Me.Label4.Text = "1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(128, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 124
        Me.Label5.Text = "Test:"
        '
        'txtLL2MassWet
        '
        Me.txtLL2MassWet.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL2MassWet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL2MassWet", True))
        Me.txtLL2MassWet.Location = New System.Drawing.Point(224, 148)
        Me.txtLL2MassWet.Name = "txtLL2MassWet"
        Me.txtLL2MassWet.Size = New System.Drawing.Size(56, 20)
        Me.txtLL2MassWet.TabIndex = 34
        Me.txtLL2MassWet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL2TinNo
        '
        Me.txtLL2TinNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL2TinNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL2TinNo", True))
        Me.txtLL2TinNo.Location = New System.Drawing.Point(224, 128)
        Me.txtLL2TinNo.Name = "txtLL2TinNo"
        Me.txtLL2TinNo.Size = New System.Drawing.Size(56, 20)
        Me.txtLL2TinNo.TabIndex = 32
        Me.txtLL2TinNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL1MassWet
        '
        Me.txtLL1MassWet.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL1MassWet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL1MassWet", True))
        Me.txtLL1MassWet.Location = New System.Drawing.Point(168, 148)
        Me.txtLL1MassWet.Name = "txtLL1MassWet"
        Me.txtLL1MassWet.Size = New System.Drawing.Size(56, 20)
        Me.txtLL1MassWet.TabIndex = 14
        Me.txtLL1MassWet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 13)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "Mass Tin + Wet Soil (g)"
        '
        'txtLL1TinNo
        '
        Me.txtLL1TinNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtLL1TinNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL1TinNo", True))
        Me.txtLL1TinNo.Location = New System.Drawing.Point(168, 128)
        Me.txtLL1TinNo.Name = "txtLL1TinNo"
        Me.txtLL1TinNo.Size = New System.Drawing.Size(56, 20)
        Me.txtLL1TinNo.TabIndex = 12
        Me.txtLL1TinNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 118
        Me.Label2.Text = "Tin (Container) Number"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(424, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 167
        Me.Label1.Text = "5"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtPI2MassTin
        '
        Me.txtPI2MassTin.BackColor = System.Drawing.Color.White
        Me.txtPI2MassTin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI2MassTin", True))
        Me.txtPI2MassTin.Location = New System.Drawing.Point(400, 188)
        Me.txtPI2MassTin.Name = "txtPI2MassTin"
        Me.txtPI2MassTin.Size = New System.Drawing.Size(56, 20)
        Me.txtPI2MassTin.TabIndex = 102
        Me.txtPI2MassTin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI2MassDry
        '
        Me.txtPI2MassDry.BackColor = System.Drawing.SystemColors.Window
        Me.txtPI2MassDry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI2MassDry", True))
        Me.txtPI2MassDry.Location = New System.Drawing.Point(400, 168)
        Me.txtPI2MassDry.Name = "txtPI2MassDry"
        Me.txtPI2MassDry.Size = New System.Drawing.Size(56, 20)
        Me.txtPI2MassDry.TabIndex = 100
        Me.txtPI2MassDry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI2MassWet
        '
        Me.txtPI2MassWet.BackColor = System.Drawing.SystemColors.Window
        Me.txtPI2MassWet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI2MassWet", True))
        Me.txtPI2MassWet.Location = New System.Drawing.Point(400, 148)
        Me.txtPI2MassWet.Name = "txtPI2MassWet"
        Me.txtPI2MassWet.Size = New System.Drawing.Size(56, 20)
        Me.txtPI2MassWet.TabIndex = 98
        Me.txtPI2MassWet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI2TinNo
        '
        Me.txtPI2TinNo.BackColor = System.Drawing.SystemColors.Window
        Me.txtPI2TinNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI2TinNo", True))
        Me.txtPI2TinNo.Location = New System.Drawing.Point(400, 128)
        Me.txtPI2TinNo.Name = "txtPI2TinNo"
        Me.txtPI2TinNo.Size = New System.Drawing.Size(56, 20)
        Me.txtPI2TinNo.TabIndex = 96
        Me.txtPI2TinNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(336, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(126, 32)
        Me.Label15.TabIndex = 169
        Me.Label15.Text = "Plasticity Index:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TMH 1" & _
            " - Method A3"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtPI2MC
        '
        Me.txtPI2MC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPI2MC.Location = New System.Drawing.Point(400, 288)
        Me.txtPI2MC.Name = "txtPI2MC"
        Me.txtPI2MC.ReadOnly = True
        Me.txtPI2MC.Size = New System.Drawing.Size(56, 20)
        Me.txtPI2MC.TabIndex = 108
        Me.txtPI2MC.TabStop = False
        Me.txtPI2MC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI2MassDrySoil
        '
        Me.txtPI2MassDrySoil.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPI2MassDrySoil.Location = New System.Drawing.Point(400, 268)
        Me.txtPI2MassDrySoil.Name = "txtPI2MassDrySoil"
        Me.txtPI2MassDrySoil.ReadOnly = True
        Me.txtPI2MassDrySoil.Size = New System.Drawing.Size(56, 20)
        Me.txtPI2MassDrySoil.TabIndex = 106
        Me.txtPI2MassDrySoil.TabStop = False
        Me.txtPI2MassDrySoil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI2MassWater
        '
        Me.txtPI2MassWater.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPI2MassWater.Location = New System.Drawing.Point(400, 248)
        Me.txtPI2MassWater.Name = "txtPI2MassWater"
        Me.txtPI2MassWater.ReadOnly = True
        Me.txtPI2MassWater.Size = New System.Drawing.Size(56, 20)
        Me.txtPI2MassWater.TabIndex = 104
        Me.txtPI2MassWater.TabStop = False
        Me.txtPI2MassWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI1MC
        '
        Me.txtPI1MC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPI1MC.Location = New System.Drawing.Point(344, 288)
        Me.txtPI1MC.Name = "txtPI1MC"
        Me.txtPI1MC.ReadOnly = True
        Me.txtPI1MC.Size = New System.Drawing.Size(56, 20)
        Me.txtPI1MC.TabIndex = 88
        Me.txtPI1MC.TabStop = False
        Me.txtPI1MC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL
        '
        Me.txtLL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL", True))
        Me.txtLL.Location = New System.Drawing.Point(280, 308)
        Me.txtLL.Name = "txtLL"
        Me.txtLL.Size = New System.Drawing.Size(56, 20)
        Me.txtLL.TabIndex = 70
        Me.txtLL.TabStop = False
        Me.txtLL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL3MC
        '
        Me.txtLL3MC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL3MC.Location = New System.Drawing.Point(280, 288)
        Me.txtLL3MC.Name = "txtLL3MC"
        Me.txtLL3MC.ReadOnly = True
        Me.txtLL3MC.Size = New System.Drawing.Size(56, 20)
        Me.txtLL3MC.TabIndex = 68
        Me.txtLL3MC.TabStop = False
        Me.txtLL3MC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI1MassDrySoil
        '
        Me.txtPI1MassDrySoil.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPI1MassDrySoil.Location = New System.Drawing.Point(344, 268)
        Me.txtPI1MassDrySoil.Name = "txtPI1MassDrySoil"
        Me.txtPI1MassDrySoil.ReadOnly = True
        Me.txtPI1MassDrySoil.Size = New System.Drawing.Size(56, 20)
        Me.txtPI1MassDrySoil.TabIndex = 86
        Me.txtPI1MassDrySoil.TabStop = False
        Me.txtPI1MassDrySoil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPI1MassWater
        '
        Me.txtPI1MassWater.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPI1MassWater.Location = New System.Drawing.Point(344, 248)
        Me.txtPI1MassWater.Name = "txtPI1MassWater"
        Me.txtPI1MassWater.ReadOnly = True
        Me.txtPI1MassWater.Size = New System.Drawing.Size(56, 20)
        Me.txtPI1MassWater.TabIndex = 84
        Me.txtPI1MassWater.TabStop = False
        Me.txtPI1MassWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL3MassDrySoil
        '
        Me.txtLL3MassDrySoil.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL3MassDrySoil.Location = New System.Drawing.Point(280, 268)
        Me.txtLL3MassDrySoil.Name = "txtLL3MassDrySoil"
        Me.txtLL3MassDrySoil.ReadOnly = True
        Me.txtLL3MassDrySoil.Size = New System.Drawing.Size(56, 20)
        Me.txtLL3MassDrySoil.TabIndex = 66
        Me.txtLL3MassDrySoil.TabStop = False
        Me.txtLL3MassDrySoil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL3MassWater
        '
        Me.txtLL3MassWater.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL3MassWater.Location = New System.Drawing.Point(280, 248)
        Me.txtLL3MassWater.Name = "txtLL3MassWater"
        Me.txtLL3MassWater.ReadOnly = True
        Me.txtLL3MassWater.Size = New System.Drawing.Size(56, 20)
        Me.txtLL3MassWater.TabIndex = 64
        Me.txtLL3MassWater.TabStop = False
        Me.txtLL3MassWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTap3
        '
        Me.txtTap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTap3.Location = New System.Drawing.Point(280, 228)
        Me.txtTap3.Name = "txtTap3"
        Me.txtTap3.ReadOnly = True
        Me.txtTap3.Size = New System.Drawing.Size(56, 20)
        Me.txtTap3.TabIndex = 62
        Me.txtTap3.TabStop = False
        Me.txtTap3.Text = "28 – 35"
        Me.txtTap3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(8, 312)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(262, 13)
        Me.Label11.TabIndex = 182
        Me.Label11.Text = "Liquid Limit = MC @ 25 Taps (Log-Linear interpolation)"
        '
        'txtLL2MC
        '
        Me.txtLL2MC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL2MC.Location = New System.Drawing.Point(224, 288)
        Me.txtLL2MC.Name = "txtLL2MC"
        Me.txtLL2MC.ReadOnly = True
        Me.txtLL2MC.Size = New System.Drawing.Size(56, 20)
        Me.txtLL2MC.TabIndex = 48
        Me.txtLL2MC.TabStop = False
        Me.txtLL2MC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL2MassDrySoil
        '
        Me.txtLL2MassDrySoil.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL2MassDrySoil.Location = New System.Drawing.Point(224, 268)
        Me.txtLL2MassDrySoil.Name = "txtLL2MassDrySoil"
        Me.txtLL2MassDrySoil.ReadOnly = True
        Me.txtLL2MassDrySoil.Size = New System.Drawing.Size(56, 20)
        Me.txtLL2MassDrySoil.TabIndex = 46
        Me.txtLL2MassDrySoil.TabStop = False
        Me.txtLL2MassDrySoil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL1MC
        '
        Me.txtLL1MC.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL1MC.Location = New System.Drawing.Point(168, 288)
        Me.txtLL1MC.Name = "txtLL1MC"
        Me.txtLL1MC.ReadOnly = True
        Me.txtLL1MC.Size = New System.Drawing.Size(56, 20)
        Me.txtLL1MC.TabIndex = 28
        Me.txtLL1MC.TabStop = False
        Me.txtLL1MC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 292)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 13)
        Me.Label12.TabIndex = 178
        Me.Label12.Text = "Moisture Content"
        '
        'txtLL1MassDrySoil
        '
        Me.txtLL1MassDrySoil.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL1MassDrySoil.Location = New System.Drawing.Point(168, 268)
        Me.txtLL1MassDrySoil.Name = "txtLL1MassDrySoil"
        Me.txtLL1MassDrySoil.ReadOnly = True
        Me.txtLL1MassDrySoil.Size = New System.Drawing.Size(56, 20)
        Me.txtLL1MassDrySoil.TabIndex = 26
        Me.txtLL1MassDrySoil.TabStop = False
        Me.txtLL1MassDrySoil.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 272)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(98, 13)
        Me.Label13.TabIndex = 176
        Me.Label13.Text = "Mass of Dry Soil (g)"
        '
        'txtLL2MassWater
        '
        Me.txtLL2MassWater.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL2MassWater.Location = New System.Drawing.Point(224, 248)
        Me.txtLL2MassWater.Name = "txtLL2MassWater"
        Me.txtLL2MassWater.ReadOnly = True
        Me.txtLL2MassWater.Size = New System.Drawing.Size(56, 20)
        Me.txtLL2MassWater.TabIndex = 44
        Me.txtLL2MassWater.TabStop = False
        Me.txtLL2MassWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTap2
        '
        Me.txtTap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTap2.Location = New System.Drawing.Point(224, 228)
        Me.txtTap2.Name = "txtTap2"
        Me.txtTap2.ReadOnly = True
        Me.txtTap2.Size = New System.Drawing.Size(56, 20)
        Me.txtTap2.TabIndex = 42
        Me.txtTap2.TabStop = False
        Me.txtTap2.Text = "22 – 28"
        Me.txtTap2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLL1MassWater
        '
        Me.txtLL1MassWater.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL1MassWater.Location = New System.Drawing.Point(168, 248)
        Me.txtLL1MassWater.Name = "txtLL1MassWater"
        Me.txtLL1MassWater.ReadOnly = True
        Me.txtLL1MassWater.Size = New System.Drawing.Size(56, 20)
        Me.txtLL1MassWater.TabIndex = 24
        Me.txtLL1MassWater.TabStop = False
        Me.txtLL1MassWater.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 252)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(91, 13)
        Me.Label14.TabIndex = 172
        Me.Label14.Text = "Mass of Water (g)"
        '
        'txtTap1
        '
        Me.txtTap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTap1.Location = New System.Drawing.Point(168, 228)
        Me.txtTap1.Name = "txtTap1"
        Me.txtTap1.ReadOnly = True
        Me.txtTap1.Size = New System.Drawing.Size(56, 20)
        Me.txtTap1.TabIndex = 22
        Me.txtTap1.TabStop = False
        Me.txtTap1.Text = "15 – 22"
        Me.txtTap1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 232)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 13)
        Me.Label16.TabIndex = 170
        Me.Label16.Text = "Ideal Tap ranges:"
        '
        'txtLL1pt
        '
        Me.txtLL1pt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLL1pt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL1pt", True))
        Me.txtLL1pt.Location = New System.Drawing.Point(280, 328)
        Me.txtLL1pt.Name = "txtLL1pt"
        Me.txtLL1pt.ReadOnly = True
        Me.txtLL1pt.Size = New System.Drawing.Size(56, 20)
        Me.txtLL1pt.TabIndex = 72
        Me.txtLL1pt.TabStop = False
        Me.txtLL1pt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 332)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(243, 13)
        Me.Label17.TabIndex = 200
        Me.Label17.Text = "One-Point Liquid Limit (for information, from Test 2)"
        '
        'txtPI
        '
        Me.txtPI.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPI.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI", True))
        Me.txtPI.Location = New System.Drawing.Point(344, 368)
        Me.txtPI.Name = "txtPI"
        Me.txtPI.Size = New System.Drawing.Size(56, 20)
        Me.txtPI.TabIndex = 92
        Me.txtPI.TabStop = False
        Me.txtPI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 372)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(123, 13)
        Me.Label21.TabIndex = 208
        Me.Label21.Text = "Plasticity Index = LL - PL"
        '
        'txtPL
        '
        Me.txtPL.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPL.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PL", True))
        Me.txtPL.Location = New System.Drawing.Point(344, 348)
        Me.txtPL.Name = "txtPL"
        Me.txtPL.ReadOnly = True
        Me.txtPL.Size = New System.Drawing.Size(56, 20)
        Me.txtPL.TabIndex = 90
        Me.txtPL.TabStop = False
        Me.txtPL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 352)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(235, 13)
        Me.Label22.TabIndex = 204
        Me.Label22.Text = "Plastic Limit PL = Average Moisture Content (A3)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(304, 432)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 227
        Me.Label23.Text = "3"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(248, 432)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 226
        Me.Label24.Text = "2"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(128, 396)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(244, 16)
        Me.Label25.TabIndex = 225
        Me.Label25.Text = "Linear Shrinkage: TMH 1 - Method A4"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtLS
        '
        Me.txtLS.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtLS.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LS", True))
        Me.txtLS.Location = New System.Drawing.Point(344, 452)
        Me.txtLS.Name = "txtLS"
        Me.txtLS.Size = New System.Drawing.Size(56, 20)
        Me.txtLS.TabIndex = 116
        Me.txtLS.TabStop = False
        Me.txtLS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLS3Shrink
        '
        Me.txtLS3Shrink.BackColor = System.Drawing.SystemColors.Window
        Me.txtLS3Shrink.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LS3Shrink", True))
        Me.txtLS3Shrink.Location = New System.Drawing.Point(280, 452)
        Me.txtLS3Shrink.Name = "txtLS3Shrink"
        Me.txtLS3Shrink.Size = New System.Drawing.Size(56, 20)
        Me.txtLS3Shrink.TabIndex = 114
        Me.txtLS3Shrink.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(192, 432)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 218
        Me.Label27.Text = "1"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 416)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(393, 13)
        Me.Label28.TabIndex = 217
        Me.Label28.Text = "Fill in under the Liquid Limit Test from which the material was used (usually Tes" & _
            "t 3):"
        '
        'txtLS2Shrink
        '
        Me.txtLS2Shrink.BackColor = System.Drawing.SystemColors.Window
        Me.txtLS2Shrink.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LS2Shrink", True))
        Me.txtLS2Shrink.Location = New System.Drawing.Point(224, 452)
        Me.txtLS2Shrink.Name = "txtLS2Shrink"
        Me.txtLS2Shrink.Size = New System.Drawing.Size(56, 20)
        Me.txtLS2Shrink.TabIndex = 112
        Me.txtLS2Shrink.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(336, 432)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(87, 13)
        Me.Label29.TabIndex = 213
        Me.Label29.Text = "Linear Shrinkage"
        '
        'txtLS1Shrink
        '
        Me.txtLS1Shrink.BackColor = System.Drawing.SystemColors.Window
        Me.txtLS1Shrink.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LS1Shrink", True))
        Me.txtLS1Shrink.Location = New System.Drawing.Point(168, 452)
        Me.txtLS1Shrink.Name = "txtLS1Shrink"
        Me.txtLS1Shrink.Size = New System.Drawing.Size(56, 20)
        Me.txtLS1Shrink.TabIndex = 110
        Me.txtLS1Shrink.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 452)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(80, 13)
        Me.Label30.TabIndex = 211
        Me.Label30.Text = "Shrinkage (mm)"
        '
        'pbxGraph
        '
        Me.pbxGraph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.pbxGraph.BackColor = System.Drawing.Color.White
        Me.pbxGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxGraph.Location = New System.Drawing.Point(464, 108)
        Me.pbxGraph.Name = "pbxGraph"
        Me.pbxGraph.Size = New System.Drawing.Size(376, 364)
        Me.pbxGraph.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxGraph.TabIndex = 228
        Me.pbxGraph.TabStop = False
        '
        'AtterbergTableAdapter
        '
        Me.AtterbergTableAdapter.ClearBeforeFill = True
        '
        'cboSampleGoTo
        '
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DataSource = Me.SamplesBindingSource
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(424, 0)
        Me.cboSampleGoTo.MaxDropDownItems = 20
        Me.cboSampleGoTo.MaxLength = 50
        Me.cboSampleGoTo.Name = "cboSampleGoTo"
        Me.cboSampleGoTo.Size = New System.Drawing.Size(88, 21)
        Me.cboSampleGoTo.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cboSampleGoTo, "Add Test For New Samples")
        Me.cboSampleGoTo.ValueMember = "SampleIX"
        '
        'SamplesBindingSource
        '
        Me.SamplesBindingSource.DataMember = "Samples"
        Me.SamplesBindingSource.DataSource = Me.LabbieDataSet2
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(328, 4)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(94, 13)
        Me.Label31.TabIndex = 258
        Me.Label31.Text = "Go to Sample No.:"
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindNav.BindingSource = Me.AtterbergBindingSource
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
        Me.BindNav.Size = New System.Drawing.Size(845, 25)
        Me.BindNav.TabIndex = 257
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
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "SampleIX", True))
        Me.txtSampleIX.Location = New System.Drawing.Point(72, 28)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.Size = New System.Drawing.Size(72, 20)
        Me.txtSampleIX.TabIndex = 4
        '
        'SamplesTableAdapter
        '
        Me.SamplesTableAdapter.ClearBeforeFill = True
        '
        'cboLL1Tin
        '
        Me.cboLL1Tin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLL1Tin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLL1Tin.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLL1Tin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL1TinNo", True))
        Me.cboLL1Tin.DisplayMember = "TinNo"
        Me.cboLL1Tin.DropDownWidth = 90
        Me.cboLL1Tin.FormattingEnabled = True
        Me.cboLL1Tin.Location = New System.Drawing.Point(168, 108)
        Me.cboLL1Tin.MaxDropDownItems = 20
        Me.cboLL1Tin.MaxLength = 50
        Me.cboLL1Tin.Name = "cboLL1Tin"
        Me.cboLL1Tin.Size = New System.Drawing.Size(56, 21)
        Me.cboLL1Tin.TabIndex = 10
        Me.cboLL1Tin.ValueMember = "TinNo"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 112)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(117, 13)
        Me.Label32.TabIndex = 265
        Me.Label32.Text = "Change Tin Number to:"
        '
        'cboLL2Tin
        '
        Me.cboLL2Tin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLL2Tin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLL2Tin.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLL2Tin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL2TinNo", True))
        Me.cboLL2Tin.DisplayMember = "TinNo"
        Me.cboLL2Tin.DropDownWidth = 90
        Me.cboLL2Tin.FormattingEnabled = True
        Me.cboLL2Tin.Location = New System.Drawing.Point(224, 108)
        Me.cboLL2Tin.MaxDropDownItems = 20
        Me.cboLL2Tin.MaxLength = 50
        Me.cboLL2Tin.Name = "cboLL2Tin"
        Me.cboLL2Tin.Size = New System.Drawing.Size(56, 21)
        Me.cboLL2Tin.TabIndex = 30
        Me.cboLL2Tin.ValueMember = "TinNo"
        '
        'cboLL3Tin
        '
        Me.cboLL3Tin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLL3Tin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLL3Tin.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLL3Tin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "LL3TinNo", True))
        Me.cboLL3Tin.DisplayMember = "TinNo"
        Me.cboLL3Tin.DropDownWidth = 90
        Me.cboLL3Tin.FormattingEnabled = True
        Me.cboLL3Tin.Location = New System.Drawing.Point(280, 108)
        Me.cboLL3Tin.MaxDropDownItems = 20
        Me.cboLL3Tin.MaxLength = 50
        Me.cboLL3Tin.Name = "cboLL3Tin"
        Me.cboLL3Tin.Size = New System.Drawing.Size(56, 21)
        Me.cboLL3Tin.TabIndex = 50
        Me.cboLL3Tin.ValueMember = "TinNo"
        '
        'cboPI2Tin
        '
        Me.cboPI2Tin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPI2Tin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPI2Tin.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPI2Tin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI2TinNo", True))
        Me.cboPI2Tin.DisplayMember = "TinNo"
        Me.cboPI2Tin.DropDownWidth = 90
        Me.cboPI2Tin.FormattingEnabled = True
        Me.cboPI2Tin.Location = New System.Drawing.Point(400, 108)
        Me.cboPI2Tin.MaxDropDownItems = 20
        Me.cboPI2Tin.MaxLength = 50
        Me.cboPI2Tin.Name = "cboPI2Tin"
        Me.cboPI2Tin.Size = New System.Drawing.Size(56, 21)
        Me.cboPI2Tin.TabIndex = 94
        Me.cboPI2Tin.ValueMember = "TinNo"
        '
        'cboPI1Tin
        '
        Me.cboPI1Tin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPI1Tin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPI1Tin.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPI1Tin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "PI1TinNo", True))
        Me.cboPI1Tin.DisplayMember = "TinNo"
        Me.cboPI1Tin.DropDownWidth = 90
        Me.cboPI1Tin.FormattingEnabled = True
        Me.cboPI1Tin.Location = New System.Drawing.Point(344, 108)
        Me.cboPI1Tin.MaxDropDownItems = 20
        Me.cboPI1Tin.MaxLength = 50
        Me.cboPI1Tin.Name = "cboPI1Tin"
        Me.cboPI1Tin.Size = New System.Drawing.Size(56, 21)
        Me.cboPI1Tin.TabIndex = 74
        Me.cboPI1Tin.ValueMember = "TinNo"
        '
        'cmdPotenExpan
        '
        Me.cmdPotenExpan.Location = New System.Drawing.Point(616, 76)
        Me.cmdPotenExpan.Name = "cmdPotenExpan"
        Me.cmdPotenExpan.Size = New System.Drawing.Size(88, 27)
        Me.cmdPotenExpan.TabIndex = 124
        Me.cmdPotenExpan.Text = "Expansiveness"
        Me.ToolTip1.SetToolTip(Me.cmdPotenExpan, "Plot Potential Expansiveness (van der Merwe diagram)")
        Me.cmdPotenExpan.UseVisualStyleBackColor = True
        '
        'cmdRecalc
        '
        Me.cmdRecalc.Location = New System.Drawing.Point(464, 76)
        Me.cmdRecalc.Name = "cmdRecalc"
        Me.cmdRecalc.Size = New System.Drawing.Size(88, 27)
        Me.cmdRecalc.TabIndex = 118
        Me.cmdRecalc.Text = "Recalc/Plot LL"
        Me.ToolTip1.SetToolTip(Me.cmdRecalc, "Recalculate all limits, Plot Liquid Limit")
        Me.cmdRecalc.UseVisualStyleBackColor = True
        '
        'cmdSetNP
        '
        Me.cmdSetNP.Location = New System.Drawing.Point(552, 76)
        Me.cmdSetNP.Name = "cmdSetNP"
        Me.cmdSetNP.Size = New System.Drawing.Size(32, 27)
        Me.cmdSetNP.TabIndex = 120
        Me.cmdSetNP.Text = "NP"
        Me.ToolTip1.SetToolTip(Me.cmdSetNP, "If the liquid limit cannot be determined, both the liquid limit and the plasticit" & _
                "y index" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are reported as N" & _
                "P (Non-Plastic) if there is no shrinkage at all according to Method A4.")
        Me.cmdSetNP.UseVisualStyleBackColor = True
        '
        'cmdSetSP
        '
        Me.cmdSetSP.Location = New System.Drawing.Point(584, 76)
        Me.cmdSetSP.Name = "cmdSetSP"
        Me.cmdSetSP.Size = New System.Drawing.Size(32, 27)
        Me.cmdSetSP.TabIndex = 122
        Me.cmdSetSP.Text = "SP"
        Me.ToolTip1.SetToolTip(Me.cmdSetSP, "If the liquid limit cannot be determined, both the liquid limit and the plasticit" & _
                "y index" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "are reported as S" & _
                "P (Slightly Plastic) if there is slight shrinkage according to Method A4.")
        Me.cmdSetSP.UseVisualStyleBackColor = True
        '
        'txtPas00020
        '
        Me.txtPas00020.BackColor = System.Drawing.SystemColors.Window
        Me.txtPas00020.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AtterbergBindingSource, "Pas00020", True))
        Me.txtPas00020.Location = New System.Drawing.Point(752, 80)
        Me.txtPas00020.MaxLength = 6
        Me.txtPas00020.Name = "txtPas00020"
        Me.txtPas00020.Size = New System.Drawing.Size(56, 20)
        Me.txtPas00020.TabIndex = 126
        Me.txtPas00020.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtPas00020, "% Passing the 2 micron (0.002 mm) sieve - from Hydro Analysis")
        '
        'pbxPotenExpan
        '
        Me.pbxPotenExpan.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)), System.Windows.Forms.AnchorStyles)
        Me.pbxPotenExpan.BackColor = System.Drawing.Color.White
        Me.pbxPotenExpan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxPotenExpan.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.AtterbergBindingSource, "ExpanChart", True))
        Me.pbxPotenExpan.Location = New System.Drawing.Point(464, 108)
        Me.pbxPotenExpan.Name = "pbxPotenExpan"
        Me.pbxPotenExpan.Size = New System.Drawing.Size(376, 364)
        Me.pbxPotenExpan.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxPotenExpan.TabIndex = 268
        Me.pbxPotenExpan.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(712, 84)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(38, 13)
        Me.Label26.TabIndex = 270
        Me.Label26.Text = "% Clay"
        '
        'frmTestAtterberg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(845, 477)
        Me.Controls.Add(Me.txtPas00020)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.cmdSetSP)
        Me.Controls.Add(Me.cmdSetNP)
        Me.Controls.Add(Me.cmdRecalc)
        Me.Controls.Add(Me.cmdPotenExpan)
        Me.Controls.Add(Me.cboPI2Tin)
        Me.Controls.Add(Me.cboPI1Tin)
        Me.Controls.Add(Me.cboLL3Tin)
        Me.Controls.Add(Me.cboLL2Tin)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.cboLL1Tin)
        Me.Controls.Add(SampleIXLabel)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.BindNav)
        Me.Controls.Add(Me.pbxGraph)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtLS)
        Me.Controls.Add(Me.txtLS3Shrink)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.txtLS2Shrink)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.txtLS1Shrink)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtPI)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtPL)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtLL1pt)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtPI2MC)
        Me.Controls.Add(Me.txtPI2MassDrySoil)
        Me.Controls.Add(Me.txtPI2MassWater)
        Me.Controls.Add(Me.txtPI1MC)
        Me.Controls.Add(Me.txtLL)
        Me.Controls.Add(Me.txtLL3MC)
        Me.Controls.Add(Me.txtPI1MassDrySoil)
        Me.Controls.Add(Me.txtPI1MassWater)
        Me.Controls.Add(Me.txtLL3MassDrySoil)
        Me.Controls.Add(Me.txtLL3MassWater)
        Me.Controls.Add(Me.txtTap3)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtLL2MC)
        Me.Controls.Add(Me.txtLL2MassDrySoil)
        Me.Controls.Add(Me.txtLL1MC)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtLL1MassDrySoil)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtLL2MassWater)
        Me.Controls.Add(Me.txtTap2)
        Me.Controls.Add(Me.txtLL1MassWater)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtTap1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPI2MassTin)
        Me.Controls.Add(Me.txtPI2MassDry)
        Me.Controls.Add(Me.txtPI2MassWet)
        Me.Controls.Add(Me.txtPI2TinNo)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cboTester)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dtpDateTested)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtPI1MassTin)
        Me.Controls.Add(Me.txtLL3NoTaps)
        Me.Controls.Add(Me.txtLL3MassTin)
        Me.Controls.Add(Me.txtPI1MassDry)
        Me.Controls.Add(Me.txtPI1MassWet)
        Me.Controls.Add(Me.txtLL3MassDry)
        Me.Controls.Add(Me.txtLL3MassWet)
        Me.Controls.Add(Me.txtPI1TinNo)
        Me.Controls.Add(Me.txtLL2NoTaps)
        Me.Controls.Add(Me.txtLL3TinNo)
        Me.Controls.Add(Me.txtLL1NoTaps)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtLL2MassTin)
        Me.Controls.Add(Me.txtLL2MassDry)
        Me.Controls.Add(Me.txtLL1MassTin)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtLL1MassDry)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtLL2MassWet)
        Me.Controls.Add(Me.txtLL2TinNo)
        Me.Controls.Add(Me.txtLL1MassWet)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtLL1TinNo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pbxPotenExpan)
        Me.Name = "frmTestAtterberg"
        Me.Text = "Atterberg Limits - TMH1 Methods A2, A3. A4"
        CType(Me.AtterbergBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        CType(Me.pbxPotenExpan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
