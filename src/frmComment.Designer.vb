<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComment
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
        Me.lblBatch = New System.Windows.Forms.Label
        Me.lblWhyRej = New System.Windows.Forms.Label
        Me.txtWhyRej = New System.Windows.Forms.TextBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblBatch
        '
        Me.lblBatch.Location = New System.Drawing.Point(12, 9)
        Me.lblBatch.Name = "lblBatch"
        Me.lblBatch.Size = New System.Drawing.Size(360, 32)
        Me.lblBatch.TabIndex = 0
        '
        'lblWhyRej
        '
        Me.lblWhyRej.AutoSize = True
        Me.lblWhyRej.Location = New System.Drawing.Point(12, 44)
        Me.lblWhyRej.Name = "lblWhyRej"
        Me.lblWhyRej.Size = New System.Drawing.Size(120, 13)
        Me.lblWhyRej.TabIndex = 1
        Me.lblWhyRej.Text = "Reason for Rejection:"
        '
        'txtWhyRej
        '
        Me.txtWhyRej.Location = New System.Drawing.Point(12, 60)
        Me.txtWhyRej.MaxLength = 255
        Me.txtWhyRej.Multiline = True
        Me.txtWhyRej.Name = "txtWhyRej"
        Me.txtWhyRej.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtWhyRej.Size = New System.Drawing.Size(360, 96)
        Me.txtWhyRej.TabIndex = 2
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(216, 166)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 3
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(297, 166)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 4
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'frmComment
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(384, 201)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.txtWhyRej)
        Me.Controls.Add(Me.lblWhyRej)
        Me.Controls.Add(Me.lblBatch)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmComment"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Reason for Rejecting the Batch"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBatch As System.Windows.Forms.Label
    Friend WithEvents lblWhyRej As System.Windows.Forms.Label
    Friend WithEvents txtWhyRej As System.Windows.Forms.TextBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
End Class
