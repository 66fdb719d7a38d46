' Stand-in for Excel.Application (Microsoft Excel, reached late bound by CreateObject): keeps the cells
' written to its workbooks and, when made visible, records them as a text file in the outbox folder
' (Labbie/Settings/OutboxFolder).
Imports System.Runtime.InteropServices

Namespace Global.Excel

    <ProgId("Excel.Application")> _
    Public Class Application
        Public ReadOnly Property Workbooks() As Workbooks = New Workbooks
        Public Property UserControl() As Boolean
        Private IsVisible As Boolean

        Public Property Visible() As Boolean
            Get
                Return IsVisible
            End Get
            Set(ByVal value As Boolean)
                IsVisible = value
                If Not value Then Exit Property
                Dim Cells As New List(Of String)
                For Each Book As Workbook In Workbooks.Items
                    For Each Sheet As Worksheet In Book.Worksheets.Items
                        For Each R As Range In Sheet.Cells
                            Cells.Add(Sheet.Name & "!" & R.Address & " = " & Convert.ToString(R.Value))
                        Next
                    Next
                Next
                Global.SendFileTo.Outbox.Record("excel", "Visible", Cells, "", "")
            End Set
        End Property
    End Class

    Public Class Workbooks
        Friend ReadOnly Items As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim Book As New Workbook
            Items.Add(Book)
            Return Book
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property Worksheets() As Sheets = New Sheets
    End Class

    Public Class Sheets
        Friend ReadOnly Items As New List(Of Worksheet) From {New Worksheet("Sheet1")}

        ' One-based, as in Excel.
        Public Function Item(ByVal Index As Integer) As Worksheet
            Return Items(Index - 1)
        End Function
    End Class

    Public Class Worksheet
        Public ReadOnly Name As String
        Friend ReadOnly Cells As New List(Of Range)

        Public Sub New(ByVal Name As String)
            Me.Name = Name
        End Sub

        ''' <summary>
        ''' A range address is matched only as text, so A1:B2 is one entry holding one value, and
        ''' $A$1 and A1 are different entries, unlike Excel, where both address sheet cells.
        ''' </summary>
        Public Function Range(ByVal Cell1 As String) As Range
            For Each R As Range In Cells
                If String.Equals(R.Address, Cell1, StringComparison.OrdinalIgnoreCase) Then Return R
            Next
            Dim NewRange As New Range(Cell1)
            Cells.Add(NewRange)
            Return NewRange
        End Function
    End Class

    Public Class Range
        Public ReadOnly Address As String
        Public Property Value() As Object

        Public Sub New(ByVal Address As String)
            Me.Address = Address
        End Sub
    End Class

End Namespace
