' Stand-in for CrystalDecisions.CrystalReports.Engine (SAP Crystal Reports' report engine), not a renderer:
' a report names the table it is designed on, its report objects, sections and subreports, and gives the
' rows it was given (SetDataSource) or reads that table from the database file that SetConnection names.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports CrystalDecisions.Shared

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private ReadOnly Connections As New DataSourceConnections
        Private ReadOnly Definition As New ReportDefinition
        Private ReadOnly SubreportList As New Subreports
        Private ReadOnly Options As New PrintOptions
        Private DataSource As Object
        ' The table (or saved query) the report is designed on.
        Friend TableName As String = ""
        Friend ReportName As String = ""

        Public ReadOnly Property DataSourceConnections() As DataSourceConnections
            Get
                Return Connections
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return Definition
            End Get
        End Property

        Public ReadOnly Property Subreports() As Subreports
            Get
                Return SubreportList
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return Options
            End Get
        End Property

        Public ReadOnly Property Name() As String
            Get
                Return ReportName
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataSet As Object)
            DataSource = dataSet
        End Sub

        ' For the report classes: the table the report is designed on and the report objects it holds.
        Protected Sub DefineReport(ByVal Table As String, ByVal ParamArray ReportObjectNames() As String)
            ReportName = Me.GetType().Name
            TableName = Table
            For Each ObjName As String In ReportObjectNames
                Definition.ReportObjects.Add(New ReportObject(ObjName))
            Next
        End Sub

        Protected Function DefineSection(ByVal SectionName As String) As Section
            Dim S As New Section(SectionName)
            Definition.Sections.Add(S)
            Return S
        End Function

        Protected Sub DefineSubreport(ByVal SubreportName As String, ByVal Table As String)
            Dim Sub1 As New ReportDocument
            Sub1.ReportName = SubreportName
            Sub1.TableName = Table
            SubreportList.Add(Sub1)
        End Sub

        ' The report's rows: the table given to SetDataSource, else its table read from the database file.
        Friend Function GetRows() As DataTable
            If TypeOf DataSource Is DataTable Then Return CType(DataSource, DataTable)
            If TypeOf DataSource Is DataSet Then
                Dim Ds As DataSet = CType(DataSource, DataSet)
                If Ds.Tables.Contains(TableName) Then Return Ds.Tables(TableName)
                If Ds.Tables.Count > 0 Then Return Ds.Tables(0)
                Return New DataTable(TableName)
            End If
            Dim Rows As New DataTable(TableName)
            If Connections(0).DatabaseName > "" And TableName > "" Then
                Using Adapter As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM [" & TableName & "]", _
                        "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Connections(0).DatabaseName)
                    Adapter.Fill(Rows)
                End Using
            End If
            Return Rows
        End Function

        ''' <summary>
        ''' startPageN and endPageN are ignored here and every row is printed, whereas Crystal
        ''' prints only the given page range.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            PrintRows(GetRows().DefaultView, nCopies, collated)
        End Sub

        ' Prints the rows as lines of text, a heading of column names on each page.
        Friend Sub PrintRows(ByVal Rows As DataView, ByVal Copies As Integer, ByVal Collate As Boolean)
            Dim Doc As New PrintDocument
            Dim RowNo As Integer = 0
            Doc.DocumentName = ReportName
            If Options.PrinterName > "" Then Doc.PrinterSettings.PrinterName = Options.PrinterName
            Doc.PrinterSettings.Copies = CShort(Math.Max(1, Copies))
            Doc.PrinterSettings.Collate = Collate
            If Not Doc.PrinterSettings.IsValid Then Throw New InvalidPrinterException(Doc.PrinterSettings)
            AddHandler Doc.PrintPage, _
                Sub(sender As Object, e As PrintPageEventArgs)
                    Using F As New Font("Arial", 8)
                        Dim Y As Single = e.MarginBounds.Top
                        Dim Cols As New List(Of String)
                        For Each C As DataColumn In Rows.Table.Columns
                            Cols.Add(C.ColumnName)
                        Next
                        e.Graphics.DrawString(ReportName & vbLf & String.Join(vbTab, Cols), F, Brushes.Black, e.MarginBounds.Left, Y)
                        Y += 2 * F.GetHeight(e.Graphics)
                        While RowNo < Rows.Count And Y < e.MarginBounds.Bottom
                            Dim Vals As New List(Of String)
                            For Each V As Object In Rows(RowNo).Row.ItemArray
                                ' Byte-array values, such as picture fields, print as blank text
                                ' in this stub, where Crystal draws the picture.
                                Vals.Add(If(TypeOf V Is Byte(), "", Convert.ToString(V)))
                            Next
                            e.Graphics.DrawString(String.Join(vbTab, Vals), F, Brushes.Black, e.MarginBounds.Left, Y)
                            Y += F.GetHeight(e.Graphics)
                            RowNo += 1
                        End While
                        e.HasMorePages = RowNo < Rows.Count
                    End Using
                End Sub
            Doc.Print()
        End Sub

    End Class

    ' The base of the program's own report classes.
    Public Class ReportClass
        Inherits ReportDocument
    End Class

    Public Class ReportDefinition
        Private ReadOnly ObjectList As New ReportObjects
        Private ReadOnly SectionList As New Sections

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return ObjectList
            End Get
        End Property

        Public ReadOnly Property Sections() As Sections
            Get
                Return SectionList
            End Get
        End Property
    End Class

    Public Class ReportObjects
        Inherits ObjectModel.KeyedCollection(Of String, ReportObject)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As ReportObject) As String
            Return item.Name
        End Function
    End Class

    Public Class ReportObject
        Private ReadOnly ObjName As String
        Private ReadOnly Format As New ObjectFormat

        Public Sub New(ByVal Name As String)
            ObjName = Name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return ObjName
            End Get
        End Property

        Public ReadOnly Property ObjectFormat() As ObjectFormat
            Get
                Return Format
            End Get
        End Property
    End Class

    Public Class ObjectFormat
        ''' <summary>
        ''' This flag is only stored: neither PrintRows nor the viewer grid reads it, so a
        ''' suppressed object still appears, unlike Crystal, which hides it.
        ''' </summary>
        Public Property EnableSuppress() As Boolean
    End Class

    Public Class Sections
        Inherits ObjectModel.KeyedCollection(Of String, Section)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As Section) As String
            Return item.Name
        End Function
    End Class

    Public Class Section
        Private ReadOnly SecName As String
        Private ReadOnly Format As New SectionFormat

        Public Sub New(ByVal Name As String)
            SecName = Name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return SecName
            End Get
        End Property

        Public ReadOnly Property SectionFormat() As SectionFormat
            Get
                Return Format
            End Get
        End Property
    End Class

    Public Class SectionFormat
        ''' <summary>
        ''' This flag is only stored: a suppressed section is still printed and shown here, unlike
        ''' Crystal, which leaves it out.
        ''' </summary>
        Public Property EnableSuppress() As Boolean
    End Class

    Public Class Subreports
        Inherits ObjectModel.KeyedCollection(Of String, ReportDocument)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As ReportDocument) As String
            Return item.Name
        End Function
    End Class

    Public Class PrintOptions
        Public Property PrinterName() As String = ""
    End Class

End Namespace
