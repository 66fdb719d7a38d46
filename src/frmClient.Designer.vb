<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClient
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
        Dim ClientIXLabel As System.Windows.Forms.Label
        Dim Physical1Label As System.Windows.Forms.Label
        Dim Physical2Label As System.Windows.Forms.Label
        Dim Physical3Label As System.Windows.Forms.Label
        Dim PhysicalCityLabel As System.Windows.Forms.Label
        Dim Postal1Label As System.Windows.Forms.Label
        Dim Postal2Label As System.Windows.Forms.Label
        Dim PostOfficeLabel As System.Windows.Forms.Label
        Dim PostcodeLabel As System.Windows.Forms.Label
        Dim TelLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim CellLabel As System.Windows.Forms.Label
        Dim DiscountRateLabel As System.Windows.Forms.Label
        Dim CreditLimitLabel As System.Windows.Forms.Label
        Dim PastelAccLabel As System.Windows.Forms.Label
        Dim CreditStatusLabel As System.Windows.Forms.Label
        Dim VATNumLabel As System.Windows.Forms.Label
        Dim VATable_Label As System.Windows.Forms.Label
        Dim Active_Label As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim ClientLabel As System.Windows.Forms.Label
        Dim ContactLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClient))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.EmailTextBox1 = New System.Windows.Forms.TextBox
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.txtClientIX = New System.Windows.Forms.TextBox
        Me.txtClient = New System.Windows.Forms.TextBox
        Me.ContactTextBox1 = New System.Windows.Forms.TextBox
        Me.grpAddress = New System.Windows.Forms.GroupBox
        Me.Physical1TextBox1 = New System.Windows.Forms.TextBox
        Me.Physical2TextBox1 = New System.Windows.Forms.TextBox
        Me.Physical3TextBox1 = New System.Windows.Forms.TextBox
        Me.PhysicalCityTextBox1 = New System.Windows.Forms.TextBox
        Me.grpPostalAddress = New System.Windows.Forms.GroupBox
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.Postal1TextBox1 = New System.Windows.Forms.TextBox
        Me.Postal2TextBox1 = New System.Windows.Forms.TextBox
        Me.PostOfficeTextBox1 = New System.Windows.Forms.TextBox
        Me.PostcodeTextBox1 = New System.Windows.Forms.TextBox
        Me.grpTelNumbers = New System.Windows.Forms.GroupBox
        Me.TelTextBox1 = New System.Windows.Forms.TextBox
        Me.FaxTextBox1 = New System.Windows.Forms.TextBox
        Me.CellTextBox1 = New System.Windows.Forms.TextBox
        Me.grpGeneral = New System.Windows.Forms.GroupBox
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.VATNumTextBox1 = New System.Windows.Forms.TextBox
        Me.PastelAccTextBox1 = New System.Windows.Forms.TextBox
        Me.DiscountRateTextBox1 = New System.Windows.Forms.TextBox
        Me.CreditLimitTextBox1 = New System.Windows.Forms.TextBox
        Me.CreditStatusTextBox1 = New System.Windows.Forms.TextBox
        Me.chkVATable = New System.Windows.Forms.CheckBox
        Me.chkActive = New System.Windows.Forms.CheckBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.ClientsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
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
        Me.ClientsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.lblFind = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSearchItem = New System.Windows.Forms.ToolStripTextBox
        Me.chkBlocked = New System.Windows.Forms.CheckBox
        Me.ClientsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
        Me.SetupTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
        Me.cmdStats = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        ClientIXLabel = New System.Windows.Forms.Label
        Physical1Label = New System.Windows.Forms.Label
        Physical2Label = New System.Windows.Forms.Label
        Physical3Label = New System.Windows.Forms.Label
        PhysicalCityLabel = New System.Windows.Forms.Label
        Postal1Label = New System.Windows.Forms.Label
        Postal2Label = New System.Windows.Forms.Label
        PostOfficeLabel = New System.Windows.Forms.Label
        PostcodeLabel = New System.Windows.Forms.Label
        TelLabel = New System.Windows.Forms.Label
        FaxLabel = New System.Windows.Forms.Label
        CellLabel = New System.Windows.Forms.Label
        DiscountRateLabel = New System.Windows.Forms.Label
        CreditLimitLabel = New System.Windows.Forms.Label
        PastelAccLabel = New System.Windows.Forms.Label
        CreditStatusLabel = New System.Windows.Forms.Label
        VATNumLabel = New System.Windows.Forms.Label
        VATable_Label = New System.Windows.Forms.Label
        Active_Label = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        ClientLabel = New System.Windows.Forms.Label
        ContactLabel = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAddress.SuspendLayout()
        Me.grpPostalAddress.SuspendLayout()
        Me.grpTelNumbers.SuspendLayout()
        Me.grpGeneral.SuspendLayout()
        CType(Me.ClientsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ClientIXLabel
        '
        ClientIXLabel.AutoSize = True
        ClientIXLabel.Location = New System.Drawing.Point(24, 48)
        ClientIXLabel.Name = "ClientIXLabel"
        ClientIXLabel.Size = New System.Drawing.Size(50, 13)
        ClientIXLabel.TabIndex = 2
        ClientIXLabel.Text = "Client ID:"
        '
        'ClientLabel
        '
        ClientLabel.AutoSize = True
        ClientLabel.Location = New System.Drawing.Point(24, 24)
        ClientLabel.Name = "ClientLabel"
        ClientLabel.Size = New System.Drawing.Size(36, 13)
        ClientLabel.TabIndex = 0
        ClientLabel.Text = "Client:"
        '
        'ContactLabel
        '
        ContactLabel.AutoSize = True
        ContactLabel.Location = New System.Drawing.Point(24, 72)
        ContactLabel.Name = "ContactLabel"
        ContactLabel.Size = New System.Drawing.Size(47, 13)
        ContactLabel.TabIndex = 4
        ContactLabel.Text = "Contact:"
        '
        'Physical1Label
        '
        Physical1Label.AutoSize = True
        Physical1Label.Location = New System.Drawing.Point(22, 24)
        Physical1Label.Name = "Physical1Label"
        Physical1Label.Size = New System.Drawing.Size(39, 13)
        Physical1Label.TabIndex = 9
        Physical1Label.Text = "Line 1:"
        '
        'Physical2Label
        '
        Physical2Label.AutoSize = True
        Physical2Label.Location = New System.Drawing.Point(22, 53)
        Physical2Label.Name = "Physical2Label"
        Physical2Label.Size = New System.Drawing.Size(39, 13)
        Physical2Label.TabIndex = 9
        Physical2Label.Text = "Line 2:"
        '
        'Physical3Label
        '
        Physical3Label.AutoSize = True
        Physical3Label.Location = New System.Drawing.Point(22, 79)
        Physical3Label.Name = "Physical3Label"
        Physical3Label.Size = New System.Drawing.Size(39, 13)
        Physical3Label.TabIndex = 11
        Physical3Label.Text = "Line 3:"
        '
        'PhysicalCityLabel
        '
        PhysicalCityLabel.AutoSize = True
        PhysicalCityLabel.Location = New System.Drawing.Point(22, 105)
        PhysicalCityLabel.Name = "PhysicalCityLabel"
        PhysicalCityLabel.Size = New System.Drawing.Size(27, 13)
        PhysicalCityLabel.TabIndex = 13
        PhysicalCityLabel.Text = "City:"
        '
        'Postal1Label
        '
        Postal1Label.AutoSize = True
        Postal1Label.Location = New System.Drawing.Point(19, 28)
        Postal1Label.Name = "Postal1Label"
        Postal1Label.Size = New System.Drawing.Size(39, 13)
        Postal1Label.TabIndex = 15
        Postal1Label.Text = "Line 1:"
        '
        'Postal2Label
        '
        Postal2Label.AutoSize = True
        Postal2Label.Location = New System.Drawing.Point(19, 51)
        Postal2Label.Name = "Postal2Label"
        Postal2Label.Size = New System.Drawing.Size(39, 13)
        Postal2Label.TabIndex = 17
        Postal2Label.Text = "Line 2:"
        '
        'PostOfficeLabel
        '
        PostOfficeLabel.AutoSize = True
        PostOfficeLabel.Location = New System.Drawing.Point(19, 75)
        PostOfficeLabel.Name = "PostOfficeLabel"
        PostOfficeLabel.Size = New System.Drawing.Size(62, 13)
        PostOfficeLabel.TabIndex = 19
        PostOfficeLabel.Text = "Post Office:"
        '
        'PostcodeLabel
        '
        PostcodeLabel.AutoSize = True
        PostcodeLabel.Location = New System.Drawing.Point(19, 99)
        PostcodeLabel.Name = "PostcodeLabel"
        PostcodeLabel.Size = New System.Drawing.Size(55, 13)
        PostcodeLabel.TabIndex = 21
        PostcodeLabel.Text = "Postcode:"
        '
        'TelLabel
        '
        TelLabel.AutoSize = True
        TelLabel.Location = New System.Drawing.Point(36, 24)
        TelLabel.Name = "TelLabel"
        TelLabel.Size = New System.Drawing.Size(25, 13)
        TelLabel.TabIndex = 23
        TelLabel.Text = "Tel:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(36, 48)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 25
        FaxLabel.Text = "Fax:"
        '
        'CellLabel
        '
        CellLabel.AutoSize = True
        CellLabel.Location = New System.Drawing.Point(36, 75)
        CellLabel.Name = "CellLabel"
        CellLabel.Size = New System.Drawing.Size(27, 13)
        CellLabel.TabIndex = 27
        CellLabel.Text = "Cell:"
        '
        'DiscountRateLabel
        '
        DiscountRateLabel.AutoSize = True
        DiscountRateLabel.Location = New System.Drawing.Point(16, 98)
        DiscountRateLabel.Name = "DiscountRateLabel"
        DiscountRateLabel.Size = New System.Drawing.Size(78, 13)
        DiscountRateLabel.TabIndex = 1
        DiscountRateLabel.Text = "Discount Rate:"
        '
        'CreditLimitLabel
        '
        CreditLimitLabel.AutoSize = True
        CreditLimitLabel.Location = New System.Drawing.Point(16, 125)
        CreditLimitLabel.Name = "CreditLimitLabel"
        CreditLimitLabel.Size = New System.Drawing.Size(61, 13)
        CreditLimitLabel.TabIndex = 10
        CreditLimitLabel.Text = "Credit Limit:"
        '
        'PastelAccLabel
        '
        PastelAccLabel.AutoSize = True
        PastelAccLabel.Location = New System.Drawing.Point(16, 71)
        PastelAccLabel.Name = "PastelAccLabel"
        PastelAccLabel.Size = New System.Drawing.Size(82, 13)
        PastelAccLabel.TabIndex = 6
        PastelAccLabel.Text = "Pastel Account:"
        '
        'CreditStatusLabel
        '
        CreditStatusLabel.AutoSize = True
        CreditStatusLabel.Location = New System.Drawing.Point(16, 152)
        CreditStatusLabel.Name = "CreditStatusLabel"
        CreditStatusLabel.Size = New System.Drawing.Size(70, 13)
        CreditStatusLabel.TabIndex = 12
        CreditStatusLabel.Text = "Credit Status:"
        '
        'VATNumLabel
        '
        VATNumLabel.AutoSize = True
        VATNumLabel.Location = New System.Drawing.Point(16, 44)
        VATNumLabel.Name = "VATNumLabel"
        VATNumLabel.Size = New System.Drawing.Size(71, 13)
        VATNumLabel.TabIndex = 4
        VATNumLabel.Text = "VAT Number:"
        '
        'VATable_Label
        '
        VATable_Label.AutoSize = True
        VATable_Label.Location = New System.Drawing.Point(16, 22)
        VATable_Label.Name = "VATable_Label"
        VATable_Label.Size = New System.Drawing.Size(71, 13)
        VATable_Label.TabIndex = 2
        VATable_Label.Text = "Charge VAT?"
        '
        'Active_Label
        '
        Active_Label.AutoSize = True
        Active_Label.Location = New System.Drawing.Point(16, 176)
        Active_Label.Name = "Active_Label"
        Active_Label.Size = New System.Drawing.Size(35, 13)
        Active_Label.TabIndex = 3
        Active_Label.Text = "Notes"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(24, 96)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(38, 13)
        EmailLabel.TabIndex = 6
        EmailLabel.Text = "E-mail:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(EmailLabel)
        Me.GroupBox1.Controls.Add(Me.EmailTextBox1)
        Me.GroupBox1.Controls.Add(ClientIXLabel)
        Me.GroupBox1.Controls.Add(Me.txtClientIX)
        Me.GroupBox1.Controls.Add(Me.txtClient)
        Me.GroupBox1.Controls.Add(Me.ContactTextBox1)
        Me.GroupBox1.Controls.Add(ContactLabel)
        Me.GroupBox1.Controls.Add(ClientLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(349, 127)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Client Name:"
        '
        'EmailTextBox1
        '
        Me.EmailTextBox1.AutoCompleteCustomSource.AddRange(New String() {"@ .co.za"})
        Me.EmailTextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EmailTextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "email", True))
        Me.EmailTextBox1.Location = New System.Drawing.Point(80, 96)
        Me.EmailTextBox1.MaxLength = 100
        Me.EmailTextBox1.Name = "EmailTextBox1"
        Me.EmailTextBox1.Size = New System.Drawing.Size(256, 20)
        Me.EmailTextBox1.TabIndex = 4
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clients"
        Me.ClientsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtClientIX
        '
        Me.txtClientIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "ClientIX", True))
        Me.txtClientIX.Location = New System.Drawing.Point(80, 48)
        Me.txtClientIX.MaxLength = 8
        Me.txtClientIX.Name = "txtClientIX"
        Me.txtClientIX.Size = New System.Drawing.Size(80, 20)
        Me.txtClientIX.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtClientIX, "Ideally should match Pastel Account Number")
        '
        'txtClient
        '
        Me.txtClient.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Client", True))
        Me.txtClient.Location = New System.Drawing.Point(80, 24)
        Me.txtClient.MaxLength = 50
        Me.txtClient.Name = "txtClient"
        Me.txtClient.Size = New System.Drawing.Size(256, 20)
        Me.txtClient.TabIndex = 1
        '
        'ContactTextBox1
        '
        Me.ContactTextBox1.AutoCompleteCustomSource.AddRange(New String() {"Mr.", "Mrs."})
        Me.ContactTextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ContactTextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.ContactTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Contact", True))
        Me.ContactTextBox1.Location = New System.Drawing.Point(80, 72)
        Me.ContactTextBox1.MaxLength = 50
        Me.ContactTextBox1.Name = "ContactTextBox1"
        Me.ContactTextBox1.Size = New System.Drawing.Size(256, 20)
        Me.ContactTextBox1.TabIndex = 3
        '
        'grpAddress
        '
        Me.grpAddress.Controls.Add(Physical1Label)
        Me.grpAddress.Controls.Add(PhysicalCityLabel)
        Me.grpAddress.Controls.Add(Me.Physical1TextBox1)
        Me.grpAddress.Controls.Add(Me.Physical2TextBox1)
        Me.grpAddress.Controls.Add(Physical2Label)
        Me.grpAddress.Controls.Add(Me.Physical3TextBox1)
        Me.grpAddress.Controls.Add(Physical3Label)
        Me.grpAddress.Controls.Add(Me.PhysicalCityTextBox1)
        Me.grpAddress.Location = New System.Drawing.Point(7, 167)
        Me.grpAddress.Name = "grpAddress"
        Me.grpAddress.Size = New System.Drawing.Size(351, 129)
        Me.grpAddress.TabIndex = 3
        Me.grpAddress.TabStop = False
        Me.grpAddress.Text = "Physical Address:"
        '
        'Physical1TextBox1
        '
        Me.Physical1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Physical1", True))
        Me.Physical1TextBox1.Location = New System.Drawing.Point(80, 24)
        Me.Physical1TextBox1.MaxLength = 50
        Me.Physical1TextBox1.Name = "Physical1TextBox1"
        Me.Physical1TextBox1.Size = New System.Drawing.Size(255, 20)
        Me.Physical1TextBox1.TabIndex = 9
        '
        'Physical2TextBox1
        '
        Me.Physical2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Physical2", True))
        Me.Physical2TextBox1.Location = New System.Drawing.Point(80, 48)
        Me.Physical2TextBox1.MaxLength = 50
        Me.Physical2TextBox1.Name = "Physical2TextBox1"
        Me.Physical2TextBox1.Size = New System.Drawing.Size(255, 20)
        Me.Physical2TextBox1.TabIndex = 9
        '
        'Physical3TextBox1
        '
        Me.Physical3TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Physical3", True))
        Me.Physical3TextBox1.Location = New System.Drawing.Point(80, 75)
        Me.Physical3TextBox1.MaxLength = 50
        Me.Physical3TextBox1.Name = "Physical3TextBox1"
        Me.Physical3TextBox1.Size = New System.Drawing.Size(255, 20)
        Me.Physical3TextBox1.TabIndex = 10
        '
        'PhysicalCityTextBox1
        '
        Me.PhysicalCityTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "PhysicalCity", True))
        Me.PhysicalCityTextBox1.Location = New System.Drawing.Point(80, 101)
        Me.PhysicalCityTextBox1.MaxLength = 50
        Me.PhysicalCityTextBox1.Name = "PhysicalCityTextBox1"
        Me.PhysicalCityTextBox1.Size = New System.Drawing.Size(136, 20)
        Me.PhysicalCityTextBox1.TabIndex = 11
        '
        'grpPostalAddress
        '
        Me.grpPostalAddress.Controls.Add(Me.cmdEdit)
        Me.grpPostalAddress.Controls.Add(PostcodeLabel)
        Me.grpPostalAddress.Controls.Add(Postal1Label)
        Me.grpPostalAddress.Controls.Add(PostOfficeLabel)
        Me.grpPostalAddress.Controls.Add(Postal2Label)
        Me.grpPostalAddress.Controls.Add(Me.Postal1TextBox1)
        Me.grpPostalAddress.Controls.Add(Me.Postal2TextBox1)
        Me.grpPostalAddress.Controls.Add(Me.PostOfficeTextBox1)
        Me.grpPostalAddress.Controls.Add(Me.PostcodeTextBox1)
        Me.grpPostalAddress.Location = New System.Drawing.Point(7, 304)
        Me.grpPostalAddress.Name = "grpPostalAddress"
        Me.grpPostalAddress.Size = New System.Drawing.Size(352, 130)
        Me.grpPostalAddress.TabIndex = 4
        Me.grpPostalAddress.TabStop = False
        Me.grpPostalAddress.Text = "Postal Address:"
        '
        'cmdEdit
        '
        Me.cmdEdit.Location = New System.Drawing.Point(276, 100)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(60, 27)
        Me.cmdEdit.TabIndex = 23
        Me.cmdEdit.Text = "Edit"
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'Postal1TextBox1
        '
        Me.Postal1TextBox1.AutoCompleteCustomSource.AddRange(New String() {"P.O. Box ", "Private Bag X "})
        Me.Postal1TextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Postal1TextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Postal1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Postal1", True))
        Me.Postal1TextBox1.Location = New System.Drawing.Point(80, 24)
        Me.Postal1TextBox1.MaxLength = 50
        Me.Postal1TextBox1.Name = "Postal1TextBox1"
        Me.Postal1TextBox1.Size = New System.Drawing.Size(256, 20)
        Me.Postal1TextBox1.TabIndex = 19
        '
        'Postal2TextBox1
        '
        Me.Postal2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Postal2", True))
        Me.Postal2TextBox1.Location = New System.Drawing.Point(80, 48)
        Me.Postal2TextBox1.MaxLength = 50
        Me.Postal2TextBox1.Name = "Postal2TextBox1"
        Me.Postal2TextBox1.Size = New System.Drawing.Size(256, 20)
        Me.Postal2TextBox1.TabIndex = 20
        '
        'PostOfficeTextBox1
        '
        Me.PostOfficeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "PostOffice", True))
        Me.PostOfficeTextBox1.Location = New System.Drawing.Point(80, 72)
        Me.PostOfficeTextBox1.MaxLength = 50
        Me.PostOfficeTextBox1.Name = "PostOfficeTextBox1"
        Me.PostOfficeTextBox1.Size = New System.Drawing.Size(256, 20)
        Me.PostOfficeTextBox1.TabIndex = 21
        '
        'PostcodeTextBox1
        '
        Me.PostcodeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Postcode", True))
        Me.PostcodeTextBox1.Location = New System.Drawing.Point(80, 97)
        Me.PostcodeTextBox1.MaxLength = 4
        Me.PostcodeTextBox1.Name = "PostcodeTextBox1"
        Me.PostcodeTextBox1.Size = New System.Drawing.Size(58, 20)
        Me.PostcodeTextBox1.TabIndex = 22
        '
        'grpTelNumbers
        '
        Me.grpTelNumbers.Controls.Add(TelLabel)
        Me.grpTelNumbers.Controls.Add(CellLabel)
        Me.grpTelNumbers.Controls.Add(FaxLabel)
        Me.grpTelNumbers.Controls.Add(Me.TelTextBox1)
        Me.grpTelNumbers.Controls.Add(Me.FaxTextBox1)
        Me.grpTelNumbers.Controls.Add(Me.CellTextBox1)
        Me.grpTelNumbers.Location = New System.Drawing.Point(367, 61)
        Me.grpTelNumbers.Name = "grpTelNumbers"
        Me.grpTelNumbers.Size = New System.Drawing.Size(225, 98)
        Me.grpTelNumbers.TabIndex = 2
        Me.grpTelNumbers.TabStop = False
        Me.grpTelNumbers.Text = "Telephone Numbers:"
        '
        'TelTextBox1
        '
        Me.TelTextBox1.AutoCompleteCustomSource.AddRange(New String() {"011-", "012-"})
        Me.TelTextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TelTextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TelTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Tel", True))
        Me.TelTextBox1.Location = New System.Drawing.Point(80, 19)
        Me.TelTextBox1.MaxLength = 15
        Me.TelTextBox1.Name = "TelTextBox1"
        Me.TelTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.TelTextBox1.TabIndex = 7
        '
        'FaxTextBox1
        '
        Me.FaxTextBox1.AutoCompleteCustomSource.AddRange(New String() {"011-", "012-"})
        Me.FaxTextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.FaxTextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.FaxTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Fax", True))
        Me.FaxTextBox1.Location = New System.Drawing.Point(80, 45)
        Me.FaxTextBox1.MaxLength = 15
        Me.FaxTextBox1.Name = "FaxTextBox1"
        Me.FaxTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.FaxTextBox1.TabIndex = 8
        '
        'CellTextBox1
        '
        Me.CellTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Cell", True))
        Me.CellTextBox1.Location = New System.Drawing.Point(80, 71)
        Me.CellTextBox1.MaxLength = 15
        Me.CellTextBox1.Name = "CellTextBox1"
        Me.CellTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.CellTextBox1.TabIndex = 8
        '
        'grpGeneral
        '
        Me.grpGeneral.Controls.Add(Me.txtNotes)
        Me.grpGeneral.Controls.Add(Active_Label)
        Me.grpGeneral.Controls.Add(VATable_Label)
        Me.grpGeneral.Controls.Add(VATNumLabel)
        Me.grpGeneral.Controls.Add(CreditStatusLabel)
        Me.grpGeneral.Controls.Add(PastelAccLabel)
        Me.grpGeneral.Controls.Add(CreditLimitLabel)
        Me.grpGeneral.Controls.Add(DiscountRateLabel)
        Me.grpGeneral.Controls.Add(Me.VATNumTextBox1)
        Me.grpGeneral.Controls.Add(Me.PastelAccTextBox1)
        Me.grpGeneral.Controls.Add(Me.DiscountRateTextBox1)
        Me.grpGeneral.Controls.Add(Me.CreditLimitTextBox1)
        Me.grpGeneral.Controls.Add(Me.CreditStatusTextBox1)
        Me.grpGeneral.Controls.Add(Me.chkVATable)
        Me.grpGeneral.Location = New System.Drawing.Point(367, 167)
        Me.grpGeneral.Name = "grpGeneral"
        Me.grpGeneral.Size = New System.Drawing.Size(224, 232)
        Me.grpGeneral.TabIndex = 5
        Me.grpGeneral.TabStop = False
        Me.grpGeneral.Text = "Financial:"
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "Notes", True))
        Me.txtNotes.Location = New System.Drawing.Point(16, 192)
        Me.txtNotes.MaxLength = 250
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(200, 32)
        Me.txtNotes.TabIndex = 19
        '
        'VATNumTextBox1
        '
        Me.VATNumTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "VATNum", True))
        Me.VATNumTextBox1.Location = New System.Drawing.Point(104, 40)
        Me.VATNumTextBox1.MaxLength = 25
        Me.VATNumTextBox1.Name = "VATNumTextBox1"
        Me.VATNumTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.VATNumTextBox1.TabIndex = 14
        '
        'PastelAccTextBox1
        '
        Me.PastelAccTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "PastelAcc", True))
        Me.PastelAccTextBox1.Location = New System.Drawing.Point(104, 66)
        Me.PastelAccTextBox1.MaxLength = 15
        Me.PastelAccTextBox1.Name = "PastelAccTextBox1"
        Me.PastelAccTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.PastelAccTextBox1.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.PastelAccTextBox1, "Pastel Account Number")
        '
        'DiscountRateTextBox1
        '
        Me.DiscountRateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "DiscountRate", True))
        Me.DiscountRateTextBox1.Location = New System.Drawing.Point(104, 92)
        Me.DiscountRateTextBox1.MaxLength = 8
        Me.DiscountRateTextBox1.Name = "DiscountRateTextBox1"
        Me.DiscountRateTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.DiscountRateTextBox1.TabIndex = 16
        '
        'CreditLimitTextBox1
        '
        Me.CreditLimitTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "CreditLimit", True))
        Me.CreditLimitTextBox1.Location = New System.Drawing.Point(104, 119)
        Me.CreditLimitTextBox1.Name = "CreditLimitTextBox1"
        Me.CreditLimitTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.CreditLimitTextBox1.TabIndex = 17
        '
        'CreditStatusTextBox1
        '
        Me.CreditStatusTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientsBindingSource, "CreditStatus", True))
        Me.CreditStatusTextBox1.Location = New System.Drawing.Point(104, 145)
        Me.CreditStatusTextBox1.MaxLength = 3
        Me.CreditStatusTextBox1.Name = "CreditStatusTextBox1"
        Me.CreditStatusTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.CreditStatusTextBox1.TabIndex = 18
        '
        'chkVATable
        '
        Me.chkVATable.Cursor = System.Windows.Forms.Cursors.Default
        ' Checked, not CheckState: Mono's Binding cannot turn a Yes/No field into a CheckState.
        Me.chkVATable.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ClientsBindingSource, "VATable?", True))
        Me.chkVATable.Location = New System.Drawing.Point(104, 14)
        Me.chkVATable.Name = "chkVATable"
        Me.chkVATable.Size = New System.Drawing.Size(18, 24)
        Me.chkVATable.TabIndex = 13
        '
        'chkActive
        '
        Me.chkActive.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkActive.Checked = True
        Me.chkActive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkActive.Cursor = System.Windows.Forms.Cursors.Default
        ' Checked, not CheckState: Mono's Binding cannot turn a Yes/No field into a CheckState.
        Me.chkActive.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ClientsBindingSource, "Active?", True))
        Me.chkActive.Location = New System.Drawing.Point(368, 32)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(72, 17)
        Me.chkActive.TabIndex = 5
        Me.chkActive.Text = "Active? "
        Me.ToolTip1.SetToolTip(Me.chkActive, "Allow new data to be entered")
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(520, 404)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(74, 27)
        Me.cmdCancel.TabIndex = 20
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(444, 404)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(74, 27)
        Me.cmdOK.TabIndex = 19
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'ClientsBindingNavigator
        '
        Me.ClientsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ClientsBindingNavigator.BindingSource = Me.ClientsBindingSource
        Me.ClientsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ClientsBindingNavigator.DeleteItem = Nothing
        Me.ClientsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ClientsBindingNavigatorSaveItem, Me.lblFind, Me.BindingNavigatorSearchItem})
        Me.ClientsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ClientsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ClientsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ClientsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ClientsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ClientsBindingNavigator.Name = "ClientsBindingNavigator"
        Me.ClientsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ClientsBindingNavigator.Size = New System.Drawing.Size(598, 25)
        Me.ClientsBindingNavigator.TabIndex = 0
        Me.ClientsBindingNavigator.Text = "BindingNavigator1"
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
        'ClientsBindingNavigatorSaveItem
        '
        Me.ClientsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ClientsBindingNavigatorSaveItem.Enabled = False
        Me.ClientsBindingNavigatorSaveItem.Image = CType(resources.GetObject("ClientsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ClientsBindingNavigatorSaveItem.Name = "ClientsBindingNavigatorSaveItem"
        Me.ClientsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ClientsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'lblFind
        '
        Me.lblFind.Name = "lblFind"
        Me.lblFind.Size = New System.Drawing.Size(34, 22)
        Me.lblFind.Text = "Find: "
        '
        'BindingNavigatorSearchItem
        '
        Me.BindingNavigatorSearchItem.AcceptsReturn = True
        Me.BindingNavigatorSearchItem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BindingNavigatorSearchItem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BindingNavigatorSearchItem.Name = "BindingNavigatorSearchItem"
        Me.BindingNavigatorSearchItem.Size = New System.Drawing.Size(200, 25)
        '
        'chkBlocked
        '
        Me.chkBlocked.AutoSize = True
        Me.chkBlocked.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        ' Checked, not CheckState: Mono's Binding cannot turn a Yes/No field into a CheckState.
        Me.chkBlocked.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.ClientsBindingSource, "Blocked?", True))
        Me.chkBlocked.Location = New System.Drawing.Point(480, 32)
        Me.chkBlocked.Name = "chkBlocked"
        Me.chkBlocked.Size = New System.Drawing.Size(71, 17)
        Me.chkBlocked.TabIndex = 6
        Me.chkBlocked.Text = "Blocked?"
        Me.ToolTip1.SetToolTip(Me.chkBlocked, "STOP Results from being sent")
        Me.chkBlocked.UseVisualStyleBackColor = True
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'SetupTableAdapter
        '
        Me.SetupTableAdapter.ClearBeforeFill = True
        '
        'cmdStats
        '
        Me.cmdStats.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmdStats.Location = New System.Drawing.Point(368, 404)
        Me.cmdStats.Name = "cmdStats"
        Me.cmdStats.Size = New System.Drawing.Size(74, 27)
        Me.cmdStats.TabIndex = 59
        Me.cmdStats.Text = "Statistics"
        Me.cmdStats.UseVisualStyleBackColor = True
        '
        'frmClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(598, 438)
        Me.Controls.Add(Me.cmdStats)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.chkBlocked)
        Me.Controls.Add(Me.ClientsBindingNavigator)
        Me.Controls.Add(Me.grpGeneral)
        Me.Controls.Add(Me.grpTelNumbers)
        Me.Controls.Add(Me.grpPostalAddress)
        Me.Controls.Add(Me.grpAddress)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chkActive)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmClient"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Clients Data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpAddress.ResumeLayout(False)
        Me.grpAddress.PerformLayout()
        Me.grpPostalAddress.ResumeLayout(False)
        Me.grpPostalAddress.PerformLayout()
        Me.grpTelNumbers.ResumeLayout(False)
        Me.grpTelNumbers.PerformLayout()
        Me.grpGeneral.ResumeLayout(False)
        Me.grpGeneral.PerformLayout()
        CType(Me.ClientsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientsBindingNavigator.ResumeLayout(False)
        Me.ClientsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpAddress As System.Windows.Forms.GroupBox
    Friend WithEvents grpPostalAddress As System.Windows.Forms.GroupBox
    Friend WithEvents grpTelNumbers As System.Windows.Forms.GroupBox
    Friend WithEvents grpGeneral As System.Windows.Forms.GroupBox
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
    Friend WithEvents ClientsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ClientsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtClientIX As System.Windows.Forms.TextBox
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents ContactTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Physical1TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Physical2TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Physical3TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PhysicalCityTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Postal1TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Postal2TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PostOfficeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PostcodeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TelTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CellTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents VATNumTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PastelAccTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DiscountRateTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CreditLimitTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CreditStatusTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents chkVATable As System.Windows.Forms.CheckBox
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents EmailTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents BindingNavigatorSearchItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents lblFind As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SetupTableAdapter As Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
    Friend WithEvents chkBlocked As System.Windows.Forms.CheckBox
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents cmdStats As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
End Class
