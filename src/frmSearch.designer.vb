<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearch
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
        Dim lblProject As System.Windows.Forms.Label
        Dim lblClient As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearch))
        Me.LabbieDataSet2 = New LabbieDataSet2
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
        Me.ProjectsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProjectsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ProjectsTableAdapter
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdPrevious = New System.Windows.Forms.Button
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.cmdReset = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.txtBatchID = New System.Windows.Forms.TextBox
        Me.chkDatesAll = New System.Windows.Forms.CheckBox
        Me.cboWhichDate = New System.Windows.Forms.ComboBox
        Me.chkDateMissing = New System.Windows.Forms.CheckBox
        Me.txtCubeIXs = New System.Windows.Forms.TextBox
        Me.optNone = New System.Windows.Forms.RadioButton
        Me.optProject = New System.Windows.Forms.RadioButton
        Me.optBatch = New System.Windows.Forms.RadioButton
        Me.chkSampleOnly = New System.Windows.Forms.CheckBox
        Me.cmdPrintedMark = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.lblBatchID = New System.Windows.Forms.Label
        Me.grpResults = New System.Windows.Forms.GroupBox
        Me.chkResultsRejected = New System.Windows.Forms.CheckBox
        Me.chkResultsApproved = New System.Windows.Forms.CheckBox
        Me.chkResultsNotApproved = New System.Windows.Forms.CheckBox
        Me.chkNoResultsYet = New System.Windows.Forms.CheckBox
        Me.grpDateWhich = New System.Windows.Forms.GroupBox
        Me.grpDateRange = New System.Windows.Forms.GroupBox
        Me.dtpDateFrom = New System.Windows.Forms.DateTimePicker
        Me.dtpDateTo = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblFrom = New System.Windows.Forms.Label
        Me.cboClient = New System.Windows.Forms.ComboBox
        Me.cboProject = New System.Windows.Forms.ComboBox
        Me.lblCubeIXs = New System.Windows.Forms.Label
        Me.grpOutput = New System.Windows.Forms.GroupBox
        Me.chkCreateEmails = New System.Windows.Forms.CheckBox
        Me.chkFaxResults = New System.Windows.Forms.CheckBox
        Me.chkResultsCollection = New System.Windows.Forms.CheckBox
        Me.chkPrintFileCopy = New System.Windows.Forms.CheckBox
        Me.chkPrintPosting = New System.Windows.Forms.CheckBox
        Me.grpBatch = New System.Windows.Forms.GroupBox
        lblProject = New System.Windows.Forms.Label
        lblClient = New System.Windows.Forms.Label
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProjectsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpResults.SuspendLayout()
        Me.grpDateWhich.SuspendLayout()
        Me.grpDateRange.SuspendLayout()
        Me.grpOutput.SuspendLayout()
        Me.grpBatch.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblProject
        '
        lblProject.AutoSize = True
        lblProject.Location = New System.Drawing.Point(5, 109)
        lblProject.Name = "lblProject"
        lblProject.Size = New System.Drawing.Size(43, 13)
        lblProject.TabIndex = 24
        lblProject.Text = "Project:"
        '
        'lblClient
        '
        lblClient.AutoSize = True
        lblClient.Location = New System.Drawing.Point(5, 82)
        lblClient.Name = "lblClient"
        lblClient.Size = New System.Drawing.Size(36, 13)
        lblClient.TabIndex = 22
        lblClient.Text = "Client:"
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
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'ProjectsBindingSource
        '
        Me.ProjectsBindingSource.DataMember = "Projects"
        Me.ProjectsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'ProjectsTableAdapter
        '
        Me.ProjectsTableAdapter.ClearBeforeFill = True
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Location = New System.Drawing.Point(352, 152)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(96, 24)
        Me.cmdPrevious.TabIndex = 33
        Me.cmdPrevious.Text = "Pr&evious Search"
        Me.ToolTip1.SetToolTip(Me.cmdPrevious, "Recall Previous Search ")
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(352, 40)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(96, 24)
        Me.cmdPrint.TabIndex = 29
        Me.cmdPrint.Text = "&Print"
        Me.ToolTip1.SetToolTip(Me.cmdPrint, "Print Search results")
        Me.cmdPrint.UseVisualStyleBackColor = True
        Me.cmdPrint.Visible = False
        '
        'cmdReset
        '
        Me.cmdReset.Location = New System.Drawing.Point(352, 96)
        Me.cmdReset.Name = "cmdReset"
        Me.cmdReset.Size = New System.Drawing.Size(96, 24)
        Me.cmdReset.TabIndex = 31
        Me.cmdReset.Text = "&Reset"
        Me.ToolTip1.SetToolTip(Me.cmdReset, "Clear Search Values")
        Me.cmdReset.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(352, 12)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(96, 24)
        Me.cmdOK.TabIndex = 28
        Me.cmdOK.Text = "&OK"
        Me.ToolTip1.SetToolTip(Me.cmdOK, "Preview Search results")
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'txtBatchID
        '
        Me.txtBatchID.Location = New System.Drawing.Point(76, 131)
        Me.txtBatchID.Name = "txtBatchID"
        Me.txtBatchID.Size = New System.Drawing.Size(264, 20)
        Me.txtBatchID.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.txtBatchID, "BatchIDs (one or more numbers, separated by commas)")
        '
        'chkDatesAll
        '
        Me.chkDatesAll.AutoSize = True
        Me.chkDatesAll.Checked = True
        Me.chkDatesAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDatesAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDatesAll.Location = New System.Drawing.Point(8, 19)
        Me.chkDatesAll.Name = "chkDatesAll"
        Me.chkDatesAll.Size = New System.Drawing.Size(37, 17)
        Me.chkDatesAll.TabIndex = 13
        Me.chkDatesAll.Text = "All"
        Me.ToolTip1.SetToolTip(Me.chkDatesAll, "Tick this box to look for ALL dates")
        Me.chkDatesAll.UseVisualStyleBackColor = True
        '
        'cboWhichDate
        '
        Me.cboWhichDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboWhichDate.Enabled = False
        Me.cboWhichDate.FormattingEnabled = True
        Me.cboWhichDate.Location = New System.Drawing.Point(5, 41)
        Me.cboWhichDate.Name = "cboWhichDate"
        Me.cboWhichDate.Size = New System.Drawing.Size(136, 21)
        Me.cboWhichDate.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.cboWhichDate, "Choose the type of date")
        '
        'chkDateMissing
        '
        Me.chkDateMissing.AutoSize = True
        Me.chkDateMissing.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDateMissing.Location = New System.Drawing.Point(73, 19)
        Me.chkDateMissing.Name = "chkDateMissing"
        Me.chkDateMissing.Size = New System.Drawing.Size(61, 17)
        Me.chkDateMissing.TabIndex = 11
        Me.chkDateMissing.Text = "Missing"
        Me.ToolTip1.SetToolTip(Me.chkDateMissing, "Tick this box to look for dates that have not been filled in")
        Me.chkDateMissing.UseVisualStyleBackColor = True
        '
        'txtCubeIXs
        '
        Me.txtCubeIXs.Location = New System.Drawing.Point(76, 155)
        Me.txtCubeIXs.Name = "txtCubeIXs"
        Me.txtCubeIXs.Size = New System.Drawing.Size(264, 20)
        Me.txtCubeIXs.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.txtCubeIXs, "Our Cube IX, or Client Ref (several separated by commas, or use one with wildcard " & _
                "(%))")
        '
        'optNone
        '
        Me.optNone.AutoSize = True
        Me.optNone.Location = New System.Drawing.Point(8, 42)
        Me.optNone.Name = "optNone"
        Me.optNone.Size = New System.Drawing.Size(80, 17)
        Me.optNone.TabIndex = 2
        Me.optNone.Text = "One Report"
        Me.ToolTip1.SetToolTip(Me.optNone, "All one Report (top navigator does nothing)")
        Me.optNone.UseVisualStyleBackColor = True
        '
        'optProject
        '
        Me.optProject.AutoSize = True
        Me.optProject.Location = New System.Drawing.Point(64, 20)
        Me.optProject.Name = "optProject"
        Me.optProject.Size = New System.Drawing.Size(58, 17)
        Me.optProject.TabIndex = 1
        Me.optProject.Text = "Project"
        Me.ToolTip1.SetToolTip(Me.optProject, "Report by Project (top navigator moves between projects)")
        Me.optProject.UseVisualStyleBackColor = True
        '
        'optBatch
        '
        Me.optBatch.AutoSize = True
        Me.optBatch.Checked = True
        Me.optBatch.Location = New System.Drawing.Point(8, 20)
        Me.optBatch.Name = "optBatch"
        Me.optBatch.Size = New System.Drawing.Size(53, 17)
        Me.optBatch.TabIndex = 0
        Me.optBatch.TabStop = True
        Me.optBatch.Text = "Batch"
        Me.ToolTip1.SetToolTip(Me.optBatch, "Report by Batch (top navigator moves between batches)")
        Me.optBatch.UseVisualStyleBackColor = True
        '
        'chkSampleOnly
        '
        Me.chkSampleOnly.AutoSize = True
        Me.chkSampleOnly.Enabled = False
        Me.chkSampleOnly.Location = New System.Drawing.Point(76, 181)
        Me.chkSampleOnly.Name = "chkSampleOnly"
        Me.chkSampleOnly.Size = New System.Drawing.Size(131, 17)
        Me.chkSampleOnly.TabIndex = 40
        Me.chkSampleOnly.Text = "These Samples ONLY"
        Me.ToolTip1.SetToolTip(Me.chkSampleOnly, "If ticked: Do not select all samples in this job")
        Me.chkSampleOnly.UseVisualStyleBackColor = True
        Me.chkSampleOnly.Visible = False
        '
        'cmdPrintedMark
        '
        Me.cmdPrintedMark.Location = New System.Drawing.Point(352, 124)
        Me.cmdPrintedMark.Name = "cmdPrintedMark"
        Me.cmdPrintedMark.Size = New System.Drawing.Size(96, 24)
        Me.cmdPrintedMark.TabIndex = 32
        Me.cmdPrintedMark.Text = "Mark as printed"
        Me.cmdPrintedMark.UseVisualStyleBackColor = True
        Me.cmdPrintedMark.Visible = False
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(352, 68)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(96, 24)
        Me.cmdCancel.TabIndex = 30
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'lblBatchID
        '
        Me.lblBatchID.AutoSize = True
        Me.lblBatchID.Location = New System.Drawing.Point(6, 135)
        Me.lblBatchID.Name = "lblBatchID"
        Me.lblBatchID.Size = New System.Drawing.Size(57, 13)
        Me.lblBatchID.TabIndex = 36
        Me.lblBatchID.Text = "Batch IDs:"
        '
        'grpResults
        '
        Me.grpResults.Controls.Add(Me.chkResultsRejected)
        Me.grpResults.Controls.Add(Me.chkResultsApproved)
        Me.grpResults.Controls.Add(Me.chkResultsNotApproved)
        Me.grpResults.Controls.Add(Me.chkNoResultsYet)
        Me.grpResults.Location = New System.Drawing.Point(10, 204)
        Me.grpResults.Name = "grpResults"
        Me.grpResults.Size = New System.Drawing.Size(304, 68)
        Me.grpResults.TabIndex = 33
        Me.grpResults.TabStop = False
        Me.grpResults.Text = "Search Results to Show:"
        '
        'chkResultsRejected
        '
        Me.chkResultsRejected.AutoSize = True
        Me.chkResultsRejected.Location = New System.Drawing.Point(152, 42)
        Me.chkResultsRejected.Name = "chkResultsRejected"
        Me.chkResultsRejected.Size = New System.Drawing.Size(102, 17)
        Me.chkResultsRejected.TabIndex = 3
        Me.chkResultsRejected.Text = "Results rejected"
        Me.chkResultsRejected.UseVisualStyleBackColor = True
        '
        'chkResultsApproved
        '
        Me.chkResultsApproved.AutoSize = True
        Me.chkResultsApproved.Location = New System.Drawing.Point(8, 42)
        Me.chkResultsApproved.Name = "chkResultsApproved"
        Me.chkResultsApproved.Size = New System.Drawing.Size(109, 17)
        Me.chkResultsApproved.TabIndex = 2
        Me.chkResultsApproved.Text = "Results approved"
        Me.chkResultsApproved.UseVisualStyleBackColor = True
        '
        'chkResultsNotApproved
        '
        Me.chkResultsNotApproved.AutoSize = True
        Me.chkResultsNotApproved.Location = New System.Drawing.Point(152, 20)
        Me.chkResultsNotApproved.Name = "chkResultsNotApproved"
        Me.chkResultsNotApproved.Size = New System.Drawing.Size(144, 17)
        Me.chkResultsNotApproved.TabIndex = 1
        Me.chkResultsNotApproved.Text = "Results not yet approved"
        Me.chkResultsNotApproved.UseVisualStyleBackColor = True
        '
        'chkNoResultsYet
        '
        Me.chkNoResultsYet.AutoSize = True
        Me.chkNoResultsYet.Location = New System.Drawing.Point(8, 20)
        Me.chkNoResultsYet.Name = "chkNoResultsYet"
        Me.chkNoResultsYet.Size = New System.Drawing.Size(90, 17)
        Me.chkNoResultsYet.TabIndex = 0
        Me.chkNoResultsYet.Text = "No results yet"
        Me.chkNoResultsYet.UseVisualStyleBackColor = True
        '
        'grpDateWhich
        '
        Me.grpDateWhich.Controls.Add(Me.chkDatesAll)
        Me.grpDateWhich.Controls.Add(Me.cboWhichDate)
        Me.grpDateWhich.Controls.Add(Me.chkDateMissing)
        Me.grpDateWhich.Location = New System.Drawing.Point(10, 8)
        Me.grpDateWhich.Name = "grpDateWhich"
        Me.grpDateWhich.Size = New System.Drawing.Size(152, 68)
        Me.grpDateWhich.TabIndex = 20
        Me.grpDateWhich.TabStop = False
        Me.grpDateWhich.Text = "Which Date?"
        '
        'grpDateRange
        '
        Me.grpDateRange.Controls.Add(Me.dtpDateFrom)
        Me.grpDateRange.Controls.Add(Me.dtpDateTo)
        Me.grpDateRange.Controls.Add(Me.Label2)
        Me.grpDateRange.Controls.Add(Me.lblFrom)
        Me.grpDateRange.Enabled = False
        Me.grpDateRange.Location = New System.Drawing.Point(168, 8)
        Me.grpDateRange.Name = "grpDateRange"
        Me.grpDateRange.Size = New System.Drawing.Size(176, 68)
        Me.grpDateRange.TabIndex = 21
        Me.grpDateRange.TabStop = False
        Me.grpDateRange.Text = "Date Range:"
        '
        'dtpDateFrom
        '
        Me.dtpDateFrom.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateFrom.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateFrom.CustomFormat = "dd MMM yyyy"
        Me.dtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateFrom.Location = New System.Drawing.Point(56, 19)
        Me.dtpDateFrom.Name = "dtpDateFrom"
        Me.dtpDateFrom.Size = New System.Drawing.Size(104, 20)
        Me.dtpDateFrom.TabIndex = 9
        '
        'dtpDateTo
        '
        Me.dtpDateTo.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dtpDateTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.dtpDateTo.CustomFormat = "dd MMM yyyy"
        Me.dtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTo.Location = New System.Drawing.Point(56, 45)
        Me.dtpDateTo.Name = "dtpDateTo"
        Me.dtpDateTo.Size = New System.Drawing.Size(104, 20)
        Me.dtpDateTo.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "To:"
        '
        'lblFrom
        '
        Me.lblFrom.AutoSize = True
        Me.lblFrom.Location = New System.Drawing.Point(7, 23)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(33, 13)
        Me.lblFrom.TabIndex = 13
        Me.lblFrom.Text = "From:"
        '
        'cboClient
        '
        Me.cboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClient.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboClient.DataSource = Me.ClientsBindingSource
        Me.cboClient.DisplayMember = "Client"
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(76, 79)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(264, 21)
        Me.cboClient.TabIndex = 23
        Me.cboClient.ValueMember = "ClientIX"
        '
        'cboProject
        '
        Me.cboProject.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboProject.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboProject.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboProject.DataSource = Me.ProjectsBindingSource
        Me.cboProject.DisplayMember = "Project"
        Me.cboProject.FormattingEnabled = True
        Me.cboProject.Location = New System.Drawing.Point(76, 106)
        Me.cboProject.Name = "cboProject"
        Me.cboProject.Size = New System.Drawing.Size(264, 21)
        Me.cboProject.TabIndex = 25
        Me.cboProject.ValueMember = "ProjectNo"
        '
        'lblCubeIXs
        '
        Me.lblCubeIXs.AutoSize = True
        Me.lblCubeIXs.Location = New System.Drawing.Point(6, 159)
        Me.lblCubeIXs.Name = "lblCubeIXs"
        Me.lblCubeIXs.Size = New System.Drawing.Size(60, 13)
        Me.lblCubeIXs.TabIndex = 26
        Me.lblCubeIXs.Text = "Cube Refs:"
        '
        'grpOutput
        '
        Me.grpOutput.Controls.Add(Me.chkCreateEmails)
        Me.grpOutput.Controls.Add(Me.chkFaxResults)
        Me.grpOutput.Controls.Add(Me.chkResultsCollection)
        Me.grpOutput.Controls.Add(Me.chkPrintFileCopy)
        Me.grpOutput.Controls.Add(Me.chkPrintPosting)
        Me.grpOutput.Location = New System.Drawing.Point(10, 276)
        Me.grpOutput.Name = "grpOutput"
        Me.grpOutput.Size = New System.Drawing.Size(440, 68)
        Me.grpOutput.TabIndex = 38
        Me.grpOutput.TabStop = False
        Me.grpOutput.Text = "Options to Output Results Approved but not yet Output:"
        '
        'chkCreateEmails
        '
        Me.chkCreateEmails.AutoSize = True
        Me.chkCreateEmails.Location = New System.Drawing.Point(8, 20)
        Me.chkCreateEmails.Name = "chkCreateEmails"
        Me.chkCreateEmails.Size = New System.Drawing.Size(98, 17)
        Me.chkCreateEmails.TabIndex = 0
        Me.chkCreateEmails.Text = "Create e-mails?"
        Me.chkCreateEmails.UseVisualStyleBackColor = True
        '
        'chkFaxResults
        '
        Me.chkFaxResults.AutoSize = True
        Me.chkFaxResults.Location = New System.Drawing.Point(8, 40)
        Me.chkFaxResults.Name = "chkFaxResults"
        Me.chkFaxResults.Size = New System.Drawing.Size(87, 17)
        Me.chkFaxResults.TabIndex = 1
        Me.chkFaxResults.Text = "Fax Results?"
        Me.chkFaxResults.UseVisualStyleBackColor = True
        '
        'chkResultsCollection
        '
        Me.chkResultsCollection.AutoSize = True
        Me.chkResultsCollection.Location = New System.Drawing.Point(152, 40)
        Me.chkResultsCollection.Name = "chkResultsCollection"
        Me.chkResultsCollection.Size = New System.Drawing.Size(150, 17)
        Me.chkResultsCollection.TabIndex = 3
        Me.chkResultsCollection.Text = "Print results for Collection?"
        Me.chkResultsCollection.UseVisualStyleBackColor = True
        '
        'chkPrintFileCopy
        '
        Me.chkPrintFileCopy.AutoSize = True
        Me.chkPrintFileCopy.Location = New System.Drawing.Point(328, 20)
        Me.chkPrintFileCopy.Name = "chkPrintFileCopy"
        Me.chkPrintFileCopy.Size = New System.Drawing.Size(95, 17)
        Me.chkPrintFileCopy.TabIndex = 4
        Me.chkPrintFileCopy.Text = "Print file copy?"
        Me.chkPrintFileCopy.UseVisualStyleBackColor = True
        '
        'chkPrintPosting
        '
        Me.chkPrintPosting.AutoSize = True
        Me.chkPrintPosting.Location = New System.Drawing.Point(152, 20)
        Me.chkPrintPosting.Name = "chkPrintPosting"
        Me.chkPrintPosting.Size = New System.Drawing.Size(139, 17)
        Me.chkPrintPosting.TabIndex = 2
        Me.chkPrintPosting.Text = "Print results for Posting?"
        Me.chkPrintPosting.UseVisualStyleBackColor = True
        '
        'grpBatch
        '
        Me.grpBatch.Controls.Add(Me.optBatch)
        Me.grpBatch.Controls.Add(Me.optProject)
        Me.grpBatch.Controls.Add(Me.optNone)
        Me.grpBatch.Location = New System.Drawing.Point(322, 204)
        Me.grpBatch.Name = "grpBatch"
        Me.grpBatch.Size = New System.Drawing.Size(128, 68)
        Me.grpBatch.TabIndex = 39
        Me.grpBatch.TabStop = False
        Me.grpBatch.Text = "&Grouping: Report by"
        '
        'frmSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 350)
        Me.Controls.Add(Me.chkSampleOnly)
        Me.Controls.Add(Me.grpBatch)
        Me.Controls.Add(Me.grpOutput)
        Me.Controls.Add(Me.cmdPrintedMark)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.lblBatchID)
        Me.Controls.Add(Me.txtBatchID)
        Me.Controls.Add(Me.grpResults)
        Me.Controls.Add(Me.grpDateWhich)
        Me.Controls.Add(Me.grpDateRange)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.cboProject)
        Me.Controls.Add(Me.lblCubeIXs)
        Me.Controls.Add(Me.txtCubeIXs)
        Me.Controls.Add(lblProject)
        Me.Controls.Add(lblClient)
        Me.Controls.Add(Me.cmdReset)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSearch"
        Me.Opacity = 0.95
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search"
        Me.TopMost = True
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProjectsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpResults.ResumeLayout(False)
        Me.grpResults.PerformLayout()
        Me.grpDateWhich.ResumeLayout(False)
        Me.grpDateWhich.PerformLayout()
        Me.grpDateRange.ResumeLayout(False)
        Me.grpDateRange.PerformLayout()
        Me.grpOutput.ResumeLayout(False)
        Me.grpOutput.PerformLayout()
        Me.grpBatch.ResumeLayout(False)
        Me.grpBatch.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
    Friend WithEvents ProjectsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ProjectsTableAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdPrintedMark As System.Windows.Forms.Button
    Friend WithEvents cmdPrevious As System.Windows.Forms.Button
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents cmdReset As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents lblBatchID As System.Windows.Forms.Label
    Friend WithEvents txtBatchID As System.Windows.Forms.TextBox
    Friend WithEvents grpResults As System.Windows.Forms.GroupBox
    Friend WithEvents chkResultsRejected As System.Windows.Forms.CheckBox
    Friend WithEvents chkResultsApproved As System.Windows.Forms.CheckBox
    Friend WithEvents chkResultsNotApproved As System.Windows.Forms.CheckBox
    Friend WithEvents chkNoResultsYet As System.Windows.Forms.CheckBox
    Friend WithEvents grpDateWhich As System.Windows.Forms.GroupBox
    Friend WithEvents chkDatesAll As System.Windows.Forms.CheckBox
    Friend WithEvents cboWhichDate As System.Windows.Forms.ComboBox
    Friend WithEvents chkDateMissing As System.Windows.Forms.CheckBox
    Friend WithEvents grpDateRange As System.Windows.Forms.GroupBox
    Friend WithEvents dtpDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblFrom As System.Windows.Forms.Label
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents cboProject As System.Windows.Forms.ComboBox
    Friend WithEvents lblCubeIXs As System.Windows.Forms.Label
    Friend WithEvents txtCubeIXs As System.Windows.Forms.TextBox
    Friend WithEvents grpOutput As System.Windows.Forms.GroupBox
    Friend WithEvents chkCreateEmails As System.Windows.Forms.CheckBox
    Friend WithEvents chkFaxResults As System.Windows.Forms.CheckBox
    Friend WithEvents chkResultsCollection As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintFileCopy As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintPosting As System.Windows.Forms.CheckBox
    Friend WithEvents grpBatch As System.Windows.Forms.GroupBox
    Friend WithEvents optBatch As System.Windows.Forms.RadioButton
    Friend WithEvents optProject As System.Windows.Forms.RadioButton
    Friend WithEvents optNone As System.Windows.Forms.RadioButton
    Friend WithEvents chkSampleOnly As System.Windows.Forms.CheckBox
End Class
