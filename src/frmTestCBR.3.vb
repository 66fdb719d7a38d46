' Drives a data-entry form for CBR test results. On load it lists recent job-type-2 samples that
' have no CBR row yet, fills the tester, tin and mould lookup lists, and opens one blank CBR row.
' The go-to combo then moves to a row already bound, loads a saved test from the database, or
' starts a new row for the chosen sample. Picking a tin or mould copies its stored mass (and, for
' moulds, volume) into the bound boxes, and leaving the tin boxes recomputes the moisture
' contents. The shared fLoading flag silences the combo handlers while lists are filled or the
' form closes.
Option Compare Text

Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmTestCBR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every activation. It rebuilds the caption from the text Parse returns for ":", the
    ''' form number and the current sample, and points the global search at tests. Clearing fLoading
    ''' here means combo changes made by the user after this are handled again.
    ''' </summary>
    Private Sub frmTestCBR_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
        MDImain.tsbSearch.Enabled = True
        gSearch = "Search " & Me.Text
        gSearchType = "Tests"
        fLoading = False
    End Sub

    ''' <summary>
    ''' Builds the form state in a fixed order: sample list, empty CBR table, defaults, tester list,
    ''' blank row, then the lookup combos. Any error jumps to one message that shows the step held
    ''' in ErrMsg.
    ''' </summary>
    Private Sub form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo Error_Handler

        ErrMsg = "Loading data"

        SamplesTableAdapter.Connection.ConnectionString = ConStr
        ' Left-joining CBR and keeping rows where CBR.SampleIX is null selects only samples with
        ' no test saved. Of those it keeps samples of job type 2 made after the date two months
        ' before today, written as a #-delimited date literal.
        SQL = "SELECT Samples.SampleIX"
        SQL = SQL & " FROM Jobs INNER JOIN (Samples LEFT JOIN CBR ON Samples.SampleIX = CBR.SampleIX)"
        SQL = SQL & " ON Jobs.JobID = Samples.JobID WHERE CBR.SampleIX Is Null AND "
        SQL = SQL & " Samples.DateMade > #" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "# AND Jobs.JobType=2"
        SQL = SQL & " ORDER BY Samples.SampleIX"

        Dim adapter1 As New OleDb.OleDbDataAdapter(SQL, ConStr)
        ' Only sample numbers are fetched. They fill the Samples table of the dataset, replacing
        ' nothing that was loaded before.
        adapter1.Fill(Me.LabbieDataSet2.Samples)

        CBRTableAdapter.Connection.ConnectionString = ConStr
        ' The CBR table starts empty. Saved tests enter it only through LoadDataExt when the user
        ' goes to a sample that already has one.
        Me.LabbieDataSet2.CBR.Clear()

        ErrMsg = "Setting Default Values"
        ' Set before AddNew below, so the blank row and every later new row get today's date as
        ' TestDate.
        Me.LabbieDataSet2.CBR.TestDateColumn.DefaultValue = Today

        SQL = "SELECT DISTINCT Tester FROM CBR"
        ' Offers only names that appear as Tester on tests dated within the last 91 days, each
        ' once, in alphabetical order.
        SQL = SQL & " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL = SQL & " ORDER BY Tester"

        SetComboDataList(cboTester, SQL)

        ErrMsg = "Adding Default Record"

        ' Creates the blank row that the bound boxes edit. Other handlers treat a current row with
        ' an empty sample box as this unused row.
        Me.CBRBindingSource.AddNew()

        ' Raised so that clearing the go-to selection and setting up the tin and mould combos do
        ' not fire their SelectedIndexChanged handlers. It is cleared again on the exit path.
        fLoading = True
        Me.cboSampleGoTo.SelectedIndex = -1
        ' Restores the tester saved by form_Closed, falling back to gUser the first time.
        Me.cboTester.Text = GetSetting("Labbie", Me.Name, "Tester", gUser)

        ' Save stays off until Data_Modified sees an edit.
        Me.BindNavSaveItem.Enabled = False

        Call SetupTinLookups()
        Call SetupLookupMoulds()

' Reached after success and after an error, so fLoading and the cursor are always reset.
Error_Handler_Exit:
        On Error Resume Next
        ErrMsg = ""
        fLoading = False
        Cursor.Current = Cursors.Default
        Exit Sub

Error_Handler:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(Msg, vbExclamation, Hed)
        Resume Error_Handler_Exit
        Resume
    End Sub

    ''' <summary>
    ''' Stores the tester for the next load and removes the InUse setting. The section name gets the
    ''' form number appended only above 1: form 2 uses Name &amp; "2", and form 1 uses Name alone.
    ''' </summary>
    Private Sub form_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo Error_Handler

        gReportType = ""

        If Me.cboTester.Text > "" Then SaveSetting("Labbie", Me.Name, "Tester", Me.cboTester.Text)

        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")

Error_Handler_Exit:
        On Error Resume Next
        ErrMsg = ""
        ' Set before Dispose so handlers that check fLoading ignore events raised while controls
        ' are torn down.
        fLoading = True
        Me.Dispose()
        Exit Sub

Error_Handler:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        Resume Error_Handler_Exit
        Resume
    End Sub

    ''' <summary>
    ''' A current row without a sample number is the unused blank row, so it is discarded rather
    ''' than left pending before closing.
    ''' </summary>
    Private Sub cmdCancel_Click(sender As System.Object, e As System.EventArgs) Handles cmdCancel.Click
        fLoading = True
        If Me.txtSampleIX.Text = "" Then Me.CBRBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click
        ' Closes only when SaveAllOK returns True, so a failed save keeps the entered data on
        ' screen.
        If SaveAllOK() Then Me.Close()
    End Sub

    Private Sub BindNavSaveItem_Click(sender As Object, e As System.EventArgs) Handles BindNavSaveItem.Click
        If SaveAllOK() Then Me.BindNavSaveItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Before leaving a row, it drops the row if it never got a sample number. It then clears the
    ''' graphs and warning labels and resets the compaction labels to black, so nothing from the
    ''' previous test shows against the next one.
    ''' </summary>
    Private Sub BindingNavigatorMove(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorMoveLastItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMovePreviousItem.Click
        If Me.txtSampleIX.Text = "" Then Me.CBRBindingSource.CancelEdit()
        Me.pbxGraphCalc.Image = Nothing
        Me.pbxGraphResult.Image = Nothing
        Me.lblDensWarn.Text = ""
        lblCompWarn.Text = ""
        lblSwellWarn.Text = ""
        Me.lblPercComp100.ForeColor = Color.Black
        Me.lblPercComp95.ForeColor = Color.Black
        Me.lblPercComp90.ForeColor = Color.Black

    End Sub

    Private Sub CBRBindingSource_DataError(sender As Object, e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles CBRBindingSource.DataError
        Msg = e.Exception.ToString
        Msg = Msg & ControlChars.Lf & "on Sample " & Me.txtSampleIX.Text
        MsgBox(Msg, vbInformation, "CBRBindingSource_DataError")
    End Sub

    ''' <summary>
    ''' Any edit in the listed boxes enables Save. Setting Modified back to False through the
    ''' late-bound sender lets the next edit raise ModifiedChanged again.
    ''' </summary>
    Private Sub Data_Modified(sender As Object, e As System.EventArgs) Handles txtAMC.ModifiedChanged, txtDryDens1.ModifiedChanged, txtDryDens2.ModifiedChanged, txtDryDens3.ModifiedChanged, txtFinalSwell1.ModifiedChanged, txtFinalSwell2.ModifiedChanged, txtFinalSwell3.ModifiedChanged, txtMassMould1.ModifiedChanged, txtMassMould2.ModifiedChanged, txtMassMould3.ModifiedChanged, txtMassMouldWet1.ModifiedChanged, txtMassMouldWet2.ModifiedChanged, txtMassMouldWet3.ModifiedChanged, txtMassTin1.ModifiedChanged, txtMassTin2.ModifiedChanged, txtMassTinDry1.ModifiedChanged, txtMassTinDry2.ModifiedChanged, txtMassTinWet1.ModifiedChanged, txtMassTinWet2.ModifiedChanged, txtMassWet1.ModifiedChanged, txtMassWet2.ModifiedChanged, txtMassWet3.ModifiedChanged, txtMC1.ModifiedChanged, txtMC2.ModifiedChanged, txtMDD.ModifiedChanged, txtMould1.ModifiedChanged, txtMould2.ModifiedChanged, txtMould3.ModifiedChanged, txtMouldVol1.ModifiedChanged, txtMouldVol2.ModifiedChanged, txtMouldVol3.ModifiedChanged, txtOMC.ModifiedChanged, txtPenMod063.ModifiedChanged, txtPenMod127.ModifiedChanged, txtPenMod190.ModifiedChanged, txtPenMod254.ModifiedChanged, txtPenMod317.ModifiedChanged, txtPenMod381.ModifiedChanged, txtPenMod444.ModifiedChanged, txtPenMod508.ModifiedChanged, txtPenMod571.ModifiedChanged, txtPenMod635.ModifiedChanged, txtPenMod698.ModifiedChanged, txtPenMod762.ModifiedChanged, txtPenMod825.ModifiedChanged, txtPenMod889.ModifiedChanged, txtPenNRB063.ModifiedChanged, txtPenNRB127.ModifiedChanged, txtPenNRB190.ModifiedChanged, txtPenNRB254.ModifiedChanged, txtPenNRB317.ModifiedChanged, txtPenNRB381.ModifiedChanged, txtPenNRB444.ModifiedChanged, txtPenNRB508.ModifiedChanged, txtPenNRB571.ModifiedChanged, txtPenNRB635.ModifiedChanged, txtPenNRB698.ModifiedChanged, txtPenNRB762.ModifiedChanged, txtPenNRB825.ModifiedChanged, txtPenNRB889.ModifiedChanged, txtPenProc063.ModifiedChanged, txtPenProc127.ModifiedChanged, txtPenProc190.ModifiedChanged, txtPenProc254.ModifiedChanged, txtPenProc317.ModifiedChanged, txtPenProc381.ModifiedChanged, txtPenProc444.ModifiedChanged, txtPenProc508.ModifiedChanged, txtPenProc571.ModifiedChanged, txtPenProc635.ModifiedChanged, txtPenProc698.ModifiedChanged, txtPenProc762.ModifiedChanged, txtPenProc825.ModifiedChanged, txtPenProc889.ModifiedChanged, txtPercComp1.ModifiedChanged, txtPercComp2.ModifiedChanged, txtPercComp3.ModifiedChanged, txtPercSwell1.ModifiedChanged, txtPercSwell2.ModifiedChanged, txtPercSwell3.ModifiedChanged, txtPMould1.ModifiedChanged, txtPMould2.ModifiedChanged, txtPMould3.ModifiedChanged, txtStartSwell1.ModifiedChanged, txtStartSwell2.ModifiedChanged, txtStartSwell3.ModifiedChanged, txtTinNo1.ModifiedChanged, txtTinNo2.ModifiedChanged, txtWetDens1.ModifiedChanged, txtWetDens2.ModifiedChanged, txtWetDens3.ModifiedChanged
        BindNavSaveItem.Enabled = True
        sender.modified = False
    End Sub

    ''' <summary>
    ''' Acts only on Enter. There are three cases: a row already bound here becomes current; a saved
    ''' test is loaded from the database; or a registered sample with no test gets a new row after
    ''' the user agrees.
    ''' </summary>
    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown
        On Error GoTo Error_Handler
        If e.KeyCode <> Keys.Enter Then Exit Sub

        ' Returns the row index in the binding source, or -1 when no bound row has that SampleIX.
        Dim n As Integer = Me.CBRBindingSource.Find("SampleIX", Me.cboSampleGoTo.Text)

        If n = -1 Then
            Dim sample As String = Me.cboSampleGoTo.Text
            ' The sample already in the box is not found by Find, yet it is the row being edited,
            ' so nothing is done.
            If sample = txtSampleIX.Text Then Exit Sub
            SQL = "SELECT SampleIX FROM Samples"
            ' Single quotes are doubled for the SQL literal: A'1 becomes 'A''1'.
            SQL = SQL & " WHERE SampleIX='" & Replace(sample, "'", "''") & "'"
            ' An empty result is taken to mean the sample is not in Samples.
            tmp = LookupString(SQL)
            If tmp = "" Then
                Msg = "Sample " & sample & " is not Registered.  Please check your typing."
                MsgBox(Msg, vbExclamation, "Can't Go To Sample: It does not exist.")
                Exit Sub
            Else
                SQL = "SELECT SampleIX from CBR WHERE SampleIX='" & Replace(sample, "'", "''") & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then
                    Msg = "No CBR has been saved for Sample " & sample & " as yet."
                    Msg = Msg & " Would You like to enter the Data now?"
                    If MsgBox(Msg, vbQuestion + vbYesNo, "Enter Test Results?") = vbYes Then
                        ' A new row is added only when the current one already holds a sample, so
                        ' the blank row is reused instead of leaving an empty row behind.
                        If Me.txtSampleIX.Text > "" Then AddNewRow(CBRBindingSource)
                        Me.txtSampleIX.Text = sample
                        StatusBarSet("Added New CBR for Sample " & sample)
                    End If
                Else
                    If Me.txtSampleIX.Text = "" Then Me.CBRBindingSource.CancelEdit()
                    ' gWhere is set before LoadDataExt is called. After the load, the row is
                    ' searched for again by sample and made current.
                    gWhere = "SampleIX='" & Replace(sample, "'", "''") & "'"
                    LoadDataExt()
                    StatusBarSet("Loaded Existing CBR for Sample " & sample & " from Database.")
                    n = Me.CBRBindingSource.Find("SampleIX", sample)
                    Me.CBRBindingSource.Position = n
                End If
            End If
        Else
            If Me.txtSampleIX.Text = "" Then Me.CBRBindingSource.CancelEdit()
            Me.CBRBindingSource.Position = n
        End If
Error_Handler_Exit:
        On Error Resume Next
        Exit Sub
Error_Handler:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        Resume Error_Handler_Exit
        Resume
    End Sub

    ''' <summary>
    ''' Picking a listed sample either moves to its bound row or starts a new test for it. This
    ''' works alongside the KeyDown path, which handles typed samples.
    ''' </summary>
    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        On Error GoTo Error_Handler
        If fLoading Then Exit Sub
        If Me.cboSampleGoTo.Text = "" Then Exit Sub
        ' Mono's list picks its first sample while Load fills it, before the empty test row exists
        ' (and its AddNew does not clear the boxes again): nothing to do then.
        If Me.CBRBindingSource.Current Is Nothing Then Exit Sub
        Dim n As Integer = Me.CBRBindingSource.Find("SampleIX", Me.cboSampleGoTo.Text)

        If n = -1 Then
            If Me.cboSampleGoTo.Text = "" Then Exit Sub
            ' The tester text is held across AddNewRow and written back afterwards, so consecutive
            ' new tests keep the same tester.
            tmp = Me.cboTester.Text
            If Me.txtSampleIX.Text > "" Then AddNewRow(CBRBindingSource)
            Me.txtSampleIX.Text = Me.cboSampleGoTo.Text
            ' Mono's EndEdit does not copy bound boxes into the row: the sample number goes in now.
            WriteBoundValues(CBRBindingSource)
            If tmp > "" Then Me.cboTester.Text = tmp
            MsgBox("Added New Test for Sample " & Me.txtSampleIX.Text, _
             vbInformation, "New CBR Test.")
        Else
            If Me.txtSampleIX.Text = "" Then Me.CBRBindingSource.CancelEdit()
            Me.CBRBindingSource.Position = n
        End If
Error_Handler_Exit:
        On Error Resume Next
        Exit Sub
Error_Handler:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString() & ControlChars.Lf & "Ignore?"
        ' Yes resumes at the statement after the failing one; No leaves the handler.
        If MsgBox(Msg, vbYesNo + vbCritical + vbDefaultButton2, Hed) = vbYes Then Resume Next
        Resume Error_Handler_Exit
        Resume
    End Sub

    ''' <summary>
    ''' Runs the same tin query twice into two tables, one per combo. Two combos bound to one table
    ''' would share its position and move together.
    ''' </summary>
    Private Sub SetupTinLookups()
        ErrMsg = "Sub SetupTinLookups"

        ' The global conn is replaced. Fill opens and closes this closed connection itself.
        conn = New OleDb.OleDbConnection(ConStr)

        Dim adapter As OleDb.OleDbDataAdapter
        Dim lookupSql As String

        lookupSql = "SELECT * FROM LookupTins ORDER BY TinNo"
        adapter = New OleDb.OleDbDataAdapter(lookupSql, conn)
        adapter.Fill(bDataSet, "LL1TinList")

        With cboTin1
            .DataSource = bDataSet.Tables("LL1TinList")
            .DisplayMember = "TinNo"
            .ValueMember = "TinNo"
            ' No tin is preselected. Load has fLoading set, so this does not run the tin handler.
            .SelectedIndex = -1
        End With

        adapter.Fill(bDataSet, "LL2TinList")

        With Me.cboTin2
            .DataSource = bDataSet.Tables("LL2TinList")
            .DisplayMember = "TinNo"
            .ValueMember = "TinNo"
            .SelectedIndex = -1
        End With

    End Sub

    ''' <summary>
    ''' Same pattern as SetupTinLookups, with three separate mould tables so each of the three
    ''' combos selects independently.
    ''' </summary>
    Private Sub SetupLookupMoulds()
        ErrMsg = "Sub SetupLookupMoulds"

        conn = New OleDb.OleDbConnection(ConStr)

        Dim adapter As OleDb.OleDbDataAdapter
        Dim lookupSql As String

        lookupSql = "SELECT * FROM LookupMoulds ORDER BY MouldNO,Mass,Volume"
        adapter = New OleDb.OleDbDataAdapter(lookupSql, conn)
        adapter.Fill(bDataSet, "LL1MouldList")

        With cboMouldNo1
            .DataSource = bDataSet.Tables("LL1MouldList")
            .DisplayMember = "MouldNO"
            .ValueMember = "MouldNO"
            .SelectedIndex = -1
        End With

        adapter.Fill(bDataSet, "LL2MouldList")

        With Me.cboMouldNo2
            .DataSource = bDataSet.Tables("LL2MouldList")
            .DisplayMember = "MouldNO"
            .ValueMember = "MouldNO"
            .SelectedIndex = -1
        End With

        adapter.Fill(bDataSet, "LL3MouldList")

        With Me.cboMouldNo3
            .DataSource = bDataSet.Tables("LL3MouldList")
            .DisplayMember = "MouldNO"
            .ValueMember = "MouldNO"
            .SelectedIndex = -1
        End With

    End Sub

    ''' <summary>
    ''' Copies the chosen mould number into both mould boxes, then fills its mass and volume from
    ''' LookupMoulds. The global SQL is used here to hold looked-up values, not a query. The mass
    ''' lookup runs even with no selection, but its result is used only inside the If.
    ''' </summary>
    Private Sub cboMouldNo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMouldNo1.SelectedIndexChanged
        If fLoading Then Exit Sub
        Dim lookupSql As String = "SELECT Mass FROM LookupMoulds WHERE MouldNO ='" & Replace(cboMouldNo1.Text, "'", "''") & "'"
        SQL = LookupValue(lookupSql, 0)
        If Me.cboMouldNo1.SelectedIndex > -1 Then
            Me.txtMould1.Text = Me.cboMouldNo1.Text
            Me.txtPMould1.Text = Me.txtMould1.Text
            ' Focus moves to the wet mould mass, the next value the user types for this mould.
            Me.txtMassMouldWet1.Focus()
            Me.txtMassMould1.Text = SQL
            lookupSql = "SELECT volume FROM LookupMoulds WHERE MouldNO ='" & Replace(cboMouldNo1.Text, "'", "''") & "'"
            SQL = LookupValue(lookupSql, 0)
            Me.txtMouldVol1.Text = SQL
        End If
    End Sub

    ''' <summary>
    ''' Same as mould 1 for the second mould's boxes.
    ''' </summary>
    Private Sub cboMouldNo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMouldNo2.SelectedIndexChanged
        If fLoading Then Exit Sub
        Dim lookupSql As String = "SELECT Mass FROM LookupMoulds WHERE MouldNO ='" & Replace(cboMouldNo2.Text, "'", "''") & "'"
        SQL = LookupValue(lookupSql, 0)
        If Me.cboMouldNo2.SelectedIndex > -1 Then
            Me.txtMould2.Text = Me.cboMouldNo2.Text
            Me.txtMassMouldWet2.Focus()
            Me.txtPMould2.Text = Me.txtMould2.Text
            Me.txtMassMould2.Text = SQL
            lookupSql = "SELECT volume FROM LookupMoulds WHERE MouldNO ='" & Replace(cboMouldNo2.Text, "'", "''") & "'"
            SQL = LookupValue(lookupSql, 0)
            Me.txtMouldVol2.Text = SQL
        End If
    End Sub

    ''' <summary>
    ''' Same as mould 1 for the third mould's boxes.
    ''' </summary>
    Private Sub cboMouldNo3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMouldNo3.SelectedIndexChanged
        If fLoading Then Exit Sub
        Dim lookupSql As String = "SELECT Mass FROM LookupMoulds WHERE MouldNO ='" & Replace(cboMouldNo3.Text, "'", "''") & "'"
        SQL = LookupValue(lookupSql, 0)
        If Me.cboMouldNo3.SelectedIndex > -1 Then
            Me.txtMould3.Text = Me.cboMouldNo3.Text
            Me.txtPMould3.Text = Me.txtMould3.Text
            Me.txtMassMouldWet3.Focus()
            Me.txtMassMould3.Text = SQL
            lookupSql = "SELECT volume FROM LookupMoulds WHERE MouldNO ='" & Replace(cboMouldNo3.Text, "'", "''") & "'"
            SQL = LookupValue(lookupSql, 0)
            Me.txtMouldVol3.Text = SQL
        End If
    End Sub

    ''' <summary>
    ''' Copies the tin number and its mass rounded to 3 decimals, so a mass of 12.34567 shows as
    ''' 12.346. The local Single tmp hides the shared tmp used elsewhere.
    ''' </summary>
    Private Sub cboTin1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTin1.SelectedIndexChanged
        If fLoading Then Exit Sub
        If Me.cboTin1.SelectedIndex > -1 Then
            Dim tmp As Single
            Dim lookupSql As String = "SELECT Mass FROM LookupTins WHERE TinNo ='" & Replace(cboTin1.Text, "'", "''") & "'"
            tmp = LookupValue(lookupSql, 0)
            ' Math.Round returns a number that is converted to text for the box.
            Me.txtMassTin1.Text = Math.Round(tmp, 3)
            Me.txtTinNo1.Text = Me.cboTin1.Text
            Me.txtMassTinWet1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same as tin 1 for the second moisture tin.
    ''' </summary>
    Private Sub cboTin2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTin2.SelectedIndexChanged
        If fLoading Then Exit Sub
        If Me.cboTin2.SelectedIndex > -1 Then
            Dim tmp As Single
            Dim lookupSql As String = "SELECT Mass FROM LookupTins WHERE TinNo ='" & Replace(cboTin2.Text, "'", "''") & "'"
            tmp = LookupValue(lookupSql, 0)
            Me.txtMassTin2.Text = Math.Round(tmp, 3)
            Me.txtTinNo2.Text = Me.cboTin2.Text
            Me.txtMassTinWet2.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Moisture content is water mass over dry soil mass, as a percent. With wet 150, dry 130 and
    ''' tin 30: 100*(150-130)/(130-30) = 20. Unless wet and dry are both positive, the box is
    ''' cleared and MC1 is 0, which AverageMC treats as missing.
    ''' </summary>
    Private Sub MassTinDry1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassTinDry1.Leave, txtMassTinWet1.Leave, txtTinNo1.Leave
        Dim wet, dry As Single
        wet = Val(Me.txtMassTinWet1.Text)
        dry = Val(Me.txtMassTinDry1.Text)
        If (wet > 0 And dry > 0) Then
            MC1 = 100 * (wet - dry) / (dry - Val(Me.txtMassTin1.Text))
            Me.txtMC1.Text = Math.Round(MC1, 2)
        Else
            Me.txtMC1.Text = ""
            MC1 = 0
        End If
        ' Recomputed on each leave, so the average follows whichever tin changed last.
        AverageMC()
    End Sub

    ''' <summary>
    ''' Same calculation for tin 2, feeding MC2 into the same average.
    ''' </summary>
    Private Sub MassTinDry2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassTinDry2.Leave, txtMassTinWet2.Leave, txtTinNo2.Leave
        Dim wet, dry As Single
        wet = Val(Me.txtMassTinWet2.Text)
        dry = Val(Me.txtMassTinDry2.Text)
        If (wet > 0 And dry > 0) Then
            MC2 = 100 * (wet - dry) / (dry - Val(Me.txtMassTin2.Text))
            Me.txtMC2.Text = Math.Round(MC2, 2)
        Else
            Me.txtMC2.Text = ""
            MC2 = 0
        End If
        AverageMC()
    End Sub

    ''' <summary>
    ''' Averages only the moisture contents that are above zero, rounded to 1 decimal. With MC1 20
    ''' and MC2 21.4 it gives 20.7; with only MC2 21.4 it gives 21.4; with neither, the box is
    ''' cleared.
    ''' </summary>
    Private Sub AverageMC()
        If MC1 > 0 Then
            If MC2 > 0 Then
                Me.txtAMC.Text = Math.Round((MC1 + MC2) / 2, 1)
            Else
                Me.txtAMC.Text = Math.Round(MC1, 1)
            End If
        ElseIf MC2 > 0 Then
            Me.txtAMC.Text = Math.Round(MC2, 1)
        Else
            Me.txtAMC.Text = ""
        End If
    End Sub

End Class
