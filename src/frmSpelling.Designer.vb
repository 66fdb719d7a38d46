<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpelling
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
        Me.cmdIgnoreOnce = New System.Windows.Forms.Button
        Me.cmdIgnoreAll = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdChange = New System.Windows.Forms.Button
        Me.cmdChangeAll = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtNotDictionary = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lstSuggestions = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtEdit = New System.Windows.Forms.TextBox
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.DictionaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DictionaryTableAdapter = New Labbie.LabbieDataSet2TableAdapters.DictionaryTableAdapter
        Me.cmdStart = New System.Windows.Forms.Button
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DictionaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdIgnoreOnce
        '
        Me.cmdIgnoreOnce.Location = New System.Drawing.Point(168, 56)
        Me.cmdIgnoreOnce.Name = "cmdIgnoreOnce"
        Me.cmdIgnoreOnce.Size = New System.Drawing.Size(104, 23)
        Me.cmdIgnoreOnce.TabIndex = 0
        Me.cmdIgnoreOnce.Text = "&Ignore Once"
        Me.cmdIgnoreOnce.UseVisualStyleBackColor = True
        '
        'cmdIgnoreAll
        '
        Me.cmdIgnoreAll.Location = New System.Drawing.Point(168, 80)
        Me.cmdIgnoreAll.Name = "cmdIgnoreAll"
        Me.cmdIgnoreAll.Size = New System.Drawing.Size(104, 23)
        Me.cmdIgnoreAll.TabIndex = 1
        Me.cmdIgnoreAll.Text = "I&gnore All"
        Me.cmdIgnoreAll.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.Location = New System.Drawing.Point(168, 104)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(104, 23)
        Me.cmdAdd.TabIndex = 2
        Me.cmdAdd.Text = "&Add to Dinctionary"
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'cmdChange
        '
        Me.cmdChange.Location = New System.Drawing.Point(168, 160)
        Me.cmdChange.Name = "cmdChange"
        Me.cmdChange.Size = New System.Drawing.Size(104, 23)
        Me.cmdChange.TabIndex = 3
        Me.cmdChange.Text = "&Change "
        Me.cmdChange.UseVisualStyleBackColor = True
        '
        'cmdChangeAll
        '
        Me.cmdChangeAll.Location = New System.Drawing.Point(168, 184)
        Me.cmdChangeAll.Name = "cmdChangeAll"
        Me.cmdChangeAll.Size = New System.Drawing.Size(104, 23)
        Me.cmdChangeAll.TabIndex = 4
        Me.cmdChangeAll.Text = "Change A&ll"
        Me.cmdChangeAll.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(168, 208)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(104, 23)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtNotDictionary
        '
        Me.txtNotDictionary.Location = New System.Drawing.Point(8, 104)
        Me.txtNotDictionary.Name = "txtNotDictionary"
        Me.txtNotDictionary.Size = New System.Drawing.Size(144, 20)
        Me.txtNotDictionary.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 88)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Not in &Dictionary:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Suggestio&ns:"
        '
        'lstSuggestions
        '
        Me.lstSuggestions.FormattingEnabled = True
        Me.lstSuggestions.Location = New System.Drawing.Point(8, 144)
        Me.lstSuggestions.Name = "lstSuggestions"
        Me.lstSuggestions.ScrollAlwaysVisible = True
        Me.lstSuggestions.Size = New System.Drawing.Size(144, 95)
        Me.lstSuggestions.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "&Edit Sentence"
        '
        'txtEdit
        '
        Me.txtEdit.Location = New System.Drawing.Point(8, 16)
        Me.txtEdit.Multiline = True
        Me.txtEdit.Name = "txtEdit"
        Me.txtEdit.Size = New System.Drawing.Size(144, 60)
        Me.txtEdit.TabIndex = 12
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.EnforceConstraints = False
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DictionaryBindingSource
        '
        Me.DictionaryBindingSource.DataMember = "Dictionary"
        Me.DictionaryBindingSource.DataSource = Me.LabbieDataSet2
        '
        'DictionaryTableAdapter
        '
        Me.DictionaryTableAdapter.ClearBeforeFill = True
        '
        'cmdStart
        '
        Me.cmdStart.Location = New System.Drawing.Point(168, 16)
        Me.cmdStart.Name = "cmdStart"
        Me.cmdStart.Size = New System.Drawing.Size(104, 23)
        Me.cmdStart.TabIndex = 13
        Me.cmdStart.Text = "Start"
        Me.cmdStart.UseVisualStyleBackColor = True
        '
        'frmSpelling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(279, 248)
        Me.Controls.Add(Me.cmdStart)
        Me.Controls.Add(Me.txtEdit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lstSuggestions)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNotDictionary)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdChangeAll)
        Me.Controls.Add(Me.cmdChange)
        Me.Controls.Add(Me.cmdAdd)
        Me.Controls.Add(Me.cmdIgnoreAll)
        Me.Controls.Add(Me.cmdIgnoreOnce)
        Me.Name = "frmSpelling"
        Me.Text = "Spelling:"
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DictionaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdIgnoreOnce As System.Windows.Forms.Button
    Friend WithEvents cmdIgnoreAll As System.Windows.Forms.Button
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents cmdChange As System.Windows.Forms.Button
    Friend WithEvents cmdChangeAll As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtNotDictionary As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstSuggestions As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtEdit As System.Windows.Forms.TextBox
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents DictionaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DictionaryTableAdapter As Labbie.LabbieDataSet2TableAdapters.DictionaryTableAdapter
    Friend WithEvents cmdStart As System.Windows.Forms.Button
End Class
