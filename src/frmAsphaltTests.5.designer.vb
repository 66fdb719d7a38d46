Partial Class frmAsphaltTests
    Inherits System.Windows.Forms.Form

    Friend WithEvents cmdCalcMarshall As System.Windows.Forms.Button
    Friend WithEvents chkGroup11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup13 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup16 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup15 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup14 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup26 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup25 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup24 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup23 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup22 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGroup21 As System.Windows.Forms.CheckBox
    Friend WithEvents cboTesterRice As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtDiam As System.Windows.Forms.TextBox
    Friend WithEvents cboTesterITS As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtSerialScale As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtSerialHammer As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtSerialVernier As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtSerialMould1 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtSerialPress As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtSerialMould2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerialMould3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerialMould6 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerialMould5 As System.Windows.Forms.TextBox
End Class
