<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoiceSummary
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
        Me.cmdViewInvoices = New System.Windows.Forms.Button
        Me.cmdInvoiceNow = New System.Windows.Forms.Button
        Me.cmdUNSelectAll = New System.Windows.Forms.Button
        Me.cmdSelectAll = New System.Windows.Forms.Button
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grpFilterByProject = New System.Windows.Forms.GroupBox
        Me.ClientsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
        Me.ProjectsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ProjectsTableAdapter
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.InvoicesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.InvoicesTableAdapter
        Me.dgvInvoices = New System.Windows.Forms.DataGridView
        Me.chkUnfiltered = New System.Windows.Forms.RadioButton
        Me.chkProject = New System.Windows.Forms.RadioButton
        Me.chkAmount = New System.Windows.Forms.RadioButton
        Me.lblFrom = New System.Windows.Forms.Label
        Me.lblTo = New System.Windows.Forms.Label
        Me.txtTo = New System.Windows.Forms.TextBox
        Me.grpFilterByDate = New System.Windows.Forms.GroupBox
        Me.cmdView = New System.Windows.Forms.Button
        Me.txtFrom = New System.Windows.Forms.TextBox
        Me.ClientIXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PastelNo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SetupTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
        Me.cmdSearch = New System.Windows.Forms.Button
        Me.cboPasExport = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdRecalc = New System.Windows.Forms.Button
        Me.cmdGetData = New System.Windows.Forms.Button
        Me.txtTestType = New System.Windows.Forms.TextBox
        Me.cboTestType = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFilterByProject.SuspendLayout()
        CType(Me.dgvInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpFilterByDate.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdViewInvoices
        '
        Me.cmdViewInvoices.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdViewInvoices.Location = New System.Drawing.Point(639, 28)
        Me.cmdViewInvoices.Name = "cmdViewInvoices"
        Me.cmdViewInvoices.Size = New System.Drawing.Size(111, 24)
        Me.cmdViewInvoices.TabIndex = 1
        Me.cmdViewInvoices.Text = "View Invoices"
        Me.cmdViewInvoices.UseVisualStyleBackColor = True
        '
        'cmdInvoiceNow
        '
        Me.cmdInvoiceNow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdInvoiceNow.Location = New System.Drawing.Point(639, 4)
        Me.cmdInvoiceNow.Name = "cmdInvoiceNow"
        Me.cmdInvoiceNow.Size = New System.Drawing.Size(111, 24)
        Me.cmdInvoiceNow.TabIndex = 2
        Me.cmdInvoiceNow.Text = "Invoice Now!"
        Me.cmdInvoiceNow.UseVisualStyleBackColor = True
        '
        'cmdUNSelectAll
        '
        Me.cmdUNSelectAll.Location = New System.Drawing.Point(440, 52)
        Me.cmdUNSelectAll.Name = "cmdUNSelectAll"
        Me.cmdUNSelectAll.Size = New System.Drawing.Size(96, 24)
        Me.cmdUNSelectAll.TabIndex = 4
        Me.cmdUNSelectAll.Text = "Unselect all"
        Me.cmdUNSelectAll.UseVisualStyleBackColor = True
        '
        'cmdSelectAll
        '
        Me.cmdSelectAll.Location = New System.Drawing.Point(536, 52)
        Me.cmdSelectAll.Name = "cmdSelectAll"
        Me.cmdSelectAll.Size = New System.Drawing.Size(96, 24)
        Me.cmdSelectAll.TabIndex = 5
        Me.cmdSelectAll.Text = "Select all"
        Me.cmdSelectAll.UseVisualStyleBackColor = True
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboClient
        '
        Me.cboClient.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboClient.DataSource = Me.ClientsBindingSource
        Me.cboClient.DisplayMember = "Client"
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(9, 20)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(121, 21)
        Me.cboClient.TabIndex = 9
        Me.cboClient.ValueMember = "ClientIX"
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'grpFilterByProject
        '
        Me.grpFilterByProject.Controls.Add(Me.cboClient)
        Me.grpFilterByProject.Location = New System.Drawing.Point(8, 30)
        Me.grpFilterByProject.Name = "grpFilterByProject"
        Me.grpFilterByProject.Size = New System.Drawing.Size(139, 50)
        Me.grpFilterByProject.TabIndex = 11
        Me.grpFilterByProject.TabStop = False
        Me.grpFilterByProject.Text = "Filter by Client"
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'ProjectsTableAdapter
        '
        Me.ProjectsTableAdapter.ClearBeforeFill = True
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(592, 403)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 26)
        Me.cmdOK.TabIndex = 13
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(673, 403)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 26)
        Me.cmdCancel.TabIndex = 14
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'InvoicesTableAdapter
        '
        Me.InvoicesTableAdapter.ClearBeforeFill = True
        '
        'dgvInvoices
        '
        Me.dgvInvoices.AllowUserToAddRows = False
        Me.dgvInvoices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvInvoices.ColumnHeadersHeight = 22
        Me.dgvInvoices.Location = New System.Drawing.Point(3, 84)
        Me.dgvInvoices.Name = "dgvInvoices"
        Me.dgvInvoices.RowHeadersWidth = 24
        Me.dgvInvoices.Size = New System.Drawing.Size(748, 312)
        Me.dgvInvoices.TabIndex = 14
        '
        'chkUnfiltered
        '
        Me.chkUnfiltered.AutoSize = True
        Me.chkUnfiltered.Checked = True
        Me.chkUnfiltered.Location = New System.Drawing.Point(296, 8)
        Me.chkUnfiltered.Name = "chkUnfiltered"
        Me.chkUnfiltered.Size = New System.Drawing.Size(96, 17)
        Me.chkUnfiltered.TabIndex = 16
        Me.chkUnfiltered.TabStop = True
        Me.chkUnfiltered.Text = "Unfiltered View"
        Me.chkUnfiltered.UseVisualStyleBackColor = True
        '
        'chkProject
        '
        Me.chkProject.AutoSize = True
        Me.chkProject.Location = New System.Drawing.Point(8, 8)
        Me.chkProject.Name = "chkProject"
        Me.chkProject.Size = New System.Drawing.Size(51, 17)
        Me.chkProject.TabIndex = 17
        Me.chkProject.Text = "Client"
        Me.chkProject.UseVisualStyleBackColor = True
        '
        'chkAmount
        '
        Me.chkAmount.AutoSize = True
        Me.chkAmount.Location = New System.Drawing.Point(152, 8)
        Me.chkAmount.Name = "chkAmount"
        Me.chkAmount.Size = New System.Drawing.Size(61, 17)
        Me.chkAmount.TabIndex = 18
        Me.chkAmount.Text = "Amount"
        Me.chkAmount.UseVisualStyleBackColor = True
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = True
        Me.lblFrom.Location = New System.Drawing.Point(6, 22)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(30, 13)
        Me.lblFrom.TabIndex = 11
        Me.lblFrom.Text = "From"
        '
        'lblTo
        '
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(110, 22)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(20, 13)
        Me.lblTo.TabIndex = 12
        Me.lblTo.Text = "To"
        '
        'txtTo
        '
        Me.txtTo.Location = New System.Drawing.Point(40, 20)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.Size = New System.Drawing.Size(64, 20)
        Me.txtTo.TabIndex = 13
        '
        'grpFilterByDate
        '
        Me.grpFilterByDate.Controls.Add(Me.cmdView)
        Me.grpFilterByDate.Controls.Add(Me.txtFrom)
        Me.grpFilterByDate.Controls.Add(Me.txtTo)
        Me.grpFilterByDate.Controls.Add(Me.lblTo)
        Me.grpFilterByDate.Controls.Add(Me.lblFrom)
        Me.grpFilterByDate.Location = New System.Drawing.Point(153, 30)
        Me.grpFilterByDate.Name = "grpFilterByDate"
        Me.grpFilterByDate.Size = New System.Drawing.Size(279, 50)
        Me.grpFilterByDate.TabIndex = 12
        Me.grpFilterByDate.TabStop = False
        Me.grpFilterByDate.Text = "Filter by Price Range"
        '
        'cmdView
        '
        Me.cmdView.Enabled = False
        Me.cmdView.Location = New System.Drawing.Point(208, 16)
        Me.cmdView.Name = "cmdView"
        Me.cmdView.Size = New System.Drawing.Size(61, 24)
        Me.cmdView.TabIndex = 15
        Me.cmdView.Text = "View"
        Me.cmdView.UseVisualStyleBackColor = True
        '
        'txtFrom
        '
        Me.txtFrom.Location = New System.Drawing.Point(136, 20)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.Size = New System.Drawing.Size(64, 20)
        Me.txtFrom.TabIndex = 14
        '
        'ClientIXDataGridViewTextBoxColumn
        '
        Me.ClientIXDataGridViewTextBoxColumn.DataPropertyName = "ClientIX"
        Me.ClientIXDataGridViewTextBoxColumn.HeaderText = "ClientIX"
        Me.ClientIXDataGridViewTextBoxColumn.Name = "ClientIXDataGridViewTextBoxColumn"
        '
        'PastelNo
        '
        Me.PastelNo.DataPropertyName = "PastelNo"
        Me.PastelNo.HeaderText = "PastelNo"
        Me.PastelNo.Name = "PastelNo"
        '
        'SetupTableAdapter
        '
        Me.SetupTableAdapter.ClearBeforeFill = True
        '
        'cmdSearch
        '
        Me.cmdSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSearch.Location = New System.Drawing.Point(639, 52)
        Me.cmdSearch.Name = "cmdSearch"
        Me.cmdSearch.Size = New System.Drawing.Size(111, 24)
        Me.cmdSearch.TabIndex = 19
        Me.cmdSearch.Text = "Closed Invoices..."
        Me.cmdSearch.UseVisualStyleBackColor = True
        '
        'cboPasExport
        '
        Me.cboPasExport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboPasExport.DisplayMember = "ClientIX"
        Me.cboPasExport.FormattingEnabled = True
        Me.cboPasExport.Location = New System.Drawing.Point(512, 4)
        Me.cboPasExport.Name = "cboPasExport"
        Me.cboPasExport.Size = New System.Drawing.Size(120, 21)
        Me.cboPasExport.TabIndex = 20
        Me.cboPasExport.ValueMember = "ClientIX"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(440, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Export Type:"
        '
        'cmdRecalc
        '
        Me.cmdRecalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRecalc.Location = New System.Drawing.Point(8, 403)
        Me.cmdRecalc.Name = "cmdRecalc"
        Me.cmdRecalc.Size = New System.Drawing.Size(75, 26)
        Me.cmdRecalc.TabIndex = 40
        Me.cmdRecalc.Text = "Recalculate"
        Me.cmdRecalc.UseVisualStyleBackColor = True
        '
        'cmdGetData
        '
        Me.cmdGetData.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdGetData.Location = New System.Drawing.Point(88, 403)
        Me.cmdGetData.Name = "cmdGetData"
        Me.cmdGetData.Size = New System.Drawing.Size(75, 26)
        Me.cmdGetData.TabIndex = 41
        Me.cmdGetData.Text = "Refresh List"
        Me.cmdGetData.UseVisualStyleBackColor = True
        '
        'txtTestType
        '
        Me.txtTestType.BackColor = System.Drawing.SystemColors.Control
        Me.txtTestType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTestType.Enabled = False
        Me.txtTestType.ForeColor = System.Drawing.Color.Gray
        Me.txtTestType.Location = New System.Drawing.Point(608, 32)
        Me.txtTestType.MaxLength = 8
        Me.txtTestType.Name = "txtTestType"
        Me.txtTestType.ReadOnly = True
        Me.txtTestType.Size = New System.Drawing.Size(16, 13)
        Me.txtTestType.TabIndex = 55
        Me.txtTestType.Text = "0"
        Me.txtTestType.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboTestType
        '
        Me.cboTestType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTestType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTestType.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboTestType.FormattingEnabled = True
        Me.cboTestType.Items.AddRange(New Object() {"Cubes", "Soil Tests", "Aggregate", "Asphalt", "Bitumen", "Rubber", "Cores"})
        Me.cboTestType.Location = New System.Drawing.Point(512, 28)
        Me.cboTestType.MaxDropDownItems = 12
        Me.cboTestType.MaxLength = 50
        Me.cboTestType.Name = "cboTestType"
        Me.cboTestType.Size = New System.Drawing.Size(96, 21)
        Me.cboTestType.TabIndex = 54
        Me.cboTestType.Text = "Cubes"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(440, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 56
        Me.Label2.Text = "Cost Centre:"
        '
        'frmInvoiceSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 433)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboTestType)
        Me.Controls.Add(Me.cmdGetData)
        Me.Controls.Add(Me.cmdRecalc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboPasExport)
        Me.Controls.Add(Me.chkAmount)
        Me.Controls.Add(Me.cmdSearch)
        Me.Controls.Add(Me.chkProject)
        Me.Controls.Add(Me.cmdViewInvoices)
        Me.Controls.Add(Me.cmdInvoiceNow)
        Me.Controls.Add(Me.cmdSelectAll)
        Me.Controls.Add(Me.cmdUNSelectAll)
        Me.Controls.Add(Me.chkUnfiltered)
        Me.Controls.Add(Me.dgvInvoices)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.grpFilterByDate)
        Me.Controls.Add(Me.grpFilterByProject)
        Me.Controls.Add(Me.txtTestType)
        Me.Name = "frmInvoiceSummary"
        Me.Text = "Invoices Summary"
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFilterByProject.ResumeLayout(False)
        CType(Me.dgvInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpFilterByDate.ResumeLayout(False)
        Me.grpFilterByDate.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdViewInvoices As System.Windows.Forms.Button
    Friend WithEvents cmdInvoiceNow As System.Windows.Forms.Button
    Friend WithEvents cmdUNSelectAll As System.Windows.Forms.Button
    Friend WithEvents cmdSelectAll As System.Windows.Forms.Button
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents grpFilterByProject As System.Windows.Forms.GroupBox
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
    Friend WithEvents ProjectsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ProjectsTableAdapter
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents InvoicesTableAdapter As Labbie.LabbieDataSet2TableAdapters.InvoicesTableAdapter
    Friend WithEvents dgvInvoices As System.Windows.Forms.DataGridView
    Friend WithEvents chkUnfiltered As System.Windows.Forms.RadioButton
    Friend WithEvents chkProject As System.Windows.Forms.RadioButton
    Friend WithEvents chkAmount As System.Windows.Forms.RadioButton
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents grpFilterByDate As System.Windows.Forms.GroupBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents cmdView As System.Windows.Forms.Button
    Friend WithEvents ClientIXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PastelNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjectDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SetupTableAdapter As Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
    Friend WithEvents cmdSearch As System.Windows.Forms.Button
    Friend WithEvents cboPasExport As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdRecalc As System.Windows.Forms.Button
    Friend WithEvents cmdGetData As System.Windows.Forms.Button
    Friend WithEvents txtTestType As System.Windows.Forms.TextBox
    Friend WithEvents cboTestType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
