Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Threading
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

#Region "Variable declaration for reports"

    Dim BlockedClients As New ListBox
    Dim frmCubeReport As Form
REM ''''''Cube Reports 
    Public ReportName As String
    Public DocumentNumber As String
    Dim CubeStrengthNoLtrHead As rptCubeStrengthNoLttrHead
    Dim CubeStrengthLetterHead As rptCubeStrengthLetterHead
    Dim CubeVariation As rptCubeVariation
    Dim CubeDiary As rptCubeDiary2
    Dim SoilSummary As rptSoilSummary
    Dim SoilIndicatorAll As rptSoilIndicatorAll
    Dim SoilIndicFound As rptSoilIndicFound
    Dim SoilIndicRoad As rptSoilIndicRoad
    Dim InvoiceItems As rptInvoiceSubtots
    Dim SoilMDD As rptSoilMDD
    Dim SoilLabels As rptSoilLabels2

    Public AnyReport As frmReports
    Dim mySelectFormula As String
    Public SendCurrentEmail As Boolean = False
    Public SendBatchEmail As Boolean = False
    Public SendCurrentFax As Boolean = False
    Public SendBatchFax As Boolean = False
    Dim exportPath As String
    Dim selectedNoFormat As Boolean = False
    Dim exportPathHTML32 As String
    Dim exportPathHTML40 As String
    Dim myDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Dim myDataSet As System.Data.DataSet
    Dim connection As System.Data.OleDb.OleDbConnection
    Dim myFileName As String = ""
    Dim UsersEmail As String
    Dim ClientEmail As String
    Dim ShownWhere As String = "."
    Dim BatchID As String
    Dim InvNo As String
    Dim count As Integer
    Dim localFlag As Boolean = False
    Dim Counter As Integer = 0
    Public InnerCounter As Integer = 1
    Public DebtorFile As Integer
    Public DocFile As Integer
    Public eMailOrFax As String
#End Region

#Region "Used to send the necessary reports for eMail or Fax"
    Dim BlockedBindingSource As New BindingSource
    Dim BusyWith As String
    Dim Msg As String
    Dim CustomerCode As String
    Dim Period As Integer = 0
    Dim OrderNumber As String
    Dim DiscountPercent As Double
    ''' <summary>
    ''' VB arrays are declared by upper bound, so Message holds four entries, indices 0 to 3.
    ''' </summary>
    Dim Message(3) As String
    ''' <summary>
    ''' DelAddress, POAddress and UserDefined each hold six entries, indices 0 to 5.
    ''' </summary>
    Dim DelAddress(5) As String
    Dim Terms As Integer
    Dim Telephone As String
    Dim Fax As String
    Dim Contact As String
    Dim Freight As String
    Dim Ship As String
    Dim ExtraCosts As String = Nothing
    Dim Qty As Double
    Dim UnitPrice As Double
    Dim Unit As String
    Dim TaxType As Integer = 1
    Dim CostCode As String
    Dim BillCode As String
    Dim Customer As String
    Dim POAddress(5) As String
    Dim UserDefined(5) As String
    Dim TaxCode As String
    Dim Cellphone As String
    Dim Email As String
    Dim VATable As Boolean
#End Region

#Region "Code for Recent reports"
    ''' <summary>
    ''' Created once per form instance at construction; WithEvents lets Handles clauses attach to
    ''' them.
    ''' </summary>
    Private WithEvents frm As New System.Windows.Forms.Form
    Private WithEvents cmdOK As New System.Windows.Forms.Button
    Private WithEvents cmdCancel As New System.Windows.Forms.Button
    Dim lstReprint As New System.Windows.Forms.ListBox
    Dim ServerAdd As String
    Dim Progress As String
    Dim UpdateClientNme As String
    Dim ClientName As String
    Dim CrystalSQL As String
    Dim CC As String
    Dim BCC As String
    Dim CubesDataSet As DataSet = Nothing
    ''' <summary>
    ''' Each form gets its own ConfigCrushingDiary, whereas CubesDataSet starts as Nothing.
    ''' </summary>
    Dim CubeDiaryDataSet As New ConfigCrushingDiary
    Dim DateDueSQL As String
    Dim lblPrinterName As System.Windows.Forms.Label
    Dim lblMsg As System.Windows.Forms.Label
    Dim PrinterNme As String
    Dim PriceInc As Double
    Dim DiscountRate As Double
    Dim CreditLimit As Double
    Dim WherSQL As String
    Dim WherOld As String
    Dim mySearchType As String
    Dim myReportType As String
    Dim myReportNo As Integer
    Dim SoilDCP As rptSoilDCP
#End Region

    ''' <summary>
    ''' These are created in InitializeComponent like the other designer fields; each BindingSource
    ''' finds its table in LabbieDataSet2 by its DataMember string, so renaming a table means
    ''' changing those strings too.
    ''' </summary>
    Friend WithEvents NaviBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QryCubeMonthStatsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QryCubeMonthStatsTableAdapter As Labbie.LabbieDataSet2TableAdapters.qryCubeMonthStatsTableAdapter
    Friend WithEvents CubePressChecksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CubePressChecksTableAdapter As Labbie.LabbieDataSet2TableAdapters.CubePressChecksTableAdapter
    Friend WithEvents ScaleChecksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ScaleChecksTableAdapter As Labbie.LabbieDataSet2TableAdapters.ScaleChecksTableAdapter
    Friend WithEvents QryBatchCubes1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CubesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CubeHumidityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CubeHumidityTableAdapter As Labbie.LabbieDataSet2TableAdapters.CubeHumidityTableAdapter
    Friend WithEvents CubeBathTempsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CubeBathTempsTableAdapter As Labbie.LabbieDataSet2TableAdapters.CubeBathTempsTableAdapter

    ''' <summary>
    ''' Field initializers, including the New controls and data set below, run before
    ''' InitializeComponent; the designer-made controls exist only after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Form dispose run even if disposing the component container
        ' throws; components is only disposed on an explicit Dispose call, not from the finalizer.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.myCrystalReportViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer
        Me.lblCubeDiary = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.cmdViewBlockedClients = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.NaviBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabbieDataSet2 = New Labbie.LabbieDataSet2
        Me.QryCubeStrenghTableAdapter = New Labbie.LabbieDataSet2TableAdapters.qryCubeStrenghTableAdapter
        Me.qryCubeStrengthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CubeBatchesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CubeBatchesTableAdapter
        Me.CubesTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CubesTableAdapter
        Me.QryBatchCubes1TableAdapter1 = New Labbie.LabbieDataSet2TableAdapters.qryBatchCubes1TableAdapter
        Me.QryCubeStrengthSigTableAdapter = New Labbie.LabbieDataSet2TableAdapters.QryCubeStrengthSigTableAdapter
        Me.InvoiceRptQryTableAdapter = New Labbie.LabbieDataSet2TableAdapters.InvoiceRptQryTableAdapter
        Me.InvBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QryCubeMonthStatsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QryCubeMonthStatsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.qryCubeMonthStatsTableAdapter
        Me.CubePressChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CubePressChecksTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CubePressChecksTableAdapter
        Me.ScaleChecksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ScaleChecksTableAdapter = New Labbie.LabbieDataSet2TableAdapters.ScaleChecksTableAdapter
        Me.QryBatchCubes1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CubesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CubeHumidityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CubeHumidityTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CubeHumidityTableAdapter
        Me.CubeBathTempsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CubeBathTempsTableAdapter = New Labbie.LabbieDataSet2TableAdapters.CubeBathTempsTableAdapter
        CType(Me.NaviBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qryCubeStrengthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QryCubeMonthStatsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CubePressChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScaleChecksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QryBatchCubes1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CubesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CubeHumidityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CubeBathTempsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'myCrystalReportViewer
        '
        Me.myCrystalReportViewer.ActiveViewIndex = -1
        Me.myCrystalReportViewer.AutoSize = True
        Me.myCrystalReportViewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.myCrystalReportViewer.DisplayGroupTree = False
        Me.myCrystalReportViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.myCrystalReportViewer.EnableDrillDown = False
        Me.myCrystalReportViewer.Location = New System.Drawing.Point(0, 0)
        Me.myCrystalReportViewer.Name = "myCrystalReportViewer"
        Me.myCrystalReportViewer.SelectionFormula = ""
        Me.myCrystalReportViewer.Size = New System.Drawing.Size(712, 566)
        Me.myCrystalReportViewer.TabIndex = 0
        Me.myCrystalReportViewer.ViewTimeSelectionFormula = ""
        '
        'lblCubeDiary
        '
        Me.lblCubeDiary.AutoSize = True
        Me.lblCubeDiary.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblCubeDiary.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCubeDiary.Location = New System.Drawing.Point(312, 9)
        Me.lblCubeDiary.Name = "lblCubeDiary"
        Me.lblCubeDiary.Size = New System.Drawing.Size(0, 13)
        Me.lblCubeDiary.TabIndex = 1
        '
        'Timer1
        '
        Me.Timer1.Interval = 75
        '
        'Timer2
        '
        Me.Timer2.Interval = 150
        '
        'cmdViewBlockedClients
        '
        Me.cmdViewBlockedClients.BackColor = System.Drawing.Color.Transparent
        Me.cmdViewBlockedClients.Location = New System.Drawing.Point(576, 4)
        Me.cmdViewBlockedClients.Name = "cmdViewBlockedClients"
        Me.cmdViewBlockedClients.Size = New System.Drawing.Size(116, 22)
        Me.cmdViewBlockedClients.TabIndex = 3
        Me.cmdViewBlockedClients.Text = "View Blocked Clients"
        Me.cmdViewBlockedClients.UseVisualStyleBackColor = False
        Me.cmdViewBlockedClients.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select pastel data folder  "
        '
        'LabbieDataSet2
        '
        Me.LabbieDataSet2.DataSetName = "LabbieDataSet2"
        Me.LabbieDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QryCubeStrenghTableAdapter
        '
        Me.QryCubeStrenghTableAdapter.ClearBeforeFill = True
        '
        'qryCubeStrengthBindingSource
        '
        Me.qryCubeStrengthBindingSource.DataMember = "qryCubeStrengh"
        Me.qryCubeStrengthBindingSource.DataSource = Me.LabbieDataSet2
        '
        'CubeBatchesTableAdapter
        '
        Me.CubeBatchesTableAdapter.ClearBeforeFill = True
        '
        'CubesTableAdapter
        '
        Me.CubesTableAdapter.ClearBeforeFill = True
        '
        'QryBatchCubes1TableAdapter1
        '
        Me.QryBatchCubes1TableAdapter1.ClearBeforeFill = True
        '
        'QryCubeStrengthSigTableAdapter
        '
        Me.QryCubeStrengthSigTableAdapter.ClearBeforeFill = True
        '
        'InvoiceRptQryTableAdapter
        '
        Me.InvoiceRptQryTableAdapter.ClearBeforeFill = True
        '
        'InvBindingSource
        '
        Me.InvBindingSource.DataMember = "InvoiceRptQry"
        Me.InvBindingSource.DataSource = Me.LabbieDataSet2
        '
        'QryCubeMonthStatsBindingSource
        '
        Me.QryCubeMonthStatsBindingSource.DataMember = "qryCubeMonthStats"
        Me.QryCubeMonthStatsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'QryCubeMonthStatsTableAdapter
        '
        Me.QryCubeMonthStatsTableAdapter.ClearBeforeFill = True
        '
        'CubePressChecksBindingSource
        '
        Me.CubePressChecksBindingSource.DataMember = "CubePressChecks"
        Me.CubePressChecksBindingSource.DataSource = Me.LabbieDataSet2
        '
        'CubePressChecksTableAdapter
        '
        Me.CubePressChecksTableAdapter.ClearBeforeFill = True
        '
        'ScaleChecksBindingSource
        '
        Me.ScaleChecksBindingSource.DataMember = "ScaleChecks"
        Me.ScaleChecksBindingSource.DataSource = Me.LabbieDataSet2
        '
        'ScaleChecksTableAdapter
        '
        Me.ScaleChecksTableAdapter.ClearBeforeFill = True
        '
        'QryBatchCubes1BindingSource
        '
        Me.QryBatchCubes1BindingSource.DataMember = "qryBatchCubes1"
        Me.QryBatchCubes1BindingSource.DataSource = Me.LabbieDataSet2
        '
        'CubesBindingSource
        '
        Me.CubesBindingSource.DataMember = "Cubes"
        Me.CubesBindingSource.DataSource = Me.LabbieDataSet2
        '
        'CubeHumidityBindingSource
        '
        Me.CubeHumidityBindingSource.DataMember = "CubeHumidity"
        Me.CubeHumidityBindingSource.DataSource = Me.LabbieDataSet2
        '
        'CubeHumidityTableAdapter
        '
        Me.CubeHumidityTableAdapter.ClearBeforeFill = True
        '
        'CubeBathTempsBindingSource
        '
        Me.CubeBathTempsBindingSource.DataMember = "CubeBathTemps"
        Me.CubeBathTempsBindingSource.DataSource = Me.LabbieDataSet2
        '
        'CubeBathTempsTableAdapter
        '
        Me.CubeBathTempsTableAdapter.ClearBeforeFill = True
        '
        'frmReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(712, 566)
        Me.Controls.Add(Me.cmdViewBlockedClients)
        Me.Controls.Add(Me.lblCubeDiary)
        Me.Controls.Add(Me.myCrystalReportViewer)
        Me.Name = "frmReports"
        CType(Me.NaviBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabbieDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qryCubeStrengthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryCubeMonthStatsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CubePressChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScaleChecksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QryBatchCubes1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CubesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CubeHumidityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CubeBathTempsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents myCrystalReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents LabbieDataSet2 As Labbie.LabbieDataSet2
    Friend WithEvents QryCubeStrenghTableAdapter As Labbie.LabbieDataSet2TableAdapters.qryCubeStrenghTableAdapter
    ''' <summary>
    ''' Its DataMember is "qryCubeStrengh", which must match the table name in LabbieDataSet2
    ''' exactly, not this field name.
    ''' </summary>
    Friend WithEvents qryCubeStrengthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CubeBatchesTableAdapter As Labbie.LabbieDataSet2TableAdapters.CubeBatchesTableAdapter
    Friend WithEvents CubesTableAdapter As Labbie.LabbieDataSet2TableAdapters.CubesTableAdapter
    Friend WithEvents QryBatchCubes1TableAdapter1 As Labbie.LabbieDataSet2TableAdapters.qryBatchCubes1TableAdapter
    Friend WithEvents QryCubeStrengthSigTableAdapter As Labbie.LabbieDataSet2TableAdapters.QryCubeStrengthSigTableAdapter
    Friend WithEvents lblCubeDiary As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer1 ticks every 75 ms and Timer2 every 150 ms, but neither is enabled in
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Starts hidden and stays off screen until Visible is set to True.
    ''' </summary>
    Friend WithEvents cmdViewBlockedClients As System.Windows.Forms.Button
    Friend WithEvents InvoiceRptQryTableAdapter As Labbie.LabbieDataSet2TableAdapters.InvoiceRptQryTableAdapter
    Friend WithEvents InvBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
