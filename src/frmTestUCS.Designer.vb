<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestUCS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestUCS))
        Me.SampleIXLabel = New System.Windows.Forms.Label
        Me.cmdRecalc = New System.Windows.Forms.Button
        Me.cmdGraphPlot = New System.Windows.Forms.Button
        Me.txtSampleIX = New System.Windows.Forms.TextBox
        Me.UCSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox
        Me.SamplesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtUCS93 = New System.Windows.Forms.TextBox
        Me.txtUCS95 = New System.Windows.Forms.TextBox
        Me.txtUCS97 = New System.Windows.Forms.TextBox
        Me.txtUCS100 = New System.Windows.Forms.TextBox
        Me.txtUCS98 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtComp4 = New System.Windows.Forms.TextBox
        Me.txtUCS4 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cboTester = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.dtpDateTested = New System.Windows.Forms.DateTimePicker
        Me.lblDate = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.txtCompAvg2 = New System.Windows.Forms.TextBox
        Me.txtUCSavg2 = New System.Windows.Forms.TextBox
        Me.txtComp3 = New System.Windows.Forms.TextBox
        Me.txtUCS3 = New System.Windows.Forms.TextBox
        Me.txtCompAvg1 = New System.Windows.Forms.TextBox
        Me.txtUCSavg1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtComp2 = New System.Windows.Forms.TextBox
        Me.txtUCS2 = New System.Windows.Forms.TextBox
        Me.txtComp1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtUCS1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.pbxGraph = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtUCS90 = New System.Windows.Forms.TextBox
        Me.UCSTableAdapter = New Labbie.LabbieDataSet2TableAdapters.UCSTableAdapter
        Me.SamplesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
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
        Me.IndirectTensileStrengthLabel = New System.Windows.Forms.Label
        Me.CompactionLabel = New System.Windows.Forms.Label
        Me.txtITS1 = New System.Windows.Forms.TextBox
        Me.txtITSComp1 = New System.Windows.Forms.TextBox
        Me.txtITS2 = New System.Windows.Forms.TextBox
        Me.txtITSComp2 = New System.Windows.Forms.TextBox
        CType(Me.UCSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        Me.SuspendLayout()
        '
        'SampleIXLabel
        '
        Me.SampleIXLabel.AutoSize = True
        Me.SampleIXLabel.Location = New System.Drawing.Point(8, 32)
        Me.SampleIXLabel.Name = "SampleIXLabel"
        Me.SampleIXLabel.Size = New System.Drawing.Size(58, 13)
        Me.SampleIXLabel.TabIndex = 3
        Me.SampleIXLabel.Text = "Sample IX:"
        '
        'cmdRecalc
        '
        Me.cmdRecalc.Location = New System.Drawing.Point(416, 176)
        Me.cmdRecalc.Name = "cmdRecalc"
        Me.cmdRecalc.Size = New System.Drawing.Size(80, 27)
        Me.cmdRecalc.TabIndex = 36
        Me.cmdRecalc.Text = "Recalculate"
        Me.cmdRecalc.UseVisualStyleBackColor = True
        '
        'cmdGraphPlot
        '
        Me.cmdGraphPlot.Location = New System.Drawing.Point(416, 208)
        Me.cmdGraphPlot.Name = "cmdGraphPlot"
        Me.cmdGraphPlot.Size = New System.Drawing.Size(80, 27)
        Me.cmdGraphPlot.TabIndex = 37
        Me.cmdGraphPlot.Text = "&Plot Graph"
        Me.cmdGraphPlot.UseVisualStyleBackColor = True
        '
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "SampleIX", True))
        Me.txtSampleIX.Location = New System.Drawing.Point(72, 28)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.Size = New System.Drawing.Size(72, 20)
        Me.txtSampleIX.TabIndex = 4
        '
        'UCSBindingSource
        '
        Me.UCSBindingSource.DataMember = "UCS"
        Me.UCSBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.Label31.Location = New System.Drawing.Point(312, 4)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(94, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Go to Sample No.:"
        '
        'txtUCS93
        '
        Me.txtUCS93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtUCS93.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "UCS93", True))
        Me.txtUCS93.Location = New System.Drawing.Point(128, 212)
        Me.txtUCS93.Name = "txtUCS93"
        Me.txtUCS93.ReadOnly = True
        Me.txtUCS93.Size = New System.Drawing.Size(56, 20)
        Me.txtUCS93.TabIndex = 31
        Me.txtUCS93.TabStop = False
        Me.txtUCS93.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCS95
        '
        Me.txtUCS95.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtUCS95.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "UCS95", True))
        Me.txtUCS95.Location = New System.Drawing.Point(184, 212)
        Me.txtUCS95.Name = "txtUCS95"
        Me.txtUCS95.ReadOnly = True
        Me.txtUCS95.Size = New System.Drawing.Size(56, 20)
        Me.txtUCS95.TabIndex = 32
        Me.txtUCS95.TabStop = False
        Me.txtUCS95.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCS97
        '
        Me.txtUCS97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtUCS97.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "UCS97", True))
        Me.txtUCS97.Location = New System.Drawing.Point(240, 212)
        Me.txtUCS97.Name = "txtUCS97"
        Me.txtUCS97.ReadOnly = True
        Me.txtUCS97.Size = New System.Drawing.Size(56, 20)
        Me.txtUCS97.TabIndex = 33
        Me.txtUCS97.TabStop = False
        Me.txtUCS97.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCS100
        '
        Me.txtUCS100.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtUCS100.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "UCS100", True))
        Me.txtUCS100.Location = New System.Drawing.Point(352, 212)
        Me.txtUCS100.Name = "txtUCS100"
        Me.txtUCS100.ReadOnly = True
        Me.txtUCS100.Size = New System.Drawing.Size(56, 20)
        Me.txtUCS100.TabIndex = 35
        Me.txtUCS100.TabStop = False
        Me.txtUCS100.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCS98
        '
        Me.txtUCS98.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtUCS98.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "UCS98", True))
        Me.txtUCS98.Location = New System.Drawing.Point(296, 212)
        Me.txtUCS98.Name = "txtUCS98"
        Me.txtUCS98.ReadOnly = True
        Me.txtUCS98.Size = New System.Drawing.Size(56, 20)
        Me.txtUCS98.TabIndex = 34
        Me.txtUCS98.TabStop = False
        Me.txtUCS98.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 196)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(105, 13)
        Me.Label14.TabIndex = 316
        Me.Label14.Text = "Results: UCS at 90%"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(288, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(138, 32)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Proctor: Compaction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "around 90%"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtComp4
        '
        Me.txtComp4.BackColor = System.Drawing.SystemColors.Window
        Me.txtComp4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "Comp4", True))
        Me.txtComp4.Location = New System.Drawing.Point(352, 128)
        Me.txtComp4.Name = "txtComp4"
        Me.txtComp4.Size = New System.Drawing.Size(56, 20)
        Me.txtComp4.TabIndex = 23
        Me.txtComp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCS4
        '
        Me.txtUCS4.BackColor = System.Drawing.SystemColors.Window
        Me.txtUCS4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "UCS4", True))
        Me.txtUCS4.Location = New System.Drawing.Point(352, 108)
        Me.txtUCS4.Name = "txtUCS4"
        Me.txtUCS4.Size = New System.Drawing.Size(56, 20)
        Me.txtUCS4.TabIndex = 19
        Me.txtUCS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(376, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(320, 92)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "3"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(256, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(160, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(122, 32)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "MOD: Compaction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "around 100%"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboTester
        '
        Me.cboTester.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTester.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTester.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTester.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "Tester", True))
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
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Tester:"
        '
        'dtpDateTested
        '
        Me.dtpDateTested.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateTested.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateTested.CustomFormat = "dd MMM yyyy"
        Me.dtpDateTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.UCSBindingSource, "TestDate", True))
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
        Me.lblDate.TabIndex = 7
        Me.lblDate.Text = "Date Tested:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(424, 112)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(72, 27)
        Me.cmdCancel.TabIndex = 29
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(424, 80)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(72, 27)
        Me.cmdOK.TabIndex = 28
        Me.cmdOK.Text = "&OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'txtCompAvg2
        '
        Me.txtCompAvg2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompAvg2.Location = New System.Drawing.Point(320, 168)
        Me.txtCompAvg2.Name = "txtCompAvg2"
        Me.txtCompAvg2.ReadOnly = True
        Me.txtCompAvg2.Size = New System.Drawing.Size(64, 20)
        Me.txtCompAvg2.TabIndex = 27
        Me.txtCompAvg2.TabStop = False
        Me.txtCompAvg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCSavg2
        '
        Me.txtUCSavg2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtUCSavg2.Location = New System.Drawing.Point(320, 148)
        Me.txtUCSavg2.Name = "txtUCSavg2"
        Me.txtUCSavg2.ReadOnly = True
        Me.txtUCSavg2.Size = New System.Drawing.Size(64, 20)
        Me.txtUCSavg2.TabIndex = 25
        Me.txtUCSavg2.TabStop = False
        Me.txtUCSavg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtComp3
        '
        Me.txtComp3.BackColor = System.Drawing.SystemColors.Window
        Me.txtComp3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "Comp3", True))
        Me.txtComp3.Location = New System.Drawing.Point(296, 128)
        Me.txtComp3.Name = "txtComp3"
        Me.txtComp3.Size = New System.Drawing.Size(56, 20)
        Me.txtComp3.TabIndex = 22
        Me.txtComp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCS3
        '
        Me.txtUCS3.BackColor = System.Drawing.SystemColors.Window
        Me.txtUCS3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "UCS3", True))
        Me.txtUCS3.Location = New System.Drawing.Point(296, 108)
        Me.txtUCS3.Name = "txtUCS3"
        Me.txtUCS3.Size = New System.Drawing.Size(56, 20)
        Me.txtUCS3.TabIndex = 18
        Me.txtUCS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCompAvg1
        '
        Me.txtCompAvg1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCompAvg1.Location = New System.Drawing.Point(200, 168)
        Me.txtCompAvg1.Name = "txtCompAvg1"
        Me.txtCompAvg1.ReadOnly = True
        Me.txtCompAvg1.Size = New System.Drawing.Size(64, 20)
        Me.txtCompAvg1.TabIndex = 26
        Me.txtCompAvg1.TabStop = False
        Me.txtCompAvg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCSavg1
        '
        Me.txtUCSavg1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtUCSavg1.Location = New System.Drawing.Point(200, 148)
        Me.txtUCSavg1.Name = "txtUCSavg1"
        Me.txtUCSavg1.ReadOnly = True
        Me.txtUCSavg1.Size = New System.Drawing.Size(64, 20)
        Me.txtUCSavg1.TabIndex = 24
        Me.txtUCSavg1.TabStop = False
        Me.txtUCSavg1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(123, 13)
        Me.Label7.TabIndex = 282
        Me.Label7.Text = "Average Compaction (%)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 152)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 13)
        Me.Label8.TabIndex = 280
        Me.Label8.Text = "Average UCS (kPa)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(200, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(136, 92)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Test:"
        '
        'txtComp2
        '
        Me.txtComp2.BackColor = System.Drawing.SystemColors.Window
        Me.txtComp2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "Comp2", True))
        Me.txtComp2.Location = New System.Drawing.Point(232, 128)
        Me.txtComp2.Name = "txtComp2"
        Me.txtComp2.Size = New System.Drawing.Size(56, 20)
        Me.txtComp2.TabIndex = 21
        Me.txtComp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUCS2
        '
        Me.txtUCS2.BackColor = System.Drawing.SystemColors.Window
        Me.txtUCS2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "UCS2", True))
        Me.txtUCS2.Location = New System.Drawing.Point(232, 108)
        Me.txtUCS2.Name = "txtUCS2"
        Me.txtUCS2.Size = New System.Drawing.Size(56, 20)
        Me.txtUCS2.TabIndex = 17
        Me.txtUCS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtComp1
        '
        Me.txtComp1.BackColor = System.Drawing.SystemColors.Window
        Me.txtComp1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "Comp1", True))
        Me.txtComp1.Location = New System.Drawing.Point(176, 128)
        Me.txtComp1.Name = "txtComp1"
        Me.txtComp1.Size = New System.Drawing.Size(56, 20)
        Me.txtComp1.TabIndex = 20
        Me.txtComp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 274
        Me.Label3.Text = "Compaction (%)"
        '
        'txtUCS1
        '
        Me.txtUCS1.BackColor = System.Drawing.SystemColors.Window
        Me.txtUCS1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "UCS1", True))
        Me.txtUCS1.Location = New System.Drawing.Point(176, 108)
        Me.txtUCS1.Name = "txtUCS1"
        Me.txtUCS1.Size = New System.Drawing.Size(56, 20)
        Me.txtUCS1.TabIndex = 16
        Me.txtUCS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 13)
        Me.Label2.TabIndex = 272
        Me.Label2.Text = "Unconfined Compr. Strength (kPa)"
        '
        'pbxGraph
        '
        Me.pbxGraph.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pbxGraph.BackColor = System.Drawing.Color.White
        Me.pbxGraph.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxGraph.Location = New System.Drawing.Point(8, 240)
        Me.pbxGraph.Name = "pbxGraph"
        Me.pbxGraph.Size = New System.Drawing.Size(489, 241)
        Me.pbxGraph.TabIndex = 345
        Me.pbxGraph.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(144, 196)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 363
        Me.Label1.Text = "93%"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(200, 196)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 13)
        Me.Label10.TabIndex = 362
        Me.Label10.Text = "95%"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(256, 196)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 13)
        Me.Label16.TabIndex = 361
        Me.Label16.Text = "97%"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(312, 196)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 13)
        Me.Label23.TabIndex = 360
        Me.Label23.Text = "98%"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(368, 196)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 365
        Me.Label11.Text = "100%"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtUCS90
        '
        Me.txtUCS90.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtUCS90.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "UCS90", True))
        Me.txtUCS90.Location = New System.Drawing.Point(72, 212)
        Me.txtUCS90.Name = "txtUCS90"
        Me.txtUCS90.ReadOnly = True
        Me.txtUCS90.Size = New System.Drawing.Size(56, 20)
        Me.txtUCS90.TabIndex = 30
        Me.txtUCS90.TabStop = False
        Me.txtUCS90.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'UCSTableAdapter
        '
        Me.UCSTableAdapter.ClearBeforeFill = True
        '
        'SamplesTableAdapter
        '
        Me.SamplesTableAdapter.ClearBeforeFill = True
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindNav.BindingSource = Me.UCSBindingSource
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
        Me.BindNav.Size = New System.Drawing.Size(504, 25)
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
        'IndirectTensileStrengthLabel
        '
        Me.IndirectTensileStrengthLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.IndirectTensileStrengthLabel.AutoSize = True
        Me.IndirectTensileStrengthLabel.Location = New System.Drawing.Point(8, 490)
        Me.IndirectTensileStrengthLabel.Name = "IndirectTensileStrengthLabel"
        Me.IndirectTensileStrengthLabel.Size = New System.Drawing.Size(150, 13)
        Me.IndirectTensileStrengthLabel.TabIndex = 366
        Me.IndirectTensileStrengthLabel.Text = "Indirect Tensile Strength (kPa)"
        '
        'CompactionLabel
        '
        Me.CompactionLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CompactionLabel.AutoSize = True
        Me.CompactionLabel.Location = New System.Drawing.Point(8, 511)
        Me.CompactionLabel.Name = "CompactionLabel"
        Me.CompactionLabel.Size = New System.Drawing.Size(77, 13)
        Me.CompactionLabel.TabIndex = 367
        Me.CompactionLabel.Text = "Compaction(%)"
        '
        'txtITS1
        '
        Me.txtITS1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtITS1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "ITS1", True))
        Me.txtITS1.Location = New System.Drawing.Point(200, 487)
        Me.txtITS1.Name = "txtITS1"
        Me.txtITS1.Size = New System.Drawing.Size(64, 20)
        Me.txtITS1.TabIndex = 368
        '
        'txtITSComp1
        '
        Me.txtITSComp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtITSComp1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "ITSComp1", True))
        Me.txtITSComp1.Location = New System.Drawing.Point(200, 508)
        Me.txtITSComp1.Name = "txtITSComp1"
        Me.txtITSComp1.Size = New System.Drawing.Size(64, 20)
        Me.txtITSComp1.TabIndex = 369
        '
        'txtITS2
        '
        Me.txtITS2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtITS2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "ITS2", True))
        Me.txtITS2.Location = New System.Drawing.Point(320, 487)
        Me.txtITS2.Name = "txtITS2"
        Me.txtITS2.Size = New System.Drawing.Size(64, 20)
        Me.txtITS2.TabIndex = 370
        '
        'txtITSComp2
        '
        Me.txtITSComp2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtITSComp2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UCSBindingSource, "ITSComp2", True))
        Me.txtITSComp2.Location = New System.Drawing.Point(320, 508)
        Me.txtITSComp2.Name = "txtITSComp2"
        Me.txtITSComp2.Size = New System.Drawing.Size(64, 20)
        Me.txtITSComp2.TabIndex = 371
        '
        'frmTestUCS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(504, 535)
        Me.Controls.Add(Me.txtITSComp2)
        Me.Controls.Add(Me.txtITS2)
        Me.Controls.Add(Me.txtITSComp1)
        Me.Controls.Add(Me.txtITS1)
        Me.Controls.Add(Me.CompactionLabel)
        Me.Controls.Add(Me.IndirectTensileStrengthLabel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtUCS90)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cmdRecalc)
        Me.Controls.Add(Me.cmdGraphPlot)
        Me.Controls.Add(Me.SampleIXLabel)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.pbxGraph)
        Me.Controls.Add(Me.txtUCS93)
        Me.Controls.Add(Me.txtUCS95)
        Me.Controls.Add(Me.txtUCS97)
        Me.Controls.Add(Me.txtUCS100)
        Me.Controls.Add(Me.txtUCS98)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtComp4)
        Me.Controls.Add(Me.txtUCS4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cboTester)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dtpDateTested)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.txtCompAvg2)
        Me.Controls.Add(Me.txtUCSavg2)
        Me.Controls.Add(Me.txtComp3)
        Me.Controls.Add(Me.txtUCS3)
        Me.Controls.Add(Me.txtCompAvg1)
        Me.Controls.Add(Me.txtUCSavg1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtComp2)
        Me.Controls.Add(Me.txtUCS2)
        Me.Controls.Add(Me.txtComp1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtUCS1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BindNav)
        Me.Name = "frmTestUCS"
        Me.Text = "UCS & ITS - TMH1 Method A14 & A16"
        CType(Me.UCSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxGraph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdRecalc As System.Windows.Forms.Button
    Friend WithEvents cmdGraphPlot As System.Windows.Forms.Button
    Friend WithEvents txtSampleIX As System.Windows.Forms.TextBox
    Friend WithEvents cboSampleGoTo As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtUCS93 As System.Windows.Forms.TextBox
    Friend WithEvents txtUCS95 As System.Windows.Forms.TextBox
    Friend WithEvents txtUCS97 As System.Windows.Forms.TextBox
    Friend WithEvents txtUCS100 As System.Windows.Forms.TextBox
    Friend WithEvents txtUCS98 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtComp4 As System.Windows.Forms.TextBox
    Friend WithEvents txtUCS4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboTester As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dtpDateTested As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtCompAvg2 As System.Windows.Forms.TextBox
    Friend WithEvents txtUCSavg2 As System.Windows.Forms.TextBox
    Friend WithEvents txtComp3 As System.Windows.Forms.TextBox
    Friend WithEvents txtUCS3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCompAvg1 As System.Windows.Forms.TextBox
    Friend WithEvents txtUCSavg1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtComp2 As System.Windows.Forms.TextBox
    Friend WithEvents txtUCS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtComp1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUCS1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pbxGraph As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtUCS90 As System.Windows.Forms.TextBox
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents UCSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UCSTableAdapter As Labbie.LabbieDataSet2TableAdapters.UCSTableAdapter
    Friend WithEvents SamplesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SamplesTableAdapter As Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
    Friend WithEvents SampleIXLabel As System.Windows.Forms.Label
    Friend WithEvents BindNav As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IndirectTensileStrengthLabel As System.Windows.Forms.Label
    Friend WithEvents CompactionLabel As System.Windows.Forms.Label
    Friend WithEvents txtITS1 As System.Windows.Forms.TextBox
    Friend WithEvents txtITSComp1 As System.Windows.Forms.TextBox
    Friend WithEvents txtITS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtITSComp2 As System.Windows.Forms.TextBox

End Class
