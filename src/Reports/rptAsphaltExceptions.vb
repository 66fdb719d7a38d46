' The program's Crystal report rptAsphaltExceptions (asphalt samples with no test results), on the
' Crystal stand-in: designed on the table Samples.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptAsphaltExceptions
    Inherits ReportClass

    Public Sub New()
        DefineReport("Samples")
    End Sub

End Class
