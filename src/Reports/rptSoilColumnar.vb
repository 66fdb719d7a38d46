' The program's Crystal report rptSoilColumnar (the columnar soil, asphalt and other test sheets, up to
' six samples side by side), on the Crystal stand-in: designed on the table tblSoilColumnar.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptSoilColumnar
    Inherits ReportClass

    Public Sub New()
        DefineReport("tblSoilColumnar")
    End Sub

End Class
