<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestClassify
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
        Dim SampleIXLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestClassify))
        Me.cboSampleGoTo = New System.Windows.Forms.ComboBox
        Me.SamplesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.lblProject = New System.Windows.Forms.Label
        Me.BindNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.ClassificationsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.txtAASHTO = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtTRH14 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCOLTO = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblNoteCOLTO1 = New System.Windows.Forms.Label
        Me.txtFlakiness = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtFACT = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ClassificationsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ClassificationsTableAdapter
        Me.txtUnified = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtACV = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSandEq = New System.Windows.Forms.TextBox
        Me.cmdCalc = New System.Windows.Forms.Button
        Me.SamplesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtTRH14Why = New System.Windows.Forms.TextBox
        Me.txtCOLTOWhy = New System.Windows.Forms.TextBox
        Me.lblNoteCOLTO2 = New System.Windows.Forms.Label
        Me.lblNoteUnified = New System.Windows.Forms.Label
        Me.lblNoteTRH14 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        SampleIXLabel = New System.Windows.Forms.Label
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        CType(Me.ClassificationsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SampleIXLabel
        '
        SampleIXLabel.AutoSize = True
        SampleIXLabel.Location = New System.Drawing.Point(8, 34)
        SampleIXLabel.Name = "SampleIXLabel"
        SampleIXLabel.Size = New System.Drawing.Size(58, 13)
        SampleIXLabel.TabIndex = 42
        SampleIXLabel.Text = "Sample IX:"
        '
        'cboSampleGoTo
        '
        Me.cboSampleGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboSampleGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSampleGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSampleGoTo.DataSource = Me.SamplesBindingSource
        Me.cboSampleGoTo.DisplayMember = "SampleIX"
        Me.cboSampleGoTo.FormattingEnabled = True
        Me.cboSampleGoTo.Location = New System.Drawing.Point(400, 0)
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
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblProject.Location = New System.Drawing.Point(304, 4)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(94, 13)
        Me.lblProject.TabIndex = 39
        Me.lblProject.Text = "Go to Sample No.:"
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
        Me.BindNav.Size = New System.Drawing.Size(496, 25)
        Me.BindNav.TabIndex = 38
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
        Me.txtSampleIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "SampleIX", True))
        Me.txtSampleIX.ForeColor = System.Drawing.Color.Black
        Me.txtSampleIX.Location = New System.Drawing.Point(168, 30)
        Me.txtSampleIX.Name = "txtSampleIX"
        Me.txtSampleIX.ReadOnly = True
        Me.txtSampleIX.Size = New System.Drawing.Size(64, 20)
        Me.txtSampleIX.TabIndex = 4
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(414, 26)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 18
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(336, 26)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 16
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'txtAASHTO
        '
        Me.txtAASHTO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtAASHTO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "AASHTO", True))
        Me.txtAASHTO.Location = New System.Drawing.Point(168, 72)
        Me.txtAASHTO.Name = "txtAASHTO"
        Me.txtAASHTO.ReadOnly = True
        Me.txtAASHTO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtAASHTO.Size = New System.Drawing.Size(64, 20)
        Me.txtAASHTO.TabIndex = 6
        Me.txtAASHTO.TabStop = False
        Me.txtAASHTO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 13)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "AASHTO (Group Index) (HRB)"
        '
        'txtTRH14
        '
        Me.txtTRH14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTRH14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "TRH14", True))
        Me.txtTRH14.Location = New System.Drawing.Point(168, 120)
        Me.txtTRH14.Name = "txtTRH14"
        Me.txtTRH14.ReadOnly = True
        Me.txtTRH14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTRH14.Size = New System.Drawing.Size(64, 20)
        Me.txtTRH14.TabIndex = 10
        Me.txtTRH14.TabStop = False
        Me.txtTRH14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 13)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "TRH 14 Material Type (1985)"
        '
        'txtCOLTO
        '
        Me.txtCOLTO.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCOLTO.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "COLTO", True))
        Me.txtCOLTO.Location = New System.Drawing.Point(168, 144)
        Me.txtCOLTO.Name = "txtCOLTO"
        Me.txtCOLTO.ReadOnly = True
        Me.txtCOLTO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCOLTO.Size = New System.Drawing.Size(64, 20)
        Me.txtCOLTO.TabIndex = 12
        Me.txtCOLTO.TabStop = False
        Me.txtCOLTO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 148)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(160, 13)
        Me.Label8.TabIndex = 58
        Me.Label8.Text = "COLTO Type of Material (1998)†"
        '
        'lblNoteCOLTO1
        '
        Me.lblNoteCOLTO1.AutoSize = True
        Me.lblNoteCOLTO1.Location = New System.Drawing.Point(8, 289)
        Me.lblNoteCOLTO1.Name = "lblNoteCOLTO1"
        Me.lblNoteCOLTO1.Size = New System.Drawing.Size(450, 26)
        Me.lblNoteCOLTO1.TabIndex = 51
        Me.lblNoteCOLTO1.Text = "† Limited COLTO uses only: Atterberg Limits (-0.425 mm fraction; not arithmetic me" & _
            "an), Nominal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   Max Size, Grading Curve, Coarse Sand Ratio, Grading Modulus, Strength" & _
            " (CBR), and Swell."
        '
        'txtFlakiness
        '
        Me.txtFlakiness.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "Flakiness", True))
        Me.txtFlakiness.Location = New System.Drawing.Point(184, 58)
        Me.txtFlakiness.Name = "txtFlakiness"
        Me.txtFlakiness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlakiness.Size = New System.Drawing.Size(48, 20)
        Me.txtFlakiness.TabIndex = 24
        Me.txtFlakiness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFlakiness, "Not Flaky if Flakiness Index <= 35, Flaky if Flakiness Index > 35")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Weighted Ave Flakiness Index (%)"
        '
        'txtFACT
        '
        Me.txtFACT.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "FACT", True))
        Me.txtFACT.Location = New System.Drawing.Point(184, 16)
        Me.txtFACT.Name = "txtFACT"
        Me.txtFACT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFACT.Size = New System.Drawing.Size(48, 20)
        Me.txtFACT.TabIndex = 20
        Me.txtFACT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtFACT, "Strong if 10% FACT >= 110, Weak if 10% FACT < 110")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(165, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Crushing strength 10% FACT (kN)"
        '
        'ClassificationsTableAdapter
        '
        Me.ClassificationsTableAdapter.ClearBeforeFill = True
        '
        'txtUnified
        '
        Me.txtUnified.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtUnified.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "Unified", True))
        Me.txtUnified.Location = New System.Drawing.Point(168, 96)
        Me.txtUnified.Name = "txtUnified"
        Me.txtUnified.ReadOnly = True
        Me.txtUnified.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUnified.Size = New System.Drawing.Size(64, 20)
        Me.txtUnified.TabIndex = 8
        Me.txtUnified.TabStop = False
        Me.txtUnified.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Unified Classification"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtACV)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtSandEq)
        Me.GroupBox1.Controls.Add(Me.txtFACT)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtFlakiness)
        Me.GroupBox1.Location = New System.Drawing.Point(248, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 109)
        Me.GroupBox1.TabIndex = 71
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Extra Data for TRH 14 Classes G2/3/C1/2:"
        '
        'txtACV
        '
        Me.txtACV.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "ACV", True))
        Me.txtACV.Location = New System.Drawing.Point(184, 37)
        Me.txtACV.Name = "txtACV"
        Me.txtACV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtACV.Size = New System.Drawing.Size(48, 20)
        Me.txtACV.TabIndex = 22
        Me.txtACV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtACV, "Strong if 10% FACT >= 110, Weak if 10% FACT < 110")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "ACV (max) (%)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "Sand Equivalent (%)"
        '
        'txtSandEq
        '
        Me.txtSandEq.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "SandEq", True))
        Me.txtSandEq.Location = New System.Drawing.Point(184, 79)
        Me.txtSandEq.Name = "txtSandEq"
        Me.txtSandEq.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSandEq.Size = New System.Drawing.Size(48, 20)
        Me.txtSandEq.TabIndex = 26
        Me.txtSandEq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtSandEq, "Not Flaky if Flakiness Index <= 35, Flaky if Flakiness Index > 35")
        '
        'cmdCalc
        '
        Me.cmdCalc.Location = New System.Drawing.Point(248, 26)
        Me.cmdCalc.Name = "cmdCalc"
        Me.cmdCalc.Size = New System.Drawing.Size(74, 27)
        Me.cmdCalc.TabIndex = 14
        Me.cmdCalc.Text = "&Calculate"
        Me.cmdCalc.UseVisualStyleBackColor = True
        '
        'SamplesTableAdapter
        '
        Me.SamplesTableAdapter.ClearBeforeFill = True
        '
        'txtTRH14Why
        '
        Me.txtTRH14Why.AcceptsReturn = True
        Me.txtTRH14Why.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtTRH14Why.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "TRH14Why", True))
        Me.txtTRH14Why.Location = New System.Drawing.Point(99, 174)
        Me.txtTRH14Why.Multiline = True
        Me.txtTRH14Why.Name = "txtTRH14Why"
        Me.txtTRH14Why.ReadOnly = True
        Me.txtTRH14Why.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTRH14Why.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTRH14Why.Size = New System.Drawing.Size(388, 34)
        Me.txtTRH14Why.TabIndex = 76
        Me.txtTRH14Why.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtTRH14Why, "Double-click to enlarge Reason")
        '
        'txtCOLTOWhy
        '
        Me.txtCOLTOWhy.AcceptsReturn = True
        Me.txtCOLTOWhy.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtCOLTOWhy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClassificationsBindingSource, "COLTOWhy", True))
        Me.txtCOLTOWhy.Location = New System.Drawing.Point(99, 214)
        Me.txtCOLTOWhy.Multiline = True
        Me.txtCOLTOWhy.Name = "txtCOLTOWhy"
        Me.txtCOLTOWhy.ReadOnly = True
        Me.txtCOLTOWhy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCOLTOWhy.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCOLTOWhy.Size = New System.Drawing.Size(388, 34)
        Me.txtCOLTOWhy.TabIndex = 77
        Me.txtCOLTOWhy.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtCOLTOWhy, "Double-click to enlarge Reason")
        '
        'lblNoteCOLTO2
        '
        Me.lblNoteCOLTO2.AutoSize = True
        Me.lblNoteCOLTO2.Location = New System.Drawing.Point(8, 317)
        Me.lblNoteCOLTO2.Name = "lblNoteCOLTO2"
        Me.lblNoteCOLTO2.Size = New System.Drawing.Size(321, 13)
        Me.lblNoteCOLTO2.TabIndex = 73
        Me.lblNoteCOLTO2.Text = "# COLTO: Max Size must be <= 2/3 of compacted layer thickness."
        '
        'lblNoteUnified
        '
        Me.lblNoteUnified.AutoSize = True
        Me.lblNoteUnified.Location = New System.Drawing.Point(8, 257)
        Me.lblNoteUnified.Name = "lblNoteUnified"
        Me.lblNoteUnified.Size = New System.Drawing.Size(413, 13)
        Me.lblNoteUnified.TabIndex = 74
        Me.lblNoteUnified.Text = "‡ Unified: If LL(oven dried) / LL(not dried) < 0.75 then use O-symbol (Organic Ma" & _
            "terial)."
        Me.lblNoteUnified.Visible = False
        '
        'lblNoteTRH14
        '
        Me.lblNoteTRH14.AutoSize = True
        Me.lblNoteTRH14.Location = New System.Drawing.Point(8, 273)
        Me.lblNoteTRH14.Name = "lblNoteTRH14"
        Me.lblNoteTRH14.Size = New System.Drawing.Size(239, 13)
        Me.lblNoteTRH14.TabIndex = 75
        Me.lblNoteTRH14.Text = "* Subject to further testing as required by TRH14."
        Me.lblNoteTRH14.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "TRH 14 Reason"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 218)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = "COLTO Reason"
        '
        'frmTestClassify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(496, 336)
        Me.Controls.Add(Me.txtTRH14Why)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCOLTOWhy)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblNoteTRH14)
        Me.Controls.Add(Me.lblNoteUnified)
        Me.Controls.Add(Me.lblNoteCOLTO2)
        Me.Controls.Add(Me.cmdCalc)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtUnified)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboSampleGoTo)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.BindNav)
        Me.Controls.Add(SampleIXLabel)
        Me.Controls.Add(Me.txtSampleIX)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtAASHTO)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtTRH14)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCOLTO)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblNoteCOLTO1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmTestClassify"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Sample Classifications"
        CType(Me.SamplesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        CType(Me.ClassificationsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboSampleGoTo As System.Windows.Forms.ComboBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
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
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtAASHTO As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTRH14 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCOLTO As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblNoteCOLTO1 As System.Windows.Forms.Label
    Friend WithEvents txtFlakiness As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFACT As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents ClassificationsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClassificationsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ClassificationsTableAdapter
    Friend WithEvents txtUnified As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCalc As System.Windows.Forms.Button
    Friend WithEvents SamplesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SamplesTableAdapter As Labbie.LabbieDataSet2TableAdapters.SamplesTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblNoteCOLTO2 As System.Windows.Forms.Label
    Friend WithEvents lblNoteUnified As System.Windows.Forms.Label
    Friend WithEvents lblNoteTRH14 As System.Windows.Forms.Label
    Friend WithEvents txtACV As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSandEq As System.Windows.Forms.TextBox
    Friend WithEvents txtTRH14Why As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCOLTOWhy As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
