' The program's Crystal report rptCubeReceivingRD1 (cubes received, with the invoice items subreport),
' on the Crystal stand-in: designed on the table qryCubeReceive1, its subreport on InvoiceItems.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCubeReceivingRD1
    Inherits ReportClass

    Public Sub New()
        DefineReport("qryCubeReceive1")
        DefineSubreport("rptCubeReceivingRDSub", "InvoiceItems")
    End Sub

End Class
