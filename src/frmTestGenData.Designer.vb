<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestGenData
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
        Dim lblSamples As System.Windows.Forms.Label
        Dim PrIXLabel As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestGenData))
        Me.BindNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.GenResultsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.txtSampleIX = New System.Windows.Forms.TextBox
        Me.cboTester = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.dtpTested = New System.Windows.Forms.DateTimePicker
        Me.lblDate = New System.Windows.Forms.Label
        Me.lblNum1Name = New System.Windows.Forms.Label
        Me.GenFieldsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblNum2Name = New System.Windows.Forms.Label
        Me.lblNum3Name = New System.Windows.Forms.Label
        Me.lblNum4Name = New System.Windows.Forms.Label
        Me.lblNum8Name = New System.Windows.Forms.Label
        Me.lblText1Name = New System.Windows.Forms.Label
        Me.lblNum5Name = New System.Windows.Forms.Label
        Me.lblNum7Name = New System.Windows.Forms.Label
        Me.lblText3Name = New System.Windows.Forms.Label
        Me.lblText2Name = New System.Windows.Forms.Label
        Me.lblText4Name = New System.Windows.Forms.Label
        Me.lblNum6Name = New System.Windows.Forms.Label
        Me.txtText4 = New System.Windows.Forms.TextBox
        Me.txtText3 = New System.Windows.Forms.TextBox
        Me.txtText2 = New System.Windows.Forms.TextBox
        Me.txtText1 = New System.Windows.Forms.TextBox
        Me.txtNum8 = New System.Windows.Forms.TextBox
        Me.txtNum7 = New System.Windows.Forms.TextBox
        Me.txtNum6 = New System.Windows.Forms.TextBox
        Me.txtNum5 = New System.Windows.Forms.TextBox
        Me.txtNum4 = New System.Windows.Forms.TextBox
        Me.txtNum3 = New System.Windows.Forms.TextBox
        Me.txtNum2 = New System.Windows.Forms.TextBox
        Me.txtNum1 = New System.Windows.Forms.TextBox
        Me.GenResultsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.GenResultsTableAdapter
        Me.GenFieldsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.GenFieldsTableAdapter
        Me.cboPrIXGoTo = New System.Windows.Forms.ComboBox
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox
        Me.lblProject = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.txtPrIX = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtPriceItem = New System.Windows.Forms.TextBox
        Me.lblWarning = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        lblSamples = New System.Windows.Forms.Label
        PrIXLabel = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        CType(Me.GenResultsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenFieldsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSamples
        '
        lblSamples.AutoSize = True
        lblSamples.Location = New System.Drawing.Point(4, 12)
        lblSamples.Name = "SampleIXLabel"
        lblSamples.Size = New System.Drawing.Size(85, 13)
        lblSamples.TabIndex = 10
        lblSamples.Text = "This Sample No:"
        '
        'PrIXLabel
        '
        PrIXLabel.AutoSize = True
        PrIXLabel.Location = New System.Drawing.Point(192, 32)
        PrIXLabel.Name = "PrIXLabel"
        PrIXLabel.Size = New System.Drawing.Size(68, 13)
        PrIXLabel.TabIndex = 52
        PrIXLabel.Text = "and Price IX:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(216, 12)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(47, 13)
        Label13.TabIndex = 68
        Label13.Text = "Price IX:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(216, 40)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(30, 13)
        Label1.TabIndex = 70
        Label1.Text = "Item:"
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindNav.BindingSource = Me.GenResultsBindingSource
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
        Me.BindNav.Size = New System.Drawing.Size(490, 25)
        Me.BindNav.TabIndex = 9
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
        'GenResultsBindingSource
        '
        Me.GenResultsBindingSource.DataMember = "GenResults"
        Me.GenResultsBindingSource.DataSource = Me.LabbieDataSet2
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
        'txtSampleIX
        '
        Me.txtSampleIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "SampleIX", True))
        Me.txtSampleIX.ForeColor = System.Drawing.Color.Black
        Me.txtSampleIX.Location = New System.Drawing.Point(104, 8)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.Size = New System.Drawing.Size(88, 20)
        Me.txtSampleIX.TabIndex = 6
        '
        'cboTester
        '
        Me.cboTester.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTester.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTester.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTester.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Tester", True))
        Me.cboTester.DisplayMember = "Project"
        Me.cboTester.FormattingEnabled = True
        Me.cboTester.Location = New System.Drawing.Point(104, 32)
        Me.cboTester.MaxDropDownItems = 20
        Me.cboTester.MaxLength = 50
        Me.cboTester.Name = "cboTester"
        Me.cboTester.Size = New System.Drawing.Size(88, 21)
        Me.cboTester.TabIndex = 14
        Me.cboTester.ValueMember = "ProjectNo"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(4, 36)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Tester:"
        '
        'dtpTested
        '
        Me.dtpTested.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpTested.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpTested.CustomFormat = "dd MMM yyyy"
        Me.dtpTested.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.GenResultsBindingSource, "TestDate", True))
        Me.dtpTested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTested.Location = New System.Drawing.Point(104, 56)
        Me.dtpTested.Name = "dtpTested"
        Me.dtpTested.Size = New System.Drawing.Size(88, 20)
        Me.dtpTested.TabIndex = 18
        Me.dtpTested.Value = New Date(2009, 3, 5, 0, 0, 0, 0)
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.Location = New System.Drawing.Point(4, 60)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(69, 13)
        Me.lblDate.TabIndex = 14
        Me.lblDate.Text = "Date Tested:"
        '
        'lblNum1Name
        '
        Me.lblNum1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Num1Name", True))
        Me.lblNum1Name.Location = New System.Drawing.Point(8, 84)
        Me.lblNum1Name.Name = "lblNum1Name"
        Me.lblNum1Name.Size = New System.Drawing.Size(136, 16)
        Me.lblNum1Name.TabIndex = 28
        Me.lblNum1Name.Text = "."
        '
        'GenFieldsBindingSource
        '
        Me.GenFieldsBindingSource.DataMember = "GenFields"
        Me.GenFieldsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'lblNum2Name
        '
        Me.lblNum2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Num2Name", True))
        Me.lblNum2Name.Location = New System.Drawing.Point(8, 104)
        Me.lblNum2Name.Name = "lblNum2Name"
        Me.lblNum2Name.Size = New System.Drawing.Size(136, 16)
        Me.lblNum2Name.TabIndex = 29
        Me.lblNum2Name.Text = "."
        '
        'lblNum3Name
        '
        Me.lblNum3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Num3Name", True))
        Me.lblNum3Name.Location = New System.Drawing.Point(8, 124)
        Me.lblNum3Name.Name = "lblNum3Name"
        Me.lblNum3Name.Size = New System.Drawing.Size(136, 16)
        Me.lblNum3Name.TabIndex = 30
        Me.lblNum3Name.Text = "."
        '
        'lblNum4Name
        '
        Me.lblNum4Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Num4Name", True))
        Me.lblNum4Name.Location = New System.Drawing.Point(8, 144)
        Me.lblNum4Name.Name = "lblNum4Name"
        Me.lblNum4Name.Size = New System.Drawing.Size(136, 16)
        Me.lblNum4Name.TabIndex = 31
        Me.lblNum4Name.Text = "."
        '
        'lblNum8Name
        '
        Me.lblNum8Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Num8Name", True))
        Me.lblNum8Name.Location = New System.Drawing.Point(8, 224)
        Me.lblNum8Name.Name = "lblNum8Name"
        Me.lblNum8Name.Size = New System.Drawing.Size(136, 16)
        Me.lblNum8Name.TabIndex = 32
        Me.lblNum8Name.Text = "."
        '
        'lblText1Name
        '
        Me.lblText1Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Text1Name", True))
        Me.lblText1Name.Location = New System.Drawing.Point(8, 244)
        Me.lblText1Name.Name = "lblText1Name"
        Me.lblText1Name.Size = New System.Drawing.Size(136, 16)
        Me.lblText1Name.TabIndex = 33
        Me.lblText1Name.Text = "."
        '
        'lblNum5Name
        '
        Me.lblNum5Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Num5Name", True))
        Me.lblNum5Name.Location = New System.Drawing.Point(8, 164)
        Me.lblNum5Name.Name = "lblNum5Name"
        Me.lblNum5Name.Size = New System.Drawing.Size(136, 16)
        Me.lblNum5Name.TabIndex = 34
        Me.lblNum5Name.Text = "."
        '
        'lblNum7Name
        '
        Me.lblNum7Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Num7Name", True))
        Me.lblNum7Name.Location = New System.Drawing.Point(8, 204)
        Me.lblNum7Name.Name = "lblNum7Name"
        Me.lblNum7Name.Size = New System.Drawing.Size(136, 16)
        Me.lblNum7Name.TabIndex = 35
        Me.lblNum7Name.Text = "."
        '
        'lblText3Name
        '
        Me.lblText3Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Text3Name", True))
        Me.lblText3Name.Location = New System.Drawing.Point(8, 284)
        Me.lblText3Name.Name = "lblText3Name"
        Me.lblText3Name.Size = New System.Drawing.Size(136, 16)
        Me.lblText3Name.TabIndex = 36
        Me.lblText3Name.Text = "."
        '
        'lblText2Name
        '
        Me.lblText2Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Text2Name", True))
        Me.lblText2Name.Location = New System.Drawing.Point(8, 264)
        Me.lblText2Name.Name = "lblText2Name"
        Me.lblText2Name.Size = New System.Drawing.Size(136, 16)
        Me.lblText2Name.TabIndex = 37
        Me.lblText2Name.Text = "."
        '
        'lblText4Name
        '
        Me.lblText4Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Text4Name", True))
        Me.lblText4Name.Location = New System.Drawing.Point(8, 304)
        Me.lblText4Name.Name = "lblText4Name"
        Me.lblText4Name.Size = New System.Drawing.Size(136, 16)
        Me.lblText4Name.TabIndex = 38
        Me.lblText4Name.Text = "."
        '
        'lblNum6Name
        '
        Me.lblNum6Name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenFieldsBindingSource, "Num6Name", True))
        Me.lblNum6Name.Location = New System.Drawing.Point(8, 184)
        Me.lblNum6Name.Name = "lblNum6Name"
        Me.lblNum6Name.Size = New System.Drawing.Size(136, 16)
        Me.lblNum6Name.TabIndex = 39
        Me.lblNum6Name.Text = "."
        '
        'txtText4
        '
        Me.txtText4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Text4", True))
        Me.txtText4.Location = New System.Drawing.Point(152, 304)
        Me.txtText4.Name = "txtText4"
        Me.txtText4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtText4.Size = New System.Drawing.Size(328, 20)
        Me.txtText4.TabIndex = 52
        Me.txtText4.Visible = False
        '
        'txtText3
        '
        Me.txtText3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Text3", True))
        Me.txtText3.Location = New System.Drawing.Point(152, 284)
        Me.txtText3.Name = "txtText3"
        Me.txtText3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtText3.Size = New System.Drawing.Size(328, 20)
        Me.txtText3.TabIndex = 51
        Me.txtText3.Visible = False
        '
        'txtText2
        '
        Me.txtText2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Text2", True))
        Me.txtText2.Location = New System.Drawing.Point(152, 264)
        Me.txtText2.Name = "txtText2"
        Me.txtText2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtText2.Size = New System.Drawing.Size(328, 20)
        Me.txtText2.TabIndex = 50
        Me.txtText2.Visible = False
        '
        'txtText1
        '
        Me.txtText1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtText1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Text1", True))
        Me.txtText1.Location = New System.Drawing.Point(152, 244)
        Me.txtText1.Name = "txtText1"
        Me.txtText1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtText1.Size = New System.Drawing.Size(328, 20)
        Me.txtText1.TabIndex = 49
        Me.txtText1.Visible = False
        '
        'txtNum8
        '
        Me.txtNum8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Num8", True))
        Me.txtNum8.Location = New System.Drawing.Point(152, 224)
        Me.txtNum8.Name = "txtNum8"
        Me.txtNum8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNum8.Size = New System.Drawing.Size(56, 20)
        Me.txtNum8.TabIndex = 48
        Me.txtNum8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNum8.Visible = False
        '
        'txtNum7
        '
        Me.txtNum7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Num7", True))
        Me.txtNum7.Location = New System.Drawing.Point(152, 204)
        Me.txtNum7.Name = "txtNum7"
        Me.txtNum7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNum7.Size = New System.Drawing.Size(56, 20)
        Me.txtNum7.TabIndex = 47
        Me.txtNum7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNum7.Visible = False
        '
        'txtNum6
        '
        Me.txtNum6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Num6", True))
        Me.txtNum6.Location = New System.Drawing.Point(152, 184)
        Me.txtNum6.Name = "txtNum6"
        Me.txtNum6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNum6.Size = New System.Drawing.Size(56, 20)
        Me.txtNum6.TabIndex = 46
        Me.txtNum6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNum6.Visible = False
        '
        'txtNum5
        '
        Me.txtNum5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Num5", True))
        Me.txtNum5.Location = New System.Drawing.Point(152, 164)
        Me.txtNum5.Name = "txtNum5"
        Me.txtNum5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNum5.Size = New System.Drawing.Size(56, 20)
        Me.txtNum5.TabIndex = 45
        Me.txtNum5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNum5.Visible = False
        '
        'txtNum4
        '
        Me.txtNum4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Num4", True))
        Me.txtNum4.Location = New System.Drawing.Point(152, 144)
        Me.txtNum4.Name = "txtNum4"
        Me.txtNum4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNum4.Size = New System.Drawing.Size(56, 20)
        Me.txtNum4.TabIndex = 44
        Me.txtNum4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNum4.Visible = False
        '
        'txtNum3
        '
        Me.txtNum3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Num3", True))
        Me.txtNum3.Location = New System.Drawing.Point(152, 124)
        Me.txtNum3.Name = "txtNum3"
        Me.txtNum3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNum3.Size = New System.Drawing.Size(56, 20)
        Me.txtNum3.TabIndex = 43
        Me.txtNum3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNum3.Visible = False
        '
        'txtNum2
        '
        Me.txtNum2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Num2", True))
        Me.txtNum2.Location = New System.Drawing.Point(152, 104)
        Me.txtNum2.Name = "txtNum2"
        Me.txtNum2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNum2.Size = New System.Drawing.Size(56, 20)
        Me.txtNum2.TabIndex = 42
        Me.txtNum2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNum2.Visible = False
        '
        'txtNum1
        '
        Me.txtNum1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "Num1", True))
        Me.txtNum1.Location = New System.Drawing.Point(152, 84)
        Me.txtNum1.Name = "txtNum1"
        Me.txtNum1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNum1.Size = New System.Drawing.Size(56, 20)
        Me.txtNum1.TabIndex = 41
        Me.txtNum1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtNum1.Visible = False
        '
        'GenResultsTableAdapter
        '
        Me.GenResultsTableAdapter.ClearBeforeFill = True
        '
        'GenFieldsTableAdapter
        '
        Me.GenFieldsTableAdapter.ClearBeforeFill = True
        '
        'cboPrIXGoTo
        '
        Me.cboPrIXGoTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboPrIXGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboPrIXGoTo.FormattingEnabled = True
        Me.cboPrIXGoTo.Location = New System.Drawing.Point(264, 28)
        Me.cboPrIXGoTo.Name = "cboPrIXGoTo"
        Me.cboPrIXGoTo.Size = New System.Drawing.Size(218, 21)
        Me.cboPrIXGoTo.TabIndex = 4
        '
        'cboSampleGoTo
        '
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(104, 28)
        Me.cboSampleGoTo.MaxDropDownItems = 20
        Me.cboSampleGoTo.MaxLength = 50
        Me.cboSampleGoTo.Name = "cboSampleGoTo"
        Me.cboSampleGoTo.Size = New System.Drawing.Size(88, 21)
        Me.cboSampleGoTo.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cboSampleGoTo, "Add Test For New Samples")
        Me.cboSampleGoTo.ValueMember = "SampleIX"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.SystemColors.Control
        Me.lblProject.Location = New System.Drawing.Point(0, 32)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(94, 13)
        Me.lblProject.TabIndex = 54
        Me.lblProject.Text = "Go to Sample No.:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(404, 4)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 12
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(324, 4)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 10
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'txtPrIX
        '
        Me.txtPrIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPrIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GenResultsBindingSource, "PrIX", True))
        Me.txtPrIX.ForeColor = System.Drawing.Color.Black
        Me.txtPrIX.Location = New System.Drawing.Point(264, 8)
        Me.txtPrIX.Name = "txtPrIX"
        Me.txtPrIX.ReadOnly = True
        Me.txtPrIX.Size = New System.Drawing.Size(48, 20)
        Me.txtPrIX.TabIndex = 8
        '
        'ToolTip1
        '
        '
        'txtPriceItem
        '
        Me.txtPriceItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtPriceItem.ForeColor = System.Drawing.Color.Black
        Me.txtPriceItem.Location = New System.Drawing.Point(264, 36)
        Me.txtPriceItem.Name = "txtPriceItem"
        Me.txtPriceItem.ReadOnly = True
        Me.txtPriceItem.Size = New System.Drawing.Size(216, 20)
        Me.txtPriceItem.TabIndex = 16
        '
        'lblWarning
        '
        Me.lblWarning.AutoSize = True
        Me.lblWarning.Location = New System.Drawing.Point(216, 64)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(260, 52)
        Me.lblWarning.TabIndex = 73
        Me.lblWarning.Text = "The Results List for this item has not been set up." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please click Setup > Other Tests and add it to the " & _
            "list," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with at least one Result Name.  Save it." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Then" & _
            " close and reopen this form."
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.cboTester)
        Me.Panel1.Controls.Add(Me.lblWarning)
        Me.Panel1.Controls.Add(Me.lblDate)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.dtpTested)
        Me.Panel1.Controls.Add(Me.txtPriceItem)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Label13)
        Me.Panel1.Controls.Add(Me.txtSampleIX)
        Me.Panel1.Controls.Add(Me.txtPrIX)
        Me.Panel1.Controls.Add(lblSamples)
        Me.Panel1.Controls.Add(Me.cmdCancel)
        Me.Panel1.Controls.Add(Me.lblNum1Name)
        Me.Panel1.Controls.Add(Me.cmdOK)
        Me.Panel1.Controls.Add(Me.lblNum2Name)
        Me.Panel1.Controls.Add(Me.lblNum8Name)
        Me.Panel1.Controls.Add(Me.lblNum3Name)
        Me.Panel1.Controls.Add(Me.lblNum7Name)
        Me.Panel1.Controls.Add(Me.lblNum4Name)
        Me.Panel1.Controls.Add(Me.lblText3Name)
        Me.Panel1.Controls.Add(Me.lblText1Name)
        Me.Panel1.Controls.Add(Me.lblNum5Name)
        Me.Panel1.Controls.Add(Me.lblText2Name)
        Me.Panel1.Controls.Add(Me.lblText4Name)
        Me.Panel1.Controls.Add(Me.lblNum6Name)
        Me.Panel1.Controls.Add(Me.txtText4)
        Me.Panel1.Controls.Add(Me.txtNum1)
        Me.Panel1.Controls.Add(Me.txtText3)
        Me.Panel1.Controls.Add(Me.txtNum2)
        Me.Panel1.Controls.Add(Me.txtText2)
        Me.Panel1.Controls.Add(Me.txtNum3)
        Me.Panel1.Controls.Add(Me.txtText1)
        Me.Panel1.Controls.Add(Me.txtNum4)
        Me.Panel1.Controls.Add(Me.txtNum8)
        Me.Panel1.Controls.Add(Me.txtNum5)
        Me.Panel1.Controls.Add(Me.txtNum7)
        Me.Panel1.Controls.Add(Me.txtNum6)
        Me.Panel1.Location = New System.Drawing.Point(0, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(488, 336)
        Me.Panel1.TabIndex = 74
        '
        'frmTestGenData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(490, 398)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(PrIXLabel)
        Me.Controls.Add(Me.cboPrIXGoTo)
        Me.Controls.Add(Me.BindNav)
        Me.Name = "frmTestGenData"
        Me.Text = "Generic Test Results"
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        CType(Me.GenResultsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenFieldsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents txtSampleIX As System.Windows.Forms.TextBox
    Friend WithEvents cboTester As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents dtpTested As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblNum1Name As System.Windows.Forms.Label
    Friend WithEvents lblNum2Name As System.Windows.Forms.Label
    Friend WithEvents lblNum3Name As System.Windows.Forms.Label
    Friend WithEvents lblNum4Name As System.Windows.Forms.Label
    Friend WithEvents lblNum8Name As System.Windows.Forms.Label
    Friend WithEvents lblText1Name As System.Windows.Forms.Label
    Friend WithEvents lblNum5Name As System.Windows.Forms.Label
    Friend WithEvents lblNum7Name As System.Windows.Forms.Label
    Friend WithEvents lblText3Name As System.Windows.Forms.Label
    Friend WithEvents lblText2Name As System.Windows.Forms.Label
    Friend WithEvents lblText4Name As System.Windows.Forms.Label
    Friend WithEvents lblNum6Name As System.Windows.Forms.Label
    Friend WithEvents txtText4 As System.Windows.Forms.TextBox
    Friend WithEvents txtText3 As System.Windows.Forms.TextBox
    Friend WithEvents txtText2 As System.Windows.Forms.TextBox
    Friend WithEvents txtText1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum8 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum7 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum6 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum5 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum4 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum3 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNum1 As System.Windows.Forms.TextBox
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents GenResultsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GenResultsTableAdapter As Labbie.LabbieDataSet2TableAdapters.GenResultsTableAdapter
    Friend WithEvents GenFieldsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GenFieldsTableAdapter As Labbie.LabbieDataSet2TableAdapters.GenFieldsTableAdapter
    Friend WithEvents cboPrIXGoTo As System.Windows.Forms.ComboBox
    Friend WithEvents cboSampleGoTo As System.Windows.Forms.ComboBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtPrIX As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtPriceItem As System.Windows.Forms.TextBox
    Friend WithEvents lblWarning As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
