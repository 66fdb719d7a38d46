<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public WithEvents txtNewPwd As System.Windows.Forms.TextBox
	Public WithEvents txtCfmPswd As System.Windows.Forms.TextBox
	Public WithEvents _lblLabels_3 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_2 As System.Windows.Forms.Label
	Public WithEvents fraNewPwd As System.Windows.Forms.GroupBox
	Public WithEvents cmdChangePwd As System.Windows.Forms.Button
	Public WithEvents cboUserName As System.Windows.Forms.ComboBox
	Public WithEvents txtPassword As System.Windows.Forms.TextBox
	Public WithEvents _lblLabels_1 As System.Windows.Forms.Label
	Public WithEvents _lblLabels_0 As System.Windows.Forms.Label
	Public WithEvents fraLogin As System.Windows.Forms.GroupBox
	Public WithEvents cmdOK As System.Windows.Forms.Button
	Public WithEvents cmdCancel As System.Windows.Forms.Button
	Public WithEvents lblLabels As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtNewPwd = New System.Windows.Forms.TextBox
        Me.txtCfmPswd = New System.Windows.Forms.TextBox
        Me.cmdChangePwd = New System.Windows.Forms.Button
        Me.cboUserName = New System.Windows.Forms.ComboBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.fraNewPwd = New System.Windows.Forms.GroupBox
        Me._lblLabels_3 = New System.Windows.Forms.Label
        Me._lblLabels_2 = New System.Windows.Forms.Label
        Me.fraLogin = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkMaximize = New System.Windows.Forms.CheckBox
        Me._lblLabels_1 = New System.Windows.Forms.Label
        Me._lblLabels_0 = New System.Windows.Forms.Label
        Me.lblLabels = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.fraNewPwd.SuspendLayout()
        Me.fraLogin.SuspendLayout()
        CType(Me.lblLabels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNewPwd
        '
        Me.txtNewPwd.AcceptsReturn = True
        Me.txtNewPwd.BackColor = System.Drawing.SystemColors.Window
        Me.txtNewPwd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNewPwd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNewPwd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNewPwd.Location = New System.Drawing.Point(112, 24)
        Me.txtNewPwd.MaxLength = 0
        Me.txtNewPwd.Name = "txtNewPwd"
        Me.txtNewPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtNewPwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNewPwd.Size = New System.Drawing.Size(141, 20)
        Me.txtNewPwd.TabIndex = 6
        Me.txtNewPwd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtNewPwd, "Please enter your new password")
        '
        'txtCfmPswd
        '
        Me.txtCfmPswd.AcceptsReturn = True
        Me.txtCfmPswd.BackColor = System.Drawing.SystemColors.Window
        Me.txtCfmPswd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCfmPswd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCfmPswd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCfmPswd.Location = New System.Drawing.Point(112, 48)
        Me.txtCfmPswd.MaxLength = 0
        Me.txtCfmPswd.Name = "txtCfmPswd"
        Me.txtCfmPswd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtCfmPswd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCfmPswd.Size = New System.Drawing.Size(141, 20)
        Me.txtCfmPswd.TabIndex = 7
        Me.txtCfmPswd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.txtCfmPswd, "Please confirm your new password")
        '
        'cmdChangePwd
        '
        Me.cmdChangePwd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdChangePwd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdChangePwd.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdChangePwd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdChangePwd.Location = New System.Drawing.Point(8, 111)
        Me.cmdChangePwd.Name = "cmdChangePwd"
        Me.cmdChangePwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdChangePwd.Size = New System.Drawing.Size(81, 34)
        Me.cmdChangePwd.TabIndex = 3
        Me.cmdChangePwd.Text = "C&hange Password"
        Me.ToolTip1.SetToolTip(Me.cmdChangePwd, "Change your password")
        Me.cmdChangePwd.UseVisualStyleBackColor = False
        '
        'cboUserName
        '
        Me.cboUserName.BackColor = System.Drawing.SystemColors.Window
        Me.cboUserName.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboUserName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUserName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cboUserName.Location = New System.Drawing.Point(100, 24)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboUserName.Size = New System.Drawing.Size(153, 21)
        Me.cboUserName.Sorted = True
        Me.cboUserName.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cboUserName, "Please select a user")
        '
        'txtPassword
        '
        Me.txtPassword.AcceptsReturn = True
        Me.txtPassword.BackColor = System.Drawing.SystemColors.Window
        Me.txtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPassword.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPassword.Location = New System.Drawing.Point(100, 48)
        Me.txtPassword.MaxLength = 0
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPassword.Size = New System.Drawing.Size(153, 20)
        Me.txtPassword.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtPassword, "Please enter your password")
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdCancel.Location = New System.Drawing.Point(100, 111)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdCancel.Size = New System.Drawing.Size(81, 34)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "&Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Close the form")
        Me.cmdCancel.UseVisualStyleBackColor = False
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(192, 111)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(81, 34)
        Me.cmdOK.TabIndex = 5
        Me.cmdOK.Text = "&OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'fraNewPwd
        '
        Me.fraNewPwd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fraNewPwd.BackColor = System.Drawing.SystemColors.Control
        Me.fraNewPwd.Controls.Add(Me.txtNewPwd)
        Me.fraNewPwd.Controls.Add(Me.txtCfmPswd)
        Me.fraNewPwd.Controls.Add(Me._lblLabels_3)
        Me.fraNewPwd.Controls.Add(Me._lblLabels_2)
        Me.fraNewPwd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraNewPwd.Location = New System.Drawing.Point(280, 4)
        Me.fraNewPwd.Name = "fraNewPwd"
        Me.fraNewPwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraNewPwd.Size = New System.Drawing.Size(269, 100)
        Me.fraNewPwd.TabIndex = 12
        Me.fraNewPwd.TabStop = False
        Me.fraNewPwd.Text = "Change Password"
        '
        '_lblLabels_3
        '
        Me._lblLabels_3.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLabels.SetIndex(Me._lblLabels_3, CType(3, Short))
        Me._lblLabels_3.Location = New System.Drawing.Point(20, 30)
        Me._lblLabels_3.Name = "_lblLabels_3"
        Me._lblLabels_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_3.Size = New System.Drawing.Size(81, 18)
        Me._lblLabels_3.TabIndex = 9
        Me._lblLabels_3.Text = "&New Password:"
        '
        '_lblLabels_2
        '
        Me._lblLabels_2.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLabels.SetIndex(Me._lblLabels_2, CType(2, Short))
        Me._lblLabels_2.Location = New System.Drawing.Point(7, 51)
        Me._lblLabels_2.Name = "_lblLabels_2"
        Me._lblLabels_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_2.Size = New System.Drawing.Size(100, 18)
        Me._lblLabels_2.TabIndex = 10
        Me._lblLabels_2.Text = "&Confirm Password:"
        '
        'fraLogin
        '
        Me.fraLogin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.fraLogin.BackColor = System.Drawing.SystemColors.Control
        Me.fraLogin.Controls.Add(Me.Label1)
        Me.fraLogin.Controls.Add(Me.chkMaximize)
        Me.fraLogin.Controls.Add(Me.cboUserName)
        Me.fraLogin.Controls.Add(Me.txtPassword)
        Me.fraLogin.Controls.Add(Me._lblLabels_1)
        Me.fraLogin.Controls.Add(Me._lblLabels_0)
        Me.fraLogin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraLogin.Location = New System.Drawing.Point(4, 4)
        Me.fraLogin.Name = "fraLogin"
        Me.fraLogin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraLogin.Size = New System.Drawing.Size(269, 100)
        Me.fraLogin.TabIndex = 11
        Me.fraLogin.TabStop = False
        Me.fraLogin.Text = "User ID and Password"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(24, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(72, 18)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "&Maximize:"
        '
        'chkMaximize
        '
        Me.chkMaximize.AutoSize = True
        Me.chkMaximize.Location = New System.Drawing.Point(100, 78)
        Me.chkMaximize.Name = "chkMaximize"
        Me.chkMaximize.Size = New System.Drawing.Size(15, 14)
        Me.chkMaximize.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.chkMaximize, "If Labbie is not visible on screen, tick this box.")
        Me.chkMaximize.UseVisualStyleBackColor = True
        '
        '_lblLabels_1
        '
        Me._lblLabels_1.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLabels.SetIndex(Me._lblLabels_1, CType(1, Short))
        Me._lblLabels_1.Location = New System.Drawing.Point(24, 52)
        Me._lblLabels_1.Name = "_lblLabels_1"
        Me._lblLabels_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_1.Size = New System.Drawing.Size(72, 18)
        Me._lblLabels_1.TabIndex = 7
        Me._lblLabels_1.Text = "&Password:"
        '
        '_lblLabels_0
        '
        Me._lblLabels_0.BackColor = System.Drawing.Color.Transparent
        Me._lblLabels_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblLabels_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLabels.SetIndex(Me._lblLabels_0, CType(0, Short))
        Me._lblLabels_0.Location = New System.Drawing.Point(24, 24)
        Me._lblLabels_0.Name = "_lblLabels_0"
        Me._lblLabels_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblLabels_0.Size = New System.Drawing.Size(72, 18)
        Me._lblLabels_0.TabIndex = 8
        Me._lblLabels_0.Text = "&User Name:"
        '
        'frmLogin
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(552, 150)
        Me.Controls.Add(Me.fraNewPwd)
        Me.Controls.Add(Me.cmdChangePwd)
        Me.Controls.Add(Me.fraLogin)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.cmdCancel)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(383, 269)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Login"
        Me.fraNewPwd.ResumeLayout(False)
        Me.fraNewPwd.PerformLayout()
        Me.fraLogin.ResumeLayout(False)
        Me.fraLogin.PerformLayout()
        CType(Me.lblLabels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

	End Sub
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkMaximize As System.Windows.Forms.CheckBox
#End Region 
End Class
