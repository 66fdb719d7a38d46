<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReferences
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReferences))
        Me.tabReferences = New System.Windows.Forms.TabControl
        Me.tabClient = New System.Windows.Forms.TabPage
        Me.grpFormat1 = New System.Windows.Forms.GroupBox
        Me.txtNoOfNumbers = New System.Windows.Forms.TextBox
        Me.SetUpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtNoOfLetters = New System.Windows.Forms.TextBox
        Me.tabProject = New System.Windows.Forms.TabPage
        Me.grpProjectFormat = New System.Windows.Forms.GroupBox
        Me.txtProjectFormat = New System.Windows.Forms.TextBox
        Me.lblProjectSample = New System.Windows.Forms.Label
        Me.grpProjectResetMode = New System.Windows.Forms.GroupBox
        Me.rdoProjNeverRes = New System.Windows.Forms.RadioButton
        Me.rdoProjMonth = New System.Windows.Forms.RadioButton
        Me.rdoProjYear = New System.Windows.Forms.RadioButton
        Me.txtProjectExample = New System.Windows.Forms.TextBox
        Me.grpProjectKey = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tabBatch = New System.Windows.Forms.TabPage
        Me.grpBathcFormat = New System.Windows.Forms.GroupBox
        Me.txtBatchFormat = New System.Windows.Forms.TextBox
        Me.grpBatchKey = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblBatchSample = New System.Windows.Forms.Label
        Me.txtBatchExample = New System.Windows.Forms.TextBox
        Me.grpBatchResetMode = New System.Windows.Forms.GroupBox
        Me.rdoBatNever = New System.Windows.Forms.RadioButton
        Me.rdoBatMonth = New System.Windows.Forms.RadioButton
        Me.rdoBatYear = New System.Windows.Forms.RadioButton
        Me.tabCube = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtCubeFormat = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtCubeExample = New System.Windows.Forms.TextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.grpCubeResetMode = New System.Windows.Forms.GroupBox
        Me.rdoCubeNever = New System.Windows.Forms.RadioButton
        Me.rdoCubeMonth = New System.Windows.Forms.RadioButton
        Me.rdoCubeYear = New System.Windows.Forms.RadioButton
        Me.tabCostCentres = New System.Windows.Forms.TabPage
        Me.dgvCostCentres = New BoundGrid ' Mono: see BoundGrid
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgcResetWhen1 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.RefNumbersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtCentreExample = New System.Windows.Forms.TextBox
        Me.tabSamples = New System.Windows.Forms.TabPage
        Me.dgvSamples = New BoundGrid ' Mono: see BoundGrid
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.dgcResetWhen2 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.dgcInCentre = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtSampleExample = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdHelp = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdPrevious = New System.Windows.Forms.Button
        Me.cmdNext = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.SetupTableAdapter = New Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
        Me.ClientsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
        Me.RefNumbersTableAdapter = New Labbie.LabbieDataSet2TableAdapters.RefNumbersTableAdapter
        Me.cmdSave = New System.Windows.Forms.Button
        Me.tabReferences.SuspendLayout()
        Me.tabClient.SuspendLayout()
        Me.grpFormat1.SuspendLayout()
        CType(Me.SetUpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabProject.SuspendLayout()
        Me.grpProjectFormat.SuspendLayout()
        Me.grpProjectResetMode.SuspendLayout()
        Me.grpProjectKey.SuspendLayout()
        Me.tabBatch.SuspendLayout()
        Me.grpBathcFormat.SuspendLayout()
        Me.grpBatchKey.SuspendLayout()
        Me.grpBatchResetMode.SuspendLayout()
        Me.tabCube.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.grpCubeResetMode.SuspendLayout()
        Me.tabCostCentres.SuspendLayout()
        CType(Me.dgvCostCentres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefNumbersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.tabSamples.SuspendLayout()
        CType(Me.dgvSamples, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabReferences
        '
        Me.tabReferences.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabReferences.Controls.Add(Me.tabClient)
        Me.tabReferences.Controls.Add(Me.tabProject)
        Me.tabReferences.Controls.Add(Me.tabBatch)
        Me.tabReferences.Controls.Add(Me.tabCube)
        Me.tabReferences.Controls.Add(Me.tabCostCentres)
        Me.tabReferences.Controls.Add(Me.tabSamples)
        Me.tabReferences.ItemSize = New System.Drawing.Size(40, 18)
        Me.tabReferences.Location = New System.Drawing.Point(0, 3)
        Me.tabReferences.Name = "tabReferences"
        Me.tabReferences.SelectedIndex = 0
        Me.tabReferences.Size = New System.Drawing.Size(675, 303)
        Me.tabReferences.TabIndex = 0
        '
        'tabClient
        '
        Me.tabClient.Controls.Add(Me.grpFormat1)
        Me.tabClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabClient.Location = New System.Drawing.Point(4, 22)
        Me.tabClient.Name = "tabClient"
        Me.tabClient.Padding = New System.Windows.Forms.Padding(3)
        Me.tabClient.Size = New System.Drawing.Size(667, 277)
        Me.tabClient.TabIndex = 1
        Me.tabClient.Text = "Client"
        Me.tabClient.UseVisualStyleBackColor = True
        '
        'grpFormat1
        '
        Me.grpFormat1.Controls.Add(Me.txtNoOfNumbers)
        Me.grpFormat1.Controls.Add(Me.Label9)
        Me.grpFormat1.Controls.Add(Me.Label21)
        Me.grpFormat1.Controls.Add(Me.txtNoOfLetters)
        Me.grpFormat1.Location = New System.Drawing.Point(8, 6)
        Me.grpFormat1.Name = "grpFormat1"
        Me.grpFormat1.Size = New System.Drawing.Size(225, 55)
        Me.grpFormat1.TabIndex = 20
        Me.grpFormat1.TabStop = False
        Me.grpFormat1.Text = "Format "
        '
        'txtNoOfNumbers
        '
        Me.txtNoOfNumbers.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetUpBindingSource, "ClientRefNoOfNumbers", True))
        Me.txtNoOfNumbers.Location = New System.Drawing.Point(112, 16)
        Me.txtNoOfNumbers.Name = "txtNoOfNumbers"
        Me.txtNoOfNumbers.Size = New System.Drawing.Size(32, 20)
        Me.txtNoOfNumbers.TabIndex = 21
        '
        'SetUpBindingSource
        '
        Me.SetUpBindingSource.DataMember = "Setup"
        Me.SetUpBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(44, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 14)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Letters and"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(150, 19)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 14)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "Numbers"
        '
        'txtNoOfLetters
        '
        Me.txtNoOfLetters.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetUpBindingSource, "ClientRefNoOfLetters", True))
        Me.txtNoOfLetters.Location = New System.Drawing.Point(6, 16)
        Me.txtNoOfLetters.Name = "txtNoOfLetters"
        Me.txtNoOfLetters.Size = New System.Drawing.Size(32, 20)
        Me.txtNoOfLetters.TabIndex = 17
        '
        'tabProject
        '
        Me.tabProject.Controls.Add(Me.grpProjectFormat)
        Me.tabProject.Controls.Add(Me.lblProjectSample)
        Me.tabProject.Controls.Add(Me.grpProjectResetMode)
        Me.tabProject.Controls.Add(Me.txtProjectExample)
        Me.tabProject.Controls.Add(Me.grpProjectKey)
        Me.tabProject.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabProject.Location = New System.Drawing.Point(4, 22)
        Me.tabProject.Name = "tabProject"
        Me.tabProject.Size = New System.Drawing.Size(667, 277)
        Me.tabProject.TabIndex = 3
        Me.tabProject.Text = "Project"
        Me.tabProject.UseVisualStyleBackColor = True
        '
        'grpProjectFormat
        '
        Me.grpProjectFormat.Controls.Add(Me.txtProjectFormat)
        Me.grpProjectFormat.Location = New System.Drawing.Point(117, 3)
        Me.grpProjectFormat.Name = "grpProjectFormat"
        Me.grpProjectFormat.Size = New System.Drawing.Size(306, 46)
        Me.grpProjectFormat.TabIndex = 12
        Me.grpProjectFormat.TabStop = False
        Me.grpProjectFormat.Text = "Format"
        '
        'txtProjectFormat
        '
        Me.txtProjectFormat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtProjectFormat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetUpBindingSource, "ProjectRef", True))
        Me.txtProjectFormat.Location = New System.Drawing.Point(18, 19)
        Me.txtProjectFormat.Name = "txtProjectFormat"
        Me.txtProjectFormat.Size = New System.Drawing.Size(282, 20)
        Me.txtProjectFormat.TabIndex = 9
        '
        'lblProjectSample
        '
        Me.lblProjectSample.AutoSize = True
        Me.lblProjectSample.Location = New System.Drawing.Point(114, 155)
        Me.lblProjectSample.Name = "lblProjectSample"
        Me.lblProjectSample.Size = New System.Drawing.Size(53, 14)
        Me.lblProjectSample.TabIndex = 11
        Me.lblProjectSample.Text = "Example :"
        '
        'grpProjectResetMode
        '
        Me.grpProjectResetMode.Controls.Add(Me.rdoProjNeverRes)
        Me.grpProjectResetMode.Controls.Add(Me.rdoProjMonth)
        Me.grpProjectResetMode.Controls.Add(Me.rdoProjYear)
        Me.grpProjectResetMode.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.SetUpBindingSource, "ProjResetEvery", True))
        Me.grpProjectResetMode.Location = New System.Drawing.Point(8, 54)
        Me.grpProjectResetMode.Name = "grpProjectResetMode"
        Me.grpProjectResetMode.Size = New System.Drawing.Size(103, 93)
        Me.grpProjectResetMode.TabIndex = 8
        Me.grpProjectResetMode.TabStop = False
        Me.grpProjectResetMode.Text = "Reset to 1 every"
        '
        'rdoProjNeverRes
        '
        Me.rdoProjNeverRes.AutoSize = True
        Me.rdoProjNeverRes.Location = New System.Drawing.Point(7, 68)
        Me.rdoProjNeverRes.Name = "rdoProjNeverRes"
        Me.rdoProjNeverRes.Size = New System.Drawing.Size(85, 18)
        Me.rdoProjNeverRes.TabIndex = 3
        Me.rdoProjNeverRes.Tag = ""
        Me.rdoProjNeverRes.Text = "Never Reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rdoProjNeverRes.UseVisualStyleBackColor = True
        '
        'rdoProjMonth
        '
        Me.rdoProjMonth.AutoSize = True
        Me.rdoProjMonth.Location = New System.Drawing.Point(7, 44)
        Me.rdoProjMonth.Name = "rdoProjMonth"
        Me.rdoProjMonth.Size = New System.Drawing.Size(54, 18)
        Me.rdoProjMonth.TabIndex = 1
        Me.rdoProjMonth.Tag = ""
        Me.rdoProjMonth.Text = "Month" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rdoProjMonth.UseVisualStyleBackColor = True
        '
        'rdoProjYear
        '
        Me.rdoProjYear.AutoSize = True
        Me.rdoProjYear.Checked = True
        Me.rdoProjYear.Location = New System.Drawing.Point(7, 20)
        Me.rdoProjYear.Name = "rdoProjYear"
        Me.rdoProjYear.Size = New System.Drawing.Size(49, 18)
        Me.rdoProjYear.TabIndex = 0
        Me.rdoProjYear.TabStop = True
        Me.rdoProjYear.Tag = ""
        Me.rdoProjYear.Text = "Year" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rdoProjYear.UseVisualStyleBackColor = True
        '
        'txtProjectExample
        '
        Me.txtProjectExample.Enabled = False
        Me.txtProjectExample.Location = New System.Drawing.Point(180, 152)
        Me.txtProjectExample.Name = "txtProjectExample"
        Me.txtProjectExample.Size = New System.Drawing.Size(237, 20)
        Me.txtProjectExample.TabIndex = 7
        Me.txtProjectExample.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpProjectKey
        '
        Me.grpProjectKey.Controls.Add(Me.Label8)
        Me.grpProjectKey.Location = New System.Drawing.Point(117, 54)
        Me.grpProjectKey.Name = "grpProjectKey"
        Me.grpProjectKey.Size = New System.Drawing.Size(306, 92)
        Me.grpProjectKey.TabIndex = 6
        Me.grpProjectKey.TabStop = False
        Me.grpProjectKey.Text = "Key"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(256, 56)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "CCC = Client Reference." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "00  = Numeric (same sequen" & _
            "ce across all projects)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "##   =  Numeric" & _
            " (per client)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "' ' = To include text that is not part" & _
            " of the format."
        '
        'tabBatch
        '
        Me.tabBatch.Controls.Add(Me.grpBathcFormat)
        Me.tabBatch.Controls.Add(Me.grpBatchKey)
        Me.tabBatch.Controls.Add(Me.lblBatchSample)
        Me.tabBatch.Controls.Add(Me.txtBatchExample)
        Me.tabBatch.Controls.Add(Me.grpBatchResetMode)
        Me.tabBatch.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabBatch.Location = New System.Drawing.Point(4, 22)
        Me.tabBatch.Name = "tabBatch"
        Me.tabBatch.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBatch.Size = New System.Drawing.Size(667, 277)
        Me.tabBatch.TabIndex = 0
        Me.tabBatch.Text = "Batch"
        Me.tabBatch.UseVisualStyleBackColor = True
        '
        'grpBathcFormat
        '
        Me.grpBathcFormat.Controls.Add(Me.txtBatchFormat)
        Me.grpBathcFormat.Location = New System.Drawing.Point(118, 0)
        Me.grpBathcFormat.Name = "grpBathcFormat"
        Me.grpBathcFormat.Size = New System.Drawing.Size(306, 41)
        Me.grpBathcFormat.TabIndex = 6
        Me.grpBathcFormat.TabStop = False
        Me.grpBathcFormat.Text = "Format"
        '
        'txtBatchFormat
        '
        Me.txtBatchFormat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBatchFormat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetUpBindingSource, "BatchRef", True))
        Me.txtBatchFormat.Location = New System.Drawing.Point(20, 14)
        Me.txtBatchFormat.Name = "txtBatchFormat"
        Me.txtBatchFormat.Size = New System.Drawing.Size(280, 20)
        Me.txtBatchFormat.TabIndex = 0
        '
        'grpBatchKey
        '
        Me.grpBatchKey.Controls.Add(Me.Label1)
        Me.grpBatchKey.Location = New System.Drawing.Point(118, 40)
        Me.grpBatchKey.Name = "grpBatchKey"
        Me.grpBatchKey.Size = New System.Drawing.Size(306, 119)
        Me.grpBatchKey.TabIndex = 5
        Me.grpBatchKey.TabStop = False
        Me.grpBatchKey.Text = "Key"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 98)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'lblBatchSample
        '
        Me.lblBatchSample.AutoSize = True
        Me.lblBatchSample.Location = New System.Drawing.Point(115, 163)
        Me.lblBatchSample.Name = "lblBatchSample"
        Me.lblBatchSample.Size = New System.Drawing.Size(53, 14)
        Me.lblBatchSample.TabIndex = 3
        Me.lblBatchSample.Text = "Example :"
        '
        'txtBatchExample
        '
        Me.txtBatchExample.Enabled = False
        Me.txtBatchExample.Location = New System.Drawing.Point(182, 160)
        Me.txtBatchExample.Name = "txtBatchExample"
        Me.txtBatchExample.Size = New System.Drawing.Size(243, 20)
        Me.txtBatchExample.TabIndex = 2
        Me.txtBatchExample.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpBatchResetMode
        '
        Me.grpBatchResetMode.Controls.Add(Me.rdoBatNever)
        Me.grpBatchResetMode.Controls.Add(Me.rdoBatMonth)
        Me.grpBatchResetMode.Controls.Add(Me.rdoBatYear)
        Me.grpBatchResetMode.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.SetUpBindingSource, "BatResetEvery", True))
        Me.grpBatchResetMode.Location = New System.Drawing.Point(8, 40)
        Me.grpBatchResetMode.Name = "grpBatchResetMode"
        Me.grpBatchResetMode.Size = New System.Drawing.Size(103, 119)
        Me.grpBatchResetMode.TabIndex = 1
        Me.grpBatchResetMode.TabStop = False
        Me.grpBatchResetMode.Text = "Reset to 1 every"
        '
        'rdoBatNever
        '
        Me.rdoBatNever.AutoSize = True
        Me.rdoBatNever.Location = New System.Drawing.Point(7, 68)
        Me.rdoBatNever.Name = "rdoBatNever"
        Me.rdoBatNever.Size = New System.Drawing.Size(85, 18)
        Me.rdoBatNever.TabIndex = 3
        Me.rdoBatNever.Text = "Never Reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rdoBatNever.UseVisualStyleBackColor = True
        '
        'rdoBatMonth
        '
        Me.rdoBatMonth.AutoSize = True
        Me.rdoBatMonth.Location = New System.Drawing.Point(7, 44)
        Me.rdoBatMonth.Name = "rdoBatMonth"
        Me.rdoBatMonth.Size = New System.Drawing.Size(54, 18)
        Me.rdoBatMonth.TabIndex = 1
        Me.rdoBatMonth.Text = "Month" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rdoBatMonth.UseVisualStyleBackColor = True
        '
        'rdoBatYear
        '
        Me.rdoBatYear.AutoSize = True
        Me.rdoBatYear.Checked = True
        Me.rdoBatYear.Location = New System.Drawing.Point(7, 20)
        Me.rdoBatYear.Name = "rdoBatYear"
        Me.rdoBatYear.Size = New System.Drawing.Size(49, 18)
        Me.rdoBatYear.TabIndex = 0
        Me.rdoBatYear.TabStop = True
        Me.rdoBatYear.Text = "Year" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rdoBatYear.UseVisualStyleBackColor = True
        '
        'tabCube
        '
        Me.tabCube.Controls.Add(Me.GroupBox1)
        Me.tabCube.Controls.Add(Me.Label15)
        Me.tabCube.Controls.Add(Me.txtCubeExample)
        Me.tabCube.Controls.Add(Me.GroupBox11)
        Me.tabCube.Controls.Add(Me.grpCubeResetMode)
        Me.tabCube.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabCube.Location = New System.Drawing.Point(4, 22)
        Me.tabCube.Name = "tabCube"
        Me.tabCube.Size = New System.Drawing.Size(667, 277)
        Me.tabCube.TabIndex = 2
        Me.tabCube.Text = "Cube"
        Me.tabCube.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtCubeFormat)
        Me.GroupBox1.Location = New System.Drawing.Point(118, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(306, 41)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Format"
        '
        'txtCubeFormat
        '
        Me.txtCubeFormat.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCubeFormat.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetUpBindingSource, "CubeRef", True))
        Me.txtCubeFormat.Location = New System.Drawing.Point(20, 14)
        Me.txtCubeFormat.Name = "txtCubeFormat"
        Me.txtCubeFormat.Size = New System.Drawing.Size(280, 20)
        Me.txtCubeFormat.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(115, 153)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 14)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Example :"
        '
        'txtCubeExample
        '
        Me.txtCubeExample.Enabled = False
        Me.txtCubeExample.Location = New System.Drawing.Point(180, 150)
        Me.txtCubeExample.Name = "txtCubeExample"
        Me.txtCubeExample.Size = New System.Drawing.Size(243, 20)
        Me.txtCubeExample.TabIndex = 9
        Me.txtCubeExample.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label14)
        Me.GroupBox11.Location = New System.Drawing.Point(117, 51)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(306, 91)
        Me.GroupBox11.TabIndex = 8
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Key"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(256, 70)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = resources.GetString("Label14.Text")
        '
        'grpCubeResetMode
        '
        Me.grpCubeResetMode.Controls.Add(Me.rdoCubeNever)
        Me.grpCubeResetMode.Controls.Add(Me.rdoCubeMonth)
        Me.grpCubeResetMode.Controls.Add(Me.rdoCubeYear)
        Me.grpCubeResetMode.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.SetUpBindingSource, "CubeResetEvery", True))
        Me.grpCubeResetMode.Location = New System.Drawing.Point(8, 51)
        Me.grpCubeResetMode.Name = "grpCubeResetMode"
        Me.grpCubeResetMode.Size = New System.Drawing.Size(103, 91)
        Me.grpCubeResetMode.TabIndex = 7
        Me.grpCubeResetMode.TabStop = False
        Me.grpCubeResetMode.Text = "Reset to 1 every"
        '
        'rdoCubeNever
        '
        Me.rdoCubeNever.AutoSize = True
        Me.rdoCubeNever.Location = New System.Drawing.Point(7, 68)
        Me.rdoCubeNever.Name = "rdoCubeNever"
        Me.rdoCubeNever.Size = New System.Drawing.Size(85, 18)
        Me.rdoCubeNever.TabIndex = 3
        Me.rdoCubeNever.Tag = "3"
        Me.rdoCubeNever.Text = "Never Reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rdoCubeNever.UseVisualStyleBackColor = True
        '
        'rdoCubeMonth
        '
        Me.rdoCubeMonth.AutoSize = True
        Me.rdoCubeMonth.Location = New System.Drawing.Point(7, 44)
        Me.rdoCubeMonth.Name = "rdoCubeMonth"
        Me.rdoCubeMonth.Size = New System.Drawing.Size(54, 18)
        Me.rdoCubeMonth.TabIndex = 1
        Me.rdoCubeMonth.Tag = "2"
        Me.rdoCubeMonth.Text = "Month" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rdoCubeMonth.UseVisualStyleBackColor = True
        '
        'rdoCubeYear
        '
        Me.rdoCubeYear.AutoSize = True
        Me.rdoCubeYear.Checked = True
        Me.rdoCubeYear.Location = New System.Drawing.Point(7, 20)
        Me.rdoCubeYear.Name = "rdoCubeYear"
        Me.rdoCubeYear.Size = New System.Drawing.Size(49, 18)
        Me.rdoCubeYear.TabIndex = 0
        Me.rdoCubeYear.TabStop = True
        Me.rdoCubeYear.Tag = "1"
        Me.rdoCubeYear.Text = "Year" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.rdoCubeYear.UseVisualStyleBackColor = True
        '
        'tabCostCentres
        '
        Me.tabCostCentres.AutoScroll = True
        Me.tabCostCentres.Controls.Add(Me.dgvCostCentres)
        Me.tabCostCentres.Controls.Add(Me.GroupBox8)
        Me.tabCostCentres.Controls.Add(Me.Label11)
        Me.tabCostCentres.Controls.Add(Me.txtCentreExample)
        Me.tabCostCentres.Location = New System.Drawing.Point(4, 22)
        Me.tabCostCentres.Name = "tabCostCentres"
        Me.tabCostCentres.Size = New System.Drawing.Size(667, 277)
        Me.tabCostCentres.TabIndex = 5
        Me.tabCostCentres.Text = "Cost Centres"
        Me.tabCostCentres.UseVisualStyleBackColor = True
        '
        'dgvCostCentres
        '
        Me.dgvCostCentres.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvCostCentres.AutoGenerateColumns = False
        Me.dgvCostCentres.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.dgcResetWhen1})
        Me.dgvCostCentres.DataSource = Me.RefNumbersBindingSource
        Me.dgvCostCentres.Location = New System.Drawing.Point(8, 8)
        Me.dgvCostCentres.Name = "dgvCostCentres"
        Me.dgvCostCentres.RowHeadersWidth = 25
        Me.dgvCostCentres.RowTemplate.Height = 18
        Me.dgvCostCentres.Size = New System.Drawing.Size(656, 141)
        Me.dgvCostCentres.TabIndex = 10
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RefID"
        Me.DataGridViewTextBoxColumn1.HeaderText = "RefID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 10
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RefName"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "RefFormat"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Format"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 300
        '
        'dgcResetWhen1
        '
        Me.dgcResetWhen1.DataPropertyName = "ResetAt"
        Me.dgcResetWhen1.HeaderText = "Reset"
        Me.dgcResetWhen1.Items.AddRange(New Object() {"Annually", "Monthly", "Never"})
        Me.dgcResetWhen1.Name = "dgcResetWhen1"
        Me.dgcResetWhen1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgcResetWhen1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'RefNumbersBindingSource
        '
        Me.RefNumbersBindingSource.DataMember = "RefNumbers"
        Me.RefNumbersBindingSource.DataSource = Me.LabbieDataSet2
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 151)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(306, 119)
        Me.GroupBox8.TabIndex = 10
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Format Key"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(247, 91)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = resources.GetString("Label10.Text")
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(320, 164)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Example :"
        '
        'txtCentreExample
        '
        Me.txtCentreExample.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCentreExample.Enabled = False
        Me.txtCentreExample.Location = New System.Drawing.Point(376, 159)
        Me.txtCentreExample.Name = "txtCentreExample"
        Me.txtCentreExample.Size = New System.Drawing.Size(280, 20)
        Me.txtCentreExample.TabIndex = 8
        Me.txtCentreExample.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tabSamples
        '
        Me.tabSamples.Controls.Add(Me.dgvSamples)
        Me.tabSamples.Controls.Add(Me.Label18)
        Me.tabSamples.Controls.Add(Me.txtSampleExample)
        Me.tabSamples.Controls.Add(Me.GroupBox13)
        Me.tabSamples.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabSamples.Location = New System.Drawing.Point(4, 22)
        Me.tabSamples.Name = "tabSamples"
        Me.tabSamples.Size = New System.Drawing.Size(667, 277)
        Me.tabSamples.TabIndex = 4
        Me.tabSamples.Text = "Samples"
        Me.tabSamples.UseVisualStyleBackColor = True
        '
        'dgvSamples
        '
        Me.dgvSamples.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvSamples.AutoGenerateColumns = False
        Me.dgvSamples.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgvSamples.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.dgcResetWhen2, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewCheckBoxColumn13, Me.DataGridViewCheckBoxColumn14, Me.DataGridViewCheckBoxColumn15, Me.DataGridViewCheckBoxColumn16, Me.dgcInCentre})
        Me.dgvSamples.DataSource = Me.RefNumbersBindingSource
        Me.dgvSamples.Location = New System.Drawing.Point(0, 4)
        Me.dgvSamples.Name = "dgvSamples"
        Me.dgvSamples.RowHeadersWidth = 25
        Me.dgvSamples.RowTemplate.Height = 18
        Me.dgvSamples.Size = New System.Drawing.Size(664, 172)
        Me.dgvSamples.TabIndex = 13
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "RefID"
        Me.DataGridViewTextBoxColumn6.Frozen = True
        Me.DataGridViewTextBoxColumn6.HeaderText = "RefID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        Me.DataGridViewTextBoxColumn6.Width = 10
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "RefName"
        Me.DataGridViewTextBoxColumn7.FillWeight = 125.5887!
        Me.DataGridViewTextBoxColumn7.Frozen = True
        Me.DataGridViewTextBoxColumn7.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "RefFormat"
        Me.DataGridViewTextBoxColumn8.FillWeight = 250.8676!
        Me.DataGridViewTextBoxColumn8.HeaderText = "Format"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 200
        '
        'dgcResetWhen2
        '
        Me.dgcResetWhen2.DataPropertyName = "ResetAt"
        Me.dgcResetWhen2.FillWeight = 105.6119!
        Me.dgcResetWhen2.HeaderText = "Reset"
        Me.dgcResetWhen2.Items.AddRange(New Object() {"Annually", "Monthly", "Never"})
        Me.dgcResetWhen2.Name = "dgcResetWhen2"
        Me.dgcResetWhen2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgcResetWhen2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dgcResetWhen2.Width = 84
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "Cube?"
        Me.DataGridViewCheckBoxColumn9.FillWeight = 32.57791!
        Me.DataGridViewCheckBoxColumn9.HeaderText = "Cube?"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        Me.DataGridViewCheckBoxColumn9.Visible = False
        Me.DataGridViewCheckBoxColumn9.Width = 26
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "Soil?"
        Me.DataGridViewCheckBoxColumn10.FillWeight = 36.91186!
        Me.DataGridViewCheckBoxColumn10.HeaderText = "Soil?"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        Me.DataGridViewCheckBoxColumn10.Width = 29
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "Aggr?"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "Aggr?"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        Me.DataGridViewCheckBoxColumn11.Visible = False
        Me.DataGridViewCheckBoxColumn11.Width = 30
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "Asph?"
        Me.DataGridViewCheckBoxColumn12.FillWeight = 41.04168!
        Me.DataGridViewCheckBoxColumn12.HeaderText = "Asph?"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        Me.DataGridViewCheckBoxColumn12.Width = 33
        '
        'DataGridViewCheckBoxColumn13
        '
        Me.DataGridViewCheckBoxColumn13.DataPropertyName = "Bitu?"
        Me.DataGridViewCheckBoxColumn13.HeaderText = "Bitu?"
        Me.DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        Me.DataGridViewCheckBoxColumn13.Visible = False
        Me.DataGridViewCheckBoxColumn13.Width = 30
        '
        'DataGridViewCheckBoxColumn14
        '
        Me.DataGridViewCheckBoxColumn14.DataPropertyName = "Rubb?"
        Me.DataGridViewCheckBoxColumn14.HeaderText = "Rubb?"
        Me.DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        Me.DataGridViewCheckBoxColumn14.Visible = False
        Me.DataGridViewCheckBoxColumn14.Width = 30
        '
        'DataGridViewCheckBoxColumn15
        '
        Me.DataGridViewCheckBoxColumn15.DataPropertyName = "Core?"
        Me.DataGridViewCheckBoxColumn15.HeaderText = "Core?"
        Me.DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        Me.DataGridViewCheckBoxColumn15.Visible = False
        Me.DataGridViewCheckBoxColumn15.Width = 30
        '
        'DataGridViewCheckBoxColumn16
        '
        Me.DataGridViewCheckBoxColumn16.DataPropertyName = "Othr?"
        Me.DataGridViewCheckBoxColumn16.FillWeight = 44.97702!
        Me.DataGridViewCheckBoxColumn16.HeaderText = "Othr?"
        Me.DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        Me.DataGridViewCheckBoxColumn16.Width = 36
        '
        'dgcInCentre
        '
        Me.dgcInCentre.DataPropertyName = "InCentre"
        Me.dgcInCentre.DataSource = Me.RefNumbersBindingSource
        Me.dgcInCentre.DisplayMember = "RefName"
        Me.dgcInCentre.FillWeight = 162.4234!
        Me.dgcInCentre.HeaderText = "Cost Centre"
        Me.dgcInCentre.Name = "dgcInCentre"
        Me.dgcInCentre.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgcInCentre.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.dgcInCentre.ValueMember = "RefID"
        Me.dgcInCentre.Width = 129
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(318, 191)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 14)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Example :"
        '
        'txtSampleExample
        '
        Me.txtSampleExample.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSampleExample.Enabled = False
        Me.txtSampleExample.Location = New System.Drawing.Point(376, 188)
        Me.txtSampleExample.Name = "txtSampleExample"
        Me.txtSampleExample.Size = New System.Drawing.Size(280, 20)
        Me.txtSampleExample.TabIndex = 11
        Me.txtSampleExample.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.Label17)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(8, 180)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(306, 91)
        Me.GroupBox13.TabIndex = 9
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Format Key"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(5, 12)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(262, 78)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = resources.GetString("Label17.Text")
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(589, 312)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(508, 312)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdHelp
        '
        Me.cmdHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdHelp.Location = New System.Drawing.Point(427, 312)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(75, 23)
        Me.cmdHelp.TabIndex = 3
        Me.cmdHelp.Text = "Help"
        Me.cmdHelp.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(117, 32)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(306, 108)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Key"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(296, 78)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Format:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(114, 149)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 14)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Sample :"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(180, 146)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(243, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "9223/GUI002-01/27/07"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton3)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(103, 108)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reset to 1 every"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(7, 68)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton1.TabIndex = 3
        Me.RadioButton1.Text = "Never Reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(7, 44)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Month" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(7, 20)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Year" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(117, 6)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(306, 20)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.Text = "9223/PPP/##/YY"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Location = New System.Drawing.Point(117, 32)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(306, 108)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Key"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(296, 78)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = resources.GetString("Label5.Text")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 14)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Format:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(114, 149)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 14)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Sample :"
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(180, 146)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(243, 20)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.Text = "9223/GUI002-01/27/07"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton4)
        Me.GroupBox5.Controls.Add(Me.RadioButton5)
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(103, 108)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Reset to 1 every"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(7, 68)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.Text = "Never Reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(7, 44)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.Text = "Month" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Location = New System.Drawing.Point(7, 20)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Year" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(117, 6)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(306, 20)
        Me.TextBox4.TabIndex = 0
        Me.TextBox4.Text = "9223/PPP/##/YY"
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPrevious.Enabled = False
        Me.cmdPrevious.Location = New System.Drawing.Point(4, 312)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(75, 23)
        Me.cmdPrevious.TabIndex = 4
        Me.cmdPrevious.Text = "<<Back"
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdNext.Location = New System.Drawing.Point(81, 312)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(75, 23)
        Me.cmdNext.TabIndex = 5
        Me.cmdNext.Text = "Next>>"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox5)
        Me.GroupBox9.Location = New System.Drawing.Point(117, 7)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(306, 41)
        Me.GroupBox9.TabIndex = 13
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Format"
        '
        'TextBox5
        '
        Me.TextBox5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SetUpBindingSource, "SampleRef", True))
        Me.TextBox5.Location = New System.Drawing.Point(20, 14)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(280, 20)
        Me.TextBox5.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(114, 154)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 14)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Sample :"
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(180, 151)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(243, 20)
        Me.TextBox6.TabIndex = 11
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label13)
        Me.GroupBox10.Location = New System.Drawing.Point(117, 54)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(306, 91)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Key"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(247, 65)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "00  = Numeric (same sequence across all projects)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "##   =  Numeric" & _
            " (per client)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "YY, YYYY  = A 2 or 4 digit year." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & _
            "M = Month number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "' ' = To include text that is not" & _
            " part of the format."
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RadioButton7)
        Me.GroupBox12.Controls.Add(Me.RadioButton8)
        Me.GroupBox12.Controls.Add(Me.RadioButton9)
        Me.GroupBox12.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.SetUpBindingSource, "SampleResetEvery", True))
        Me.GroupBox12.Location = New System.Drawing.Point(8, 54)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(103, 91)
        Me.GroupBox12.TabIndex = 8
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Reset to 1 every"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(7, 68)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton7.TabIndex = 3
        Me.RadioButton7.Text = "Never Reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(7, 44)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton8.TabIndex = 1
        Me.RadioButton8.Text = "Month" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Checked = True
        Me.RadioButton9.Location = New System.Drawing.Point(7, 20)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton9.TabIndex = 0
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "Year" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'SetupTableAdapter
        '
        Me.SetupTableAdapter.ClearBeforeFill = True
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'RefNumbersTableAdapter
        '
        Me.RefNumbersTableAdapter.ClearBeforeFill = True
        '
        'cmdSave
        '
        Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.Location = New System.Drawing.Point(172, 312)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(75, 23)
        Me.cmdSave.TabIndex = 6
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'frmReferences
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 338)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdHelp)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.tabReferences)
        Me.KeyPreview = True
        Me.Name = "frmReferences"
        Me.Text = "Reference Numbers Setup"
        Me.tabReferences.ResumeLayout(False)
        Me.tabClient.ResumeLayout(False)
        Me.grpFormat1.ResumeLayout(False)
        Me.grpFormat1.PerformLayout()
        CType(Me.SetUpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabProject.ResumeLayout(False)
        Me.tabProject.PerformLayout()
        Me.grpProjectFormat.ResumeLayout(False)
        Me.grpProjectFormat.PerformLayout()
        Me.grpProjectResetMode.ResumeLayout(False)
        Me.grpProjectResetMode.PerformLayout()
        Me.grpProjectKey.ResumeLayout(False)
        Me.grpProjectKey.PerformLayout()
        Me.tabBatch.ResumeLayout(False)
        Me.tabBatch.PerformLayout()
        Me.grpBathcFormat.ResumeLayout(False)
        Me.grpBathcFormat.PerformLayout()
        Me.grpBatchKey.ResumeLayout(False)
        Me.grpBatchKey.PerformLayout()
        Me.grpBatchResetMode.ResumeLayout(False)
        Me.grpBatchResetMode.PerformLayout()
        Me.tabCube.ResumeLayout(False)
        Me.tabCube.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.grpCubeResetMode.ResumeLayout(False)
        Me.grpCubeResetMode.PerformLayout()
        Me.tabCostCentres.ResumeLayout(False)
        Me.tabCostCentres.PerformLayout()
        CType(Me.dgvCostCentres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefNumbersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.tabSamples.ResumeLayout(False)
        Me.tabSamples.PerformLayout()
        CType(Me.dgvSamples, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabReferences As System.Windows.Forms.TabControl
    Friend WithEvents tabBatch As System.Windows.Forms.TabPage
    Friend WithEvents tabClient As System.Windows.Forms.TabPage
    Friend WithEvents tabCube As System.Windows.Forms.TabPage
    Friend WithEvents tabSamples As System.Windows.Forms.TabPage
    Friend WithEvents grpBatchResetMode As System.Windows.Forms.GroupBox
    Friend WithEvents rdoBatYear As System.Windows.Forms.RadioButton
    Friend WithEvents txtBatchFormat As System.Windows.Forms.TextBox
    Friend WithEvents rdoBatNever As System.Windows.Forms.RadioButton
    Friend WithEvents rdoBatMonth As System.Windows.Forms.RadioButton
    Friend WithEvents lblBatchSample As System.Windows.Forms.Label
    Friend WithEvents txtBatchExample As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents grpBatchKey As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents tabProject As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents txtProjectFormat As System.Windows.Forms.TextBox
    Friend WithEvents grpProjectResetMode As System.Windows.Forms.GroupBox
    Friend WithEvents rdoProjNeverRes As System.Windows.Forms.RadioButton
    Friend WithEvents rdoProjMonth As System.Windows.Forms.RadioButton
    Friend WithEvents rdoProjYear As System.Windows.Forms.RadioButton
    Friend WithEvents txtProjectExample As System.Windows.Forms.TextBox
    Friend WithEvents grpProjectKey As System.Windows.Forms.GroupBox
    Friend WithEvents lblProjectSample As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtCubeExample As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents grpCubeResetMode As System.Windows.Forms.GroupBox
    Friend WithEvents rdoCubeNever As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCubeMonth As System.Windows.Forms.RadioButton
    Friend WithEvents rdoCubeYear As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtSampleExample As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtNoOfLetters As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents grpFormat1 As System.Windows.Forms.GroupBox
    Friend WithEvents grpProjectFormat As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtNoOfNumbers As System.Windows.Forms.TextBox
    Friend WithEvents SetupTableAdapter As Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
    Friend WithEvents SetUpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grpBathcFormat As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCubeFormat As System.Windows.Forms.TextBox
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents cmdPrevious As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents tabCostCentres As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtCentreExample As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RefNumbersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RefNumbersTableAdapter As Labbie.LabbieDataSet2TableAdapters.RefNumbersTableAdapter
    Friend WithEvents dgvCostCentres As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSamples As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcResetWhen1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgcResetWhen2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn13 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn14 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn15 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn16 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents dgcInCentre As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents cmdSave As System.Windows.Forms.Button
End Class
