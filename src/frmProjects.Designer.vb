Partial Class frmProjects
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim lblProjectRef As System.Windows.Forms.Label
        Dim ProjectNoLabel As System.Windows.Forms.Label
        Dim StatusLabel As System.Windows.Forms.Label
        Dim ProjectLabel As System.Windows.Forms.Label
        Dim ClientIXLabel1 As System.Windows.Forms.Label
        Dim Active_Label As System.Windows.Forms.Label
        Dim StoreMthsLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProjects))
        Me.ProjectsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavSaveItem = New System.Windows.Forms.ToolStripButton
        Me.cmdResetCols = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMerge = New System.Windows.Forms.ToolStripButton
        Me.cmdBindNavRefresh = New System.Windows.Forms.ToolStripButton
        Me.ProjectsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ProjectsTableAdapter
        Me.ClientsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
        Me.SetupTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
        Me.tbProjects = New System.Windows.Forms.TabControl
        Me.tbPgeContacts = New System.Windows.Forms.TabPage
        Me.grpContacts = New System.Windows.Forms.GroupBox
        Me.grpSamples = New System.Windows.Forms.GroupBox
        Me.chkCollected = New System.Windows.Forms.CheckBox
        Me.chkPrinted = New System.Windows.Forms.CheckBox
        Me.chkFaxed = New System.Windows.Forms.CheckBox
        Me.chkEmailed = New System.Windows.Forms.CheckBox
        Me.lblQuestion = New System.Windows.Forms.Label
        Me.grpPayMethod = New System.Windows.Forms.GroupBox
        Me.optPayMethod1 = New System.Windows.Forms.RadioButton
        Me.optPayMethod2 = New System.Windows.Forms.RadioButton
        Me.grpOrderMethod = New System.Windows.Forms.GroupBox
        Me.optOrderMethod1 = New System.Windows.Forms.RadioButton
        Me.optOrderMethod2 = New System.Windows.Forms.RadioButton
        Me.lblFax = New System.Windows.Forms.Label
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.StoreMthsNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.lblPhysicalAddress = New System.Windows.Forms.Label
        Me.lblContactName = New System.Windows.Forms.Label
        Me.lblContactTel = New System.Windows.Forms.Label
        Me.lblContactCell = New System.Windows.Forms.Label
        Me.ContactNameTextBox = New System.Windows.Forms.TextBox
        Me.ContactTelTextBox = New System.Windows.Forms.TextBox
        Me.ContactCellTextBox = New System.Windows.Forms.TextBox
        Me.Physical1TextBox = New System.Windows.Forms.TextBox
        Me.Physical2TextBox = New System.Windows.Forms.TextBox
        Me.Physical3TextBox = New System.Windows.Forms.TextBox
        Me.PhysicalCityTextBox = New System.Windows.Forms.TextBox
        Me.lblCity = New System.Windows.Forms.Label
        Me.TbPgeInformation = New System.Windows.Forms.TabPage
        Me.grpSite = New System.Windows.Forms.GroupBox
        Me.MskTxtTravelTime = New System.Windows.Forms.MaskedTextBox
        Me.lblDirections = New System.Windows.Forms.Label
        Me.lblComments = New System.Windows.Forms.Label
        Me.lblkm = New System.Windows.Forms.Label
        Me.lblTravelTime = New System.Windows.Forms.Label
        Me.DirectionsTextBox = New System.Windows.Forms.TextBox
        Me.CommentTextBox = New System.Windows.Forms.TextBox
        Me.KmTextBox = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ScopeTextBox = New System.Windows.Forms.TextBox
        Me.FeedbackTextBox = New System.Windows.Forms.TextBox
        Me.lblFeedback = New System.Windows.Forms.Label
        Me.lblScope = New System.Windows.Forms.Label
        Me.tbPgeBilling = New System.Windows.Forms.TabPage
        Me.cmdCheckDups = New System.Windows.Forms.Button
        Me.cmdPriceList = New System.Windows.Forms.Button
        Me.cmdAddPrices = New System.Windows.Forms.Button
        Me.dgvProjectPrice = New System.Windows.Forms.DataGridView
        Me.StatusTextBox1 = New System.Windows.Forms.TextBox
        Me.txtProjectRef = New System.Windows.Forms.TextBox
        Me.txtClientIX = New System.Windows.Forms.TextBox
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.txtProjectNo = New System.Windows.Forms.TextBox
        Me.txtProject = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.ProjectPricesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectPricesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ProjectPricesTableAdapter
        Me.cmdClient = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkActive = New System.Windows.Forms.CheckBox
        Me.cmdStats = New System.Windows.Forms.Button
        Me.chkCheckDups = New System.Windows.Forms.CheckBox
        lblProjectRef = New System.Windows.Forms.Label
        ProjectNoLabel = New System.Windows.Forms.Label
        StatusLabel = New System.Windows.Forms.Label
        ProjectLabel = New System.Windows.Forms.Label
        ClientIXLabel1 = New System.Windows.Forms.Label
        Active_Label = New System.Windows.Forms.Label
        StoreMthsLabel = New System.Windows.Forms.Label
        CType(Me.ProjectsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNav.SuspendLayout()
        Me.tbProjects.SuspendLayout()
        Me.tbPgeContacts.SuspendLayout()
        Me.grpContacts.SuspendLayout()
        Me.grpSamples.SuspendLayout()
        Me.grpPayMethod.SuspendLayout()
        Me.grpOrderMethod.SuspendLayout()
        CType(Me.StoreMthsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TbPgeInformation.SuspendLayout()
        Me.grpSite.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbPgeBilling.SuspendLayout()
        CType(Me.dgvProjectPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectPricesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblProjectRef
        '
        resources.ApplyResources(lblProjectRef, "lblProjectRef")
        lblProjectRef.Name = "lblProjectRef"
        '
        'ProjectNoLabel
        '
        resources.ApplyResources(ProjectNoLabel, "ProjectNoLabel")
        ProjectNoLabel.Name = "ProjectNoLabel"
        '
        'StatusLabel
        '
        resources.ApplyResources(StatusLabel, "StatusLabel")
        StatusLabel.Name = "StatusLabel"
        '
        'ProjectLabel
        '
        resources.ApplyResources(ProjectLabel, "ProjectLabel")
        ProjectLabel.Name = "ProjectLabel"
        '
        'ClientIXLabel1
        '
        resources.ApplyResources(ClientIXLabel1, "ClientIXLabel1")
        ClientIXLabel1.Name = "ClientIXLabel1"
        '
        'Active_Label
        '
        resources.ApplyResources(Active_Label, "Active_Label")
        Active_Label.Name = "Active_Label"
        '
        'StoreMthsLabel
        '
        resources.ApplyResources(StoreMthsLabel, "StoreMthsLabel")
        StoreMthsLabel.Name = "StoreMthsLabel"
        '
        'ProjectsBindingSource
        '
        Me.ProjectsBindingSource.DataMember = "Projects"
        Me.ProjectsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'BindNav
        '
        Me.BindNav.AddNewItem = Nothing
        Me.BindNav.BindingSource = Me.ProjectsBindingSource
        Me.BindNav.CountItem = Me.BindingNavigatorCountItem
        Me.BindNav.DeleteItem = Nothing
        Me.BindNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindNavSaveItem, Me.cmdResetCols, Me.BindingNavigatorMerge, Me.cmdBindNavRefresh})
        resources.ApplyResources(Me.BindNav, "BindNav")
        Me.BindNav.MoveFirstItem = Nothing
        Me.BindNav.MoveLastItem = Nothing
        Me.BindNav.MoveNextItem = Nothing
        Me.BindNav.MovePreviousItem = Nothing
        Me.BindNav.Name = "BindNav"
        Me.BindNav.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        resources.ApplyResources(Me.BindingNavigatorCountItem, "BindingNavigatorCountItem")
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem, "BindingNavigatorMoveFirstItem")
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem, "BindingNavigatorMovePreviousItem")
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem, "BindingNavigatorPositionItem")
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem, "BindingNavigatorMoveNextItem")
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem, "BindingNavigatorMoveLastItem")
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorAddNewItem, "BindingNavigatorAddNewItem")
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorDeleteItem, "BindingNavigatorDeleteItem")
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        '
        'BindNavSaveItem
        '
        Me.BindNavSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindNavSaveItem, "BindNavSaveItem")
        Me.BindNavSaveItem.Name = "BindNavSaveItem"
        '
        'cmdResetCols
        '
        Me.cmdResetCols.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.cmdResetCols, "cmdResetCols")
        Me.cmdResetCols.Name = "cmdResetCols"
        '
        'BindingNavigatorMerge
        '
        Me.BindingNavigatorMerge.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMerge, "BindingNavigatorMerge")
        Me.BindingNavigatorMerge.Name = "BindingNavigatorMerge"
        '
        'cmdBindNavRefresh
        '
        Me.cmdBindNavRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.cmdBindNavRefresh, "cmdBindNavRefresh")
        Me.cmdBindNavRefresh.Name = "cmdBindNavRefresh"
        '
        'ProjectsTableAdapter
        '
        Me.ProjectsTableAdapter.ClearBeforeFill = True
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'SetupTableAdapter
        '
        Me.SetupTableAdapter.ClearBeforeFill = True
        '
        'tbProjects
        '
        resources.ApplyResources(Me.tbProjects, "tbProjects")
        Me.tbProjects.Controls.Add(Me.tbPgeContacts)
        Me.tbProjects.Controls.Add(Me.TbPgeInformation)
        Me.tbProjects.Controls.Add(Me.tbPgeBilling)
        Me.tbProjects.Name = "tbProjects"
        Me.tbProjects.SelectedIndex = 0
        '
        'tbPgeContacts
        '
        Me.tbPgeContacts.Controls.Add(Me.grpContacts)
        resources.ApplyResources(Me.tbPgeContacts, "tbPgeContacts")
        Me.tbPgeContacts.Name = "tbPgeContacts"
        Me.tbPgeContacts.UseVisualStyleBackColor = True
        '
        'grpContacts
        '
        resources.ApplyResources(Me.grpContacts, "grpContacts")
        Me.grpContacts.Controls.Add(Me.grpSamples)
        Me.grpContacts.Controls.Add(Me.grpPayMethod)
        Me.grpContacts.Controls.Add(Me.grpOrderMethod)
        Me.grpContacts.Controls.Add(Me.lblFax)
        Me.grpContacts.Controls.Add(Me.txtFax)
        Me.grpContacts.Controls.Add(Me.txtEmail)
        Me.grpContacts.Controls.Add(Me.lblEmail)
        Me.grpContacts.Controls.Add(StoreMthsLabel)
        Me.grpContacts.Controls.Add(Me.StoreMthsNumericUpDown)
        Me.grpContacts.Controls.Add(Me.lblPhysicalAddress)
        Me.grpContacts.Controls.Add(Me.lblContactName)
        Me.grpContacts.Controls.Add(Me.lblContactTel)
        Me.grpContacts.Controls.Add(Me.lblContactCell)
        Me.grpContacts.Controls.Add(Me.ContactNameTextBox)
        Me.grpContacts.Controls.Add(Me.ContactTelTextBox)
        Me.grpContacts.Controls.Add(Me.ContactCellTextBox)
        Me.grpContacts.Controls.Add(Me.Physical1TextBox)
        Me.grpContacts.Controls.Add(Me.Physical2TextBox)
        Me.grpContacts.Controls.Add(Me.Physical3TextBox)
        Me.grpContacts.Controls.Add(Me.PhysicalCityTextBox)
        Me.grpContacts.Controls.Add(Me.lblCity)
        Me.grpContacts.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.ProjectsBindingSource, "OrderMethod", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.grpContacts.Name = "grpContacts"
        Me.grpContacts.TabStop = False
        '
        'grpSamples
        '
        resources.ApplyResources(Me.grpSamples, "grpSamples")
        Me.grpSamples.Controls.Add(Me.chkCollected)
        Me.grpSamples.Controls.Add(Me.chkPrinted)
        Me.grpSamples.Controls.Add(Me.chkFaxed)
        Me.grpSamples.Controls.Add(Me.chkEmailed)
        Me.grpSamples.Controls.Add(Me.lblQuestion)
        Me.grpSamples.Name = "grpSamples"
        Me.grpSamples.TabStop = False
        '
        'chkCollected
        '
        resources.ApplyResources(Me.chkCollected, "chkCollected")
        ' Checked, not CheckState: Mono's Binding cannot turn a Yes/No field into a CheckState.
        Me.chkCollected.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProjectsBindingSource, "ResultByPickUp?", True))
        Me.chkCollected.Name = "chkCollected"
        Me.chkCollected.UseVisualStyleBackColor = True
        '
        'chkPrinted
        '
        resources.ApplyResources(Me.chkPrinted, "chkPrinted")
        ' Checked, not CheckState: Mono's Binding cannot turn a Yes/No field into a CheckState.
        Me.chkPrinted.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProjectsBindingSource, "ResultByPost?", True))
        Me.chkPrinted.Name = "chkPrinted"
        Me.chkPrinted.UseVisualStyleBackColor = True
        '
        'chkFaxed
        '
        resources.ApplyResources(Me.chkFaxed, "chkFaxed")
        ' Checked, not CheckState: Mono's Binding cannot turn a Yes/No field into a CheckState.
        Me.chkFaxed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProjectsBindingSource, "ResultByFax?", True))
        Me.chkFaxed.Name = "chkFaxed"
        Me.chkFaxed.UseVisualStyleBackColor = True
        '
        'chkEmailed
        '
        resources.ApplyResources(Me.chkEmailed, "chkEmailed")
        ' Checked, not CheckState: Mono's Binding cannot turn a Yes/No field into a CheckState.
        Me.chkEmailed.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProjectsBindingSource, "ResultByEmail?", True))
        Me.chkEmailed.Name = "chkEmailed"
        Me.chkEmailed.UseVisualStyleBackColor = True
        '
        'lblQuestion
        '
        resources.ApplyResources(Me.lblQuestion, "lblQuestion")
        Me.lblQuestion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblQuestion.Name = "lblQuestion"
        '
        'grpPayMethod
        '
        Me.grpPayMethod.Controls.Add(Me.optPayMethod1)
        Me.grpPayMethod.Controls.Add(Me.optPayMethod2)
        Me.grpPayMethod.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.ProjectsBindingSource, "PayMethod", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        resources.ApplyResources(Me.grpPayMethod, "grpPayMethod")
        Me.grpPayMethod.Name = "grpPayMethod"
        Me.grpPayMethod.TabStop = False
        '
        'optPayMethod1
        '
        resources.ApplyResources(Me.optPayMethod1, "optPayMethod1")
        Me.optPayMethod1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.optPayMethod1.Name = "optPayMethod1"
        Me.optPayMethod1.TabStop = True
        Me.optPayMethod1.UseVisualStyleBackColor = True
        '
        'optPayMethod2
        '
        resources.ApplyResources(Me.optPayMethod2, "optPayMethod2")
        Me.optPayMethod2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.optPayMethod2.Name = "optPayMethod2"
        Me.optPayMethod2.TabStop = True
        Me.optPayMethod2.UseVisualStyleBackColor = True
        '
        'grpOrderMethod
        '
        Me.grpOrderMethod.Controls.Add(Me.optOrderMethod1)
        Me.grpOrderMethod.Controls.Add(Me.optOrderMethod2)
        Me.grpOrderMethod.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.ProjectsBindingSource, "OrderMethod", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.grpOrderMethod, "grpOrderMethod")
        Me.grpOrderMethod.Name = "grpOrderMethod"
        Me.grpOrderMethod.TabStop = False
        '
        'optOrderMethod1
        '
        resources.ApplyResources(Me.optOrderMethod1, "optOrderMethod1")
        Me.optOrderMethod1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.optOrderMethod1.Name = "optOrderMethod1"
        Me.optOrderMethod1.TabStop = True
        Me.optOrderMethod1.UseVisualStyleBackColor = True
        '
        'optOrderMethod2
        '
        resources.ApplyResources(Me.optOrderMethod2, "optOrderMethod2")
        Me.optOrderMethod2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.optOrderMethod2.Name = "optOrderMethod2"
        Me.optOrderMethod2.TabStop = True
        Me.optOrderMethod2.UseVisualStyleBackColor = True
        '
        'lblFax
        '
        resources.ApplyResources(Me.lblFax, "lblFax")
        Me.lblFax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFax.Name = "lblFax"
        '
        'txtFax
        '
        Me.txtFax.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("txtFax.AutoCompleteCustomSource"), resources.GetString("txtFax.AutoCompleteCustomSource1")})
        Me.txtFax.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFax.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Fax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.txtFax, "txtFax")
        Me.txtFax.Name = "txtFax"
        '
        'txtEmail
        '
        resources.ApplyResources(Me.txtEmail, "txtEmail")
        Me.txtEmail.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("txtEmail.AutoCompleteCustomSource"), resources.GetString("txtEmail.AutoCompleteCustomSource1")})
        Me.txtEmail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtEmail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Email", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtEmail.Name = "txtEmail"
        '
        'lblEmail
        '
        resources.ApplyResources(Me.lblEmail, "lblEmail")
        Me.lblEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEmail.Name = "lblEmail"
        '
        'StoreMthsNumericUpDown
        '
        Me.StoreMthsNumericUpDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StoreMthsNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProjectsBindingSource, "StoreMths", True))
        resources.ApplyResources(Me.StoreMthsNumericUpDown, "StoreMthsNumericUpDown")
        Me.StoreMthsNumericUpDown.Name = "StoreMthsNumericUpDown"
        Me.StoreMthsNumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'lblPhysicalAddress
        '
        resources.ApplyResources(Me.lblPhysicalAddress, "lblPhysicalAddress")
        Me.lblPhysicalAddress.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPhysicalAddress.Name = "lblPhysicalAddress"
        '
        'lblContactName
        '
        resources.ApplyResources(Me.lblContactName, "lblContactName")
        Me.lblContactName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactName.Name = "lblContactName"
        '
        'lblContactTel
        '
        resources.ApplyResources(Me.lblContactTel, "lblContactTel")
        Me.lblContactTel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactTel.Name = "lblContactTel"
        '
        'lblContactCell
        '
        resources.ApplyResources(Me.lblContactCell, "lblContactCell")
        Me.lblContactCell.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactCell.Name = "lblContactCell"
        '
        'ContactNameTextBox
        '
        resources.ApplyResources(Me.ContactNameTextBox, "ContactNameTextBox")
        Me.ContactNameTextBox.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("ContactNameTextBox.AutoCompleteCustomSource"), resources.GetString("ContactNameTextBox.AutoCompleteCustomSource1"), resources.GetString("ContactNameTextBox.AutoCompleteCustomSource2")})
        Me.ContactNameTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ContactNameTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ContactNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "ContactName", True))
        Me.ContactNameTextBox.Name = "ContactNameTextBox"
        '
        'ContactTelTextBox
        '
        Me.ContactTelTextBox.AutoCompleteCustomSource.AddRange(New String() {resources.GetString("ContactTelTextBox.AutoCompleteCustomSource"), resources.GetString("ContactTelTextBox.AutoCompleteCustomSource1")})
        Me.ContactTelTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ContactTelTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ContactTelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "ContactTel", True))
        resources.ApplyResources(Me.ContactTelTextBox, "ContactTelTextBox")
        Me.ContactTelTextBox.Name = "ContactTelTextBox"
        '
        'ContactCellTextBox
        '
        Me.ContactCellTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "ContactCell", True))
        resources.ApplyResources(Me.ContactCellTextBox, "ContactCellTextBox")
        Me.ContactCellTextBox.Name = "ContactCellTextBox"
        '
        'Physical1TextBox
        '
        resources.ApplyResources(Me.Physical1TextBox, "Physical1TextBox")
        Me.Physical1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Physical1", True))
        Me.Physical1TextBox.Name = "Physical1TextBox"
        '
        'Physical2TextBox
        '
        resources.ApplyResources(Me.Physical2TextBox, "Physical2TextBox")
        Me.Physical2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Physical2", True))
        Me.Physical2TextBox.Name = "Physical2TextBox"
        '
        'Physical3TextBox
        '
        resources.ApplyResources(Me.Physical3TextBox, "Physical3TextBox")
        Me.Physical3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Physical3", True))
        Me.Physical3TextBox.Name = "Physical3TextBox"
        '
        'PhysicalCityTextBox
        '
        Me.PhysicalCityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "PhysicalCity", True))
        resources.ApplyResources(Me.PhysicalCityTextBox, "PhysicalCityTextBox")
        Me.PhysicalCityTextBox.Name = "PhysicalCityTextBox"
        '
        'lblCity
        '
        resources.ApplyResources(Me.lblCity, "lblCity")
        Me.lblCity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCity.Name = "lblCity"
        '
        'TbPgeInformation
        '
        Me.TbPgeInformation.Controls.Add(Me.grpSite)
        Me.TbPgeInformation.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.TbPgeInformation, "TbPgeInformation")
        Me.TbPgeInformation.Name = "TbPgeInformation"
        Me.TbPgeInformation.UseVisualStyleBackColor = True
        '
        'grpSite
        '
        resources.ApplyResources(Me.grpSite, "grpSite")
        Me.grpSite.Controls.Add(Me.MskTxtTravelTime)
        Me.grpSite.Controls.Add(Me.lblDirections)
        Me.grpSite.Controls.Add(Me.lblComments)
        Me.grpSite.Controls.Add(Me.lblkm)
        Me.grpSite.Controls.Add(Me.lblTravelTime)
        Me.grpSite.Controls.Add(Me.DirectionsTextBox)
        Me.grpSite.Controls.Add(Me.CommentTextBox)
        Me.grpSite.Controls.Add(Me.KmTextBox)
        Me.grpSite.Name = "grpSite"
        Me.grpSite.TabStop = False
        '
        'MskTxtTravelTime
        '
        Me.MskTxtTravelTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "TravelTime", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "00:00"))
        resources.ApplyResources(Me.MskTxtTravelTime, "MskTxtTravelTime")
        Me.MskTxtTravelTime.Name = "MskTxtTravelTime"
        Me.MskTxtTravelTime.ValidatingType = GetType(Date)
        '
        'lblDirections
        '
        resources.ApplyResources(Me.lblDirections, "lblDirections")
        Me.lblDirections.Name = "lblDirections"
        '
        'lblComments
        '
        resources.ApplyResources(Me.lblComments, "lblComments")
        Me.lblComments.Name = "lblComments"
        '
        'lblkm
        '
        resources.ApplyResources(Me.lblkm, "lblkm")
        Me.lblkm.Name = "lblkm"
        '
        'lblTravelTime
        '
        resources.ApplyResources(Me.lblTravelTime, "lblTravelTime")
        Me.lblTravelTime.Name = "lblTravelTime"
        '
        'DirectionsTextBox
        '
        resources.ApplyResources(Me.DirectionsTextBox, "DirectionsTextBox")
        Me.DirectionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Directions", True))
        Me.DirectionsTextBox.Name = "DirectionsTextBox"
        '
        'CommentTextBox
        '
        resources.ApplyResources(Me.CommentTextBox, "CommentTextBox")
        Me.CommentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Comment", True))
        Me.CommentTextBox.Name = "CommentTextBox"
        '
        'KmTextBox
        '
        Me.KmTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Km", True))
        resources.ApplyResources(Me.KmTextBox, "KmTextBox")
        Me.KmTextBox.Name = "KmTextBox"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.ScopeTextBox)
        Me.GroupBox1.Controls.Add(Me.FeedbackTextBox)
        Me.GroupBox1.Controls.Add(Me.lblFeedback)
        Me.GroupBox1.Controls.Add(Me.lblScope)
        Me.GroupBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'ScopeTextBox
        '
        resources.ApplyResources(Me.ScopeTextBox, "ScopeTextBox")
        Me.ScopeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Scope", True))
        Me.ScopeTextBox.Name = "ScopeTextBox"
        '
        'FeedbackTextBox
        '
        resources.ApplyResources(Me.FeedbackTextBox, "FeedbackTextBox")
        Me.FeedbackTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Feedback", True))
        Me.FeedbackTextBox.Name = "FeedbackTextBox"
        '
        'lblFeedback
        '
        resources.ApplyResources(Me.lblFeedback, "lblFeedback")
        Me.lblFeedback.Name = "lblFeedback"
        '
        'lblScope
        '
        resources.ApplyResources(Me.lblScope, "lblScope")
        Me.lblScope.Name = "lblScope"
        '
        'tbPgeBilling
        '
        resources.ApplyResources(Me.tbPgeBilling, "tbPgeBilling")
        Me.tbPgeBilling.Controls.Add(Me.cmdCheckDups)
        Me.tbPgeBilling.Controls.Add(Me.cmdPriceList)
        Me.tbPgeBilling.Controls.Add(Me.cmdAddPrices)
        Me.tbPgeBilling.Controls.Add(Me.dgvProjectPrice)
        Me.tbPgeBilling.Name = "tbPgeBilling"
        Me.tbPgeBilling.UseVisualStyleBackColor = True
        '
        'cmdCheckDups
        '
        resources.ApplyResources(Me.cmdCheckDups, "cmdCheckDups")
        Me.cmdCheckDups.Name = "cmdCheckDups"
        Me.ToolTip1.SetToolTip(Me.cmdCheckDups, resources.GetString("cmdCheckDups.ToolTip"))
        Me.cmdCheckDups.UseVisualStyleBackColor = True
        '
        'cmdPriceList
        '
        resources.ApplyResources(Me.cmdPriceList, "cmdPriceList")
        Me.cmdPriceList.Name = "cmdPriceList"
        Me.ToolTip1.SetToolTip(Me.cmdPriceList, resources.GetString("cmdPriceList.ToolTip"))
        Me.cmdPriceList.UseVisualStyleBackColor = True
        '
        'cmdAddPrices
        '
        resources.ApplyResources(Me.cmdAddPrices, "cmdAddPrices")
        Me.cmdAddPrices.Name = "cmdAddPrices"
        Me.ToolTip1.SetToolTip(Me.cmdAddPrices, resources.GetString("cmdAddPrices.ToolTip"))
        Me.cmdAddPrices.UseVisualStyleBackColor = True
        '
        'dgvProjectPrice
        '
        resources.ApplyResources(Me.dgvProjectPrice, "dgvProjectPrice")
        Me.dgvProjectPrice.Name = "dgvProjectPrice"
        '
        'StatusTextBox1
        '
        Me.StatusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Status", True))
        resources.ApplyResources(Me.StatusTextBox1, "StatusTextBox1")
        Me.StatusTextBox1.Name = "StatusTextBox1"
        '
        'txtProjectRef
        '
        resources.ApplyResources(Me.txtProjectRef, "txtProjectRef")
        Me.txtProjectRef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "ProjectRef", True))
        Me.txtProjectRef.Name = "txtProjectRef"
        '
        'txtClientIX
        '
        resources.ApplyResources(Me.txtClientIX, "txtClientIX")
        Me.txtClientIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "ClientIX", True))
        Me.txtClientIX.Name = "txtClientIX"
        Me.txtClientIX.ReadOnly = True
        '
        'cboClient
        '
        resources.ApplyResources(Me.cboClient, "cboClient")
        Me.cboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClient.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClient.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ProjectsBindingSource, "ClientIX", True))
        Me.cboClient.DataSource = Me.ClientsBindingSource
        Me.cboClient.DisplayMember = "Client"
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Name = "cboClient"
        Me.cboClient.ValueMember = "ClientIX"
        '
        'txtProjectNo
        '
        resources.ApplyResources(Me.txtProjectNo, "txtProjectNo")
        Me.txtProjectNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "ProjectNo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.txtProjectNo.Name = "txtProjectNo"
        '
        'txtProject
        '
        resources.ApplyResources(Me.txtProject, "txtProject")
        Me.txtProject.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProjectsBindingSource, "Project", True))
        Me.txtProject.Name = "txtProject"
        '
        'cmdCancel
        '
        resources.ApplyResources(Me.cmdCancel, "cmdCancel")
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        resources.ApplyResources(Me.cmdOK, "cmdOK")
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'ProjectPricesBindingSource
        '
        ' DataSource before DataMember: Mono drops a DataMember that the source (not yet initialised) lacks.
        Me.ProjectPricesBindingSource.DataSource = Me.ProjectsBindingSource
        Me.ProjectPricesBindingSource.DataMember = "ProjectsClientPrices"
        '
        'ProjectPricesTableAdapter
        '
        Me.ProjectPricesTableAdapter.ClearBeforeFill = True
        '
        'cmdClient
        '
        resources.ApplyResources(Me.cmdClient, "cmdClient")
        Me.cmdClient.Name = "cmdClient"
        Me.ToolTip1.SetToolTip(Me.cmdClient, resources.GetString("cmdClient.ToolTip"))
        Me.cmdClient.UseVisualStyleBackColor = True
        '
        'chkActive
        '
        resources.ApplyResources(Me.chkActive, "chkActive")
        Me.chkActive.Cursor = System.Windows.Forms.Cursors.Hand
        ' Checked, not CheckState: Mono's Binding cannot turn a Yes/No field into a CheckState.
        Me.chkActive.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ProjectsBindingSource, "Active?", True))
        Me.chkActive.Name = "chkActive"
        '
        'cmdStats
        '
        resources.ApplyResources(Me.cmdStats, "cmdStats")
        Me.cmdStats.Name = "cmdStats"
        Me.cmdStats.UseVisualStyleBackColor = True
        '
        'chkCheckDups
        '
        resources.ApplyResources(Me.chkCheckDups, "chkCheckDups")
        Me.chkCheckDups.Checked = True
        Me.chkCheckDups.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCheckDups.Name = "chkCheckDups"
        Me.chkCheckDups.TabStop = False
        Me.chkCheckDups.UseVisualStyleBackColor = True
        '
        'frmProjects
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkCheckDups)
        Me.Controls.Add(Me.cmdStats)
        Me.Controls.Add(Active_Label)
        Me.Controls.Add(Me.chkActive)
        Me.Controls.Add(Me.cmdClient)
        Me.Controls.Add(StatusLabel)
        Me.Controls.Add(Me.StatusTextBox1)
        Me.Controls.Add(Me.txtProject)
        Me.Controls.Add(ProjectNoLabel)
        Me.Controls.Add(Me.txtProjectNo)
        Me.Controls.Add(Me.txtProjectRef)
        Me.Controls.Add(lblProjectRef)
        Me.Controls.Add(ProjectLabel)
        Me.Controls.Add(Me.tbProjects)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.txtClientIX)
        Me.Controls.Add(Me.BindNav)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(ClientIXLabel1)
        Me.Name = "frmProjects"
        CType(Me.ProjectsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' Mono's BindingSource refuses a Sort before EndInit.
        Me.ClientsBindingSource.Sort = "Client"
        CType(Me.BindNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNav.ResumeLayout(False)
        Me.BindNav.PerformLayout()
        Me.tbProjects.ResumeLayout(False)
        Me.tbPgeContacts.ResumeLayout(False)
        Me.grpContacts.ResumeLayout(False)
        Me.grpContacts.PerformLayout()
        Me.grpSamples.ResumeLayout(False)
        Me.grpSamples.PerformLayout()
        Me.grpPayMethod.ResumeLayout(False)
        Me.grpPayMethod.PerformLayout()
        Me.grpOrderMethod.ResumeLayout(False)
        Me.grpOrderMethod.PerformLayout()
        CType(Me.StoreMthsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TbPgeInformation.ResumeLayout(False)
        Me.grpSite.ResumeLayout(False)
        Me.grpSite.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbPgeBilling.ResumeLayout(False)
        CType(Me.dgvProjectPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectPricesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
