Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Threading
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

#Region "Variable declaration for reports"

    ''' <summary>
    ''' BlockedClients is created with the form, but it is not one of the three controls that
    ''' InitializeComponent adds to Controls.
    ''' </summary>
    Dim BlockedClients As New ListBox
    ''' <summary>
    ''' Holds the printer dialog that ChoosePrinter builds, so the Print and Cancel handlers can set
    ''' its DialogResult. The dialog is disposed as soon as ShowDialog returns.
    ''' </summary>
    Dim frmCubeReport As Form
REM ''''''Cube Reports 
    Public ReportName As String
    ''' <summary>
    ''' ExportToPDF sets both values on each call. DocumentNumber is either empty or "_" followed by
    ''' the batch or invoice number, so the file is named ReportName_Number.pdf.
    ''' </summary>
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
    ''' <summary>
    ''' SendEmails sets SendBatchEmail and SendFaxes sets SendBatchFax to True before
    ''' DisplayCubeStrengthLetterHead builds the reports.
    ''' </summary>
    Public SendCurrentEmail As Boolean = False
    Public SendBatchEmail As Boolean = False
    Public SendCurrentFax As Boolean = False
    Public SendBatchFax As Boolean = False
    ''' <summary>
    ''' ExportSetup fills this only while it is still empty. It is then joined directly to the
    ''' report name with no separator added, so it must already end in a path separator.
    ''' </summary>
    Dim exportPath As String
    Dim selectedNoFormat As Boolean = False
    Dim exportPathHTML32 As String
    Dim exportPathHTML40 As String
    ''' <summary>
    ''' CubeDiarySQL replaces the connection, data set and adapter on each call, then points
    ''' NaviBindingSource at the "DateDue" table of myDataSet.
    ''' </summary>
    Dim myDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Dim myDataSet As System.Data.DataSet
    Dim connection As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' The full path of the last PDF that ExportToPDF wrote.
    ''' </summary>
    Dim myFileName As String = ""
    Dim UsersEmail As String
    Dim ClientEmail As String
    Dim ShownWhere As String = "."
    Dim BatchID As String
    Dim InvNo As String
    Dim count As Integer
    Dim localFlag As Boolean = False
    ''' <summary>
    ''' Counter is also the loop variable of SendPrinting. Because it is a field, it still holds the
    ''' last count after that loop ends.
    ''' </summary>
    Dim Counter As Integer = 0
    ''' <summary>
    ''' SendEmails and SendFaxes reset InnerCounter to 1 before each batch run.
    ''' </summary>
    Public InnerCounter As Integer = 1
    ''' <summary>
    ''' DebtorFile and DocFile are VB file numbers that PrintLine writes to. They must already be
    ''' open for output when WriteDebtor or the invoice writers run.
    ''' </summary>
    Public DebtorFile As Integer
    Public DocFile As Integer
    Public eMailOrFax As String
#End Region

#Region "Used to send the necessary reports for eMail or Fax"
    Dim BlockedBindingSource As New BindingSource
    Dim BusyWith As String
    Dim Msg As String
    Dim CustomerCode As String
    ''' <summary>
    ''' Written into each invoice Header record as a bare number; it starts at 0.
    ''' </summary>
    Dim Period As Integer = 0
    Dim OrderNumber As String
    ''' <summary>
    ''' GetInvHeaderData copies DiscountRate into this for the Header record, while DiscountRate
    ''' itself goes into the debtor record.
    ''' </summary>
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
    ''' <summary>
    ''' Starts as 1. GetInvHeaderData sets it to 1 for a VAT client and 0 otherwise, and every
    ''' Detail record carries it.
    ''' </summary>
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
    ''' <summary>
    ''' The query that LoadCubeDiary builds; it is also shown in that routine's error message, as
    ''' DateDueSQL is in CubeDiarySQL's.
    ''' </summary>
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
    ''' <summary>
    ''' The caller creates and captions this label before calling ChoosePrinter. The dialog takes it
    ''' as a child control, so disposing the dialog also disposes the label; SendPrinting therefore
    ''' makes a new one each time.
    ''' </summary>
    Dim lblMsg As System.Windows.Forms.Label
    ''' <summary>
    ''' Set by the printer combo's SelectedIndexChanged handler. It holds the preselected default
    ''' printer, or the user's later pick, when SendPrinting applies it.
    ''' </summary>
    Dim PrinterNme As String
    Dim PriceInc As Double
    Dim DiscountRate As Double
    Dim CreditLimit As Double
    ''' <summary>
    ''' Keeps the filter that CubeDiarySQL built, including the LabTester condition it may add.
    ''' </summary>
    Dim WherSQL As String
    Dim WherOld As String
    Dim mySearchType As String
    Dim myReportType As String
    Dim myReportNo As Integer
    ''' <summary>
    ''' DisplaySoilDCP creates a new report object on each call and binds it to the whole
    ''' LabbieDataSet2.
    ''' </summary>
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
    ''' <summary>
    ''' Every report is shown here. The Display routines set ReportSource, and SendPrinting,
    ''' PrintInvoice and ExportToPDF read the current report back from it.
    ''' </summary>
    Friend WithEvents myCrystalReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
    ''' <summary>
    ''' Holds the typed tables that the reports share. DisplaySoilDCP fills "qryDCPTest" into it and
    ''' DisplaySoilColumns adds rows to tblSoilColumnar; the whole set is then passed to the report
    ''' as its data source.
    ''' </summary>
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

#Region "Report dispatch, cube diary, sending, export and invoice files"
    ''' <summary>
    ''' Shows the report that the menu asked for, once the form is on screen: the search type (and
    ''' for the sample reports the report type) names the routine that fills the report.
    ''' </summary>
    Public Sub LoadData()
        Cursor.Current = Cursors.WaitCursor
        StatusBarSet("Loading Report " & Me.Text)
        ' This window's search, as activating it sets the globals (it may not be active yet).
        form_Activated(Me, EventArgs.Empty)
        ' If activation left this form disposed, nothing more is loaded into it.
        If Me.IsDisposed Then Exit Sub
        ' gSearchType is checked first. gReportType decides only in Case Else, so a sample report
        ' type is reached only when the search type matches none of these cases.
        Select Case gSearchType
            Case "CubeStrength", "View/Print", "Approve"
                ' The print buttons of the search send the reports; Preview shows them.
                If gAction = "Print" Then PerformSend() Else DisplayCubeStrengthLetterHead()
            ' The diary needs its dates first: CubeDiarySQL fills NaviBindingSource, and
            ' LoadCubeDiary reads its current row.
            Case "CubeDiary"
                CubeDiarySQL()
                LoadCubeDiary()
            Case "ViewCubeStrength"
                ' DisplayCubeDiary has already set the report before the form was shown.
            Case "rptCubeDiary1" : GetData()
            Case "CubeReceivingRD1", "CubeReceivingR1" : CubeReceive()
            Case "CubeProgress1" : DisplayBatchCube()
            Case "CubeMonthstats" : DisplayCubeSummary()
            Case "rptScaleVer1" : DisplayScale()
            Case "rptpressVer1" : DisplayPress()
            Case "rptCHumidG1" : DisplayHumidity()
            Case "rptCubeCure1" : DisplayTemperature()
            Case "rptCubeVarG1" : DisplayCubes()
            Case "CubeVariationGraph" : LoadVariationGraphs()
            Case "Invoices" : GetInvoiceData()
            Case "AsphaltExceptions" : DisplayExceptions()
            Case Else
                Select Case gReportType
                    Case "SoilLabels", "SoilLabelsPRINT" : DisplaySoilLabels()
                    Case "SoilSummary", "IndicatorAll", "IndicFound", "IndicRoad" : DisplaySoilReports()
                    Case "MOD" : DisplaySoilMDD()
                    Case "SoilColumnar", "AsphaltColumnar", "OtherColumnar" : DisplaySoilColumnar()
                    Case "SoilFieldData", "SoilFieldDiag" : DisplaySoilField()
                    Case "DCPTest" : DisplaySoilDCP()
                    Case Else
                        ' The message names both keys, so the missing case can be added to
                        ' whichever Select should handle it.
                        Msg = "The Report Type '" & gReportType & "' with Search Type '" & gSearchType & "' has not been programmed for!"
                        Msg &= vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
                        MsgBox(Msg, MsgBoxStyle.Exclamation, "Program Error in Sub LoadData in " & Me.Name)
                End Select
        End Select
        StatusBarSet("Loaded Report " & Me.Text)
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub DisplaySoilDCP()
        ' Any error jumps to ErrorL1, which shows it together with ErrMsg and resumes at L0. This
        ' means ErrMsg is cleared on both the normal and the error path.
        On Error GoTo ErrorL1
        ErrMsg = "Getting DCP Report Data"
        SQL = "SELECT * FROM qryDCPTest"
        ' The saved query has the job's JobID as a column of its own.
        If gWhere > "" Then SQL &= " WHERE " & Replace(gWhere, "Jobs.JobID", "JobID")
        ' The adapter is given the connection string and opens and closes its own connection
        ' during Fill.
        Dim Adapter As New OleDb.OleDbDataAdapter(SQL, ConStr)
        Adapter.Fill(LabbieDataSet2, "qryDCPTest")
        ' This is a single report with no paging, so the toolbar arrows are hidden while the
        ' search button stays enabled.
        MDImain.tsbSearch.Enabled = True
        MDImain.tsbMoveBack.Visible = False
        MDImain.tsbMoveNext.Visible = False
        SoilDCP = New rptSoilDCP
        SoilDCP.SetDataSource(LabbieDataSet2)
        myCrystalReportViewer.ReportSource = SoilDCP
L0:
        ErrMsg = ""
        Exit Sub
ErrorL1:
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub DisplaySoilDCP in " & Me.Name)
        Resume L0
    End Sub

    ''' <summary>
    ''' The crushing diary pages through the due dates of the cubes not crushed yet (no tester) that
    ''' match the search; "Today" is today's date only. The dates fill the navigator for the toolbar
    ''' arrows.
    ''' </summary>
    Public Sub CubeDiarySQL()
        ' For today's diary, gWhere is replaced rather than extended: the search filter is dropped
        ' and only a # delimited date test on DateDue remains.
        If gReportType = "CubeDiaryToday" Then
            gWhere = "[DateDue]=#" & VB6.Format(Today, "d mmm yyyy") & "#"
        End If
        ' The uncrushed test is added only when the filter does not already mention LabTester. An
        ' empty filter becomes just "LabTester IS NULL".
        If InStr(gWhere, "LabTester") = 0 Then
            If gWhere > "" Then gWhere &= " AND "
            gWhere &= "LabTester IS NULL"
        End If
        ' gWhere itself is changed, so later routines such as LoadCubeDiary see the added
        ' condition; WherSQL keeps a copy.
        WherSQL = gWhere
        ' DISTINCT with ORDER BY gives each due date once, in ascending order, so each navigator
        ' row is one day of the diary.
        DateDueSQL = "SELECT DISTINCT Cubes.DateDue FROM (CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID)"
        DateDueSQL &= " WHERE " & gWhere & " ORDER BY Cubes.DateDue"
        Try
            connection = New OleDb.OleDbConnection(ConStr)
            myDataSet = New DataSet
            myDataAdapter = New OleDb.OleDbDataAdapter(DateDueSQL, connection)
            myDataAdapter.Fill(myDataSet, "DateDue")
            ' Rebinding the navigator to new data starts it at the first, earliest date.
            NaviBindingSource.DataSource = myDataSet
            NaviBindingSource.DataMember = "DateDue"
        Catch ex As Exception
            MsgBox(ex.Message & vbLf & DateDueSQL, MsgBoxStyle.Exclamation, "Labbie Error in Sub CubeDiarySQL in " & Me.Name)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the cubes due on the navigator's current date. The diary for today also lists the
    ''' results already crushed of the same batches.
    ''' </summary>
    Public Sub LoadCubeDiary()
        ' Position is shown 1-based. With an empty navigator, BindingSource.Position is -1, so
        ' this gives 0; both arrows are then disabled (0 > 1 and 0 < 0 are both false) before the
        ' message appears.
        Dim Position As Integer = NaviBindingSource.Position + 1
        Dim Total As Integer = NaviBindingSource.Count
        Dim myFROM As String, DueDate As String
        Try
            MDImain.tsbMoveBack.Visible = True
            MDImain.tsbMoveNext.Visible = True
            ' For example, on day 2 of 3 both arrows are enabled; on day 3 of 3 only Back is.
            MDImain.tsbMoveBack.Enabled = (Position > 1)
            MDImain.tsbMoveNext.Enabled = (Position < Total)
            If Total = 0 Then
                MsgBox("There are no cubes to crush for this search!", MsgBoxStyle.Exclamation, "No Cube Crushing Diary!")
                Exit Sub
            End If
            ' Takes the current row's date and formats it the same way as CubeDiarySQL's date
            ' test, so it can be added to the filter.
            DueDate = "Cubes.DateDue=#" & VB6.Format(NaviBindingSource.Current("DateDue"), "d mmm yyyy") & "#"
            MDImain.tslblPosition.Text = "Viewing Day " & Position & " of " & Total & ": " & VB6.Format(NaviBindingSource.Current("DateDue"), "d mmmm yyyy")

            ' Both halves of the UNION reuse myFROM, so their column lists and joins match.
            myFROM = "SELECT Cubes.CubeIX, CubeBatches.ReqdMPa, Clients.CLIENT, Projects.Project,"
            myFROM &= " Cubes.BatchID, Cubes.ClientRef, Cubes.DateCast, Cubes.DateDue, Cubes.DateDone,"
            myFROM &= " Cubes.[Size], Cubes.Days, Cubes.Condition, Cubes.Mass, Cubes.Load, Cubes.DayMPa, Cubes.Strength,"
            myFROM &= " Cubes.FailPattn, Cubes.Problems, Cubes.Press, Cubes.Scale, Cubes.LabTester, Cubes.CubeDate, Cubes.Size2"
            myFROM &= " FROM (((Projects INNER JOIN CubeBatches ON Projects.ClientIX = CubeBatches.ClientIX AND"
            myFROM &= " Projects.ProjectNo = CubeBatches.ProjectNo) INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID)"
            myFROM &= " INNER JOIN Clients ON Projects.ClientIX = Clients.ClientIX)"
            ' gWhere already contains the LabTester IS NULL condition from CubeDiarySQL, so this
            ' half lists the cubes still to crush on the chosen day.
            CrystalSQL = myFROM & " WHERE " & gWhere & " AND " & DueDate
            If gReportType = "CubeDiaryToday" Then
                ' For today's diary, this adds the cubes already crushed from every batch that has
                ' a cube due today. UNION also drops duplicate rows between the two halves.
                CrystalSQL &= " UNION " & myFROM & " WHERE Cubes.BatchID IN (SELECT DISTINCT Cubes.BatchID FROM Cubes"
                CrystalSQL &= " WHERE " & gWhere & " AND " & DueDate & ") AND LabTester IS NOT NULL"
            End If
            ' The connection string, query and table name are all assigned before CubesDataset is
            ' read.
            CubeDiaryDataSet.ConectString = ConStr
            CubeDiaryDataSet.SQLQuery = CrystalSQL
            CubeDiaryDataSet.TableName = "Cubes"
            CubesDataSet = CubeDiaryDataSet.CubesDataset
            CubeDiary = New rptCubeDiary2
            CubeDiary.SetDataSource(CubesDataSet)
            myCrystalReportViewer.ShowGroupTreeButton = False
            myCrystalReportViewer.ReportSource = CubeDiary
            lblCubeDiary.Text = " Click here to enter the Crushing Results "
        Catch ex As Exception
            MsgBox(ex.Message & vbLf & CrystalSQL, MsgBoxStyle.Exclamation, "Labbie Error in Sub LoadCubeDiary in " & Me.Name)
        End Try
    End Sub

    ''' <summary>The report for the report types that have no Display routine of their own.</summary>
    Private Function ChooseReport() As ReportDocument
        ' Only the three columnar types and AsphaltExceptions have a report here. Any other value
        ' throws an ApplicationException that names the type.
        Select Case gReportType
            Case "SoilColumnar", "AsphaltColumnar", "OtherColumnar"
                Return New rptSoilColumnar
            Case "AsphaltExceptions"
                Return New rptAsphaltExceptions
        End Select
        Throw New ApplicationException("There is no report for '" & gReportType & "'.")
    End Function

    ''' <summary>
    ''' E-mails the reports of the batches in gWhere to their projects through frmSendReports,
    ''' then asks whether to mark them as e-mailed.
    ''' </summary>
    Private Sub SendEmails()
        ' The flag and counters are set before DisplayCubeStrengthLetterHead, so it builds the
        ' reports for a batch send starting from the first one.
        SendBatchEmail = True
        InnerCounter = 1
        localFlag = False
        DisplayCubeStrengthLetterHead()
        frmSendReports.Text = "Send Email"
        ' ShowDialog blocks until frmSendReports closes, so marking is offered only after sending
        ' has ended.
        frmSendReports.ShowDialog()
        OperationSuccess("Send", "[EMailed?]=True")
    End Sub

    ''' <summary>
    ''' Follows the same sequence as SendEmails, using the fax flag and the [Faxed?] mark.
    ''' </summary>
    Private Sub SendFaxes()
        SendBatchFax = True
        InnerCounter = 1
        localFlag = False
        DisplayCubeStrengthLetterHead()
        frmSendReports.Text = "Send fax"
        frmSendReports.ShowDialog()
        OperationSuccess("Send", "[Faxed?]=True")
    End Sub

    ''' <summary>
    ''' Prints the reports of the searched batches on a printer the user picks. "[ResultByPost?]="
    ''' with "[PrintedPost?]=" prints the approved batches to post that are not printed for posting
    ''' yet, and marks them afterwards; "[Printed?]=" alone prints the batches without a file copy.
    ''' With no flags the reports as searched are printed and nothing is marked.
    ''' </summary>
    Private Sub SendPrinting(ByVal WhereSQL As String, ByVal SetSQL As String, ByVal Why As String)
        ' MarkSQL stays empty when no flag is given, which is how plain printing skips the
        ' marking.
        Dim MarkSQL As String = ""
        On Error GoTo L1
        If WhereSQL > "" Then
            gWhere = gWherOld
            If gWhere > "" Then gWhere &= " AND "
            If SetSQL > "" Then
                ' With WhereSQL "[ResultByPost?]=" and SetSQL "[PrintedPost?]=", gWhere ends with
                ' "[ResultByPost?]=True AND [PrintedPost?]=False AND [Approved?]=True", and
                ' MarkSQL becomes "[PrintedPost?]=True".
                gWhere &= WhereSQL & "True AND " & SetSQL & "False"
                MarkSQL = SetSQL & "True"
            Else
                ' With WhereSQL "[Printed?]=" alone, "[Printed?]=False" selects the batches and
                ' MarkSQL becomes "[Printed?]=True".
                gWhere &= WhereSQL & "False"
                MarkSQL = WhereSQL & "True"
            End If
            gWhere &= " AND [Approved?]=True"
            SQL = "SELECT DISTINCT Cubes.BatchID FROM (CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID) WHERE " & gWhere
            tmp = ListValues(SQL)
            If tmp = "" Then
                MsgBox("There are no results to print " & Why & ".", MsgBoxStyle.Exclamation, "No Results to Print!")
                Exit Sub
            End If
            ' From here on the reports use this fixed list of batch IDs instead of the flag
            ' conditions.
            gWhere = "BatchID IN (" & tmp & ")"
        End If
        DisplayCubeStrengthLetterHead()
        ' Without grouping one report holds all the batches.
        Dim Reports As Integer = IIf(gGrouping = 0, 1, NaviBindingSource.Count)
        lblMsg = New Label
        lblMsg.Text = "Print " & Plural(Reports, "Report", "Reports") & " " & Why & " on:"
        ' Cancel leaves before anything is printed or marked.
        If Not ChoosePrinter() Then Exit Sub
        For Counter = 1 To Reports
            ' The first report was already displayed above. Each later one moves the navigator
            ' forward and rebuilds the report for that row.
            If Counter > 1 Then
                NaviBindingSource.MoveNext()
                DisplayCubeStrengthLetterHead()
            End If
            StatusBarSet("Printing Report " & Counter & " of " & Reports & " " & Why)
            ' The printer is set on whatever report the viewer holds right now, because each
            ' rebuild can assign a new report source.
            CType(myCrystalReportViewer.ReportSource, ReportDocument).PrintOptions.PrinterName = PrinterNme
            myCrystalReportViewer.PrintReport()
        Next
        If MarkSQL > "" Then OperationSuccess("Print", MarkSQL)
L0:
        Exit Sub
' An error shows its message and resumes at L0, which skips the marking.
L1:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Labbie Error in Sub SendPrinting in " & Me.Name)
        Resume L0
    End Sub

    ''' <summary>Asks for the printer (lblMsg says what is to be printed); True for Print.</summary>
    Private Function ChoosePrinter() As Boolean
        ' The dialog and its controls are rebuilt on each call. Assigning a WithEvents field moves
        ' its Handles clauses to the new object, so the handlers below act on the current
        ' controls.
        frmCubeReport = New Form
        lblPrinterName = New Label
        cboPrinter = New ComboBox
        cmdOKs = New Button
        cmdCancels = New Button
        lblMsg.SetBounds(12, 12, 320, 20)
        lblPrinterName.SetBounds(12, 40, 60, 20)
        lblPrinterName.Text = "Printer:"
        cboPrinter.SetBounds(72, 37, 260, 21)
        cboPrinter.DropDownStyle = ComboBoxStyle.DropDownList
        For Each Printer As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            cboPrinter.Items.Add(Printer)
        Next
        ' Preselects the system default printer. Setting SelectedIndex raises
        ' SelectedIndexChanged, which fills PrinterNme. If the default printer is not in the list,
        ' IndexOf returns -1 and nothing is selected.
        cboPrinter.SelectedIndex = cboPrinter.Items.IndexOf(New System.Drawing.Printing.PrinterSettings().PrinterName)
        cmdOKs.SetBounds(176, 72, 75, 23)
        cmdOKs.Text = "Print"
        cmdCancels.SetBounds(257, 72, 75, 23)
        cmdCancels.Text = "Cancel"
        With frmCubeReport
            .Text = "Print Cube Reports"
            .FormBorderStyle = FormBorderStyle.FixedDialog
            .MaximizeBox = False
            .MinimizeBox = False
            .StartPosition = FormStartPosition.CenterParent
            .ClientSize = New System.Drawing.Size(344, 107)
            .Controls.AddRange(New Control() {lblMsg, lblPrinterName, cboPrinter, cmdOKs, cmdCancels})
            ' Enter presses Print and Esc presses Cancel.
            .AcceptButton = cmdOKs
            .CancelButton = cmdCancels
            ' ShowDialog returns once a handler sets DialogResult, and only OK makes the result
            ' True. Closing the window with its title-bar button returns Cancel.
            ChoosePrinter = (.ShowDialog() = Windows.Forms.DialogResult.OK)
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here,
            ' together with lblMsg and the other child controls.
            .Dispose()
        End With
    End Function

    Private Sub cboPrinter_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrinter.SelectedIndexChanged
        ' The text of the chosen item, which is the printer name exactly as InstalledPrinters
        ' lists it.
        PrinterNme = cboPrinter.Text
    End Sub

    Private Sub cmdOKs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOKs.Click
        ' Setting DialogResult on a modal form closes it and makes ShowDialog return that value.
        frmCubeReport.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub cmdCancels_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancels.Click
        frmCubeReport.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Writes the rows the viewer shows to a PDF file in the export folder (ExportSetup), named
    ''' after the report and the batch or invoice; myFileName is the file that is sent.
    ''' </summary>
    Public Sub ExportToPDF()
        Dim Lines As New List(Of String)
        ' Finds the first DataGridView among the viewer's direct child controls, or Nothing. With
        ' no grid, the PDF holds only the window title.
        Dim Grid As DataGridView = myCrystalReportViewer.Controls.OfType(Of DataGridView)().FirstOrDefault()
        Dim Report As ReportDocument = CType(myCrystalReportViewer.ReportSource, ReportDocument)
        ' The viewer may have no report; the name then falls back to "Report".
        ReportName = If(Report Is Nothing, "Report", Report.Name)
        DocumentNumber = ""
        If TypeOf NaviBindingSource.Current Is DataRowView Then
            With CType(NaviBindingSource.Current, DataRowView)
                ' If the current row has both columns, the invoice number wins because it is
                ' assigned second.
                If .DataView.Table.Columns.Contains("BatchID") Then DocumentNumber = "_" & .Item("BatchID").ToString
                If .DataView.Table.Columns.Contains("InvNo") Then DocumentNumber = "_" & .Item("InvNo").ToString
            End With
        End If
        ' exportPath is filled only once per form; later exports reuse the same folder.
        If exportPath = "" Then ExportSetup()
        myFileName = exportPath & ReportName & DocumentNumber & ".pdf"
        Lines.Add(Me.Text)
        Lines.Add("")
        If Grid IsNot Nothing Then
            For Each Row As DataGridViewRow In Grid.Rows
                For Each Cell As DataGridViewCell In Row.Cells
                    ' Byte arrays, such as pictures, and cells with empty text are skipped. Each
                    ' written cell reads "Header: value", and a blank line separates the rows.
                    If Not TypeOf Cell.Value Is Byte() AndAlso Cell.FormattedValue.ToString > "" Then
                        Lines.Add(Grid.Columns(Cell.ColumnIndex).HeaderText & ": " & Cell.FormattedValue.ToString)
                    End If
                Next
                Lines.Add("")
            Next
        End If
        ' Under Mono a backslash path is written through its path mapping: make that folder as well.
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(Replace(myFileName, "\", "/")))
        WritePDF(myFileName, Lines)
    End Sub

    ''' <summary>A plain PDF of text lines: Courier 9 pt, 70 lines to an A4 page.</summary>
    Private Sub WritePDF(ByVal FileName As String, ByVal Lines As List(Of String))
        ' 70 lines at 11 pt leading, starting at y = 800, end near y = 30, inside the 842-point
        ' page height.
        Const PerPage As Integer = 70
        ' Code page 1252 encodes each character as one byte, so the byte counts below match the
        ' bytes actually written and suit the WinAnsi font encoding.
        Dim Enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(1252)
        Dim Objects As New List(Of String)
        ' Ceiling division with a minimum of one page: 141 lines give (141 + 69) \ 70 = 3 pages,
        ' and no lines still give one empty page.
        Dim Pages As Integer = Math.Max(1, (Lines.Count + PerPage - 1) \ PerPage)
        Dim Kids As String = ""
        ' Objects(n) becomes PDF object n + 1: catalog 1, pages 2 and font 3. Object 2 is a
        ' placeholder until the loop has gathered Kids and the page count.
        Objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
        Objects.Add("")
        Objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>")
        For P As Integer = 0 To Pages - 1
            Dim Text As New System.Text.StringBuilder("BT /F1 9 Tf 11 TL 40 800 Td")
            For L As Integer = P * PerPage To Math.Min(Lines.Count, (P + 1) * PerPage) - 1
                ' Backslashes are escaped first; doing them after the parentheses would double the
                ' backslashes just added before them.
                Text.Append(" (" & Lines(L).Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*")
            Next
            Text.Append(" ET")
            ' Each page adds two objects. With three already present, page 1 is object 4 with
            ' contents 5, and page 2 is object 6 with contents 7.
            Kids &= " " & (Objects.Count + 1) & " 0 R"
            Objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (Objects.Count + 2) & " 0 R >>")
            ' /Length is the byte count of the stream text between the stream and endstream
            ' keywords.
            Objects.Add("<< /Length " & Enc.GetByteCount(Text.ToString) & " >>" & vbLf & "stream" & vbLf & Text.ToString & vbLf & "endstream")
        Next
        Objects(1) = "<< /Type /Pages /Kids [" & Kids & " ] /Count " & Pages & " >>"
        Dim Pdf As New System.Text.StringBuilder("%PDF-1.4" & vbLf)
        Dim Offsets As New List(Of Integer)
        For N As Integer = 0 To Objects.Count - 1
            ' Each object's offset is the byte count written before it, and the cross-reference
            ' table needs these exact positions.
            Offsets.Add(Enc.GetByteCount(Pdf.ToString))
            Pdf.Append((N + 1) & " 0 obj" & vbLf & Objects(N) & vbLf & "endobj" & vbLf)
        Next
        Dim XRef As Integer = Enc.GetByteCount(Pdf.ToString)
        ' Entry 0 is the required free entry, so the table has Objects.Count + 1 entries, each 20
        ' bytes including its trailing space and LF.
        Pdf.Append("xref" & vbLf & "0 " & (Objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
        For Each Offset As Integer In Offsets
            Pdf.Append(Offset.ToString("0000000000") & " 00000 n " & vbLf)
        Next
        ' startxref gives the byte position of the "xref" keyword, which XRef captured just before
        ' it was appended.
        Pdf.Append("trailer << /Size " & (Objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & XRef & vbLf & "%%EOF" & vbLf)
        System.IO.File.WriteAllBytes(FileName, Enc.GetBytes(Pdf.ToString))
    End Sub

    ''' <summary>
    ''' The Pastel header data of the current invoice: the debtor (the client's Pastel account),
    ''' its postal address and the project's contact.
    ''' </summary>
    Private Sub GetInvHeaderData()
        ' Current must be a DataRowView from the invoice query, and every column named below must
        ' exist in it.
        Dim Inv As DataRowView = NaviBindingSource.Current
        CustomerCode = Trim(Inv("PastelAcc").ToString)
        Customer = Inv("Client").ToString
        ' Without an account code, none of the fields below are set and the sub returns after the
        ' message.
        If CustomerCode = "" Then
            Msg = "Client '" & Customer & "' has no Pastel Account code, so Invoice " & InvNo & " cannot be exported."
            Msg &= vbLf & "Please enter it under Setup > Clients and run the Invoicing again."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No Pastel Account!")
            Exit Sub
        End If
        OrderNumber = Strings.Left(Inv("ProjectRef").ToString, 15)
        ' A null VATable? counts as not VATable; AndAlso stops the DBNull from being converted to
        ' Boolean.
        VATable = Not IsDBNull(Inv("VATable?")) AndAlso Inv("VATable?")
        TaxType = IIf(VATable, 1, 0)
        TaxCode = CStr(TaxType)
        ' Val returns 0 for empty or non-numeric text, so a missing rate or limit is written as 0.
        DiscountRate = Val(Inv("DiscountRate").ToString)
        DiscountPercent = DiscountRate
        CreditLimit = Val(Inv("CreditLimit").ToString)
        ' Each of the three message lines is cut to 30 characters.
        Message(0) = Strings.Left(Inv("Project").ToString, 30)
        Message(1) = Strings.Left("Contact: " & Inv("ContactName").ToString, 30)
        Message(2) = Strings.Left("Tests " & VB6.Format(Inv("DateFirst"), "dd/mm/yyyy") & " - " & VB6.Format(Inv("DateLast"), "dd/mm/yyyy"), 30)
        POAddress(0) = Inv("Postal1").ToString
        POAddress(1) = Inv("Postal2").ToString
        POAddress(2) = Inv("PostOffice").ToString
        POAddress(3) = Inv("PhysicalCity").ToString
        POAddress(4) = Inv("PostCode").ToString
        ' Copies POAddress 0 to 4 into DelAddress, cut to 30 characters each; index 5 of both
        ' arrays is not touched here.
        For n As Integer = 0 To 4
            DelAddress(n) = Strings.Left(POAddress(n), 30)
        Next
        Telephone = Inv("ContactTel").ToString
        Fax = Inv("Fax").ToString
        Contact = Strings.Left(Inv("ContactName").ToString, 16)
        Cellphone = Inv("ContactCell").ToString
        Email = Inv("Email").ToString
    End Sub

    ''' <summary>A line of the Pastel CSV files: text in quotes, numbers as they are.</summary>
    Private Function CsvLine(ByVal ParamArray Values() As Object) As String
        Dim Fields As New List(Of String)
        For Each V As Object In Values
            If TypeOf V Is String Then
                ' A quote inside text is doubled, so Smith "A" is written as "Smith ""A""".
                Fields.Add("""" & Replace(V, """", """""") & """")
            Else
                ' Numbers, dates and Booleans use the invariant culture, so 12.5 stays 12.5 even
                ' where the local culture would write 12,5. Nothing is not a String, so it becomes
                ' an empty, unquoted field.
                Fields.Add(Convert.ToString(V, System.Globalization.CultureInfo.InvariantCulture))
            End If
        Next
        Return String.Join(",", Fields)
    End Function

    ''' <summary>The debtor of the invoice, for Pastel's customer import (LabbieCus*.csv).</summary>
    Private Sub WriteDebtor()
        ' Needs GetInvHeaderData to have run first. The record has 26 fields, and PrintLine ends
        ' it with a line break.
        PrintLine(DebtorFile, CsvLine(CustomerCode, Customer, POAddress(0), POAddress(1), POAddress(2), POAddress(3), POAddress(4), _
            DelAddress(0), DelAddress(1), DelAddress(2), DelAddress(3), DelAddress(4), Telephone, Fax, Cellphone, Contact, Email, _
            TaxCode, CreditLimit, DiscountRate, Terms, UserDefined(0), UserDefined(1), UserDefined(2), UserDefined(3), UserDefined(4)))
    End Sub

    ''' <summary>The Header record of the invoice for Pastel's document import (LabbieInv*.csv).</summary>
    Private Sub WriteInvHead()
        ' The date written is today's date in dd/mm/yyyy form, not a date taken from the invoice
        ' row. InvNo is passed as text, so it is quoted.
        PrintLine(DocFile, CsvLine("Header", InvNo.ToString, " ", " ", CustomerCode, Period, VB6.Format(Today, "dd/mm/yyyy"), OrderNumber, "N", _
            DiscountPercent, Message(0), Message(1), Message(2), DelAddress(0), DelAddress(1), DelAddress(2), DelAddress(3), DelAddress(4), _
            "", Terms, "", Telephone, Fax, Contact, 1, Freight, Ship, "N", " "))
    End Sub

    ''' <summary>
    ''' A Detail record for the current item (Qty, UnitPrice, PriceInc, Unit, BillCode); a
    ''' description longer than Pastel's 40 characters goes on in remark lines.
    ''' </summary>
    Private Sub WriteInvLine(ByVal Description As String)
        ' PriceInc is rounded to two places; Math.Round rounds halves to even by default.
        PrintLine(DocFile, CsvLine("Detail", 0, Qty, UnitPrice, Math.Round(PriceInc, 2), Unit, TaxType, 0, 0, BillCode, Strings.Left(Description, 40), "4", "", ""))
        ' For a 95-character description, the Detail record gets characters 1-40 and remark lines
        ' get 41-80 and 81-95. Mid of a string of 40 or fewer characters from position 41 gives
        ' "", which ends the loop.
        Description = Mid(Description, 41)
        Do While Description > ""
            WriteRemLine(Strings.Left(Description, 40))
            Description = Mid(Description, 41)
        Loop
    End Sub

    ''' <summary>A remark line of the invoice (Pastel line type 7, code "'").</summary>
    Private Sub WriteRemLine(ByVal Remark As String)
        ' The remark is cut to 40 characters again, so no caller can write a longer one.
        PrintLine(DocFile, CsvLine("Detail", 0, 0, 0, 0, "", 0, 0, 0, "'", Strings.Left(Remark, 40), "7", "", ""))
    End Sub

    ''' <summary>
    ''' Prints the invoice that the viewer shows (DisplayInvoice selects it) on the invoice printer
    ''' of this PC (Tools > Set Invoice Printer), else on the default printer.
    ''' </summary>
    Private Sub PrintInvoice(ByVal InvoiceNo As Integer)
        ' InvoiceNo is used only in the status text; the printed invoice is whatever InvoiceItems
        ' holds.
        SetStatus("Printing Invoice " & InvoiceNo)
        ' GetSetting returns "" when no invoice printer was ever saved for this PC.
        InvoiceItems.PrintOptions.PrinterName = GetSetting("Labbie", "Settings", "Invoice Printer", "")
        myCrystalReportViewer.PrintReport()
    End Sub

    ''' <summary>
    ''' Adds one table of the columnar report to tblSoilColumnar: a line per field of ColumnL
    ''' ("Field|format" items, in the order of the ColumnHeader captions) with the values of the
    ''' sheet's samples (Samples(1..NoOfSamples)) in Column1 to Column6. The format is a VB6 format
    ''' or a list of "value=text" choices. RealPass counts the tables (SecNo); a table with no
    ''' heading carries on the table before it. A table where no sample has data is left out; the
    ''' footnote, if any, follows as a line of its own. TestIX picks the generic test (GenResults).
    ''' Graph marks the grading tables, which the printed report also plots.
    ''' </summary>
    Private Sub DisplaySoilColumns(ByRef RealPass As Integer, ByVal PageNo As Integer, ByRef NewSheet As Integer, ByVal NoOfSamples As Integer, ByVal JobIX As Integer, ByVal TableHeading As String, ByVal TableName As String, ByVal ColumnL As String, ByVal ColumnHeader As String, ByVal Samples() As String, ByVal Graph As Boolean, ByVal TestIX As String, ByVal FootNote As String)
        ' Fields and Captions pair by index; a field with no caption gets an empty one.
        Dim Fields() As String = Split(ColumnL, ",")
        Dim Captions() As String = Split(ColumnHeader, ",")
        ' Eight value columns per field (0 to 7). At most six samples are read, so columns 6 and 7
        ' stay Nothing.
        Dim Values(Fields.Length - 1, 7) As String
        Dim HasData As Boolean = False
        Dim Row As DataRow, Spec As String, Fmt As String, V As Object
        ' Samples is read from index 1, and any samples past the sixth are ignored.
        For S As Integer = 1 To Math.Min(NoOfSamples, 6)
            ' OleDb binds ? placeholders by position, not by name, so the parameters must be added
            ' in this order.
            Dim Adapter As New OleDb.OleDbDataAdapter("SELECT * FROM [" & TableName & "] WHERE SampleIX=?" & IIf(TestIX > "", " AND PrIX=?", ""), ConStr)
            Adapter.SelectCommand.Parameters.AddWithValue("@SampleIX", Samples(S))
            If TestIX > "" Then Adapter.SelectCommand.Parameters.AddWithValue("@PrIX", TestIX)
            Dim Data As New DataTable
            Adapter.Fill(Data)
            ' A sample with no row in the table leaves its column empty, and only the first row of
            ' a sample is used.
            If Data.Rows.Count = 0 Then Continue For
            Row = Data.Rows(0)
            For F As Integer = 0 To Fields.Length - 1
                Spec = Trim(Fields(F))
                Fmt = ""
                ' For example, "Field|0.0" gives Spec "Field" and Fmt "0.0"; a spec without "|"
                ' has no format.
                If InStr(Spec, "|") > 0 Then Fmt = Mid(Spec, InStr(Spec, "|") + 1) : Spec = Trim(Strings.Left(Spec, InStr(Spec, "|") - 1))
                ' A column that the table lacks is treated as DBNull and skipped, just like a null
                ' value.
                V = If(Data.Columns.Contains(Spec), Row(Spec), DBNull.Value)
                If IsDBNull(V) Then Continue For
                If InStr(Fmt, "=") > 0 Then
                    ' e.g. "0=No;1=On Site;2=In Lab"
                    For Each Choice As String In Split(Fmt, ";")
                        ' On a match, the whole Choice string is stored, so the text keeps its
                        ' value and "=".
                        If Trim(Parse(Choice, "=")) = CStr(V) Then Values(F, S - 1) = Choice
                    Next
                ElseIf Fmt > "" Then
                    Values(F, S - 1) = VB6.Format(V, Fmt)
                Else
                    Values(F, S - 1) = CStr(V)
                End If
                ' In the Samples table, having a row counts as data; in other tables, only a
                ' non-empty value does.
                If TableName <> "Samples" Then HasData = HasData Or Values(F, S - 1) > ""
            Next
            If TableName = "Samples" Then HasData = True
        Next
        If Not HasData Then Exit Sub
        ' Lines are numbered per sheet.
        If NewSheet = 1 Then SheetLine = 0 : NewSheet = 0
        ' RealPass counts only headed tables, so a carried-on table shares its section number and
        ' heading.
        If TableHeading > "" Then RealPass += 1 Else TableHeading = SectionHeading
        SectionHeading = TableHeading
        ' Writes one row per field, even when all of that field's values are empty.
        For F As Integer = 0 To Fields.Length - 1
            SheetLine += 1
            LabbieDataSet2.tblSoilColumnar.AddtblSoilColumnarRow(PageNo, SheetLine, RealPass, JobIX, TableHeading, _
                If(F < Captions.Length, Trim(Captions(F)), ""), _
                Values(F, 0), Values(F, 1), Values(F, 2), Values(F, 3), Values(F, 4), Values(F, 5), Values(F, 6), Values(F, 7))
        Next
        ' The footnote takes its own line number and leaves all value columns empty.
        If FootNote > "" Then
            SheetLine += 1
            LabbieDataSet2.tblSoilColumnar.AddtblSoilColumnarRow(PageNo, SheetLine, RealPass, JobIX, TableHeading, FootNote, _
                "", "", "", "", "", "", "", "")
        End If
    End Sub
    ''' <summary>
    ''' These persist across calls, which is how line numbers and the carried-on heading continue
    ''' from one table to the next.
    ''' </summary>
    Dim SheetLine As Integer
    Dim SectionHeading As String = ""
#End Region

End Class
