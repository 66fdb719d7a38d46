<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetup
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
        Dim PostOfficeLabel As System.Windows.Forms.Label
        Dim Postal3Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSetup))
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.CompanyTextBox = New System.Windows.Forms.TextBox
        Me.SetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.LblCompany = New System.Windows.Forms.Label
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.OurBankTextBox1 = New System.Windows.Forms.TextBox
        Me.PaymentNoteTextBox1 = New System.Windows.Forms.TextBox
        Me.InvoiceNoteTextBox1 = New System.Windows.Forms.TextBox
        Me.txtServerAdd = New System.Windows.Forms.TextBox
        Me.txtNewDB = New System.Windows.Forms.TextBox
        Me.tabSetup = New System.Windows.Forms.TabControl
        Me.tbAddress = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TelTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox1 = New System.Windows.Forms.TextBox
        Me.LblTel = New System.Windows.Forms.Label
        Me.LblFax = New System.Windows.Forms.Label
        Me.FaxTextBox1 = New System.Windows.Forms.TextBox
        Me.LblEMail = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblLine1 = New System.Windows.Forms.Label
        Me.PostcodeTextBox1 = New System.Windows.Forms.TextBox
        Me.lblLine2 = New System.Windows.Forms.Label
        Me.PostOfficeTextBox1 = New System.Windows.Forms.TextBox
        Me.lblPostalCode = New System.Windows.Forms.Label
        Me.Postal3TextBox1 = New System.Windows.Forms.TextBox
        Me.Postal2TextBox1 = New System.Windows.Forms.TextBox
        Me.Postal1TextBox1 = New System.Windows.Forms.TextBox
        Me.tbPayment = New System.Windows.Forms.TabPage
        Me.VATRateTextBox1 = New System.Windows.Forms.TextBox
        Me.VATNoTextBox1 = New System.Windows.Forms.TextBox
        Me.LblInvNote = New System.Windows.Forms.Label
        Me.LblOurBank = New System.Windows.Forms.Label
        Me.LblPayNote = New System.Windows.Forms.Label
        Me.LblVatRate = New System.Windows.Forms.Label
        Me.LblVatNo = New System.Windows.Forms.Label
        Me.tbRemarks = New System.Windows.Forms.TabPage
        Me.rchRemarksAsphalt = New System.Windows.Forms.RichTextBox
        Me.cmdFormat3 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.rchRemarksSoil = New System.Windows.Forms.RichTextBox
        Me.cmdFormat2 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.rchRemarksTesting = New System.Windows.Forms.RichTextBox
        Me.cmdFormat = New System.Windows.Forms.Button
        Me.lblRemarks = New System.Windows.Forms.Label
        Me.tbHeaderLogo = New System.Windows.Forms.TabPage
        Me.PictureHeader = New System.Windows.Forms.PictureBox
        Me.cmdImportHeaderLogo = New System.Windows.Forms.Button
        Me.tbLogoFooter = New System.Windows.Forms.TabPage
        Me.PictureFooter = New System.Windows.Forms.PictureBox
        Me.cmdImportFooterImage = New System.Windows.Forms.Button
        Me.tbEmailing = New System.Windows.Forms.TabPage
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdConnClear = New System.Windows.Forms.Button
        Me.cmdConnLoad = New System.Windows.Forms.Button
        Me.cmdConnSave = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkAttachment = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.optMAPI2 = New System.Windows.Forms.RadioButton
        Me.optOutlook2 = New System.Windows.Forms.RadioButton
        Me.optOutlook1 = New System.Windows.Forms.RadioButton
        Me.optSimple = New System.Windows.Forms.RadioButton
        Me.optMAPI1 = New System.Windows.Forms.RadioButton
        Me.optSMTP2 = New System.Windows.Forms.RadioButton
        Me.optSMTP1 = New System.Windows.Forms.RadioButton
        Me.cmdTest = New System.Windows.Forms.Button
        Me.tbLocking = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.SetupTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
        Me.cmdHelp = New System.Windows.Forms.Button
        PostOfficeLabel = New System.Windows.Forms.Label
        Postal3Label = New System.Windows.Forms.Label
        CType(Me.SetupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSetup.SuspendLayout()
        Me.tbAddress.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tbPayment.SuspendLayout()
        Me.tbRemarks.SuspendLayout()
        Me.tbHeaderLogo.SuspendLayout()
        CType(Me.PictureHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbLogoFooter.SuspendLayout()
        CType(Me.PictureFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbEmailing.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tbLocking.SuspendLayout()
        Me.SuspendLayout()
        '
        'PostOfficeLabel
        '
        PostOfficeLabel.AutoSize = True
        PostOfficeLabel.Location = New System.Drawing.Point(8, 92)
        PostOfficeLabel.Name = "PostOfficeLabel"
        PostOfficeLabel.Size = New System.Drawing.Size(62, 13)
        PostOfficeLabel.TabIndex = 58
        PostOfficeLabel.Text = "Post Office:"
        '
        'Postal3Label
        '
        Postal3Label.AutoSize = True
        Postal3Label.Location = New System.Drawing.Point(24, 67)
        Postal3Label.Name = "Postal3Label"
        Postal3Label.Size = New System.Drawing.Size(39, 13)
        Postal3Label.TabIndex = 45
        Postal3Label.Text = "Line 3:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(591, 326)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(71, 24)
        Me.cmdCancel.TabIndex = 12
        Me.cmdCancel.Text = "&Cancel"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(513, 326)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(72, 24)
        Me.cmdOK.TabIndex = 11
        Me.cmdOK.Text = "&OK"
        '
        'CompanyTextBox
        '
        Me.CompanyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "Company", True))
        Me.HelpProvider1.SetHelpKeyword(Me.CompanyTextBox, "05.02 Setting Up your Company.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.CompanyTextBox, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.CompanyTextBox, "Type your company name here as it must appear on your letterheads.")
        Me.CompanyTextBox.Location = New System.Drawing.Point(96, 8)
        Me.CompanyTextBox.Name = "CompanyTextBox"
        Me.HelpProvider1.SetShowHelp(Me.CompanyTextBox, True)
        Me.CompanyTextBox.Size = New System.Drawing.Size(312, 20)
        Me.CompanyTextBox.TabIndex = 1
        '
        'SetupBindingSource
        '
        Me.SetupBindingSource.DataMember = "Setup"
        Me.SetupBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LblCompany
        '
        Me.LblCompany.AutoSize = True
        Me.LblCompany.BackColor = System.Drawing.Color.Transparent
        Me.LblCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompany.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCompany.Location = New System.Drawing.Point(7, 11)
        Me.LblCompany.Name = "LblCompany"
        Me.LblCompany.Size = New System.Drawing.Size(85, 13)
        Me.LblCompany.TabIndex = 0
        Me.LblCompany.Text = "Company Name:"
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Work\BrisaRia\Labbie1\Labbie.chm"
        '
        'OurBankTextBox1
        '
        Me.OurBankTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "OurBank", True))
        Me.HelpProvider1.SetHelpKeyword(Me.OurBankTextBox1, "05.02 Setting Up your Company.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.OurBankTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.OurBankTextBox1, "Our Banking details, to appear on Invoices")
        Me.OurBankTextBox1.Location = New System.Drawing.Point(92, 81)
        Me.OurBankTextBox1.Multiline = True
        Me.OurBankTextBox1.Name = "OurBankTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.OurBankTextBox1, True)
        Me.OurBankTextBox1.Size = New System.Drawing.Size(287, 38)
        Me.OurBankTextBox1.TabIndex = 50
        '
        'PaymentNoteTextBox1
        '
        Me.PaymentNoteTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "PaymentNote", True))
        Me.HelpProvider1.SetHelpKeyword(Me.PaymentNoteTextBox1, "05.02 Setting Up your Company.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.PaymentNoteTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.PaymentNoteTextBox1, "Note re payment, to appear on Invoices")
        Me.PaymentNoteTextBox1.Location = New System.Drawing.Point(92, 40)
        Me.PaymentNoteTextBox1.Multiline = True
        Me.PaymentNoteTextBox1.Name = "PaymentNoteTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.PaymentNoteTextBox1, True)
        Me.PaymentNoteTextBox1.Size = New System.Drawing.Size(287, 36)
        Me.PaymentNoteTextBox1.TabIndex = 48
        '
        'InvoiceNoteTextBox1
        '
        Me.InvoiceNoteTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "InvoiceNote", True))
        Me.HelpProvider1.SetHelpKeyword(Me.InvoiceNoteTextBox1, "05.02 Setting Up your Company.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.InvoiceNoteTextBox1, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.InvoiceNoteTextBox1, "Note to appear at the bottom of Invoices")
        Me.InvoiceNoteTextBox1.Location = New System.Drawing.Point(92, 124)
        Me.InvoiceNoteTextBox1.Multiline = True
        Me.InvoiceNoteTextBox1.Name = "InvoiceNoteTextBox1"
        Me.HelpProvider1.SetShowHelp(Me.InvoiceNoteTextBox1, True)
        Me.InvoiceNoteTextBox1.Size = New System.Drawing.Size(288, 37)
        Me.InvoiceNoteTextBox1.TabIndex = 51
        '
        'txtServerAdd
        '
        Me.txtServerAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtServerAdd.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "ServerAdd", True))
        Me.HelpProvider1.SetHelpKeyword(Me.txtServerAdd, "05.02 Setting Up your Company.htm#Connections_tab")
        Me.HelpProvider1.SetHelpNavigator(Me.txtServerAdd, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.txtServerAdd, "SMTP Address for sending e-mail - look in Start > Settings > Network Connections " & _
                "> Support > Details > DNS Server.  Press F1 for more Help")
        Me.txtServerAdd.Location = New System.Drawing.Point(120, 36)
        Me.txtServerAdd.Name = "txtServerAdd"
        Me.HelpProvider1.SetShowHelp(Me.txtServerAdd, True)
        Me.txtServerAdd.Size = New System.Drawing.Size(200, 20)
        Me.txtServerAdd.TabIndex = 2
        '
        'txtNewDB
        '
        Me.txtNewDB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "NewDB", True))
        Me.HelpProvider1.SetHelpKeyword(Me.txtNewDB, "05.02 Setting Up your Company.htm")
        Me.HelpProvider1.SetHelpNavigator(Me.txtNewDB, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me.txtNewDB, "A database name here means that this database will not accept new batches, cubes," & _
                " jobs or samples.")
        Me.txtNewDB.Location = New System.Drawing.Point(168, 16)
        Me.txtNewDB.Name = "txtNewDB"
        Me.HelpProvider1.SetShowHelp(Me.txtNewDB, True)
        Me.txtNewDB.Size = New System.Drawing.Size(192, 20)
        Me.txtNewDB.TabIndex = 3
        '
        'tabSetup
        '
        Me.tabSetup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSetup.Controls.Add(Me.tbAddress)
        Me.tabSetup.Controls.Add(Me.tbPayment)
        Me.tabSetup.Controls.Add(Me.tbRemarks)
        Me.tabSetup.Controls.Add(Me.tbHeaderLogo)
        Me.tabSetup.Controls.Add(Me.tbLogoFooter)
        Me.tabSetup.Controls.Add(Me.tbEmailing)
        Me.tabSetup.Controls.Add(Me.tbLocking)
        Me.tabSetup.Location = New System.Drawing.Point(0, 36)
        Me.tabSetup.Name = "tabSetup"
        Me.tabSetup.SelectedIndex = 0
        Me.tabSetup.Size = New System.Drawing.Size(672, 284)
        Me.tabSetup.TabIndex = 13
        '
        'tbAddress
        '
        Me.tbAddress.Controls.Add(Me.GroupBox2)
        Me.tbAddress.Controls.Add(Me.GroupBox1)
        Me.tbAddress.Location = New System.Drawing.Point(4, 22)
        Me.tbAddress.Name = "tbAddress"
        Me.tbAddress.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAddress.Size = New System.Drawing.Size(664, 258)
        Me.tbAddress.TabIndex = 0
        Me.tbAddress.Text = "Address"
        Me.tbAddress.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TelTextBox)
        Me.GroupBox2.Controls.Add(Me.EmailTextBox1)
        Me.GroupBox2.Controls.Add(Me.LblTel)
        Me.GroupBox2.Controls.Add(Me.LblFax)
        Me.GroupBox2.Controls.Add(Me.FaxTextBox1)
        Me.GroupBox2.Controls.Add(Me.LblEMail)
        Me.GroupBox2.Location = New System.Drawing.Point(1, 150)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(415, 100)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Communications:"
        '
        'TelTextBox
        '
        Me.TelTextBox.AutoCompleteCustomSource.AddRange(New String() {"011-", "012-"})
        Me.TelTextBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TelTextBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.TelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "Tel", True))
        Me.TelTextBox.Location = New System.Drawing.Point(80, 16)
        Me.TelTextBox.Name = "TelTextBox"
        Me.TelTextBox.Size = New System.Drawing.Size(133, 20)
        Me.TelTextBox.TabIndex = 7
        '
        'EmailTextBox1
        '
        Me.EmailTextBox1.AutoCompleteCustomSource.AddRange(New String() {" @  .co.za"})
        Me.EmailTextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.EmailTextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.EmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "Email", True))
        Me.EmailTextBox1.Location = New System.Drawing.Point(80, 69)
        Me.EmailTextBox1.Name = "EmailTextBox1"
        Me.EmailTextBox1.Size = New System.Drawing.Size(323, 20)
        Me.EmailTextBox1.TabIndex = 9
        '
        'LblTel
        '
        Me.LblTel.AutoSize = True
        Me.LblTel.BackColor = System.Drawing.Color.Transparent
        Me.LblTel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTel.Location = New System.Drawing.Point(8, 20)
        Me.LblTel.Name = "LblTel"
        Me.LblTel.Size = New System.Drawing.Size(61, 13)
        Me.LblTel.TabIndex = 23
        Me.LblTel.Text = "Telephone:"
        '
        'LblFax
        '
        Me.LblFax.AutoSize = True
        Me.LblFax.BackColor = System.Drawing.Color.Transparent
        Me.LblFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFax.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblFax.Location = New System.Drawing.Point(8, 44)
        Me.LblFax.Name = "LblFax"
        Me.LblFax.Size = New System.Drawing.Size(27, 13)
        Me.LblFax.TabIndex = 24
        Me.LblFax.Text = "Fax:"
        '
        'FaxTextBox1
        '
        Me.FaxTextBox1.AutoCompleteCustomSource.AddRange(New String() {"011-", "012-"})
        Me.FaxTextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.FaxTextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.FaxTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "Fax", True))
        Me.FaxTextBox1.Location = New System.Drawing.Point(80, 41)
        Me.FaxTextBox1.Name = "FaxTextBox1"
        Me.FaxTextBox1.Size = New System.Drawing.Size(133, 20)
        Me.FaxTextBox1.TabIndex = 8
        '
        'LblEMail
        '
        Me.LblEMail.AutoSize = True
        Me.LblEMail.BackColor = System.Drawing.Color.Transparent
        Me.LblEMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEMail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEMail.Location = New System.Drawing.Point(8, 74)
        Me.LblEMail.Name = "LblEMail"
        Me.LblEMail.Size = New System.Drawing.Size(39, 13)
        Me.LblEMail.TabIndex = 25
        Me.LblEMail.Text = "E-Mail:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblLine1)
        Me.GroupBox1.Controls.Add(PostOfficeLabel)
        Me.GroupBox1.Controls.Add(Me.PostcodeTextBox1)
        Me.GroupBox1.Controls.Add(Me.lblLine2)
        Me.GroupBox1.Controls.Add(Me.PostOfficeTextBox1)
        Me.GroupBox1.Controls.Add(Me.lblPostalCode)
        Me.GroupBox1.Controls.Add(Postal3Label)
        Me.GroupBox1.Controls.Add(Me.Postal3TextBox1)
        Me.GroupBox1.Controls.Add(Me.Postal2TextBox1)
        Me.GroupBox1.Controls.Add(Me.Postal1TextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(415, 141)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Postal Address:"
        '
        'lblLine1
        '
        Me.lblLine1.AutoSize = True
        Me.lblLine1.BackColor = System.Drawing.Color.Transparent
        Me.lblLine1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLine1.Location = New System.Drawing.Point(24, 20)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New System.Drawing.Size(39, 13)
        Me.lblLine1.TabIndex = 18
        Me.lblLine1.Text = "Line 1:"
        '
        'PostcodeTextBox1
        '
        Me.PostcodeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "Postcode", True))
        Me.PostcodeTextBox1.Location = New System.Drawing.Point(80, 114)
        Me.PostcodeTextBox1.Name = "PostcodeTextBox1"
        Me.PostcodeTextBox1.Size = New System.Drawing.Size(88, 20)
        Me.PostcodeTextBox1.TabIndex = 6
        '
        'lblLine2
        '
        Me.lblLine2.AutoSize = True
        Me.lblLine2.BackColor = System.Drawing.Color.Transparent
        Me.lblLine2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLine2.Location = New System.Drawing.Point(24, 44)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Size = New System.Drawing.Size(39, 13)
        Me.lblLine2.TabIndex = 19
        Me.lblLine2.Text = "Line 2:"
        '
        'PostOfficeTextBox1
        '
        Me.PostOfficeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "PostOffice", True))
        Me.PostOfficeTextBox1.Location = New System.Drawing.Point(80, 88)
        Me.PostOfficeTextBox1.Name = "PostOfficeTextBox1"
        Me.PostOfficeTextBox1.Size = New System.Drawing.Size(232, 20)
        Me.PostOfficeTextBox1.TabIndex = 5
        '
        'lblPostalCode
        '
        Me.lblPostalCode.AutoSize = True
        Me.lblPostalCode.BackColor = System.Drawing.Color.Transparent
        Me.lblPostalCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPostalCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPostalCode.Location = New System.Drawing.Point(8, 117)
        Me.lblPostalCode.Name = "lblPostalCode"
        Me.lblPostalCode.Size = New System.Drawing.Size(67, 13)
        Me.lblPostalCode.TabIndex = 21
        Me.lblPostalCode.Text = "Postal Code:"
        '
        'Postal3TextBox1
        '
        Me.Postal3TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "Postal3", True))
        Me.Postal3TextBox1.Location = New System.Drawing.Point(80, 63)
        Me.Postal3TextBox1.Name = "Postal3TextBox1"
        Me.Postal3TextBox1.Size = New System.Drawing.Size(232, 20)
        Me.Postal3TextBox1.TabIndex = 4
        '
        'Postal2TextBox1
        '
        Me.Postal2TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "Postal2", True))
        Me.Postal2TextBox1.Location = New System.Drawing.Point(80, 40)
        Me.Postal2TextBox1.Name = "Postal2TextBox1"
        Me.Postal2TextBox1.Size = New System.Drawing.Size(232, 20)
        Me.Postal2TextBox1.TabIndex = 3
        '
        'Postal1TextBox1
        '
        Me.Postal1TextBox1.AutoCompleteCustomSource.AddRange(New String() {"P.O. Box", "Private Bag X"})
        Me.Postal1TextBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Postal1TextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Postal1TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "Postal1", True))
        Me.Postal1TextBox1.Location = New System.Drawing.Point(80, 16)
        Me.Postal1TextBox1.Name = "Postal1TextBox1"
        Me.Postal1TextBox1.Size = New System.Drawing.Size(232, 20)
        Me.Postal1TextBox1.TabIndex = 2
        '
        'tbPayment
        '
        Me.tbPayment.Controls.Add(Me.InvoiceNoteTextBox1)
        Me.tbPayment.Controls.Add(Me.OurBankTextBox1)
        Me.tbPayment.Controls.Add(Me.PaymentNoteTextBox1)
        Me.tbPayment.Controls.Add(Me.VATRateTextBox1)
        Me.tbPayment.Controls.Add(Me.VATNoTextBox1)
        Me.tbPayment.Controls.Add(Me.LblInvNote)
        Me.tbPayment.Controls.Add(Me.LblOurBank)
        Me.tbPayment.Controls.Add(Me.LblPayNote)
        Me.tbPayment.Controls.Add(Me.LblVatRate)
        Me.tbPayment.Controls.Add(Me.LblVatNo)
        Me.tbPayment.Location = New System.Drawing.Point(4, 22)
        Me.tbPayment.Name = "tbPayment"
        Me.tbPayment.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPayment.Size = New System.Drawing.Size(664, 258)
        Me.tbPayment.TabIndex = 1
        Me.tbPayment.Text = "Payment Details"
        Me.tbPayment.UseVisualStyleBackColor = True
        '
        'VATRateTextBox1
        '
        Me.VATRateTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "VATRate", True))
        Me.VATRateTextBox1.Location = New System.Drawing.Point(280, 12)
        Me.VATRateTextBox1.Name = "VATRateTextBox1"
        Me.VATRateTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.VATRateTextBox1.TabIndex = 46
        '
        'VATNoTextBox1
        '
        Me.VATNoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "VATNo", True))
        Me.VATNoTextBox1.Location = New System.Drawing.Point(92, 14)
        Me.VATNoTextBox1.Name = "VATNoTextBox1"
        Me.VATNoTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.VATNoTextBox1.TabIndex = 44
        '
        'LblInvNote
        '
        Me.LblInvNote.AutoSize = True
        Me.LblInvNote.BackColor = System.Drawing.Color.Transparent
        Me.LblInvNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInvNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblInvNote.Location = New System.Drawing.Point(7, 134)
        Me.LblInvNote.Name = "LblInvNote"
        Me.LblInvNote.Size = New System.Drawing.Size(71, 13)
        Me.LblInvNote.TabIndex = 52
        Me.LblInvNote.Text = "Invoice Note:"
        '
        'LblOurBank
        '
        Me.LblOurBank.AutoSize = True
        Me.LblOurBank.BackColor = System.Drawing.Color.Transparent
        Me.LblOurBank.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblOurBank.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblOurBank.Location = New System.Drawing.Point(7, 90)
        Me.LblOurBank.Name = "LblOurBank"
        Me.LblOurBank.Size = New System.Drawing.Size(55, 13)
        Me.LblOurBank.TabIndex = 49
        Me.LblOurBank.Text = "Our Bank:"
        '
        'LblPayNote
        '
        Me.LblPayNote.AutoSize = True
        Me.LblPayNote.BackColor = System.Drawing.Color.Transparent
        Me.LblPayNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPayNote.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblPayNote.Location = New System.Drawing.Point(7, 48)
        Me.LblPayNote.Name = "LblPayNote"
        Me.LblPayNote.Size = New System.Drawing.Size(77, 13)
        Me.LblPayNote.TabIndex = 47
        Me.LblPayNote.Text = "Payment Note:"
        '
        'LblVatRate
        '
        Me.LblVatRate.AutoSize = True
        Me.LblVatRate.BackColor = System.Drawing.Color.Transparent
        Me.LblVatRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVatRate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblVatRate.Location = New System.Drawing.Point(207, 15)
        Me.LblVatRate.Name = "LblVatRate"
        Me.LblVatRate.Size = New System.Drawing.Size(57, 13)
        Me.LblVatRate.TabIndex = 45
        Me.LblVatRate.Text = "VAT Rate:"
        '
        'LblVatNo
        '
        Me.LblVatNo.AutoSize = True
        Me.LblVatNo.BackColor = System.Drawing.Color.Transparent
        Me.LblVatNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblVatNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblVatNo.Location = New System.Drawing.Point(7, 15)
        Me.LblVatNo.Name = "LblVatNo"
        Me.LblVatNo.Size = New System.Drawing.Size(71, 13)
        Me.LblVatNo.TabIndex = 43
        Me.LblVatNo.Text = "VAT Number:"
        '
        'tbRemarks
        '
        Me.tbRemarks.Controls.Add(Me.rchRemarksAsphalt)
        Me.tbRemarks.Controls.Add(Me.cmdFormat3)
        Me.tbRemarks.Controls.Add(Me.Label4)
        Me.tbRemarks.Controls.Add(Me.rchRemarksSoil)
        Me.tbRemarks.Controls.Add(Me.cmdFormat2)
        Me.tbRemarks.Controls.Add(Me.Label3)
        Me.tbRemarks.Controls.Add(Me.rchRemarksTesting)
        Me.tbRemarks.Controls.Add(Me.cmdFormat)
        Me.tbRemarks.Controls.Add(Me.lblRemarks)
        Me.tbRemarks.Location = New System.Drawing.Point(4, 22)
        Me.tbRemarks.Name = "tbRemarks"
        Me.tbRemarks.Padding = New System.Windows.Forms.Padding(3)
        Me.tbRemarks.Size = New System.Drawing.Size(664, 258)
        Me.tbRemarks.TabIndex = 5
        Me.tbRemarks.Text = "Remarks"
        Me.tbRemarks.UseVisualStyleBackColor = True
        '
        'rchRemarksAsphalt
        '
        Me.rchRemarksAsphalt.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "RemarksAsphalt", True))
        Me.rchRemarksAsphalt.Location = New System.Drawing.Point(92, 172)
        Me.rchRemarksAsphalt.Name = "rchRemarksAsphalt"
        Me.rchRemarksAsphalt.Size = New System.Drawing.Size(382, 83)
        Me.rchRemarksAsphalt.TabIndex = 66
        Me.rchRemarksAsphalt.Text = ""
        '
        'cmdFormat3
        '
        Me.cmdFormat3.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFormat3.Location = New System.Drawing.Point(480, 173)
        Me.cmdFormat3.Name = "cmdFormat3"
        Me.cmdFormat3.Size = New System.Drawing.Size(20, 24)
        Me.cmdFormat3.TabIndex = 65
        Me.cmdFormat3.Text = "A"
        Me.cmdFormat3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(3, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 26)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Remarks for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Asphalt Results:"
        '
        'rchRemarksSoil
        '
        Me.rchRemarksSoil.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "RemarksSoil", True))
        Me.rchRemarksSoil.Location = New System.Drawing.Point(92, 86)
        Me.rchRemarksSoil.Name = "rchRemarksSoil"
        Me.rchRemarksSoil.Size = New System.Drawing.Size(382, 83)
        Me.rchRemarksSoil.TabIndex = 63
        Me.rchRemarksSoil.Text = ""
        '
        'cmdFormat2
        '
        Me.cmdFormat2.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFormat2.Location = New System.Drawing.Point(480, 87)
        Me.cmdFormat2.Name = "cmdFormat2"
        Me.cmdFormat2.Size = New System.Drawing.Size(20, 24)
        Me.cmdFormat2.TabIndex = 62
        Me.cmdFormat2.Text = "A"
        Me.cmdFormat2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(3, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 26)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Remarks for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Soil Results:"
        '
        'rchRemarksTesting
        '
        Me.rchRemarksTesting.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetupBindingSource, "RemarksCubes", True))
        Me.rchRemarksTesting.Location = New System.Drawing.Point(92, 6)
        Me.rchRemarksTesting.Name = "rchRemarksTesting"
        Me.rchRemarksTesting.Size = New System.Drawing.Size(382, 79)
        Me.rchRemarksTesting.TabIndex = 60
        Me.rchRemarksTesting.Text = ""
        '
        'cmdFormat
        '
        Me.cmdFormat.Font = New System.Drawing.Font("Times New Roman", 9.75!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFormat.Location = New System.Drawing.Point(480, 7)
        Me.cmdFormat.Name = "cmdFormat"
        Me.cmdFormat.Size = New System.Drawing.Size(20, 24)
        Me.cmdFormat.TabIndex = 59
        Me.cmdFormat.Text = "A"
        Me.cmdFormat.UseVisualStyleBackColor = True
        '
        'lblRemarks
        '
        Me.lblRemarks.AutoSize = True
        Me.lblRemarks.BackColor = System.Drawing.Color.Transparent
        Me.lblRemarks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemarks.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRemarks.Location = New System.Drawing.Point(3, 7)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(73, 26)
        Me.lblRemarks.TabIndex = 58
        Me.lblRemarks.Text = "Remarks for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cube Results:"
        '
        'tbHeaderLogo
        '
        Me.tbHeaderLogo.Controls.Add(Me.PictureHeader)
        Me.tbHeaderLogo.Controls.Add(Me.cmdImportHeaderLogo)
        Me.tbHeaderLogo.Location = New System.Drawing.Point(4, 22)
        Me.tbHeaderLogo.Name = "tbHeaderLogo"
        Me.tbHeaderLogo.Padding = New System.Windows.Forms.Padding(3)
        Me.tbHeaderLogo.Size = New System.Drawing.Size(664, 258)
        Me.tbHeaderLogo.TabIndex = 2
        Me.tbHeaderLogo.Text = "Header Logo"
        Me.tbHeaderLogo.UseVisualStyleBackColor = True
        '
        'PictureHeader
        '
        Me.PictureHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureHeader.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.SetupBindingSource, "Logo", True))
        Me.PictureHeader.Location = New System.Drawing.Point(0, 36)
        Me.PictureHeader.Name = "PictureHeader"
        Me.PictureHeader.Size = New System.Drawing.Size(660, 122)
        Me.PictureHeader.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureHeader.TabIndex = 13
        Me.PictureHeader.TabStop = False
        '
        'cmdImportHeaderLogo
        '
        Me.cmdImportHeaderLogo.Location = New System.Drawing.Point(136, 6)
        Me.cmdImportHeaderLogo.Name = "cmdImportHeaderLogo"
        Me.cmdImportHeaderLogo.Size = New System.Drawing.Size(78, 24)
        Me.cmdImportHeaderLogo.TabIndex = 12
        Me.cmdImportHeaderLogo.Text = "&Import Image"
        '
        'tbLogoFooter
        '
        Me.tbLogoFooter.Controls.Add(Me.PictureFooter)
        Me.tbLogoFooter.Controls.Add(Me.cmdImportFooterImage)
        Me.tbLogoFooter.Location = New System.Drawing.Point(4, 22)
        Me.tbLogoFooter.Name = "tbLogoFooter"
        Me.tbLogoFooter.Padding = New System.Windows.Forms.Padding(3)
        Me.tbLogoFooter.Size = New System.Drawing.Size(664, 258)
        Me.tbLogoFooter.TabIndex = 3
        Me.tbLogoFooter.Text = "Footer Logo"
        Me.tbLogoFooter.UseVisualStyleBackColor = True
        '
        'PictureFooter
        '
        Me.PictureFooter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureFooter.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.SetupBindingSource, "Logo1", True))
        Me.PictureFooter.Location = New System.Drawing.Point(0, 80)
        Me.PictureFooter.Name = "PictureFooter"
        Me.PictureFooter.Size = New System.Drawing.Size(660, 97)
        Me.PictureFooter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureFooter.TabIndex = 14
        Me.PictureFooter.TabStop = False
        '
        'cmdImportFooterImage
        '
        Me.cmdImportFooterImage.Location = New System.Drawing.Point(208, 6)
        Me.cmdImportFooterImage.Name = "cmdImportFooterImage"
        Me.cmdImportFooterImage.Size = New System.Drawing.Size(78, 24)
        Me.cmdImportFooterImage.TabIndex = 13
        Me.cmdImportFooterImage.Text = "&Import Image"
        '
        'tbEmailing
        '
        Me.tbEmailing.Controls.Add(Me.Label2)
        Me.tbEmailing.Controls.Add(Me.cmdConnClear)
        Me.tbEmailing.Controls.Add(Me.cmdConnLoad)
        Me.tbEmailing.Controls.Add(Me.cmdConnSave)
        Me.tbEmailing.Controls.Add(Me.Label1)
        Me.tbEmailing.Controls.Add(Me.chkAttachment)
        Me.tbEmailing.Controls.Add(Me.GroupBox3)
        Me.tbEmailing.Controls.Add(Me.cmdTest)
        Me.tbEmailing.Location = New System.Drawing.Point(4, 22)
        Me.tbEmailing.Name = "tbEmailing"
        Me.tbEmailing.Padding = New System.Windows.Forms.Padding(3)
        Me.tbEmailing.Size = New System.Drawing.Size(664, 258)
        Me.tbEmailing.TabIndex = 4
        Me.tbEmailing.Text = "Communications"
        Me.tbEmailing.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 26
        Me.Label2.Text = "Set for this PC here:"
        '
        'cmdConnClear
        '
        Me.cmdConnClear.Location = New System.Drawing.Point(304, 224)
        Me.cmdConnClear.Name = "cmdConnClear"
        Me.cmdConnClear.Size = New System.Drawing.Size(96, 24)
        Me.cmdConnClear.TabIndex = 25
        Me.cmdConnClear.Text = "Clear PC Setting"
        Me.cmdConnClear.UseVisualStyleBackColor = True
        '
        'cmdConnLoad
        '
        Me.cmdConnLoad.Location = New System.Drawing.Point(208, 224)
        Me.cmdConnLoad.Name = "cmdConnLoad"
        Me.cmdConnLoad.Size = New System.Drawing.Size(96, 24)
        Me.cmdConnLoad.TabIndex = 24
        Me.cmdConnLoad.Text = "Get PC Setting"
        Me.cmdConnLoad.UseVisualStyleBackColor = True
        '
        'cmdConnSave
        '
        Me.cmdConnSave.Location = New System.Drawing.Point(112, 224)
        Me.cmdConnSave.Name = "cmdConnSave"
        Me.cmdConnSave.Size = New System.Drawing.Size(96, 24)
        Me.cmdConnSave.TabIndex = 23
        Me.cmdConnSave.Text = "Save for this PC"
        Me.cmdConnSave.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 204)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(303, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "NOTE: Default Company Connection is always SMTP Address."
        '
        'chkAttachment
        '
        Me.chkAttachment.AutoSize = True
        Me.chkAttachment.Location = New System.Drawing.Point(64, 176)
        Me.chkAttachment.Name = "chkAttachment"
        Me.chkAttachment.Size = New System.Drawing.Size(105, 17)
        Me.chkAttachment.TabIndex = 6
        Me.chkAttachment.Text = "With Attachment"
        Me.chkAttachment.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.optMAPI2)
        Me.GroupBox3.Controls.Add(Me.optOutlook2)
        Me.GroupBox3.Controls.Add(Me.optOutlook1)
        Me.GroupBox3.Controls.Add(Me.optSimple)
        Me.GroupBox3.Controls.Add(Me.txtServerAdd)
        Me.GroupBox3.Controls.Add(Me.optMAPI1)
        Me.GroupBox3.Controls.Add(Me.optSMTP2)
        Me.GroupBox3.Controls.Add(Me.optSMTP1)
        Me.GroupBox3.Location = New System.Drawing.Point(48, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(328, 160)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Connection Type to Test:"
        '
        'optMAPI2
        '
        Me.optMAPI2.AutoSize = True
        Me.optMAPI2.Location = New System.Drawing.Point(16, 76)
        Me.optMAPI2.Name = "optMAPI2"
        Me.optMAPI2.Size = New System.Drawing.Size(131, 17)
        Me.optMAPI2.TabIndex = 6
        Me.optMAPI2.Text = "MAPI (Send Message)"
        Me.optMAPI2.UseVisualStyleBackColor = True
        '
        'optOutlook2
        '
        Me.optOutlook2.AutoSize = True
        Me.optOutlook2.Location = New System.Drawing.Point(16, 116)
        Me.optOutlook2.Name = "optOutlook2"
        Me.optOutlook2.Size = New System.Drawing.Size(178, 17)
        Me.optOutlook2.TabIndex = 5
        Me.optOutlook2.Text = "Outlook (Send - nagging screen)"
        Me.optOutlook2.UseVisualStyleBackColor = True
        '
        'optOutlook1
        '
        Me.optOutlook1.AutoSize = True
        Me.optOutlook1.Location = New System.Drawing.Point(16, 96)
        Me.optOutlook1.Name = "optOutlook1"
        Me.optOutlook1.Size = New System.Drawing.Size(154, 17)
        Me.optOutlook1.TabIndex = 4
        Me.optOutlook1.Text = "Outlook  (Display Message)"
        Me.optOutlook1.UseVisualStyleBackColor = True
        '
        'optSimple
        '
        Me.optSimple.AutoSize = True
        Me.optSimple.Location = New System.Drawing.Point(16, 136)
        Me.optSimple.Name = "optSimple"
        Me.optSimple.Size = New System.Drawing.Size(233, 17)
        Me.optSimple.TabIndex = 3
        Me.optSimple.Text = "Simple MailTo: (Display, manual attachment)"
        Me.optSimple.UseVisualStyleBackColor = True
        '
        'optMAPI1
        '
        Me.optMAPI1.AutoSize = True
        Me.optMAPI1.Location = New System.Drawing.Point(16, 56)
        Me.optMAPI1.Name = "optMAPI1"
        Me.optMAPI1.Size = New System.Drawing.Size(140, 17)
        Me.optMAPI1.TabIndex = 2
        Me.optMAPI1.Text = "MAPI (Display Message)"
        Me.optMAPI1.UseVisualStyleBackColor = True
        '
        'optSMTP2
        '
        Me.optSMTP2.AutoSize = True
        Me.optSMTP2.Checked = True
        Me.optSMTP2.Location = New System.Drawing.Point(16, 36)
        Me.optSMTP2.Name = "optSMTP2"
        Me.optSMTP2.Size = New System.Drawing.Size(102, 17)
        Me.optSMTP2.TabIndex = 1
        Me.optSMTP2.TabStop = True
        Me.optSMTP2.Text = "SMTP  Address:"
        Me.optSMTP2.UseVisualStyleBackColor = True
        '
        'optSMTP1
        '
        Me.optSMTP1.AutoSize = True
        Me.optSMTP1.Location = New System.Drawing.Point(16, 16)
        Me.optSMTP1.Name = "optSMTP1"
        Me.optSMTP1.Size = New System.Drawing.Size(100, 17)
        Me.optSMTP1.TabIndex = 0
        Me.optSMTP1.Text = "SMTP localhost"
        Me.optSMTP1.UseVisualStyleBackColor = True
        '
        'cmdTest
        '
        Me.cmdTest.Location = New System.Drawing.Point(192, 172)
        Me.cmdTest.Name = "cmdTest"
        Me.cmdTest.Size = New System.Drawing.Size(144, 24)
        Me.cmdTest.TabIndex = 4
        Me.cmdTest.Text = "Send Test e-mail..."
        Me.cmdTest.UseVisualStyleBackColor = True
        '
        'tbLocking
        '
        Me.tbLocking.Controls.Add(Me.Label6)
        Me.tbLocking.Controls.Add(Me.txtNewDB)
        Me.tbLocking.Controls.Add(Me.Label5)
        Me.tbLocking.Location = New System.Drawing.Point(4, 22)
        Me.tbLocking.Name = "tbLocking"
        Me.tbLocking.Padding = New System.Windows.Forms.Padding(3)
        Me.tbLocking.Size = New System.Drawing.Size(664, 258)
        Me.tbLocking.TabIndex = 6
        Me.tbLocking.Text = "Locking"
        Me.tbLocking.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(12, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(508, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "If this is filled in, this Database is locked so that no new batches, cubes, job" & _
            "s or samples can be registered."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(12, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "This Database Superseded by:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'SetupTableAdapter
        '
        Me.SetupTableAdapter.ClearBeforeFill = True
        '
        'cmdHelp
        '
        Me.cmdHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdHelp.Location = New System.Drawing.Point(8, 326)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(72, 24)
        Me.cmdHelp.TabIndex = 14
        Me.cmdHelp.Text = "&Help"
        '
        'frmSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(671, 354)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.tabSetup)
        Me.Controls.Add(Me.CompanyTextBox)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.LblCompany)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpKeyword(Me, "05.02 Setting Up your Company.htm")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Topic)
        Me.HelpProvider1.SetHelpString(Me, "This form is used for your Company data.  Press F1 for more Help.")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSetup"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Setup"
        CType(Me.SetupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSetup.ResumeLayout(False)
        Me.tbAddress.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tbPayment.ResumeLayout(False)
        Me.tbPayment.PerformLayout()
        Me.tbRemarks.ResumeLayout(False)
        Me.tbRemarks.PerformLayout()
        Me.tbHeaderLogo.ResumeLayout(False)
        CType(Me.PictureHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbLogoFooter.ResumeLayout(False)
        CType(Me.PictureFooter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbEmailing.ResumeLayout(False)
        Me.tbEmailing.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tbLocking.ResumeLayout(False)
        Me.tbLocking.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents SetupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SetupTableAdapter As Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
    Friend WithEvents CompanyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LblCompany As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents tabSetup As System.Windows.Forms.TabControl
    Friend WithEvents tbAddress As System.Windows.Forms.TabPage
    Friend WithEvents tbPayment As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LblTel As System.Windows.Forms.Label
    Friend WithEvents LblFax As System.Windows.Forms.Label
    Friend WithEvents FaxTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LblEMail As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblLine1 As System.Windows.Forms.Label
    Friend WithEvents PostcodeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblLine2 As System.Windows.Forms.Label
    Friend WithEvents PostOfficeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lblPostalCode As System.Windows.Forms.Label
    Friend WithEvents Postal3TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Postal2TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Postal1TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OurBankTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PaymentNoteTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents VATRateTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents VATNoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LblInvNote As System.Windows.Forms.Label
    Friend WithEvents LblOurBank As System.Windows.Forms.Label
    Friend WithEvents LblPayNote As System.Windows.Forms.Label
    Friend WithEvents LblVatRate As System.Windows.Forms.Label
    Friend WithEvents LblVatNo As System.Windows.Forms.Label
    Friend WithEvents tbHeaderLogo As System.Windows.Forms.TabPage
    Friend WithEvents cmdImportHeaderLogo As System.Windows.Forms.Button
    Friend WithEvents tbLogoFooter As System.Windows.Forms.TabPage
    Friend WithEvents cmdImportFooterImage As System.Windows.Forms.Button
    Friend WithEvents PictureHeader As System.Windows.Forms.PictureBox
    Friend WithEvents PictureFooter As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents InvoiceNoteTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents tbEmailing As System.Windows.Forms.TabPage
    Friend WithEvents cmdTest As System.Windows.Forms.Button
    Friend WithEvents txtServerAdd As System.Windows.Forms.TextBox
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents optOutlook1 As System.Windows.Forms.RadioButton
    Friend WithEvents optSimple As System.Windows.Forms.RadioButton
    Friend WithEvents optMAPI1 As System.Windows.Forms.RadioButton
    Friend WithEvents optSMTP2 As System.Windows.Forms.RadioButton
    Friend WithEvents optSMTP1 As System.Windows.Forms.RadioButton
    Friend WithEvents chkAttachment As System.Windows.Forms.CheckBox
    Friend WithEvents optOutlook2 As System.Windows.Forms.RadioButton
    Friend WithEvents optMAPI2 As System.Windows.Forms.RadioButton
    Friend WithEvents cmdConnClear As System.Windows.Forms.Button
    Friend WithEvents cmdConnLoad As System.Windows.Forms.Button
    Friend WithEvents cmdConnSave As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbRemarks As System.Windows.Forms.TabPage
    Friend WithEvents rchRemarksAsphalt As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdFormat3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rchRemarksSoil As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdFormat2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rchRemarksTesting As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdFormat As System.Windows.Forms.Button
    Friend WithEvents lblRemarks As System.Windows.Forms.Label
    Friend WithEvents tbLocking As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNewDB As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
