' The program's Crystal report rptSoilIndicatorAll (extended foundation indicator), on the Crystal stand-in:
' designed on the table qrySoilSummary.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptSoilIndicatorAll
    Inherits ReportClass

    Public Sub New()
        DefineReport("qrySoilSummary")
    End Sub

End Class
