<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHolidays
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHolidays))
        Me.HolidaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.HolidaysBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.HolidaysBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorCopyHolidays = New System.Windows.Forms.ToolStripButton
        Me.cmdResetCols = New System.Windows.Forms.ToolStripButton
        Me.HolidateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.lblHolidate = New System.Windows.Forms.Label
        Me.HolidaysTableAdapter = New Labbie.LabbieDataSet2TableAdapters.HolidaysTableAdapter
        Me.dgvHolidays = New System.Windows.Forms.DataGridView
        Me.HolIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HolidateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HolidayDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DayOffDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.FixedDateDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ModifiedByDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ModifiedOnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        CType(Me.HolidaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HolidaysBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HolidaysBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HolidaysBindingNavigator.SuspendLayout()
        CType(Me.dgvHolidays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HolidaysBindingSource
        '
        Me.HolidaysBindingSource.DataMember = "Holidays"
        Me.HolidaysBindingSource.DataSource = Me.LabbieDataSet2
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'HolidaysBindingSource1
        '
        Me.HolidaysBindingSource1.DataMember = "Holidays"
        Me.HolidaysBindingSource1.DataSource = Me.LabbieDataSet2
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(42, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'HolidaysBindingNavigator
        '
        Me.HolidaysBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.HolidaysBindingNavigator.BindingSource = Me.HolidaysBindingSource
        Me.HolidaysBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.HolidaysBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.HolidaysBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.BindingNavigatorCopyHolidays, Me.cmdResetCols, Me.ToolStripButton1})
        Me.HolidaysBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.HolidaysBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.HolidaysBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.HolidaysBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.HolidaysBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.HolidaysBindingNavigator.Name = "HolidaysBindingNavigator"
        Me.HolidaysBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.HolidaysBindingNavigator.Size = New System.Drawing.Size(675, 25)
        Me.HolidaysBindingNavigator.Stretch = True
        Me.HolidaysBindingNavigator.TabIndex = 13
        Me.HolidaysBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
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
        'BindingNavigatorSaveItem
        '
        Me.BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorSaveItem.Enabled = False
        Me.BindingNavigatorSaveItem.Image = CType(resources.GetObject("BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorSaveItem.Name = "BindingNavigatorSaveItem"
        Me.BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorSaveItem.Text = "Save Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorCopyHolidays
        '
        Me.BindingNavigatorCopyHolidays.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorCopyHolidays.Image = My.Resources.Resources.PLUS
        Me.BindingNavigatorCopyHolidays.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BindingNavigatorCopyHolidays.Name = "BindingNavigatorCopyHolidays"
        Me.BindingNavigatorCopyHolidays.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorCopyHolidays.Text = "ToolStripButton1"
        Me.BindingNavigatorCopyHolidays.ToolTipText = "Copy All Holidays to the New Year"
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
        'HolidateDateTimePicker
        '
        Me.HolidateDateTimePicker.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HolidateDateTimePicker.CustomFormat = "dd MMM yyyy"
        Me.HolidateDateTimePicker.Enabled = False
        Me.HolidateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.HolidateDateTimePicker.Location = New System.Drawing.Point(434, 1)
        Me.HolidateDateTimePicker.Name = "HolidateDateTimePicker"
        Me.HolidateDateTimePicker.Size = New System.Drawing.Size(91, 20)
        Me.HolidateDateTimePicker.TabIndex = 14
        Me.HolidateDateTimePicker.Value = New Date(2007, 5, 2, 0, 0, 0, 0)
        Me.HolidateDateTimePicker.Visible = False
        '
        'lblHolidate
        '
        Me.lblHolidate.AutoSize = True
        Me.lblHolidate.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.lblHolidate.Location = New System.Drawing.Point(392, 5)
        Me.lblHolidate.Name = "lblHolidate"
        Me.lblHolidate.Size = New System.Drawing.Size(33, 13)
        Me.lblHolidate.TabIndex = 15
        Me.lblHolidate.Text = "Date:"
        Me.lblHolidate.Visible = False
        '
        'HolidaysTableAdapter
        '
        Me.HolidaysTableAdapter.ClearBeforeFill = True
        '
        'dgvHolidays
        '
        Me.dgvHolidays.AutoGenerateColumns = False
        Me.dgvHolidays.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvHolidays.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HolIDDataGridViewTextBoxColumn, Me.HolidateDataGridViewTextBoxColumn, Me.HolidayDataGridViewTextBoxColumn, Me.DayOffDataGridViewCheckBoxColumn, Me.FixedDateDataGridViewCheckBoxColumn, Me.ModifiedByDataGridViewTextBoxColumn, Me.ModifiedOnDataGridViewTextBoxColumn})
        Me.dgvHolidays.DataSource = Me.HolidaysBindingSource
        Me.dgvHolidays.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvHolidays.Location = New System.Drawing.Point(0, 25)
        Me.dgvHolidays.Name = "dgvHolidays"
        Me.dgvHolidays.Size = New System.Drawing.Size(675, 377)
        Me.dgvHolidays.TabIndex = 16
        '
        'HolIDDataGridViewTextBoxColumn
        '
        Me.HolIDDataGridViewTextBoxColumn.DataPropertyName = "HolID"
        Me.HolIDDataGridViewTextBoxColumn.HeaderText = "HolID"
        Me.HolIDDataGridViewTextBoxColumn.Name = "HolIDDataGridViewTextBoxColumn"
        Me.HolIDDataGridViewTextBoxColumn.Visible = False
        '
        'HolidateDataGridViewTextBoxColumn
        '
        Me.HolidateDataGridViewTextBoxColumn.DataPropertyName = "Holidate"
        Me.HolidateDataGridViewTextBoxColumn.HeaderText = "Holiday Date"
        Me.HolidateDataGridViewTextBoxColumn.Name = "HolidateDataGridViewTextBoxColumn"
        '
        'HolidayDataGridViewTextBoxColumn
        '
        Me.HolidayDataGridViewTextBoxColumn.DataPropertyName = "Holiday"
        Me.HolidayDataGridViewTextBoxColumn.HeaderText = "Holiday Name"
        Me.HolidayDataGridViewTextBoxColumn.Name = "HolidayDataGridViewTextBoxColumn"
        '
        'DayOffDataGridViewCheckBoxColumn
        '
        Me.DayOffDataGridViewCheckBoxColumn.DataPropertyName = "DayOff?"
        Me.DayOffDataGridViewCheckBoxColumn.HeaderText = "Day Off?"
        Me.DayOffDataGridViewCheckBoxColumn.Name = "DayOffDataGridViewCheckBoxColumn"
        '
        'FixedDateDataGridViewCheckBoxColumn
        '
        Me.FixedDateDataGridViewCheckBoxColumn.DataPropertyName = "FixedDate?"
        Me.FixedDateDataGridViewCheckBoxColumn.HeaderText = "Fixed"
        Me.FixedDateDataGridViewCheckBoxColumn.Name = "FixedDateDataGridViewCheckBoxColumn"
        '
        'ModifiedByDataGridViewTextBoxColumn
        '
        Me.ModifiedByDataGridViewTextBoxColumn.DataPropertyName = "ModifiedBy"
        Me.ModifiedByDataGridViewTextBoxColumn.HeaderText = "Modified By"
        Me.ModifiedByDataGridViewTextBoxColumn.Name = "ModifiedByDataGridViewTextBoxColumn"
        Me.ModifiedByDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ModifiedOnDataGridViewTextBoxColumn
        '
        Me.ModifiedOnDataGridViewTextBoxColumn.DataPropertyName = "ModifiedOn"
        Me.ModifiedOnDataGridViewTextBoxColumn.HeaderText = "Modified On"
        Me.ModifiedOnDataGridViewTextBoxColumn.Name = "ModifiedOnDataGridViewTextBoxColumn"
        Me.ModifiedOnDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'frmHolidays
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(675, 402)
        Me.Controls.Add(Me.dgvHolidays)
        Me.Controls.Add(Me.lblHolidate)
        Me.Controls.Add(Me.HolidateDateTimePicker)
        Me.Controls.Add(Me.HolidaysBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHolidays"
        Me.Text = "Holidays"
        CType(Me.HolidaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HolidaysBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HolidaysBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HolidaysBindingNavigator.ResumeLayout(False)
        Me.HolidaysBindingNavigator.PerformLayout()
        CType(Me.dgvHolidays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents HolidaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HolidaysTableAdapter As Labbie.LabbieDataSet2TableAdapters.HolidaysTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents HolidaysBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorCopyHolidays As System.Windows.Forms.ToolStripButton
    Friend WithEvents HolidateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblHolidate As System.Windows.Forms.Label
    Friend WithEvents cmdResetCols As System.Windows.Forms.ToolStripButton
    Friend WithEvents HolidaysBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents dgvHolidays As System.Windows.Forms.DataGridView
    Friend WithEvents HolIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HolidateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HolidayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DayOffDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FixedDateDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ModifiedByDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModifiedOnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
End Class
