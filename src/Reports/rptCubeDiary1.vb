' The program's Crystal report rptCubeDiary1 (cube crushing diary), on the Crystal stand-in:
' designed on the table Cubes.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCubeDiary1
    Inherits ReportClass

    Public Sub New()
        DefineReport("Cubes")
    End Sub

End Class
