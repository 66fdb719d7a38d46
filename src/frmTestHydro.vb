' Partial designer half of a Windows Forms window that declares its controls: three combo boxes
' fed by typed-dataset binding sources and table adapters, a set of text boxes with matching
' labels, the cmdAddTimes and cmdInterpolate buttons, and a picture box. It also holds the form's
' private working state. The constructor builds the controls before any other code runs, and
' Dispose releases the designer's component container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTestHydro
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler with a Handles clause for a
    ''' control is attached when the control is assigned to its field. If the field is later
    ''' reassigned, the handler is detached from the old control.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cboTin As System.Windows.Forms.ComboBox
    Friend WithEvents LookupTinsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookupTinsTableAdapter As Labbie.LabbieDataSet2TableAdapters.LookupTinsTableAdapter
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cboHydrometer As System.Windows.Forms.ComboBox
    Friend WithEvents cboCylinder As System.Windows.Forms.ComboBox
    Friend WithEvents HydroCorrectionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HydroCorrectionsTableAdapter As Labbie.LabbieDataSet2TableAdapters.HydroCorrectionsTableAdapter
    Friend WithEvents cmdAddTimes As System.Windows.Forms.Button
    Friend WithEvents txtPass00260 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass00500 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass00600 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPass00074 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass00100 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass00150 As System.Windows.Forms.TextBox
    Friend WithEvents lblPass00100 As System.Windows.Forms.Label
    Friend WithEvents lblPass00074 As System.Windows.Forms.Label
    Friend WithEvents lblPass00150 As System.Windows.Forms.Label
    Friend WithEvents txtPass00020 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass00036 As System.Windows.Forms.TextBox
    Friend WithEvents txtPass00050 As System.Windows.Forms.TextBox
    Friend WithEvents lblPass00036 As System.Windows.Forms.Label
    Friend WithEvents lblPass00020 As System.Windows.Forms.Label
    Friend WithEvents lblPass00050 As System.Windows.Forms.Label
    Friend WithEvents txtPass00015 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdInterpolate As System.Windows.Forms.Button
    Friend WithEvents pbxGraph As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label

    Private fLoading As Boolean
    ''' <summary>
    ''' Visual Basic array bounds are inclusive, so this is 15 rows by 9 columns (135 Doubles).
    ''' Every cell is zero until something fills it.
    ''' </summary>
    Private Tbl3(0 To 14, 0 To 8) As Double

    Private myFormNo As Integer = 0
    Private Ro As Integer

    Private MaxTime As Single = 0
    Private DfltTemp As Single = 0

    ''' <summary>
    ''' InitializeComponent must come first, since the WithEvents control fields stay Nothing until
    ''' it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block ensures the base form still releases its own resources even if
        ' disposing the container throws.
        Try
            ' The container is only disposed on an explicit Dispose call, where disposing is True.
            ' A finalizer pass must not touch other managed objects, and the container may never
            ' have been created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#Region "Goto Samples"

#End Region

End Class
