' The program's Crystal report rptInvoiceSubtots (invoices with subtotals), on the Crystal stand-in:
' designed on the table InvoiceRptQry.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptInvoiceSubtots
    Inherits ReportClass

    Public Sub New()
        DefineReport("InvoiceRptQry")
    End Sub

End Class
