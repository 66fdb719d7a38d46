Partial Class frmTestCBR
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtPenProc571 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB698 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenProc635 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB508 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenProc508 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenProc698 As System.Windows.Forms.TextBox
    Friend WithEvents txtPMould1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPMould2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPMould3 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtPenProc444 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenProc381 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenProc317 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB444 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB317 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB381 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenProc762 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod762 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB762 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod063 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod127 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod190 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod254 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB127 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod381 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenMod444 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenNRB190 As System.Windows.Forms.TextBox
    Friend WithEvents txtPenProc127 As System.Windows.Forms.TextBox
End Class
