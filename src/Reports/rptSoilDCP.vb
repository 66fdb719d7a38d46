' The program's Crystal report rptSoilDCP (DCP test results), on the Crystal stand-in:
' designed on the table qryDCPTest.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptSoilDCP
    Inherits ReportClass

    Public Sub New()
        DefineReport("qryDCPTest")
    End Sub

End Class
