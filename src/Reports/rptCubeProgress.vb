' The program's Crystal report rptCubeProgress (cube batch progress), on the Crystal stand-in:
' designed on the table qryBatchCubes2.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCubeProgress
    Inherits ReportClass

    Public Sub New()
        DefineReport("qryBatchCubes2")
    End Sub

End Class
