' The program's Crystal report rptCubeStrengthNoLttrHead (cube strength results without the letterhead;
' read from the database file), on the Crystal stand-in: designed on the table qryCubeStrengh.
Imports CrystalDecisions.CrystalReports.Engine

Public Class rptCubeStrengthNoLttrHead
    Inherits ReportClass

    Public Sub New()
        DefineReport("qryCubeStrengh", "txtFaxed", "txtMailed", "RejetedApproved")
        DefineSection("PageHeader")
        DefineSection("PageFooter")
    End Sub

    Public ReadOnly Property PageHeader() As Section
        Get
            Return ReportDefinition.Sections("PageHeader")
        End Get
    End Property

    Public ReadOnly Property PageFooter() As Section
        Get
            Return ReportDefinition.Sections("PageFooter")
        End Get
    End Property

End Class
