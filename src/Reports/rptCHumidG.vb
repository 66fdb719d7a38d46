' The program's Crystal report rptCHumidG (cube room humidity graph), on the Crystal stand-in:
' designed on the table CubeHumidity.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCHumidG
    Inherits ReportClass

    Public Sub New()
        DefineReport("CubeHumidity")
    End Sub

End Class
