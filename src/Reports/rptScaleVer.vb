' The program's Crystal report rptScaleVer (scale verifications), on the Crystal stand-in:
' designed on the table ScaleChecks.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptScaleVer
    Inherits ReportClass

    Public Sub New()
        DefineReport("ScaleChecks")
    End Sub

End Class
