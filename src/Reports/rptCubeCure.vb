' The program's Crystal report rptCubeCure (cube bath temperature chart), on the Crystal stand-in:
' designed on the table CubeBathTemps.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCubeCure
    Inherits ReportClass

    Public Sub New()
        DefineReport("CubeBathTemps")
    End Sub

End Class
