' The program's Crystal report rptCubeReceivingR1 (cube receiving), on the Crystal stand-in:
' designed on the table qryCubeReceive1.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCubeReceivingR1
    Inherits ReportClass

    Public Sub New()
        DefineReport("qryCubeReceive1")
    End Sub

End Class
