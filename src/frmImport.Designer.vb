<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmImport
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		AddHandler cmdImport.Click, AddressOf cmdImport_Click
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdHelp As System.Windows.Forms.Button
	Public WithEvents _optDuplic_1 As System.Windows.Forms.RadioButton
	Public WithEvents _optDuplic_2 As System.Windows.Forms.RadioButton
	Public WithEvents _optDuplic_3 As System.Windows.Forms.RadioButton
	Public WithEvents fraDuplic As System.Windows.Forms.GroupBox
	Public WithEvents cmdLoad As System.Windows.Forms.Button
	Public WithEvents cmdSave As System.Windows.Forms.Button
	Public WithEvents cmdAdd As System.Windows.Forms.Button
	Public WithEvents cmdRemove As System.Windows.Forms.Button
	Public WithEvents cmdImport As System.Windows.Forms.Button
	Public WithEvents cmdClose As System.Windows.Forms.Button
	Public WithEvents lstFields2 As System.Windows.Forms.ListBox
	Public WithEvents lstFields1 As System.Windows.Forms.ListBox
	Public WithEvents lblColHead0 As System.Windows.Forms.Label
	Public WithEvents lblColHead2 As System.Windows.Forms.Label
	Public WithEvents lblColHead1 As System.Windows.Forms.Label
	Public WithEvents lblColHead As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lstFields As Microsoft.VisualBasic.Compatibility.VB6.ListBoxArray
	Public WithEvents optContType As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents optDuplic As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImport))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.cmdHelp = New System.Windows.Forms.Button
		Me.fraDuplic = New System.Windows.Forms.GroupBox
		Me._optDuplic_1 = New System.Windows.Forms.RadioButton
		Me._optDuplic_2 = New System.Windows.Forms.RadioButton
		Me._optDuplic_3 = New System.Windows.Forms.RadioButton
		Me.cmdLoad = New System.Windows.Forms.Button
		Me.cmdSave = New System.Windows.Forms.Button
		Me.cmdAdd = New System.Windows.Forms.Button
		Me.cmdRemove = New System.Windows.Forms.Button
		Me.cmdImport = New System.Windows.Forms.Button
		Me.cmdClose = New System.Windows.Forms.Button
		Me.lstFields2 = New System.Windows.Forms.ListBox
		Me.lstFields1 = New System.Windows.Forms.ListBox
		Me.lblColHead0 = New System.Windows.Forms.Label
		Me.lblColHead2 = New System.Windows.Forms.Label
		Me.lblColHead1 = New System.Windows.Forms.Label
		Me.lblColHead = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.lstFields = New Microsoft.VisualBasic.Compatibility.VB6.ListBoxArray(Me.components)
		Me.optContType = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.optDuplic = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
		Me.chkHeadgRow1 = New System.Windows.Forms.CheckBox
		Me.chkHeadgRow2 = New System.Windows.Forms.CheckBox
		Me.fraDuplic.SuspendLayout()
		CType(Me.lblColHead, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstFields, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optContType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optDuplic, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'cmdHelp
		'
		Me.cmdHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdHelp.BackColor = System.Drawing.SystemColors.Control
		Me.cmdHelp.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdHelp.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdHelp.Location = New System.Drawing.Point(440, 116)
		Me.cmdHelp.Name = "cmdHelp"
		Me.cmdHelp.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdHelp.Size = New System.Drawing.Size(87, 24)
		Me.cmdHelp.TabIndex = 24
		Me.cmdHelp.Text = "&Help"
		Me.ToolTip1.SetToolTip(Me.cmdHelp, "Recall a previously-saved Field Setup")
		Me.cmdHelp.UseVisualStyleBackColor = False
		'
		'fraDuplic
		'
		Me.fraDuplic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.fraDuplic.BackColor = System.Drawing.SystemColors.Control
		Me.fraDuplic.Controls.Add(Me._optDuplic_1)
		Me.fraDuplic.Controls.Add(Me._optDuplic_2)
		Me.fraDuplic.Controls.Add(Me._optDuplic_3)
		Me.fraDuplic.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraDuplic.Location = New System.Drawing.Point(392, 232)
		Me.fraDuplic.Name = "fraDuplic"
		Me.fraDuplic.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraDuplic.Size = New System.Drawing.Size(128, 81)
		Me.fraDuplic.TabIndex = 19
		Me.fraDuplic.TabStop = False
		Me.fraDuplic.Text = "Duplicate Items:"
		Me.ToolTip1.SetToolTip(Me.fraDuplic, "This applies if you don't specify Fields ""User?"" or ""Resource?""")
		'
		'_optDuplic_1
		'
		Me._optDuplic_1.BackColor = System.Drawing.SystemColors.Control
		Me._optDuplic_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._optDuplic_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDuplic.SetIndex(Me._optDuplic_1, CType(1, Short))
		Me._optDuplic_1.Location = New System.Drawing.Point(8, 16)
		Me._optDuplic_1.Name = "_optDuplic_1"
		Me._optDuplic_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optDuplic_1.Size = New System.Drawing.Size(104, 20)
		Me._optDuplic_1.TabIndex = 22
		Me._optDuplic_1.TabStop = True
		Me._optDuplic_1.Text = "Do Not Import"
		Me._optDuplic_1.UseVisualStyleBackColor = False
		'
		'_optDuplic_2
		'
		Me._optDuplic_2.BackColor = System.Drawing.SystemColors.Control
		Me._optDuplic_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._optDuplic_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDuplic.SetIndex(Me._optDuplic_2, CType(2, Short))
		Me._optDuplic_2.Location = New System.Drawing.Point(8, 36)
		Me._optDuplic_2.Name = "_optDuplic_2"
		Me._optDuplic_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optDuplic_2.Size = New System.Drawing.Size(104, 20)
		Me._optDuplic_2.TabIndex = 21
		Me._optDuplic_2.TabStop = True
		Me._optDuplic_2.Text = "Update Existing"
		Me._optDuplic_2.UseVisualStyleBackColor = False
		'
		'_optDuplic_3
		'
		Me._optDuplic_3.BackColor = System.Drawing.SystemColors.Control
		Me._optDuplic_3.Checked = True
		Me._optDuplic_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._optDuplic_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDuplic.SetIndex(Me._optDuplic_3, CType(3, Short))
		Me._optDuplic_3.Location = New System.Drawing.Point(8, 56)
		Me._optDuplic_3.Name = "_optDuplic_3"
		Me._optDuplic_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._optDuplic_3.Size = New System.Drawing.Size(104, 20)
		Me._optDuplic_3.TabIndex = 20
		Me._optDuplic_3.TabStop = True
		Me._optDuplic_3.Text = "Ask What to do"
		Me._optDuplic_3.UseVisualStyleBackColor = False
		'
		'cmdLoad
		'
		Me.cmdLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdLoad.BackColor = System.Drawing.SystemColors.Control
		Me.cmdLoad.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdLoad.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdLoad.Location = New System.Drawing.Point(440, 84)
		Me.cmdLoad.Name = "cmdLoad"
		Me.cmdLoad.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdLoad.Size = New System.Drawing.Size(87, 24)
		Me.cmdLoad.TabIndex = 12
		Me.cmdLoad.Text = "&Load..."
		Me.ToolTip1.SetToolTip(Me.cmdLoad, "Recall a previously-saved Field Setup")
		Me.cmdLoad.UseVisualStyleBackColor = False
		'
		'cmdSave
		'
		Me.cmdSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
		Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdSave.Location = New System.Drawing.Point(440, 60)
		Me.cmdSave.Name = "cmdSave"
		Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdSave.Size = New System.Drawing.Size(87, 24)
		Me.cmdSave.TabIndex = 11
		Me.cmdSave.Text = "&Save..."
		Me.ToolTip1.SetToolTip(Me.cmdSave, "Save the Field Setup")
		Me.cmdSave.UseVisualStyleBackColor = False
		'
		'cmdAdd
		'
		Me.cmdAdd.BackColor = System.Drawing.SystemColors.Control
		Me.cmdAdd.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdAdd.Font = New System.Drawing.Font("Wingdings 3", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.cmdAdd.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdAdd.Location = New System.Drawing.Point(240, 48)
		Me.cmdAdd.Name = "cmdAdd"
		Me.cmdAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdAdd.Size = New System.Drawing.Size(17, 20)
		Me.cmdAdd.TabIndex = 5
		Me.cmdAdd.Text = "|"
		Me.ToolTip1.SetToolTip(Me.cmdAdd, "Add To Field")
		Me.cmdAdd.UseVisualStyleBackColor = False
		'
		'cmdRemove
		'
		Me.cmdRemove.BackColor = System.Drawing.SystemColors.Control
		Me.cmdRemove.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdRemove.Font = New System.Drawing.Font("Wingdings 3", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
		Me.cmdRemove.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdRemove.Location = New System.Drawing.Point(240, 72)
		Me.cmdRemove.Name = "cmdRemove"
		Me.cmdRemove.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdRemove.Size = New System.Drawing.Size(17, 20)
		Me.cmdRemove.TabIndex = 4
		Me.cmdRemove.Text = "}"
		Me.ToolTip1.SetToolTip(Me.cmdRemove, "Remove Field")
		Me.cmdRemove.UseVisualStyleBackColor = False
		'
		'cmdImport
		'
		Me.cmdImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdImport.BackColor = System.Drawing.SystemColors.Control
		Me.cmdImport.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdImport.Enabled = False
		Me.cmdImport.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdImport.Location = New System.Drawing.Point(440, 4)
		Me.cmdImport.Name = "cmdImport"
		Me.cmdImport.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdImport.Size = New System.Drawing.Size(87, 24)
		Me.cmdImport.TabIndex = 3
		Me.cmdImport.Text = "&Import"
		Me.ToolTip1.SetToolTip(Me.cmdImport, "Do the Import!")
		Me.cmdImport.UseVisualStyleBackColor = False
		'
		'cmdClose
		'
		Me.cmdClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
		Me.cmdClose.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Abort
		Me.cmdClose.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cmdClose.Location = New System.Drawing.Point(440, 28)
		Me.cmdClose.Name = "cmdClose"
		Me.cmdClose.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmdClose.Size = New System.Drawing.Size(87, 24)
		Me.cmdClose.TabIndex = 2
		Me.cmdClose.Text = "&Close"
		Me.ToolTip1.SetToolTip(Me.cmdClose, "Abort the Import")
		Me.cmdClose.UseVisualStyleBackColor = False
		'
		'lstFields2
		'
		Me.lstFields2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.lstFields2.BackColor = System.Drawing.SystemColors.Window
		Me.lstFields2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstFields2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstFields.SetIndex(Me.lstFields2, CType(2, Short))
		Me.lstFields2.Location = New System.Drawing.Point(260, 24)
		Me.lstFields2.Name = "lstFields2"
		Me.lstFields2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstFields2.Size = New System.Drawing.Size(125, 316)
		Me.lstFields2.TabIndex = 1
		Me.ToolTip1.SetToolTip(Me.lstFields2, "Click Field, then <; or Double-click")
		'
		'lstFields1
		'
		Me.lstFields1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.lstFields1.BackColor = System.Drawing.SystemColors.Window
		Me.lstFields1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lstFields1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lstFields.SetIndex(Me.lstFields1, CType(1, Short))
		Me.lstFields1.Location = New System.Drawing.Point(4, 24)
		Me.lstFields1.Name = "lstFields1"
		Me.lstFields1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lstFields1.Size = New System.Drawing.Size(233, 316)
		Me.lstFields1.TabIndex = 0
		Me.ToolTip1.SetToolTip(Me.lstFields1, "Select Field to Add to or Remove from")
		'
		'lblColHead0
		'
		Me.lblColHead0.BackColor = System.Drawing.Color.Transparent
		Me.lblColHead0.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblColHead0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblColHead.SetIndex(Me.lblColHead0, CType(3, Short))
		Me.lblColHead0.Location = New System.Drawing.Point(8, 4)
		Me.lblColHead0.Name = "lblColHead0"
		Me.lblColHead0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblColHead0.Size = New System.Drawing.Size(107, 20)
		Me.lblColHead0.TabIndex = 8
		Me.lblColHead0.Text = "From Field"
		'
		'lblColHead2
		'
		Me.lblColHead2.BackColor = System.Drawing.Color.Transparent
		Me.lblColHead2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblColHead2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblColHead.SetIndex(Me.lblColHead2, CType(2, Short))
		Me.lblColHead2.Location = New System.Drawing.Point(264, 4)
		Me.lblColHead2.Name = "lblColHead2"
		Me.lblColHead2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblColHead2.Size = New System.Drawing.Size(117, 20)
		Me.lblColHead2.TabIndex = 7
		Me.lblColHead2.Text = "Available Fields"
		'
		'lblColHead1
		'
		Me.lblColHead1.BackColor = System.Drawing.Color.Transparent
		Me.lblColHead1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblColHead1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblColHead.SetIndex(Me.lblColHead1, CType(1, Short))
		Me.lblColHead1.Location = New System.Drawing.Point(116, 4)
		Me.lblColHead1.Name = "lblColHead1"
		Me.lblColHead1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblColHead1.Size = New System.Drawing.Size(101, 20)
		Me.lblColHead1.TabIndex = 6
		Me.lblColHead1.Text = "=> To Field"
		'
		'chkHeadgRow1
		'
		Me.chkHeadgRow1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.chkHeadgRow1.AutoSize = True
		Me.chkHeadgRow1.Checked = True
		Me.chkHeadgRow1.CheckState = System.Windows.Forms.CheckState.Checked
		Me.chkHeadgRow1.Location = New System.Drawing.Point(400, 180)
		Me.chkHeadgRow1.Name = "chkHeadgRow1"
		Me.chkHeadgRow1.Size = New System.Drawing.Size(114, 17)
		Me.chkHeadgRow1.TabIndex = 25
		Me.chkHeadgRow1.Text = "One Heading Row"
		Me.chkHeadgRow1.UseVisualStyleBackColor = True
		'
		'chkHeadgRow2
		'
		Me.chkHeadgRow2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.chkHeadgRow2.AutoSize = True
		Me.chkHeadgRow2.Location = New System.Drawing.Point(400, 200)
		Me.chkHeadgRow2.Name = "chkHeadgRow2"
		Me.chkHeadgRow2.Size = New System.Drawing.Size(120, 17)
		Me.chkHeadgRow2.TabIndex = 26
		Me.chkHeadgRow2.Text = "Two Heading Rows"
		Me.chkHeadgRow2.UseVisualStyleBackColor = True
		'
		'frmImport
		'
		Me.AcceptButton = Me.cmdImport
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.cmdClose
		Me.ClientSize = New System.Drawing.Size(532, 348)
		Me.Controls.Add(Me.chkHeadgRow2)
		Me.Controls.Add(Me.chkHeadgRow1)
		Me.Controls.Add(Me.cmdHelp)
		Me.Controls.Add(Me.fraDuplic)
		Me.Controls.Add(Me.cmdLoad)
		Me.Controls.Add(Me.cmdSave)
		Me.Controls.Add(Me.cmdAdd)
		Me.Controls.Add(Me.cmdRemove)
		Me.Controls.Add(Me.cmdImport)
		Me.Controls.Add(Me.cmdClose)
		Me.Controls.Add(Me.lstFields2)
		Me.Controls.Add(Me.lstFields1)
		Me.Controls.Add(Me.lblColHead0)
		Me.Controls.Add(Me.lblColHead2)
		Me.Controls.Add(Me.lblColHead1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.KeyPreview = True
		Me.Location = New System.Drawing.Point(131, 109)
		Me.MinimizeBox = False
		Me.Name = "frmImport"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Import Contacts"
		Me.fraDuplic.ResumeLayout(False)
		CType(Me.lblColHead, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lstFields, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.optContType, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.optDuplic, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents chkHeadgRow1 As System.Windows.Forms.CheckBox
	Friend WithEvents chkHeadgRow2 As System.Windows.Forms.CheckBox
#End Region
End Class
