<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSendReports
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
        Me.txtEmailAdd = New System.Windows.Forms.TextBox
        Me.cmdSkip = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdOK = New System.Windows.Forms.Button
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.lblMsgForEmail = New System.Windows.Forms.Label
        Me.rchMessage = New System.Windows.Forms.RichTextBox
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.txtSubject = New System.Windows.Forms.TextBox
        Me.lblSubject = New System.Windows.Forms.Label
        Me.chkCvrLetter = New System.Windows.Forms.CheckBox
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.chkHtml = New System.Windows.Forms.CheckBox
        Me.lblTo = New System.Windows.Forms.Label
        Me.UsersTableAdapter = New Labbie.LabbieDataSet2TableAdapters.UsersTableAdapter
        Me.stsSendReports = New System.Windows.Forms.StatusBar
        Me.cmdSetup = New System.Windows.Forms.Button
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtEmailAdd
        '
        Me.txtEmailAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmailAdd.Location = New System.Drawing.Point(5, 25)
        Me.txtEmailAdd.Name = "txtEmailAdd"
        Me.txtEmailAdd.Size = New System.Drawing.Size(341, 20)
        Me.txtEmailAdd.TabIndex = 20
        '
        'cmdSkip
        '
        Me.cmdSkip.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSkip.Enabled = False
        Me.cmdSkip.Location = New System.Drawing.Point(184, 234)
        Me.cmdSkip.Name = "cmdSkip"
        Me.cmdSkip.Size = New System.Drawing.Size(80, 24)
        Me.cmdSkip.TabIndex = 19
        Me.cmdSkip.Text = "Skip"
        Me.cmdSkip.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(264, 234)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(80, 24)
        Me.cmdCancel.TabIndex = 18
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(104, 234)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(80, 24)
        Me.cmdOK.TabIndex = 17
        Me.cmdOK.Text = "Send"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'BackgroundWorker1
        '
        '
        'lblMsgForEmail
        '
        Me.lblMsgForEmail.AutoSize = True
        Me.lblMsgForEmail.Location = New System.Drawing.Point(2, 91)
        Me.lblMsgForEmail.Name = "lblMsgForEmail"
        Me.lblMsgForEmail.Size = New System.Drawing.Size(53, 13)
        Me.lblMsgForEmail.TabIndex = 22
        Me.lblMsgForEmail.Text = "Message:"
        '
        'rchMessage
        '
        Me.rchMessage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rchMessage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UsersBindingSource, "emailSIG", True))
        Me.rchMessage.Location = New System.Drawing.Point(5, 109)
        Me.rchMessage.Name = "rchMessage"
        Me.rchMessage.Size = New System.Drawing.Size(341, 120)
        Me.rchMessage.TabIndex = 23
        Me.rchMessage.Text = ""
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
        'txtSubject
        '
        Me.txtSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubject.Location = New System.Drawing.Point(5, 64)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(341, 20)
        Me.txtSubject.TabIndex = 24
        '
        'lblSubject
        '
        Me.lblSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSubject.AutoSize = True
        Me.lblSubject.Location = New System.Drawing.Point(2, 48)
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Size = New System.Drawing.Size(46, 13)
        Me.lblSubject.TabIndex = 25
        Me.lblSubject.Text = "Subject:"
        '
        'chkCvrLetter
        '
        Me.chkCvrLetter.AutoSize = True
        Me.chkCvrLetter.Location = New System.Drawing.Point(197, 90)
        Me.chkCvrLetter.Name = "chkCvrLetter"
        Me.chkCvrLetter.Size = New System.Drawing.Size(104, 17)
        Me.chkCvrLetter.TabIndex = 26
        Me.chkCvrLetter.Text = "Add cover sheet"
        Me.chkCvrLetter.UseVisualStyleBackColor = True
        '
        'chkHtml
        '
        Me.chkHtml.AutoSize = True
        Me.chkHtml.Location = New System.Drawing.Point(90, 90)
        Me.chkHtml.Name = "chkHtml"
        Me.chkHtml.Size = New System.Drawing.Size(104, 17)
        Me.chkHtml.TabIndex = 28
        Me.chkHtml.Text = "Send as HTML?"
        Me.chkHtml.UseVisualStyleBackColor = True
        '
        'lblTo
        '
        Me.lblTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTo.AutoSize = True
        Me.lblTo.Location = New System.Drawing.Point(2, 9)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(23, 13)
        Me.lblTo.TabIndex = 29
        Me.lblTo.Text = "To:"
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'stsSendReports
        '
        Me.stsSendReports.Location = New System.Drawing.Point(0, 260)
        Me.stsSendReports.Name = "stsSendReports"
        Me.stsSendReports.Size = New System.Drawing.Size(349, 20)
        Me.stsSendReports.TabIndex = 31
        '
        'cmdSetup
        '
        Me.cmdSetup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdSetup.Location = New System.Drawing.Point(5, 234)
        Me.cmdSetup.Name = "cmdSetup"
        Me.cmdSetup.Size = New System.Drawing.Size(80, 24)
        Me.cmdSetup.TabIndex = 32
        Me.cmdSetup.Text = "Setup..."
        Me.cmdSetup.UseVisualStyleBackColor = True
        '
        'frmSendReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(349, 280)
        Me.Controls.Add(Me.cmdSetup)
        Me.Controls.Add(Me.stsSendReports)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.chkHtml)
        Me.Controls.Add(Me.chkCvrLetter)
        Me.Controls.Add(Me.lblSubject)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.rchMessage)
        Me.Controls.Add(Me.lblMsgForEmail)
        Me.Controls.Add(Me.txtEmailAdd)
        Me.Controls.Add(Me.cmdSkip)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Name = "frmSendReports"
        Me.Text = "e-mail"
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtEmailAdd As System.Windows.Forms.TextBox
    Friend WithEvents cmdSkip As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblMsgForEmail As System.Windows.Forms.Label
    Friend WithEvents rchMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents chkCvrLetter As System.Windows.Forms.CheckBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As Labbie.LabbieDataSet2TableAdapters.UsersTableAdapter
    Friend WithEvents chkHtml As System.Windows.Forms.CheckBox
    Friend WithEvents lblTo As System.Windows.Forms.Label
    Friend WithEvents stsSendReports As System.Windows.Forms.StatusBar
    Friend WithEvents cmdSetup As System.Windows.Forms.Button
End Class
