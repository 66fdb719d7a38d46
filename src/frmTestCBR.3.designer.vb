Partial Class frmTestCBR
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtMassTinWet1 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmdLinkMod As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cboMouldNo3 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMouldNo2 As System.Windows.Forms.ComboBox
    Friend WithEvents cboMouldNo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtDryDens3 As System.Windows.Forms.TextBox
    Friend WithEvents txtWetDens3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMouldVol3 As System.Windows.Forms.TextBox
    Friend WithEvents txtDryDens2 As System.Windows.Forms.TextBox
    Friend WithEvents txtMouldVol2 As System.Windows.Forms.TextBox
    Friend WithEvents txtWetDens2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPercComp3 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtPercComp1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPercSwell3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPercSwell2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPercSwell1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFinalSwell2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPercComp2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStartSwell1 As System.Windows.Forms.TextBox
    Friend WithEvents txtStartSwell2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStartSwell3 As System.Windows.Forms.TextBox
    Friend WithEvents txtFinalSwell3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMould1 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassMouldWet1 As System.Windows.Forms.TextBox
End Class
