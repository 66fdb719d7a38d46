Partial Class frmProjects
    Inherits System.Windows.Forms.Form

    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents BindingNavigatorMerge As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdResetCols As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdPriceList As System.Windows.Forms.Button
    Friend WithEvents cmdAddPrices As System.Windows.Forms.Button
    Friend WithEvents cmdStats As System.Windows.Forms.Button
    Friend WithEvents grpContacts As System.Windows.Forms.GroupBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents StoreMthsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblPhysicalAddress As System.Windows.Forms.Label
    Friend WithEvents lblContactName As System.Windows.Forms.Label
    Friend WithEvents lblContactTel As System.Windows.Forms.Label
    Friend WithEvents lblContactCell As System.Windows.Forms.Label
    Friend WithEvents ContactNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactTelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactCellTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Physical1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Physical2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Physical3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhysicalCityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents grpSamples As System.Windows.Forms.GroupBox
    Friend WithEvents chkCollected As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrinted As System.Windows.Forms.CheckBox
    Friend WithEvents chkFaxed As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmailed As System.Windows.Forms.CheckBox
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents grpPayMethod As System.Windows.Forms.GroupBox
    Friend WithEvents optPayMethod1 As System.Windows.Forms.RadioButton
    Friend WithEvents optPayMethod2 As System.Windows.Forms.RadioButton
    Friend WithEvents grpOrderMethod As System.Windows.Forms.GroupBox
    Friend WithEvents optOrderMethod1 As System.Windows.Forms.RadioButton
    Friend WithEvents optOrderMethod2 As System.Windows.Forms.RadioButton
    Friend WithEvents chkCheckDups As System.Windows.Forms.CheckBox
    Friend WithEvents cmdCheckDups As System.Windows.Forms.Button
    Friend WithEvents cmdBindNavRefresh As System.Windows.Forms.ToolStripButton

End Class
