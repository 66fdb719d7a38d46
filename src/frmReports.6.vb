Option Compare Text
#Region " Option Statements "

Option Explicit On
Option Strict On
#End Region

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    'Report

    'Database

    'Misc

    'Controls and components
#End Region

    ''' <summary>
    ''' Fills four typed tables (Clients, Projects, Jobs, Samples) from one shared FROM/WHERE
    ''' clause, running one query per table, then binds rptSoilLabels2 to LabbieDataSet2. Depending
    ''' on gReportType it either shows the labels in the viewer or prints them and closes the form.
    ''' Any runtime error jumps to Err_Renamed.
    ''' </summary>
    Public Sub DisplaySoilLabelsOLD()
        On Error GoTo Err_Renamed

        Dim adapter As OleDb.OleDbDataAdapter
        Dim Copies As Integer

        StatusBarSet("Getting Soil Report Data - SQL$")
        ' SQL holds only the FROM clause here. Each adapter below puts its own "SELECT DISTINCTROW
        ' <table>.*" in front of it, so all four tables share the same join and filter.
        SQL = " FROM ((Clients INNER JOIN Projects ON Clients.ClientIX = Projects.ClientIX)"
        SQL += " INNER JOIN (Jobs INNER JOIN Samples ON Jobs.JobID=Samples.JobID)"
        SQL += " ON (Projects.ProjectNo = Jobs.ProjectNo) AND (Projects.ClientIX = Jobs.ClientIX))"
        ' These replacements write back into the shared gWhere. ClientIX and ProjectNo exist in
        ' both Projects and Jobs, so they are qualified with Projects to keep the WHERE clause
        ' unambiguous. Later code that reads gWhere sees the rewritten text.
        gWhere = Replace(gWhere, "ClientIX", "Projects.ClientIX")
        gWhere = Replace(gWhere, "ProjectNo", "Projects.ProjectNo")
        ' With Option Compare Text this is a non-empty test. If gWhere is empty or Nothing, no
        ' WHERE is added and every joined row is read.
        If gWhere > "" Then
            ' JobID is qualified only in the text appended to SQL, not in gWhere itself, because
            ' JobID exists in both Jobs and Samples.
            SQL += " WHERE " & Replace(gWhere, "JobID", "Jobs.JobID")
        End If
        ' Worked example: a gWhere of "Jobs.JobID = 12" becomes "Jobs.Jobs.JobID = 12" after the
        ' Replace on the line above, and this line collapses it back to "Jobs.JobID = 12".
        SQL = Replace(SQL, "Jobs.Jobs.JobID", "Jobs.JobID") 'JobID defined for both MakeSamples and Jobs Tables. Fix where JobID is not defined against a table

        StatusBarSet("Getting Soil Labels Data - DataAdapter connection " & SQL)
        ' The connection is never opened explicitly. OleDbDataAdapter.Fill opens a closed
        ' connection and closes it again after each fill.
        connection = New OleDb.OleDbConnection(ConStr)

        StatusBarSet("Getting Soil Report Data - DataAdapter Fill ")
        ' ErrMsg is appended to, not reset, so this hint accumulates across calls. It is shown
        ' only if the error handler runs.
        ErrMsg += vbLf & "Programmer Check: is SQL$ up to date?"
        ' DISTINCTROW removes duplicate source records. The joins repeat each client, project and
        ' job once per sample, so without it Clients, Projects and Jobs would receive repeated
        ' rows.
        adapter = New OleDb.OleDbDataAdapter("SELECT DISTINCTROW Clients.*" & SQL, connection)
        adapter.Fill(LabbieDataSet2, "Clients")

        adapter = New OleDb.OleDbDataAdapter("SELECT DISTINCTROW Projects.*" & SQL, connection)
        adapter.Fill(LabbieDataSet2, "Projects")

        adapter = New OleDb.OleDbDataAdapter("SELECT DISTINCTROW Jobs.*" & SQL, connection)
        adapter.Fill(LabbieDataSet2, "Jobs")

        adapter = New OleDb.OleDbDataAdapter("SELECT DISTINCTROW Samples.*" & SQL, connection)
        adapter.Fill(LabbieDataSet2, "Samples")

        ' Row counts go only to the Debug output window, for checking the fills during
        ' development.
        With LabbieDataSet2
            Debug.Print(CStr(.Clients.Rows.Count) & " Client Rows")
            Debug.Print(CStr(.Projects.Rows.Count) & " Project Rows")
            Debug.Print(CStr(.Jobs.Rows.Count) & " Job Rows")
            Debug.Print(CStr(.Samples.Rows.Count) & " Sample Rows")
        End With

        adapter = Nothing


        ' Search stays enabled, but record navigation is hidden because a report has no current
        ' record to step through.
        MDImain.tsbSearch.Enabled = True
        MDImain.tsbMoveBack.Visible = False
        MDImain.tsbMoveNext.Visible = False
        myCrystalReportViewer.ShowGroupTreeButton = True

        ' With Option Compare Text, Case matching here is case-insensitive, so "soillabelsprint"
        ' also selects the print branch.
        Select Case gReportType
            Case "SoilLabels", "SoilLabelsPRINT"

                StatusBarSet("Setting Soil Labels Report - create report")
                SoilLabels = New rptSoilLabels2

                ' GetSetting reads the user's stored label printer under application "Labbie",
                ' section "Settings". It returns "" when nothing is stored, and the report then
                ' keeps its own printer.
                tmp = GetSetting("Labbie", "Settings", "Label Printer", "")
                StatusBarSet("Setting Soil Labels Report - Select the printer " & tmp)
                If tmp > "" Then SoilLabels.PrintOptions.PrinterName = tmp

                StatusBarSet("Setting Soil Labels Report - Set Data Source")
                SoilLabels.SetDataSource(LabbieDataSet2)

                StatusBarSet("Setting Soil Labels Report - Set Report Source")
                myCrystalReportViewer.ReportSource = SoilLabels

                ' Print mode takes the copy count from gAction. Val reads leading digits, so "3"
                ' or "3 copies" gives 3, and an empty gAction gives 0. PrintToPrinter is called
                ' collated, and start and end pages of 0 request all pages. The form closes
                ' straight after printing.
                If gReportType = "SoilLabelsPRINT" Then
                    Copies = CInt(Val(gAction))
                    SoilLabels.PrintToPrinter(Copies, True, 0, 0)
                    Me.Close()
                End If

            Case Else
                MsgBox("gReportType$ = '" & gReportType & "' not programmed for!", MsgBoxStyle.Exclamation, "Error in Sub DisplaySoilLabels in " & Me.Name)


        End Select
Exit_Renamed:
        Exit Sub

Err_Renamed:
        ' The message joins the runtime error text with everything accumulated in ErrMsg,
        ' including the SQL hint added above.
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub DisplaySoilLabels in " & Me.Name)
        ' Execution continues at Exit_Renamed, so an error always ends the method after the
        ' message box.
        Resume Exit_Renamed
        Resume

    End Sub
    ''' <summary>
    ''' Same flow as DisplaySoilLabelsOLD, but one query with an explicit column list fills the
    ''' single qrySoilSummary table. rptSoilLabels2 reads that table from LabbieDataSet2.
    ''' </summary>
    Public Sub DisplaySoilLabels()
        On Error GoTo Err_Renamed

        Dim adapter As OleDb.OleDbDataAdapter
        Dim Copies As Integer

        StatusBarSet("Getting Soil Report Data - SQL$")
        ' The selected columns must match the qrySoilSummary table in LabbieDataSet2. Fill maps
        ' result columns to dataset columns by name.
        SQL = "SELECT Clients.Client, Projects.Project, Projects.ProjectRef, Jobs.JobID, Jobs.DateGotSamples,"
        SQL += " Samples.SampleIX, Samples.ClientRef, Samples.Description, "
        SQL += " Samples.CH, Samples.Layer, Samples.CemMixType"
        SQL += " FROM ((Clients INNER JOIN Projects ON Clients.ClientIX = Projects.ClientIX)"
        SQL += " INNER JOIN (Jobs INNER JOIN Samples ON Jobs.JobID=Samples.JobID)"
        SQL += " ON (Projects.ProjectNo = Jobs.ProjectNo) AND (Projects.ClientIX = Jobs.ClientIX))"
        ' gWhere is rewritten in place exactly as in DisplaySoilLabelsOLD. The qualified text
        ' stays in the shared variable after this call.
        gWhere = Replace(gWhere, "ClientIX", "Projects.ClientIX")
        gWhere = Replace(gWhere, "ProjectNo", "Projects.ProjectNo")
        If gWhere > "" Then
            SQL += " WHERE " & Replace(gWhere, "JobID", "Jobs.JobID")
        End If
        SQL = Replace(SQL, "Jobs.Jobs.JobID", "Jobs.JobID") 'JobID defined for both MakeSamples and Jobs Tables. Fix where JobID is not defined against a table

        StatusBarSet("Getting Soil Labels Data - DataAdapter connection " & SQL)
        connection = New OleDb.OleDbConnection(ConStr)

        StatusBarSet("Getting Soil Report Data - DataAdapter Fill ")
        ErrMsg += vbLf & "Programmer Check: is SQL$ up to date?"
        adapter = New OleDb.OleDbDataAdapter(SQL, connection)
        ' The results go into qrySoilSummary, the same table DisplaySoilReports fills. Both label
        ' and summary reports therefore read from that table.
        adapter.Fill(LabbieDataSet2, "qrySoilSummary")

        With LabbieDataSet2
            Debug.Print(CStr(.qrySoilSummary.Rows.Count) & " qrySoilSummary Rows")

        End With

        adapter = Nothing


        MDImain.tsbSearch.Enabled = True
        MDImain.tsbMoveBack.Visible = False
        MDImain.tsbMoveNext.Visible = False
        myCrystalReportViewer.ShowGroupTreeButton = True

        Select Case gReportType
            Case "SoilLabels", "SoilLabelsPRINT"

                StatusBarSet("Setting Soil Labels Report - create report")
                SoilLabels = New rptSoilLabels2

                tmp = GetSetting("Labbie", "Settings", "Label Printer", "")
                StatusBarSet("Setting Soil Labels Report - Select the printer " & tmp)
                If tmp > "" Then SoilLabels.PrintOptions.PrinterName = tmp

                StatusBarSet("Setting Soil Labels Report - Set Data Source")
                SoilLabels.SetDataSource(LabbieDataSet2)

                StatusBarSet("Setting Soil Labels Report - Set Report Source")
                myCrystalReportViewer.ReportSource = SoilLabels

                If gReportType = "SoilLabelsPRINT" Then
                    ' Copies comes from gAction through Val, then CInt. A value of "2" prints two
                    ' collated copies of all pages, after which the form closes.
                    Copies = CInt(Val(gAction))
                    SoilLabels.PrintToPrinter(Copies, True, 0, 0)
                    Me.Close()
                End If

            Case Else
                MsgBox("gReportType$ = '" & gReportType & "' not programmed for!", MsgBoxStyle.Exclamation, "Error in Sub DisplaySoilLabels in " & Me.Name)


        End Select
Exit_Renamed:
        Exit Sub

Err_Renamed:
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub DisplaySoilLabels in " & Me.Name)
        Resume Exit_Renamed
        Resume

    End Sub
    ''' <summary>
    ''' Builds one wide per-sample query that left-joins every soil test table onto Clients,
    ''' Projects, Jobs and Samples. The query fills qrySoilSummary, and gReportType then chooses
    ''' which of five Crystal reports is bound to it. Samples with no result in a test table still
    ''' appear, with nulls in that table's columns.
    ''' </summary>
    Public Sub DisplaySoilReports()
        On Error GoTo Err_Renamed

        Dim adapter As OleDb.OleDbDataAdapter

        StatusBarSet("Getting Soil Report Data - SQL$")
        SQL = "SELECT Clients.Client, Projects.Project, Jobs.JobID, Samples.SampleIX, Samples.ClientRef, Samples.Description,"
        SQL += " Sieve.Pass75000, Sieve.Pass63000, Sieve.Pass53000, Sieve.Pass37500, Sieve.Pass26500, Sieve.Pass19000,"
        ' Sieve and Mech both have Pass02000 and Pass00425 columns, so both pairs get aliases to
        ' keep the result column names distinct.
        SQL += " Sieve.Pass13200, Sieve.Pass04750, Sieve.Pass02000 AS Sieve_Pass02000, Sieve.Pass00425 AS Sieve_Pass00425,"
        SQL += " Mech.Pass02000 AS Mech_Pass02000, Mech.Pass00425 AS Mech_Pass00425,"
        SQL += " Mech.Pass00250, Mech.Pass00150,Mech.Pass00075,Mech.GM,"
        ' Hydro columns are prefixed with H so they cannot clash with the same-named sieve and
        ' mechanical columns.
        SQL += " Hydro.Pass00600 AS HPass00600, Hydro.Pass00500 AS HPass00500, Hydro.Pass00260 AS HPass00260,"
        SQL += " Hydro.Pass00150 AS HPass00150, Hydro.Pass00100 AS HPass00100, Hydro.Pass00074 AS HPass00074,"
        SQL += " Hydro.Pass00050 AS HPass00050, Hydro.Pass00036 AS HPass00036, Hydro.Pass00020 AS HPass00020,"
        SQL += " Hydro.Pass00015 AS HPass00015,"
        SQL += " Atterberg.LL, Atterberg.PI, Atterberg.LS, Atterberg.ExpanChart,"
        SQL += " MODs.MDD, MODs.OMC,"
        ' Each CBR column falls back to the matching UCS value when the CBR value is null. For
        ' example, if CBR.CBR100 is null and UCS.UCS100 is 1.2, CBR100 returns 1.2. The raw UCS
        ' columns are still selected separately below.
        SQL += " IIF(ISNULL(CBR.CBR100),UCS.UCS100,CBR.CBR100) AS CBR100,"
        SQL += " IIF(ISNULL(CBR.CBR98), UCS.UCS98, CBR.CBR98) AS CBR98,"
        SQL += " IIF(ISNULL(CBR.CBR97), UCS.UCS97, CBR.CBR97) AS CBR97,"
        SQL += " IIF(ISNULL(CBR.CBR95), UCS.UCS95, CBR.CBR95) AS CBR95,"
        SQL += " IIF(ISNULL(CBR.CBR93), UCS.UCS93, CBR.CBR93) AS CBR93,"
        SQL += " IIF(ISNULL(CBR.CBR90), UCS.UCS90, CBR.CBR90) AS CBR90,"
        SQL += " CBR.Swell,"
        SQL += " UCS.UCS100, UCS.UCS98, UCS.UCS97, UCS.UCS95, UCS.UCS93, UCS.UCS90,"
        SQL += " Jobs.DateGotSamples, Jobs.[Position], Jobs.SampledBy,"
        SQL += " Classifications.AASHTO, Classifications.Unified, Classifications.TRH14, Classifications.COLTO,"
        SQL += " Classifications.ReqTRH14, Classifications.ReqCOLTO,Classifications.FootNotes"
        ' This text-mode InStr matches IndicatorAll, IndicFound and IndicRoad, but not SoilSummary
        ' or MOD. Only the indicator reports get the graph and logo columns and the extra Setup
        ' join.
        If InStr(gReportType, "Indic", CompareMethod.Text) > 0 Then
            SQL += ", Sieve.Graph, Setup.Logo, Setup.Logo1"
            ' Jet needs one opening parenthesis for each join that is closed by a ")". The extra
            ' Setup join makes ten here against nine in the other branch. Adding or removing a
            ' joined table means changing both counts.
            SQL += " FROM ((((((((((Clients LEFT JOIN Setup ON Clients.CoID = Setup.CoID)"
        Else
            SQL += " FROM (((((((((Clients"
        End If
        SQL += " INNER JOIN Projects ON Clients.ClientIX = Projects.ClientIX)"
        SQL += " INNER JOIN (Jobs INNER JOIN Samples ON Jobs.JobID=Samples.JobID)"
        SQL += " ON (Projects.ProjectNo = Jobs.ProjectNo) AND (Projects.ClientIX = Jobs.ClientIX))"
        ' Each LEFT JOIN closes one of the opening parentheses. The final Hydro join has no
        ' closing parenthesis of its own.
        SQL += " LEFT JOIN Atterberg ON Samples.SampleIX = Atterberg.SampleIX)"
        SQL += " LEFT JOIN Sieve ON Samples.SampleIX = Sieve.SampleIX)"
        SQL += " LEFT JOIN Classifications ON Samples.SampleIX = Classifications.SampleIX)"
        SQL += " LEFT JOIN MODs ON Samples.SampleIX=MODs.SampleIX)"
        SQL += " LEFT JOIN CBR ON Samples.SampleIX = CBR.SampleIX)"
        SQL += " LEFT JOIN UCS ON Samples.SampleIX = UCS.SampleIX)"
        SQL += " LEFT JOIN Mech ON Samples.SampleIX=Mech.SampleIX)"
        SQL += " LEFT JOIN Hydro ON Samples.SampleIX=Hydro.SampleIX"
        ' Unlike the label methods, only JobID is qualified here; ClientIX and ProjectNo in gWhere
        ' are left as they are.
        If gWhere > "" Then
            SQL += " WHERE " & Replace(gWhere, "JobID", "Jobs.JobID")
        End If
        SQL = Replace(SQL, "Jobs.Jobs.JobID", "Jobs.JobID") 'JobID defined for both MakeSamples and Jobs Tables. Fix where JobID is not defined against a table

        StatusBarSet("Getting Soil Report Data - DataAdapter connection " & SQL)
        connection = New OleDb.OleDbConnection(ConStr)
        adapter = New OleDb.OleDbDataAdapter(SQL, connection)

        StatusBarSet("Getting Soil Report Data - DataAdapter Fill")
        ErrMsg += vbLf & "Programmer Check: is SQL$ up to date?"
        adapter.Fill(LabbieDataSet2, "qrySoilSummary")

        With LabbieDataSet2
            Debug.Print(CStr(.qrySoilSummary.Rows.Count) & " qrySoilSummary Rows")

        End With

        MDImain.tsbSearch.Enabled = True
        MDImain.tsbMoveBack.Visible = False
        MDImain.tsbMoveNext.Visible = False
        myCrystalReportViewer.ShowGroupTreeButton = True

        ' These equality tests are case-insensitive under Option Compare Text. All five reports
        ' share the same filled qrySoilSummary table, and an unmatched type only shows a message.
        If gReportType = "SoilSummary" Then
            StatusBarSet("Setting Soil Summary Report - create report")
            SoilSummary = New rptSoilSummary

            StatusBarSet("Setting Soil Summary Report - Set Data Source")
            SoilSummary.SetDataSource(LabbieDataSet2)

            StatusBarSet("Setting Soil Summary Report - Set Report Source")
            myCrystalReportViewer.ReportSource = SoilSummary

        ElseIf gReportType = "IndicatorAll" Then
            StatusBarSet("Setting Extended Foundation Indicator Report - create report")
            SoilIndicatorAll = New rptSoilIndicatorAll

            StatusBarSet("Setting Extended Foundation Indicator Report - Set Data Source")
            SoilIndicatorAll.SetDataSource(LabbieDataSet2)

            StatusBarSet("Setting Extended Foundation Indicator Report - Set Report Source")
            myCrystalReportViewer.ReportSource = SoilIndicatorAll

        ElseIf gReportType = "IndicFound" Then
            StatusBarSet("Setting Foundation Indicator Report - create report")
            SoilIndicFound = New rptSoilIndicFound

            StatusBarSet("Setting Foundation Indicator Report - Set Data Source")
            SoilIndicFound.SetDataSource(LabbieDataSet2)

            StatusBarSet("Setting Foundation Indicator Report - Set Report Source")
            myCrystalReportViewer.ReportSource = SoilIndicFound
        ElseIf gReportType = "IndicRoad" Then
            StatusBarSet("Setting Road Indicator Report - create report")
            SoilIndicRoad = New rptSoilIndicRoad

            StatusBarSet("Setting Road Indicator Report - Set Data Source")
            SoilIndicRoad.SetDataSource(LabbieDataSet2)

            StatusBarSet("Setting Road Indicator Report - Set Report Source")
            myCrystalReportViewer.ReportSource = SoilIndicRoad
        ElseIf gReportType = "MOD" Then
            StatusBarSet("Setting MOD Report - create report")
            SoilMDD = New rptSoilMDD

            StatusBarSet("Setting MOD Report Report - Set Data Source")
            SoilMDD.SetDataSource(LabbieDataSet2)

            StatusBarSet("Setting MOD Report - Set Report Source")
            myCrystalReportViewer.ReportSource = SoilMDD

        Else
            MsgBox("gReportType$ = '" & gReportType & "' not programmed for!", MsgBoxStyle.Exclamation, "Error in Sub DisplaySoilSummary in " & Me.Name)
        End If

Exit_Renamed:
        Exit Sub

Err_Renamed:
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub DisplaySoilReports in " & Me.Name)
        Resume Exit_Renamed
        Resume

    End Sub

    ''' <summary>
    ''' The designer table adapter is pointed at ConStr before filling, so it reads the database the
    ''' rest of the form uses.
    ''' </summary>
    Public Sub DisplayCubeSummary()
        QryCubeMonthStatsTableAdapter.Connection.ConnectionString = ConStr

        ' Turning constraints off lets Fill load rows that would break the dataset's keys or
        ' non-null rules, instead of throwing. The setting stays off on LabbieDataSet2 for later
        ' fills.
        LabbieDataSet2.EnforceConstraints = False
        QryCubeMonthStatsTableAdapter.Fill(LabbieDataSet2.qryCubeMonthStats)

        ' The data is filled whatever gReportType holds, but a report is bound only for
        ' "CubeMonthstats", compared without regard to case.
        If gReportType = "CubeMonthstats" Then
            Dim rptCubeSummary As New rptCubeSummary

            rptCubeSummary.SetDataSource(LabbieDataSet2)
            myCrystalReportViewer.ReportSource = rptCubeSummary
        End If

    End Sub

    Public Sub DisplayPress()
        CubePressChecksTableAdapter.Connection.ConnectionString = ConStr

        CubePressChecksTableAdapter.Fill(LabbieDataSet2.CubePressChecks)

        ' The viewer gets a report only when gReportType is "rptpressVer1". For any other value
        ' the filled data is shown nowhere.
        If gReportType = "rptpressVer1" Then
            Dim rptPress As New rptPressVer
            rptPress.SetDataSource(LabbieDataSet2)
            myCrystalReportViewer.ReportSource = rptPress
        End If

    End Sub

    Public Sub DisplayScale()
        ScaleChecksTableAdapter.Connection.ConnectionString = ConStr

        ScaleChecksTableAdapter.Fill(LabbieDataSet2.ScaleChecks)

        If gReportType = "rptScaleVer1" Then
            Dim rptScale As New rptScaleVer
            rptScale.SetDataSource(LabbieDataSet2)
            myCrystalReportViewer.ReportSource = rptScale
        End If

    End Sub

    ''' <summary>
    ''' A gWhere of "BatchID IN ()" means the caller built an empty batch list. That SQL would not
    ''' parse, so the method reports "no data" and runs no query.
    ''' </summary>
    Public Sub DisplayBatchCube()
        If gWhere = "BatchID IN ()" Then
            Msg = "No data could be found for the specified search"
            MsgBox(Msg, MsgBoxStyle.Critical, "Labbie Error Message")

        Else


            Try
                Dim strConnect As String = ConStr

                Dim Connection1 As New OleDb.OleDbConnection(strConnect)

                ' A local DataSet is used instead of LabbieDataSet2, so the results live only in
                ' this report. The invariant locale keeps data formatting independent of the
                ' user's culture.
                Dim DataSet1 As New DataSet()
                DataSet1.Locale = System.Globalization.CultureInfo.InvariantCulture

                SQL = "SELECT  CubeBatches.[ReqdMPa], CubeBatches.[DateCast], Cubes.[DateDone],CubeBatches.[RefOur],"
                SQL += " Projects.[Project],Cubes.[Size],CubeBatches.[BatchID], Cubes.[Size2],"
                SQL += "  Cubes.[DayMPa], Cubes.[ClientRef], Cubes.[CubeIX], Clients.[Client]"
                SQL += " FROM (Clients INNER JOIN Projects ON Clients.ClientIX = Projects.ClientIX) INNER JOIN "
                SQL += "(CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID)ON"
                SQL += " (Projects.ProjectNo = CubeBatches.ProjectNo) AND (Projects.ClientIX = CubeBatches.ClientIX)"

                ' gWhere is appended unchanged, with no column qualification, unlike the soil
                ' methods.
                If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
                ' ErrMsg is overwritten, not appended, before each step. The catch block therefore
                ' names the last step that was started, along with the SQL.
                ErrMsg = "Creating New OleDbDataAdapter(" & SQL & ")"
                Dim dadapter As New OleDb.OleDbDataAdapter(SQL, Connection1)

                'Call the Fill method of the OleDbDataAdapter 
                ErrMsg = "Filling DataSet using DataAdapter, SQL$ = " & SQL

                ' The table name "qryBatchCubes2" is the name rptCubeProgress reads from the
                ' dataset.
                dadapter.Fill(DataSet1, "qryBatchCubes2")
                Dim cube As New rptCubeProgress

                cube.SetDataSource(DataSet1)
                myCrystalReportViewer.ReportSource = cube
            Catch ex As Exception
                ' Any failure while connecting, filling or binding ends here. The user sees the
                ' exception, the last step and, if present, the inner exception's message and
                ' source.
                Msg = ex.Message & vbLf & ErrMsg
                Msg += vbLf & vbLf & "No Data can be Shown!"

                If Not IsNothing(ex.InnerException) Then
                    Msg += vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                    Msg += vbLf & "at: " & ex.InnerException.Source
                End If

                MsgBox(Msg, MsgBoxStyle.Critical, "Sub GetData failed")

            End Try
        End If
    End Sub

    Public Sub DisplayCube()
        ' No connection string is assigned here, so the adapter uses whatever connection string it
        ' already holds.
        CubesTableAdapter.Fill(LabbieDataSet2.Cubes)

        If gReportType = "CubeDiaryOld" Then
            Dim rpt As New rptCubeDiary1

            rpt.SetDataSource(LabbieDataSet2)
            myCrystalReportViewer.ReportSource = rpt
        End If

    End Sub

    Public Sub DisplayHumidity()
        CubeHumidityTableAdapter.Connection.ConnectionString = ConStr

        CubeHumidityTableAdapter.Fill(LabbieDataSet2.CubeHumidity)

        ' The humidity report is bound only for gReportType "rptCHumidG1", after the CubeHumidity
        ' table has been refilled.
        If gReportType = "rptCHumidG1" Then
            Dim rptHumid As New rptCHumidG
            rptHumid.SetDataSource(LabbieDataSet2)
            myCrystalReportViewer.ReportSource = rptHumid
        End If

    End Sub

    Public Sub DisplayTemperature()
        CubeBathTempsTableAdapter.Connection.ConnectionString = ConStr
        CubeBathTempsTableAdapter.Fill(LabbieDataSet2.CubeBathTemps)

        ' The cure report is bound only when gReportType is "rptCubeCure1". The CubeBathTemps
        ' table is filled in every case.
        If gReportType = "rptCubeCure1" Then
            Dim rptCure As New rptCubeCure
            rptCure.SetDataSource(LabbieDataSet2)
            myCrystalReportViewer.ReportSource = rptCure
            Dim title As String = "Cube Bath Temperature Chart"
        End If

    End Sub

    ''' <summary>
    ''' Both adapters are pointed at ConStr, but only Cubes is filled. rptCubeVarG is bound whatever
    ''' gReportType holds.
    ''' </summary>
    Public Sub DisplayCubes()

        CubeBatchesTableAdapter.Connection.ConnectionString = ConStr
        CubesTableAdapter.Connection.ConnectionString = ConStr

        CubesTableAdapter.Fill(LabbieDataSet2.Cubes)

        Dim rpt As New rptCubeVarG
        rpt.SetDataSource(LabbieDataSet2)
        myCrystalReportViewer.ReportSource = rpt
    End Sub

End Class
