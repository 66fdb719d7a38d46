' Stand-in for CrystalDecisions.Windows.Forms.CrystalReportViewer (SAP Crystal Reports' viewer control):
' shows the rows of its report in a grid, filtered by the SelectionFormula, and prints them.
Imports System.Text.RegularExpressions
Imports CrystalDecisions.CrystalReports.Engine

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly Grid As New DataGridView
        Private Source As Object
        Private Formula As String = ""
        Private Rows As DataView

        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean
        Public Property EnableDrillDown() As Boolean
        Public Property ShowGroupTreeButton() As Boolean
        Public Property ViewTimeSelectionFormula() As String = ""

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.ReadOnly = True
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            ' A picture column that holds no readable image (an Access OLE wrapper) stays blank.
            AddHandler Grid.DataError, Sub(sender As Object, e As DataGridViewDataErrorEventArgs) e.ThrowException = False
            Controls.Add(Grid)
        End Sub

        Public Property ReportSource() As Object
            Get
                Return Source
            End Get
            Set(ByVal value As Object)
                Source = value
                RefreshReport()
            End Set
        End Property

        Public Property SelectionFormula() As String
            Get
                Return Formula
            End Get
            Set(ByVal value As String)
                Formula = value
            End Set
        End Property

        ' Reads the report's rows again and applies the selection formula.
        Public Sub RefreshReport()
            Dim Report As ReportDocument = TryCast(Source, ReportDocument)
            Rows = Nothing
            Grid.DataSource = Nothing
            If Report Is Nothing Then Exit Sub
            Try
                Dim Table As DataTable = Report.GetRows()
                Rows = New DataView(Table)
                Rows.RowFilter = ToRowFilter(Formula, Table)
                Grid.DataSource = Rows
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Crystal Report Viewer")
            End Try
        End Sub

        Public Function GetCurrentPageNumber() As Integer
            Return If(Rows Is Nothing, 0, 1)
        End Function

        Public Sub PrintReport()
            Dim Report As ReportDocument = TryCast(Source, ReportDocument)
            If Report Is Nothing Or Rows Is Nothing Then Exit Sub
            Report.PrintRows(Rows, 1, True)
        End Sub

        ' Turns a Crystal record selection formula (the forms the program builds: {Table.Field}, and/or/not,
        ' comparisons, in [..], Between, Date(..)/DateTime(..), quoted strings, #dates#) into a DataView filter.
        Friend Shared Function ToRowFilter(ByVal Formula As String, ByVal Table As DataTable) As String
            Dim Parts() As String = Regex.Split(Formula, "('(?:[^']|'')*'|#[^#]*#)")
            For I As Integer = 0 To Parts.Length - 1 Step 2
                Dim P As String = Parts(I)
                P = Regex.Replace(P, "\bin\s*\[([^\]]*)\]", "IN ($1)", RegexOptions.IgnoreCase)
                P = Regex.Replace(P, "\bDate(?:Time)?\s*\(\s*(\d+)\s*,\s*(\d+)\s*,\s*(\d+)\s*(?:,\s*(\d+)\s*,\s*(\d+)\s*,\s*(\d+)\s*)?\)", _
                    Function(M As Match) "#" & M.Groups(2).Value & "/" & M.Groups(3).Value & "/" & M.Groups(1).Value & _
                        If(M.Groups(4).Success, " " & M.Groups(4).Value & ":" & M.Groups(5).Value & ":" & M.Groups(6).Value, "") & "#", _
                    RegexOptions.IgnoreCase)
                P = Regex.Replace(P, "\{([^}.]+)\.([^}]+)\}|\[(\w+)\.([^\]]+)\]|(?<![\w\[])([A-Za-z_]\w*)\.([A-Za-z_]\w*\??)", _
                    Function(M As Match) ColumnRef(Table, M))
                Parts(I) = P
            Next
            Dim Result As String = String.Join("", Parts)
            ' X Between a And b
            Result = Regex.Replace(Result, "(\[[^\]]+\]|\w+)\s+Between\s+(#[^#]*#|'(?:[^']|'')*'|\S+)\s+And\s+(#[^#]*#|'(?:[^']|'')*'|\S+)", _
                "($1 >= $2 AND $1 <= $3)", RegexOptions.IgnoreCase)
            Return Result
        End Function

        ' {Table.Field}: the column named Table.Field where the rows have one (Jet's name for a duplicate), else Field.
        Private Shared Function ColumnRef(ByVal Table As DataTable, ByVal M As Match) As String
            Dim T As String = M.Groups(1).Value & M.Groups(3).Value & M.Groups(5).Value
            Dim F As String = M.Groups(2).Value & M.Groups(4).Value & M.Groups(6).Value
            Dim Col As String = If(Table.Columns.Contains(T & "." & F), T & "." & F, F)
            Return "[" & Col.Replace("\", "\\").Replace("]", "\]") & "]"
        End Function

    End Class

End Namespace
