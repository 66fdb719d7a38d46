' The program's Crystal report rptPressVer (press verifications), on the Crystal stand-in:
' designed on the table CubePressChecks.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptPressVer
    Inherits ReportClass

    Public Sub New()
        DefineReport("CubePressChecks")
    End Sub

End Class
