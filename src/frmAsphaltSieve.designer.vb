<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAsphaltSieve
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAsphaltSieve))
        Dim SampleIXLabel As System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTotMass = New System.Windows.Forms.TextBox()
        Me.AsphaltSieveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdPasteDataRet = New System.Windows.Forms.Button()
        Me.cmdRecalc = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPass19000 = New System.Windows.Forms.TextBox()
        Me.txtPass26500 = New System.Windows.Forms.TextBox()
        Me.lblInput = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox()
        Me.lblProject = New System.Windows.Forms.Label()
        Me.txtPass09500 = New System.Windows.Forms.TextBox()
        Me.txtPass13200 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtPass06700 = New System.Windows.Forms.TextBox()
        Me.txtRet04750 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtRet02360 = New System.Windows.Forms.TextBox()
        Me.txtPass00300 = New System.Windows.Forms.TextBox()
        Me.txtRet00300 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtRet00600 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPass00075 = New System.Windows.Forms.TextBox()
        Me.txtRet00075 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtPass00150 = New System.Windows.Forms.TextBox()
        Me.txtRet00150 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.dtpTested = New System.Windows.Forms.DateTimePicker()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.cboTester = New System.Windows.Forms.ComboBox()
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
        Me.txtRetPan = New System.Windows.Forms.TextBox()
        Me.txtPassPan = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.AsphaltSieveTableAdapter = New Labbie.LabbieDataSet2TableAdapters.AsphaltSieveTableAdapter()
        Me.txtRet06700 = New System.Windows.Forms.TextBox()
        Me.txtRet09500 = New System.Windows.Forms.TextBox()
        Me.txtRet13200 = New System.Windows.Forms.TextBox()
        Me.txtRet19000 = New System.Windows.Forms.TextBox()
        Me.txtRet26500 = New System.Windows.Forms.TextBox()
        Me.txtPass00600 = New System.Windows.Forms.TextBox()
        Me.txtPass02360 = New System.Windows.Forms.TextBox()
        Me.txtPass04750 = New System.Windows.Forms.TextBox()
        Me.txtPass01180 = New System.Windows.Forms.TextBox()
        Me.txtRet01180 = New System.Windows.Forms.TextBox()
        Me.grpMassMethod = New System.Windows.Forms.GroupBox()
        Me.optMassEach = New System.Windows.Forms.RadioButton()
        Me.optMassRetained = New System.Windows.Forms.RadioButton()
        Me.txtSieveSerialNo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        SampleIXLabel = New System.Windows.Forms.Label()
        CType(Me.AsphaltSieveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        Me.grpMassMethod.SuspendLayout()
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Total Mass (g)"
        '
        'txtTotMass
        '
        Me.txtTotMass.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "TotMass", True))
        Me.txtTotMass.Location = New System.Drawing.Point(120, 132)
        Me.txtTotMass.Name = "txtTotMass"
        Me.txtTotMass.Size = New System.Drawing.Size(64, 20)
        Me.txtTotMass.TabIndex = 10
        Me.txtTotMass.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'AsphaltSieveBindingSource
        '
        Me.AsphaltSieveBindingSource.DataMember = "AsphaltSieve"
        Me.AsphaltSieveBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(376, 56)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 56
        Me.cmdCancel.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Exit without saving")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(376, 28)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 55
        Me.cmdOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.cmdOK, "Save and close Cubes Receiving ")
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdPasteDataRet
        '
        Me.cmdPasteDataRet.Location = New System.Drawing.Point(8, 308)
        Me.cmdPasteDataRet.Name = "cmdPasteDataRet"
        Me.cmdPasteDataRet.Size = New System.Drawing.Size(72, 27)
        Me.cmdPasteDataRet.TabIndex = 54
        Me.cmdPasteDataRet.Text = "Paste Data"
        Me.ToolTip1.SetToolTip(Me.cmdPasteDataRet, "Paste 13 Mass retained Values from Spreadsheet")
        Me.cmdPasteDataRet.UseVisualStyleBackColor = True
        '
        'cmdRecalc
        '
        Me.cmdRecalc.Location = New System.Drawing.Point(376, 308)
        Me.cmdRecalc.Name = "cmdRecalc"
        Me.cmdRecalc.Size = New System.Drawing.Size(72, 27)
        Me.cmdRecalc.TabIndex = 53
        Me.cmdRecalc.Text = "Recalculate"
        Me.ToolTip1.SetToolTip(Me.cmdRecalc, "Recalculate Results")
        Me.cmdRecalc.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(208, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "26.5"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(208, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(28, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "19.0"
        '
        'txtPass19000
        '
        Me.txtPass19000.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass19000.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass19000", True))
        Me.txtPass19000.ForeColor = System.Drawing.Color.Black
        Me.txtPass19000.Location = New System.Drawing.Point(312, 92)
        Me.txtPass19000.Name = "txtPass19000"
        Me.txtPass19000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass19000.Size = New System.Drawing.Size(56, 20)
        Me.txtPass19000.TabIndex = 19
        Me.txtPass19000.TabStop = False
        Me.txtPass19000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass26500
        '
        Me.txtPass26500.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass26500.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass26500", True))
        Me.txtPass26500.ForeColor = System.Drawing.Color.Black
        Me.txtPass26500.Location = New System.Drawing.Point(312, 72)
        Me.txtPass26500.Name = "txtPass26500"
        Me.txtPass26500.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass26500.Size = New System.Drawing.Size(56, 20)
        Me.txtPass26500.TabIndex = 16
        Me.txtPass26500.TabStop = False
        Me.txtPass26500.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblInput
        '
        Me.lblInput.AutoSize = True
        Me.lblInput.Location = New System.Drawing.Point(256, 32)
        Me.lblInput.Name = "lblInput"
        Me.lblInput.Size = New System.Drawing.Size(59, 39)
        Me.lblInput.TabIndex = 12
        Me.lblInput.Text = "Cumulative" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mass (g)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Retained"
        Me.lblInput.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(208, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 39)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Sieve" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(mm)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(312, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "% Passing"
        '
        'cboSampleGoTo
        '
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(376, 0)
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
        Me.lblProject.Location = New System.Drawing.Point(280, 4)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(94, 13)
        Me.lblProject.TabIndex = 1
        Me.lblProject.Text = "Go to Sample No.:"
        '
        'txtPass09500
        '
        Me.txtPass09500.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass09500.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass09500", True))
        Me.txtPass09500.ForeColor = System.Drawing.Color.Black
        Me.txtPass09500.Location = New System.Drawing.Point(312, 132)
        Me.txtPass09500.Name = "txtPass09500"
        Me.txtPass09500.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass09500.Size = New System.Drawing.Size(56, 20)
        Me.txtPass09500.TabIndex = 25
        Me.txtPass09500.TabStop = False
        Me.txtPass09500.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass13200
        '
        Me.txtPass13200.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass13200.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass13200", True))
        Me.txtPass13200.ForeColor = System.Drawing.Color.Black
        Me.txtPass13200.Location = New System.Drawing.Point(312, 112)
        Me.txtPass13200.Name = "txtPass13200"
        Me.txtPass13200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass13200.Size = New System.Drawing.Size(56, 20)
        Me.txtPass13200.TabIndex = 22
        Me.txtPass13200.TabStop = False
        Me.txtPass13200.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(208, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "9.5"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(208, 116)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "13.2"
        '
        'txtPass06700
        '
        Me.txtPass06700.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass06700.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass06700", True))
        Me.txtPass06700.ForeColor = System.Drawing.Color.Black
        Me.txtPass06700.Location = New System.Drawing.Point(312, 152)
        Me.txtPass06700.Name = "txtPass06700"
        Me.txtPass06700.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass06700.Size = New System.Drawing.Size(56, 20)
        Me.txtPass06700.TabIndex = 28
        Me.txtPass06700.TabStop = False
        Me.txtPass06700.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet04750
        '
        Me.txtRet04750.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret04750", True))
        Me.txtRet04750.Location = New System.Drawing.Point(256, 172)
        Me.txtRet04750.Name = "txtRet04750"
        Me.txtRet04750.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet04750.Size = New System.Drawing.Size(56, 20)
        Me.txtRet04750.TabIndex = 30
        Me.txtRet04750.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(208, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 13)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "4.75"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(208, 156)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "6.7"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(208, 216)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "1.18"
        '
        'txtRet02360
        '
        Me.txtRet02360.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret02360", True))
        Me.txtRet02360.Location = New System.Drawing.Point(256, 192)
        Me.txtRet02360.Name = "txtRet02360"
        Me.txtRet02360.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet02360.Size = New System.Drawing.Size(56, 20)
        Me.txtRet02360.TabIndex = 33
        Me.txtRet02360.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass00300
        '
        Me.txtPass00300.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00300.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass00300", True))
        Me.txtPass00300.ForeColor = System.Drawing.Color.Black
        Me.txtPass00300.Location = New System.Drawing.Point(312, 252)
        Me.txtPass00300.Name = "txtPass00300"
        Me.txtPass00300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass00300.Size = New System.Drawing.Size(56, 20)
        Me.txtPass00300.TabIndex = 43
        Me.txtPass00300.TabStop = False
        Me.txtPass00300.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet00300
        '
        Me.txtRet00300.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret00300", True))
        Me.txtRet00300.Location = New System.Drawing.Point(256, 252)
        Me.txtRet00300.Name = "txtRet00300"
        Me.txtRet00300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet00300.Size = New System.Drawing.Size(56, 20)
        Me.txtRet00300.TabIndex = 42
        Me.txtRet00300.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(208, 256)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 13)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "0.300"
        '
        'txtRet00600
        '
        Me.txtRet00600.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret00600", True))
        Me.txtRet00600.Location = New System.Drawing.Point(256, 232)
        Me.txtRet00600.Name = "txtRet00600"
        Me.txtRet00600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet00600.Size = New System.Drawing.Size(56, 20)
        Me.txtRet00600.TabIndex = 39
        Me.txtRet00600.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(208, 236)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "0.600"
        '
        'txtPass00075
        '
        Me.txtPass00075.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00075.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass00075", True))
        Me.txtPass00075.ForeColor = System.Drawing.Color.Black
        Me.txtPass00075.Location = New System.Drawing.Point(312, 292)
        Me.txtPass00075.Name = "txtPass00075"
        Me.txtPass00075.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass00075.Size = New System.Drawing.Size(56, 20)
        Me.txtPass00075.TabIndex = 49
        Me.txtPass00075.TabStop = False
        Me.txtPass00075.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet00075
        '
        Me.txtRet00075.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret00075", True))
        Me.txtRet00075.Location = New System.Drawing.Point(256, 292)
        Me.txtRet00075.Name = "txtRet00075"
        Me.txtRet00075.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet00075.Size = New System.Drawing.Size(56, 20)
        Me.txtRet00075.TabIndex = 48
        Me.txtRet00075.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(208, 316)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(26, 13)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "Pan"
        '
        'txtPass00150
        '
        Me.txtPass00150.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00150.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass00150", True))
        Me.txtPass00150.ForeColor = System.Drawing.Color.Black
        Me.txtPass00150.Location = New System.Drawing.Point(312, 272)
        Me.txtPass00150.Name = "txtPass00150"
        Me.txtPass00150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass00150.Size = New System.Drawing.Size(56, 20)
        Me.txtPass00150.TabIndex = 46
        Me.txtPass00150.TabStop = False
        Me.txtPass00150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet00150
        '
        Me.txtRet00150.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret00150", True))
        Me.txtRet00150.Location = New System.Drawing.Point(256, 272)
        Me.txtRet00150.Name = "txtRet00150"
        Me.txtRet00150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet00150.Size = New System.Drawing.Size(56, 20)
        Me.txtRet00150.TabIndex = 45
        Me.txtRet00150.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(208, 279)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(34, 13)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "0.150"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 64)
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
        Me.dtpTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AsphaltSieveBindingSource, "TestDate", True))
        Me.dtpTested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTested.Location = New System.Drawing.Point(88, 84)
        Me.dtpTested.Name = "dtpTested"
        Me.dtpTested.Size = New System.Drawing.Size(96, 20)
        Me.dtpTested.TabIndex = 8
        Me.dtpTested.Value = New Date(2009, 3, 5, 0, 0, 0, 0)
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(8, 88)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(69, 13)
        Me.lblDate.TabIndex = 7
        Me.lblDate.Text = "Date Tested:"
        '
        'cboTester
        '
        Me.cboTester.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTester.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTester.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTester.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Tester", True))
        Me.cboTester.DisplayMember = "Project"
        Me.cboTester.FormattingEnabled = True
        Me.cboTester.Location = New System.Drawing.Point(88, 60)
        Me.cboTester.MaxDropDownItems = 20
        Me.cboTester.MaxLength = 50
        Me.cboTester.Name = "cboTester"
        Me.cboTester.Size = New System.Drawing.Size(96, 21)
        Me.cboTester.TabIndex = 6
        Me.cboTester.ValueMember = "ProjectNo"
        '
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "SampleIX", True))
        Me.txtSampleIX.ForeColor = System.Drawing.Color.Black
        Me.txtSampleIX.Location = New System.Drawing.Point(120, 36)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.Size = New System.Drawing.Size(64, 20)
        Me.txtSampleIX.TabIndex = 4
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindNav.BindingSource = Me.AsphaltSieveBindingSource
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
        Me.BindNav.Size = New System.Drawing.Size(465, 25)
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
        'txtRetPan
        '
        Me.txtRetPan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "RetPan", True))
        Me.txtRetPan.Location = New System.Drawing.Point(256, 312)
        Me.txtRetPan.Name = "txtRetPan"
        Me.txtRetPan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRetPan.Size = New System.Drawing.Size(56, 20)
        Me.txtRetPan.TabIndex = 51
        Me.txtRetPan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPassPan
        '
        Me.txtPassPan.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPassPan.ForeColor = System.Drawing.Color.Black
        Me.txtPassPan.Location = New System.Drawing.Point(312, 312)
        Me.txtPassPan.Name = "txtPassPan"
        Me.txtPassPan.Size = New System.Drawing.Size(56, 20)
        Me.txtPassPan.TabIndex = 52
        Me.txtPassPan.TabStop = False
        Me.txtPassPan.Text = "0"
        Me.txtPassPan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(208, 298)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "0.075"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(208, 199)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "2.36"
        '
        'AsphaltSieveTableAdapter
        '
        Me.AsphaltSieveTableAdapter.ClearBeforeFill = True
        '
        'txtRet06700
        '
        Me.txtRet06700.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret06700", True))
        Me.txtRet06700.Location = New System.Drawing.Point(256, 152)
        Me.txtRet06700.Name = "txtRet06700"
        Me.txtRet06700.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet06700.Size = New System.Drawing.Size(56, 20)
        Me.txtRet06700.TabIndex = 27
        Me.txtRet06700.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet09500
        '
        Me.txtRet09500.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret09500", True))
        Me.txtRet09500.Location = New System.Drawing.Point(256, 132)
        Me.txtRet09500.Name = "txtRet09500"
        Me.txtRet09500.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet09500.Size = New System.Drawing.Size(56, 20)
        Me.txtRet09500.TabIndex = 24
        Me.txtRet09500.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet13200
        '
        Me.txtRet13200.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret13200", True))
        Me.txtRet13200.Location = New System.Drawing.Point(256, 112)
        Me.txtRet13200.Name = "txtRet13200"
        Me.txtRet13200.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet13200.Size = New System.Drawing.Size(56, 20)
        Me.txtRet13200.TabIndex = 21
        Me.txtRet13200.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet19000
        '
        Me.txtRet19000.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret19000", True))
        Me.txtRet19000.Location = New System.Drawing.Point(256, 92)
        Me.txtRet19000.Name = "txtRet19000"
        Me.txtRet19000.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet19000.Size = New System.Drawing.Size(56, 20)
        Me.txtRet19000.TabIndex = 18
        Me.txtRet19000.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet26500
        '
        Me.txtRet26500.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret26500", True))
        Me.txtRet26500.Location = New System.Drawing.Point(256, 72)
        Me.txtRet26500.Name = "txtRet26500"
        Me.txtRet26500.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet26500.Size = New System.Drawing.Size(56, 20)
        Me.txtRet26500.TabIndex = 15
        Me.txtRet26500.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass00600
        '
        Me.txtPass00600.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass00600.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass00600", True))
        Me.txtPass00600.ForeColor = System.Drawing.Color.Black
        Me.txtPass00600.Location = New System.Drawing.Point(312, 232)
        Me.txtPass00600.Name = "txtPass00600"
        Me.txtPass00600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass00600.Size = New System.Drawing.Size(56, 20)
        Me.txtPass00600.TabIndex = 40
        Me.txtPass00600.TabStop = False
        Me.txtPass00600.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass02360
        '
        Me.txtPass02360.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass02360.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass02360", True))
        Me.txtPass02360.ForeColor = System.Drawing.Color.Black
        Me.txtPass02360.Location = New System.Drawing.Point(312, 192)
        Me.txtPass02360.Name = "txtPass02360"
        Me.txtPass02360.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass02360.Size = New System.Drawing.Size(56, 20)
        Me.txtPass02360.TabIndex = 34
        Me.txtPass02360.TabStop = False
        Me.txtPass02360.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass04750
        '
        Me.txtPass04750.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass04750.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass04750", True))
        Me.txtPass04750.ForeColor = System.Drawing.Color.Black
        Me.txtPass04750.Location = New System.Drawing.Point(312, 172)
        Me.txtPass04750.Name = "txtPass04750"
        Me.txtPass04750.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass04750.Size = New System.Drawing.Size(56, 20)
        Me.txtPass04750.TabIndex = 31
        Me.txtPass04750.TabStop = False
        Me.txtPass04750.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPass01180
        '
        Me.txtPass01180.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPass01180.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Pass01180", True))
        Me.txtPass01180.ForeColor = System.Drawing.Color.Black
        Me.txtPass01180.Location = New System.Drawing.Point(312, 212)
        Me.txtPass01180.Name = "txtPass01180"
        Me.txtPass01180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPass01180.Size = New System.Drawing.Size(56, 20)
        Me.txtPass01180.TabIndex = 37
        Me.txtPass01180.TabStop = False
        Me.txtPass01180.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtRet01180
        '
        Me.txtRet01180.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "Ret01180", True))
        Me.txtRet01180.Location = New System.Drawing.Point(256, 212)
        Me.txtRet01180.Name = "txtRet01180"
        Me.txtRet01180.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRet01180.Size = New System.Drawing.Size(56, 20)
        Me.txtRet01180.TabIndex = 36
        Me.txtRet01180.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpMassMethod
        '
        Me.grpMassMethod.Controls.Add(Me.optMassEach)
        Me.grpMassMethod.Controls.Add(Me.optMassRetained)
        Me.grpMassMethod.Location = New System.Drawing.Point(8, 164)
        Me.grpMassMethod.Name = "grpMassMethod"
        Me.grpMassMethod.Size = New System.Drawing.Size(184, 64)
        Me.grpMassMethod.TabIndex = 453
        Me.grpMassMethod.TabStop = False
        Me.grpMassMethod.Text = "Input is:"
        '
        'optMassEach
        '
        Me.optMassEach.AutoSize = True
        Me.optMassEach.Location = New System.Drawing.Point(16, 36)
        Me.optMassEach.Name = "optMassEach"
        Me.optMassEach.Size = New System.Drawing.Size(161, 17)
        Me.optMassEach.TabIndex = 41
        Me.optMassEach.Text = "Mass Retained on Each Pan"
        Me.optMassEach.UseVisualStyleBackColor = True
        '
        'optMassRetained
        '
        Me.optMassRetained.AutoSize = True
        Me.optMassRetained.Checked = True
        Me.optMassRetained.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AsphaltSieveBindingSource, "Method", True))
        Me.optMassRetained.Location = New System.Drawing.Point(16, 16)
        Me.optMassRetained.Name = "optMassRetained"
        Me.optMassRetained.Size = New System.Drawing.Size(151, 17)
        Me.optMassRetained.TabIndex = 42
        Me.optMassRetained.TabStop = True
        Me.optMassRetained.Text = "Cumulative Mass Retained"
        Me.optMassRetained.UseVisualStyleBackColor = True
        '
        'txtSieveSerialNo
        '
        Me.txtSieveSerialNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AsphaltSieveBindingSource, "SieveSerialNo", True))
        Me.txtSieveSerialNo.Location = New System.Drawing.Point(120, 108)
        Me.txtSieveSerialNo.Name = "txtSieveSerialNo"
        Me.txtSieveSerialNo.Size = New System.Drawing.Size(64, 20)
        Me.txtSieveSerialNo.TabIndex = 9
        Me.txtSieveSerialNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 112)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(103, 13)
        Me.Label15.TabIndex = 454
        Me.Label15.Text = "Sieve Serial Number"
        '
        'frmAsphaltSieve
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 342)
        Me.Controls.Add(Me.txtSieveSerialNo)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.grpMassMethod)
        Me.Controls.Add(Me.txtPass01180)
        Me.Controls.Add(Me.txtRet01180)
        Me.Controls.Add(Me.txtPass00600)
        Me.Controls.Add(Me.txtPass02360)
        Me.Controls.Add(Me.txtPass04750)
        Me.Controls.Add(Me.txtRet06700)
        Me.Controls.Add(Me.txtRet09500)
        Me.Controls.Add(Me.txtRet13200)
        Me.Controls.Add(Me.txtRet19000)
        Me.Controls.Add(Me.txtRet26500)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtRetPan)
        Me.Controls.Add(Me.txtPassPan)
        Me.Controls.Add(Me.cmdRecalc)
        Me.Controls.Add(Me.cmdPasteDataRet)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.BindNav)
        Me.Controls.Add(SampleIXLabel)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Controls.Add(Me.cboTester)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.dtpTested)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtPass00075)
        Me.Controls.Add(Me.txtRet00075)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtPass00150)
        Me.Controls.Add(Me.txtRet00150)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtPass00300)
        Me.Controls.Add(Me.txtRet00300)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtRet00600)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtRet02360)
        Me.Controls.Add(Me.txtPass06700)
        Me.Controls.Add(Me.txtRet04750)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtPass09500)
        Me.Controls.Add(Me.txtPass13200)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblInput)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtPass19000)
        Me.Controls.Add(Me.txtPass26500)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTotMass)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmAsphaltSieve"
        Me.Text = "Asphalt Sieve Data"
        CType(Me.AsphaltSieveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        Me.grpMassMethod.ResumeLayout(False)
        Me.grpMassMethod.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTotMass As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtRet26500 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtRet19000 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPass19000 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass26500 As System.Windows.Forms.TextBox
    Friend WithEvents lblInput As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboSampleGoTo As System.Windows.Forms.ComboBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents txtPass09500 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass13200 As System.Windows.Forms.TextBox
    Friend WithEvents txtRet95000 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtRet13200 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtPass47500 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass06700 As System.Windows.Forms.TextBox
    Friend WithEvents txtRet04750 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtRet67000 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtPass01180 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass23600 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtRet02360 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass00300 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass06000 As System.Windows.Forms.TextBox
    Friend WithEvents txtRet00300 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtRet00600 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPass00075 As System.Windows.Forms.TextBox
    Friend WithEvents txtRet00075 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtPass00150 As System.Windows.Forms.TextBox
    Friend WithEvents txtRet00150 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dtpTested As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents cboTester As System.Windows.Forms.ComboBox
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents txtSampleIX As System.Windows.Forms.TextBox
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
    Friend WithEvents cmdPasteDataRet As System.Windows.Forms.Button
    Friend WithEvents cmdRecalc As System.Windows.Forms.Button
    Friend WithEvents txtRetPan As System.Windows.Forms.TextBox
    Friend WithEvents txtPassPan As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents AsphaltSieveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AsphaltSieveTableAdapter As Labbie.LabbieDataSet2TableAdapters.AsphaltSieveTableAdapter
    Friend WithEvents txtRet06700 As System.Windows.Forms.TextBox
    Friend WithEvents txtRet09500 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass00600 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass02360 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass04750 As System.Windows.Forms.TextBox
    Friend WithEvents txtRet01180 As System.Windows.Forms.TextBox
    Friend WithEvents grpMassMethod As System.Windows.Forms.GroupBox
    Friend WithEvents optMassEach As System.Windows.Forms.RadioButton
    Friend WithEvents optMassRetained As System.Windows.Forms.RadioButton
    Friend WithEvents txtSieveSerialNo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
