' Partial Windows form that loads sample classifications into LabbieDataSet2 from an OLE DB
' source. LoadDataExt builds a query from the shared gWhere filter and fills the Classifications
' table, keeping fLoading set while it runs; any error is reported in a message box and the sub
' then exits.
#Region "Imports"
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Labbie.Globals
Imports IO = System.IO
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTestClassify3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtCrushOrUncrush As System.Windows.Forms.TextBox

    Private fLoading As Boolean
    Private JobName As String
    Private RefNo As String
    Private Sample As String

    Private Path As String
    Private Root As String
    Private File As String
    Private Msg As String

    Private why As String
    Private TRH14Reason As String
    Private COLTOReason As String

    Private myFormNo As Integer = 0
    Private List As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>Adds the classification of the sample(s) in gWhere to the form's data.</summary>
    Public Sub LoadDataExt()
        On Error GoTo Err_Handler
        fLoading = True
        SQL = "SELECT * FROM Classifications"
        ' When gWhere holds a filter, it becomes the WHERE clause, e.g. "RefNo = 'A1'" gives
        ' SELECT * FROM Classifications WHERE RefNo = 'A1'; otherwise every row is read.
        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
        Dim da As New OleDb.OleDbDataAdapter(SQL, ConStr)
        ' Fill adds rows to the existing table rather than clearing it first, so earlier loads
        ' stay.
        da.Fill(LabbieDataSet2.Classifications)
        ' Only reached on success; the error path resumes at L0 past this line, leaving fLoading
        ' True.
        fLoading = False
L0:
        Exit Sub
Err_Handler:
        ' The new error text goes in front, so any earlier message in ErrMsg follows it.
        ErrMsg = ErrorToString() & ControlChars.Lf & ErrMsg
        GetDataSetErrors(LabbieDataSet2)
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadDataExt in " & Me.Name)
        Resume L0
    End Sub

End Class
