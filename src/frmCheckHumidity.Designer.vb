<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckHumidity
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
        Dim HumIDLabel As System.Windows.Forms.Label
        Dim SerialNoLabel As System.Windows.Forms.Label
        Dim DateTimeLabel As System.Windows.Forms.Label
        Dim ChamberLabel As System.Windows.Forms.Label
        Dim HumidityLabel As System.Windows.Forms.Label
        Dim CheckerLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheckHumidity))
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.CubeHumidityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CubeHumidityTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CubeHumidityTableAdapter
        Me.CubeHumidityBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CubeHumidityBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.HumIDTextBox = New System.Windows.Forms.TextBox
        Me.SerialNoTextBox = New System.Windows.Forms.TextBox
        Me.DateTimeDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.ChamberTextBox = New System.Windows.Forms.TextBox
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New Labbie.LabbieDataSet2TableAdapters.UsersTableAdapter
        Me.CubeHumidityBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.HumidityTextBox = New System.Windows.Forms.TextBox
        Me.cboChecker = New System.Windows.Forms.ComboBox
        HumIDLabel = New System.Windows.Forms.Label
        SerialNoLabel = New System.Windows.Forms.Label
        DateTimeLabel = New System.Windows.Forms.Label
        ChamberLabel = New System.Windows.Forms.Label
        HumidityLabel = New System.Windows.Forms.Label
        CheckerLabel = New System.Windows.Forms.Label
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CubeHumidityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CubeHumidityBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CubeHumidityBindingNavigator.SuspendLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CubeHumidityBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'HumIDLabel
        '
        HumIDLabel.AutoSize = True
        HumIDLabel.Location = New System.Drawing.Point(24, 49)
        HumIDLabel.Name = "HumIDLabel"
        HumIDLabel.Size = New System.Drawing.Size(59, 13)
        HumIDLabel.TabIndex = 1
        HumIDLabel.Text = "Record ID:"
        '
        'SerialNoLabel
        '
        SerialNoLabel.AutoSize = True
        SerialNoLabel.Location = New System.Drawing.Point(31, 73)
        SerialNoLabel.Name = "SerialNoLabel"
        SerialNoLabel.Size = New System.Drawing.Size(53, 13)
        SerialNoLabel.TabIndex = 3
        SerialNoLabel.Text = "Serial No:"
        '
        'DateTimeLabel
        '
        DateTimeLabel.AutoSize = True
        DateTimeLabel.Location = New System.Drawing.Point(50, 96)
        DateTimeLabel.Name = "DateTimeLabel"
        DateTimeLabel.Size = New System.Drawing.Size(33, 13)
        DateTimeLabel.TabIndex = 5
        DateTimeLabel.Text = "Date:"
        '
        'ChamberLabel
        '
        ChamberLabel.AutoSize = True
        ChamberLabel.Location = New System.Drawing.Point(32, 117)
        ChamberLabel.Name = "ChamberLabel"
        ChamberLabel.Size = New System.Drawing.Size(52, 13)
        ChamberLabel.TabIndex = 7
        ChamberLabel.Text = "Chamber:"
        '
        'HumidityLabel
        '
        HumidityLabel.AutoSize = True
        HumidityLabel.Location = New System.Drawing.Point(23, 144)
        HumidityLabel.Name = "HumidityLabel"
        HumidityLabel.Size = New System.Drawing.Size(61, 13)
        HumidityLabel.TabIndex = 9
        HumidityLabel.Text = "Humidity %:"
        '
        'CheckerLabel
        '
        CheckerLabel.AutoSize = True
        CheckerLabel.Location = New System.Drawing.Point(34, 167)
        CheckerLabel.Name = "CheckerLabel"
        CheckerLabel.Size = New System.Drawing.Size(50, 13)
        CheckerLabel.TabIndex = 11
        CheckerLabel.Text = "Checker:"
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CubeHumidityBindingSource
        '
        Me.CubeHumidityBindingSource.DataMember = "CubeHumidity"
        Me.CubeHumidityBindingSource.DataSource = Me.LabbieDataSet2
        '
        'CubeHumidityTableAdapter
        '
        Me.CubeHumidityTableAdapter.ClearBeforeFill = True
        '
        'CubeHumidityBindingNavigator
        '
        Me.CubeHumidityBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.CubeHumidityBindingNavigator.BindingSource = Me.CubeHumidityBindingSource
        Me.CubeHumidityBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.CubeHumidityBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.CubeHumidityBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.CubeHumidityBindingNavigatorSaveItem})
        Me.CubeHumidityBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.CubeHumidityBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.CubeHumidityBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.CubeHumidityBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.CubeHumidityBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.CubeHumidityBindingNavigator.Name = "CubeHumidityBindingNavigator"
        Me.CubeHumidityBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.CubeHumidityBindingNavigator.Size = New System.Drawing.Size(311, 25)
        Me.CubeHumidityBindingNavigator.TabIndex = 0
        Me.CubeHumidityBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(34, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'CubeHumidityBindingNavigatorSaveItem
        '
        Me.CubeHumidityBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CubeHumidityBindingNavigatorSaveItem.Image = CType(resources.GetObject("CubeHumidityBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.CubeHumidityBindingNavigatorSaveItem.Name = "CubeHumidityBindingNavigatorSaveItem"
        Me.CubeHumidityBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.CubeHumidityBindingNavigatorSaveItem.Text = "Save Data"
        '
        'HumIDTextBox
        '
        Me.HumIDTextBox.BackColor = System.Drawing.SystemColors.Control
        Me.HumIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeHumidityBindingSource, "HumID", True))
        Me.HumIDTextBox.Location = New System.Drawing.Point(93, 43)
        Me.HumIDTextBox.Name = "HumIDTextBox"
        Me.HumIDTextBox.ReadOnly = True
        Me.HumIDTextBox.Size = New System.Drawing.Size(84, 20)
        Me.HumIDTextBox.TabIndex = 2
        '
        'SerialNoTextBox
        '
        Me.SerialNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeHumidityBindingSource, "SerialNo", True))
        Me.SerialNoTextBox.Location = New System.Drawing.Point(93, 67)
        Me.SerialNoTextBox.Name = "SerialNoTextBox"
        Me.SerialNoTextBox.Size = New System.Drawing.Size(85, 20)
        Me.SerialNoTextBox.TabIndex = 4
        '
        'DateTimeDateTimePicker
        '
        Me.DateTimeDateTimePicker.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DateTimeDateTimePicker.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DateTimeDateTimePicker.CustomFormat = "dd MMM yyyy"
        Me.DateTimeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CubeHumidityBindingSource, "DateTime", True))
        Me.DateTimeDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeDateTimePicker.Location = New System.Drawing.Point(93, 91)
        Me.DateTimeDateTimePicker.Name = "DateTimeDateTimePicker"
        Me.DateTimeDateTimePicker.Size = New System.Drawing.Size(144, 20)
        Me.DateTimeDateTimePicker.TabIndex = 6
        '
        'ChamberTextBox
        '
        Me.ChamberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeHumidityBindingSource, "Chamber", True))
        Me.ChamberTextBox.Location = New System.Drawing.Point(93, 115)
        Me.ChamberTextBox.Name = "ChamberTextBox"
        Me.ChamberTextBox.Size = New System.Drawing.Size(145, 20)
        Me.ChamberTextBox.TabIndex = 8
        '
        'UsersBindingSource
        '
        Me.UsersBindingSource.DataMember = "Users"
        Me.UsersBindingSource.DataSource = Me.LabbieDataSet2
        '
        'UsersTableAdapter
        '
        Me.UsersTableAdapter.ClearBeforeFill = True
        '
        'CubeHumidityBindingSource1
        '
        Me.CubeHumidityBindingSource1.DataMember = "CubeHumidity"
        Me.CubeHumidityBindingSource1.DataSource = Me.LabbieDataSet2
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(14, 222)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(281, 30)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "If equipment does not fall within the required specification, please inform super" & _
            "visor."
        '
        'HumidityTextBox
        '
        Me.HumidityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeHumidityBindingSource, "Humidity", True))
        Me.HumidityTextBox.Location = New System.Drawing.Point(93, 139)
        Me.HumidityTextBox.Name = "HumidityTextBox"
        Me.HumidityTextBox.Size = New System.Drawing.Size(82, 20)
        Me.HumidityTextBox.TabIndex = 15
        '
        'cboChecker
        '
        Me.cboChecker.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboChecker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeHumidityBindingSource, "Checker", True))
        Me.cboChecker.DataSource = Me.UsersBindingSource
        Me.cboChecker.DisplayMember = "UserName"
        Me.cboChecker.FormattingEnabled = True
        Me.cboChecker.Location = New System.Drawing.Point(92, 163)
        Me.cboChecker.Name = "cboChecker"
        Me.cboChecker.Size = New System.Drawing.Size(128, 21)
        Me.cboChecker.TabIndex = 16
        Me.cboChecker.ValueMember = "UserName"
        '
        'frmCheckHumidity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(311, 262)
        Me.Controls.Add(Me.cboChecker)
        Me.Controls.Add(Me.HumidityTextBox)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(HumIDLabel)
        Me.Controls.Add(Me.HumIDTextBox)
        Me.Controls.Add(SerialNoLabel)
        Me.Controls.Add(Me.SerialNoTextBox)
        Me.Controls.Add(DateTimeLabel)
        Me.Controls.Add(Me.DateTimeDateTimePicker)
        Me.Controls.Add(ChamberLabel)
        Me.Controls.Add(Me.ChamberTextBox)
        Me.Controls.Add(HumidityLabel)
        Me.Controls.Add(CheckerLabel)
        Me.Controls.Add(Me.CubeHumidityBindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCheckHumidity"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cube Curing Chamber Humidity"
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CubeHumidityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CubeHumidityBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CubeHumidityBindingNavigator.ResumeLayout(False)
        Me.CubeHumidityBindingNavigator.PerformLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CubeHumidityBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents CubeHumidityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CubeHumidityTableAdapter As Labbie.LabbieDataSet2TableAdapters.CubeHumidityTableAdapter
    Friend WithEvents CubeHumidityBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CubeHumidityBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents HumIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SerialNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ChamberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As Labbie.LabbieDataSet2TableAdapters.UsersTableAdapter
    Friend WithEvents CubeHumidityBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents HumidityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cboChecker As System.Windows.Forms.ComboBox

End Class
