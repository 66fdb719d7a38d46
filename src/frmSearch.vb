' Collects search criteria and turns them into a WHERE clause in the shared gWhere, plus a caption
' in gHeading, for whoever opened the form. The criteria are date type and range, client, project,
' batch or job IDs, cube or sample references, and output and result-status ticks. Form_Load reads
' gSearchType to choose which controls show and which date types are offered, then Reset fills the
' client and project lists and clears the fields. cmdOK_Click builds the condition in stages and
' renames cube and batch names to sample and job names when SampleSet is on. It narrows conditions
' to ID lists with lookup queries and checks that something matches before it sets DialogResult to
' OK. SaveSettings and cmdPrevious_Click keep the fields in the per-user settings store between
' sessions. Option Compare Text makes the = and > string tests and the Select Case text matches
' ignore case.
Option Compare Text

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Public Class frmSearch

    ''' <summary>
    ''' Filter text built only by SQLReport, for approved batches that are not yet printed.
    ''' </summary>
    Dim LocalgWhere As String
    Dim LocalSend As String
    ''' <summary>
    ''' True when gSearchType contains "Job", "Sample" or "Tests". It switches the labels, the
    ''' settings keys used for the ID boxes, and the Cube-to-Sample renaming in cmdOK_Click.
    ''' </summary>
    Dim SampleSet As Boolean

    ''' <summary>
    ''' The button that raised the last cmdOK_Click. Its Name decides between preview, print and
    ''' printed-mark handling, so it is Nothing until the first click.
    ''' </summary>
    Public clickedBtn As Button = Nothing

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' A Static local keeps its value for the life of this form instance, so Reset runs only on
        ' the first Load. The flag is set after the Try even when loading fails.
        Static fPopUpOptions As Boolean
        Cursor.Current = Cursors.AppStarting
        ' Any exception, such as a failed table fill inside Reset, is reported by the Catch below
        ' instead of aborting the load.
        Try   ' Proceed as best we can if no data found
            ' These texts feed cboWhichDate. cmdOK_Click matches the chosen text by Select Case to
            ' pick a column, so a new entry here needs a matching Case there.
            Dim Dates() As String = {"Date Cast", "Date Received", "Date to Crush", "Date Crushed", "Date Reported"}
            Dim DatesTest() As String = {"Date Cast", "Date to Test"}
            Dim DatesInvoice() As String = {"Date Invoiced"}
            Dim DatesSample() As String = {"Date Sampled", "Date on Site", "Date Received", "Date Registered"}
            Dim DatesSampleAndTest() As String = {"Date Sampled", "Date on Site", "Date Received", "Date Registered", "Date Tested"}
            ' The caption is taken from gSearch through Parse with ":" as separator. gSearch is
            ' then cleared so a later opening doesn't reuse it, and cmdOK_Click writes the caption
            ' back into it.
            If gSearch > "" Then Me.Text = Parse(gSearch, ":")
            gSearch = ""
            ' Adding this to the Top of the first unwanted group gives a form height that cuts off
            ' that group and everything below it.
            Dim FooterSize As Integer = SystemInformation.CaptionHeight + 10
            StatusBarSet("Opened Search " & gSearchType)
            ' Hidden by default, and only the "Samples" case below shows it again.
            chkSampleOnly.Visible = False
            ' Each search type sets the date list, the OK button's text, which groups show and the
            ' form height. For example, "Projects" hides the date, results and batch groups and
            ' ends the form just above grpResults.
            Select Case gSearchType
                Case "Projects"
                    grpDateWhich.Visible = False
                    cmdOK.Text = "OK"
                    cmdPrintedMark.Visible = False
                    lblBatchID.Visible = False
                    lblCubeIXs.Visible = True
                    lblCubeIXs.Text = "Project Refs:"
                    grpResults.Visible = False
                    grpBatch.Visible = False
                    Me.Height = FooterSize + grpResults.Top
                Case "Invoices"
                    grpDateWhich.Visible = True
                    cboWhichDate.DataSource = DatesInvoice
                    cmdOK.Text = "OK"
                    cmdPrintedMark.Visible = False
                    lblBatchID.Visible = False
                    lblCubeIXs.Visible = False
                    grpResults.Visible = False
                    grpBatch.Visible = False
                    Me.Height = FooterSize + grpResults.Top
                ' The result-status ticks are usable here, but the output group is hidden and the
                ' form is cut off above it.
                Case "CubeStrength", "CubeStrengthSearch"
                    grpDateWhich.Visible = True
                    cboWhichDate.DataSource = Dates
                    cmdOK.Text = "Preview"
                    cmdPrintedMark.Visible = False
                    lblBatchID.Visible = True
                    lblCubeIXs.Visible = True
                    grpResults.Visible = True
                    grpResults.Enabled = True
                    grpBatch.Visible = True
                    grpOutput.Visible = False
                    Me.Height = FooterSize + grpOutput.Top
                ' The output ticks are shown for choosing delivery channels, while the results
                ' group shows but stays disabled, and the form reaches 30 pixels below the output
                ' group.
                Case "View/Print", "CubeReceivingRD1"
                    grpDateWhich.Visible = True
                    cboWhichDate.DataSource = Dates
                    cmdOK.Text = "Preview"
                    cmdPrintedMark.Visible = True
                    lblBatchID.Visible = True
                    lblCubeIXs.Visible = True
                    grpResults.Visible = True
                    grpResults.Enabled = False
                    grpBatch.Visible = True
                    grpOutput.Visible = True
                    Me.Height = grpOutput.Top + grpOutput.Height + 30
                Case "rptCubeDiary1", "rptCubeVarG1", "CubeVariationGraph"
                    grpDateRange.Enabled = True
                    cboWhichDate.DataSource = DatesTest
                    cmdOK.Text = "OK"
                    cmdPrintedMark.Visible = False
                    lblBatchID.Visible = True
                    lblCubeIXs.Visible = True
                    grpResults.Visible = False
                    grpOutput.Visible = False
                    grpBatch.Visible = False
                    Me.Height = FooterSize + grpResults.Top
                ' These types share one layout, and the inner Select only chooses the date list;
                ' the Else branch covers Approve, CubeBatches, Cubes and CubeProgress1.
                Case "Approve", "CubeBatches", "CubeDiary", "Cubes", "JobSamples", "CubeProgress1", "Tests", "Samples"
                    grpDateWhich.Visible = True
                    cmdOK.Text = "OK"
                    cmdPrintedMark.Visible = False
                    lblBatchID.Visible = True
                    lblCubeIXs.Visible = True
                    grpResults.Visible = False
                    grpBatch.Visible = False
                    Me.Height = FooterSize + grpResults.Top
                    Select Case gSearchType
                        Case "CubeDiary"
                            cboWhichDate.DataSource = DatesTest
                        Case "JobSamples"
                            cboWhichDate.DataSource = DatesSample
                        Case "Samples"
                            cboWhichDate.DataSource = DatesSample
                            chkSampleOnly.Visible = True
                        Case "Tests"
                            cboWhichDate.DataSource = DatesSampleAndTest
                        Case Else
                            cboWhichDate.DataSource = Dates
                    End Select
                ' The form still opens for an unknown type, with its controls left in whatever
                ' state they already had.
                Case Else
                    Msg = "The Search Type '" & gSearchType & "' has not been programmed for!"
                    Msg = Msg & vbLf & vbLf & "Please report this Program Error to support@labvendor.example!"
                    Msg = Msg & vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
                    MsgBox(Msg, vbExclamation, "Unexpected Search Type in " & Me.Name & "!")
            End Select
            ' A child control's Visible reads False while its form is hidden, so the form is shown
            ' before the Visible values set above are copied below.
            Me.Show()
            ' The date range follows the which-date group, each text box follows its label, and
            ' Print appears only where OK reads "Preview".
            grpDateRange.Visible = grpDateWhich.Visible
            txtBatchID.Visible = lblBatchID.Visible
            txtCubeIXs.Visible = lblCubeIXs.Visible
            cmdPrint.Visible = (cmdOK.Text = "Preview")
            Me.Refresh()
            ' String.Contains ignores Option Compare and is case-sensitive: "JobSamples" gives
            ' True, "CubeBatches" gives False.
            SampleSet = gSearchType.Contains("Job") Or gSearchType.Contains("Sample") Or gSearchType.Contains("Tests")
            ' Labels change only when both ID boxes show, so the "Project Refs:" label set for
            ' Projects is kept.
            If lblBatchID.Visible And lblCubeIXs.Visible Then
                If SampleSet Then
                    lblBatchID.Text = "Job IDs:"
                    lblCubeIXs.Text = "Sample Nos:"
                Else
                    lblBatchID.Text = "Batch IDs:"
                    lblCubeIXs.Text = "Cube Refs:"
                End If
            End If
            If Not fPopUpOptions Then Reset()
        Catch ex As Exception
            ' Whichever step threw, the message carries the connection string ConStr and, when
            ' present, the inner exception's message and source.
            Msg = ex.Message & vbLf & "on" & vbLf & ConStr
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "ClientsTableAdapter.Fill failed")
        End Try
        fPopUpOptions = True
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub frmSearch_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Tracks whether this search form is the active window.
        gbSearchBoolean = True
    End Sub

    Private Sub frmSearch_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        gbSearchBoolean = False
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cleared on every close, whichever button closed the form.
        gbCrystalReport = False
    End Sub

    ''' <summary>
    ''' Writes each field to the per-user settings store under the "Search" section. Booleans, dates
    ''' and check states are stored as text and converted back by cmdPrevious_Click.
    ''' </summary>
    Private Sub SaveSettings()
        SaveSetting("Labbie", "Search", "DatesAll", chkDatesAll.Checked)
        SaveSetting("Labbie", "Search", "DateMissing", chkDateMissing.Checked)
        SaveSetting("Labbie", "Search", "WhichDate", cboWhichDate.Text)
        SaveSetting("Labbie", "Search", "DateFrom", dtpDateFrom.Value)
        SaveSetting("Labbie", "Search", "DateTo", dtpDateTo.Value)
        SaveSetting("Labbie", "Search", "Client", cboClient.Text)
        SaveSetting("Labbie", "Search", "Project", cboProject.Text)
        ' Job and sample IDs use keys separate from batch and cube IDs, so sample searches and
        ' cube searches each recall their own last entries.
        If SampleSet Then
            SaveSetting("Labbie", "Search", "JobID", txtBatchID.Text)
            SaveSetting("Labbie", "Search", "SampleIXs", txtCubeIXs.Text)
            If chkSampleOnly.Visible Then SaveSetting("Labbie", "Search", "SampleOnly", chkSampleOnly.Checked)
        Else
            SaveSetting("Labbie", "Search", "BatchID", txtBatchID.Text)
            SaveSetting("Labbie", "Search", "CubeIXs", txtCubeIXs.Text)
        End If
        ' A CheckState is stored as its number (0 unticked, 1 ticked), which cmdPrevious_Click
        ' reads back as a Boolean.
        SaveSetting("Labbie", "Search", "Email", chkCreateEmails.CheckState)
        SaveSetting("Labbie", "Search", "Fax", chkFaxResults.CheckState)
        SaveSetting("Labbie", "Search", "Posting", chkPrintPosting.CheckState)
        SaveSetting("Labbie", "Search", "Collection", chkResultsCollection.CheckState)
        SaveSetting("Labbie", "Search", "FileCopy", chkPrintFileCopy.CheckState)
        ' Same mapping as in cmdOK_Click. With no option ticked, gGrouping keeps its earlier
        ' value.
        If optNone.Checked Then
            gGrouping = 0
        ElseIf optProject.Checked Then
            gGrouping = 1
        ElseIf optBatch.Checked Then
            gGrouping = 2
        End If
        SaveSetting("Labbie", "Search", "GroupBy", gGrouping)
    End Sub

    ''' <summary>
    ''' Restores the fields saved by SaveSettings.
    ''' </summary>
    Private Sub cmdPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrevious.Click
        On Error GoTo L1
        ' From here a failed conversion skips just that assignment, and the control keeps its
        ' value. A missing key without a default returns an empty string, which can't become a
        ' Boolean or a Date.
        On Error Resume Next
        chkDatesAll.Checked = GetSetting("Labbie", "Search", "DatesAll")
        chkDateMissing.Checked = GetSetting("Labbie", "Search", "DateMissing")
        ' The current text is the default, so a missing key leaves the combo unchanged.
        cboWhichDate.Text = GetSetting("Labbie", "Search", "WhichDate", cboWhichDate.Text)
        dtpDateFrom.Value = GetSetting("Labbie", "Search", "DateFrom")
        dtpDateTo.Value = GetSetting("Labbie", "Search", "DateTo")
        cboClient.Text = GetSetting("Labbie", "Search", "Client")
        cboProject.Text = GetSetting("Labbie", "Search", "Project")
        ' Hidden ID boxes are cleared rather than filled, so no stored value sits unseen in them.
        If SampleSet Then
            If txtBatchID.Visible Then
                txtBatchID.Text = GetSetting("Labbie", "Search", "JobID")
            Else
                txtBatchID.Clear()
            End If
            If txtCubeIXs.Visible Then
                txtCubeIXs.Text = GetSetting("Labbie", "Search", "SampleIXs")
            Else
                txtCubeIXs.Clear()
            End If
            If chkSampleOnly.Visible Then chkSampleOnly.Checked = GetSetting("Labbie", "Search", "SampleOnly", 0)
        Else
            If txtBatchID.Visible Then
                txtBatchID.Text = GetSetting("Labbie", "Search", "BatchID")
            Else
                txtBatchID.Clear()
            End If
            If txtCubeIXs.Visible Then
                txtCubeIXs.Text = GetSetting("Labbie", "Search", "CubeIXs")
            Else
                txtCubeIXs.Clear()
            End If
        End If
        ' A stored "0" reads as unticked and any nonzero number as ticked; with no key, the
        ' current state is kept.
        chkCreateEmails.Checked = GetSetting("Labbie", "Search", "Email", chkCreateEmails.CheckState)
        chkFaxResults.Checked = GetSetting("Labbie", "Search", "Fax", chkFaxResults.CheckState)
        chkPrintPosting.Checked = GetSetting("Labbie", "Search", "Posting", chkPrintPosting.CheckState)
        chkResultsCollection.Checked = GetSetting("Labbie", "Search", "Collection", chkResultsCollection.CheckState)
        chkPrintFileCopy.Checked = GetSetting("Labbie", "Search", "FileCopy", chkPrintFileCopy.CheckState)
        ' A missing key gives 2, and any value other than 0 or 1 selects grouping by batch.
        gGrouping = GetSetting("Labbie", "Search", "GroupBy", 2)
        Select Case gGrouping
            Case 0
                optNone.Checked = True
            Case 1
                optProject.Checked = True
            Case Else
                optBatch.Checked = True
        End Select

L0:     Exit Sub
L1:
        ' Shows the error text with the Sub's name before leaving through L0.
        Hed = "Error in Sub cmdPrevious_Click"
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, vbExclamation, Hed)
        ErrMsg = Hed + ": " + ErrMsg
        Resume L0
        Resume

    End Sub

    Private Sub cmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReset.Click
        Reset()
    End Sub
    ''' <summary>
    ''' Reloads both lists from ConStr and restores the defaults. Invoices loads its clients with
    ''' FillBy1 and every other type uses FillByDistinct.
    ''' </summary>
    Private Sub Reset()
        ProjectsTableAdapter.Connection.ConnectionString = ConStr
        ProjectsTableAdapter.Fill(LabbieDataSet2.Projects)
        ClientsTableAdapter.Connection.ConnectionString = ConStr
        Select Case gSearchType
            Case "Invoices"
                ClientsTableAdapter.FillBy1(LabbieDataSet2.Clients)
            Case Else
                ClientsTableAdapter.FillByDistinct(LabbieDataSet2.Clients)
        End Select
        chkDatesAll.Checked = True
        chkDateMissing.Checked = False
        ' The default range is the seven days before today up to today, and it only applies once
        ' "All" is unticked.
        dtpDateFrom.Value = DateAdd(DateInterval.Day, -7, Today)
        dtpDateTo.Value = Today
        ' The client is cleared first. Its handler removes the project filter, and then the
        ' project is cleared. Mono's Fill above leaves the box on no item with the last text, so
        ' SelectedIndex = -1 changes nothing there: the text is cleared and the handler called.
        cboClient.SelectedIndex = -1
        cboClient.Text = ""
        cboClient_SelectedIndexChanged(cboClient, EventArgs.Empty)
        ' Both ID boxes are emptied whatever their visibility.
        txtBatchID.Text = ""
        txtCubeIXs.Text = ""
        If chkSampleOnly.Visible Then chkSampleOnly.Checked = False
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Settings are saved on Cancel too, so Previous can bring back entries from a search that
        ' was abandoned.
        SaveSettings()
    End Sub

    ''' <summary>
    ''' Handles OK, Print and Printed-mark. Each click rebuilds gWhere and gHeading in stages: date,
    ''' client or project and ID conditions; status ticks; a per-type rewrite; ID-list lookups for
    ''' cube or sample conditions; and a last check that some row matches. Every failed check exits
    ''' through L8.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click, cmdPrintedMark.Click, cmdPrint.Click
        If TypeOf sender Is Button Then
            clickedBtn = sender
        End If
        ' Any runtime error jumps to L5, which reports it and resumes at L8 so the dialog stays
        ' open.
        On Error GoTo L5
        Cursor.Current = Cursors.WaitCursor
        ' Clauses are appended with a leading " AND " or ", ", and one prefix is cut off later:
        ' Mid(" AND X=1 AND Y=2", 6) gives "X=1 AND Y=2".
        gWhere = ""
        gHeading = ""
        ' Snapshot of gWhere before the cube or sample conditions are added. The lookup in the
        ' third stage joins the batch or job table only when it is non-empty.
        Dim gStuff As String
        Dim SearchType = gSearchType
        ' sWhereDateCondition is reusable scratch text. sWhereDate1 collects conditions on the
        ' cube, sample or job tables, and sWhereDate2 holds the tested-date condition for Tests;
        ' batch-table dates go straight into gWhere.
        Dim sWhereDateCondition As String = ""
        Dim sWhereDate1 As String = ""
        Dim sWhereDate2 As String = ""
        ' Sample-only applies to a search by sample numbers alone, so a client, project or job ID
        ' turns it off, as the TextChanged handler below does while typing.
        If chkSampleOnly.Visible AndAlso (cboClient.Text > "" Or cboProject.Text > "" Or txtBatchID.Text > "") Then chkSampleOnly.Checked = False
        ' Only the local copy changes: a "Samples" search without sample-only runs through every
        ' later Select as "JobSamples".
        If SearchType = "Samples" AndAlso Not chkSampleOnly.Checked Then SearchType = "JobSamples"
        If grpDateRange.Visible Then
            If Not chkDatesAll.Checked Then
                If chkDateMissing.Checked Then
                    gHeading = ", DATE is Missing"
                    sWhereDateCondition = " AND [OnDate] IS Null"
                Else
                    ' The condition uses the placeholder [OnDate] and #-delimited date literals,
                    ' and the To day ends at 23:59:00 so it is counted whole. For the same From
                    ' and To day, this gives >= that day AND <= that day 23:59:00.
                    gHeading = ", DATE " & DateRangeX(dtpDateFrom.Value, dtpDateTo.Value)
                    sWhereDateCondition = " AND [OnDate] >= #" & VB6.Format(dtpDateFrom.Value, "d mmm yyyy")
                    sWhereDateCondition = sWhereDateCondition & "# AND [OnDate] <=#" & VB6.Format(dtpDateTo.Text, "d mmm yyyy") & " 23:59:00#"
                End If
                ' The chosen date names the column that replaces the placeholder. Its table
                ' decides the holder: Cubes, Samples and Jobs go to sWhereDate1, CubeBatches to
                ' gWhere, and the tested date to sWhereDate2.
                Select Case cboWhichDate.Text
                    Case "Date Cast"
                        sWhereDate1 = Replace(sWhereDateCondition, "[OnDate]", "[Cubes.DateCast]")
                    Case "Date to Crush"
                        sWhereDate1 = Replace(sWhereDateCondition, "[OnDate]", "[Cubes.DateDue]")
                    Case "Date Crushed"
                        sWhereDate1 = Replace(sWhereDateCondition, "[OnDate]", "[Cubes.DateDone]")
                    Case "Date Received"
                        gWhere = Replace(sWhereDateCondition, "[OnDate]", "[CubeBatches.DateGotCubes]")
                    Case "Date Reported"
                        gWhere = Replace(sWhereDateCondition, "[OnDate]", "[CubeBatches.DateReported]")
                    Case "Date Invoiced"
                        gWhere = Replace(sWhereDateCondition, "[OnDate]", "[CubeBatches.DateSent]")
                    Case "Date Sampled"
                        sWhereDate1 = Replace(sWhereDateCondition, "[OnDate]", "[Samples.DateMade]")
                    Case "Date Registered"
                        sWhereDate1 = Replace(sWhereDateCondition, "[OnDate]", "[Jobs.JobDate]")
                    Case "Date on Site"
                        sWhereDate1 = Replace(sWhereDateCondition, "[OnDate]", "[Jobs.DateOnSite]")
                    Case "Date Tested"
                        sWhereDate2 = Replace(sWhereDateCondition, "[OnDate]", "[TestDate]")
                    Case Else
                        ' An empty or unrecognised date type leaves the search with a message and
                        ' focus on the combo.
                        If cboWhichDate.Text = "" Then
                            Hed = "No Type of Date Selected!"
                            ErrMsg = "Please choose which type of date date you want,"
                            ErrMsg = ErrMsg + vbLf + "or tick 'All' for all dates."
                            cboWhichDate.Focus()
                            MsgBox(ErrMsg, vbExclamation, Hed)
                        Else
                            Hed = "Error in Sub cmdOK_Click"
                            ErrMsg = "Unknown Type of Date: " + cboWhichDate.Text
                            cboWhichDate.Focus()
                            MsgBox(ErrMsg, vbExclamation, Hed)
                        End If
                        GoTo L8
                End Select
                ' The caption's placeholder takes the chosen date name, so ", DATE is Missing"
                ' becomes ", Date Cast is Missing".
                gHeading = Replace(gHeading, "DATE", cboWhichDate.Text)
            End If
        End If
        ' A project takes precedence over a client. A selected value of Nothing compares as an
        ' empty string, so no client counts as none chosen.
        If cboProject.Text > "" Then
            gHeading = gHeading & ", " & cboProject.Text
            If (cboClient.SelectedValue > "") Then
                gWhere = gWhere & " AND CubeBatches.ClientIX='" & Replace(cboClient.SelectedValue, "'", "''") & "'"
                gWhere = gWhere & " AND CubeBatches.ProjectNo=" & cboProject.SelectedValue
            Else
                ' With no client chosen, every client owning a project with this name and number
                ' is looked up. The code treats ListValues' result as a comma-separated list:
                ' after the quotes are doubled, "A,B" becomes IN ('A','B').
                SQL = "SELECT ClientIX FROM Projects WHERE Project='" & Replace(cboProject.Text, "'", "''") & "'"
                SQL = SQL & " AND ProjectNo=" & cboProject.SelectedValue
                tmp = ListValues(SQL)
                tmp = Replace(Replace(tmp, "'", "''"), ",", "','")
                gWhere = gWhere & " AND CubeBatches.ClientIX IN ('" & tmp & "')"
                gWhere = gWhere & " AND CubeBatches.ProjectNo=" & cboProject.SelectedValue
            End If
        ElseIf cboClient.Text > "" Then
            gHeading = gHeading & ", " & cboClient.Text
            gWhere = gWhere & " AND CubeBatches.ClientIX='" & Replace(cboClient.SelectedValue, "'", "''") & "'"
        End If
        ' Cube references take precedence over batch IDs, and only one of the two is used.
        If txtCubeIXs.Visible And txtCubeIXs.Text > "" Then
            ' The box's own text changes, which also fires the TextChanged handler below.
            If txtCubeIXs.Text.Contains("*") Then txtCubeIXs.Text = txtCubeIXs.Text.Replace("*", "%")
            ' A ? or % makes the text a LIKE pattern against both CubeIX and ClientRef.
            If (txtCubeIXs.Text.Contains("?")) Or (txtCubeIXs.Text.Contains("%")) Then
                sWhereDateCondition = " AND (CubeIX LIKE '" + Replace(txtCubeIXs.Text, "'", "''") + "'"
                sWhereDateCondition = sWhereDateCondition + " OR ClientRef LIKE '" + Replace(txtCubeIXs.Text, "'", "''") + "')"
                gHeading = gHeading & ", Cube Ref Like " & txtCubeIXs.Text
            Else
                ' Otherwise the text is an exact list with spaces removed and commas or semicolons
                ' as separators: "C1, C2;C3" becomes IN ('C1','C2','C3').
                tmp = Replace(Replace(txtCubeIXs.Text, "'", "''"), " ", "")
                tmp = Replace(tmp, ",", "','")
                tmp = Replace(tmp, ";", "','")
                sWhereDateCondition = " AND (CubeIX IN ('" & tmp & "')"
                sWhereDateCondition = sWhereDateCondition + " OR ClientRef IN ('" & tmp & "'))"
                gHeading = gHeading & ", Cube Ref = " & txtCubeIXs.Text
            End If
            ' Cube references belong to the cube tables, so they join sWhereDate1 rather than
            ' gWhere.
            sWhereDate1 = sWhereDate1 + sWhereDateCondition
        ElseIf txtBatchID.Visible And txtBatchID.Text > "" Then
            ' Everything but digits, commas and spaces is stripped first: "12, 15a" gives IN (12,
            ' 15).
            gWhere = gWhere & " AND CubeBatches.BatchID IN (" & System.Text.RegularExpressions.Regex.Replace(txtBatchID.Text, "[^0-9, ]", "") & ")"
            gHeading = gHeading & ", Cube Batches = " & txtBatchID.Text
        End If
        ' Reused to gather OR alternatives. Each begins with " OR ", which Mid(..., 5) removes
        ' before the group is wrapped in brackets.
        sWhereDateCondition = ""
        Select Case SearchType
            Case "View/Print" 'PrintResults
                ' Each ticked channel adds the batches that want that delivery and haven't had it
                ' yet.
                If chkCreateEmails.Checked Then sWhereDateCondition = sWhereDateCondition & " OR [CubeBatches.ResultByEmail?]=True AND [Emailed?]=False"
                If chkFaxResults.Checked Then sWhereDateCondition = sWhereDateCondition & " OR [CubeBatches.ResultByFax?]=True AND [Faxed?]=False"
                If chkResultsCollection.Checked Then sWhereDateCondition = sWhereDateCondition & " OR [CubeBatches.ResultPickUp?]=True AND [PrintedPickUp?]=False"
                If chkPrintPosting.Checked Then sWhereDateCondition = sWhereDateCondition & " OR [CubeBatches.ResultByPost?]=True AND [PrintedPost?]=False"
                If chkPrintFileCopy.Checked Then sWhereDateCondition = sWhereDateCondition & " OR [Printed?]=False"
                ' With nothing ticked, the user may tick everything, but the search still stops so
                ' the choice can be reviewed first.
                If sWhereDateCondition = "" Then
                    Msg = "You have not ticked any of the checkboxes at the bottom!"
                    Msg = Msg & vbLf & "Would you like to select ALL of them?"
                    If MsgBox(Msg, vbYesNo + vbQuestion, "No Output Conditions selected!") = MsgBoxResult.Yes Then
                        chkCreateEmails.Checked = True
                        chkFaxResults.Checked = True
                        chkResultsCollection.Checked = True
                        chkPrintPosting.Checked = True
                        chkPrintFileCopy.Checked = True
                    End If
                    GoTo L8
                End If
                ' Preview (cmdOK) also requires approval and keeps the channel conditions, while
                ' Print and Printed-mark drop them.
                If clickedBtn.Name = "cmdOK" Then gWhere = gWhere & " AND [Approved?]=True" Else sWhereDateCondition = ""
            ' Each tick adds one result state, and the states are joined with OR.
            Case "CubeStrength", "CubeStrengthSearch"
                If chkNoResultsYet.Checked Then sWhereDateCondition = sWhereDateCondition & " OR ([Printed?]=True AND [Approved?]=False AND [Rejected?]=False)"
                If chkResultsNotApproved.Checked Then sWhereDateCondition = sWhereDateCondition & " OR ([Printed?]=False AND [Approved?]=False AND [Rejected?]=False)"
                If chkResultsApproved.Checked Then sWhereDateCondition = sWhereDateCondition & " OR ([Approved?]=True AND [Rejected?]=False)"
                If chkResultsRejected.Checked Then sWhereDateCondition = sWhereDateCondition & " OR ([Rejected?]=True)"
        End Select
        If sWhereDateCondition > "" Then
            sWhereDateCondition = Mid(sWhereDateCondition, 5)
            gWhere = gWhere & " AND (" & sWhereDateCondition & ")"
        End If
        '-------------------------------------
        Select Case SearchType   ' Set Batch ID's to limit Sample, Tests etc
            ' The Projects table holds these columns itself, so the "CubeBatches." prefixes go,
            ' and the reference fields are renamed to ProjectRef and Project.
            Case "Projects"
                gWhere = Replace(gWhere, "CubeBatches.", "")
                If sWhereDate1 > "" Then
                    sWhereDate1 = Replace(sWhereDate1, "CubeIX", "ProjectRef")
                    sWhereDate1 = Replace(sWhereDate1, "ClientRef", "Project")
                    gWhere = gWhere & sWhereDate1
                End If
                ' The leading " AND " and ", " are cut here, so the general trimming further down
                ' skips Projects.
                gWhere = Mid(gWhere, 6)
                gHeading = Mid(gHeading, 3)
                SQL = "SELECT * FROM Projects"
                If gWhere > "" Then SQL = SQL & " WHERE " & gWhere & ""
                tmp = ListValues(SQL)
                If tmp > "" Then
                    ' With only a project name typed, the filter handed to the projects form
                    ' becomes a plain name match.
                    If (cboClient.Text = "") And (cboProject.Text > "") Then
                        gWhere = "Project='" & Replace(cboProject.Text, "'", "''") & "'"
                    End If
                    ' The filter is set with fLoading raised on the projects form.
                    frmProjects.fLoading = True
                    frmProjects.ProjectsBindingSource.Filter = gWhere
                    frmProjects.fLoading = False
                Else
                    Msg = "There are currently no results for your search"
                    MsgBox(Msg, vbExclamation, "Projects")
                    GoTo L8
                End If
            Case "Cubes"
                If gWhere > "" Then
                    ' If the CubeBatches conditions find no batches, gWhere keeps them
                    ' unchanged. The batch ID is renamed after the lookup, which reads CubeBatches.
                    If InStr(gWhere, "CubeBatches") Then
                        ' The batch-table conditions become a list of batch IDs, so the later
                        ' Cubes filter needs no join. Batches 3 and 7 give " AND BatchID IN
                        ' (3,7)", which replaces all of gWhere.
                        SQL = "SELECT DISTINCT BatchID FROM CubeBatches WHERE "
                        SQL = SQL & Mid(gWhere, 6) & " ORDER BY BatchID"
                        tmp = ListValues(SQL)
                        If tmp > "" Then gWhere = " AND BatchID IN (" & tmp & ")"
                    End If
                    gWhere = Replace(gWhere, "CubeBatches.BatchID", "BatchID")
                End If
            Case "Approve"
                ' Without explicit batch IDs, only batches that are neither printed, approved nor
                ' rejected are kept.
                If Not gWhere.Contains("CubeBatches.BatchID") Then gWhere = gWhere & " AND [Printed?]=False AND [Approved?]=False AND [Rejected?]=False"
        End Select
        '-------------------------------------
        gStuff = gWhere
        gWhere = gWhere & sWhereDate1   ' Remember for Batch Searches upto now
        ' The order matters: "CubeBatches." must become "Jobs." before "Cube" becomes "Sample",
        ' otherwise it would read "SampleBatches.". A caption of ", Cube Batches = 4" ends as ",
        ' Sample Jobs = 4".
        If (SampleSet) Then
            gWhere = Replace(gWhere, "CubeBatches.", "Jobs.")
            gWhere = Replace(gWhere, "BatchID", "JobID")
            gWhere = Replace(gWhere, "Cube", "Sample")
            gHeading = Replace(gHeading, "Cube", "Sample")
            gHeading = Replace(gHeading, "Batches", "Jobs")
        End If
        ' Removes the leading " AND " from the condition and ", " from the caption.
        If SearchType <> "Projects" Then
            gWhere = Trim(Mid(gWhere, 6))
            gHeading = Mid(gHeading, 3)
        End If
        '--------------- Batch ID Searches before here
        If sWhereDate1 > "" Then
            Select Case SearchType
                Case "CubeBatches", "CubeStrength", "View/Print", "CubeDiary1", "Invoices", "Approve", "CubeDiary"
                    SQL = "SELECT DISTINCT Cubes.BatchID FROM Cubes"
                    ' The join is added only when batch-table conditions exist, since gWhere then
                    ' names CubeBatches columns. Matches 3 and 5 give "CubeBatches.BatchID IN
                    ' (3,5)".
                    If gStuff > "" Then SQL = SQL & " INNER JOIN CubeBatches ON Cubes.BatchID = CubeBatches.BatchID"
                    If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
                    SQL = SQL & " ORDER BY Cubes.BatchID"
                    tmp = ListValues(SQL)
                    If tmp = "" Then
                        Msg = "No Cube Batches were found for the condition"
                        Msg = Msg & vbLf & gWhere
                        Msg = Msg & vbLf
                        Msg = Msg & vbLf & "Please select different data!"
                        MsgBox(Msg, vbExclamation, "No data selected in OK Button")
                        GoTo L8
                    Else
                        gWhere = "CubeBatches.BatchID IN (" & tmp & ")"
                    End If
                Case "SampleView/Print", "SampleDiary", "SampleInvoices", "SampleApprove"
                    SQL = "SELECT DISTINCT Samples.JobID FROM Samples"
                    If gStuff > "" Then SQL = SQL & " INNER JOIN Jobs ON Samples.JobID = Jobs.JobID"
                    gWhere = Replace(gWhere, "Cube", "Sample")
                    If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
                    SQL = SQL & " ORDER BY Samples.JobID"
                    tmp = ListValues(SQL)
                    If tmp = "" Then
                        Msg = "No Sample Jobs were found for the condition"
                        Msg = Msg & vbLf & gWhere
                        Msg = Msg & vbLf
                        Msg = Msg & vbLf & "Please select different data!"
                        MsgBox(Msg, vbExclamation, "No data selected in OK Button")
                        GoTo L8
                    Else
                        gWhere = "Jobs.JobID IN (" & tmp & ")"
                    End If
                Case "JobSamples"
                    Dim JobType As Integer
                    ' The text left in tmp after two Parse calls is read with Val. A result of 0,
                    ' meaning no number, adds no job-type condition, and the job type is only
                    ' added when there is a WHERE clause.
                    tmp = gReportType : Parse(tmp, " ") : Parse(tmp, ":")
                    JobType = Val(tmp)
                    SQL = "SELECT DISTINCT Samples.JobID FROM Samples"
                    SQL = SQL & " INNER JOIN Jobs ON Samples.JobID = Jobs.JobID"
                    gWhere = Replace(gWhere, "Cube", "Sample")
                    If gWhere > "" Then
                        SQL = SQL & " WHERE " & gWhere
                        If JobType <> 0 Then SQL = SQL & " AND JobType = " & JobType
                    End If
                    SQL = SQL & " ORDER BY Samples.JobID"
                    tmp = ListValues(SQL)
                    If tmp = "" Then
                        Msg = "No Sample Jobs were found for the condition"
                        Msg = Msg & vbLf & gWhere
                        Msg = Msg & vbLf
                        Msg = Msg & vbLf & "Please select different data!"
                        Msg = Msg & vbLf & "(wildcard '%' may be used with Sample No.)"
                        MsgBox(Msg, vbExclamation, "No data selected in OK Button")
                        GoTo L8
                    Else
                        gWhere = "Jobs.JobID IN (" & tmp & ")"
                    End If
            End Select
        End If
        ' Keeps the condition as it stood before the type-specific rewriting below.
        gWherOld = gWhere
' The last stage builds one check query per type. An empty SQL means no check is run.
L4:     SQL = ""
        Select Case SearchType
            Case "Projects"
            Case "Invoices"
                ' The batch columns are renamed to their Invoices equivalents, and only invoices
                ' that have been sent are searched.
                gWhere = Replace(gWhere, "CubeBatches.ClientIX", "Invoices.ClientIX")
                gWhere = Replace(gWhere, "CubeBatches.ProjectNo", "Invoices.ProjectNo")
                gWhere = Replace(gWhere, "[CubeBatches.DateSent]", "Invoices.[DateSent]")
                SQL = "SELECT Invoices.InvNo, Invoices.ClientIX, Clients.Client, Projects.Project, Invoices.ProjectNo "
                SQL = SQL & "FROM ((Invoices INNER JOIN Clients ON Invoices.ClientIX = Clients.ClientIX) "
                SQL = SQL & "INNER JOIN Projects ON Invoices.ClientIX = Projects.ClientIX AND "
                SQL = SQL & "Invoices.ProjectNo = Projects.ProjectNo) WHERE Invoices.[DateSent] IS NOT NULL"
                If gWhere > "" Then SQL = SQL & " AND " & gWhere
            Case "CubeDiary"
                ' For this report, the caller's gWhere itself gains the LabTester IS NULL test,
                ' and the query lists distinct due dates rather than batches.
                If gReportType = "CubeDiarySearch" Then
                    SQL = "SELECT DISTINCT Cubes.DateDue FROM (CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID)"
                    If gWhere > "" Then gWhere = gWhere & " AND "
                    gWhere = gWhere & "LabTester IS NULL"
                    SQL = SQL & " WHERE " & gWhere
                    SQL = SQL & " ORDER BY Cubes.DateDue"
                Else
                    SQL = "SELECT DISTINCT Cubes.BatchID FROM (CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID)"
                    If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
                End If
            Case "JobSamples"
                ' When sample conditions existed, the third stage has already checked and replaced
                ' gWhere, so nothing is run here.
                If SampleSet And sWhereDate1 = "" Then
                    Dim JobType As Integer
                    tmp = gReportType : Parse(tmp, " ") : Parse(tmp, ":")
                    JobType = Val(tmp)
                    SQL = "SELECT DISTINCT JobID FROM Jobs"
                    If gWhere > "" Then
                        SQL = SQL & " WHERE " & gWhere
                        If JobType <> 0 Then SQL = SQL & " AND JobType=" & JobType
                    End If
                End If
            Case "Samples"
                ' Qualifies the reference condition built above, which starts "(SampleIX IN" or
                ' "(SampleIX LIKE".
                gWhere = Replace(gWhere, "(SampleIX", "(Samples.SampleIX")
                SQL = "SELECT DISTINCT SampleIX FROM Samples"
                If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
            Case "Tests"
                SQL = "SELECT DISTINCT Samples.SampleIX"
                SQL = SQL & " FROM Projects INNER JOIN (Jobs INNER JOIN Samples ON Jobs.JobID = Samples.JobID)"
                SQL = SQL & " ON (Projects.ProjectNo = Jobs.ProjectNo) AND (Projects.ClientIX = Jobs.ClientIX)"
                ' These renames go through an intermediate form. "Jobs.ClientIX" first becomes
                ' "Jobs.Projects.ClientIX", and the last two lines turn it back into
                ' "Jobs.ClientIX".
                gWhere = Replace(gWhere, "ClientIX", "Projects.ClientIX")
                gWhere = Replace(gWhere, "ProjectNo", "Projects.ProjectNo")
                gWhere = Replace(gWhere, "BatchID", "Jobs.JobID")
                gWhere = Replace(gWhere, "Jobs.Jobs.", "Jobs.")
                gWhere = Replace(gWhere, "CubeIX", "Samples.SampleIX")
                gWhere = Replace(gWhere, "Jobs.Projects.ClientIX", "Jobs.ClientIX")
                gWhere = Replace(gWhere, "Jobs.Projects.ProjectNo", "Jobs.ProjectNo")
                If gWhere > "" Then
                    SQL = SQL & " WHERE " & gWhere
                    SQL = SQL & " ORDER BY Samples.SampleIX"
                    tmp = ListValues(SQL)
                    If tmp = "" Then
                        Msg = "No Samples were found for the condition"
                        Msg = Msg & vbLf & gWhere
                        Msg = Msg & vbLf
                        Msg = Msg & vbLf & "Please select different data!"
                        MsgBox(Msg, vbExclamation, "No data selected in OK Button")
                        GoTo L8
                    Else
                        ' The matched samples become a quoted list, and the tested-date condition
                        ' is added to it.
                        gWhere = "SampleIX IN ('" & Replace(tmp, ",", "','") & "')"
                        If sWhereDate2 > "" Then gWhere = gWhere & sWhereDate2
                    End If
                Else
                    ' With no other conditions, only the tested-date condition remains, with its
                    ' leading AND removed.
                    gWhere = Mid(sWhereDate2, 5)

                End If
            Case Else
                If SampleSet Then
                    If sWhereDate1 = "" Then
                        SQL = "SELECT DISTINCT JobID FROM Jobs"
                        ' Job searches use the job table, so "Batch" in column names becomes
                        ' "Job".
                        gWhere = Replace(gWhere, "Batch", "Job")
                        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
                    End If
                Else
                    If sWhereDate1 = "" Then
                        SQL = "SELECT DISTINCT BatchID FROM CubeBatches"
                        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
                    End If
                    ' The check query is built before the prefixes are dropped, so the caller gets
                    ' bare column names for these two types.
                    If SearchType = "CubeBatches" Then gWhere = Replace(gWhere, "CubeBatches.", "")
                    If SearchType = "Cubes" Then gWhere = Replace(gWhere, "Cubes.", "")
                End If
        End Select
        If SQL <> "" Then
            ' A non-empty result from LookupString counts as a match.
            tmp = LookupString(SQL)
            If tmp = "" Then
                Msg = "No results were found for this condition:"
                Msg = Msg & vbLf & gWhere
                Msg = Msg & vbLf
                Msg = Msg & vbLf & "Please select different data!"
                MsgBox(Msg, vbExclamation, "No data selected in OK Button")
                GoTo L8
            End If
        End If
        ' The buttons carry no DialogResult (Mono closes a dialog as soon as one is set, before
        ' this handler runs): the search has found something, so OK closes it, one result for all
        ' three buttons.
        If clickedBtn.Name = "cmdPrint" Or clickedBtn.Name = "cmdPrintedMark" Then
            ' Print and Printed-mark ask the caller to print; OK (Preview) leaves gAction empty.
            gAction = "Print"
        Else
            gAction = ""
        End If
        Me.DialogResult = DialogResult.OK
        ' Same mapping as SaveSettings, so the caller gets the grouping of this search.
        If optNone.Checked Then
            gGrouping = 0
        ElseIf optProject.Checked Then
            gGrouping = 1
        ElseIf optBatch.Checked Then
            gGrouping = 2
        End If
        If Me.DialogResult <> Windows.Forms.DialogResult.None Then
            SaveSettings()
        End If
        ' The caption is handed back through gSearch, and Form_Load reads it the next time the
        ' form opens.
        gSearch = Me.Text
        StatusBarSet("Running Search: " & gHeading)
        Cursor.Current = Cursors.Default
        Exit Sub
' Reports the error and resumes at L8, so the dialog stays open.
L5:     Hed = "Error in Sub cmdOK_Click"
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, vbExclamation, Hed)
        ErrMsg = Hed + ": " + ErrMsg
        Resume L8
        Resume
' Every early exit lands here. Clearing DialogResult (left from the last search) keeps the
' dialog open, so the user can change the search and try again.
L8:     Me.DialogResult = DialogResult.None
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Restricts the project list to the chosen client, doubling any quote inside the ID. Reset
    ''' also calls it directly.
    ''' </summary>
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        If Not IsNothing(cboClient.SelectedValue) Then
            ProjectsBindingSource.Filter = "ClientIX='" & Replace(cboClient.SelectedValue, "'", "''") & "'"
        Else
            ProjectsBindingSource.Filter = ""
        End If
        ' Mono leaves the project on no item but with the text of the list's first one.
        cboProject.SelectedIndex = -1
        cboProject.Text = ""
    End Sub

    Private Sub chkDateMissing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDateMissing.CheckedChanged
        ' The two ticks exclude each other. Unticking the other box runs its handler, so
        ' EnableDates runs twice.
        If chkDateMissing.Checked Then chkDatesAll.Checked = False
        EnableDates()
    End Sub

    Private Sub chkDatesAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDatesAll.CheckedChanged
        If chkDatesAll.Checked Then chkDateMissing.Checked = False
        EnableDates()
    End Sub

    ''' <summary>
    ''' The range is editable only when neither tick is set. The date-type combo stays usable for
    ''' "Missing" so the user can choose which date is missing.
    ''' </summary>
    Sub EnableDates()
        Dim Enable As Boolean = Not (chkDateMissing.Checked Or chkDatesAll.Checked)
        grpDateRange.Enabled = Enable
        cboWhichDate.Enabled = Not chkDatesAll.Checked
        ' Enabling the range with no date type picks the first one, so cmdOK_Click does not stop
        ' on an empty date type.
        If Enable And cboWhichDate.SelectedIndex < 0 Then
            cboWhichDate.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' The given text follows the FROM clause directly, so it must be empty or begin with WHERE.
    ''' The ID list is left in the shared tmp.
    ''' </summary>
    Private Sub GetBatchIDsorCubeIds(ByVal gWher As String)
        SQL = "Select CubeBatches.BatchID " & _
        "FROM (CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID) " & gWher
        tmp = ListValues(SQL)
    End Sub

    ''' <summary>
    ''' Builds LocalgWhere for the selected client and project. For each ticked channel, a check
    ''' that finds no rows unticks it with a message. gWhere is appended directly, so it must be
    ''' empty or begin with a separator.
    ''' </summary>
    Private Sub SQLReport()
        LocalgWhere = "[Approved?]=True AND [Printed?]=False"
        Dim client As String = cboClient.SelectedValue
        ' A missing selection becomes 0 here, but the IsNothing test below keeps it out of the
        ' filter.
        Dim project As Integer = cboProject.SelectedValue
        If Not IsNothing(cboClient.SelectedValue) Then
            LocalgWhere = LocalgWhere & " AND ClientIX='" + client + "'"
        End If
        If Not IsNothing(cboProject.SelectedValue) Then
            LocalgWhere = LocalgWhere & " AND ProjectNo=" & project
        End If
        If chkCreateEmails.Checked Then
            tmp = ListValues("SELECT * FROM CubeBatches WHERE [Approved?] AND [Printed?]=False" & gWhere)
            If tmp = "" Then
                chkCreateEmails.Checked = False
                Msg = "No results to e-mail" : MsgBox(Msg, vbExclamation, "Labbie")
            End If
        End If
        If chkFaxResults.Checked Then
            tmp = ListValues("SELECT * FROM CubeBatches WHERE [Approved?] AND [Printed?]=False " & gWhere)
            If tmp = "" Then
                chkFaxResults.Checked = False
                Msg = "No results to Fax" : MsgBox(Msg, vbExclamation, "Labbie")
            End If
        End If
        If chkPrintPosting.Checked Then
            tmp = ListValues("SELECT * FROM CubeBatches WHERE [Approved?] AND [Printed?]=False " & gWhere)
            If tmp = "" Then
                chkPrintPosting.Checked = False
                Msg = "No results to Post" : MsgBox(Msg, vbExclamation, "Results By Post?")
            End If
        End If
        If chkResultsCollection.Checked Then
            tmp = ListValues("SELECT * FROM CubeBatches WHERE [Approved?] AND [Printed?]=False " & gWhere)
            If tmp = "" Then
                chkResultsCollection.Checked = False
                Msg = "No results to Collection" : MsgBox(Msg, vbExclamation, "Results by collection")
            End If
        End If
        ' Only these two report types run the count, and its result is left in tmp.
        Select Case gReportType
            Case "CubeStrengthReportsNoLetterHead", "CubeStrengthWithLetterHead-New"
                SQL = "SELECT Count(*) FROM Cubebatches WHERE " & LocalgWhere
                tmp = ListValues(SQL)
        End Select
    End Sub


    ''' <summary>
    ''' Digits pass. Printable ASCII other than digits and the comma is blocked, while the comma,
    ''' Backspace and other control keys and characters above 127 pass.
    ''' </summary>
    Private Sub txtBatchID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatchID.KeyPress
        Select Case e.KeyChar
            Case "0"c To "9"c
                e.Handled = False
            Case " "c To "+"c, "-"c To "/"c, ":"c To Chr(127)
                ' Don't let letters through
                e.Handled = True
        End Select
    End Sub

    ''' <summary>
    ''' Shared by four text boxes. Sample-only may be ticked only when sample numbers alone are
    ''' typed, and disabling it also unticks it.
    ''' </summary>
    Private Sub txtCubeIXs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCubeIXs.TextChanged, cboClient.TextChanged, cboProject.TextChanged, txtBatchID.TextChanged
        If Not chkSampleOnly.Visible Then Exit Sub
        tmp = txtCubeIXs.Text
        chkSampleOnly.Enabled = (tmp > "") And (cboClient.Text = "") And (cboProject.Text = "") And (txtBatchID.Text = "")
        If Not chkSampleOnly.Enabled Then chkSampleOnly.Checked = False
    End Sub
End Class
