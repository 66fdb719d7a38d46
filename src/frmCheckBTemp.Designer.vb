<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckBTemp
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
        Dim TempIDLabel As System.Windows.Forms.Label
        Dim SerialNoLabel As System.Windows.Forms.Label
        Dim DateTimeLabel As System.Windows.Forms.Label
        Dim BathLabel As System.Windows.Forms.Label
        Dim TempLabel As System.Windows.Forms.Label
        Dim CheckerLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheckBTemp))
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.CubeBathTempsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CubeBathTempsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CubeBathTempsTableAdapter
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.txtTempID = New System.Windows.Forms.TextBox
        Me.SerialNoTextBox = New System.Windows.Forms.TextBox
        Me.DateTimeDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.BathTextBox = New System.Windows.Forms.TextBox
        Me.TempTextBox = New System.Windows.Forms.TextBox
        Me.cboChecker = New System.Windows.Forms.ComboBox
        Me.UsersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UsersTableAdapter = New Labbie.LabbieDataSet2TableAdapters.UsersTableAdapter
        Me.TextBox1 = New System.Windows.Forms.TextBox
        TempIDLabel = New System.Windows.Forms.Label
        SerialNoLabel = New System.Windows.Forms.Label
        DateTimeLabel = New System.Windows.Forms.Label
        BathLabel = New System.Windows.Forms.Label
        TempLabel = New System.Windows.Forms.Label
        CheckerLabel = New System.Windows.Forms.Label
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CubeBathTempsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TempIDLabel
        '
        TempIDLabel.AutoSize = True
        TempIDLabel.Location = New System.Drawing.Point(55, 40)
        TempIDLabel.Name = "TempIDLabel"
        TempIDLabel.Size = New System.Drawing.Size(59, 13)
        TempIDLabel.TabIndex = 1
        TempIDLabel.Text = "Record ID:"
        '
        'SerialNoLabel
        '
        SerialNoLabel.AutoSize = True
        SerialNoLabel.Location = New System.Drawing.Point(9, 65)
        SerialNoLabel.Name = "SerialNoLabel"
        SerialNoLabel.Size = New System.Drawing.Size(105, 13)
        SerialNoLabel.TabIndex = 3
        SerialNoLabel.Text = "Instrument Serial No:"
        '
        'DateTimeLabel
        '
        DateTimeLabel.AutoSize = True
        DateTimeLabel.Location = New System.Drawing.Point(81, 90)
        DateTimeLabel.Name = "DateTimeLabel"
        DateTimeLabel.Size = New System.Drawing.Size(33, 13)
        DateTimeLabel.TabIndex = 5
        DateTimeLabel.Text = "Date:"
        '
        'BathLabel
        '
        BathLabel.AutoSize = True
        BathLabel.Location = New System.Drawing.Point(21, 115)
        BathLabel.Name = "BathLabel"
        BathLabel.Size = New System.Drawing.Size(93, 13)
        BathLabel.TabIndex = 7
        BathLabel.Text = "Cube Curing Bath:"
        '
        'TempLabel
        '
        TempLabel.AutoSize = True
        TempLabel.Location = New System.Drawing.Point(44, 140)
        TempLabel.Name = "TempLabel"
        TempLabel.Size = New System.Drawing.Size(70, 13)
        TempLabel.TabIndex = 9
        TempLabel.Text = "Temperature:"
        '
        'CheckerLabel
        '
        CheckerLabel.AutoSize = True
        CheckerLabel.Location = New System.Drawing.Point(64, 164)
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
        'CubeBathTempsBindingSource
        '
        Me.CubeBathTempsBindingSource.DataMember = "CubeBathTemps"
        Me.CubeBathTempsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'CubeBathTempsTableAdapter
        '
        Me.CubeBathTempsTableAdapter.ClearBeforeFill = True
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator.BindingSource = Me.CubeBathTempsBindingSource
        Me.BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorSaveItem})
        Me.BindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator.Size = New System.Drawing.Size(308, 25)
        Me.BindingNavigator.TabIndex = 2
        Me.BindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorSaveItem
        '
        Me.BindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorSaveItem.Enabled = False
        Me.BindingNavigatorSaveItem.Image = CType(resources.GetObject("BindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorSaveItem.Name = "BindingNavigatorSaveItem"
        Me.BindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorSaveItem.Text = "Save Data"
        '
        'txtTempID
        '
        Me.txtTempID.BackColor = System.Drawing.SystemColors.Control
        Me.txtTempID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBathTempsBindingSource, "TempID", True))
        Me.txtTempID.Location = New System.Drawing.Point(128, 35)
        Me.txtTempID.Name = "txtTempID"
        Me.txtTempID.ReadOnly = True
        Me.txtTempID.Size = New System.Drawing.Size(56, 20)
        Me.txtTempID.TabIndex = 2
        '
        'SerialNoTextBox
        '
        Me.SerialNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBathTempsBindingSource, "SerialNo", True))
        Me.SerialNoTextBox.Location = New System.Drawing.Point(128, 60)
        Me.SerialNoTextBox.Name = "SerialNoTextBox"
        Me.SerialNoTextBox.Size = New System.Drawing.Size(97, 20)
        Me.SerialNoTextBox.TabIndex = 4
        '
        'DateTimeDateTimePicker
        '
        Me.DateTimeDateTimePicker.CalendarTitleBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DateTimeDateTimePicker.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DateTimeDateTimePicker.CustomFormat = "dd MMM yyyy"
        Me.DateTimeDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CubeBathTempsBindingSource, "DateTime", True))
        Me.DateTimeDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimeDateTimePicker.Location = New System.Drawing.Point(128, 85)
        Me.DateTimeDateTimePicker.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.DateTimeDateTimePicker.Name = "DateTimeDateTimePicker"
        Me.DateTimeDateTimePicker.Size = New System.Drawing.Size(128, 20)
        Me.DateTimeDateTimePicker.TabIndex = 6
        '
        'BathTextBox
        '
        Me.BathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBathTempsBindingSource, "Bath", True))
        Me.BathTextBox.Location = New System.Drawing.Point(128, 110)
        Me.BathTextBox.Name = "BathTextBox"
        Me.BathTextBox.Size = New System.Drawing.Size(111, 20)
        Me.BathTextBox.TabIndex = 8
        '
        'TempTextBox
        '
        Me.TempTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBathTempsBindingSource, "Temp", True))
        Me.TempTextBox.Location = New System.Drawing.Point(128, 135)
        Me.TempTextBox.Name = "TempTextBox"
        Me.TempTextBox.Size = New System.Drawing.Size(111, 20)
        Me.TempTextBox.TabIndex = 10
        '
        'cboChecker
        '
        Me.cboChecker.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cboChecker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CubeBathTempsBindingSource, "Checker", True))
        Me.cboChecker.DataSource = Me.UsersBindingSource
        Me.cboChecker.DisplayMember = "UserName"
        Me.cboChecker.FormattingEnabled = True
        Me.cboChecker.Location = New System.Drawing.Point(128, 160)
        Me.cboChecker.Name = "cboChecker"
        Me.cboChecker.Size = New System.Drawing.Size(128, 21)
        Me.cboChecker.TabIndex = 14
        Me.cboChecker.ValueMember = "UserName"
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
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(16, 215)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(288, 30)
        Me.TextBox1.TabIndex = 13
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "If equipment does not fall within the required specification, please inform super" & _
            "visor."
        '
        'frmCheckBTemp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(308, 248)
        Me.Controls.Add(Me.cboChecker)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(TempIDLabel)
        Me.Controls.Add(Me.txtTempID)
        Me.Controls.Add(SerialNoLabel)
        Me.Controls.Add(Me.SerialNoTextBox)
        Me.Controls.Add(DateTimeLabel)
        Me.Controls.Add(Me.DateTimeDateTimePicker)
        Me.Controls.Add(BathLabel)
        Me.Controls.Add(Me.BathTextBox)
        Me.Controls.Add(TempLabel)
        Me.Controls.Add(Me.TempTextBox)
        Me.Controls.Add(CheckerLabel)
        Me.Controls.Add(Me.BindingNavigator)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCheckBTemp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Curing Bath Temperature"
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CubeBathTempsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        CType(Me.UsersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents CubeBathTempsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CubeBathTempsTableAdapter As Labbie.LabbieDataSet2TableAdapters.CubeBathTempsTableAdapter
    Friend WithEvents BindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents BindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtTempID As System.Windows.Forms.TextBox
    Friend WithEvents SerialNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TempTextBox As System.Windows.Forms.TextBox
    Friend WithEvents cboChecker As System.Windows.Forms.ComboBox
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As Labbie.LabbieDataSet2TableAdapters.UsersTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
