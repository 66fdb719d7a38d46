' Designer half of the project form: it declares a typed data set, binding sources and table
' adapters for projects, clients, setup and project prices, a binding navigator with a save
' button, and a tab control with information, contacts and billing pages holding the project,
' client and site fields and a price grid. The constructor calls InitializeComponent before
' anything else, and Dispose releases the component container before handing off to the base form.
' Public flags and strings let callers set add-new state and a lookup index before showing the
' form, while the private fields hold working values for the form's other half.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProjects
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures the base form is disposed even if releasing the component container
        ' throws.
        Try
            ' disposing is False on the finalizer path, where other managed objects must not be
            ' touched; components stays Nothing if no non-control components were registered,
            ' hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class attach to the events of
    ''' every object declared this way; reassigning a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents ProjectsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ProjectsTableAdapter
    Friend WithEvents BindNav As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindNavSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsTableAdapter As Labbie.LabbieDataSet2TableAdapters.ClientsTableAdapter
    Friend WithEvents SetupTableAdapter As Labbie.LabbieDataSet2TableAdapters.SetupTableAdapter
    Friend WithEvents tbProjects As System.Windows.Forms.TabControl
    Friend WithEvents TbPgeInformation As System.Windows.Forms.TabPage
    Friend WithEvents grpSite As System.Windows.Forms.GroupBox
    Friend WithEvents MskTxtTravelTime As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblDirections As System.Windows.Forms.Label
    Friend WithEvents lblComments As System.Windows.Forms.Label
    Friend WithEvents lblkm As System.Windows.Forms.Label
    Friend WithEvents lblTravelTime As System.Windows.Forms.Label
    Friend WithEvents DirectionsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KmTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtProjectRef As System.Windows.Forms.TextBox
    Friend WithEvents txtClientIX As System.Windows.Forms.TextBox
    Friend WithEvents cboClient As System.Windows.Forms.ComboBox
    Friend WithEvents txtProjectNo As System.Windows.Forms.TextBox
    Friend WithEvents txtProject As System.Windows.Forms.TextBox
    Friend WithEvents StatusTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ScopeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FeedbackTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblFeedback As System.Windows.Forms.Label
    Friend WithEvents lblScope As System.Windows.Forms.Label
    Friend WithEvents tbPgeContacts As System.Windows.Forms.TabPage
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents tbPgeBilling As System.Windows.Forms.TabPage
    Friend WithEvents ProjectPricesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProjectPricesTableAdapter As Labbie.LabbieDataSet2TableAdapters.ProjectPricesTableAdapter
    Friend WithEvents dgvProjectPrice As System.Windows.Forms.DataGridView
    Friend WithEvents cmdClient As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Callers can set these public fields between construction and showing the form; unset
    ''' Booleans read False, the Integer reads 0 and the String reads Nothing.
    ''' </summary>
    Public fAddNewProject As Boolean
    Public fAddNewClient As Boolean
    Public addProject As String
    Public foundIndex As Integer
    ''' <summary>
    ''' Initialising to False matches the Boolean default, so the flag starts cleared for each new
    ''' form instance.
    ''' </summary>
    Public fLoading As Boolean = False
    Private ProjectFormat As String
    Private Total As Integer
    Private TotalClient As Integer
    Private Length As Integer
    Private StartIndex As Integer
    Private ProjectLength As String
    Private ProjTag As String
    Private ProjNum As String
    Private ProjMask As String
    Private Counter As Integer
    Private ProjNoStart As Integer
    Private ProjNoEnd As Integer
    Private ClientRefSize As Integer
    Private ClientLength As String
    ''' <summary>
    ''' Fields declared with New get fresh objects per form instance at construction, so two open
    ''' project forms never share them.
    ''' </summary>
    Private buttons As New DataGridViewComboBoxColumn
    ''' <summary>
    ''' dv and daProducts are only declared, so they stay Nothing until code assigns them, and any
    ''' use before then throws.
    ''' </summary>
    Private dv As DataView
    Private ds As New DataSet
    ''' <summary>
    ''' The connection is created without a connection string, so one must be assigned before it can
    ''' be opened.
    ''' </summary>
    Private conn As New OleDb.OleDbConnection
    Private daProducts As OleDb.OleDbDataAdapter
    Private bDataSet As New DataSet
    Private comboBox1 As New ComboBox
    ''' <summary>
    ''' ClientIX is Nothing until assigned, so string operations on it need a prior assignment or a
    ''' Nothing check.
    ''' </summary>
    Private ClientIX As String
End Class
