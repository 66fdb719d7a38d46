Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub ComponentsRowChangeEventHandler(ByVal sender As Object, ByVal e As ComponentsRowChangeEvent)
    
    Public Delegate Sub SamplesRowChangeEventHandler(ByVal sender As Object, ByVal e As SamplesRowChangeEvent)
    
    Public Delegate Sub AsphaltTestsRowChangeEventHandler(ByVal sender As Object, ByVal e As AsphaltTestsRowChangeEvent)
    
    Public Delegate Sub AsphaltSieveRowChangeEventHandler(ByVal sender As Object, ByVal e As AsphaltSieveRowChangeEvent)
    
    Public Delegate Sub RefNumbersRowChangeEventHandler(ByVal sender As Object, ByVal e As RefNumbersRowChangeEvent)
    
    Public Delegate Sub HolidaysRowChangeEventHandler(ByVal sender As Object, ByVal e As HolidaysRowChangeEvent)
    
    Public Delegate Sub qrySoilSummaryRowChangeEventHandler(ByVal sender As Object, ByVal e As qrySoilSummaryRowChangeEvent)
    
    Public Delegate Sub DCPTestsRowChangeEventHandler(ByVal sender As Object, ByVal e As DCPTestsRowChangeEvent)
    
    Public Delegate Sub DCPReadingsRowChangeEventHandler(ByVal sender As Object, ByVal e As DCPReadingsRowChangeEvent)
    
    Public Delegate Sub qryDCPTestRowChangeEventHandler(ByVal sender As Object, ByVal e As qryDCPTestRowChangeEvent)
    
    Public Delegate Sub DocumentNosRowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentNosRowChangeEvent)
    
    Public Delegate Sub LookUpReportSectionRowChangeEventHandler(ByVal sender As Object, ByVal e As LookUpReportSectionRowChangeEvent)
    
    Public Delegate Sub LookUpReportNameRowChangeEventHandler(ByVal sender As Object, ByVal e As LookUpReportNameRowChangeEvent)
    
    Public Delegate Sub DocumentNos1RowChangeEventHandler(ByVal sender As Object, ByVal e As DocumentNos1RowChangeEvent)
    
    Public Delegate Sub tblSoilColumnarRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSoilColumnarRowChangeEvent)
    
    Public Delegate Sub DataTableRowChangeEventHandler(ByVal sender As Object, ByVal e As DataTableRowChangeEvent)
    
    Public Class LookUpDocumentNumberDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
    End Class
    
    Public Class _Invoices_New_DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
    End Class
    
    Public Delegate Sub CubesRowChangeEventHandler(ByVal sender As Object, ByVal e As CubesRowChangeEvent)
    
    Public Delegate Sub CubeBathTempsRowChangeEventHandler(ByVal sender As Object, ByVal e As CubeBathTempsRowChangeEvent)
    
    Public Delegate Sub CubeBatchesRowChangeEventHandler(ByVal sender As Object, ByVal e As CubeBatchesRowChangeEvent)
    
    Public Delegate Sub CubeHumidityRowChangeEventHandler(ByVal sender As Object, ByVal e As CubeHumidityRowChangeEvent)
    
    Public Delegate Sub CubePressChecksRowChangeEventHandler(ByVal sender As Object, ByVal e As CubePressChecksRowChangeEvent)
    
    Public Delegate Sub InvoicesRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoicesRowChangeEvent)
    
    Public Delegate Sub InvoiceItemsRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoiceItemsRowChangeEvent)
    
    Public Class ClientPricesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
    End Class
    
    Public Delegate Sub SampleTestsRowChangeEventHandler(ByVal sender As Object, ByVal e As SampleTestsRowChangeEvent)
    
    Public Delegate Sub FieldDataRowChangeEventHandler(ByVal sender As Object, ByVal e As FieldDataRowChangeEvent)
    
    Public Delegate Sub MODsRowChangeEventHandler(ByVal sender As Object, ByVal e As MODsRowChangeEvent)
    
    Public Delegate Sub ProjectsRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectsRowChangeEvent)
    
    Public Delegate Sub ScaleChecksRowChangeEventHandler(ByVal sender As Object, ByVal e As ScaleChecksRowChangeEvent)
    
    Public Delegate Sub ClientsRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientsRowChangeEvent)
    
    Public Delegate Sub GenFieldsRowChangeEventHandler(ByVal sender As Object, ByVal e As GenFieldsRowChangeEvent)
    
    Public Delegate Sub JobsRowChangeEventHandler(ByVal sender As Object, ByVal e As JobsRowChangeEvent)
    
    Public Delegate Sub CBRRowChangeEventHandler(ByVal sender As Object, ByVal e As CBRRowChangeEvent)
    
    Public Delegate Sub ClassificationsRowChangeEventHandler(ByVal sender As Object, ByVal e As ClassificationsRowChangeEvent)
    
    Public Delegate Sub MODdataRowChangeEventHandler(ByVal sender As Object, ByVal e As MODdataRowChangeEvent)
    
    Public Delegate Sub GenResultsRowChangeEventHandler(ByVal sender As Object, ByVal e As GenResultsRowChangeEvent)
    
    Public Delegate Sub UCSRowChangeEventHandler(ByVal sender As Object, ByVal e As UCSRowChangeEvent)
    
    Public Delegate Sub AtterbergRowChangeEventHandler(ByVal sender As Object, ByVal e As AtterbergRowChangeEvent)
    
    Public Delegate Sub SieveRowChangeEventHandler(ByVal sender As Object, ByVal e As SieveRowChangeEvent)
    
    Public Delegate Sub AsphaltBinderRowChangeEventHandler(ByVal sender As Object, ByVal e As AsphaltBinderRowChangeEvent)
    
    Public Delegate Sub HydroRowChangeEventHandler(ByVal sender As Object, ByVal e As HydroRowChangeEvent)
    
    Public Delegate Sub HydroCorrectionsRowChangeEventHandler(ByVal sender As Object, ByVal e As HydroCorrectionsRowChangeEvent)
    
    Public Delegate Sub HydroTimesRowChangeEventHandler(ByVal sender As Object, ByVal e As HydroTimesRowChangeEvent)
    
    Public Delegate Sub HydroCurvesRowChangeEventHandler(ByVal sender As Object, ByVal e As HydroCurvesRowChangeEvent)
    
    Public Delegate Sub LookupMouldsRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupMouldsRowChangeEvent)
    
    Public Delegate Sub LookupTinsRowChangeEventHandler(ByVal sender As Object, ByVal e As LookupTinsRowChangeEvent)
    
    Public Delegate Sub DictionaryRowChangeEventHandler(ByVal sender As Object, ByVal e As DictionaryRowChangeEvent)
    
    Public Delegate Sub ProjectPricesRowChangeEventHandler(ByVal sender As Object, ByVal e As ProjectPricesRowChangeEvent)
    
    Public Delegate Sub SetupRowChangeEventHandler(ByVal sender As Object, ByVal e As SetupRowChangeEvent)
    
    Public Delegate Sub InvoiceRptQryRowChangeEventHandler(ByVal sender As Object, ByVal e As InvoiceRptQryRowChangeEvent)
    
    Public Delegate Sub UpdatesRowChangeEventHandler(ByVal sender As Object, ByVal e As UpdatesRowChangeEvent)
    
    Public Delegate Sub UsersRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersRowChangeEvent)
    
    Public Delegate Sub QryCubeStrengthSigRowChangeEventHandler(ByVal sender As Object, ByVal e As QryCubeStrengthSigRowChangeEvent)
    
    Public Delegate Sub qryBatchCubes1RowChangeEventHandler(ByVal sender As Object, ByVal e As qryBatchCubes1RowChangeEvent)
    
    Public Delegate Sub qryCubeStrenghRowChangeEventHandler(ByVal sender As Object, ByVal e As qryCubeStrenghRowChangeEvent)
    
    Public Delegate Sub qrySoilMODRowChangeEventHandler(ByVal sender As Object, ByVal e As qrySoilMODRowChangeEvent)
    
    Public Delegate Sub qryCubeMonthStatsRowChangeEventHandler(ByVal sender As Object, ByVal e As qryCubeMonthStatsRowChangeEvent)
    
    Public Delegate Sub MechRowChangeEventHandler(ByVal sender As Object, ByVal e As MechRowChangeEvent)
    
    Public Delegate Sub PricesRowChangeEventHandler(ByVal sender As Object, ByVal e As PricesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ComponentsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ComponentsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ComponentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ComponentsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SamplesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SamplesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SamplesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SamplesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AsphaltTestsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AsphaltTestsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AsphaltTestsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AsphaltTestsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AsphaltSieveRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As AsphaltSieveRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AsphaltSieveRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AsphaltSieveRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RefNumbersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RefNumbersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RefNumbersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RefNumbersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HolidaysRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As HolidaysRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As HolidaysRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As HolidaysRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qrySoilSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qrySoilSummaryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qrySoilSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qrySoilSummaryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DCPTestsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DCPTestsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DCPTestsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DCPTestsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DCPReadingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DCPReadingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DCPReadingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DCPReadingsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class qryDCPTestRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As qryDCPTestRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As qryDCPTestRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As qryDCPTestRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DocumentNosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DocumentNosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DocumentNosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DocumentNosRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookUpReportSectionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LookUpReportSectionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LookUpReportSectionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LookUpReportSectionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class LookUpReportNameRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LookUpReportNameRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As LookUpReportNameRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As LookUpReportNameRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DocumentNos1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DocumentNos1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DocumentNos1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DocumentNos1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSoilColumnarRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblSoilColumnarRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSoilColumnarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSoilColumnarRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataTableRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
