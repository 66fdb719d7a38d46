<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckPress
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheckPress))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtProcedure = New System.Windows.Forms.RichTextBox()
        Me.lblProcedure = New System.Windows.Forms.Label()
        Me.lblAction = New System.Windows.Forms.Label()
        Me.txtAction = New System.Windows.Forms.RichTextBox()
        Me.CubePressChecksBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.CubePressChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2()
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
        Me.CubePressChecksBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.dgvDataGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DatePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.lblDatePick = New System.Windows.Forms.Label()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CubePressChecksTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CubePressChecksTableAdapter()
        Me.PBox1 = New System.Windows.Forms.PictureBox()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.PBox2 = New System.Windows.Forms.PictureBox()
        Me.PBox3 = New System.Windows.Forms.PictureBox()
        Me.PBox4 = New System.Windows.Forms.PictureBox()
        Me.PBox5 = New System.Windows.Forms.PictureBox()
        Me.PBox6 = New System.Windows.Forms.PictureBox()
        Me.PBox7 = New System.Windows.Forms.PictureBox()
        Me.PBox8 = New System.Windows.Forms.PictureBox()
        Me.PBox9 = New System.Windows.Forms.PictureBox()
        Me.PBox10 = New System.Windows.Forms.PictureBox()
        Me.PBox11 = New System.Windows.Forms.PictureBox()
        Me.txt11 = New System.Windows.Forms.TextBox()
        Me.txt10 = New System.Windows.Forms.TextBox()
        Me.txt9 = New System.Windows.Forms.TextBox()
        Me.txt8 = New System.Windows.Forms.TextBox()
        Me.txt7 = New System.Windows.Forms.TextBox()
        Me.txt6 = New System.Windows.Forms.TextBox()
        Me.txt5 = New System.Windows.Forms.TextBox()
        Me.txt4 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.cmdResetCols = New System.Windows.Forms.ToolStripButton()
        CType(Me.CubePressChecksBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CubePressChecksBindingNavigator.SuspendLayout()
        CType(Me.CubePressChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtProcedure
        '
        Me.txtProcedure.BackColor = System.Drawing.SystemColors.Control
        Me.txtProcedure.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtProcedure.Location = New System.Drawing.Point(72, 32)
        Me.txtProcedure.Name = "txtProcedure"
        Me.txtProcedure.Size = New System.Drawing.Size(321, 47)
        Me.txtProcedure.TabIndex = 5
        Me.txtProcedure.TabStop = False
        Me.txtProcedure.Text = "Put load cell in centre of platen. Zero load cell and machine, and make sure load" & _
            " cell is on correct setting.  Record representative values of load cell and mach" & _
            "ine.  "
        '
        'lblProcedure
        '
        Me.lblProcedure.AutoSize = True
        Me.lblProcedure.Location = New System.Drawing.Point(7, 32)
        Me.lblProcedure.Name = "lblProcedure"
        Me.lblProcedure.Size = New System.Drawing.Size(59, 13)
        Me.lblProcedure.TabIndex = 0
        Me.lblProcedure.Text = "Procedure:"
        '
        'lblAction
        '
        Me.lblAction.AutoSize = True
        Me.lblAction.Location = New System.Drawing.Point(390, 55)
        Me.lblAction.Name = "lblAction"
        Me.lblAction.Size = New System.Drawing.Size(40, 13)
        Me.lblAction.TabIndex = 0
        Me.lblAction.Text = "Action:"
        '
        'txtAction
        '
        Me.txtAction.BackColor = System.Drawing.SystemColors.Control
        Me.txtAction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAction.Location = New System.Drawing.Point(438, 55)
        Me.txtAction.Name = "txtAction"
        Me.txtAction.Size = New System.Drawing.Size(349, 25)
        Me.txtAction.TabIndex = 8
        Me.txtAction.TabStop = False
        Me.txtAction.Text = "If machine kN deviates by more than 10% of true kN, inform supervisor."
        '
        'CubePressChecksBindingNavigator
        '
        Me.CubePressChecksBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CubePressChecksBindingNavigator.BindingSource = Me.CubePressChecksBindingSource
        Me.CubePressChecksBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CubePressChecksBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CubePressChecksBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CubePressChecksBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.cmdResetCols})
        Me.CubePressChecksBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CubePressChecksBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CubePressChecksBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CubePressChecksBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CubePressChecksBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CubePressChecksBindingNavigator.Name = "CubePressChecksBindingNavigator"
        Me.CubePressChecksBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CubePressChecksBindingNavigator.Size = New System.Drawing.Size(966, 25)
        Me.CubePressChecksBindingNavigator.TabIndex = 9
        Me.CubePressChecksBindingNavigator.Text = "BindingNavigator1"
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
        'CubePressChecksBindingSource
        '
        Me.CubePressChecksBindingSource.DataMember = "CubePressChecks"
        Me.CubePressChecksBindingSource.DataSource = Me.LabbieDataSet2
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
        'CubePressChecksBindingNavigatorSaveItem
        '
        Me.CubePressChecksBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CubePressChecksBindingNavigatorSaveItem.Enabled = False
        Me.CubePressChecksBindingNavigatorSaveItem.Image = CType(resources.GetObject("CubePressChecksBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CubePressChecksBindingNavigatorSaveItem.Name = "CubePressChecksBindingNavigatorSaveItem"
        Me.CubePressChecksBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CubePressChecksBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'dgvDataGrid
        '
        Me.dgvDataGrid.AllowUserToOrderColumns = True
        Me.dgvDataGrid.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvDataGrid.AutoGenerateColumns = False
        Me.dgvDataGrid.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvDataGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.dgvDataGrid.DataSource = Me.CubePressChecksBindingSource
        Me.dgvDataGrid.Location = New System.Drawing.Point(29, 86)
        Me.dgvDataGrid.Name = "dgvDataGrid"
        Me.dgvDataGrid.RowTemplate.Height = 20
        Me.dgvDataGrid.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvDataGrid.Size = New System.Drawing.Size(906, 213)
        Me.dgvDataGrid.TabIndex = 1
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DateTime"
        DataGridViewCellStyle1.Format = "g"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn2.FillWeight = 967.0051!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 55
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SerialNo"
        Me.DataGridViewTextBoxColumn3.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn3.HeaderText = "Serial No"
        Me.DataGridViewTextBoxColumn3.MaxInputLength = 20
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 61
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Press_100"
        Me.DataGridViewTextBoxColumn4.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn4.HeaderText = "100 kN"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.Width = 62
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Press_200"
        Me.DataGridViewTextBoxColumn5.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn5.HeaderText = "200 kN"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 61
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Press_300"
        Me.DataGridViewTextBoxColumn6.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn6.HeaderText = "300 kN"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 61
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Press_400"
        Me.DataGridViewTextBoxColumn7.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn7.HeaderText = "400 kN"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 62
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Press_500"
        Me.DataGridViewTextBoxColumn8.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn8.HeaderText = "500 kN"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 61
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Press_600"
        Me.DataGridViewTextBoxColumn9.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn9.HeaderText = "600 kN"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 61
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Press_700"
        Me.DataGridViewTextBoxColumn10.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn10.HeaderText = "700 kN"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 62
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Press_800"
        Me.DataGridViewTextBoxColumn11.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn11.HeaderText = "800 kN"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 61
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Press_900"
        Me.DataGridViewTextBoxColumn12.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn12.HeaderText = "900 kN"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 61
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "Press_1000"
        Me.DataGridViewTextBoxColumn13.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn13.HeaderText = "1000 kN"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 62
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Press_1100"
        Me.DataGridViewTextBoxColumn14.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn14.HeaderText = "1100 kN"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 61
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Checker"
        Me.DataGridViewTextBoxColumn15.FillWeight = 38.07107!
        Me.DataGridViewTextBoxColumn15.HeaderText = "Checker"
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 30
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 72
        '
        'DatePicker1
        '
        Me.DatePicker1.CalendarTitleBackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.DatePicker1.CustomFormat = "dd MMM yyyy"
        Me.DatePicker1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CubePressChecksBindingSource, "DateTime", True))
        Me.DatePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePicker1.Location = New System.Drawing.Point(597, 0)
        Me.DatePicker1.Name = "DatePicker1"
        Me.DatePicker1.Size = New System.Drawing.Size(135, 20)
        Me.DatePicker1.TabIndex = 10
        '
        'DatePicker2
        '
        Me.DatePicker2.CalendarTitleBackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.DatePicker2.CustomFormat = "dd MMM yyyy"
        Me.DatePicker2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CubePressChecksBindingSource, "DateTime", True))
        Me.DatePicker2.Enabled = False
        Me.DatePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatePicker2.Location = New System.Drawing.Point(741, 0)
        Me.DatePicker2.Name = "DatePicker2"
        Me.DatePicker2.Size = New System.Drawing.Size(135, 20)
        Me.DatePicker2.TabIndex = 11
        Me.DatePicker2.Visible = False
        '
        'lblDatePick
        '
        Me.lblDatePick.AutoSize = True
        Me.lblDatePick.BackColor = System.Drawing.Color.AliceBlue
        Me.lblDatePick.Location = New System.Drawing.Point(544, 4)
        Me.lblDatePick.Name = "lblDatePick"
        Me.lblDatePick.Size = New System.Drawing.Size(44, 13)
        Me.lblDatePick.TabIndex = 12
        Me.lblDatePick.Text = "Search:"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(895, 29)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(64, 24)
        Me.cmdOK.TabIndex = 13
        Me.cmdOK.Text = "&OK"
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(895, 53)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(64, 24)
        Me.cmdClose.TabIndex = 14
        Me.cmdClose.Text = "&Close"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(399, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(394, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Note: Use TAB to move to the next field, SHIFT+TAB to move back."
        '
        'CubePressChecksTableAdapter
        '
        Me.CubePressChecksTableAdapter.ClearBeforeFill = True
        '
        'PBox1
        '
        Me.PBox1.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox1.ErrorImage = Nothing
        Me.PBox1.InitialImage = Nothing
        Me.PBox1.Location = New System.Drawing.Point(251, 68)
        Me.PBox1.Name = "PBox1"
        Me.PBox1.Size = New System.Drawing.Size(16, 18)
        Me.PBox1.TabIndex = 16
        Me.PBox1.TabStop = False
        Me.PBox1.Visible = False
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.SystemColors.Control
        Me.txt1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_100", True))
        Me.txt1.ForeColor = System.Drawing.SystemColors.Control
        Me.txt1.Location = New System.Drawing.Point(235, 68)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(16, 13)
        Me.txt1.TabIndex = 17
        '
        'PBox2
        '
        Me.PBox2.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox2.ErrorImage = Nothing
        Me.PBox2.InitialImage = Nothing
        Me.PBox2.Location = New System.Drawing.Point(294, 68)
        Me.PBox2.Name = "PBox2"
        Me.PBox2.Size = New System.Drawing.Size(16, 18)
        Me.PBox2.TabIndex = 18
        Me.PBox2.TabStop = False
        Me.PBox2.Visible = False
        '
        'PBox3
        '
        Me.PBox3.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox3.ErrorImage = Nothing
        Me.PBox3.InitialImage = Nothing
        Me.PBox3.Location = New System.Drawing.Point(352, 68)
        Me.PBox3.Name = "PBox3"
        Me.PBox3.Size = New System.Drawing.Size(16, 18)
        Me.PBox3.TabIndex = 19
        Me.PBox3.TabStop = False
        Me.PBox3.Visible = False
        '
        'PBox4
        '
        Me.PBox4.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox4.ErrorImage = Nothing
        Me.PBox4.InitialImage = Nothing
        Me.PBox4.Location = New System.Drawing.Point(415, 68)
        Me.PBox4.Name = "PBox4"
        Me.PBox4.Size = New System.Drawing.Size(16, 18)
        Me.PBox4.TabIndex = 20
        Me.PBox4.TabStop = False
        Me.PBox4.Visible = False
        '
        'PBox5
        '
        Me.PBox5.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox5.ErrorImage = Nothing
        Me.PBox5.InitialImage = Nothing
        Me.PBox5.Location = New System.Drawing.Point(473, 68)
        Me.PBox5.Name = "PBox5"
        Me.PBox5.Size = New System.Drawing.Size(16, 18)
        Me.PBox5.TabIndex = 21
        Me.PBox5.TabStop = False
        Me.PBox5.Visible = False
        '
        'PBox6
        '
        Me.PBox6.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox6.ErrorImage = Nothing
        Me.PBox6.InitialImage = Nothing
        Me.PBox6.Location = New System.Drawing.Point(514, 68)
        Me.PBox6.Name = "PBox6"
        Me.PBox6.Size = New System.Drawing.Size(16, 18)
        Me.PBox6.TabIndex = 22
        Me.PBox6.TabStop = False
        Me.PBox6.Visible = False
        '
        'PBox7
        '
        Me.PBox7.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox7.ErrorImage = Nothing
        Me.PBox7.InitialImage = Nothing
        Me.PBox7.Location = New System.Drawing.Point(569, 68)
        Me.PBox7.Name = "PBox7"
        Me.PBox7.Size = New System.Drawing.Size(16, 18)
        Me.PBox7.TabIndex = 23
        Me.PBox7.TabStop = False
        Me.PBox7.Visible = False
        '
        'PBox8
        '
        Me.PBox8.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox8.ErrorImage = Nothing
        Me.PBox8.InitialImage = Nothing
        Me.PBox8.Location = New System.Drawing.Point(620, 68)
        Me.PBox8.Name = "PBox8"
        Me.PBox8.Size = New System.Drawing.Size(16, 18)
        Me.PBox8.TabIndex = 24
        Me.PBox8.TabStop = False
        Me.PBox8.Visible = False
        '
        'PBox9
        '
        Me.PBox9.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox9.ErrorImage = Nothing
        Me.PBox9.InitialImage = Nothing
        Me.PBox9.Location = New System.Drawing.Point(680, 68)
        Me.PBox9.Name = "PBox9"
        Me.PBox9.Size = New System.Drawing.Size(16, 18)
        Me.PBox9.TabIndex = 25
        Me.PBox9.TabStop = False
        Me.PBox9.Visible = False
        '
        'PBox10
        '
        Me.PBox10.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox10.ErrorImage = Nothing
        Me.PBox10.InitialImage = Nothing
        Me.PBox10.Location = New System.Drawing.Point(721, 68)
        Me.PBox10.Name = "PBox10"
        Me.PBox10.Size = New System.Drawing.Size(16, 18)
        Me.PBox10.TabIndex = 26
        Me.PBox10.TabStop = False
        Me.PBox10.Visible = False
        '
        'PBox11
        '
        Me.PBox11.BackgroundImage = My.Resources.Resources.Flag_redHS5
        Me.PBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PBox11.ErrorImage = Nothing
        Me.PBox11.InitialImage = Nothing
        Me.PBox11.Location = New System.Drawing.Point(763, 68)
        Me.PBox11.Name = "PBox11"
        Me.PBox11.Size = New System.Drawing.Size(16, 18)
        Me.PBox11.TabIndex = 27
        Me.PBox11.TabStop = False
        Me.PBox11.Visible = False
        '
        'txt11
        '
        Me.txt11.BackColor = System.Drawing.SystemColors.Control
        Me.txt11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_1100", True))
        Me.txt11.ForeColor = System.Drawing.SystemColors.Control
        Me.txt11.Location = New System.Drawing.Point(748, 67)
        Me.txt11.Name = "txt11"
        Me.txt11.Size = New System.Drawing.Size(16, 13)
        Me.txt11.TabIndex = 29
        '
        'txt10
        '
        Me.txt10.BackColor = System.Drawing.SystemColors.Control
        Me.txt10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_1000", True))
        Me.txt10.ForeColor = System.Drawing.SystemColors.Control
        Me.txt10.Location = New System.Drawing.Point(707, 68)
        Me.txt10.Name = "txt10"
        Me.txt10.Size = New System.Drawing.Size(16, 13)
        Me.txt10.TabIndex = 30
        '
        'txt9
        '
        Me.txt9.BackColor = System.Drawing.SystemColors.Control
        Me.txt9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_900", True))
        Me.txt9.ForeColor = System.Drawing.SystemColors.Control
        Me.txt9.Location = New System.Drawing.Point(666, 68)
        Me.txt9.Name = "txt9"
        Me.txt9.Size = New System.Drawing.Size(16, 13)
        Me.txt9.TabIndex = 31
        '
        'txt8
        '
        Me.txt8.BackColor = System.Drawing.SystemColors.Control
        Me.txt8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_800", True))
        Me.txt8.ForeColor = System.Drawing.SystemColors.Control
        Me.txt8.Location = New System.Drawing.Point(605, 68)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(16, 13)
        Me.txt8.TabIndex = 32
        '
        'txt7
        '
        Me.txt7.BackColor = System.Drawing.SystemColors.Control
        Me.txt7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_700", True))
        Me.txt7.ForeColor = System.Drawing.SystemColors.Control
        Me.txt7.Location = New System.Drawing.Point(554, 67)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(16, 13)
        Me.txt7.TabIndex = 33
        '
        'txt6
        '
        Me.txt6.BackColor = System.Drawing.SystemColors.Control
        Me.txt6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_600", True))
        Me.txt6.ForeColor = System.Drawing.SystemColors.Control
        Me.txt6.Location = New System.Drawing.Point(499, 68)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(16, 13)
        Me.txt6.TabIndex = 34
        '
        'txt5
        '
        Me.txt5.BackColor = System.Drawing.SystemColors.Control
        Me.txt5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_500", True))
        Me.txt5.ForeColor = System.Drawing.SystemColors.Control
        Me.txt5.Location = New System.Drawing.Point(459, 68)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(16, 13)
        Me.txt5.TabIndex = 35
        '
        'txt4
        '
        Me.txt4.BackColor = System.Drawing.SystemColors.Control
        Me.txt4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_400", True))
        Me.txt4.ForeColor = System.Drawing.SystemColors.Control
        Me.txt4.Location = New System.Drawing.Point(400, 67)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(16, 13)
        Me.txt4.TabIndex = 36
        '
        'txt3
        '
        Me.txt3.BackColor = System.Drawing.SystemColors.Control
        Me.txt3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_300", True))
        Me.txt3.ForeColor = System.Drawing.SystemColors.Control
        Me.txt3.Location = New System.Drawing.Point(337, 68)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(16, 13)
        Me.txt3.TabIndex = 37
        '
        'txt2
        '
        Me.txt2.BackColor = System.Drawing.SystemColors.Control
        Me.txt2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubePressChecksBindingSource, "Press_200", True))
        Me.txt2.ForeColor = System.Drawing.SystemColors.Control
        Me.txt2.Location = New System.Drawing.Point(278, 67)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(16, 13)
        Me.txt2.TabIndex = 38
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
        'frmCheckPress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(966, 310)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.txt7)
        Me.Controls.Add(Me.txt8)
        Me.Controls.Add(Me.txt9)
        Me.Controls.Add(Me.txt10)
        Me.Controls.Add(Me.txt11)
        Me.Controls.Add(Me.PBox11)
        Me.Controls.Add(Me.PBox10)
        Me.Controls.Add(Me.PBox9)
        Me.Controls.Add(Me.PBox8)
        Me.Controls.Add(Me.PBox7)
        Me.Controls.Add(Me.PBox6)
        Me.Controls.Add(Me.PBox5)
        Me.Controls.Add(Me.PBox4)
        Me.Controls.Add(Me.PBox3)
        Me.Controls.Add(Me.PBox2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.PBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.lblDatePick)
        Me.Controls.Add(Me.DatePicker2)
        Me.Controls.Add(Me.DatePicker1)
        Me.Controls.Add(Me.dgvDataGrid)
        Me.Controls.Add(Me.CubePressChecksBindingNavigator)
        Me.Controls.Add(Me.txtAction)
        Me.Controls.Add(Me.lblAction)
        Me.Controls.Add(Me.lblProcedure)
        Me.Controls.Add(Me.txtProcedure)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCheckPress"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Verification of Cube Press - Weekly"
        CType(Me.CubePressChecksBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CubePressChecksBindingNavigator.ResumeLayout(False)
        Me.CubePressChecksBindingNavigator.PerformLayout()
        CType(Me.CubePressChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtProcedure As System.Windows.Forms.RichTextBox
    Friend WithEvents lblProcedure As System.Windows.Forms.Label
    Friend WithEvents lblAction As System.Windows.Forms.Label
    Friend WithEvents txtAction As System.Windows.Forms.RichTextBox
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents CubePressChecksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CubePressChecksTableAdapter As Labbie.LabbieDataSet2TableAdapters.CubePressChecksTableAdapter
    Friend WithEvents CubePressChecksBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents CubePressChecksBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DatePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDatePick As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents PBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents txt11 As System.Windows.Forms.TextBox
    Friend WithEvents txt10 As System.Windows.Forms.TextBox
    Friend WithEvents txt9 As System.Windows.Forms.TextBox
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdResetCols As System.Windows.Forms.ToolStripButton
End Class
