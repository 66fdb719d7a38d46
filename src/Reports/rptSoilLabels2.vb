' The program's Crystal report rptSoilLabels2 (soil sample labels), on the Crystal stand-in:
' designed on the table qrySoilSummary.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptSoilLabels2
    Inherits ReportClass

    Public Sub New()
        DefineReport("qrySoilSummary")
    End Sub

End Class
