' Records Dynamic Cone Penetrometer tests: one DCPTests header row per sample and a grid of
' DCPReadings rows, each with its derived depths, mm per blow, CBR and UCS. A sample is chosen in
' cboSampleGoTo, either from the list or by typing a number and pressing Enter. Setting
' txtSampleIX asks for a start depth and shows the grid. Each edited reading is then checked
' against the row above and its derived cells are filled in. SaveAllOK writes the header through
' the table adapter and writes each reading with its own SQL statement. The fLoading and fMoving
' flags stop programmatic changes from counting as user edits. BindNavSaveItem.Enabled serves as
' the unsaved-changes flag that closing and saving consult.
Option Explicit On

Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports ADODB
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Public Class frmTestDCP
    ''' <summary>
    ''' True while code is changing bound data. Handlers that would otherwise mark the form dirty,
    ''' or add a test, check it and exit early.
    ''' </summary>
    Dim fLoading As Boolean = True
    ''' <summary>
    ''' Set by the navigator buttons so that text changes caused by moving between records do not
    ''' enable Save.
    ''' </summary>
    Dim fMoving As Boolean = False
    Dim indexRow As Integer
    Dim indexColumn As Integer
    ''' <summary>
    ''' Instance number shown in the caption and used to key saved window state and the InUse
    ''' setting.
    ''' </summary>
    Dim myFormNo As Integer = 0

    Dim Readings As Integer = 0
    Dim PreviousReading As Integer = 0
    Dim totalBlows As Integer = 0	       	        'total number of blows
    Dim NoBlows As Integer = 0	       	        'number of blows
    Dim incrDepth As Integer = 0
    Dim PreviousTotalBlow As Integer = 0
    ''' <summary>
    ''' Start depth in mm for the current test. Readings are absolute, so depth below the start is
    ''' Reading minus this value.
    ''' </summary>
    Dim startDepth As Integer = 0           'to calc dgv total depth in mm      


    ''' <summary>
    ''' Text rather than a number because very stiff results are stored as "&gt;170".
    ''' </summary>
    Dim CBR As String = 0
    Dim UCSkPa As Decimal = 0
    Dim Depth As Decimal = 0
    Dim mmPerBlow As Decimal = 0
    Dim lastRowIndex As Integer = 0

    Private Sub form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        On Error GoTo Err_Handler
        ErrMsg = "Loading data"
        Me.SamplesTableAdapter.Connection.ConnectionString = ConStr
        LabbieDataSet2.Samples.Clear()


        ' Picks samples of job type 2 made in the last two months that have no DCPTests row yet.
        ' The left join with a null DCPTests.SampleIX keeps only the untested samples.
        SQL = "SELECT Samples.SampleIX"
        SQL &= " FROM Jobs INNER JOIN (Samples LEFT JOIN DCPTests ON Samples.SampleIX = DCPTests.SampleIX)"
        SQL &= " ON Jobs.JobID = Samples.JobID WHERE DCPTests.SampleIX Is Null AND"
        ' The date is written as a #...# literal in yyyy-mm-dd form inside the SQL text.
        SQL &= " Samples.DateMade > #" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "# AND Jobs.JobType=2"
        SQL &= " ORDER BY Samples.SampleIX"
        Dim ad2 As OleDbDataAdapter = New OleDbDataAdapter(SQL, ConStr)
        ad2.Fill(LabbieDataSet2.Samples)

        Me.DCPTestsTableAdapter.Connection.ConnectionString = ConStr
        LabbieDataSet2.DCPTests.Clear()

        Me.DCPReadingsTableAdapter.Connection.ConnectionString = ConStr
        LabbieDataSet2.DCPReadings.Clear()

        'Specify Default Values
        ErrMsg = "Setting Default Values"
        ' New test rows created by AddNew take today's date without the user entering it.
        LabbieDataSet2.DCPTests.TestDateColumn.DefaultValue = Today()
        ' Offers only testers who recorded a DCP test in the last 91 days.
        SQL = "SELECT DISTINCT Tester FROM DCPTests"
        SQL &= " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL &= " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)

        'Specify Default Values
        LabbieDataSet2.DCPTests.DCPTypeColumn.DefaultValue = "One Metre"
        ' The blows-per-reading default of 5 is what DefaultValuesNeeded and CellEndEdit later
        ' read back through txtNoBlows.
        LabbieDataSet2.DCPTests.NoBlowsColumn.DefaultValue = 5

        ErrMsg = "Adding Default Record"
        ' A blank test row is started at once. fLoading stays True so bound-control events do not
        ' mark it modified, and Exit_Handler clears it.
        ' Mono's BindingSource drops the relation the designer sets before its DataSource.
        RelDCPTestReadingsBindingSource.DataMember = "Rel_DCPTest_Readings"
        FollowParent(RelDCPTestReadingsBindingSource)
        DCPTestsBindingSource.AddNew()
        ' Mono's grid bound its columns before the readings list knew its fields: bind it again.
        dgvReadings.DataSource = Nothing
        dgvReadings.DataSource = DCPReadingsBindingSource1
        PositionFollowsList(DCPReadingsBindingSource1)
        fLoading = True

        ' No sample is preselected. Because fLoading is still True,
        ' cboSampleGoTo_SelectedIndexChanged exits without adding a test.
        cboSampleGoTo.SelectedIndex = -1

        'default to last used
        cboTester.Text = GetSetting("Labbie", Me.Name, "Tester", gUser)

        ' The grid stays hidden until a sample number is set, which txtSampleIX_TextChanged does.
        dgvReadings.Visible = False
        ' Must run before the lines below, because they look columns up by the names
        ' SetGridColNames assigns.
        SetGridColNames()
        'Or endEdit triggers DataError
        dgvReadings.Columns("Reading").ReadOnly = False
        ' Only Reading is typed by the user; every other column is filled in by
        ' DefaultValuesNeeded or CellEndEdit.
        dgvReadings.Columns("TotalBlows").ReadOnly = True
        dgvReadings.Columns("IncrDepth").ReadOnly = True
        dgvReadings.Columns("mmDepth").ReadOnly = True
        dgvReadings.Columns("mmPerBlow").ReadOnly = True
        dgvReadings.Columns("CBR").ReadOnly = True
        dgvReadings.Columns("UCS").ReadOnly = True

        ' Starts clean, so closing straight away does not ask to save the blank default row.
        BindNavSaveItem.Enabled = False

Exit_Handler:
        On Error Resume Next
        ' Reached on success as well as on Abort, so both flags are always cleared when loading
        ' ends.
        fLoading = False
        fMoving = False
        ErrMsg = ""
        Exit Sub
Err_Handler:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString
        If ErrMsg > "" Then Msg &= vbLf & ErrMsg
        ' Retry re-runs the failing statement and Ignore carries on with the statement after it.
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + vbQuestion, Hed)
            Case MsgBoxResult.Abort : Resume Exit_Handler
            Case MsgBoxResult.Retry : Resume
            Case MsgBoxResult.Ignore : Resume Next
        End Select
    End Sub

    Private Sub form_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' Parse keeps the caption up to the colon, so repeated activations replace the instance
        ' number and sample rather than appending them.
        Me.Text = Parse(Me.Text, ":") & ": " & CStr(myFormNo) & " - " & txtSampleIX.Text
        MDImain.tsbSearch.Enabled = True
        ' The shared search toolbar reads these globals to know which form and data type it is
        ' searching for.
        gSearch = "Search " & Me.Text
        gSearchType = "Tests"
        fLoading = False
    End Sub

    Private Sub form_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error GoTo Err_Handler

        ' SaveAsk is called without a Cancel choice. It returns True only when the user answers
        ' Yes and the save fails, and only then is the close cancelled.
        If BindNavSaveItem.Enabled Then
            e.Cancel = SaveAsk("Closing the Form", False)
        End If

        ' The form is disposed only when the close actually goes ahead.
        If Not e.Cancel Then Dispose()

Exit_Handler:
        Exit Sub

Err_Handler:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error in Sub ClosingForm on " & Me.Name)
        Resume Exit_Handler
        Resume
    End Sub

    Private Sub form_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo Err_Handler
        fLoading = True
        gReportType = ""
        ' An empty tester is not saved, so the previous stored value survives.
        If cboTester.Text > "" Then SaveSetting("Labbie", Me.Name, "Tester", cboTester.Text)
        'If it's loaded more than once, remove extra nos when closed
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")

        MDImain.tsbSearch.Enabled = False
Exit_Handler:
        ErrMsg = ""
        Exit Sub

Err_Handler:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Hed)
        Resume Exit_Handler
        Resume
    End Sub

    ''' <summary>
    ''' Renames every grid column to its bound field name so cells can be addressed as
    ''' Cells("TotalBlows") and similar throughout the form.
    ''' </summary>
    Private Sub SetGridColNames()
        ErrMsg = "Sub SetGridColNames"
        'Enter or Modify field names in column header using DataPropertyName
        For Icol = 0 To dgvReadings.Columns.Count - 1
            tmp = dgvReadings.Columns(Icol).DataPropertyName
            dgvReadings.Columns(Icol).Name = tmp
        Next
        dgvReadings.RowTemplate.Height = 18
        tmp = ""
    End Sub

    Private Sub dgvReadings_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvReadings.DefaultValuesNeeded
        On Error GoTo Err_Handler

        ErrMsg = "Finding next Total Blows"
        ' The last grid row is the new-row placeholder being filled, so RowCount - 2 is the last
        ' real reading. Column 2 of that row is read as its total blows.
        If dgvReadings.RowCount > 1 Then
            indexRow = dgvReadings.RowCount - 2
            PreviousTotalBlow = CInt(dgvReadings.Item(2, indexRow).Value)
        Else
            ' With only the placeholder present, counting starts from zero, so the first row gets
            ' exactly NoBlows.
            PreviousTotalBlow = 0
        End If

        With e.Row
            ' A SampleIX is what later handlers test to decide that a row belongs to the current
            ' test.
            .Cells("SampleIX").Value = txtSampleIX.Text
            ' Blow counts step by the blows per reading in NoBlows; with 5, after 15 the next row gets 20.
            .Cells("TotalBlows").Value = PreviousTotalBlow + CInt(Val(txtNoBlows.Text))
        End With
        totalBlows = PreviousTotalBlow

Exit_Handler:
        ErrMsg = ""
        Exit Sub

Err_Handler:
        Hed = "Error - Sub dgvReadings_DefaultValuesNeeded in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Hed)
        Resume Exit_Handler
        Resume
    End Sub

    Private Sub dgvReadings_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvReadings.CellEndEdit
        'Capture Table Data value for PrevDepth
        On Error GoTo Err_Handler
        ErrMsg = "On New Row"

        ' Rows with no SampleIX are skipped: no check or calculation runs for them.
        If Not IsDBNull(dgvReadings.CurrentRow.Cells("SampleIX").Value) Then
            startDepth = CInt(Val(txtStartDepth.Text))
            ' Readings are absolute gauge values in mm and must not fall below the previous row's
            ' value.
            Readings = CInt(dgvReadings.CurrentRow.Cells("Reading").Value)

            ErrMsg = "On Editing Existing Row"
            'get index row no in table: index of -1 row
            indexRow = dgvReadings.CurrentCell.RowIndex - 1

            ' The first row has no row above, so it is compared with the start depth instead.
            If indexRow = -1 Then
                'if in 0 row
                PreviousReading = startDepth
            Else
                indexColumn = dgvReadings.CurrentCell.ColumnIndex
                ' The previous value comes from the same column as the edited cell. Since only
                ' Reading is editable, that is the previous reading.
                PreviousReading = CInt(dgvReadings.Item(indexColumn, indexRow).Value)
            End If

            If Readings < PreviousReading Then
                Msg = "The Reading you have entered is less than the Previous Reading (" & PreviousReading & ")."
                Msg &= vbLf & "Please enter correct Reading."
                MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Enter Correct Reading!")
                ' The edit is rolled back. Exit Sub skips Exit_Handler, so a rejected value does
                ' not enable Save.
                dgvReadings.CancelEdit()
                Exit Sub
            End If

            'Calculate total and increasing values      
            incrDepth = Readings - PreviousReading
            Depth = Readings - startDepth
            NoBlows = CInt(Val(txtNoBlows.Text))
            mmPerBlow = CDec(Math.Round(incrDepth / NoBlows, 1))
            ' Below 2 mm per blow the CBR is reported as the text ">170". Otherwise it is 410 ×
            ' mmPerBlow^-1.27 to one decimal, so 10.0 gives 410 × 0.0537, about 22.
            CBR = CStr(IIf(mmPerBlow < 2, ">170", Convert.ToString(Math.Round(410 * (mmPerBlow ^ -1.27), 1))))

            ' UCS is 10^(3.04758 - 1.06166·log10(mmPerBlow)) rounded to whole kPa and capped at
            ' 1000. For 10.0 mm per blow it is 10^1.986, about 97. A reading equal to the previous
            ' one gives 0 mm per blow, so log10 is minus infinity and the cap gives 1000.
            UCSkPa = CDec(IIf(10 ^ (3.04758 - (1.06166 * Math.Log10(mmPerBlow))) > 1000, 1000, Math.Round(10 ^ (3.04758 - (1.06166 * Math.Log10(mmPerBlow))))))
            'Put values into read only cells
            dgvReadings.CurrentRow.Cells("Reading").Value = Readings
            dgvReadings.CurrentRow.Cells("IncrDepth").Value = incrDepth
            dgvReadings.CurrentRow.Cells("mmDepth").Value = Depth
            dgvReadings.CurrentRow.Cells("mmPerBlow").Value = mmPerBlow
            dgvReadings.CurrentRow.Cells("CBR").Value = CBR
            dgvReadings.CurrentRow.Cells("UCS").Value = UCSkPa
        End If

Exit_Handler:
        On Error Resume Next
        ErrMsg = ""
        ' Any edit that completes, including rows that skipped the calculation, marks the form as
        ' unsaved.
        BindNavSaveItem.Enabled = True
        Exit Sub

Err_Handler:
        ' With no current row the error is dropped silently instead of shown.
        If dgvReadings.CurrentRow Is Nothing Then Resume Exit_Handler
        Hed = "Error in Sub dgvReadings_CellEndEdit in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString
        If ErrMsg > "" Then Msg &= vbLf & ErrMsg
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + vbQuestion, Hed)
            Case MsgBoxResult.Abort : Resume Exit_Handler
            Case MsgBoxResult.Retry : Resume
            Case MsgBoxResult.Ignore : Resume Next
        End Select
    End Sub

    Private Sub dgvReadings_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvReadings.DataError
        'Trap errors before they occur on saving (foreign key constraint - should never happen)
        On Error GoTo Err_Handler
        Hed = "Data Grid Error in Readings Data in " & Me.Name
        Msg = e.Exception.ToString
        ' Only the first line of the exception text is kept for matching and display.
        Msg = Parse(Msg, vbCrLf)
        ' When a reading is rejected because its parent test row is missing, the header is saved
        ' through SaveMainTable. If that works, the grid error is dropped without a message.
        If InStr(Msg, "ForeignKeyConstraint Rel_DCPTest_Readings requires") Then
            If CBool(SaveMainTable("dgvReadings_DataError")) Then
                Exit Sub
            End If
        End If

        If ErrMsg > "" Then Msg &= vbLf & vbLf & ErrMsg
        ' Choosing Cancel keeps the grid in the failed edit instead of abandoning it.
        If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.OkCancel, Hed) = MsgBoxResult.Cancel Then e.Cancel = True

Exit_Handler:
        ErrMsg = ""
        Exit Sub

Err_Handler:
        Hed = "Failed to Save - Sub dgvReadings_DataError in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Hed)
        Resume Exit_Handler
        Resume

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        fLoading = True
        ' A header row with no sample number is discarded so it is not left pending as the form
        ' closes.
        If txtSampleIX.Text = "" Then
            DCPTestsBindingSource.CancelEdit()
        End If
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' The form closes only after a successful save. SaveAllOK has already disabled Save, so
        ' form_Closing does not ask again.
        If SaveAllOK() Then
            fLoading = True
            Me.Close()
        End If
    End Sub

    Sub LoadData()
        On Error GoTo Err_Handler
        fLoading = True
        ' Child readings are cleared before their parent tests so the relation between the two
        ' tables is never broken during the clear.
        LabbieDataSet2.DCPReadings.Clear()
        LabbieDataSet2.DCPTests.Clear()

        LoadDataExt()
        Exit Sub
Err_Handler:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error in Sub LoadData in " & Me.Name)
        Exit Sub
    End Sub

    Sub LoadDataExt()
        On Error GoTo Err_Handler
        fLoading = True
        ' Preset here so that the error message below can append this support request.
        Msg = "Please copy (use Ctrl+Insert) and forward error message along with the Log file to the developers at support@devteam.example"
        SQL = "SELECT * FROM DCPTests"
        ' The same gWhere filter is applied to both DCPTests and DCPReadings. It must therefore
        ' name columns that both tables have, such as SampleIX='...' as built in
        ' cboSampleGoTo_KeyDown.
        If gWhere > "" Then SQL &= " WHERE " & gWhere

        Dim ad4 As OleDbDataAdapter = New OleDbDataAdapter(SQL, ConStr)
        ad4.Fill(LabbieDataSet2.DCPTests)
        ad4 = Nothing
        SQL = "SELECT * FROM DCPReadings"
        If gWhere > "" Then SQL &= " WHERE " & gWhere

        Dim ad As OleDbDataAdapter = New OleDbDataAdapter(SQL, ConStr)
        ad.Fill(LabbieDataSet2.DCPReadings)
        ad = Nothing

        ' An empty result opens the search dialog. Confirming it reloads through LoadData, which
        ' clears both tables and calls this method again with the new gWhere.
        If LabbieDataSet2.DCPTests.Rows.Count = 0 Then
            Msg = "No Samples with DCP Data were found for the condition"
            Msg &= vbLf & gWhere
            Msg &= vbLf
            Msg &= vbLf & "Please select different data!"
            MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "No DCP data found in Search!")
            frmSearch.ShowDialog()
            If frmSearch.DialogResult = Windows.Forms.DialogResult.OK Then
                LoadData()
            End If
        End If

        fLoading = False

Exit_Handler:
        Exit Sub

Err_Handler:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        GetDataSetErrors(LabbieDataSet2)
        MsgBox(ErrMsg & vbLf & vbLf & "Error caused by data corruption. " & Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error in Sub LoadDataExt in " & Me.Name)
        Resume Exit_Handler
        Resume
    End Sub

    ''' <summary>
    ''' Returns True when the calling action should be stopped. Yes returns the inverse of
    ''' SaveAllOK, so a failed save stops it. Cancel returns True and No leaves the default of
    ''' False.
    ''' </summary>
    Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean
        On Error GoTo Err_Handler
        ' Nothing is asked when Save is disabled, and the result stays False.
        If BindNavSaveItem.Enabled Then
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg &= vbLf & "If you do not save, your changes will be lost!"
            If CanCancel Then
                Msg &= vbLf & "(Cancel to stop " & [Event] & ")"
                Select Case MsgBox(Msg, MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "Save Data Now?")
                    Case MsgBoxResult.Yes : SaveAsk = Not SaveAllOK()
                    Case MsgBoxResult.Cancel : SaveAsk = True
                End Select
            Else
                Select Case MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Save Data Now?")
                    Case MsgBoxResult.Yes : SaveAsk = Not SaveAllOK()
                End Select
            End If
        End If
Exit_Handler:
        Exit Function

Err_Handler:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error in Function SaveAsk in " & Me.Name)
        Resume Exit_Handler
    End Function

    ''' <summary>
    ''' Saves only the DCPTests header and returns True on success. It returns False when there is
    ''' no sample number or the update fails. Readings are not written here.
    ''' </summary>
    Function SaveMainTable(ByVal Mes As String)
        On Error GoTo Err_Handler
        SaveMainTable = False
        If txtSampleIX.Text > "" Then
            ' Validate pushes the focused control's pending value into the binding before the row
            ' is committed.
            Validate()
            ErrMsg = "DCPTestsBindingSource.EndEdit"
            WriteBoundValues(DCPTestsBindingSource)
            Me.DCPTestsBindingSource.EndEdit()
            ErrMsg = "DCPTestsTableAdapter.Update"
            Me.DCPTestsTableAdapter.Update(Me.LabbieDataSet2.DCPTests)
            SetStatus(Trim(Mes & " Saved DCPTests for Sample " & txtSampleIX.Text))
            Me.BindNavSaveItem.Enabled = False
            SaveMainTable = True
        End If

Exit_Handler:
        ErrMsg = ""
        Exit Function
Err_Handler:
        Hed = "Failed to Save - Function SaveMainTable in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Hed)
        Resume Exit_Handler
        Resume

    End Function
    Function SaveAllOK() As Boolean
        On Error GoTo Err_Handler
        Dim countNew As Integer = 0
        Dim countMod As Integer = 0
        fLoading = True
        ErrMsg = "Starting Function SaveAllOK"
        SQL = ""
        ' A blank header with no sample is dropped before anything is committed.
        If Me.txtSampleIX.Text = "" Then
            Me.DCPTestsBindingSource.CancelEdit()
        End If

        Validate()
        ErrMsg = "DCPTestsBindingSource.EndEdit"
        WriteBoundValues(DCPTestsBindingSource)
        ' The header is committed and written before any reading, so each reading's test row
        ' already exists in the database.
        DCPTestsBindingSource.EndEdit()
        ErrMsg = "DCPReadingsBindingSource.EndEdit"
        DCPReadingsBindingSource1.EndEdit()

        ErrMsg = "DCPTestsTableAdapter.Update"
        Me.DCPTestsTableAdapter.Update(Me.LabbieDataSet2.DCPTests)

        Msg = "Saving:"
        ' This only shows a reminder when there is no sample number; the save continues
        ' regardless.
        CheckSamplesIX()
        tmp = ""
        ' Every row in the table is visited. Deleted rows are removed in the database, and each
        ' remaining row is looked up by SampleIX and TotalBlows. A row that is not found is
        ' inserted and a found row is updated, so unchanged loaded rows are also rewritten and
        ' counted as modified.
        For Each row As LabbieDataSet2.DCPReadingsRow In Me.LabbieDataSet2.DCPReadings
            If row.RowState = DataRowState.Deleted Then
                ' A deleted row's values can only be read from its Original version. SampleIX and
                ' TotalBlows together identify the reading in the database.
                SQL = "DELETE FROM DCPReadings WHERE SampleIX='" & SQLQuotes(CStr(row("SampleIX", DataRowVersion.Original))) & "' AND TotalBlows = " & CStr(row("TotalBlows", DataRowVersion.Original))
                Ad.Execute(SQL)
                Continue For
            End If
            ErrMsg = "Saving " & row.SampleIX
            ' InStr keeps each sample number in tmp only once.
            If InStr(tmp, row.SampleIX) = 0 Then tmp &= vbLf & row.SampleIX
            SQL = "SELECT * FROM DCPReadings WHERE SampleIX='" & SQLQuotes(row.SampleIX) & "' AND TotalBlows = " & row.TotalBlows

            ' An empty lookup result means no reading with this sample and blow count exists yet.
            If LookupString(SQL) = "" Then
                tmp &= "New"
                SQL = "INSERT INTO DCPReadings (SampleIX, TotalBlows, Reading, mmDepth, IncrDepth, mmPerBlow, CBR, UCS)"
                SQL &= " VALUES ("
                SQL &= "'" & SQLQuotes(row.SampleIX) & "',"
                ' try instead of sending null values
                On Error Resume Next
                If IsDBNull(row.TotalBlows) Then
                    SQL &= "Null,"
                Else
                    SQL &= CStr(row.TotalBlows) & ","
                End If
                If IsDBNull(row.Reading) Then
                    SQL &= "Null,"
                Else
                    SQL &= CStr(row.Reading) & ","
                End If
                If IsDBNull(row.mmDepth) Then
                    SQL &= "Null,"
                Else
                    SQL &= CStr(row.mmDepth) & ","
                End If
                If IsDBNull(row.IncrDepth) Then
                    SQL &= "Null,"
                Else
                    SQL &= CStr(row.IncrDepth) & ","
                End If
                If IsDBNull(row.mmPerBlow) Then
                    SQL &= "Null,"
                Else
                    SQL &= CStr(row.mmPerBlow) & ","
                End If
                If IsDBNull(row.CBR) Then
                    SQL &= "Null,"
                Else
                    ' CBR is quoted because it is stored as text and can hold ">170".
                    SQL &= "'" & row.CBR & "',"
                End If
                If IsDBNull(row.UCS) Then
                    SQL &= "Null)"
                Else
                    SQL &= CStr(row.UCS) & ")"
                End If

                'if error then dgvReadings not cleared from previous edits
                On Error GoTo Err_Handler
                Ad.Execute(SQL)
                countNew += 1
            Else

                'if error then dgvReadings not cleared from previous edits
                tmp &= "Update"
                SQL = "UPDATE DCPReadings SET "
                SQL &= "Reading =" & row.Reading & ","
                On Error Resume Next
                If IsDBNull(row.mmDepth) Then
                    SQL &= "mmDepth=Null,"
                Else
                    SQL &= "mmDepth=" & CStr(row.mmDepth) & ","
                End If
                If IsDBNull(row.IncrDepth) Then
                    SQL &= "IncrDepth=Null,"
                Else
                    SQL &= "IncrDepth=" & CStr(row.IncrDepth) & ","
                End If
                If IsDBNull(row.mmPerBlow) Then
                    SQL &= "mmPerBlow=Null,"
                Else
                    SQL &= "mmPerBlow=" & CStr(row.mmPerBlow) & ","
                End If
                If IsDBNull(row.CBR) Then
                    SQL &= "CBR=Null,"
                Else
                    SQL &= "CBR='" & row.CBR & "',"
                End If
                If IsDBNull(row.UCS) Then
                    SQL &= "UCS=Null"
                Else
                    SQL &= "UCS=" & CStr(row.UCS) & ""
                End If
                On Error GoTo Err_Handler
                SQL &= " WHERE SampleIX='" & SQLQuotes(row.SampleIX) & "' AND TotalBlows = " & row.TotalBlows
                Ad.Execute(SQL)
                countMod += 1
            End If
        Next
        ' Deleted rows are removed from the table and all others are marked unchanged, so a later
        ' save does not send the same DELETE again.
        Me.LabbieDataSet2.DCPReadings.AcceptChanges()

        ' A nonzero count counts as True, so each line appears only when something of that kind
        ' was written.
        If countNew Then
            Msg &= vbLf & "Saved " & Plural(countNew, "New Grid Row", "")
        End If
        If countMod Then
            Msg &= vbLf & "Saved " & Plural(countMod, "Modified Row", "")
        End If

        ' Msg is unchanged only when no reading was inserted or updated.
        If Msg = "Saving:" Then Msg = "No Detail records to Save!"

        MsgBox(Msg, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Update Successful!")
        LogSetStatus(2, "DCP Update Successful: " & Msg, 0)
        SaveAllOK = True

        BindNavSaveItem.Enabled = False
Exit_Handler:
        ErrMsg = ""
        ' fLoading is cleared on both the success and failure paths.
        fLoading = False
        Exit Function

Err_Handler:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        ' The failing statement is shown when one exists. SQL is cleared at the start, so a header
        ' failure does not show an older statement.
        If SQL > "" Then
            Msg &= vbLf & SQL
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Hed)
        SaveAllOK = False
        Resume Exit_Handler
        Resume

    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        If SaveAllOK() Then BindNavSaveItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click, BindingNavigatorMoveLastItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMovePreviousItem.Click
        fMoving = True
        ' A blank header row is discarded before the navigator moves off it.
        If txtSampleIX.Text = "" Then Me.DCPTestsBindingSource.CancelEdit()
    End Sub

    Private Sub BindAddnew(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavAdd.Click
        fMoving = True
        If txtSampleIX.Text = "" Then Me.DCPTestsBindingSource.CancelEdit()
        ' The grid is hidden until the new test is given a sample number.
        dgvReadings.Visible = False
    End Sub

    Private Sub DCPTestsBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles DCPTestsBindingSource.DataError
        Msg = e.Exception.ToString()
        Msg &= vbLf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "DCPTestsBindingSource_DataError")

    End Sub

    ''' <summary>
    ''' Only txtDCPType is wired here. Its changes made by the user, not by loading or moving, mark
    ''' the form unsaved.
    ''' </summary>
    Private Sub Any_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDCPType.TextChanged
        If fLoading Or fMoving Then
            Exit Sub
        End If
        BindNavSaveItem.Enabled = True
    End Sub

    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown
        'go to SampleNo/add in cboSampleGoTo
        On Error GoTo Err_Handler
        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If
        ' The sample is first looked for among the tests already loaded in the binding source.
        Dim found As Integer = Me.DCPTestsBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        If found = -1 Then
            Dim saveSampleNo As String = cboSampleGoTo.Text
            ' Pressing Enter again on the sample that is already shown does nothing.
            If saveSampleNo = txtSampleIX.Text Then Exit Sub


            ' Numbers not in the Samples table are refused before any DCP lookup is made.
            SQL = "SELECT SampleIX FROM Samples WHERE SampleIX='" & SQLQuotes(saveSampleNo) & "'"
            tmp = LookupString(SQL)
            If tmp = "" Then
                Msg = "Sample " & saveSampleNo & " is not Registered." _
                    & "  Please check your typing."
                MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, _
                    "Can't Go To Sample: It does not exist.")
            Else
                SQL = "SELECT SampleIX from DCPTests WHERE SampleIX='" & SQLQuotes(saveSampleNo) & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then
                    Msg = "No DCP Tests have been saved for Sample " _
                        & saveSampleNo & " as yet."
                    Msg &= " Would You like to enter the Data now?"
                    If MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                        "Enter Test Results?") = MsgBoxResult.Yes Then

                        ' If the current header already holds a sample, a fresh row is added. A
                        ' blank current row is reused instead.
                        If Me.txtSampleIX.Text > "" Then AddNewRow(DCPTestsBindingSource)
                        ' Setting the sample number fires txtSampleIX_TextChanged, which asks for
                        ' the start depth and shows the grid.
                        txtSampleIX.Text = saveSampleNo
                        StatusBarSet("Added New DCP for Sample " & saveSampleNo)
                    End If
                Else
                    If Me.txtSampleIX.Text = "" Then
                        Me.DCPReadingsBindingSource1.CancelEdit()
                    End If

                    If Me.txtSampleIX.Text = "" Then
                        Me.DCPTestsBindingSource.CancelEdit()
                    End If

                    ' gWhere is shared, so any later LoadData or LoadDataExt reuses this
                    ' single-sample filter.
                    gWhere = "SampleIX='" & SQLQuotes(saveSampleNo) & "'"
                    LoadDataExt()
                    StatusBarSet("Loaded Existing DCP for Sample " & saveSampleNo & " from Database.")
                    ' The test is looked up again because the reload rebuilt the table and earlier
                    ' positions no longer hold.
                    found = Me.DCPTestsBindingSource.Find("SampleIX", saveSampleNo)
                    Me.DCPTestsBindingSource.Position = found
                End If
            End If
            Exit Sub
        Else
            If txtSampleIX.Text = "" Then
                Me.DCPTestsBindingSource.CancelEdit()
            End If
            Me.DCPTestsBindingSource.Position = found
        End If

Exit_Handler:
        Exit Sub
Err_Handler:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        Msg = ErrorToString()
        ' This specific message gets an extra hint on how to recover.
        If Msg = "Column 'SampleIX' does not allow nulls." Then
            Msg &= vbLf & "(Move to the LAST record and try again)"
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation + vbOKOnly, Hed)
        Resume Exit_Handler
        Resume
    End Sub

    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        'cboSampleGoTo.Text Enter Press Sample no registered in DCPTests
        On Error GoTo Err_Handler
        ' Selections made while loading, such as clearing the index in form_Load, are ignored.
        If fLoading Then Exit Sub
        If cboSampleGoTo.Text = "" Then Exit Sub

        Dim found As Integer = Me.DCPTestsBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        ' A sample not among the loaded tests becomes a new test straight away. The database is
        ' not checked as the Enter key path does.
        If found = -1 Then

            ' The tester text is kept and restored after the new row is added, so the user does
            ' not have to enter it again.
            Dim SaveTester As String = cboTester.Text
            If txtSampleIX.Text > "" Then AddNewRow(DCPTestsBindingSource)
            txtSampleIX.Text = cboSampleGoTo.Text
            If SaveTester > "" Then cboTester.Text = SaveTester

            MsgBox("Added New Test for Sample " & txtSampleIX.Text, MsgBoxStyle.Information, "New DCP Test.")
            ' The header is saved at once so that readings entered next already have their parent
            ' test.
            SaveMainTable("cboSampleGoTo_SelectedIndexChanged")
            dgvReadings.Focus()
            Exit Sub
        Else
            If txtSampleIX.Text = "" Then
                Me.DCPReadingsBindingSource1.CancelEdit()
            End If

            If txtSampleIX.Text = "" Then
                Me.DCPTestsBindingSource.CancelEdit()
            End If

            Me.DCPTestsBindingSource.Position = found
        End If

Exit_Handler:
        Exit Sub
Err_Handler:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        If Msg = "Column 'SampleIX' does not allow nulls." Then
            Msg &= vbLf & "(Move to the LAST record and try again)"
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation + vbOKOnly, Hed)
        Resume Exit_Handler
        Resume
    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        On Error GoTo Err_Handler
        Me.Text = Parse(Me.Text, ":") & ": " & CStr(myFormNo) & " - " & txtSampleIX.Text

        Dim startDepthStr As String
        ' The start depth is asked for only once per test. A test that already has one keeps it.
        If txtSampleIX.Text > "" Then
            If txtStartDepth.Text = "" Then
                startDepthStr = InputBox("Please enter a Starting Depth in mm:", "Start Depth Required!", CStr(0))
                ' Val turns a cancelled or non-numeric answer into 0, so the start depth is never
                ' left blank.
                startDepth = CInt(Val(startDepthStr))
                txtStartDepth.Text = CStr(startDepth)

            End If
            dgvReadings.Visible = True
        End If

Exit_Handler:
        Exit Sub
Err_Handler:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error in Sub txtSampleIX_TextChanged in " & Me.Name)
        Resume Exit_Handler
        Resume
    End Sub

    Private Sub cmdGraphSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGraphSize.Click
        ' The button's caption doubles as the toggle state between stretching the graph to the
        ' panel and a fixed size.
        If cmdGraphSize.Text = "&Graph Fit" Then
            cmdGraphSize.Text = "&Graph Size"
            ToolTip1.SetToolTip(cmdGraphSize, "Size the Graph Panel for better resolution - may exceed form (Re-Plot)")
            cmdGraphSize.FlatStyle = FlatStyle.Standard
            pbxGraph.Width = SplitContainer1.Panel2.Width + 1
            pbxGraph.Height = SplitContainer1.Panel2.Height - 6
            pbxGraph.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)

        Else
            cmdGraphSize.Text = "&Graph Fit"
            ToolTip1.SetToolTip(cmdGraphSize, "Fit the Graph Panel into the Form (Re-Plot)")
            cmdGraphSize.FlatStyle = FlatStyle.Flat
            ' The fixed-size mode uses 742 × 540 anchored top-left, so the picture can extend past
            ' the form.
            pbxGraph.Width = 742
            pbxGraph.Height = 540
            pbxGraph.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        End If

    End Sub

    Private Sub cmdGraphPlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdGraphPlot.Click
        On Error GoTo Err_Handler
        Dim a As Integer = 0
        Dim b As Integer = -1

        Dim q As String = ""
        Dim yTitle As String = ""
        Dim CharTitle As String = ""

        ' The arrays are used from index 1 upward, and index 0 is ignored.
        Dim x(1) As Double
        Dim y(1) As Double
        Dim minX As Single, maxX As Single
        Dim minY As Single, maxY As Single
        Dim ix As Integer

        'at least 2 points else no line for spline
        Dim amt As Integer = CInt(dgvReadings.Rows.Count)

        'one row - empty row (added by default)
        ReDim x(amt)
        ReDim y(amt)

        CharTitle = "Dynamic Cone Penetrometer"
        q = "Total Blows"
        yTitle = "Depth (mm)"

        ' code below collects x and y values from dgv
        For row As Integer = 1 To amt
            ' Only rows with both a depth and a blow count become points. Rows missing either are
            ' counted in b and skipped.
            If Not IsDBNull(dgvReadings.Rows(row - 1).Cells("mmDepth").Value) _
            And Not IsDBNull(dgvReadings.Rows(row - 1).Cells("TotalBlows").Value) Then
                a += 1
                x(a) = CDbl(dgvReadings.Rows(row - 1).Cells("TotalBlows").Value)
                y(a) = CDbl(dgvReadings.Rows(row - 1).Cells("mmDepth").Value)          'col 3
            Else
                b += 1

            End If

        Next

        'End artificial arrays below starting from x()
        x(amt) = 0
        y(amt) = 0

        ' The arrays are trimmed to the number of points collected, which also drops the trailing
        ' zero entry.
        amt = a
        ReDim Preserve x(amt)
        ReDim Preserve y(amt)

        'Plot the graph
        'no plots in y() or x()
        Msg = "Please make sure that you have entered Readings!"
        ' A line needs at least two points, so zero or one point stops with a message.
        If amt = 0 Then
            MsgBox(Msg, MsgBoxStyle.Exclamation + vbOKOnly, "No points to Plot!")
            Exit Sub
        ElseIf amt = 1 Then
            MsgBox(Msg, MsgBoxStyle.Exclamation + vbOKOnly, "Only ONE point to Plot!")
            Exit Sub
        Else 'find mins & max in x() and y()


            'only one plot row in y() and x(): needed for spline plot floats
            Msg = "Please make sure that you entered all the Readings"
            Msg &= vbLf & " for each set of values you want to plot."
            If amt = 0 Then
                MsgBox(Msg, MsgBoxStyle.Exclamation + vbOKOnly, "No points to Plot!")
                Exit Sub
            ElseIf amt = 1 Then
                MsgBox(Msg, MsgBoxStyle.Exclamation + vbOKOnly, "Only ONE point to Plot!")
                Exit Sub
            Else

                minY = CSng(y(1))
                maxY = CSng(y(1))

                'Find Maximum and Minimum of X axis
                'bubble sorting (x(0) ignored: it is dummy)
                'Option: bubble sort x() do y() simultaneously to keep x-y pairs
                For i As Integer = 1 To amt - 1
                    ix = i
                    For j As Integer = i + 1 To amt
                        If x(j) < x(ix) Then
                            ix = j
                        End If
                    Next

                    If ix > i Then
                        Swap(x(i), x(ix))
                        Swap(y(i), y(ix))
                    End If
                Next

                'first IN array: which set of x values has lowest order
                'last IN array: which set of x values has highest order
                minX = CSng(x(1))
                maxX = CSng(x(amt))

                minY = CSng(y(1))           'make y the Depth
                maxY = CSng(y(1))

                For i As Integer = 2 To amt
                    If minY > y(i) Then minY = CSng(y(i))
                    If maxY < y(i) Then maxY = CSng(y(i))
                Next

                ' The depth range is passed greatest first with 0 as the other end. For example,
                ' depths 50, 120 and 200 pass minY 200 and maxY 0.
                minY = maxY
                maxY = 0 'start value not (Undefined)

                DrawChartSplines(pbxGraph, minX, maxX, minY, maxY, amt, x, y, 0, 0, q, yTitle, CharTitle, "MDD/OMC")


            End If
            BindNavSaveItem.Enabled = True
        End If

Exit_Handler:
        ErrMsg = ""


        Exit Sub

Err_Handler:
        Hed = "Error in Sub cmdGraphPlot_Click in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Hed)
        Resume Exit_Handler
        Resume
    End Sub

    ''' <summary>
    ''' Only warns when no sample number is set. It does not stop the caller.
    ''' </summary>
    Sub CheckSamplesIX()
        Dim Msg2 As String = ", register your samples in the samples register form or"
        Msg2 &= " select existing sample from the Go to Sample drop down list."

        If Me.txtSampleIX.Text = "" Then
            MsgBox("You need Sample number to perform DCP Test" & Msg2, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "How to: SampleIX")
        End If
    End Sub


End Class
