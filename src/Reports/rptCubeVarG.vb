' The program's Crystal report rptCubeVarG (cube variation graph), on the Crystal stand-in:
' designed on the table Cubes.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCubeVarG
    Inherits ReportClass

    Public Sub New()
        DefineReport("Cubes")
    End Sub

End Class
