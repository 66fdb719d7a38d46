<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjectPrices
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjectPrices))
        Me.ProjectPricesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PricesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.ProjectPricesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectPricesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdResetCols = New System.Windows.Forms.ToolStripButton
        Me.lblItem = New System.Windows.Forms.Label
        Me.txtItem = New System.Windows.Forms.TextBox
        Me.lblDesc = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.txtTestCode = New System.Windows.Forms.Label
        Me.txtTestCde = New System.Windows.Forms.TextBox
        Me.lblUnit = New System.Windows.Forms.Label
        Me.txtUnit = New System.Windows.Forms.TextBox
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.lblRate = New System.Windows.Forms.Label
        Me.lblTest = New System.Windows.Forms.Label
        Me.txtTest = New System.Windows.Forms.TextBox
        Me.lblBillingCde = New System.Windows.Forms.Label
        Me.txtBillingCode = New System.Windows.Forms.TextBox
        Me.ProjectsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ProjectsTableAdapter
        Me.ClientsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
        Me.PricesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.PricesTableAdapter
        Me.ProjectPricesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ProjectPricesTableAdapter
        Me.dgvProjectPrices = New BoundGrid ' Mono: see BoundGrid
        CType(Me.ProjectPricesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PricesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectPricesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectPricesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProjectPricesBindingNavigator.SuspendLayout()
        CType(Me.dgvProjectPrices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProjectPricesBindingSource
        '
        ' DataSource before DataMember: Mono drops a DataMember that the source (not yet initialised) lacks.
        Me.ProjectPricesBindingSource.DataSource = Me.PricesBindingSource
        Me.ProjectPricesBindingSource.DataMember = "FK_ProjectPricesPrices"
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
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(469, 270)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 4
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(547, 270)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'ProjectPricesBindingNavigator
        '
        Me.ProjectPricesBindingNavigator.AddNewItem = Nothing
        Me.ProjectPricesBindingNavigator.BindingSource = Me.PricesBindingSource
        Me.ProjectPricesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProjectPricesBindingNavigator.DeleteItem = Nothing
        Me.ProjectPricesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.cmdResetCols})
        Me.ProjectPricesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ProjectPricesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProjectPricesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProjectPricesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProjectPricesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProjectPricesBindingNavigator.Name = "ProjectPricesBindingNavigator"
        Me.ProjectPricesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProjectPricesBindingNavigator.Size = New System.Drawing.Size(634, 25)
        Me.ProjectPricesBindingNavigator.TabIndex = 6
        Me.ProjectPricesBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(33, 22)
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
        'lblItem
        '
        Me.lblItem.AutoSize = True
        Me.lblItem.Location = New System.Drawing.Point(12, 42)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(30, 13)
        Me.lblItem.TabIndex = 7
        Me.lblItem.Text = "Item:"
        '
        'txtItem
        '
        Me.txtItem.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PricesBindingSource, "PrIX", True))
        Me.txtItem.Location = New System.Drawing.Point(45, 39)
        Me.txtItem.Name = "txtItem"
        Me.txtItem.Size = New System.Drawing.Size(143, 20)
        Me.txtItem.TabIndex = 8
        '
        'lblDesc
        '
        Me.lblDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDesc.AutoSize = True
        Me.lblDesc.Location = New System.Drawing.Point(194, 42)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(63, 13)
        Me.lblDesc.TabIndex = 9
        Me.lblDesc.Text = "Description:"
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PricesBindingSource, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(260, 42)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(186, 20)
        Me.txtDescription.TabIndex = 10
        '
        'txtTestCode
        '
        Me.txtTestCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTestCode.AutoSize = True
        Me.txtTestCode.Location = New System.Drawing.Point(452, 45)
        Me.txtTestCode.Name = "txtTestCode"
        Me.txtTestCode.Size = New System.Drawing.Size(59, 13)
        Me.txtTestCode.TabIndex = 11
        Me.txtTestCode.Text = "Test Code:"
        '
        'txtTestCde
        '
        Me.txtTestCde.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTestCde.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PricesBindingSource, "TestCode", True))
        Me.txtTestCde.Location = New System.Drawing.Point(514, 42)
        Me.txtTestCde.Name = "txtTestCde"
        Me.txtTestCde.Size = New System.Drawing.Size(115, 20)
        Me.txtTestCde.TabIndex = 12
        '
        'lblUnit
        '
        Me.lblUnit.AutoSize = True
        Me.lblUnit.Location = New System.Drawing.Point(12, 65)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(29, 13)
        Me.lblUnit.TabIndex = 13
        Me.lblUnit.Text = "Unit:"
        '
        'txtUnit
        '
        Me.txtUnit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PricesBindingSource, "Unit", True))
        Me.txtUnit.Location = New System.Drawing.Point(45, 65)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.Size = New System.Drawing.Size(143, 20)
        Me.txtUnit.TabIndex = 14
        '
        'txtRate
        '
        Me.txtRate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PricesBindingSource, "Rate", True))
        Me.txtRate.Location = New System.Drawing.Point(45, 91)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(143, 20)
        Me.txtRate.TabIndex = 15
        '
        'lblRate
        '
        Me.lblRate.AutoSize = True
        Me.lblRate.Location = New System.Drawing.Point(12, 94)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(33, 13)
        Me.lblRate.TabIndex = 16
        Me.lblRate.Text = "Rate:"
        '
        'lblTest
        '
        Me.lblTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTest.AutoSize = True
        Me.lblTest.Location = New System.Drawing.Point(194, 71)
        Me.lblTest.Name = "lblTest"
        Me.lblTest.Size = New System.Drawing.Size(31, 13)
        Me.lblTest.TabIndex = 17
        Me.lblTest.Text = "Test:"
        '
        'txtTest
        '
        Me.txtTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTest.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PricesBindingSource, "Test", True))
        Me.txtTest.Location = New System.Drawing.Point(260, 68)
        Me.txtTest.Name = "txtTest"
        Me.txtTest.Size = New System.Drawing.Size(186, 20)
        Me.txtTest.TabIndex = 18
        '
        'lblBillingCde
        '
        Me.lblBillingCde.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBillingCde.AutoSize = True
        Me.lblBillingCde.Location = New System.Drawing.Point(452, 68)
        Me.lblBillingCde.Name = "lblBillingCde"
        Me.lblBillingCde.Size = New System.Drawing.Size(65, 13)
        Me.lblBillingCde.TabIndex = 19
        Me.lblBillingCde.Text = "Billing Code:"
        '
        'txtBillingCode
        '
        Me.txtBillingCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBillingCode.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PricesBindingSource, "BillingCode", True))
        Me.txtBillingCode.Location = New System.Drawing.Point(514, 65)
        Me.txtBillingCode.Name = "txtBillingCode"
        Me.txtBillingCode.Size = New System.Drawing.Size(115, 20)
        Me.txtBillingCode.TabIndex = 20
        '
        'ProjectsTableAdapter
        '
        Me.ProjectsTableAdapter.ClearBeforeFill = True
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'PricesTableAdapter
        '
        Me.PricesTableAdapter.ClearBeforeFill = True
        '
        'ProjectPricesTableAdapter
        '
        Me.ProjectPricesTableAdapter.ClearBeforeFill = True
        '
        'dgvProjectPrices
        '
        Me.dgvProjectPrices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvProjectPrices.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProjectPrices.Location = New System.Drawing.Point(8, 117)
        Me.dgvProjectPrices.Name = "dgvProjectPrices"
        Me.dgvProjectPrices.Size = New System.Drawing.Size(621, 147)
        Me.dgvProjectPrices.TabIndex = 21
        '
        'frmProjectPrices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 295)
        Me.Controls.Add(Me.dgvProjectPrices)
        Me.Controls.Add(Me.txtBillingCode)
        Me.Controls.Add(Me.lblBillingCde)
        Me.Controls.Add(Me.txtTest)
        Me.Controls.Add(Me.lblTest)
        Me.Controls.Add(Me.lblRate)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.lblUnit)
        Me.Controls.Add(Me.txtTestCde)
        Me.Controls.Add(Me.txtTestCode)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.txtItem)
        Me.Controls.Add(Me.lblItem)
        Me.Controls.Add(Me.ProjectPricesBindingNavigator)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProjectPrices"
        Me.Text = "Project Prices"
        CType(Me.ProjectPricesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PricesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectPricesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectPricesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProjectPricesBindingNavigator.ResumeLayout(False)
        Me.ProjectPricesBindingNavigator.PerformLayout()
        CType(Me.dgvProjectPrices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents ProjectPricesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ProjectsTableAdapter
    Friend WithEvents ClientsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents PricesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PricesTableAdapter As Labbie.LabbieDataSet2TableAdapters.PricesTableAdapter
    Friend WithEvents ProjectPricesTableAdapter As Labbie.LabbieDataSet2TableAdapters.ProjectPricesTableAdapter
    Friend WithEvents ProjectPricesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectPricesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblItem As System.Windows.Forms.Label
    Friend WithEvents txtItem As System.Windows.Forms.TextBox
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtTestCode As System.Windows.Forms.Label
    Friend WithEvents txtTestCde As System.Windows.Forms.TextBox
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblRate As System.Windows.Forms.Label
    Friend WithEvents lblTest As System.Windows.Forms.Label
    Friend WithEvents txtTest As System.Windows.Forms.TextBox
    Friend WithEvents lblBillingCde As System.Windows.Forms.Label
    Friend WithEvents txtBillingCode As System.Windows.Forms.TextBox
    Friend WithEvents dgvProjectPrices As System.Windows.Forms.DataGridView
    Friend WithEvents cmdResetCols As System.Windows.Forms.ToolStripButton
End Class
