' The program's Crystal report rptCubeVariation (cube strength variation graphs; read from the database file or given LabbieDataSet2), on the Crystal stand-in:
' designed on the table qryCubeStrengh.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCubeVariation
    Inherits ReportClass

    Public Sub New()
        DefineReport("qryCubeStrengh")
    End Sub

End Class
