<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoice))
        Me.dgvInvItems = New System.Windows.Forms.DataGridView
        Me.cmdSplit = New System.Windows.Forms.Button
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.cmdResetCols = New System.Windows.Forms.ToolStripButton
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtInvNo = New System.Windows.Forms.TextBox
        Me.lblInvNo = New System.Windows.Forms.Label
        Me.lblClient = New System.Windows.Forms.Label
        Me.txtClient = New System.Windows.Forms.TextBox
        Me.lblProject = New System.Windows.Forms.Label
        Me.txtProject = New System.Windows.Forms.TextBox
        Me.lblDateFirst = New System.Windows.Forms.Label
        Me.lblDateLast = New System.Windows.Forms.Label
        Me.txtDateFirst = New System.Windows.Forms.TextBox
        Me.txtDateLast = New System.Windows.Forms.TextBox
        Me.txtTotalInc = New System.Windows.Forms.TextBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.txtProjectNo = New System.Windows.Forms.TextBox
        Me.txtClientIX = New System.Windows.Forms.TextBox
        Me.cmdViewData = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdViewReport = New System.Windows.Forms.Button
        Me.cmdClient = New System.Windows.Forms.Button
        Me.cmdProjects = New System.Windows.Forms.Button
        Me.cmdRecalc = New System.Windows.Forms.Button
        Me.txtTotalExc = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.dgvInvItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvInvItems
        '
        Me.dgvInvItems.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgvInvItems.ColumnHeadersHeight = 22
        Me.dgvInvItems.Location = New System.Drawing.Point(2, 87)
        Me.dgvInvItems.Name = "dgvInvItems"
        Me.dgvInvItems.RowHeadersWidth = 24
        Me.dgvInvItems.Size = New System.Drawing.Size(724, 305)
        Me.dgvInvItems.TabIndex = 2
        '
        'cmdSplit
        '
        Me.cmdSplit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdSplit.Location = New System.Drawing.Point(486, 400)
        Me.cmdSplit.Name = "cmdSplit"
        Me.cmdSplit.Size = New System.Drawing.Size(75, 26)
        Me.cmdSplit.TabIndex = 3
        Me.cmdSplit.Text = "Split Invoice"
        Me.cmdSplit.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.cmdResetCols})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(728, 25)
        Me.BindingNavigator1.TabIndex = 4
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(33, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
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
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'cmdResetCols
        '
        Me.cmdResetCols.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cmdResetCols.Image = CType(resources.GetObject("cmdResetCols.Image"), System.Drawing.Image)
        Me.cmdResetCols.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cmdResetCols.Name = "cmdResetCols"
        Me.cmdResetCols.Size = New System.Drawing.Size(23, 22)
        Me.cmdResetCols.Text = "ToolStripButton1"
        Me.cmdResetCols.ToolTipText = "Reset Column Widths (stored when you OK or Cancel, but not X)"
        '
        'cmdOK
        '
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(567, 400)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 26)
        Me.cmdOK.TabIndex = 5
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(645, 400)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 26)
        Me.cmdCancel.TabIndex = 6
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtInvNo
        '
        Me.txtInvNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtInvNo.Location = New System.Drawing.Point(671, 2)
        Me.txtInvNo.Name = "txtInvNo"
        Me.txtInvNo.ReadOnly = True
        Me.txtInvNo.Size = New System.Drawing.Size(49, 20)
        Me.txtInvNo.TabIndex = 7
        Me.txtInvNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblInvNo
        '
        Me.lblInvNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInvNo.AutoSize = True
        Me.lblInvNo.Location = New System.Drawing.Point(603, 5)
        Me.lblInvNo.Name = "lblInvNo"
        Me.lblInvNo.Size = New System.Drawing.Size(62, 13)
        Me.lblInvNo.TabIndex = 8
        Me.lblInvNo.Text = "Invoice No:"
        '
        'lblClient
        '
        Me.lblClient.AutoSize = True
        Me.lblClient.Location = New System.Drawing.Point(8, 36)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(36, 13)
        Me.lblClient.TabIndex = 9
        Me.lblClient.Text = "Client:"
        '
        'txtClient
        '
        Me.txtClient.Location = New System.Drawing.Point(56, 32)
        Me.txtClient.Name = "txtClient"
        Me.txtClient.ReadOnly = True
        Me.txtClient.Size = New System.Drawing.Size(229, 20)
        Me.txtClient.TabIndex = 10
        '
        'lblProject
        '
        Me.lblProject.AutoSize = True
        Me.lblProject.Location = New System.Drawing.Point(8, 60)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(43, 13)
        Me.lblProject.TabIndex = 11
        Me.lblProject.Text = "Project:"
        '
        'txtProject
        '
        Me.txtProject.Location = New System.Drawing.Point(56, 58)
        Me.txtProject.Name = "txtProject"
        Me.txtProject.ReadOnly = True
        Me.txtProject.Size = New System.Drawing.Size(229, 20)
        Me.txtProject.TabIndex = 12
        '
        'lblDateFirst
        '
        Me.lblDateFirst.AutoSize = True
        Me.lblDateFirst.Location = New System.Drawing.Point(384, 36)
        Me.lblDateFirst.Name = "lblDateFirst"
        Me.lblDateFirst.Size = New System.Drawing.Size(55, 13)
        Me.lblDateFirst.TabIndex = 13
        Me.lblDateFirst.Text = "Date First:"
        '
        'lblDateLast
        '
        Me.lblDateLast.AutoSize = True
        Me.lblDateLast.Location = New System.Drawing.Point(384, 60)
        Me.lblDateLast.Name = "lblDateLast"
        Me.lblDateLast.Size = New System.Drawing.Size(56, 13)
        Me.lblDateLast.TabIndex = 14
        Me.lblDateLast.Text = "Date Last:"
        '
        'txtDateFirst
        '
        Me.txtDateFirst.Location = New System.Drawing.Point(448, 32)
        Me.txtDateFirst.Name = "txtDateFirst"
        Me.txtDateFirst.ReadOnly = True
        Me.txtDateFirst.Size = New System.Drawing.Size(72, 20)
        Me.txtDateFirst.TabIndex = 15
        '
        'txtDateLast
        '
        Me.txtDateLast.Location = New System.Drawing.Point(448, 58)
        Me.txtDateLast.Name = "txtDateLast"
        Me.txtDateLast.ReadOnly = True
        Me.txtDateLast.Size = New System.Drawing.Size(72, 20)
        Me.txtDateLast.TabIndex = 16
        '
        'txtTotalInc
        '
        Me.txtTotalInc.BackColor = System.Drawing.SystemColors.Control
        Me.txtTotalInc.Location = New System.Drawing.Point(648, 58)
        Me.txtTotalInc.Name = "txtTotalInc"
        Me.txtTotalInc.ReadOnly = True
        Me.txtTotalInc.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalInc.TabIndex = 17
        Me.txtTotalInc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(536, 60)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(104, 13)
        Me.lblTotal.TabIndex = 18
        Me.lblTotal.Text = "Total Including VAT:"
        '
        'txtProjectNo
        '
        Me.txtProjectNo.Location = New System.Drawing.Point(291, 58)
        Me.txtProjectNo.Name = "txtProjectNo"
        Me.txtProjectNo.ReadOnly = True
        Me.txtProjectNo.Size = New System.Drawing.Size(55, 20)
        Me.txtProjectNo.TabIndex = 19
        '
        'txtClientIX
        '
        Me.txtClientIX.Location = New System.Drawing.Point(291, 32)
        Me.txtClientIX.Name = "txtClientIX"
        Me.txtClientIX.ReadOnly = True
        Me.txtClientIX.Size = New System.Drawing.Size(55, 20)
        Me.txtClientIX.TabIndex = 20
        '
        'cmdViewData
        '
        Me.cmdViewData.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdViewData.Location = New System.Drawing.Point(8, 400)
        Me.cmdViewData.Name = "cmdViewData"
        Me.cmdViewData.Size = New System.Drawing.Size(75, 26)
        Me.cmdViewData.TabIndex = 21
        Me.cmdViewData.Text = "View Data"
        Me.cmdViewData.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdDelete.Location = New System.Drawing.Point(248, 400)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(75, 26)
        Me.cmdDelete.TabIndex = 22
        Me.cmdDelete.Text = "Delete..."
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdViewReport
        '
        Me.cmdViewReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdViewReport.Location = New System.Drawing.Point(84, 400)
        Me.cmdViewReport.Name = "cmdViewReport"
        Me.cmdViewReport.Size = New System.Drawing.Size(75, 26)
        Me.cmdViewReport.TabIndex = 36
        Me.cmdViewReport.Text = "View Report"
        Me.cmdViewReport.UseVisualStyleBackColor = True
        '
        'cmdClient
        '
        Me.cmdClient.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClient.Location = New System.Drawing.Point(344, 32)
        Me.cmdClient.Name = "cmdClient"
        Me.cmdClient.Size = New System.Drawing.Size(24, 20)
        Me.cmdClient.TabIndex = 37
        Me.cmdClient.Text = "..."
        Me.cmdClient.UseVisualStyleBackColor = True
        '
        'cmdProjects
        '
        Me.cmdProjects.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdProjects.Location = New System.Drawing.Point(344, 60)
        Me.cmdProjects.Name = "cmdProjects"
        Me.cmdProjects.Size = New System.Drawing.Size(24, 20)
        Me.cmdProjects.TabIndex = 38
        Me.cmdProjects.Text = "..."
        Me.cmdProjects.UseVisualStyleBackColor = True
        '
        'cmdRecalc
        '
        Me.cmdRecalc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdRecalc.Location = New System.Drawing.Point(168, 400)
        Me.cmdRecalc.Name = "cmdRecalc"
        Me.cmdRecalc.Size = New System.Drawing.Size(75, 26)
        Me.cmdRecalc.TabIndex = 39
        Me.cmdRecalc.Text = "Recalculate"
        Me.cmdRecalc.UseVisualStyleBackColor = True
        '
        'txtTotalExc
        '
        Me.txtTotalExc.BackColor = System.Drawing.SystemColors.Control
        Me.txtTotalExc.Location = New System.Drawing.Point(648, 32)
        Me.txtTotalExc.Name = "txtTotalExc"
        Me.txtTotalExc.ReadOnly = True
        Me.txtTotalExc.Size = New System.Drawing.Size(72, 20)
        Me.txtTotalExc.TabIndex = 40
        Me.txtTotalExc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(536, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Total Excluding VAT:"
        '
        'frmInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(728, 428)
        Me.Controls.Add(Me.txtTotalExc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdRecalc)
        Me.Controls.Add(Me.cmdProjects)
        Me.Controls.Add(Me.cmdClient)
        Me.Controls.Add(Me.cmdViewReport)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdViewData)
        Me.Controls.Add(Me.txtClientIX)
        Me.Controls.Add(Me.txtProjectNo)
        Me.Controls.Add(Me.txtTotalInc)
        Me.Controls.Add(Me.txtDateLast)
        Me.Controls.Add(Me.txtDateFirst)
        Me.Controls.Add(Me.lblDateLast)
        Me.Controls.Add(Me.lblDateFirst)
        Me.Controls.Add(Me.txtProject)
        Me.Controls.Add(Me.lblProject)
        Me.Controls.Add(Me.txtClient)
        Me.Controls.Add(Me.lblClient)
        Me.Controls.Add(Me.lblInvNo)
        Me.Controls.Add(Me.txtInvNo)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.cmdSplit)
        Me.Controls.Add(Me.dgvInvItems)
        Me.Controls.Add(Me.lblTotal)
        Me.Name = "frmInvoice"
        Me.Text = "Invoice"
        CType(Me.dgvInvItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgvInvItems As System.Windows.Forms.DataGridView
    Friend WithEvents cmdSplit As System.Windows.Forms.Button
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtInvNo As System.Windows.Forms.TextBox
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents txtClient As System.Windows.Forms.TextBox
    Friend WithEvents lblProject As System.Windows.Forms.Label
    Friend WithEvents txtProject As System.Windows.Forms.TextBox
    Friend WithEvents lblDateFirst As System.Windows.Forms.Label
    Friend WithEvents lblDateLast As System.Windows.Forms.Label
    Friend WithEvents txtDateFirst As System.Windows.Forms.TextBox
    Friend WithEvents txtDateLast As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalInc As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents txtProjectNo As System.Windows.Forms.TextBox
    Friend WithEvents txtClientIX As System.Windows.Forms.TextBox
    Friend WithEvents cmdResetCols As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdViewData As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdViewReport As System.Windows.Forms.Button
    Friend WithEvents cmdClient As System.Windows.Forms.Button
    Friend WithEvents cmdProjects As System.Windows.Forms.Button
    Friend WithEvents cmdRecalc As System.Windows.Forms.Button
    Friend WithEvents txtTotalExc As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
