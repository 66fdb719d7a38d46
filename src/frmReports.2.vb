' Runs one report window per instance: Load copies the shared search globals (gWhere, gWherOld,
' gSearchType, gReportType) into the window's own fields, and each activation writes them back.
' The window's caption can then override the search and report type and decides which toolbar
' buttons are on. Shown triggers the data load, which happens after Load and the first activation,
' so the globals already describe this window. GetData and CubeReceive read gWhere and
' gSearchType, run OleDb queries into DataSets and hand report objects to the viewer. Closing
' saves approvals and removes the window's "InUse" setting. Option Compare Text makes every string
' comparison here ignore case.
Option Compare Text

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

    Private WithEvents cboPrinter As System.Windows.Forms.ComboBox
    Private WithEvents cmdOKs As Button
    Private WithEvents cmdCancels As Button

    Private Sub myCrystalReportViewer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles myCrystalReportViewer.Load
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        StatusBarSet("Loading Crystal Report Viewer")
    End Sub
    ''' <summary>
    ''' Keeps this window's copy of the shared search state so that it survives other report windows
    ''' overwriting the globals. myReportType holds what Parse returns for gReportType and a space,
    ''' and it later names the "InUse" setting that form_Closed deletes.
    ''' </summary>
    Private Sub form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor
        StatusBarSet("Loading Crystal Report form")

        WherSQL = gWhere
        WherOld = gWherOld
        mySearchType = gSearchType
        myReportType = Parse(gReportType, " ")
        StatusBarSet("Loaded Crystal Report form " + myReportType)
        myCrystalReportViewer.RefreshReport()
    End Sub

    Private Sub form_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The report is refreshed on activation only when the viewer is past its first page.
        If myCrystalReportViewer.GetCurrentPageNumber > 1 Then
            myCrystalReportViewer.RefreshReport()
        End If
        StatusBarSet("Activating Crystal Report form for " + Me.Text)
        ' Several report windows share these globals. Each activation restores this window's own
        ' search settings, which form_Load saved, and makes it the report the toolbar works on,
        ' before the toolbar and search use them.
        gWhere = WherSQL
        gWherOld = WherOld
        gSearchType = mySearchType
        gReportType = myReportType
        My.Forms.frmReports.AnyReport = Me
        ' Captions are matched without regard to case, so "Cube report to client - No Letterhead"
        ' and "Cube Report to Client - Custom Letterhead" match despite their different capitals.
        ' Most cases replace the search and report types that were just restored with fixed
        ' values, so the caption wins over what Load saved.
        Select Case Me.Text
            Case "Invoicing"
                MDImain.EnableToolBarButtons(True, True, False)
                MDImain.tsbInvoiceNow.Visible = True
            Case "Closed Invoices"
                MDImain.EnableToolBarButtons(True, True, False)
                MDImain.tsbInvoiceNow.Visible = True
            Case "Cube Crushing Diary for Today"
                gSearchType = "CubeDiary"
                gReportType = "CubeDiaryToday"
                MDImain.tsbPrintButton.Enabled = True
            Case "Cube Crushing Diary Search"
                gSearchType = "CubeDiary"
                gReportType = "CubeDiarySearch"
                MDImain.EnableToolBarButtons(True, True, False)
            Case "Cube report to client - No Letterhead"
                gSearchType = "CubeStrength"
                gReportType = "CubeStrengthReportsNoLetterHead"
                MDImain.EnableToolBarButtons(True, True, False)
            Case "Cube Report to Client - Custom Letterhead"
                gSearchType = "CubeStrength"
                gReportType = "CubeStrengthWithLetterHead-New"
                MDImain.EnableToolBarButtons(True, True, False)
            Case "Cube report to client - Custom Letterhead (Print Results)"
                gSearchType = "View/Print"
                gReportType = "CubeStrengthWithLetterHead-New"
                MDImain.EnableToolBarButtons(True, True, False)
            Case "Cube report to client - No LetterHead (Print Results)"
                gSearchType = "View/Print"
                gReportType = "CubeStrengthReportsNoLetterHead"
                MDImain.EnableToolBarButtons(True, True, False)
            Case "Compressive Strength Test Report - Cube Diary"
                gSearchType = "ViewCubeStrength"
                gReportType = "CubeDiary"
                MDImain.EnableToolBarButtons(True, False, False)
                ' This must come after EnableToolBarButtons so that the search button stays
                ' disabled for this report.
                MDImain.tsbSearch.Enabled = False
            Case "Approve Cube Results"
                ' Only the search type changes here, so gReportType keeps the value restored from
                ' myReportType.
                gSearchType = "Approve"
                MDImain.EnableToolBarButtons(True, True, True)
            Case "Cube Variation Report", "Cube Variation Report"
                MDImain.EnableToolBarButtons(True, False, False)
            Case Else
                ' An unknown caption falls back to the search type. Listed types get the
                ' print-only toolbar, and anything else shows a message and closes the window.
                ' Close does not end this sub, so the lines after the Select still run.
                Select Case gSearchType
                    Case "JobSamples", "SoilColumnar", "CubeVariationGraph", "CubeMonthstats", "CubeReceivingR1", _
                    "CubeReceivingRD1", "CubeProgress1", "rptScaleVer1", "rptpressVer1", _
                    "rptCubeDiary1", "rptCHumidG1", "rptCubeCure1", "rptCubeVarG1", _
                    "AsphaltColumnar", "AsphaltExceptions", "Samples"
                        MDImain.EnableToolBarButtons(True, False, False)
                    Case Else
                        Msg = "The Report '" + Me.Text + "' with"
                        Msg = Msg + vbLf + "Search Type '" + gSearchType + "' has not been programmed for!"
                        Msg = Msg + vbLf + "Please report this Program Error to helpdesk@vendor.example!"
                        Msg = Msg + vbLf + "(Press Ctrl+Insert to put this message on the Clipboard)"
                        MsgBox(Msg, MsgBoxStyle.Exclamation, "Program Error in Sub form_Activated in " + Me.Name)
                        Me.Close()
                End Select
        End Select
        ' Title used for the search window, for example "Search - Invoicing".
        gSearch = "Search - " & Me.Text

        StatusBarSet("Activated Crystal Report form for " + Me.Text)
        ' The window layout is keyed by gReportType, which the caption cases above may have
        ' changed, together with myReportNo.
        SetWindowState(Me, FormWindowState.Normal, gReportType, myReportNo)
    End Sub

    Private Sub form_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Data loads once the form is first shown, after the globals have been restored and
        ' adjusted by form_Activated.
        LoadData()
    End Sub
    Private Sub form_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clears the shared pending action when any report window closes.
        gAction = ""
        ' Approvals are saved only when this window's own search type is "Approve" (the shared
        ' gSearchType belongs to whichever window was activated last). EndEdit comes first so a
        ' row still being edited is committed before SaveData runs.
        If mySearchType = "Approve" Then
            NaviBindingSource.EndEdit()
            SaveData()
        End If
        StatusBarSet("Closed Crystal Report form " + Me.Text)
    End Sub
    Private Sub form_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' DeleteSetting raises a run-time error when the key does not exist. The handler reports
        ' the error, and Resume Next continues at Exit Sub, so closing never stops on it.
        On Error GoTo Err_Handler
        ' The "InUse" key is this window's report type (as Activated saved it, whatever the shared
        ' gReportType now holds) with the report number appended only when the number is above 1.
        ' For example, type X with number 1 uses "X", and with number 2 uses "X2".
        DeleteSetting("Labbie", myReportType & IIf(myReportNo > 1, myReportNo, ""), "InUse")
        Exit Sub
Err_Handler:
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Error in Sub form_Closed in " + Me.Name)
        Resume Next
    End Sub
    Private Sub form_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' The viewer is refreshed on deactivation only when it reports a page number below 1.
        If myCrystalReportViewer.GetCurrentPageNumber() < 1 Then
            myCrystalReportViewer.RefreshReport()
        End If

        ' The buttons are turned off here, and the next window's form_Activated turns on only the
        ' ones it needs.
        MDImain.DisableToolBarButtons()
        SaveWindowState(Me, gReportType, myReportNo)
    End Sub
    ''' <summary>
    ''' Builds the cube-receiving report from clients, batches, cubes and projects joined on their
    ''' keys. Each cube row repeats its batch, client and project fields.
    ''' </summary>
    Private Sub CubeReceive()

        Dim connection As New OleDb.OleDbConnection(ConStr)

        ErrMsg = "Creating a DataSet"
        Dim Labbie As New DataSet
        Labbie.Locale = System.Globalization.CultureInfo.InvariantCulture

        SQL = "SELECT Cubes.[DateCast],Cubes.[DateDue],Cubes.[DateDone],CubeBatches.[BatchID], CubeBatches.[DateOnSitePlan], CubeBatches.[SignedOutBy] , CubeBatches.[Note], " & _
         "CubeBatches.[WaitTime],CubeBatches.[km], CubeBatches.[MadeBy], CubeBatches.[DelivBy], CubeBatches.[Other]," & _
         "CubeBatches.[DateSignedOut],CubeBatches.[ResultByEMail?], CubeBatches.[ResultByFax?]," & _
         "CubeBatches.[PrintedPickUp?], CubeBatches.[Printed?], Clients.[ClientIX], Clients.[Client], Clients.[Contact], Clients.Notes, Projects.[Comment], Projects.[Km], Projects.[TravelTime]," & _
         "Projects.[ContactName],  Projects.[ContactCell],  Projects.[ResultByEmail?], Projects.[ResultByFax?], Projects.[ResultByPickUp?]" & _
         ",CubeBatches.[DateOnSiteReal], CubeBatches.[DateGotCubes],CubeBatches.[EngSpec], CubeBatches.[Subcont], CubeBatches.[SeeTest?], CubeBatches.[SubconOK?]," & _
         "CubeBatches.[DateOnSiteReal], [CubeBatches].[DateGotCubes], CubeBatches.[DateCubesWet], CubeBatches.[DateReported], CubeBatches.[Position], CubeBatches.[ReqdMPa], CubeBatches.[Weather], CubeBatches.[Temp], CubeBatches.[Supplier], CubeBatches.[Truck], CubeBatches.[WeighBridge], CubeBatches.[TravelTime]," & _
         "Cubes.[CubeDate], [Cubes.Size], [Cubes.Size2], Cubes.[Condition], Cubes.[DayMPa], CubeBatches.[ResultByPost?], CubeBatches.[ResultPickup?], CubeBatches.[EMailed?], CubeBatches.[Faxed?], CubeBatches.[PrintedPost?]" & _
         " FROM (((Clients INNER JOIN CubeBatches ON Clients.ClientIX = CubeBatches.ClientIX) INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID) INNER JOIN Projects ON CubeBatches.ClientIX = Projects.ClientIX AND CubeBatches.ProjectNo = Projects.ProjectNo)"

        ' A non-empty gWhere is appended as raw SQL. When it is empty there is no WHERE clause,
        ' and every joined row is loaded.
        If gWhere > "" Then SQL = SQL & " WHERE " + gWhere

        Dim BatchesCubesAdapter As New OleDb.OleDbDataAdapter(SQL, connection)
        ErrMsg = "Filling DataSet using DataAdapter, SQL$ = " + SQL
        ' Fill opens the closed connection itself and closes it again, so the connection is never
        ' opened explicitly here.
        BatchesCubesAdapter.Fill(Labbie, "qryCubeReceive1")

        Dim ReportDDay As New rptCubeReceivingRD1
        ' When the search type is "CubeReceivingR1", the viewer shows rptCubeReceivingR1. Any
        ' other type shows rptCubeReceivingRD1, bound to the main DataSet and to an invoice-items
        ' subreport.
        If gSearchType = "CubeReceivingR1" Then
            Dim ReportD As New rptCubeReceivingR1
            myCrystalReportViewer.ReportSource = ReportD
        Else
            ReportDDay.SetDataSource(Labbie)

            Dim LabbieSub As New DataSet
            ' Invoice items are loaded unfiltered, so the subreport receives every InvoiceItems
            ' row.
            SQL = "SELECT InvoiceItems.[BatchID],InvoiceItems.[PrIX], InvoiceItems.[Description], InvoiceItems.[Unit],InvoiceItems.[Qty],InvoiceItems.[Rate],InvoiceItems.[ModifiedBy],InvoiceItems.[ModifiedOn]" & _
                 " FROM InvoiceItems"

            Dim BatchesAdapterSub As New OleDb.OleDbDataAdapter(SQL, connection)
            ErrMsg = "Filling DataSet using DataAdapter, SQL$ = " + SQL
            BatchesAdapterSub.Fill(LabbieSub, "InvoiceItems")

            ' The name must match a subreport defined inside rptCubeReceivingRD1.
            ReportDDay.Subreports("rptCubeReceivingRDSub").SetDataSource(LabbieSub)
            myCrystalReportViewer.ReportSource = ReportDDay
        End If
    End Sub
    ''' <summary>
    ''' Loads the cube diary of cubes still waiting for a crushing result and shows it with
    ''' rptCubeDiary1. Any failure is reported in a message and nothing is shown.
    ''' </summary>
    Private Sub GetData()
        ' A search whose batch list came out empty produces this exact text. Stopping here avoids
        ' running the SQL "IN ()", which the database cannot accept.
        If gWhere = "BatchID IN ()" Then
            Msg = "No data could be found for the specified search"
            MsgBox(Msg, MsgBoxStyle.Critical, "Labbie Error Message")
            Exit Sub
        End If
        Try
            'Setup connection
            ErrMsg = "Specifying connection string = " + ConStr
            Dim connection As New OleDb.OleDbConnection(ConStr)

            ErrMsg = "Creating a DataSet"
            Dim Labbie As New DataSet
            Labbie.Locale = System.Globalization.CultureInfo.InvariantCulture
            SQL = "SELECT Cubes.[CubeIX], Cubes.[BatchID], Cubes.[ClientRef], Cubes.[DateCast], Cubes.[DateDue], Cubes.[DateDone],"
            SQL = SQL & "Cubes.[Size], Cubes.[Days], Cubes.[Condition], Cubes.[Mass], Cubes.[Load], Cubes.[DayMPa]"
            SQL = SQL & ", Cubes.[Strength], Cubes.[FailPattn], Cubes.[Problems],Cubes.[Press], Cubes.[Scale],"
            SQL = SQL & " Cubes.[LabTester], Cubes.[CubeDate], Cubes.[Size2]"
            SQL = SQL & " FROM (CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID)"
            ' The DayMPa IS Null filter is added only together with gWhere. For example, gWhere
            ' "BatchID IN (5)" yields "WHERE BatchID IN (5) AND Cubes.[DayMPa] IS Null", while an
            ' empty gWhere loads every cube, including crushed ones.
            If gWhere > "" Then SQL = SQL & " WHERE " + gWhere & " AND Cubes.[DayMPa] IS Null"

            ' ErrMsg records the current step so the Catch message can say which step failed.
            ErrMsg = "Creating New OleDbDataAdapter(" & SQL & ")"
            Dim BatchesCubesAdapter As New OleDb.OleDbDataAdapter(SQL, connection)
            ErrMsg = "Filling DataSet using DataAdapter, SQL$ = " + SQL
            ' The table is named "Cubes", the name the DataSet passes to the report.
            BatchesCubesAdapter.Fill(Labbie, "Cubes")

            Dim ReportD As New rptCubeDiary1
            ReportD.SetDataSource(Labbie)
            myCrystalReportViewer.ReportSource = ReportD
        Catch ex As Exception
            Msg = ex.Message & vbLf & ErrMsg
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "Sub GetData failed")
        End Try

    End Sub
End Class
