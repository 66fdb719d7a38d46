' The program's Crystal report rptSoilMDD (soil MOD / MDD results), on the Crystal stand-in:
' designed on the table qrySoilMOD.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptSoilMDD
    Inherits ReportClass

    Public Sub New()
        DefineReport("qrySoilMOD")
    End Sub

End Class
