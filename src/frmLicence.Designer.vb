<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmLicence
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing Then
				If Not components Is Nothing Then
					components.Dispose()
				End If
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.cmdApply = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtDBName = New System.Windows.Forms.TextBox
        Me.txtPath = New System.Windows.Forms.TextBox
        Me.lblDBName = New System.Windows.Forms.Label
        Me.lblPath = New System.Windows.Forms.Label
        Me.txtDirDate = New System.Windows.Forms.TextBox
        Me.txtSerial = New System.Windows.Forms.TextBox
        Me.lblDirDate = New System.Windows.Forms.Label
        Me.lblSerial = New System.Windows.Forms.Label
        Me.txtCubeTot = New System.Windows.Forms.TextBox
        Me.txtTestTot = New System.Windows.Forms.TextBox
        Me.lblCubeTot = New System.Windows.Forms.Label
        Me.lblTestTot = New System.Windows.Forms.Label
        Me.txtCubeUsed = New System.Windows.Forms.TextBox
        Me.txtTestUsed = New System.Windows.Forms.TextBox
        Me.lblCubeUsed = New System.Windows.Forms.Label
        Me.lblTestUsed = New System.Windows.Forms.Label
        Me.txtCubeLeft = New System.Windows.Forms.TextBox
        Me.txtTestLeft = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblCubeAdd1 = New System.Windows.Forms.Label
        Me.lblTestAdd1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdEnterKey = New System.Windows.Forms.Button
        Me.cboCubeAdd = New System.Windows.Forms.ComboBox
        Me.cboTestAdd = New System.Windows.Forms.ComboBox
        Me.cmdCompany = New System.Windows.Forms.Button
        Me.lblCubeAdd = New System.Windows.Forms.Label
        Me.lblTestAdd = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtCompany = New System.Windows.Forms.TextBox
        Me.LblCompany = New System.Windows.Forms.Label
        Me.txtTel = New System.Windows.Forms.TextBox
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.LblTel = New System.Windows.Forms.Label
        Me.LblFax = New System.Windows.Forms.Label
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.LblEMail = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdApply
        '
        Me.cmdApply.AutoEllipsis = True
        Me.cmdApply.Location = New System.Drawing.Point(112, 356)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(144, 23)
        Me.cmdApply.TabIndex = 33
        Me.cmdApply.Text = "&Apply for New Licence..."
        Me.ToolTip1.SetToolTip(Me.cmdApply, "Apply for additional cubes/tests by e-mail")
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(364, 356)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(65, 23)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "&Close"
        '
        'txtDBName
        '
        Me.txtDBName.AcceptsReturn = True
        Me.txtDBName.BackColor = System.Drawing.SystemColors.Control
        Me.txtDBName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDBName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDBName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDBName.Location = New System.Drawing.Point(100, 144)
        Me.txtDBName.MaxLength = 0
        Me.txtDBName.Name = "txtDBName"
        Me.txtDBName.ReadOnly = True
        Me.txtDBName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDBName.Size = New System.Drawing.Size(256, 20)
        Me.txtDBName.TabIndex = 11
        Me.txtDBName.TabStop = False
        '
        'txtPath
        '
        Me.txtPath.AcceptsReturn = True
        Me.txtPath.BackColor = System.Drawing.SystemColors.Control
        Me.txtPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPath.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPath.Location = New System.Drawing.Point(100, 168)
        Me.txtPath.MaxLength = 0
        Me.txtPath.Name = "txtPath"
        Me.txtPath.ReadOnly = True
        Me.txtPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPath.Size = New System.Drawing.Size(256, 20)
        Me.txtPath.TabIndex = 12
        Me.txtPath.TabStop = False
        '
        'lblDBName
        '
        Me.lblDBName.BackColor = System.Drawing.Color.Transparent
        Me.lblDBName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDBName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDBName.Location = New System.Drawing.Point(11, 148)
        Me.lblDBName.Name = "lblDBName"
        Me.lblDBName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDBName.Size = New System.Drawing.Size(87, 18)
        Me.lblDBName.TabIndex = 13
        Me.lblDBName.Text = "Database Name:"
        '
        'lblPath
        '
        Me.lblPath.BackColor = System.Drawing.Color.Transparent
        Me.lblPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPath.Location = New System.Drawing.Point(11, 171)
        Me.lblPath.Name = "lblPath"
        Me.lblPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPath.Size = New System.Drawing.Size(87, 18)
        Me.lblPath.TabIndex = 14
        Me.lblPath.Text = "Data Path:"
        '
        'txtDirDate
        '
        Me.txtDirDate.AcceptsReturn = True
        Me.txtDirDate.BackColor = System.Drawing.SystemColors.Control
        Me.txtDirDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDirDate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDirDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDirDate.Location = New System.Drawing.Point(100, 192)
        Me.txtDirDate.MaxLength = 0
        Me.txtDirDate.Name = "txtDirDate"
        Me.txtDirDate.ReadOnly = True
        Me.txtDirDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDirDate.Size = New System.Drawing.Size(256, 20)
        Me.txtDirDate.TabIndex = 15
        Me.txtDirDate.TabStop = False
        '
        'txtSerial
        '
        Me.txtSerial.AcceptsReturn = True
        Me.txtSerial.BackColor = System.Drawing.SystemColors.Control
        Me.txtSerial.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSerial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSerial.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSerial.Location = New System.Drawing.Point(100, 216)
        Me.txtSerial.MaxLength = 0
        Me.txtSerial.Name = "txtSerial"
        Me.txtSerial.ReadOnly = True
        Me.txtSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSerial.Size = New System.Drawing.Size(256, 20)
        Me.txtSerial.TabIndex = 16
        Me.txtSerial.TabStop = False
        '
        'lblDirDate
        '
        Me.lblDirDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDirDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDirDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblDirDate.Location = New System.Drawing.Point(11, 196)
        Me.lblDirDate.Name = "lblDirDate"
        Me.lblDirDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDirDate.Size = New System.Drawing.Size(87, 18)
        Me.lblDirDate.TabIndex = 17
        Me.lblDirDate.Text = "Key Data:"
        '
        'lblSerial
        '
        Me.lblSerial.BackColor = System.Drawing.Color.Transparent
        Me.lblSerial.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSerial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSerial.Location = New System.Drawing.Point(11, 219)
        Me.lblSerial.Name = "lblSerial"
        Me.lblSerial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSerial.Size = New System.Drawing.Size(87, 18)
        Me.lblSerial.TabIndex = 18
        Me.lblSerial.Text = "Serial Number"
        '
        'txtCubeTot
        '
        Me.txtCubeTot.AcceptsReturn = True
        Me.txtCubeTot.BackColor = System.Drawing.SystemColors.Control
        Me.txtCubeTot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCubeTot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCubeTot.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCubeTot.Location = New System.Drawing.Point(100, 240)
        Me.txtCubeTot.MaxLength = 0
        Me.txtCubeTot.Name = "txtCubeTot"
        Me.txtCubeTot.ReadOnly = True
        Me.txtCubeTot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCubeTot.Size = New System.Drawing.Size(59, 20)
        Me.txtCubeTot.TabIndex = 19
        Me.txtCubeTot.TabStop = False
        Me.txtCubeTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtCubeTot, "Total Cube Results licensed")
        '
        'txtTestTot
        '
        Me.txtTestTot.AcceptsReturn = True
        Me.txtTestTot.BackColor = System.Drawing.SystemColors.Control
        Me.txtTestTot.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestTot.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestTot.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTestTot.Location = New System.Drawing.Point(100, 264)
        Me.txtTestTot.MaxLength = 0
        Me.txtTestTot.Name = "txtTestTot"
        Me.txtTestTot.ReadOnly = True
        Me.txtTestTot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestTot.Size = New System.Drawing.Size(59, 20)
        Me.txtTestTot.TabIndex = 20
        Me.txtTestTot.TabStop = False
        Me.txtTestTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtTestTot, "Total Sample-Test Results licensed")
        '
        'lblCubeTot
        '
        Me.lblCubeTot.BackColor = System.Drawing.Color.Transparent
        Me.lblCubeTot.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCubeTot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCubeTot.Location = New System.Drawing.Point(11, 244)
        Me.lblCubeTot.Name = "lblCubeTot"
        Me.lblCubeTot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCubeTot.Size = New System.Drawing.Size(87, 18)
        Me.lblCubeTot.TabIndex = 21
        Me.lblCubeTot.Text = "Total Cubes:"
        '
        'lblTestTot
        '
        Me.lblTestTot.BackColor = System.Drawing.Color.Transparent
        Me.lblTestTot.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestTot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestTot.Location = New System.Drawing.Point(11, 267)
        Me.lblTestTot.Name = "lblTestTot"
        Me.lblTestTot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestTot.Size = New System.Drawing.Size(87, 18)
        Me.lblTestTot.TabIndex = 22
        Me.lblTestTot.Text = "Sample-Tests:"
        '
        'txtCubeUsed
        '
        Me.txtCubeUsed.AcceptsReturn = True
        Me.txtCubeUsed.BackColor = System.Drawing.SystemColors.Control
        Me.txtCubeUsed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCubeUsed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCubeUsed.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCubeUsed.Location = New System.Drawing.Point(203, 240)
        Me.txtCubeUsed.MaxLength = 0
        Me.txtCubeUsed.Name = "txtCubeUsed"
        Me.txtCubeUsed.ReadOnly = True
        Me.txtCubeUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCubeUsed.Size = New System.Drawing.Size(60, 20)
        Me.txtCubeUsed.TabIndex = 23
        Me.txtCubeUsed.TabStop = False
        Me.txtCubeUsed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtCubeUsed, "Cube Results already used")
        '
        'txtTestUsed
        '
        Me.txtTestUsed.AcceptsReturn = True
        Me.txtTestUsed.BackColor = System.Drawing.SystemColors.Control
        Me.txtTestUsed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestUsed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestUsed.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTestUsed.Location = New System.Drawing.Point(203, 264)
        Me.txtTestUsed.MaxLength = 0
        Me.txtTestUsed.Name = "txtTestUsed"
        Me.txtTestUsed.ReadOnly = True
        Me.txtTestUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestUsed.Size = New System.Drawing.Size(60, 20)
        Me.txtTestUsed.TabIndex = 24
        Me.txtTestUsed.TabStop = False
        Me.txtTestUsed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtTestUsed, "Double-Click for details of Sample-Test Results already used")
        '
        'lblCubeUsed
        '
        Me.lblCubeUsed.BackColor = System.Drawing.Color.Transparent
        Me.lblCubeUsed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCubeUsed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCubeUsed.Location = New System.Drawing.Point(163, 244)
        Me.lblCubeUsed.Name = "lblCubeUsed"
        Me.lblCubeUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCubeUsed.Size = New System.Drawing.Size(40, 18)
        Me.lblCubeUsed.TabIndex = 25
        Me.lblCubeUsed.Text = "Used:"
        '
        'lblTestUsed
        '
        Me.lblTestUsed.BackColor = System.Drawing.Color.Transparent
        Me.lblTestUsed.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestUsed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestUsed.Location = New System.Drawing.Point(163, 267)
        Me.lblTestUsed.Name = "lblTestUsed"
        Me.lblTestUsed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestUsed.Size = New System.Drawing.Size(40, 18)
        Me.lblTestUsed.TabIndex = 26
        Me.lblTestUsed.Text = "Used:"
        '
        'txtCubeLeft
        '
        Me.txtCubeLeft.AcceptsReturn = True
        Me.txtCubeLeft.BackColor = System.Drawing.SystemColors.Control
        Me.txtCubeLeft.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCubeLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCubeLeft.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCubeLeft.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCubeLeft.Location = New System.Drawing.Point(299, 241)
        Me.txtCubeLeft.MaxLength = 0
        Me.txtCubeLeft.Name = "txtCubeLeft"
        Me.txtCubeLeft.ReadOnly = True
        Me.txtCubeLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCubeLeft.Size = New System.Drawing.Size(57, 20)
        Me.txtCubeLeft.TabIndex = 27
        Me.txtCubeLeft.TabStop = False
        Me.txtCubeLeft.Text = "0"
        Me.txtCubeLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtCubeLeft, "Cube Results remaining")
        '
        'txtTestLeft
        '
        Me.txtTestLeft.AcceptsReturn = True
        Me.txtTestLeft.BackColor = System.Drawing.SystemColors.Control
        Me.txtTestLeft.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTestLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTestLeft.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTestLeft.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTestLeft.Location = New System.Drawing.Point(299, 265)
        Me.txtTestLeft.MaxLength = 0
        Me.txtTestLeft.Name = "txtTestLeft"
        Me.txtTestLeft.ReadOnly = True
        Me.txtTestLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTestLeft.Size = New System.Drawing.Size(57, 20)
        Me.txtTestLeft.TabIndex = 28
        Me.txtTestLeft.TabStop = False
        Me.txtTestLeft.Text = "0"
        Me.txtTestLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtTestLeft, "Sample-Test Results remaining")
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(267, 244)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(32, 18)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Left:"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(267, 267)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(32, 18)
        Me.Label8.TabIndex = 30
        Me.Label8.Text = "Left:"
        '
        'lblCubeAdd1
        '
        Me.lblCubeAdd1.BackColor = System.Drawing.Color.Transparent
        Me.lblCubeAdd1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCubeAdd1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCubeAdd1.Location = New System.Drawing.Point(11, 309)
        Me.lblCubeAdd1.Name = "lblCubeAdd1"
        Me.lblCubeAdd1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCubeAdd1.Size = New System.Drawing.Size(100, 18)
        Me.lblCubeAdd1.TabIndex = 33
        Me.lblCubeAdd1.Text = "Add Cube Results:"
        '
        'lblTestAdd1
        '
        Me.lblTestAdd1.BackColor = System.Drawing.Color.Transparent
        Me.lblTestAdd1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestAdd1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestAdd1.Location = New System.Drawing.Point(11, 332)
        Me.lblTestAdd1.Name = "lblTestAdd1"
        Me.lblTestAdd1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestAdd1.Size = New System.Drawing.Size(100, 18)
        Me.lblTestAdd1.TabIndex = 34
        Me.lblTestAdd1.Text = "Add Sample-Tests:"
        '
        'cmdEnterKey
        '
        Me.cmdEnterKey.AutoEllipsis = True
        Me.cmdEnterKey.Location = New System.Drawing.Point(260, 356)
        Me.cmdEnterKey.Name = "cmdEnterKey"
        Me.cmdEnterKey.Size = New System.Drawing.Size(100, 23)
        Me.cmdEnterKey.TabIndex = 35
        Me.cmdEnterKey.Text = "&Enter Key Code..."
        Me.ToolTip1.SetToolTip(Me.cmdEnterKey, "Copy key code from e-mail")
        '
        'cboCubeAdd
        '
        Me.cboCubeAdd.FormattingEnabled = True
        Me.cboCubeAdd.Items.AddRange(New Object() {"0", "100", "200", "500", "1,000", "2,000", "5,000", "10,000"})
        Me.cboCubeAdd.Location = New System.Drawing.Point(111, 305)
        Me.cboCubeAdd.Name = "cboCubeAdd"
        Me.cboCubeAdd.Size = New System.Drawing.Size(68, 21)
        Me.cboCubeAdd.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.cboCubeAdd, "How many more Cube Results do you want?")
        '
        'cboTestAdd
        '
        Me.cboTestAdd.FormattingEnabled = True
        Me.cboTestAdd.Items.AddRange(New Object() {"0", "100", "200", "500", "1,000", "2,000", "5,000", "10,000"})
        Me.cboTestAdd.Location = New System.Drawing.Point(111, 329)
        Me.cboTestAdd.Name = "cboTestAdd"
        Me.cboTestAdd.Size = New System.Drawing.Size(68, 21)
        Me.cboTestAdd.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.cboTestAdd, "How many more Sample-Test Results do you want?")
        '
        'cmdCompany
        '
        Me.cmdCompany.AutoEllipsis = True
        Me.cmdCompany.Location = New System.Drawing.Point(352, 88)
        Me.cmdCompany.Name = "cmdCompany"
        Me.cmdCompany.Size = New System.Drawing.Size(65, 23)
        Me.cmdCompany.TabIndex = 44
        Me.cmdCompany.Text = "C&hange..."
        Me.ToolTip1.SetToolTip(Me.cmdCompany, "Alter Company Details (As Administrator)")
        '
        'lblCubeAdd
        '
        Me.lblCubeAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblCubeAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCubeAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCubeAdd.Location = New System.Drawing.Point(183, 309)
        Me.lblCubeAdd.Name = "lblCubeAdd"
        Me.lblCubeAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCubeAdd.Size = New System.Drawing.Size(245, 18)
        Me.lblCubeAdd.TabIndex = 38
        Me.lblCubeAdd.Text = "R 0.00"
        '
        'lblTestAdd
        '
        Me.lblTestAdd.BackColor = System.Drawing.Color.Transparent
        Me.lblTestAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestAdd.Location = New System.Drawing.Point(183, 332)
        Me.lblTestAdd.Name = "lblTestAdd"
        Me.lblTestAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestAdd.Size = New System.Drawing.Size(245, 18)
        Me.lblTestAdd.TabIndex = 39
        Me.lblTestAdd.Text = "R 0.00"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdCompany)
        Me.GroupBox2.Controls.Add(Me.txtCompany)
        Me.GroupBox2.Controls.Add(Me.LblCompany)
        Me.GroupBox2.Controls.Add(Me.txtTel)
        Me.GroupBox2.Controls.Add(Me.txtEmail)
        Me.GroupBox2.Controls.Add(Me.LblTel)
        Me.GroupBox2.Controls.Add(Me.LblFax)
        Me.GroupBox2.Controls.Add(Me.txtFax)
        Me.GroupBox2.Controls.Add(Me.LblEMail)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(428, 120)
        Me.GroupBox2.TabIndex = 42
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Company Details:"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(92, 20)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.ReadOnly = True
        Me.txtCompany.Size = New System.Drawing.Size(328, 20)
        Me.txtCompany.TabIndex = 43
        '
        'LblCompany
        '
        Me.LblCompany.AutoSize = True
        Me.LblCompany.BackColor = System.Drawing.Color.Transparent
        Me.LblCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompany.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblCompany.Location = New System.Drawing.Point(8, 23)
        Me.LblCompany.Name = "LblCompany"
        Me.LblCompany.Size = New System.Drawing.Size(85, 13)
        Me.LblCompany.TabIndex = 42
        Me.LblCompany.Text = "Company Name:"
        '
        'txtTel
        '
        Me.txtTel.AutoCompleteCustomSource.AddRange(New String() {"011-", "012-"})
        Me.txtTel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtTel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtTel.Location = New System.Drawing.Point(92, 44)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.ReadOnly = True
        Me.txtTel.Size = New System.Drawing.Size(121, 20)
        Me.txtTel.TabIndex = 7
        '
        'txtEmail
        '
        Me.txtEmail.AutoCompleteCustomSource.AddRange(New String() {" @  .co.za"})
        Me.txtEmail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtEmail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtEmail.Location = New System.Drawing.Point(92, 92)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(256, 20)
        Me.txtEmail.TabIndex = 9
        '
        'LblTel
        '
        Me.LblTel.AutoSize = True
        Me.LblTel.BackColor = System.Drawing.Color.Transparent
        Me.LblTel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblTel.Location = New System.Drawing.Point(8, 48)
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
        Me.LblFax.Location = New System.Drawing.Point(8, 71)
        Me.LblFax.Name = "LblFax"
        Me.LblFax.Size = New System.Drawing.Size(27, 13)
        Me.LblFax.TabIndex = 24
        Me.LblFax.Text = "Fax:"
        '
        'txtFax
        '
        Me.txtFax.AutoCompleteCustomSource.AddRange(New String() {"011-", "012-"})
        Me.txtFax.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtFax.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.txtFax.Location = New System.Drawing.Point(92, 68)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.ReadOnly = True
        Me.txtFax.Size = New System.Drawing.Size(121, 20)
        Me.txtFax.TabIndex = 8
        '
        'LblEMail
        '
        Me.LblEMail.AutoSize = True
        Me.LblEMail.BackColor = System.Drawing.Color.Transparent
        Me.LblEMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEMail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblEMail.Location = New System.Drawing.Point(8, 97)
        Me.LblEMail.Name = "LblEMail"
        Me.LblEMail.Size = New System.Drawing.Size(39, 13)
        Me.LblEMail.TabIndex = 25
        Me.LblEMail.Text = "E-Mail:"
        '
        'frmLicence
        '
        Me.AcceptButton = Me.cmdApply
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(446, 416)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblCubeAdd)
        Me.Controls.Add(Me.lblTestAdd)
        Me.Controls.Add(Me.cboTestAdd)
        Me.Controls.Add(Me.cboCubeAdd)
        Me.Controls.Add(Me.cmdEnterKey)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdApply)
        Me.Controls.Add(Me.lblCubeAdd1)
        Me.Controls.Add(Me.lblTestAdd1)
        Me.Controls.Add(Me.txtCubeLeft)
        Me.Controls.Add(Me.txtTestLeft)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtCubeUsed)
        Me.Controls.Add(Me.txtTestUsed)
        Me.Controls.Add(Me.lblCubeUsed)
        Me.Controls.Add(Me.lblTestUsed)
        Me.Controls.Add(Me.txtCubeTot)
        Me.Controls.Add(Me.txtTestTot)
        Me.Controls.Add(Me.lblCubeTot)
        Me.Controls.Add(Me.lblTestTot)
        Me.Controls.Add(Me.txtDirDate)
        Me.Controls.Add(Me.txtSerial)
        Me.Controls.Add(Me.lblDirDate)
        Me.Controls.Add(Me.lblSerial)
        Me.Controls.Add(Me.txtDBName)
        Me.Controls.Add(Me.txtPath)
        Me.Controls.Add(Me.lblDBName)
        Me.Controls.Add(Me.lblPath)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLicence"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Licensing Form"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
	Friend WithEvents cmdApply As System.Windows.Forms.Button
	Friend WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents txtDBName As System.Windows.Forms.TextBox
	Public WithEvents txtPath As System.Windows.Forms.TextBox
	Public WithEvents lblDBName As System.Windows.Forms.Label
	Public WithEvents lblPath As System.Windows.Forms.Label
	Public WithEvents txtDirDate As System.Windows.Forms.TextBox
	Public WithEvents txtSerial As System.Windows.Forms.TextBox
	Public WithEvents lblDirDate As System.Windows.Forms.Label
	Public WithEvents lblSerial As System.Windows.Forms.Label
	Public WithEvents txtCubeTot As System.Windows.Forms.TextBox
	Public WithEvents txtTestTot As System.Windows.Forms.TextBox
	Public WithEvents lblCubeTot As System.Windows.Forms.Label
	Public WithEvents lblTestTot As System.Windows.Forms.Label
	Public WithEvents txtCubeUsed As System.Windows.Forms.TextBox
	Public WithEvents txtTestUsed As System.Windows.Forms.TextBox
	Public WithEvents lblCubeUsed As System.Windows.Forms.Label
	Public WithEvents lblTestUsed As System.Windows.Forms.Label
	Public WithEvents txtCubeLeft As System.Windows.Forms.TextBox
	Public WithEvents txtTestLeft As System.Windows.Forms.TextBox
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents lblCubeAdd1 As System.Windows.Forms.Label
	Public WithEvents lblTestAdd1 As System.Windows.Forms.Label
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents cmdEnterKey As System.Windows.Forms.Button
	Friend WithEvents cboCubeAdd As System.Windows.Forms.ComboBox
	Friend WithEvents cboTestAdd As System.Windows.Forms.ComboBox
	Public WithEvents lblCubeAdd As System.Windows.Forms.Label
	Public WithEvents lblTestAdd As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents cmdCompany As System.Windows.Forms.Button
	Friend WithEvents txtCompany As System.Windows.Forms.TextBox
	Friend WithEvents LblCompany As System.Windows.Forms.Label
	Friend WithEvents txtTel As System.Windows.Forms.TextBox
	Friend WithEvents txtEmail As System.Windows.Forms.TextBox
	Friend WithEvents LblTel As System.Windows.Forms.Label
	Friend WithEvents LblFax As System.Windows.Forms.Label
	Friend WithEvents txtFax As System.Windows.Forms.TextBox
	Friend WithEvents LblEMail As System.Windows.Forms.Label
End Class
