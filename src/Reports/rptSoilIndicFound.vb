' The program's Crystal report rptSoilIndicFound (foundation indicator), on the Crystal stand-in:
' designed on the table qrySoilSummary.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptSoilIndicFound
    Inherits ReportClass

    Public Sub New()
        DefineReport("qrySoilSummary")
    End Sub

End Class
