' Declares the designer-generated half of a Windows Forms form. It holds the Dispose override, the
' WithEvents fields for the form's text boxes, labels, buttons, combo box and grid columns, and a
' long list of form-level state. That state covers project, job and sample numbering formats,
' masks and start/end ranges, counters, client and reference strings, OleDb adapters and a
' connection. No logic here reads or writes the state fields; they are only declared.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSampleRegister
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), and only if
            ' the designer created one, so a form with no components does not hit a null
            ' reference.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call releases the window handle and child controls, so it must run last and
            ' on every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance to a
    ''' field moves its handlers to that instance.
    ''' </summary>
    Friend WithEvents txtEditedBy As System.Windows.Forms.TextBox
    Friend WithEvents txtEdited As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtCreatedBy As System.Windows.Forms.TextBox
    Friend WithEvents txtCreated As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Every grid column here is a text column except dcbLabSite, a combo box column, and OK2Test,
    ''' a check box column.
    ''' </summary>
    Friend WithEvents JobIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientRefDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SampleIXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateMade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoadDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LayerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dcbLabSite As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CemPercDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CemMixTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OK2Test As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents WhyNotOK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TruckNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LaneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmdLabelsPrintSet As System.Windows.Forms.Button
    Friend WithEvents cmdLabelsPrintSets As System.Windows.Forms.Button
    Friend WithEvents cmdLabelsPrintOne As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboJobType As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Public, so other forms holding a reference to this form can read or set it.
    ''' </summary>
    Public foundIndex As Integer

    Private SampleID As Long
    Private SampleYr As String
    Dim tmp1 As String
    Dim Co As Integer
    Private ClientsPro As String

    ''' <summary>
    ''' Shared means one value for the whole program, not one per open form, so any instance that
    ''' sets it overwrites what another set.
    ''' </summary>
    Public Shared ComboValue As String     'used for other forms - better than command line stoof
    Public tmp2 As String

    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, the same access as the fields marked Private.
    ''' </summary>
    Dim JobResetEvery As Integer
    Dim SampleResetEvery As Integer
    Dim ProjectFormat As String
    Dim ProjNum As String
    Dim ProjMask As String
    Dim ProjTag As String
    Dim JobFormat As String
    Dim JobNum As String
    Dim JobMask As String
    Dim SampleFormat As String
    Dim SampleNum As String
    Dim SampleMask As String

    ''' <summary>
    ''' These start/end pairs are Integers that hold 0 until assigned.
    ''' </summary>
    Dim ProjNoStart As Integer
    Dim ProjNoEnd As Integer
    Dim JobNoStart As Integer
    Dim JobNoEnd As Integer
    Dim SampleNoStart As Integer
    Dim SampleNoEnd As Integer
    Dim Total As Integer
    Dim TotalClient As Integer
    Private JobID As Long
    Dim JobIDs As String

    Dim Length2 As Integer
    Dim StartIndex2 As Integer
    Dim Total2 As Integer
    Dim TotalClient2 As Integer
    Dim Counter As Integer
    Dim Counter2 As Integer
    Dim Counter3 As Integer

    Dim ClientRefSize As Integer
    Dim ClientRefSize2 As Integer
    Dim ClientLength As String
    Dim ClientLength2 As String
    Dim ProjectLength As String
    Dim ProjectRefSize As Integer
    Private SampleTotal As Integer

    Dim dv As DataView
    Dim comboBox1 As ComboBox
    ''' <summary>
    ''' These adapters and the connection are not added to components, so the Dispose override above
    ''' does not touch them.
    ''' </summary>
    Private bDataAdapter As OleDbDataAdapter
    Private da As OleDbDataAdapter
    Private daProducts As OleDbDataAdapter
    Private conn As OleDbConnection

    Private b2DataAdapter As OleDbDataAdapter

    Private InvNo As Integer
    Private InvCal As String
    Private fClient As Boolean
    Private Local As String
    Private Clientb As String

    Dim CenID As Integer
    Dim RefID As Integer
    Private PrIX As String
    Private Sample As String
    Private SampleNew As String
    Private Lst As String
    Private Itm As Integer
    Private Idx As Integer
    Private Cnt As Integer
    ''' <summary>
    ''' The array stays Nothing until it is sized with ReDim, so indexing it before then throws.
    ''' </summary>
    Private SaveList() As String

    Private OurRef1 As String


    Private OurRef2 As String
    Private OurRef3 As String

    Dim JobType As Integer
    Dim List As String

End Class
