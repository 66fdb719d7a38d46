' The program's Crystal report rptSoilIndicRoad (road indicator), on the Crystal stand-in:
' designed on the table qrySoilSummary.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptSoilIndicRoad
    Inherits ReportClass

    Public Sub New()
        DefineReport("qrySoilSummary")
    End Sub

End Class
