<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPriceList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPriceList))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.PricesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.PricesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.PricesBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.cmdResetCols = New System.Windows.Forms.ToolStripButton
        Me.dgvPrices = New BoundGrid ' Mono: see BoundGrid
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.PricesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.PricesTableAdapter
        Me.PrIX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PrIXnew = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.dcbJobType = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Test = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.TestCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Unit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RateNew = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BillingCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ModifiedBy = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ModifiedOn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tsbApplyDelete = New System.Windows.Forms.ToolStripButton
        Me.tsbApplyNewPrice = New System.Windows.Forms.ToolStripButton
        Me.tsbRenumber = New System.Windows.Forms.ToolStripButton
        CType(Me.PricesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PricesBindingNavigator.SuspendLayout()
        CType(Me.PricesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPrices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PricesBindingNavigator
        '
        Me.PricesBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PricesBindingNavigator.BindingSource = Me.PricesBindingSource
        Me.PricesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PricesBindingNavigator.DeleteItem = Nothing
        Me.PricesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PricesBindingNavigatorSaveItem, Me.cmdResetCols, Me.tsbApplyDelete, Me.tsbRenumber, Me.tsbApplyNewPrice})
        Me.PricesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PricesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PricesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PricesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PricesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PricesBindingNavigator.Name = "PricesBindingNavigator"
        Me.PricesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PricesBindingNavigator.Size = New System.Drawing.Size(1015, 25)
        Me.PricesBindingNavigator.TabIndex = 0
        Me.PricesBindingNavigator.Text = "BindingNavigator1"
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
        'PricesBindingSource
        '
        Me.PricesBindingSource.DataMember = "Prices"
        Me.PricesBindingSource.DataSource = Me.LabbieDataSet2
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
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'PricesBindingNavigatorSaveItem
        '
        Me.PricesBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PricesBindingNavigatorSaveItem.Enabled = False
        Me.PricesBindingNavigatorSaveItem.Image = CType(resources.GetObject("PricesBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PricesBindingNavigatorSaveItem.Name = "PricesBindingNavigatorSaveItem"
        Me.PricesBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.PricesBindingNavigatorSaveItem.Text = "Save Data"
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
        'dgvPrices
        '
        Me.dgvPrices.AllowUserToAddRows = False
        Me.dgvPrices.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvPrices.AutoGenerateColumns = False
        Me.dgvPrices.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvPrices.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPrices.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PrIX, Me.PrIXnew, Me.DataGridViewCheckBoxColumn2, Me.dcbJobType, Me.Test, Me.TestCode, Me.Description, Me.Unit, Me.Rate, Me.RateNew, Me.BillingCode, Me.ModifiedBy, Me.ModifiedOn})
        Me.dgvPrices.DataSource = Me.PricesBindingSource
        Me.dgvPrices.Location = New System.Drawing.Point(0, 28)
        Me.dgvPrices.Name = "dgvPrices"
        Me.dgvPrices.RowHeadersWidth = 22
        Me.dgvPrices.RowTemplate.Height = 18
        Me.dgvPrices.Size = New System.Drawing.Size(1015, 401)
        Me.dgvPrices.TabIndex = 1
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(854, 437)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(935, 437)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'PricesTableAdapter
        '
        Me.PricesTableAdapter.ClearBeforeFill = True
        '
        'PrIX
        '
        Me.PrIX.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PrIX.DataPropertyName = "PrIX"
        Me.PrIX.FillWeight = 228.4264!
        Me.PrIX.HeaderText = "Item"
        Me.PrIX.MaxInputLength = 10
        Me.PrIX.Name = "PrIX"
        Me.PrIX.ToolTipText = "Price List Item Code (Text)"
        Me.PrIX.Width = 50
        '
        'PrIXnew
        '
        Me.PrIXnew.DataPropertyName = "PrIXnew"
        Me.PrIXnew.HeaderText = "PrIXnew"
        Me.PrIXnew.Name = "PrIXnew"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Delete?"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Delete?"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'dcbJobType
        '
        Me.dcbJobType.DataPropertyName = "JobType"
        Me.dcbJobType.FillWeight = 52.48799!
        Me.dcbJobType.HeaderText = "Job Type"
        Me.dcbJobType.Name = "dcbJobType"
        Me.dcbJobType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dcbJobType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Test
        '
        Me.Test.DataPropertyName = "Test"
        Me.Test.FillWeight = 89.88569!
        Me.Test.HeaderText = "Test"
        Me.Test.Items.AddRange(New Object() {"", "Travel", "Visit", "Cube", "Set", "Slump", "Standing", "Indicator", "Road Ind", "Found Ind", "Sieve", "Atterberg", "Hydrometer", "MOD", "CBR", "UCS", "Field", "Classifications", "Asphalt", "Composite", "Generic"})
        Me.Test.MaxDropDownItems = 30
        Me.Test.Name = "Test"
        Me.Test.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Test.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Test.ToolTipText = "Set a value here if this might be the Default Test for a Client"
        '
        'TestCode
        '
        Me.TestCode.DataPropertyName = "TestCode"
        Me.TestCode.FillWeight = 89.88569!
        Me.TestCode.HeaderText = "Test Code"
        Me.TestCode.MaxInputLength = 30
        Me.TestCode.Name = "TestCode"
        Me.TestCode.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TestCode.ToolTipText = "The Standardised Test Code Number (e.g TMH 1).  For information."
        '
        'Description
        '
        Me.Description.DataPropertyName = "Description"
        Me.Description.FillWeight = 89.88569!
        Me.Description.HeaderText = "Description"
        Me.Description.MaxInputLength = 250
        Me.Description.Name = "Description"
        Me.Description.ToolTipText = "Text description of text.  Also for invoicing."
        '
        'Unit
        '
        Me.Unit.DataPropertyName = "Unit"
        Me.Unit.FillWeight = 89.88569!
        Me.Unit.HeaderText = "Unit"
        Me.Unit.MaxInputLength = 10
        Me.Unit.Name = "Unit"
        Me.Unit.ToolTipText = "Unit by which charged, e.g. Cube, km."
        '
        'Rate
        '
        Me.Rate.DataPropertyName = "Rate"
        DataGridViewCellStyle9.Format = "C2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Rate.DefaultCellStyle = DataGridViewCellStyle9
        Me.Rate.FillWeight = 89.88569!
        Me.Rate.HeaderText = "Rate"
        Me.Rate.MaxInputLength = 200
        Me.Rate.Name = "Rate"
        Me.Rate.ToolTipText = "Rate per unit (e.g. 5 means R5/km or R5/cube)"
        '
        'RateNew
        '
        Me.RateNew.DataPropertyName = "RateNew"
        DataGridViewCellStyle10.Format = "C2"
        Me.RateNew.DefaultCellStyle = DataGridViewCellStyle10
        Me.RateNew.HeaderText = "RateNew"
        Me.RateNew.Name = "RateNew"
        '
        'BillingCode
        '
        Me.BillingCode.DataPropertyName = "BillingCode"
        Me.BillingCode.FillWeight = 89.88569!
        Me.BillingCode.HeaderText = "Billing Code"
        Me.BillingCode.MaxInputLength = 8
        Me.BillingCode.Name = "BillingCode"
        Me.BillingCode.ToolTipText = "Cost Code for exports to Accounting program (if different to Item No.)"
        '
        'ModifiedBy
        '
        Me.ModifiedBy.DataPropertyName = "ModifiedBy"
        Me.ModifiedBy.FillWeight = 89.88569!
        Me.ModifiedBy.HeaderText = "Modified by"
        Me.ModifiedBy.MaxInputLength = 50
        Me.ModifiedBy.Name = "ModifiedBy"
        Me.ModifiedBy.ReadOnly = True
        Me.ModifiedBy.ToolTipText = "Who changed this last?"
        '
        'ModifiedOn
        '
        Me.ModifiedOn.DataPropertyName = "ModifiedOn"
        Me.ModifiedOn.FillWeight = 89.88569!
        Me.ModifiedOn.HeaderText = "Modified on"
        Me.ModifiedOn.MaxInputLength = 50
        Me.ModifiedOn.Name = "ModifiedOn"
        Me.ModifiedOn.ReadOnly = True
        Me.ModifiedOn.ToolTipText = "When was this changed last?"
        '
        'tsbApplyDelete
        '
        Me.tsbApplyDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbApplyDelete.Image = CType(resources.GetObject("tsbApplyDelete.Image"), System.Drawing.Image)
        Me.tsbApplyDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbApplyDelete.Name = "tsbApplyDelete"
        Me.tsbApplyDelete.Size = New System.Drawing.Size(23, 22)
        Me.tsbApplyDelete.Text = "Apply Deletions"
        Me.tsbApplyDelete.ToolTipText = "Apply Mass Deletions (""Delete?"" checkbox)"
        '
        'tsbApplyNewPrice
        '
        Me.tsbApplyNewPrice.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbApplyNewPrice.Image = CType(resources.GetObject("tsbApplyNewPrice.Image"), System.Drawing.Image)
        Me.tsbApplyNewPrice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbApplyNewPrice.Name = "tsbApplyNewPrice"
        Me.tsbApplyNewPrice.Size = New System.Drawing.Size(23, 22)
        Me.tsbApplyNewPrice.Text = "Apply New Prices"
        Me.tsbApplyNewPrice.ToolTipText = "Apply New Rates, discard old"
        '
        'tsbRenumber
        '
        Me.tsbRenumber.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbRenumber.Image = CType(resources.GetObject("tsbRenumber.Image"), System.Drawing.Image)
        Me.tsbRenumber.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRenumber.Name = "tsbRenumber"
        Me.tsbRenumber.Size = New System.Drawing.Size(23, 22)
        Me.tsbRenumber.Text = "Renumber (Apply PrIXnew)"
        '
        'frmPriceList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1015, 464)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.dgvPrices)
        Me.Controls.Add(Me.PricesBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPriceList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Price List"
        CType(Me.PricesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PricesBindingNavigator.ResumeLayout(False)
        Me.PricesBindingNavigator.PerformLayout()
        CType(Me.PricesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPrices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents PricesBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents PricesBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvPrices As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricesBindingSource As BindingSource
    Friend WithEvents PricesTableAdapter As Labbie.LabbieDataSet2TableAdapters.PricesTableAdapter
    Friend WithEvents cmdOK As Button
    Friend WithEvents cmdCancel As Button
    Friend WithEvents cmdResetCols As ToolStripButton
    Friend WithEvents DataGridViewCheckBoxColumn1 As DataGridViewCheckBoxColumn
    Friend WithEvents PrIX As DataGridViewTextBoxColumn
    Friend WithEvents PrIXnew As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As DataGridViewCheckBoxColumn
    Friend WithEvents dcbJobType As DataGridViewComboBoxColumn
    Friend WithEvents Test As DataGridViewComboBoxColumn
    Friend WithEvents TestCode As DataGridViewTextBoxColumn
    Friend WithEvents Description As DataGridViewTextBoxColumn
    Friend WithEvents Unit As DataGridViewTextBoxColumn
    Friend WithEvents Rate As DataGridViewTextBoxColumn
    Friend WithEvents RateNew As DataGridViewTextBoxColumn
    Friend WithEvents BillingCode As DataGridViewTextBoxColumn
    Friend WithEvents ModifiedBy As DataGridViewTextBoxColumn
    Friend WithEvents ModifiedOn As DataGridViewTextBoxColumn
    Friend WithEvents tsbApplyDelete As ToolStripButton
    Friend WithEvents tsbApplyNewPrice As ToolStripButton
    Friend WithEvents tsbRenumber As ToolStripButton
End Class
