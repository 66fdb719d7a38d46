' The program's Crystal report rptSoilSummary (soil test summary), on the Crystal stand-in:
' designed on the table qrySoilSummary.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptSoilSummary
    Inherits ReportClass

    Public Sub New()
        DefineReport("qrySoilSummary")
    End Sub

End Class
