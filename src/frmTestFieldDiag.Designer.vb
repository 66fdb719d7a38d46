<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTestFieldDiag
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
        Dim SampleIXLabel As System.Windows.Forms.Label
        Dim BatchIDLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTestFieldDiag))
        Me.txtJobIX = New System.Windows.Forms.TextBox
        Me.JobsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.BindNavJobs = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindNavNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindNavCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindNavMoveFirst = New System.Windows.Forms.ToolStripButton
        Me.BindNavMovePrevious = New System.Windows.Forms.ToolStripButton
        Me.BindNavSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavPosition = New System.Windows.Forms.ToolStripTextBox
        Me.BindNavSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavMoveNext = New System.Windows.Forms.ToolStripButton
        Me.BindNavMoveLast = New System.Windows.Forms.ToolStripButton
        Me.BindNavSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindNavDelete = New System.Windows.Forms.ToolStripButton
        Me.BindNavSaveItem = New System.Windows.Forms.ToolStripButton
        Me.txtProject = New System.Windows.Forms.TextBox
        Me.txtOurRef = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtYourRef = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtClient = New System.Windows.Forms.TextBox
        Me.lblClient = New System.Windows.Forms.Label
        Me.lblProject = New System.Windows.Forms.Label
        Me.cboJobGoTo = New System.Windows.Forms.ComboBox
        Me.JobsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.JobsTableAdapter
        Me.cmdCopyPic = New System.Windows.Forms.Button
        Me.pbxDiagram = New System.Windows.Forms.PictureBox
        Me.cmdPastePic = New System.Windows.Forms.Button
        Me.cboSizeMode = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        SampleIXLabel = New System.Windows.Forms.Label
        BatchIDLabel = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindNavJobs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindNavJobs.SuspendLayout()
        CType(Me.pbxDiagram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SampleIXLabel
        '
        SampleIXLabel.AutoSize = True
        SampleIXLabel.Location = New System.Drawing.Point(8, 64)
        SampleIXLabel.Name = "SampleIXLabel"
        SampleIXLabel.Size = New System.Drawing.Size(41, 13)
        SampleIXLabel.TabIndex = 41
        SampleIXLabel.Text = "Job ID:"
        '
        'BatchIDLabel
        '
        BatchIDLabel.AutoSize = True
        BatchIDLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        BatchIDLabel.Enabled = False
        BatchIDLabel.Location = New System.Drawing.Point(272, 4)
        BatchIDLabel.Name = "BatchIDLabel"
        BatchIDLabel.Size = New System.Drawing.Size(70, 13)
        BatchIDLabel.TabIndex = 48
        BatchIDLabel.Text = "Go to Job ID:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label3.Enabled = False
        Label3.Location = New System.Drawing.Point(512, 4)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(60, 13)
        Label3.TabIndex = 459
        Label3.Text = "Size Mode:"
        '
        'txtJobIX
        '
        Me.txtJobIX.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtJobIX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "JobID", True))
        Me.txtJobIX.ForeColor = System.Drawing.Color.Black
        Me.txtJobIX.Location = New System.Drawing.Point(56, 60)
        Me.txtJobIX.Name = "txtJobIX"
        Me.txtJobIX.ReadOnly = True
        Me.txtJobIX.Size = New System.Drawing.Size(56, 20)
        Me.txtJobIX.TabIndex = 42
        '
        'JobsBindingSource
        '
        Me.JobsBindingSource.DataMember = "Jobs"
        Me.JobsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(592, 56)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(72, 27)
        Me.cmdCancel.TabIndex = 47
        Me.cmdCancel.Text = "Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Close without Saving")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(592, 28)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(72, 27)
        Me.cmdOK.TabIndex = 46
        Me.cmdOK.Text = "OK"
        Me.ToolTip1.SetToolTip(Me.cmdOK, "Save and Close")
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'BindNavJobs
        '
        Me.BindNavJobs.AddNewItem = Me.BindNavNewItem
        Me.BindNavJobs.BindingSource = Me.JobsBindingSource
        Me.BindNavJobs.CountItem = Me.BindNavCountItem
        Me.BindNavJobs.DeleteItem = Nothing
        Me.BindNavJobs.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindNavMoveFirst, Me.BindNavMovePrevious, Me.BindNavSeparator, Me.BindNavPosition, Me.BindNavCountItem, Me.BindNavSeparator1, Me.BindNavMoveNext, Me.BindNavMoveLast, Me.BindNavSeparator2, Me.BindNavNewItem, Me.BindNavDelete, Me.BindNavSaveItem})
        Me.BindNavJobs.Location = New System.Drawing.Point(0, 0)
        Me.BindNavJobs.MoveFirstItem = Me.BindNavMoveFirst
        Me.BindNavJobs.MoveLastItem = Me.BindNavMoveLast
        Me.BindNavJobs.MoveNextItem = Me.BindNavMoveNext
        Me.BindNavJobs.MovePreviousItem = Me.BindNavMovePrevious
        Me.BindNavJobs.Name = "BindNavJobs"
        Me.BindNavJobs.PositionItem = Me.BindNavPosition
        Me.BindNavJobs.Size = New System.Drawing.Size(670, 25)
        Me.BindNavJobs.TabIndex = 50
        Me.BindNavJobs.Text = "Jobs Binding Navigator"
        '
        'BindNavNewItem
        '
        Me.BindNavNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavNewItem.Image = CType(resources.GetObject("BindNavNewItem.Image"), System.Drawing.Image)
        Me.BindNavNewItem.Name = "BindNavNewItem"
        Me.BindNavNewItem.RightToLeftAutoMirrorImage = True
        Me.BindNavNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavNewItem.Text = "Add a new record"
        Me.BindNavNewItem.Visible = False
        '
        'BindNavCountItem
        '
        Me.BindNavCountItem.Name = "BindNavCountItem"
        Me.BindNavCountItem.Size = New System.Drawing.Size(33, 22)
        Me.BindNavCountItem.Text = "of {0}"
        Me.BindNavCountItem.ToolTipText = "Total number of items"
        '
        'BindNavMoveFirst
        '
        Me.BindNavMoveFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMoveFirst.Image = CType(resources.GetObject("BindNavMoveFirst.Image"), System.Drawing.Image)
        Me.BindNavMoveFirst.Name = "BindNavMoveFirst"
        Me.BindNavMoveFirst.RightToLeftAutoMirrorImage = True
        Me.BindNavMoveFirst.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMoveFirst.Text = "Move to first record"
        '
        'BindNavMovePrevious
        '
        Me.BindNavMovePrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMovePrevious.Image = CType(resources.GetObject("BindNavMovePrevious.Image"), System.Drawing.Image)
        Me.BindNavMovePrevious.Name = "BindNavMovePrevious"
        Me.BindNavMovePrevious.RightToLeftAutoMirrorImage = True
        Me.BindNavMovePrevious.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMovePrevious.Text = "Move to previous record"
        '
        'BindNavSeparator
        '
        Me.BindNavSeparator.Name = "BindNavSeparator"
        Me.BindNavSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindNavPosition
        '
        Me.BindNavPosition.AccessibleName = "Position"
        Me.BindNavPosition.AutoSize = False
        Me.BindNavPosition.Name = "BindNavPosition"
        Me.BindNavPosition.Size = New System.Drawing.Size(50, 21)
        Me.BindNavPosition.Text = "0"
        Me.BindNavPosition.ToolTipText = "Current position"
        '
        'BindNavSeparator1
        '
        Me.BindNavSeparator1.Name = "BindNavSeparator1"
        Me.BindNavSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindNavMoveNext
        '
        Me.BindNavMoveNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMoveNext.Image = CType(resources.GetObject("BindNavMoveNext.Image"), System.Drawing.Image)
        Me.BindNavMoveNext.Name = "BindNavMoveNext"
        Me.BindNavMoveNext.RightToLeftAutoMirrorImage = True
        Me.BindNavMoveNext.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMoveNext.Text = "Move to next record"
        '
        'BindNavMoveLast
        '
        Me.BindNavMoveLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavMoveLast.Image = CType(resources.GetObject("BindNavMoveLast.Image"), System.Drawing.Image)
        Me.BindNavMoveLast.Name = "BindNavMoveLast"
        Me.BindNavMoveLast.RightToLeftAutoMirrorImage = True
        Me.BindNavMoveLast.Size = New System.Drawing.Size(23, 22)
        Me.BindNavMoveLast.Text = "Move to last record"
        '
        'BindNavSeparator2
        '
        Me.BindNavSeparator2.Name = "BindNavSeparator2"
        Me.BindNavSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'BindNavDelete
        '
        Me.BindNavDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavDelete.Image = CType(resources.GetObject("BindNavDelete.Image"), System.Drawing.Image)
        Me.BindNavDelete.Name = "BindNavDelete"
        Me.BindNavDelete.RightToLeftAutoMirrorImage = True
        Me.BindNavDelete.Size = New System.Drawing.Size(23, 22)
        Me.BindNavDelete.Text = "Clear the Picture"
        '
        'BindNavSaveItem
        '
        Me.BindNavSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindNavSaveItem.Enabled = False
        Me.BindNavSaveItem.Image = CType(resources.GetObject("BindNavSaveItem.Image"), System.Drawing.Image)
        Me.BindNavSaveItem.Name = "BindNavSaveItem"
        Me.BindNavSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindNavSaveItem.Text = "Save Data"
        '
        'txtProject
        '
        Me.txtProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtProject.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtProject.Location = New System.Drawing.Point(320, 32)
        Me.txtProject.MaxLength = 0
        Me.txtProject.Name = "txtProject"
        Me.txtProject.ReadOnly = True
        Me.txtProject.Size = New System.Drawing.Size(176, 20)
        Me.txtProject.TabIndex = 58
        '
        'txtOurRef
        '
        Me.txtOurRef.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtOurRef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "RefOur", True))
        Me.txtOurRef.Location = New System.Drawing.Point(320, 60)
        Me.txtOurRef.MaxLength = 40
        Me.txtOurRef.Name = "txtOurRef"
        Me.txtOurRef.ReadOnly = True
        Me.txtOurRef.Size = New System.Drawing.Size(176, 20)
        Me.txtOurRef.TabIndex = 66
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(272, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Our Ref:"
        '
        'txtYourRef
        '
        Me.txtYourRef.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtYourRef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JobsBindingSource, "RefYour", True))
        Me.txtYourRef.Location = New System.Drawing.Point(176, 60)
        Me.txtYourRef.MaxLength = 40
        Me.txtYourRef.Name = "txtYourRef"
        Me.txtYourRef.ReadOnly = True
        Me.txtYourRef.Size = New System.Drawing.Size(88, 20)
        Me.txtYourRef.TabIndex = 64
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(120, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 63
        Me.Label1.Text = "Your Ref:"
        '
        'txtClient
        '
        Me.txtClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.txtClient.Location = New System.Drawing.Point(56, 32)
        Me.txtClient.MaxLength = 8
        Me.txtClient.Name = "txtClient"
        Me.txtClient.ReadOnly = True
        Me.txtClient.Size = New System.Drawing.Size(208, 20)
        Me.txtClient.TabIndex = 54
        '
        'lblClient
        '
        Me.lblClient.AutoSize = True
        Me.lblClient.Location = New System.Drawing.Point(8, 36)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(36, 13)
        Me.lblClient.TabIndex = 51
        Me.lblClient.Text = "Client:"
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.Location = New System.Drawing.Point(272, 36)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(43, 13)
        Me.lblProject.TabIndex = 55
        Me.lblProject.Text = "Project:"
        '
        'cboJobGoTo
        '
        Me.cboJobGoTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboJobGoTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboJobGoTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboJobGoTo.DataSource = Me.JobsBindingSource
        Me.cboJobGoTo.DisplayMember = "JobID"
        Me.cboJobGoTo.FormattingEnabled = True
        Me.cboJobGoTo.Location = New System.Drawing.Point(344, 0)
        Me.cboJobGoTo.MaxDropDownItems = 20
        Me.cboJobGoTo.MaxLength = 50
        Me.cboJobGoTo.Name = "cboJobGoTo"
        Me.cboJobGoTo.Size = New System.Drawing.Size(72, 21)
        Me.cboJobGoTo.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.cboJobGoTo, "Jump to this existing Job No")
        Me.cboJobGoTo.ValueMember = "JobID"
        '
        'JobsTableAdapter
        '
        Me.JobsTableAdapter.ClearBeforeFill = True
        '
        'cmdCopyPic
        '
        Me.cmdCopyPic.Location = New System.Drawing.Point(512, 28)
        Me.cmdCopyPic.Name = "cmdCopyPic"
        Me.cmdCopyPic.Size = New System.Drawing.Size(80, 27)
        Me.cmdCopyPic.TabIndex = 457
        Me.cmdCopyPic.Text = "Copy Picture"
        Me.ToolTip1.SetToolTip(Me.cmdCopyPic, "Copy Diagram to Clipboard as a Bitmap")
        Me.cmdCopyPic.UseVisualStyleBackColor = True
        '
        'pbxDiagram
        '
        Me.pbxDiagram.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxDiagram.BackColor = System.Drawing.Color.White
        Me.pbxDiagram.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbxDiagram.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.JobsBindingSource, "Diagram", True))
        Me.pbxDiagram.InitialImage = CType(resources.GetObject("pbxDiagram.InitialImage"), System.Drawing.Image)
        Me.pbxDiagram.Location = New System.Drawing.Point(0, 88)
        Me.pbxDiagram.Name = "pbxDiagram"
        Me.pbxDiagram.Size = New System.Drawing.Size(666, 421)
        Me.pbxDiagram.TabIndex = 458
        Me.pbxDiagram.TabStop = False
        '
        'cmdPastePic
        '
        Me.cmdPastePic.Location = New System.Drawing.Point(512, 56)
        Me.cmdPastePic.Name = "cmdPastePic"
        Me.cmdPastePic.Size = New System.Drawing.Size(80, 27)
        Me.cmdPastePic.TabIndex = 456
        Me.cmdPastePic.Text = "Paste Picture"
        Me.ToolTip1.SetToolTip(Me.cmdPastePic, "Paste Bitmap from Clipboard to Diagram (or Run MS Paint to create Bitmap)")
        Me.cmdPastePic.UseVisualStyleBackColor = True
        '
        'cboSizeMode
        '
        Me.cboSizeMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboSizeMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSizeMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSizeMode.FormattingEnabled = True
        Me.cboSizeMode.Items.AddRange(New Object() {"Normal", "AutoSize", "Zoom", "Centre", "Stretch"})
        Me.cboSizeMode.Location = New System.Drawing.Point(576, 0)
        Me.cboSizeMode.MaxDropDownItems = 20
        Me.cboSizeMode.MaxLength = 50
        Me.cboSizeMode.Name = "cboSizeMode"
        Me.cboSizeMode.Size = New System.Drawing.Size(88, 21)
        Me.cboSizeMode.TabIndex = 460
        Me.ToolTip1.SetToolTip(Me.cboSizeMode, "How to display Diagram?")
        '
        'frmTestFieldDiag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 511)
        Me.Controls.Add(Me.cboSizeMode)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.cmdCopyPic)
        Me.Controls.Add(Me.pbxDiagram)
        Me.Controls.Add(Me.cmdPastePic)
        Me.Controls.Add(Me.cboJobGoTo)
        Me.Controls.Add(Me.txtProject)
        Me.Controls.Add(Me.txtOurRef)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtYourRef)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.lblClient)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(BatchIDLabel)
        Me.Controls.Add(Me.BindNavJobs)
        Me.Controls.Add(SampleIXLabel)
        Me.Controls.Add(Me.txtJobIX)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Name = "frmTestFieldDiag"
        Me.Text = "Field Test Diagram"
        CType(Me.JobsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindNavJobs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindNavJobs.ResumeLayout(False)
        Me.BindNavJobs.PerformLayout()
        CType(Me.pbxDiagram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtJobIX As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents BindNavJobs As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindNavNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindNavMoveFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavMovePrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavPosition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindNavSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavMoveNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavMoveLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindNavSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents JobsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtProject As System.Windows.Forms.TextBox
    Friend WithEvents txtOurRef As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtYourRef As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents cboJobGoTo As System.Windows.Forms.ComboBox
    Friend WithEvents JobsTableAdapter As Labbie.LabbieDataSet2TableAdapters.JobsTableAdapter
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents cmdCopyPic As System.Windows.Forms.Button
    Friend WithEvents pbxDiagram As System.Windows.Forms.PictureBox
    Friend WithEvents cmdPastePic As System.Windows.Forms.Button
    Friend WithEvents cboSizeMode As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
