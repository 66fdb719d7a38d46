' Drives a report viewer and a binding-source navigator over cube-test batches. GetNavigData fills
' NaviBindingSource with batches or projects chosen by gSearchType and gGrouping, plus a list of
' blocked clients. DisplayCubeStrengthLetterHead turns the current navigator row and gGrouping
' into a Crystal selection formula, then loads a new report or refreshes the one already shown.
' ShowNext and ShowPrevious move the navigator and redraw through ShowDisplayReport, and
' ExportSelection walks the rows to render, export and send each one. The shared globals gWhere
' (SQL filter), gWheCR (Crystal formula), gGrouping, gReportType and ShownWhere carry state
' between calls, so gWhere must be set before any display. Option Compare Text makes the string
' comparisons, Select Case tests, and the InStr and Replace calls without an explicit compare
' argument case-insensitive.
Option Compare Text
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class frmReports
    Inherits System.Windows.Forms.Form

#Region "Report Constants"
    ''' <summary>
    ''' Used as the column name that turns a "SELECT Count(BatchID)" query into a query listing the
    ''' batch IDs, and as the column read from the current navigator row.
    ''' </summary>
    Private Const PARAMETER_FIELD_NAME As String = "BatchID"
#End Region

#Region "Declarations"
#End Region

    ''' <summary>
    ''' Builds the cube variation report and converts the bracketed Access field names in gWhere
    ''' into Crystal {Table.Field} syntax. For example, "CubeBatches.ClientIX='C1'" becomes
    ''' "{CubeBatches.ClientIX}='C1'".
    ''' </summary>
    Public Sub LoadVariationGraphs()
        ' open another report to get the data from here..
        CubeVariation = New rptCubeVariation
        ' Points the report's first data connection at the database file, with no server name and
        ' without integrated security.
        CType(CubeVariation, ReportDocument).DataSourceConnections.Item(0).SetConnection("", modDatabase.DBPathFile, False)
        gWheCR = gWhere
        ' Qualified names are replaced before the bare ones further down. The bare "[DateDone]" is
        ' not a substring of "[Cubes.DateDone]", so each pattern only matches its own form.
        gWheCR = Replace(gWheCR, "[Cubes.DateCast]", "{Cubes.DateCast}")
        gWheCR = Replace(gWheCR, "[CubeBatches.DateGotCubes] ", "{CubeBatches.DateGotCubes}")
        gWheCR = Replace(gWheCR, "[Cubes.DateDue]", "{Cubes.DateDue}")
        gWheCR = Replace(gWheCR, "[Cubes.DateDone]", "{Cubes.DateDone}")
        gWheCR = Replace(gWheCR, "[CubeBatches.DateReported]", "{CubeBatches.DateReported}")
        ' A batch ID filtered on CubeBatches is mapped to the Cubes table's BatchID field in the
        ' formula.
        gWheCR = Replace(gWheCR, "CubeBatches.BatchID", "{Cubes.BatchID}")
        gWheCR = Replace(gWheCR, "CubeBatches.ClientIX", "{CubeBatches.ClientIX}")
        gWheCR = Replace(gWheCR, "CubeBatches.ProjectNo", "{CubeBatches.ProjectNo}")
        ' Unqualified bracketed fields are all taken to belong to the Cubes table.
        gWheCR = Replace(gWheCR, "[DateDone]", "{Cubes.DateDone}")
        gWheCR = Replace(gWheCR, "[DateCast]", "{Cubes.DateCast}")
        gWheCR = Replace(gWheCR, "[DateReported]", "{Cubes.DateReported}")
        gWheCR = Replace(gWheCR, "[DateDue]", "{Cubes.DateDue}")
        gWheCR = Replace(gWheCR, "[Printed?]", "{Cubes.Printed?}")
        gWheCR = Replace(gWheCR, "[LabTester]", "{Cubes.LabTester}")
        myCrystalReportViewer.SelectionFormula = gWheCR
        myCrystalReportViewer.ReportSource = CubeVariation
    End Sub

    Public Sub DisplayCubeStrengthLetterHead()
        ' gWhere should be valid before running this module
        Static PreviousReport As String = ""
        ' Any error jumps to EH, which reports it and resumes at hell so the cursor and status bar
        ' are always restored.
        On Error GoTo EH
        If gReportType = "CubeDiary" Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        Dim Total As Int32, RowNo As Int32
        Dim SelectedBatches As String
        StatusBarSet("Display Cube Strength Letterhead")
        ' The navigator is re-queried only when the filter has changed since the last successful
        ' display. ShownWhere is updated near the end, so a failed call makes the next call
        ' re-query.
        If ShownWhere <> gWhere Then
            ' not the same project or client etc..
            ' gWhere has to be valid before this call!
            StatusBarSet("Display Cube Strength Letterhead - Get Navig Data")
            GetNavigData()
            StatusBarSet("Display Cube Strength Letterhead - Blocked Clients")
            ' Both conditions are evaluated because And does not short-circuit. The
            ' blocked-clients button stays hidden during a Cube Variation search.
            If (BlockedBindingSource.Count > 0) And (gSearchType <> "Cube Variation") Then
                cmdViewBlockedClients.Visible = True
                With BlockedClients
                    .DataSource = BlockedBindingSource
                    .DisplayMember = "Client"
                End With
            End If
            If gSearchType = "Approve" Then
                ' clear the previous bindings
                MDImain.tstxtReason.Control.DataBindings.Clear()
                ' then bind them again to the navigator
                MDImain.tstxtReason.Control.DataBindings.Add("Text", NaviBindingSource, "WhyRejected")
                ' A second binding on the same control property raises an error, so each binding
                ' is cleared before it is re-added to the new navigator data.
                MDImain.chkApproved.DataBindings.Clear()
                MDImain.chkApproved.DataBindings.Add("Checked", NaviBindingSource, "Approved?")
                MDImain.chkRejected.DataBindings.Clear()
                MDImain.chkRejected.DataBindings.Add("Checked", NaviBindingSource, "Rejected?")
            Else
                ' The connection was created by GetNavigData. Its adapter Fill calls leave it
                ' closed, so it can be opened here. EH closes it if the query fails.
                connection.Open()
                Dim command As New OleDb.OleDbCommand("SELECT COUNT(*) FROM CubeBatches WHERE [Rejected?] = True", connection)
                count = command.ExecuteScalar
                connection.Close()
                If count > 0 Then
                    Msg = " You have " & count & " rejected batches, Click here to view them."
                    MDImain.tslblTellTale.Text = Msg
                Else
                    MDImain.tslblTellTale.Text = ""
                End If
            End If ' user is approving
            ' ensure crystal batch selection is corrrect
            If gGrouping = 1 Then
                ' Only refreshed when the filter changed. Case 1 below appends to gWheCR, so it
                ' depends on this value.
                gWheCR = modCommon.FixCrystalBatchSQL(gWhere)
            End If
            ' The group tree button is shown only for grouping 0 (all batches) and grouping 1 (per
            ' project).
            myCrystalReportViewer.ShowGroupTreeButton = (gGrouping < 2)
        End If ' showing another report

        ' Make sure progress is still showing
        StatusBarSet("Display Cube Strength Letterhead - Grouping")
        'Get current position.
        'This number corresponds to the Dataset row number and the 
        ' BindingContext Position property.
        RowNo = NaviBindingSource.Position + 1
        'Display total number of rows.
        Total = NaviBindingSource.Count
        ' RowNo is 1-based. At position 0 of 3 rows, Back is disabled and Next is enabled. With no
        ' rows, Position is -1, so RowNo is 0 and both buttons are disabled.
        MDImain.tsbMoveBack.Enabled = (RowNo > 1)
        MDImain.tsbMoveNext.Enabled = (RowNo < Total)
        Select Case gGrouping
            ' Grouping 0 shows every batch matching gWhere in one report, so row navigation is
            ' switched off.
            Case 0
                MDImain.tsbMoveBack.Enabled = False
                MDImain.tsbMoveNext.Enabled = False
                ' showing one report for all batches
                SQL = "SELECT Count(BatchID) FROM CubeBatches"
                If gWhere > "" Then SQL += " WHERE " & gWhere
                I1 = LookupInt(SQL)
                tmp = "Loading One report of " & Plural(I1, "Batch", "Batches")
                tmp = tmp & " (Use lower Navigator buttons)."
                MDImain.tslblPosition.Text = tmp
                'Now get a list of the batch id's
                SQL = Replace(SQL, "Count(BatchID)", PARAMETER_FIELD_NAME)
                SelectedBatches = "BatchID IN (" & ListValues(SQL) & ")"
                gWheCR = modCommon.FixCrystalBatchSQL(SelectedBatches)
                myCrystalReportViewer.SelectionFormula = gWheCR
            ' Grouping 1 shows one report per client/project row, limited to that row's batches.
            Case 1
                ' don't care which is showing as they are all to be reported
                Dim CurrentClientIX As String = NaviBindingSource.Current("ClientIX")
                Dim CurrentProjectNo As Integer = NaviBindingSource.Current("ProjectNo")
                SQL = "SELECT Count(BatchID) FROM CubeBatches WHERE"
                ' Single quotes in the client index are doubled, so O'Neil becomes O''Neil and the
                ' SQL literal stays valid.
                SQL += " ClientIX='" & Replace(CurrentClientIX, "'", "''") & "' AND ProjectNo=" & CurrentProjectNo
                If gWhere > "" Then SQL += " AND " & gWhere
                ' might as well show a "Pos of Total" message...
                tmp = "Loading Project " & RowNo & " of " & Total
                I1 = LookupInt(SQL)
                tmp = tmp & " (" & Plural(I1, "Batch).", "Batches).")
                MDImain.tslblPosition.Text = tmp
                ' What we have to do, is to get the list of BatchID NOT 
                ' client/project but the SQL must have the batch id too
                ' gWhere should already be in the format BatchID IN(...
                ' so change the SELECT from COUNT(BatchID) to BatchID...
                ' and RETURN IT TO THE MODULE
                If InStr(gWhere, "BatchID IN (", CompareMethod.Text) Then
                    SQL = Replace(SQL, "Count(BatchID)", PARAMETER_FIELD_NAME)
                    SelectedBatches = "BatchID IN (" & ListValues(SQL) & ")"
                    gWheCR = modCommon.FixCrystalBatchSQL(SelectedBatches)
                Else
                    ' the selection formula should be there already...
                    ' but make the corrections NOW!
                    If InStr(gWheCR, "ClientIX") = 0 Then
                        gWheCR += " AND {CubeBatches.ClientIX}='" & Replace(CurrentClientIX, "'", "''") & "'"
                    End If
                    If InStr(gWheCR, "ProjectNo") = 0 Then
                        gWheCR += " AND {CubeBatches.ProjectNo}=" & CurrentProjectNo
                    End If
                    ' When gWheCR started empty, the appended text begins with " AND ". For
                    ' example, " AND {CubeBatches.ClientIX}='C1' AND {CubeBatches.ProjectNo}=5"
                    ' becomes "{CubeBatches.ClientIX}='C1' AND {CubeBatches.ProjectNo}=5".
                    If Mid(gWheCR, 1, 5) = " AND " Then gWheCR = Mid(gWheCR, 6)
                End If
                myCrystalReportViewer.SelectionFormula = gWheCR
            ' Grouping 2 and above (forced by Approve in GetNavigData) shows one report per batch
            ' row.
            Case Else
                ' should be set up as a batch report by now
                BatchID = NaviBindingSource.Current(PARAMETER_FIELD_NAME)
                myCrystalReportViewer.SelectionFormula = "{CubeBatches.BatchID}=" & BatchID
                MDImain.tslblPosition.Text = "Loading Batch report " & RowNo & " of " & Total
        End Select

        StatusBarSet("Display Cube Strength Letterhead - Set Connection")
        Select Case gReportType
            ' Checked first, so a report type already on screen keeps its report source and only
            ' re-reads data using the new selection formula. On the first call PreviousReport is
            ' empty, so a real report type falls through to the cases below.
            Case PreviousReport
                ' Note reportviewer.reportsource not being changed at all!
                StatusBarSet("Display Cube Strength Letterhead - RefreshReport")
                myCrystalReportViewer.RefreshReport()
            Case "CubeStrengthReportsNoLetterHead"

                ' A new report object is created each time the type changes, and its first data
                ' connection is pointed at the database file.
                CubeStrengthNoLtrHead = New rptCubeStrengthNoLttrHead
                CType(CubeStrengthNoLtrHead, ReportDocument).DataSourceConnections.Item(0).SetConnection("", modDatabase.DBPathFile, False)
                StatusBarSet("Display Cube Strength Letterhead - " & gReportType)
                myCrystalReportViewer.ReportSource = CubeStrengthNoLtrHead
                ' The Faxed and Mailed text objects are always suppressed.
                CubeStrengthNoLtrHead.ReportDefinition.ReportObjects.Item("txtFaxed").ObjectFormat.EnableSuppress = True
                CubeStrengthNoLtrHead.ReportDefinition.ReportObjects.Item("txtMailed").ObjectFormat.EnableSuppress = True
                If gSearchType = "Approve" Then
                    ' While approving, the page header and footer are hidden.
                    CubeStrengthNoLtrHead.PageHeader.SectionFormat.EnableSuppress = True
                    CubeStrengthNoLtrHead.PageFooter.SectionFormat.EnableSuppress = True
                End If
            Case "CubeStrengthWithLetterHead-New"

                CubeStrengthLetterHead = New rptCubeStrengthLetterHead
                CType(CubeStrengthLetterHead, ReportDocument).DataSourceConnections.Item(0).SetConnection("", modDatabase.DBPathFile, False)
                StatusBarSet("Display Cube Strength Letterhead - " & gReportType)

                myCrystalReportViewer.ReportSource = CubeStrengthLetterHead
                CubeStrengthLetterHead.ReportDefinition.ReportObjects.Item("txtFaxed").ObjectFormat.EnableSuppress = True
                CubeStrengthLetterHead.ReportDefinition.ReportObjects.Item("txtMailed").ObjectFormat.EnableSuppress = True
        End Select
        ' mark which report showing
        PreviousReport = gReportType
        ' Only reached without error, because EH resumes at hell below.
        ShownWhere = gWhere
        ' Switches the position label from "Loading ..." to "Viewing ..." once the report is
        ' assigned.
        MDImain.tslblPosition.Text = Replace(MDImain.tslblPosition.Text, "Loading", "Viewing")
' Common exit for both the normal and error paths.
hell:
        StatusBarSet("Display Cube Strength Letterhead - Completed")
        Cursor.Current = Cursors.Default
        Exit Sub
EH:
        ' Covers an error raised between the Open and Close of the rejected-batch count.
        If connection IsNot Nothing AndAlso connection.State <> ConnectionState.Closed Then connection.Close()
        Hed = "Error in Sub DisplayCubeStrengthLetterHead in " & Me.Name
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, Hed)
        ErrMsg = Hed & ": " & ErrMsg
        Resume hell
    End Sub

    ''' <summary>
    ''' Rebuilds NaviBindingSource and BlockedBindingSource from a new DataSet on each call. Errors
    ''' are shown in a message box and are not rethrown, so callers carry on with whatever remains
    ''' bound.
    ''' </summary>
    Public Sub GetNavigData()
        Cursor.Current = Cursors.AppStarting
        ' This sub might fail if the user has no batches for that date
        Try
            ' A new connection is created on every call and replaces the shared reference used by
            ' DisplayCubeStrengthLetterHead.
            connection = New OleDb.OleDbConnection(ConStr)
            myDataSet = New DataSet
            myDataSet.Locale = System.Globalization.CultureInfo.InvariantCulture
            ' Approve is checked before gGrouping and forces grouping 2, so approval always
            ' navigates batch by batch. In grouping 0 (not Approve) no navigator query runs, and
            ' NaviBindingSource keeps its previous data.
            If gSearchType = "Approve" Then
                gGrouping = 2
                SQL = "SELECT CubeBatches.BatchID, Projects.Project, Projects.Fax, Projects.Email, Projects.ProjectNo,CubeBatches.[Rejected?],"
                SQL += " CubeBatches.[Approved?], CubeBatches.WhyRejected, Clients.Client, Clients.ClientIX,"
                SQL += " Setup.ServerAdd, Setup.Company, Setup.Fax as SetUpFax, Setup.Tel FROM "
                SQL += " ((Projects INNER JOIN CubeBatches ON Projects.ClientIX = CubeBatches.ClientIX AND Projects.ProjectNo = CubeBatches.ProjectNo)"
                ' Setup is comma-joined, which is a cross join, so each batch row is repeated once
                ' for every Setup row.
                SQL += " INNER Join Clients ON Projects.ClientIX = Clients.ClientIX), Setup"
                If gWhere > "" Then SQL += " WHERE " & gWhere
                SQL += " ORDER BY BatchID"
                ' Holds the SQL text being run in ErrMsg.
                ErrMsg = "Creating New OleDbDataAdapter(" & SQL & ")"
                myDataAdapter = New OleDb.OleDbDataAdapter(SQL, connection)
                myDataAdapter.Fill(myDataSet, "CubeBatches")
                NaviBindingSource.DataSource = myDataSet
                NaviBindingSource.DataMember = "CubeBatches"
            ElseIf gGrouping = 2 Then
                SQL = "SELECT BatchID, Project, Projects.ClientIX, Projects.ProjectNo, Projects.Fax, Projects.Email, Setup.Fax AS SetupFax"
                SQL += " FROM Setup, Projects INNER JOIN CubeBatches"
                SQL += " ON Projects.ClientIX = CubeBatches.ClientIX AND Projects.ProjectNo = CubeBatches.ProjectNo"
                If gWhere > "" Then SQL += " WHERE " & gWhere
                SQL += " ORDER BY BatchID"
                ErrMsg = "Creating New OleDbDataAdapter(" & SQL & ")"
                myDataAdapter = New OleDb.OleDbDataAdapter(SQL, connection)
                myDataAdapter.Fill(myDataSet, "CubeBatches")
                NaviBindingSource.DataSource = myDataSet
                NaviBindingSource.DataMember = "CubeBatches"
            ElseIf gGrouping = 1 Then
                ' DISTINCT yields one row per client/project, ordered by client and then project
                ' name. It is stored as table "Projects", unlike the batch queries.
                SQL = "SELECT DISTINCT Projects.Project, Projects.ClientIX, Projects.ProjectNo, Projects.Project, Projects.Fax, Projects.Email"
                SQL += " FROM Projects INNER JOIN CubeBatches"
                SQL += " ON Projects.ClientIX = CubeBatches.ClientIX AND Projects.ProjectNo = CubeBatches.ProjectNo"
                If gWhere > "" Then SQL += " WHERE " & gWhere
                SQL += " ORDER BY Projects.ClientIX, Projects.Project"
                ErrMsg = "Creating Cube Report Grouping Project (" & SQL & ")"
                myDataAdapter = New OleDb.OleDbDataAdapter(SQL, connection)
                myDataAdapter.Fill(myDataSet, "Projects")

                NaviBindingSource.DataSource = myDataSet
                NaviBindingSource.DataMember = "Projects"
            End If
            ' Always run after the navigator query, adding a "Clients" table of blocked clients to
            ' the same DataSet.
            Dim NewDAdapter As New OleDb.OleDbDataAdapter("SELECT * FROM Clients WHERE [Blocked?]=True", connection)
            NewDAdapter.Fill(myDataSet, "Clients")
            BlockedBindingSource.DataSource = myDataSet
            BlockedBindingSource.DataMember = "Clients"
        Catch e As Exception
            MsgBox(e.Message, MsgBoxStyle.Exclamation, "Labbie Error in Sub GetNavigData in " & Me.Name)
        End Try
    End Sub

    Public Sub ShowNext(ByVal MoveBy As Integer)
        ' Any step over 900 jumps straight to the last row. Otherwise MoveNext is repeated, and
        ' the BindingSource stops at the last row rather than running past it.
        If MoveBy > 900 Then
            NaviBindingSource.MoveLast()
        Else
            For i As Integer = 1 To MoveBy
                NaviBindingSource.MoveNext()
            Next
        End If
        ShowDisplayReport()
    End Sub
    Public Sub ShowPrevious(ByVal MoveBy As Integer)
        ' Any step over 900 jumps to the first row. Otherwise MovePrevious is repeated and stops
        ' at the first row.
        If MoveBy > 900 Then
            NaviBindingSource.MoveFirst()
        Else
            For i As Integer = 1 To MoveBy
                NaviBindingSource.MovePrevious()
            Next
        End If
        ShowDisplayReport()
    End Sub

    ''' <summary>
    ''' Redraws the current navigator row with the display routine for the active search type.
    ''' Unknown types only show a message box.
    ''' </summary>
    Public Sub ShowDisplayReport()
        Select Case gSearchType
            Case "CubeDiary"
                LoadCubeDiary()
            Case "CubeStrength", "View/Print", "Approve"
                ' gWhere showing should be updated already
                DisplayCubeStrengthLetterHead()
            Case "Invoices"
                DisplayInvoice()
            Case Else
                Msg = "The Search Type '" & gSearchType & "' has not been programmed for!"
                Msg += vbLf & "Please report this Program Error to support@vendor.example!"
                Msg += vbLf & "(Press Ctrl+Insert to copy this message to the Clipboard)"
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Program Error in Sub ShowDisplayReport in " & Me.Name)
        End Select
    End Sub
    Public Sub ExportSetup()
        ' Fixed export folders. Only the base folder is created here.
        exportPath = "C:\Exported\"
        exportPathHTML32 = "C:\Exported\HTML32\"
        exportPathHTML40 = "C:\Exported\HTML40\"
        If System.IO.Directory.Exists(exportPath) = False Then
            System.IO.Directory.CreateDirectory(exportPath)
        End If
    End Sub

    ''' <summary>
    ''' Kept at form level so a resumed send (localFlag set) still remembers failures from earlier
    ''' rows.
    ''' </summary>
    Private AnyFailed As Boolean

    ''' <summary>
    ''' Sends one report per navigator row, starting from InnerCounter (1-based). localFlag set on
    ''' entry means the loop resumes there, keeping AnyFailed; otherwise AnyFailed is reset.
    ''' </summary>
    Public Sub ExportSelection()
        frmSendReports.cmdOK.Text = "Sending"
        frmSendReports.cmdOK.Enabled = False
        frmSendReports.cmdSkip.Enabled = False

        If localFlag Then
            ' Position is 0-based, so resuming at row 3 means position 2.
            NaviBindingSource.Position = InnerCounter - 1
        Else
            AnyFailed = False
        End If
        Dim SuccessfullySent As Boolean
        ' If InnerCounter is greater than Count, the loop does not run, SuccessfullySent stays
        ' False, and no success message appears.
        For Counter = InnerCounter To NaviBindingSource.Count
            If Counter = 1 Then
                NaviBindingSource.MoveFirst()
            End If
            Progress = "Sending " & Counter & " of " & NaviBindingSource.Count
            frmSendReports.stsSendReports.Text = Progress
            ' start sending
            If gReportType = "CubeVariation" Then
                CubeVariation = New rptCubeVariation
                ' Cube variation reports are built from the form's dataset rather than from the
                ' navigator display.
                CubeVariation.SetDataSource(Me.LabbieDataSet2)
            Else
                ' Renders the current navigator row, which the PDF export below then uses.
                DisplayCubeStrengthLetterHead()
            End If
            ' export first then send!
            ExportToPDF()
            ' allow sendeit to handle the progress
            localFlag = False

            SuccessfullySent = SendEmailOrFax()
            ' Returns at once, skipping the final button changes.
            If localFlag Then Exit Sub
            If SuccessfullySent = False Then
                AnyFailed = True
                Msg = "Report NOT " & eMailOrFax & "ed successfully!"
                Msg += vbLf & "Abort this Process?"
                Msg += vbLf & "(Click 'No' to try the next report)"
                ' Yes stops the whole run. No moves on to the next row.
                If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Stop " & eMailOrFax & "ing?") = MsgBoxResult.Yes Then Exit For
            End If
            NaviBindingSource.MoveNext()
            UpdateClientNme = ""
        Next Counter
        ' Shown only when every report was sent. For example, if report 2 fails and the user
        ' clicks No, then report 3 succeeds, the success message is not shown.
        If SuccessfullySent And Not AnyFailed Then
            MsgBox("Results to be " & eMailOrFax & "ed sent successfully!")
        End If
        ' change the buttons 
        frmSendReports.cmdSkip.Visible = False
        frmSendReports.cmdCancel.Text = "Finish"
        frmSendReports.cmdOK.Visible = False
    End Sub
End Class
