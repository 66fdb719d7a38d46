' The program's Crystal report rptCubeStrengthLetterHead (cube strength results with the letterhead; read from the database file), on the Crystal stand-in:
' designed on the table qryCubeStrengh.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCubeStrengthLetterHead
    Inherits ReportClass

    Public Sub New()
        DefineReport("qryCubeStrengh", "txtFaxed", "txtMailed", "RejetedApproved")
    End Sub

End Class
