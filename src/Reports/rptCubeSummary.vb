' The program's Crystal report rptCubeSummary (monthly cube statistics), on the Crystal stand-in:
' designed on the table qryCubeMonthStats.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCubeSummary
    Inherits ReportClass

    Public Sub New()
        DefineReport("qryCubeMonthStats")
    End Sub

End Class
