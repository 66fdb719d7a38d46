Partial Class frmAsphaltTests
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtMassWet3 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassDry3 As System.Windows.Forms.TextBox
    Friend WithEvents txtBRD4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassSubm4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassWet4 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassDry4 As System.Windows.Forms.TextBox
    Friend WithEvents txtBRD5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassSubm5 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassWet5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtMassDry5 As System.Windows.Forms.TextBox
    Friend WithEvents txtBRD6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassSubm6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassWet6 As System.Windows.Forms.TextBox
    Friend WithEvents txtMassDry6 As System.Windows.Forms.TextBox
    Friend WithEvents AsphaltTestsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AsphaltTestsTableAdapter As Labbie.LabbieDataSet2TableAdapters.AsphaltTestsTableAdapter
    Friend WithEvents txtFlow12 As System.Windows.Forms.TextBox
    Friend WithEvents txtStab12 As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadKN12 As System.Windows.Forms.TextBox
    Friend WithEvents txtSDial12 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorr12 As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight12 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlow13 As System.Windows.Forms.TextBox
    Friend WithEvents txtStab13 As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadKN13 As System.Windows.Forms.TextBox
    Friend WithEvents txtSDial13 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorr13 As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight13 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlow23 As System.Windows.Forms.TextBox
    Friend WithEvents txtStab23 As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadKN23 As System.Windows.Forms.TextBox
    Friend WithEvents txtSDial23 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorr23 As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight23 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlow22 As System.Windows.Forms.TextBox
    Friend WithEvents txtStab22 As System.Windows.Forms.TextBox
    Friend WithEvents txtLoadKN22 As System.Windows.Forms.TextBox

End Class
