<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUsers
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
        Dim UserIDLabel As System.Windows.Forms.Label
        Dim UserNameLabel As System.Windows.Forms.Label
        Dim PasswordLabel As System.Windows.Forms.Label
        Dim LevelLabel As System.Windows.Forms.Label
        Dim txtDefReport As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim lblElectronic As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim lblFileCopy As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsers))
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.UsersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.UsersBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSearch = New System.Windows.Forms.ToolStripTextBox()
        Me.UserIDTextBox = New System.Windows.Forms.TextBox()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.UserNameTextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.rchEmailSig = New System.Windows.Forms.RichTextBox()
        Me.txtSenderAdd = New System.Windows.Forms.TextBox()
        Me.txtBCC = New System.Windows.Forms.TextBox()
        Me.txtCC = New System.Windows.Forms.TextBox()
        Me.cboLevels = New System.Windows.Forms.ComboBox()
        Me.cboStartUpForm = New System.Windows.Forms.ComboBox()
        Me.txtSignaturetxt = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cboDefReport = New System.Windows.Forms.ComboBox()
        Me.cboNotification = New System.Windows.Forms.ComboBox()
        Me.cboFaxPrinter = New System.Windows.Forms.ComboBox()
        Me.chkSupCvrSheet = New System.Windows.Forms.CheckBox()
        Me.txtSupplierDomain = New System.Windows.Forms.TextBox()
        Me.cboFileCopy = New System.Windows.Forms.ComboBox()
        Me.cboPrinted = New System.Windows.Forms.ComboBox()
        Me.cboElectronic = New System.Windows.Forms.ComboBox()
        Me.grpUser = New System.Windows.Forms.GroupBox()
        Me.grpSignature = New System.Windows.Forms.GroupBox()
        Me.lblSignaturetxt = New System.Windows.Forms.Label()
        Me.cmdImportImage = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.lblSenderAdd = New System.Windows.Forms.Label()
        Me.grpEmailOpt = New System.Windows.Forms.GroupBox()
        Me.cmdFormat = New System.Windows.Forms.Button()
        Me.lblSig = New System.Windows.Forms.Label()
        Me.lblNotification = New System.Windows.Forms.Label()
        Me.lblBCC = New System.Windows.Forms.Label()
        Me.lblCC = New System.Windows.Forms.Label()
        Me.grpFax = New System.Windows.Forms.GroupBox()
        Me.lblSupplierDomain = New System.Windows.Forms.Label()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.grpOutputReports = New System.Windows.Forms.GroupBox()
        Me.UsersTableAdapter = New Labbie.LabbieDataSet2TableAdapters.UsersTableAdapter()
        Me.LabbieDataSet21 = New Labbie.LabbieDataSet2()
        Me.btnEdit = New System.Windows.Forms.Button()
        UserIDLabel = New System.Windows.Forms.Label()
        UserNameLabel = New System.Windows.Forms.Label()
        PasswordLabel = New System.Windows.Forms.Label()
        LevelLabel = New System.Windows.Forms.Label()
        txtDefReport = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        lblElectronic = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        lblFileCopy = New System.Windows.Forms.Label()
        CType(Me.UsersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UsersBindingNavigator.SuspendLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpUser.SuspendLayout()
        Me.grpSignature.SuspendLayout()
        Me.grpEmailOpt.SuspendLayout()
        Me.grpFax.SuspendLayout()
        Me.grpOutputReports.SuspendLayout()
        CType(Me.LabbieDataSet21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UserIDLabel
        '
        UserIDLabel.AutoSize = True
        UserIDLabel.Location = New System.Drawing.Point(584, 8)
        UserIDLabel.Name = "UserIDLabel"
        UserIDLabel.Size = New System.Drawing.Size(46, 13)
        UserIDLabel.TabIndex = 1
        UserIDLabel.Text = "User ID:"
        '
        'UserNameLabel
        '
        UserNameLabel.AutoSize = True
        UserNameLabel.Location = New System.Drawing.Point(8, 21)
        UserNameLabel.Name = "UserNameLabel"
        UserNameLabel.Size = New System.Drawing.Size(38, 13)
        UserNameLabel.TabIndex = 3
        UserNameLabel.Text = "&Name:"
        '
        'PasswordLabel
        '
        PasswordLabel.AutoSize = True
        PasswordLabel.Location = New System.Drawing.Point(8, 47)
        PasswordLabel.Name = "PasswordLabel"
        PasswordLabel.Size = New System.Drawing.Size(56, 13)
        PasswordLabel.TabIndex = 5
        PasswordLabel.Text = "&Password:"
        '
        'LevelLabel
        '
        LevelLabel.AutoSize = True
        LevelLabel.Location = New System.Drawing.Point(8, 73)
        LevelLabel.Name = "LevelLabel"
        LevelLabel.Size = New System.Drawing.Size(36, 13)
        LevelLabel.TabIndex = 7
        LevelLabel.Text = "&Level:"
        '
        'txtDefReport
        '
        txtDefReport.AutoSize = True
        txtDefReport.Location = New System.Drawing.Point(8, 21)
        txtDefReport.Name = "txtDefReport"
        txtDefReport.Size = New System.Drawing.Size(83, 13)
        txtDefReport.TabIndex = 2
        txtDefReport.Text = "Preview Report:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(8, 98)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(75, 13)
        Label1.TabIndex = 0
        Label1.Text = "Start-Up Form:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(6, 19)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(60, 13)
        Label2.TabIndex = 0
        Label2.Text = "Fax Printer:"
        '
        'lblElectronic
        '
        lblElectronic.AutoSize = True
        lblElectronic.Location = New System.Drawing.Point(8, 47)
        lblElectronic.Name = "lblElectronic"
        lblElectronic.Size = New System.Drawing.Size(57, 13)
        lblElectronic.TabIndex = 5
        lblElectronic.Text = "Electronic:"
        Me.ToolTip1.SetToolTip(lblElectronic, "E-mailing and Faxing")
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(8, 71)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(43, 13)
        Label3.TabIndex = 6
        Label3.Text = "Printed:"
        Me.ToolTip1.SetToolTip(Label3, "Collection and Posting")
        '
        'lblFileCopy
        '
        lblFileCopy.AutoSize = True
        lblFileCopy.Location = New System.Drawing.Point(8, 97)
        lblFileCopy.Name = "lblFileCopy"
        lblFileCopy.Size = New System.Drawing.Size(52, 13)
        lblFileCopy.TabIndex = 7
        lblFileCopy.Text = "File copy:"
        Me.ToolTip1.SetToolTip(lblFileCopy, "File copy")
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Location = New System.Drawing.Point(600, 430)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(64, 24)
        Me.cmdClose.TabIndex = 12
        Me.cmdClose.Text = "&Close"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(460, 430)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(64, 24)
        Me.cmdOK.TabIndex = 11
        Me.cmdOK.Text = "&OK"
        '
        'UsersBindingNavigator
        '
        Me.UsersBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.UsersBindingNavigator.BindingSource = Me.UsersBindingSource
        Me.UsersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UsersBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.UsersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.UsersBindingNavigatorSaveItem, Me.ToolStripLabel1, Me.BindingNavigatorSearch})
        Me.UsersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UsersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UsersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UsersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UsersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UsersBindingNavigator.Name = "UsersBindingNavigator"
        Me.UsersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UsersBindingNavigator.Size = New System.Drawing.Size(670, 25)
        Me.UsersBindingNavigator.TabIndex = 0
        Me.UsersBindingNavigator.TabStop = True
        Me.UsersBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add a new record"
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.LabbieDataSet2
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
        Me.BindingNavigatorDeleteItem.Text = "Delete a record"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move to first record"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move to previous record"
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
        Me.BindingNavigatorMoveNextItem.Text = "Move to next record"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move to last record"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'UsersBindingNavigatorSaveItem
        '
        Me.UsersBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UsersBindingNavigatorSaveItem.Enabled = False
        Me.UsersBindingNavigatorSaveItem.Image = CType(resources.GetObject("UsersBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.UsersBindingNavigatorSaveItem.Name = "UsersBindingNavigatorSaveItem"
        Me.UsersBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.UsersBindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(31, 22)
        Me.ToolStripLabel1.Text = "Find:"
        '
        'BindingNavigatorSearch
        '
        Me.BindingNavigatorSearch.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.BindingNavigatorSearch.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.BindingNavigatorSearch.Name = "BindingNavigatorSearch"
        Me.BindingNavigatorSearch.Size = New System.Drawing.Size(200, 25)
        '
        'UserIDTextBox
        '
        Me.UserIDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.UserIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "UserID", True))
        Me.UserIDTextBox.Location = New System.Drawing.Point(632, 8)
        Me.UserIDTextBox.Name = "UserIDTextBox"
        Me.UserIDTextBox.ReadOnly = True
        Me.UserIDTextBox.Size = New System.Drawing.Size(30, 13)
        Me.UserIDTextBox.TabIndex = 2
        Me.UserIDTextBox.TabStop = False
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "Password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(89, 42)
        Me.PasswordTextBox.MaxLength = 20
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(160, 20)
        Me.PasswordTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.PasswordTextBox, "User Password")
        Me.PasswordTextBox.UseSystemPasswordChar = True
        '
        'UserNameTextBox
        '
        Me.UserNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "UserName", True))
        Me.UserNameTextBox.Location = New System.Drawing.Point(89, 14)
        Me.UserNameTextBox.Name = "UserNameTextBox"
        Me.UserNameTextBox.Size = New System.Drawing.Size(160, 20)
        Me.UserNameTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.UserNameTextBox, "User's Logon Name")
        '
        'rchEmailSig
        '
        Me.rchEmailSig.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "emailSIG", True))
        Me.rchEmailSig.Location = New System.Drawing.Point(80, 124)
        Me.rchEmailSig.Name = "rchEmailSig"
        Me.rchEmailSig.Size = New System.Drawing.Size(272, 120)
        Me.rchEmailSig.TabIndex = 9
        Me.rchEmailSig.Text = ""
        Me.ToolTip1.SetToolTip(Me.rchEmailSig, "This text will appear at the foot of all e-mails")
        '
        'txtSenderAdd
        '
        Me.txtSenderAdd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "SenderADD", True))
        Me.txtSenderAdd.Location = New System.Drawing.Point(80, 16)
        Me.txtSenderAdd.MaxLength = 80
        Me.txtSenderAdd.Name = "txtSenderAdd"
        Me.txtSenderAdd.Size = New System.Drawing.Size(272, 20)
        Me.txtSenderAdd.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtSenderAdd, "To appear as sender's address & for undeliverables")
        '
        'txtBCC
        '
        Me.txtBCC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "emailBCC", True))
        Me.txtBCC.Location = New System.Drawing.Point(80, 68)
        Me.txtBCC.MaxLength = 80
        Me.txtBCC.Name = "txtBCC"
        Me.txtBCC.Size = New System.Drawing.Size(272, 20)
        Me.txtBCC.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtBCC, "Copy to yourself if you want a record of sent items (not visible to recipient)")
        '
        'txtCC
        '
        Me.txtCC.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "emailCC", True))
        Me.txtCC.Location = New System.Drawing.Point(80, 42)
        Me.txtCC.MaxLength = 80
        Me.txtCC.Name = "txtCC"
        Me.txtCC.Size = New System.Drawing.Size(272, 20)
        Me.txtCC.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txtCC, "Copy to yourself if you want a record of sent items (Visible to recipient)")
        '
        'cboLevels
        '
        Me.cboLevels.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboLevels.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UsersBindingSource, "Level", True))
        Me.cboLevels.FormattingEnabled = True
        Me.cboLevels.Location = New System.Drawing.Point(89, 67)
        Me.cboLevels.Name = "cboLevels"
        Me.cboLevels.Size = New System.Drawing.Size(160, 21)
        Me.cboLevels.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cboLevels, "Security Level")
        '
        'cboStartUpForm
        '
        Me.cboStartUpForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboStartUpForm.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UsersBindingSource, "StartForm", True))
        Me.cboStartUpForm.FormattingEnabled = True
        Me.cboStartUpForm.Location = New System.Drawing.Point(89, 94)
        Me.cboStartUpForm.Name = "cboStartUpForm"
        Me.cboStartUpForm.Size = New System.Drawing.Size(160, 21)
        Me.cboStartUpForm.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboStartUpForm, "For this User, always start up with this frequently-used form or layout.")
        '
        'txtSignaturetxt
        '
        Me.txtSignaturetxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSignaturetxt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "SignText", True))
        Me.txtSignaturetxt.Location = New System.Drawing.Point(40, 116)
        Me.txtSignaturetxt.MaxLength = 80
        Me.txtSignaturetxt.Name = "txtSignaturetxt"
        Me.txtSignaturetxt.Size = New System.Drawing.Size(243, 20)
        Me.txtSignaturetxt.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtSignaturetxt, "Name, Posiiton, Company to print under Approval Signature picture")
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.UsersBindingSource, "Signature", True))
        Me.PictureBox1.Location = New System.Drawing.Point(60, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(204, 69)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Signature picture to print on Batches Approved by this user")
        '
        'cboDefReport
        '
        Me.cboDefReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboDefReport.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UsersBindingSource, "SetCubeRpt", True))
        Me.cboDefReport.FormattingEnabled = True
        Me.cboDefReport.Location = New System.Drawing.Point(98, 18)
        Me.cboDefReport.Name = "cboDefReport"
        Me.cboDefReport.Size = New System.Drawing.Size(184, 21)
        Me.cboDefReport.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cboDefReport, "Layout for Reports Previewed on screen")
        '
        'cboNotification
        '
        Me.cboNotification.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboNotification.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UsersBindingSource, "DeliReports", True))
        Me.cboNotification.FormattingEnabled = True
        Me.cboNotification.Location = New System.Drawing.Point(80, 96)
        Me.cboNotification.Name = "cboNotification"
        Me.cboNotification.Size = New System.Drawing.Size(160, 21)
        Me.cboNotification.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cboNotification, "Do you want to know of failures, etc.?")
        '
        'cboFaxPrinter
        '
        Me.cboFaxPrinter.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboFaxPrinter.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UsersBindingSource, "FaxPrinter", True))
        Me.cboFaxPrinter.FormattingEnabled = True
        Me.cboFaxPrinter.Location = New System.Drawing.Point(96, 16)
        Me.cboFaxPrinter.Name = "cboFaxPrinter"
        Me.cboFaxPrinter.Size = New System.Drawing.Size(186, 21)
        Me.cboFaxPrinter.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboFaxPrinter, "Choose how your faxes are sent")
        '
        'chkSupCvrSheet
        '
        Me.chkSupCvrSheet.AutoSize = True
        Me.chkSupCvrSheet.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.UsersBindingSource, "AddCvrSheet?", True))
        Me.chkSupCvrSheet.Location = New System.Drawing.Point(16, 72)
        Me.chkSupCvrSheet.Name = "chkSupCvrSheet"
        Me.chkSupCvrSheet.Size = New System.Drawing.Size(107, 17)
        Me.chkSupCvrSheet.TabIndex = 4
        Me.chkSupCvrSheet.Text = "Use Cover Sheet"
        Me.ToolTip1.SetToolTip(Me.chkSupCvrSheet, "Add cover sheet to faxes (not available from all e-mail-to-fax suppliers)")
        Me.chkSupCvrSheet.UseVisualStyleBackColor = True
        '
        'txtSupplierDomain
        '
        Me.txtSupplierDomain.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSupplierDomain.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "EmailToFax", True))
        Me.txtSupplierDomain.Location = New System.Drawing.Point(112, 44)
        Me.txtSupplierDomain.MaxLength = 80
        Me.txtSupplierDomain.Name = "txtSupplierDomain"
        Me.txtSupplierDomain.Size = New System.Drawing.Size(168, 20)
        Me.txtSupplierDomain.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txtSupplierDomain, "Domain for e-mail-to-Fax (No @).  Add +Country Code if needed, e.g.+27")
        '
        'cboFileCopy
        '
        Me.cboFileCopy.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboFileCopy.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UsersBindingSource, "FileCopyRpt", True))
        Me.cboFileCopy.FormattingEnabled = True
        Me.cboFileCopy.Location = New System.Drawing.Point(98, 94)
        Me.cboFileCopy.Name = "cboFileCopy"
        Me.cboFileCopy.Size = New System.Drawing.Size(184, 21)
        Me.cboFileCopy.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.cboFileCopy, "Layout for printing file copy of Reports")
        '
        'cboPrinted
        '
        Me.cboPrinted.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboPrinted.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UsersBindingSource, "PrintedRpt", True))
        Me.cboPrinted.FormattingEnabled = True
        Me.cboPrinted.Location = New System.Drawing.Point(98, 68)
        Me.cboPrinted.Name = "cboPrinted"
        Me.cboPrinted.Size = New System.Drawing.Size(184, 21)
        Me.cboPrinted.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cboPrinted, "Layout for printing Reports to Paper")
        '
        'cboElectronic
        '
        Me.cboElectronic.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboElectronic.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.UsersBindingSource, "ElectronicRpt", True))
        Me.cboElectronic.FormattingEnabled = True
        Me.cboElectronic.Location = New System.Drawing.Point(98, 44)
        Me.cboElectronic.Name = "cboElectronic"
        Me.cboElectronic.Size = New System.Drawing.Size(184, 21)
        Me.cboElectronic.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cboElectronic, "Layout for Reports sent by e-mail and Fax")
        '
        'grpUser
        '
        Me.grpUser.Controls.Add(Label1)
        Me.grpUser.Controls.Add(Me.cboStartUpForm)
        Me.grpUser.Controls.Add(Me.cboLevels)
        Me.grpUser.Controls.Add(LevelLabel)
        Me.grpUser.Controls.Add(Me.UserNameTextBox)
        Me.grpUser.Controls.Add(Me.PasswordTextBox)
        Me.grpUser.Controls.Add(PasswordLabel)
        Me.grpUser.Controls.Add(UserNameLabel)
        Me.grpUser.Location = New System.Drawing.Point(7, 32)
        Me.grpUser.Name = "grpUser"
        Me.grpUser.Size = New System.Drawing.Size(361, 128)
        Me.grpUser.TabIndex = 3
        Me.grpUser.TabStop = False
        Me.grpUser.Text = "User"
        '
        'grpSignature
        '
        Me.grpSignature.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSignature.Controls.Add(Me.txtSignaturetxt)
        Me.grpSignature.Controls.Add(Me.lblSignaturetxt)
        Me.grpSignature.Controls.Add(Me.PictureBox1)
        Me.grpSignature.Controls.Add(Me.cmdImportImage)
        Me.grpSignature.Location = New System.Drawing.Point(376, 272)
        Me.grpSignature.Name = "grpSignature"
        Me.grpSignature.Size = New System.Drawing.Size(288, 148)
        Me.grpSignature.TabIndex = 7
        Me.grpSignature.TabStop = False
        Me.grpSignature.Text = "Approval Signature"
        '
        'lblSignaturetxt
        '
        Me.lblSignaturetxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSignaturetxt.AutoSize = True
        Me.lblSignaturetxt.Location = New System.Drawing.Point(8, 120)
        Me.lblSignaturetxt.Name = "lblSignaturetxt"
        Me.lblSignaturetxt.Size = New System.Drawing.Size(31, 13)
        Me.lblSignaturetxt.TabIndex = 1
        Me.lblSignaturetxt.Text = "Text:"
        '
        'cmdImportImage
        '
        Me.cmdImportImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdImportImage.Location = New System.Drawing.Point(120, 12)
        Me.cmdImportImage.Name = "cmdImportImage"
        Me.cmdImportImage.Size = New System.Drawing.Size(77, 24)
        Me.cmdImportImage.TabIndex = 0
        Me.cmdImportImage.Text = "&Import Image"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'lblSenderAdd
        '
        Me.lblSenderAdd.AutoSize = True
        Me.lblSenderAdd.Location = New System.Drawing.Point(8, 21)
        Me.lblSenderAdd.Name = "lblSenderAdd"
        Me.lblSenderAdd.Size = New System.Drawing.Size(33, 13)
        Me.lblSenderAdd.TabIndex = 0
        Me.lblSenderAdd.Text = "From:"
        '
        'grpEmailOpt
        '
        Me.grpEmailOpt.Controls.Add(Me.cmdFormat)
        Me.grpEmailOpt.Controls.Add(Me.cboNotification)
        Me.grpEmailOpt.Controls.Add(Me.rchEmailSig)
        Me.grpEmailOpt.Controls.Add(Me.lblSig)
        Me.grpEmailOpt.Controls.Add(Me.lblNotification)
        Me.grpEmailOpt.Controls.Add(Me.txtSenderAdd)
        Me.grpEmailOpt.Controls.Add(Me.txtBCC)
        Me.grpEmailOpt.Controls.Add(Me.txtCC)
        Me.grpEmailOpt.Controls.Add(Me.lblBCC)
        Me.grpEmailOpt.Controls.Add(Me.lblCC)
        Me.grpEmailOpt.Controls.Add(Me.lblSenderAdd)
        Me.grpEmailOpt.Location = New System.Drawing.Point(7, 166)
        Me.grpEmailOpt.Name = "grpEmailOpt"
        Me.grpEmailOpt.Size = New System.Drawing.Size(360, 252)
        Me.grpEmailOpt.TabIndex = 5
        Me.grpEmailOpt.TabStop = False
        Me.grpEmailOpt.Text = "e-mail Options"
        '
        'cmdFormat
        '
        Me.cmdFormat.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFormat.Location = New System.Drawing.Point(56, 144)
        Me.cmdFormat.Name = "cmdFormat"
        Me.cmdFormat.Size = New System.Drawing.Size(20, 24)
        Me.cmdFormat.TabIndex = 10
        Me.cmdFormat.Text = "A"
        Me.cmdFormat.UseVisualStyleBackColor = True
        '
        'lblSig
        '
        Me.lblSig.AutoSize = True
        Me.lblSig.Location = New System.Drawing.Point(8, 124)
        Me.lblSig.Name = "lblSig"
        Me.lblSig.Size = New System.Drawing.Size(55, 13)
        Me.lblSig.TabIndex = 8
        Me.lblSig.Text = "Signature:"
        '
        'lblNotification
        '
        Me.lblNotification.AutoSize = True
        Me.lblNotification.Location = New System.Drawing.Point(8, 100)
        Me.lblNotification.Name = "lblNotification"
        Me.lblNotification.Size = New System.Drawing.Size(63, 13)
        Me.lblNotification.TabIndex = 6
        Me.lblNotification.Text = "Notification:"
        '
        'lblBCC
        '
        Me.lblBCC.AutoSize = True
        Me.lblBCC.Location = New System.Drawing.Point(8, 71)
        Me.lblBCC.Name = "lblBCC"
        Me.lblBCC.Size = New System.Drawing.Size(31, 13)
        Me.lblBCC.TabIndex = 4
        Me.lblBCC.Text = "BCC:"
        '
        'lblCC
        '
        Me.lblCC.AutoSize = True
        Me.lblCC.Location = New System.Drawing.Point(8, 45)
        Me.lblCC.Name = "lblCC"
        Me.lblCC.Size = New System.Drawing.Size(24, 13)
        Me.lblCC.TabIndex = 2
        Me.lblCC.Text = "CC:"
        '
        'grpFax
        '
        Me.grpFax.Controls.Add(Me.cboFaxPrinter)
        Me.grpFax.Controls.Add(Label2)
        Me.grpFax.Controls.Add(Me.chkSupCvrSheet)
        Me.grpFax.Controls.Add(Me.txtSupplierDomain)
        Me.grpFax.Controls.Add(Me.lblSupplierDomain)
        Me.grpFax.Location = New System.Drawing.Point(376, 166)
        Me.grpFax.Name = "grpFax"
        Me.grpFax.Size = New System.Drawing.Size(288, 100)
        Me.grpFax.TabIndex = 6
        Me.grpFax.TabStop = False
        Me.grpFax.Text = "Fax Options"
        '
        'lblSupplierDomain
        '
        Me.lblSupplierDomain.AutoSize = True
        Me.lblSupplierDomain.Location = New System.Drawing.Point(8, 48)
        Me.lblSupplierDomain.Name = "lblSupplierDomain"
        Me.lblSupplierDomain.Size = New System.Drawing.Size(103, 13)
        Me.lblSupplierDomain.TabIndex = 2
        Me.lblSupplierDomain.Text = "e-mail to Fax Server:"
        '
        'grpOutputReports
        '
        Me.grpOutputReports.Controls.Add(Me.cboDefReport)
        Me.grpOutputReports.Controls.Add(lblFileCopy)
        Me.grpOutputReports.Controls.Add(Label3)
        Me.grpOutputReports.Controls.Add(txtDefReport)
        Me.grpOutputReports.Controls.Add(lblElectronic)
        Me.grpOutputReports.Controls.Add(Me.cboFileCopy)
        Me.grpOutputReports.Controls.Add(Me.cboPrinted)
        Me.grpOutputReports.Controls.Add(Me.cboElectronic)
        Me.grpOutputReports.Location = New System.Drawing.Point(376, 32)
        Me.grpOutputReports.Name = "grpOutputReports"
        Me.grpOutputReports.Size = New System.Drawing.Size(288, 128)
        Me.grpOutputReports.TabIndex = 13
        Me.grpOutputReports.TabStop = False
        Me.grpOutputReports.Text = "Output Reports"
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'LabbieDataSet21
        '
        Me.LabbieDataSet21.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet21.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(530, 430)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(64, 24)
        Me.btnEdit.TabIndex = 14
        Me.btnEdit.Text = "&Edit"
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'frmUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 466)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.grpOutputReports)
        Me.Controls.Add(Me.UserIDTextBox)
        Me.Controls.Add(UserIDLabel)
        Me.Controls.Add(Me.grpFax)
        Me.Controls.Add(Me.grpEmailOpt)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.grpSignature)
        Me.Controls.Add(Me.grpUser)
        Me.Controls.Add(Me.UsersBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUsers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Users Popup"
        CType(Me.UsersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UsersBindingNavigator.ResumeLayout(False)
        Me.UsersBindingNavigator.PerformLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpUser.ResumeLayout(False)
        Me.grpUser.PerformLayout()
        Me.grpSignature.ResumeLayout(False)
        Me.grpSignature.PerformLayout()
        Me.grpEmailOpt.ResumeLayout(False)
        Me.grpEmailOpt.PerformLayout()
        Me.grpFax.ResumeLayout(False)
        Me.grpFax.PerformLayout()
        Me.grpOutputReports.ResumeLayout(False)
        Me.grpOutputReports.PerformLayout()
        CType(Me.LabbieDataSet21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As Labbie.LabbieDataSet2TableAdapters.UsersTableAdapter
    Friend WithEvents UsersBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents UsersBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents UserIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cboLevels As System.Windows.Forms.ComboBox
    Friend WithEvents grpUser As System.Windows.Forms.GroupBox
    Friend WithEvents grpSignature As System.Windows.Forms.GroupBox
    Friend WithEvents cmdImportImage As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lblSignaturetxt As System.Windows.Forms.Label
    Friend WithEvents txtSignaturetxt As System.Windows.Forms.TextBox
    Friend WithEvents cboDefReport As System.Windows.Forms.ComboBox
    Friend WithEvents lblSenderAdd As System.Windows.Forms.Label
    Friend WithEvents grpEmailOpt As System.Windows.Forms.GroupBox
    Friend WithEvents txtCC As System.Windows.Forms.TextBox
    Friend WithEvents lblBCC As System.Windows.Forms.Label
    Friend WithEvents lblCC As System.Windows.Forms.Label
    Friend WithEvents txtBCC As System.Windows.Forms.TextBox
    Friend WithEvents txtSenderAdd As System.Windows.Forms.TextBox
    Friend WithEvents lblNotification As System.Windows.Forms.Label
    Friend WithEvents LabbieDataSet21 As Labbie.LabbieDataSet2
    Friend WithEvents lblSig As System.Windows.Forms.Label
    Friend WithEvents rchEmailSig As System.Windows.Forms.RichTextBox
    Friend WithEvents grpFax As System.Windows.Forms.GroupBox
    Friend WithEvents chkSupCvrSheet As System.Windows.Forms.CheckBox
    Friend WithEvents txtSupplierDomain As System.Windows.Forms.TextBox
    Friend WithEvents lblSupplierDomain As System.Windows.Forms.Label
    Friend WithEvents cboStartUpForm As System.Windows.Forms.ComboBox
    Friend WithEvents cboNotification As System.Windows.Forms.ComboBox
    Friend WithEvents cboFaxPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents cmdFormat As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents grpOutputReports As System.Windows.Forms.GroupBox
    Friend WithEvents cboFileCopy As System.Windows.Forms.ComboBox
    Friend WithEvents cboPrinted As System.Windows.Forms.ComboBox
    Friend WithEvents cboElectronic As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnEdit As System.Windows.Forms.Button
End Class
