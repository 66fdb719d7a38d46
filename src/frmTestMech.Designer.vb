<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestMech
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
        Dim SampleIXLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestMech))
        Me.cboTester = New System.Windows.Forms.ComboBox()
        Me.MechBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtpTested = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtPass00075 = New System.Windows.Forms.TextBox()
        Me.txtSMPan = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSM00075 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPass00150 = New System.Windows.Forms.TextBox()
        Me.txtPass00250 = New System.Windows.Forms.TextBox()
        Me.txtSM00150 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtSM00250 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtPass00425 = New System.Windows.Forms.TextBox()
        Me.txtSSPan = New System.Windows.Forms.TextBox()
        Me.txtSM00425 = New System.Windows.Forms.TextBox()
        Me.txtRetPan = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSS00075 = New System.Windows.Forms.TextBox()
        Me.txtSS00150 = New System.Windows.Forms.TextBox()
        Me.txtRet00075 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtRet00150 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSS00250 = New System.Windows.Forms.TextBox()
        Me.txtRet00250 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtRet00425 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox()
        Me.SamplesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.MechBindNav = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.MechTableAdapter = New Labbie.LabbieDataSet2TableAdapters.MechTableAdapter()
        Me.txtSampleIX = New System.Windows.Forms.TextBox()
        Me.txtPass02000 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SamplesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cmdGetSieve = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdRecalculate = New System.Windows.Forms.Button()
        Me.txtGM = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        SampleIXLabel = New System.Windows.Forms.Label()
        CType(Me.MechBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MechBindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MechBindNav.SuspendLayout()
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
        'cboTester
        '
        Me.cboTester.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTester.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTester.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTester.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "Tester", True))
        Me.cboTester.DisplayMember = "Project"
        Me.cboTester.FormattingEnabled = True
        Me.cboTester.Location = New System.Drawing.Point(88, 56)
        Me.cboTester.MaxLength = 50
        Me.cboTester.Name = "cboTester"
        Me.cboTester.Size = New System.Drawing.Size(96, 21)
        Me.cboTester.TabIndex = 6
        Me.cboTester.ValueMember = "ProjectNo"
        '
        'MechBindingSource
        '
        Me.MechBindingSource.DataMember = "Mech"
        Me.MechBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 5
        Me.Label18.Text = "Tester:"
        '
        'dtpTested
        '
        Me.dtpTested.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpTested.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpTested.CustomFormat = "dd MMM yyyy"
        Me.dtpTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MechBindingSource, "TestDate", True))
        Me.dtpTested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTested.Location = New System.Drawing.Point(88, 80)
        Me.dtpTested.Name = "dtpTested"
        Me.dtpTested.Size = New System.Drawing.Size(96, 20)
        Me.dtpTested.TabIndex = 8
        Me.dtpTested.Value = New Date(2009, 3, 5, 0, 0, 0, 0)
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(8, 84)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(69, 13)
        Me.lblDate.TabIndex = 7
        Me.lblDate.Text = "Date Tested:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(392, 64)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 54
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(392, 32)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 56
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(112, 288)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 13)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "Pan"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(112, 268)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "0.075"
        '
        'txtPass00075
        '
        Me.txtPass00075.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00075.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "Pass00075", True))
        Me.txtPass00075.Location = New System.Drawing.Point(320, 268)
        Me.txtPass00075.Name = "txtPass00075"
        Me.txtPass00075.ReadOnly = True
        Me.txtPass00075.Size = New System.Drawing.Size(56, 20)
        Me.txtPass00075.TabIndex = 50
        Me.txtPass00075.TabStop = False
        Me.txtPass00075.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSMPan
        '
        Me.txtSMPan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSMPan.Location = New System.Drawing.Point(264, 288)
        Me.txtSMPan.Name = "txtSMPan"
        Me.txtSMPan.ReadOnly = True
        Me.txtSMPan.Size = New System.Drawing.Size(56, 20)
        Me.txtSMPan.TabIndex = 40
        Me.txtSMPan.TabStop = False
        Me.txtSMPan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(112, 248)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "0.150"
        '
        'txtSM00075
        '
        Me.txtSM00075.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSM00075.Location = New System.Drawing.Point(264, 268)
        Me.txtSM00075.Name = "txtSM00075"
        Me.txtSM00075.ReadOnly = True
        Me.txtSM00075.Size = New System.Drawing.Size(56, 20)
        Me.txtSM00075.TabIndex = 38
        Me.txtSM00075.TabStop = False
        Me.txtSM00075.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(112, 228)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "0.250"
        '
        'txtPass00150
        '
        Me.txtPass00150.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00150.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "Pass00150", True))
        Me.txtPass00150.Location = New System.Drawing.Point(320, 248)
        Me.txtPass00150.Name = "txtPass00150"
        Me.txtPass00150.ReadOnly = True
        Me.txtPass00150.Size = New System.Drawing.Size(56, 20)
        Me.txtPass00150.TabIndex = 48
        Me.txtPass00150.TabStop = False
        Me.txtPass00150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass00250
        '
        Me.txtPass00250.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00250.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "Pass00250", True))
        Me.txtPass00250.Location = New System.Drawing.Point(320, 228)
        Me.txtPass00250.Name = "txtPass00250"
        Me.txtPass00250.ReadOnly = True
        Me.txtPass00250.Size = New System.Drawing.Size(56, 20)
        Me.txtPass00250.TabIndex = 46
        Me.txtPass00250.TabStop = False
        Me.txtPass00250.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSM00150
        '
        Me.txtSM00150.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSM00150.Location = New System.Drawing.Point(264, 248)
        Me.txtSM00150.Name = "txtSM00150"
        Me.txtSM00150.ReadOnly = True
        Me.txtSM00150.Size = New System.Drawing.Size(56, 20)
        Me.txtSM00150.TabIndex = 36
        Me.txtSM00150.TabStop = False
        Me.txtSM00150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(112, 208)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(34, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "0.425"
        '
        'txtSM00250
        '
        Me.txtSM00250.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSM00250.Location = New System.Drawing.Point(264, 228)
        Me.txtSM00250.Name = "txtSM00250"
        Me.txtSM00250.ReadOnly = True
        Me.txtSM00250.Size = New System.Drawing.Size(56, 20)
        Me.txtSM00250.TabIndex = 34
        Me.txtSM00250.TabStop = False
        Me.txtSM00250.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(112, 144)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 39)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Sieve" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(mm)"
        '
        'txtPass00425
        '
        Me.txtPass00425.BackColor = System.Drawing.Color.White
        Me.txtPass00425.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "Pass00425", True))
        Me.txtPass00425.Location = New System.Drawing.Point(320, 208)
        Me.txtPass00425.Name = "txtPass00425"
        Me.txtPass00425.Size = New System.Drawing.Size(56, 20)
        Me.txtPass00425.TabIndex = 44
        Me.txtPass00425.TabStop = False
        Me.txtPass00425.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSSPan
        '
        Me.txtSSPan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSSPan.Location = New System.Drawing.Point(208, 288)
        Me.txtSSPan.Name = "txtSSPan"
        Me.txtSSPan.ReadOnly = True
        Me.txtSSPan.Size = New System.Drawing.Size(56, 20)
        Me.txtSSPan.TabIndex = 30
        Me.txtSSPan.TabStop = False
        Me.txtSSPan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSM00425
        '
        Me.txtSM00425.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSM00425.Location = New System.Drawing.Point(264, 208)
        Me.txtSM00425.Name = "txtSM00425"
        Me.txtSM00425.ReadOnly = True
        Me.txtSM00425.Size = New System.Drawing.Size(56, 20)
        Me.txtSM00425.TabIndex = 32
        Me.txtSM00425.TabStop = False
        Me.txtSM00425.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRetPan
        '
        Me.txtRetPan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtRetPan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "RetPan", True))
        Me.txtRetPan.Location = New System.Drawing.Point(152, 288)
        Me.txtRetPan.Name = "txtRetPan"
        Me.txtRetPan.ReadOnly = True
        Me.txtRetPan.Size = New System.Drawing.Size(56, 20)
        Me.txtRetPan.TabIndex = 20
        Me.txtRetPan.TabStop = False
        Me.txtRetPan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Silt and Clay"
        '
        'txtSS00075
        '
        Me.txtSS00075.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSS00075.Location = New System.Drawing.Point(208, 268)
        Me.txtSS00075.Name = "txtSS00075"
        Me.txtSS00075.ReadOnly = True
        Me.txtSS00075.Size = New System.Drawing.Size(56, 20)
        Me.txtSS00075.TabIndex = 26
        Me.txtSS00075.TabStop = False
        Me.txtSS00075.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSS00150
        '
        Me.txtSS00150.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSS00150.Location = New System.Drawing.Point(208, 248)
        Me.txtSS00150.Name = "txtSS00150"
        Me.txtSS00150.ReadOnly = True
        Me.txtSS00150.Size = New System.Drawing.Size(56, 20)
        Me.txtSS00150.TabIndex = 24
        Me.txtSS00150.TabStop = False
        Me.txtSS00150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet00075
        '
        Me.txtRet00075.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "Ret00075", True))
        Me.txtRet00075.Location = New System.Drawing.Point(152, 268)
        Me.txtRet00075.Name = "txtRet00075"
        Me.txtRet00075.Size = New System.Drawing.Size(56, 20)
        Me.txtRet00075.TabIndex = 18
        Me.txtRet00075.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 268)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Fine-Fine Sand"
        '
        'txtRet00150
        '
        Me.txtRet00150.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "Ret00150", True))
        Me.txtRet00150.Location = New System.Drawing.Point(152, 248)
        Me.txtRet00150.Name = "txtRet00150"
        Me.txtRet00150.Size = New System.Drawing.Size(56, 20)
        Me.txtRet00150.TabIndex = 16
        Me.txtRet00150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Medium-Fine Sand"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(152, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 39)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mass (g)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Retained"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 13)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "Classification"
        '
        'txtSS00250
        '
        Me.txtSS00250.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSS00250.Location = New System.Drawing.Point(208, 228)
        Me.txtSS00250.Name = "txtSS00250"
        Me.txtSS00250.ReadOnly = True
        Me.txtSS00250.Size = New System.Drawing.Size(56, 20)
        Me.txtSS00250.TabIndex = 22
        Me.txtSS00250.TabStop = False
        Me.txtSS00250.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet00250
        '
        Me.txtRet00250.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "Ret00250", True))
        Me.txtRet00250.Location = New System.Drawing.Point(152, 228)
        Me.txtRet00250.Name = "txtRet00250"
        Me.txtRet00250.Size = New System.Drawing.Size(56, 20)
        Me.txtRet00250.TabIndex = 14
        Me.txtRet00250.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 228)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Coarse-Fine Sand"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(152, 208)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(56, 20)
        Me.TextBox2.TabIndex = 12
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Coarse Sand"
        '
        'txtRet00425
        '
        Me.txtRet00425.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "Ret00425", True))
        Me.txtRet00425.Location = New System.Drawing.Point(224, 108)
        Me.txtRet00425.Name = "txtRet00425"
        Me.txtRet00425.Size = New System.Drawing.Size(56, 20)
        Me.txtRet00425.TabIndex = 10
        Me.txtRet00425.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Mass of Sub-Sample (passing 0.425 mm) (g)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(208, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 39)
        Me.Label6.TabIndex = 113
        Me.Label6.Text = "% of Sub-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sample" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(<0.425)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(320, 156)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 26)
        Me.Label9.TabIndex = 115
        Me.Label9.Text = "% Passing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(of Total)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(264, 144)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 39)
        Me.Label20.TabIndex = 114
        Me.Label20.Text = "% of Soil" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mortar" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(<2 mm)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboSampleGoTo
        '
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DataSource = Me.SamplesBindingSource
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(376, 0)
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
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(280, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Go to Sample No.:"
        '
        'MechBindNav
        '
        Me.MechBindNav.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.MechBindNav.BindingSource = Me.MechBindingSource
        Me.MechBindNav.CountItem = Me.BindingNavigatorCountItem
        Me.MechBindNav.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.MechBindNav.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.MechBindNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindNavSaveItem})
        Me.MechBindNav.Location = New System.Drawing.Point(0, 0)
        Me.MechBindNav.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MechBindNav.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MechBindNav.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MechBindNav.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MechBindNav.Name = "MechBindNav"
        Me.MechBindNav.PositionItem = Me.BindingNavigatorPositionItem
        Me.MechBindNav.Size = New System.Drawing.Size(479, 25)
        Me.MechBindNav.TabIndex = 0
        Me.MechBindNav.Text = "BindingNavigator1"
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
        'MechTableAdapter
        '
        Me.MechTableAdapter.ClearBeforeFill = True
        '
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "SampleIX", True))
        Me.txtSampleIX.Location = New System.Drawing.Point(120, 32)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.Size = New System.Drawing.Size(64, 20)
        Me.txtSampleIX.TabIndex = 4
        '
        'txtPass02000
        '
        Me.txtPass02000.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "Pass02000", True))
        Me.txtPass02000.Location = New System.Drawing.Point(320, 188)
        Me.txtPass02000.Name = "txtPass02000"
        Me.txtPass02000.Size = New System.Drawing.Size(56, 20)
        Me.txtPass02000.TabIndex = 42
        Me.txtPass02000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(112, 188)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "2.000"
        '
        'SamplesTableAdapter
        '
        Me.SamplesTableAdapter.ClearBeforeFill = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(376, 196)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(101, 26)
        Me.Label21.TabIndex = 116
        Me.Label21.Text = "% of Total Sample," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "from Sieve Analysis."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 188)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(57, 13)
        Me.Label22.TabIndex = 117
        Me.Label22.Text = "Soil Mortar"
        '
        'cmdGetSieve
        '
        Me.cmdGetSieve.Location = New System.Drawing.Point(384, 224)
        Me.cmdGetSieve.Name = "cmdGetSieve"
        Me.cmdGetSieve.Size = New System.Drawing.Size(88, 24)
        Me.cmdGetSieve.TabIndex = 52
        Me.cmdGetSieve.Text = "Get Sieve Data"
        Me.ToolTip1.SetToolTip(Me.cmdGetSieve, "Look up Percentages Passing 2.0 and 0.425 mm sieves from Sieve Analysis.")
        Me.cmdGetSieve.UseVisualStyleBackColor = True
        '
        'cmdRecalculate
        '
        Me.cmdRecalculate.Location = New System.Drawing.Point(384, 264)
        Me.cmdRecalculate.Name = "cmdRecalculate"
        Me.cmdRecalculate.Size = New System.Drawing.Size(88, 24)
        Me.cmdRecalculate.TabIndex = 120
        Me.cmdRecalculate.Text = "Recalculate"
        Me.ToolTip1.SetToolTip(Me.cmdRecalculate, "Look up Percentages Passing 2.0 and 0.425 mm sieves from Sieve Analysis.")
        Me.cmdRecalculate.UseVisualStyleBackColor = True
        '
        'txtGM
        '
        Me.txtGM.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtGM.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MechBindingSource, "GM", True))
        Me.txtGM.ForeColor = System.Drawing.Color.Black
        Me.txtGM.Location = New System.Drawing.Point(152, 307)
        Me.txtGM.Name = "txtGM"
        Me.txtGM.ReadOnly = True
        Me.txtGM.Size = New System.Drawing.Size(56, 20)
        Me.txtGM.TabIndex = 118
        Me.txtGM.TabStop = False
        Me.txtGM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 307)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(87, 13)
        Me.Label23.TabIndex = 119
        Me.Label23.Text = "Grading Modulus"
        '
        'frmTestMech
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(479, 341)
        Me.Controls.Add(Me.cmdRecalculate)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtGM)
        Me.Controls.Add(Me.cmdGetSieve)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtPass02000)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(SampleIXLabel)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.MechBindNav)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboTester)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dtpTested)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtPass00075)
        Me.Controls.Add(Me.txtSMPan)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtSM00075)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtPass00150)
        Me.Controls.Add(Me.txtPass00250)
        Me.Controls.Add(Me.txtSM00150)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtSM00250)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtPass00425)
        Me.Controls.Add(Me.txtSSPan)
        Me.Controls.Add(Me.txtSM00425)
        Me.Controls.Add(Me.txtRetPan)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtSS00075)
        Me.Controls.Add(Me.txtSS00150)
        Me.Controls.Add(Me.txtRet00075)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtRet00150)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtSS00250)
        Me.Controls.Add(Me.txtRet00250)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtRet00425)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmTestMech"
        Me.Text = "Mechanical Analysis - TMH1 - Method A5"
        CType(Me.MechBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MechBindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MechBindNav.ResumeLayout(False)
        Me.MechBindNav.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboTester As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dtpTested As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtPass00075 As System.Windows.Forms.TextBox
    Friend WithEvents txtSMPan As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtSM00075 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPass00150 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass00250 As System.Windows.Forms.TextBox
    Friend WithEvents txtSM00150 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtSM00250 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtPass00425 As System.Windows.Forms.TextBox
    Friend WithEvents txtSSPan As System.Windows.Forms.TextBox
    Friend WithEvents txtSM00425 As System.Windows.Forms.TextBox
    Friend WithEvents txtRetPan As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtSS00075 As System.Windows.Forms.TextBox
    Friend WithEvents txtSS00150 As System.Windows.Forms.TextBox
    Friend WithEvents txtRet00075 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtRet00150 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSS00250 As System.Windows.Forms.TextBox
    Friend WithEvents txtRet00250 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtRet00425 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboSampleGoTo As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents MechBindNav As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents MechBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MechTableAdapter As Labbie.LabbieDataSet2TableAdapters.MechTableAdapter
    Friend WithEvents txtSampleIX As System.Windows.Forms.TextBox
    Friend WithEvents txtPass02000 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents SamplesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SamplesTableAdapter As Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmdGetSieve As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtGM As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents cmdRecalculate As System.Windows.Forms.Button
End Class
