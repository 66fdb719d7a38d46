<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckScale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheckScale))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ScaleChecksBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.ScaleChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ScaleChecksBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.dgvCheckScale = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblSerial = New System.Windows.Forms.Label
        Me.lblWeightA = New System.Windows.Forms.Label
        Me.lblSection = New System.Windows.Forms.Label
        Me.lblWeightB = New System.Windows.Forms.Label
        Me.lblProcedure = New System.Windows.Forms.Label
        Me.lblCalibration = New System.Windows.Forms.Label
        Me.txtProcedure = New System.Windows.Forms.RichTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PBox1 = New System.Windows.Forms.PictureBox
        Me.PBox2 = New System.Windows.Forms.PictureBox
        Me.WeightATextBox = New System.Windows.Forms.TextBox
        Me.WeightBTextBox = New System.Windows.Forms.TextBox
        Me.lblAction = New System.Windows.Forms.Label
        Me.lblSpec = New System.Windows.Forms.Label
        Me.lblSpecWA = New System.Windows.Forms.Label
        Me.lblSpecWB = New System.Windows.Forms.Label
        Me.ScaleChecksTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ScaleChecksTableAdapter
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cmdResetCols = New System.Windows.Forms.ToolStripButton
        CType(Me.ScaleChecksBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ScaleChecksBindingNavigator.SuspendLayout()
        CType(Me.ScaleChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCheckScale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ScaleChecksBindingNavigator
        '
        Me.ScaleChecksBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ScaleChecksBindingNavigator.BindingSource = Me.ScaleChecksBindingSource
        Me.ScaleChecksBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ScaleChecksBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ScaleChecksBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ScaleChecksBindingNavigatorSaveItem, Me.cmdResetCols})
        Me.ScaleChecksBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ScaleChecksBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ScaleChecksBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ScaleChecksBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ScaleChecksBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ScaleChecksBindingNavigator.Name = "ScaleChecksBindingNavigator"
        Me.ScaleChecksBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ScaleChecksBindingNavigator.Size = New System.Drawing.Size(836, 25)
        Me.ScaleChecksBindingNavigator.TabIndex = 0
        Me.ScaleChecksBindingNavigator.Text = "BindingNavigator1"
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
        'ScaleChecksBindingSource
        '
        Me.ScaleChecksBindingSource.DataMember = "ScaleChecks"
        Me.ScaleChecksBindingSource.DataSource = Me.LabbieDataSet2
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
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
        'ScaleChecksBindingNavigatorSaveItem
        '
        Me.ScaleChecksBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ScaleChecksBindingNavigatorSaveItem.Enabled = False
        Me.ScaleChecksBindingNavigatorSaveItem.Image = CType(resources.GetObject("ScaleChecksBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ScaleChecksBindingNavigatorSaveItem.Name = "ScaleChecksBindingNavigatorSaveItem"
        Me.ScaleChecksBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ScaleChecksBindingNavigatorSaveItem.Text = "Save Data"
        '
        'dgvCheckScale
        '
        Me.dgvCheckScale.AllowUserToOrderColumns = True
        Me.dgvCheckScale.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCheckScale.AutoGenerateColumns = False
        Me.dgvCheckScale.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvCheckScale.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn8})
        Me.dgvCheckScale.DataSource = Me.ScaleChecksBindingSource
        Me.dgvCheckScale.Location = New System.Drawing.Point(10, 104)
        Me.dgvCheckScale.Name = "dgvCheckScale"
        Me.dgvCheckScale.Size = New System.Drawing.Size(806, 223)
        Me.dgvCheckScale.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "CheckID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Check ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DateTime"
        DataGridViewCellStyle1.Format = "G"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 21
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SerialNo"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Serial No"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 75
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "WeightANo"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Weight A No."
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 96
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "WeightBNo"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Weight B No."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 96
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "WeightA"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Weight A"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.Width = 76
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "WeightB"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Weight B"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 76
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Level?"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Level?"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Width = 45
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "OK?"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "OK?"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Width = 34
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Checker"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Checker"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 21
        '
        'lblSerial
        '
        Me.lblSerial.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblSerial.AutoSize = True
        Me.lblSerial.Location = New System.Drawing.Point(72, 331)
        Me.lblSerial.Name = "lblSerial"
        Me.lblSerial.Size = New System.Drawing.Size(98, 13)
        Me.lblSerial.TabIndex = 0
        Me.lblSerial.Text = "Serial Nr. : 6 E / 04"
        '
        'lblWeightA
        '
        Me.lblWeightA.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblWeightA.AutoSize = True
        Me.lblWeightA.Location = New System.Drawing.Point(556, 332)
        Me.lblWeightA.Name = "lblWeightA"
        Me.lblWeightA.Size = New System.Drawing.Size(144, 13)
        Me.lblWeightA.TabIndex = 0
        Me.lblWeightA.Text = "Weight A : 5000g Weight Nr."
        '
        'lblSection
        '
        Me.lblSection.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblSection.AutoSize = True
        Me.lblSection.Location = New System.Drawing.Point(72, 359)
        Me.lblSection.Name = "lblSection"
        Me.lblSection.Size = New System.Drawing.Size(116, 13)
        Me.lblSection.TabIndex = 0
        Me.lblSection.Text = "Section : Concrete Lab"
        '
        'lblWeightB
        '
        Me.lblWeightB.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblWeightB.AutoSize = True
        Me.lblWeightB.Location = New System.Drawing.Point(556, 348)
        Me.lblWeightB.Name = "lblWeightB"
        Me.lblWeightB.Size = New System.Drawing.Size(150, 13)
        Me.lblWeightB.TabIndex = 0
        Me.lblWeightB.Text = "Weight B : 10000g Weight Nr."
        '
        'lblProcedure
        '
        Me.lblProcedure.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblProcedure.AutoSize = True
        Me.lblProcedure.Location = New System.Drawing.Point(208, 329)
        Me.lblProcedure.Name = "lblProcedure"
        Me.lblProcedure.Size = New System.Drawing.Size(59, 13)
        Me.lblProcedure.TabIndex = 0
        Me.lblProcedure.Text = "Procedure:"
        '
        'lblCalibration
        '
        Me.lblCalibration.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblCalibration.AutoSize = True
        Me.lblCalibration.Location = New System.Drawing.Point(558, 363)
        Me.lblCalibration.Name = "lblCalibration"
        Me.lblCalibration.Size = New System.Drawing.Size(84, 13)
        Me.lblCalibration.TabIndex = 0
        Me.lblCalibration.Text = "Next Calibration:"
        '
        'txtProcedure
        '
        Me.txtProcedure.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.txtProcedure.BackColor = System.Drawing.SystemColors.Control
        Me.txtProcedure.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtProcedure.Location = New System.Drawing.Point(267, 329)
        Me.txtProcedure.Name = "txtProcedure"
        Me.txtProcedure.Size = New System.Drawing.Size(257, 54)
        Me.txtProcedure.TabIndex = 8
        Me.txtProcedure.TabStop = False
        Me.txtProcedure.Text = "Close Lab door if necessary.  Level and stabilize scale.  Zero reading.  Place we" & _
            "ight in centre of load plate and record mass below.  "
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.PBox1)
        Me.GroupBox1.Controls.Add(Me.PBox2)
        Me.GroupBox1.Controls.Add(Me.WeightATextBox)
        Me.GroupBox1.Controls.Add(Me.WeightBTextBox)
        Me.GroupBox1.Controls.Add(Me.lblAction)
        Me.GroupBox1.Controls.Add(Me.lblSpec)
        Me.GroupBox1.Controls.Add(Me.lblSpecWA)
        Me.GroupBox1.Controls.Add(Me.lblSpecWB)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(239, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(387, 70)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'PBox1
        '
        Me.PBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBox1.BackgroundImage = My.Resources.Resources.Flag_redHS4
        Me.PBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBox1.ErrorImage = Nothing
        Me.PBox1.InitialImage = Nothing
        Me.PBox1.Location = New System.Drawing.Point(140, 47)
        Me.PBox1.Name = "PBox1"
        Me.PBox1.Size = New System.Drawing.Size(24, 21)
        Me.PBox1.TabIndex = 35
        Me.PBox1.TabStop = False
        Me.PBox1.Visible = False
        '
        'PBox2
        '
        Me.PBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PBox2.BackgroundImage = My.Resources.Resources.Flag_redHS4
        Me.PBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PBox2.ErrorImage = Nothing
        Me.PBox2.InitialImage = Nothing
        Me.PBox2.Location = New System.Drawing.Point(234, 46)
        Me.PBox2.Name = "PBox2"
        Me.PBox2.Size = New System.Drawing.Size(24, 22)
        Me.PBox2.TabIndex = 34
        Me.PBox2.TabStop = False
        Me.PBox2.Visible = False
        '
        'WeightATextBox
        '
        Me.WeightATextBox.BackColor = System.Drawing.SystemColors.Control
        Me.WeightATextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeightATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScaleChecksBindingSource, "WeightA", True))
        Me.WeightATextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.WeightATextBox.Location = New System.Drawing.Point(142, 53)
        Me.WeightATextBox.Name = "WeightATextBox"
        Me.WeightATextBox.Size = New System.Drawing.Size(18, 13)
        Me.WeightATextBox.TabIndex = 31
        Me.WeightATextBox.TabStop = False
        '
        'WeightBTextBox
        '
        Me.WeightBTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.WeightBTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.WeightBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ScaleChecksBindingSource, "WeightB", True))
        Me.WeightBTextBox.ForeColor = System.Drawing.SystemColors.Control
        Me.WeightBTextBox.Location = New System.Drawing.Point(236, 51)
        Me.WeightBTextBox.Name = "WeightBTextBox"
        Me.WeightBTextBox.Size = New System.Drawing.Size(20, 13)
        Me.WeightBTextBox.TabIndex = 32
        Me.WeightBTextBox.TabStop = False
        '
        'lblAction
        '
        Me.lblAction.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.lblAction.AutoSize = True
        Me.lblAction.Location = New System.Drawing.Point(51, 12)
        Me.lblAction.Name = "lblAction"
        Me.lblAction.Size = New System.Drawing.Size(278, 13)
        Me.lblAction.TabIndex = 27
        Me.lblAction.Text = "Action : If out of spec report to supervisor and do not use."
        '
        'lblSpec
        '
        Me.lblSpec.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.lblSpec.AutoSize = True
        Me.lblSpec.Location = New System.Drawing.Point(183, 25)
        Me.lblSpec.Name = "lblSpec"
        Me.lblSpec.Size = New System.Drawing.Size(35, 13)
        Me.lblSpec.TabIndex = 28
        Me.lblSpec.Text = "Spec:"
        '
        'lblSpecWA
        '
        Me.lblSpecWA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.lblSpecWA.AutoSize = True
        Me.lblSpecWA.Location = New System.Drawing.Point(122, 33)
        Me.lblSpecWA.Name = "lblSpecWA"
        Me.lblSpecWA.Size = New System.Drawing.Size(58, 13)
        Me.lblSpecWA.TabIndex = 29
        Me.lblSpecWA.Text = "4995-5005"
        '
        'lblSpecWB
        '
        Me.lblSpecWB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.lblSpecWB.AutoSize = True
        Me.lblSpecWB.Location = New System.Drawing.Point(217, 33)
        Me.lblSpecWB.Name = "lblSpecWB"
        Me.lblSpecWB.Size = New System.Drawing.Size(64, 13)
        Me.lblSpecWB.TabIndex = 30
        Me.lblSpecWB.Text = "9995-10005"
        '
        'ScaleChecksTableAdapter
        '
        Me.ScaleChecksTableAdapter.ClearBeforeFill = True
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(765, 33)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(64, 26)
        Me.cmdOK.TabIndex = 15
        Me.cmdOK.Text = "&OK"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(765, 61)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(64, 26)
        Me.cmdClose.TabIndex = 16
        Me.cmdClose.Text = "&Close"
        '
        'cmdResetCols
        '
        Me.cmdResetCols.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdResetCols.Image = CType(resources.GetObject("cmdResetCols.Image"), System.Drawing.Image)
        Me.cmdResetCols.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdResetCols.Name = "cmdResetCols"
        Me.cmdResetCols.Size = New System.Drawing.Size(23, 22)
        Me.cmdResetCols.Text = "ToolStripButton1"
        Me.cmdResetCols.ToolTipText = "Reset Column Widths (stored when you OK or Cancel, but not X)"
        '
        'frmCheckScale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(836, 387)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtProcedure)
        Me.Controls.Add(Me.lblCalibration)
        Me.Controls.Add(Me.lblProcedure)
        Me.Controls.Add(Me.lblWeightB)
        Me.Controls.Add(Me.lblSection)
        Me.Controls.Add(Me.lblWeightA)
        Me.Controls.Add(Me.lblSerial)
        Me.Controls.Add(Me.dgvCheckScale)
        Me.Controls.Add(Me.ScaleChecksBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCheckScale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verification of Scale - Daily"
        CType(Me.ScaleChecksBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ScaleChecksBindingNavigator.ResumeLayout(False)
        Me.ScaleChecksBindingNavigator.PerformLayout()
        CType(Me.ScaleChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCheckScale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents ScaleChecksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScaleChecksTableAdapter As Labbie.LabbieDataSet2TableAdapters.ScaleChecksTableAdapter
    Friend WithEvents ScaleChecksBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ScaleChecksBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvCheckScale As System.Windows.Forms.DataGridView
    Friend WithEvents lblSerial As System.Windows.Forms.Label
    Friend WithEvents lblWeightA As System.Windows.Forms.Label
    Friend WithEvents lblSection As System.Windows.Forms.Label
    Friend WithEvents lblWeightB As System.Windows.Forms.Label
    Friend WithEvents lblProcedure As System.Windows.Forms.Label
    Friend WithEvents lblCalibration As System.Windows.Forms.Label
    Friend WithEvents txtProcedure As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSpecWB As System.Windows.Forms.Label
    Friend WithEvents lblSpecWA As System.Windows.Forms.Label
    Friend WithEvents lblSpec As System.Windows.Forms.Label
    Friend WithEvents lblAction As System.Windows.Forms.Label
    Friend WithEvents WeightBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents WeightATextBox As System.Windows.Forms.TextBox
    Friend WithEvents PBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdResetCols As System.Windows.Forms.ToolStripButton
End Class
