' Records sieve grading tests for samples: masses retained on ten sieves and a pan are turned into
' percentages passing and saved to the Sieve table. On load the form pulls recent unsieved samples
' into a Go To list and starts a blank row. The Go To box then shows a row already held, loads a
' saved test through LoadDataExt, or writes the sample into a new or reused blank row. Any edit
' clears the Calculated flag, so leaving a mass field recalculates once, and fLoading is raised
' around loads, saves and closing so the Go To handler ignores list changes made by code. Option
' Compare Text makes the string comparisons in this form case-insensitive.
Option Compare Text
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Public Class frmTestSieve
    ''' <summary>
    ''' True while code loads, saves or closes; cboSampleGoTo_SelectedIndexChanged exits while it is
    ''' set, so list changes made by code add no rows.
    ''' </summary>
    Private fLoading As Boolean
    ''' <summary>
    ''' Cleared by any text change in a mass field and set by a finished Calculate, so Data_Leave
    ''' recalculates only after an edit.
    ''' </summary>
    Private Calculated As Boolean = False
    ''' <summary>
    ''' Default test method for new rows, taken from the newest saved Sieve row.
    ''' </summary>
    Private Method As Integer
    ''' <summary>
    ''' Instance number passed to the window-state helpers and shown in the caption; it also
    ''' suffixes the InUse settings key when above 1.
    ''' </summary>
    Private myFormNo As Integer = 0

    ''' <summary>
    ''' Each activation rebuilds the caption from the part before the colon, the form number and the
    ''' current sample, points the MDI search button at this form and ends any loading state.
    ''' </summary>
    Private Sub form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' Give the form a suffix (and a form number if more than one open of the same type.
        Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text

        MDImain.tsbSearch.Enabled = True
        gSearch = "Search " & Text
        gSearchType = "Tests"
        fLoading = False
    End Sub

    ''' <summary>
    ''' Loads candidate samples, empties the Sieve table so it holds only the rows the user opens,
    ''' sets column defaults, fills the tester list and starts one blank new row.
    ''' </summary>
    Private Sub form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        'Set default values for projects that have been previously accessed
        'Otherwise Set a default value
        '19 Jan 05 - use last value used for Method

        On Error GoTo Err_
        ErrMsg = "Loading data"
        ' Filling the Go To list picks its first sample: no test is added while loading.
        fLoading = True

        'Insert all unTested sieves from sieves samples table
        SQL = "SELECT Samples.SampleIX FROM Jobs"
        SQL = SQL & " INNER JOIN (Samples LEFT JOIN Sieve ON Samples.SampleIX = Sieve.SampleIX)"
        SQL = SQL & " ON Jobs.JobID = Samples.JobID WHERE Sieve.SampleIX Is Null AND"
        ' Only samples of job type 2 that were made in the last two months and have no Sieve row
        ' yet are offered.
        SQL = SQL & " Samples.DateMade > #" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "# AND Jobs.JobType=2"
        Dim daSamples As New OleDb.OleDbDataAdapter(SQL, ConStr)
        daSamples.Fill(LabbieDataSet2.Samples) ' Load the whole current Tests Table to get missing projects.
        ' Allow fill adaptors to re-use the database
        SieveTableAdapter.Connection.ConnectionString = ConStr

        ' Do not load dataset Sieve from the database
        LabbieDataSet2.Sieve.Clear()

        ErrMsg = "Setting Default Values"
        ' Set defaults for a new record
        LabbieDataSet2.Sieve.TestDateColumn.DefaultValue() = Today
        ' The newest test's Method becomes the column default, so a new row repeats the last
        ' method used.
        Method = LookupInt("SELECT Method FROM Sieve ORDER BY TestDate DESC", 1)
        LabbieDataSet2.Sieve.MethodColumn.DefaultValue = Method

        'Get list of recent users of the Sieve screen
        SQL = "SELECT DISTINCT Tester FROM Sieve"
        ' Testers who recorded a sieve in the last 91 days fill the tester list.
        SQL = SQL & " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL = SQL & " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)

        ErrMsg = "Adding Default Record"
        ' The Go To handlers reuse this blank row: while txtSampleIX is empty they write a sample
        ' into it instead of adding another row.
        SieveBindingSource.AddNew()
        fLoading = True
        ' Clearing the Go To selection while fLoading is set leaves the new row blank; GetSetting
        ' falls back to the current user when no tester was saved.
        cboSampleGoTo.SelectedIndex = -1
        cboTester.Text = GetSetting("Labbie", Me.Name, "Tester", gUser)

        ' Don't need to Save Navigator if empty
        BindNavSaveItem.Enabled = False

' Both the success path and the error path end here, so fLoading is lowered and the cursor
' restored either way.
Exit_Err_:
        ErrMsg = ""
        fLoading = False
        Cursor.Current = Cursors.Default
        Exit Sub
Err_:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & Chr(10) & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Err_
        Resume
    End Sub

    ''' <summary>
    ''' Remembers the tester for the next session and removes this instance's InUse setting; the key
    ''' gets the form number only for instances above 1.
    ''' </summary>
    Private Sub form_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'Save the name of the tester
        On Error GoTo Err_
        gReportType = ""
        If cboTester.Text > "" Then SaveSetting("Labbie", Me.Name, "Tester", cboTester.Text)

        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
        MDImain.tsbSearch.Enabled = False
Exit_Err_:
        ErrMsg = ""
        Exit Sub
Err_:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        ' Error 5 gets the settings key name added to the message so the entry involved can be
        ' traced.
        If Err().Number = 5 Then
            Msg = Msg & Chr(10) & "gAppName$ " & Me.Name & myFormNo & " InUse"
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Err_
        Resume
    End Sub

    ''' <summary>
    ''' A still-blank new row is discarded before closing, and fLoading makes the Go To handler
    ''' ignore changes while the form closes.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' turn off saving at end while closing
        fLoading = True
        ' Reject the whole record
        If txtSampleIX.Text = "" Then SieveBindingSource.CancelEdit()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The form closes only when SaveAllOK succeeds; on failure its message has already been shown
    ''' and the form stays open with the data.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If SaveAllOK() Then
            ' turn off saving at end while closing
            fLoading = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Commits the current edit and writes every changed Sieve row to the database, returning True
    ''' on success and False after showing the error. The order matters: a blank new row is
    ''' cancelled first so it is not saved, Validate pushes the focused control's text into its
    ''' binding, EndEdit ends the edit, and only then does Update send the table's changes.
    ''' </summary>
    Function SaveAllOK() As Boolean
        Dim SieveRowsAffected As Integer
        On Error GoTo Err_
        ' turn off saving while loading data from database
        fLoading = True
        ErrMsg = "Starting Function SaveAllOK"

        ' Reject the whole record
        If txtSampleIX.Text = "" Then
            SieveBindingSource.CancelEdit()
        End If
        Me.Validate()
        ErrMsg = "SieveBindingSource.EndEdit"
        WriteBoundValues(SieveBindingSource)
        SieveBindingSource.EndEdit()
        ErrMsg = "SieveTableAdapter.Update"
        SieveRowsAffected = SieveTableAdapter.Update(LabbieDataSet2.Sieve)

        SaveAllOK = True

Exit_Err_:
        ErrMsg = ""
        fLoading = False
        Exit Function
Err_:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & Chr(10) & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume Exit_Err_
        Resume
    End Function

    ''' <summary>
    ''' Save stays enabled after a failed save so the user can retry.
    ''' </summary>
    Private Sub BindNavSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        If SaveAllOK() Then BindNavSaveItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs when moving to the first or previous record or adding one; a new row with no sample is
    ''' cancelled so blank rows do not pile up.
    ''' </summary>
    Private Sub BindingNavigatorMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click, BindingNavigatorAddNewItem.Click, BindingNavigatorMoveFirstItem.Click
        'Cancel out of an new record that is blank
        If txtSampleIX.Text = "" Then
            SieveBindingSource.CancelEdit()
        End If
    End Sub

    ''' <summary>
    ''' Whenever a record becomes current or the form is first shown, the two input options are made
    ''' exclusive: Retained wins if it is checked, otherwise Each is checked.
    ''' </summary>
    Private Sub CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SieveBindingSource.CurrentChanged, Me.Shown
        ' default is new data
        If IsDBNull(optMassRetained.Checked) Then
            optMassRetained.Checked = True
            optMassEach.Checked = False
        ElseIf optMassRetained.Checked Then
            optMassEach.Checked = False
        Else
            optMassEach.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Enter in the Go To box settles a typed sample in one of three ways: a row already in the
    ''' binding source is shown, a sample with a saved sieve in the database is loaded and shown, or
    ''' a registered sample with no sieve is offered as a new row. An unregistered sample only
    ''' produces a message.
    ''' </summary>
    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown
        Dim tmpSampleIX As String
        Dim FoundRow As Integer
        On Error GoTo ErrHand
        If e.KeyCode = Keys.Enter Then
            FoundRow = SieveBindingSource.Find("SampleIX", cboSampleGoTo.Text)
            If FoundRow = -1 Then
                tmpSampleIX = cboSampleGoTo.Text
                ' Typing the sample already on screen does nothing.
                If tmpSampleIX = txtSampleIX.Text Then Exit Sub
                ' Check that sample number exists or report the error
                SQL = "SELECT SampleIX FROM Samples"
                ' Single quotes are doubled so a sample number containing an apostrophe still
                ' forms valid SQL.
                SQL = SQL & " WHERE SampleIX='" & Replace(tmpSampleIX, "'", "''") & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then
                    Msg = "Sample " & tmpSampleIX & " is not Registered."
                    Msg = Msg & "  Please check your typing."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Go To Sample: It does not exist.")
                Else
                    ' Sample exists.  Check whether sieve has been recorded
                    SQL = "SELECT SampleIX from Sieve WHERE SampleIX='" & Replace(tmpSampleIX, "'", "''") & "'"
                    tmp = LookupString(SQL)
                    If tmp = "" Then
                        ' Ask whether new record should be entered.
                        Msg = "No Sieve has been saved for Sample " & tmpSampleIX & " as yet."
                        Msg = Msg & " Would You like to enter the Data now?"
                        If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Enter Test Results?") = MsgBoxResult.Yes Then
                            ' A blank current row is reused; a row that already holds a sample is
                            ' kept and a new one is added.
                            If txtSampleIX.Text > "" Then
                                AddNewRow(SieveBindingSource)
                            End If
                            txtSampleIX.Text = tmpSampleIX
                            StatusBarSet("Added New Sieve for Sample " & tmpSampleIX)
                        End If
                    Else
                        'Load the record
                        If txtSampleIX.Text = "" Then SieveBindingSource.CancelEdit()
                        gWhere = "SampleIX='" & Replace(tmpSampleIX, "'", "''") & "'"
                        ' LoadDataExt adds the matching row to the rows already held, so the Find
                        ' below locates it and the position moves to it.
                        LoadDataExt()
                        StatusBarSet("Loaded Existing Sieve for Sample " & tmpSampleIX & " from Database.")
                        FoundRow = SieveBindingSource.Find("SampleIX", tmpSampleIX)
                        SieveBindingSource.Position = FoundRow
                    End If
                End If
            Else
                ' Sample has been loaded show current sieve record
                If txtSampleIX.Text = "" Then SieveBindingSource.CancelEdit()
                SieveBindingSource.Position = FoundRow
            End If
        End If
Exit_Sub:
        Exit Sub
ErrHand:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Sub
        Resume
    End Sub

    ''' <summary>
    ''' Picking a sample from the list either shows its loaded row or starts a test for it at once,
    ''' without the database checks that the Enter key path makes.
    ''' </summary>
    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        Dim FoundRow As Integer

        ' if you are changing sample numbers, then move to the sample selected or alert the project needs to be recorded.
        On Error GoTo ErrHand
        ' Code that fills or resets the list sets fLoading, which stops this handler from adding
        ' rows.
        If fLoading Then Exit Sub
        If cboSampleGoTo.Text = "" Then Exit Sub
        ' Search the combo box for a project named in the Go To box
        FoundRow = SieveBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        If FoundRow = -1 Then
            ' Project does not exists, copy out the old tester so that it is not removed with new record
            tmp = cboTester.Text
            ' Add the data for this sample
            If Me.txtSampleIX.Text > "" Then AddNewRow(SieveBindingSource) ' Add a new record
            Me.txtSampleIX.Text = cboSampleGoTo.Text
            If tmp > "" Then cboTester.Text = tmp
            MsgBox("Added new test for sample " & Me.txtSampleIX.Text, MsgBoxStyle.Information, "New Sieve Test.")
        Else
            ' Project has been described.  Show current project record
            If txtSampleIX.Text = "" Then SieveBindingSource.CancelEdit()
            SieveBindingSource.Position = FoundRow
        End If

Exit_Sub:
        Exit Sub
ErrHand:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Sub
        Resume
    End Sub

    ''' <summary>
    ''' Binding errors are shown together with the sample number instead of being raised.
    ''' </summary>
    Private Sub SieveBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles SieveBindingSource.DataError
        Msg = e.Exception.ToString
        Msg = Msg & vbLf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, MsgBoxStyle.Information, "SieveBindingSource_DataError")
    End Sub

    ''' <summary>
    ''' When a total is entered while the pan is still empty: in cumulative mode the pan's
    ''' cumulative mass becomes the total, and passing on the pan is set to 0 in either mode. A
    ''' filled pan or an empty total leaves everything unchanged.
    ''' </summary>
    Private Sub txtTotMass_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotMass.Leave
        If txtRetPan.Text > "" Or txtTotMass.Text = "" Then Exit Sub
        If optMassRetained.Checked Then
            txtRetPan.Text = txtTotMass.Text
        End If
        txtPassPan.Text = "0"
    End Sub

    Private Sub Data_ModifiedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotMass.ModifiedChanged, txtRet75000.ModifiedChanged, txtRet63000.ModifiedChanged, txtRet53000.ModifiedChanged, txtRet37500.ModifiedChanged, txtRet26500.ModifiedChanged, txtRet19000.ModifiedChanged, txtRet13200.ModifiedChanged, txtRet04750.ModifiedChanged, txtRet02000.ModifiedChanged, txtRet00425.ModifiedChanged, txtRetPan.ModifiedChanged
        ' Enable the Save item.
        BindNavSaveItem.Enabled = True
        ' Modified is reset so the next edit raises ModifiedChanged again and re-enables Save
        ' after a save has disabled it; the call is late-bound, which Option Strict Off allows.
        sender.modified = False
    End Sub

    Private Sub Data_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotMass.TextChanged, txtRet75000.TextChanged, txtRet63000.TextChanged, txtRet53000.TextChanged, txtRet37500.TextChanged, txtRet26500.TextChanged, txtRet19000.TextChanged, txtRet13200.TextChanged, txtRet04750.TextChanged, txtRet02000.TextChanged, txtRet00425.TextChanged, txtRetPan.TextChanged, txtRetPan.TextChanged
        Calculated = False
    End Sub

    Private Sub Data_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotMass.Leave, txtRet75000.Leave, txtRet63000.Leave, txtRet53000.Leave, txtRet37500.Leave, txtRet26500.Leave, txtRet19000.Leave, txtRet13200.Leave, txtRet04750.Leave, txtRet02000.Leave, txtRet00425.Leave, txtRetPan.Leave
        ' Leaving a mass field recalculates only if something was typed since the last
        ' calculation.
        If Calculated Then Exit Sub
        Calculate()
    End Sub

    ''' <summary>
    ''' Fills the mass fields from the clipboard in order from the 75 mm sieve down to the pan, each
    ''' taking what Parse returns for the text split at line breaks; every remaining field is
    ''' skipped once tmpData is empty.
    ''' </summary>
    Private Sub cmdPasteDataPene_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPasteDataRet.Click
        Dim tmpData As String

        'If data doesn't paste in properly, then check that the *.Tex fields have been enabled in control.
        On Error GoTo Err_
        tmpData = My.Computer.Clipboard.GetText()
        If tmpData > "" Then txtRet75000.Text = Parse(tmpData, vbCrLf)
        If tmpData > "" Then txtRet63000.Text = Parse(tmpData, vbCrLf)
        If tmpData > "" Then txtRet53000.Text = Parse(tmpData, vbCrLf)
        If tmpData > "" Then txtRet37500.Text = Parse(tmpData, vbCrLf)
        If tmpData > "" Then txtRet26500.Text = Parse(tmpData, vbCrLf)
        If tmpData > "" Then txtRet19000.Text = Parse(tmpData, vbCrLf)
        If tmpData > "" Then txtRet13200.Text = Parse(tmpData, vbCrLf)
        If tmpData > "" Then txtRet04750.Text = Parse(tmpData, vbCrLf)
        If tmpData > "" Then txtRet02000.Text = Parse(tmpData, vbCrLf)
        If tmpData > "" Then txtRet00425.Text = Parse(tmpData, vbCrLf)
        If tmpData > "" Then txtRetPan.Text = Parse(tmpData, vbCrLf)

Exit_Err_:
        Exit Sub
Err_:
        Hed = "Error in Sub cmdPasteDataPene_Click in " & Me.Name
        Msg = ErrorToString() & Chr(10) & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Err_
        Resume
    End Sub

    Private Sub cmdRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecalc.Click
        Calculate()
    End Sub
    ''' <summary>
    ''' Turns the masses into percent passing each sieve, writes the results to the Pass boxes, and
    ''' warns when the pan's cumulative mass is more than 2% away from the total. Array index 0 is
    ''' the 75 mm sieve, 9 is the 0.425 mm sieve and 11 is the pan; index 10 has no box, so it stays
    ''' 0 in per-sieve mode and copies index 9 in cumulative mode.
    ''' </summary>
    Sub Calculate()
        Dim i As Integer
        ' get estimate of % passing from data.
        Dim PercPass(11) As Double
        Dim PercCumMass(11) As Double
        Dim TotMass As Double
        Dim Diff As Double

        On Error GoTo Err_

        ' Check all values are OK
        TotMass = Val(txtTotMass.Text)
        ' A zero or non-numeric total would divide by zero below, so the calculation stops here
        ' with a status message.
        If TotMass = 0 Then
            StatusBarSet("Total Mass required!")
            Exit Sub
        End If
        ' Initialise cumulative mass retained with individual masses retained
        PercCumMass(0) = Val(txtRet75000.Text)
        PercCumMass(1) = Val(txtRet63000.Text)
        PercCumMass(2) = Val(txtRet53000.Text)
        PercCumMass(3) = Val(txtRet37500.Text)
        PercCumMass(4) = Val(txtRet26500.Text)
        PercCumMass(5) = Val(txtRet19000.Text)
        PercCumMass(6) = Val(txtRet13200.Text)
        PercCumMass(7) = Val(txtRet04750.Text)
        PercCumMass(8) = Val(txtRet02000.Text)
        PercCumMass(9) = Val(txtRet00425.Text)
        PercCumMass(11) = Val(txtRetPan.Text)
        ' In cumulative mode a blank or zero sieve takes the value above it. Example with total
        ' 1000 and entries blank, blank, 100, 300: cumulative 0, 0, 100, 300 gives passing
        ' fractions 1, 1, 0.9, 0.7.
        If optMassRetained.Checked Then
            For i = 1 To 11
                If PercCumMass(i) = 0 Then PercCumMass(i) = PercCumMass(i - 1)
            Next
            For i = 0 To 11
                PercPass(i) = 1.0 - PercCumMass(i) / TotMass
            Next i
        ElseIf optMassEach.Checked Then
            ' Calculate cumulative amount retained
            PercPass(0) = 1.0 - PercCumMass(0) / TotMass
            ' Per-sieve entries are summed downward: masses 100 and 200 on the first two sieves
            ' with total 1000 give cumulative 100 and 300, so 90% and 70% pass.
            For i = 1 To 11
                PercCumMass(i) = PercCumMass(i) + PercCumMass(i - 1)
                PercPass(i) = 1.0 - PercCumMass(i) / TotMass
            Next
        Else
            Msg = "Please choose either"
            Msg = Msg & vbLf & optMassRetained.Text
            Msg = Msg & vbLf & "or " & optMassEach.Text
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Please choose a test method!")
            Exit Sub
        End If

        ' Display results
        If txtRet75000.Text > "" Then txtPass75000.Text = Math.Round(100 * PercPass(0), 1).ToString Else txtPass75000.Text = ""
        If txtRet63000.Text > "" Then txtPass63000.Text = Math.Round(100 * PercPass(1), 1).ToString Else txtPass63000.Text = ""
        If txtRet53000.Text > "" Then txtPass53000.Text = Math.Round(100 * PercPass(2), 1).ToString Else txtPass53000.Text = ""
        If txtRet37500.Text > "" Then txtPass37500.Text = Math.Round(100 * PercPass(3), 1).ToString Else txtPass37500.Text = ""
        If txtRet26500.Text > "" Then txtPass26500.Text = Math.Round(100 * PercPass(4), 1).ToString Else txtPass26500.Text = ""
        If txtRet19000.Text > "" Then txtPass19000.Text = Math.Round(100 * PercPass(5), 1).ToString Else txtPass19000.Text = ""
        If txtRet13200.Text > "" Then txtPass13200.Text = Math.Round(100 * PercPass(6), 1).ToString Else txtPass13200.Text = ""
        If txtRet04750.Text > "" Then txtPass04750.Text = Math.Round(100 * PercPass(7), 1).ToString Else txtPass04750.Text = ""
        If txtRet02000.Text > "" Then txtPass02000.Text = Math.Round(100 * PercPass(8), 1).ToString Else txtPass02000.Text = ""
        If txtRet00425.Text > "" Then txtPass00425.Text = Math.Round(100 * PercPass(9), 1).ToString Else txtPass00425.Text = ""
        If txtRetPan.Text > "" Then txtPassPan.Text = Math.Round(100 * PercPass(11), 1).ToString Else txtPassPan.Text = ""

        'Insert an additional 100% passing value if 0% passing has previously been entered.
        If txtRet75000.Text = "" And PercPass(0) > 0.999 And PercPass(1) < 1 Then txtPass75000.Text = "100"
        If txtRet63000.Text = "" And PercPass(1) > 0.999 And PercPass(2) < 1 Then txtPass63000.Text = "100"
        If txtRet53000.Text = "" And PercPass(2) > 0.999 And PercPass(3) < 1 Then txtPass53000.Text = "100"
        If txtRet37500.Text = "" And PercPass(3) > 0.999 And PercPass(4) < 1 Then txtPass37500.Text = "100"
        If txtRet26500.Text = "" And PercPass(4) > 0.999 And PercPass(5) < 1 Then txtPass26500.Text = "100"
        If txtRet19000.Text = "" And PercPass(5) > 0.999 And PercPass(6) < 1 Then txtPass19000.Text = "100"
        If txtRet13200.Text = "" And PercPass(6) > 0.999 And PercPass(7) < 1 Then txtPass13200.Text = "100"
        If txtRet04750.Text = "" And PercPass(7) > 0.999 And PercPass(8) < 1 Then txtPass04750.Text = "100"
        If txtRet02000.Text = "" And PercPass(8) > 0.999 And PercPass(9) < 1 Then txtPass02000.Text = "100"
        If txtRet00425.Text = "" And PercPass(9) > 0.999 And PercPass(11) < 1 Then txtPass00425.Text = "100"

        If txtRetPan.Text > "" Then
            ' Warn of significant deviations in Total mass.
            Diff = 100 * Math.Abs((PercCumMass(11) - TotMass) / TotMass)
            If Diff > 2 Then
                Msg = "Total Mass (" & VB6.Format(TotMass, "#0.00")
                Msg = Msg & ") and Sum of Masses on sieves (" & VB6.Format(PercCumMass(11), "#0.00") & ")"
                Msg = Msg & vbLf & "Differ by " & System.Math.Round((PercCumMass(11) - TotMass), 1)
                Msg = Msg & " which is " & System.Math.Round(Diff, 1) & "%  (more than 2%)!"
                Msg = Msg & vbLf
                Msg = Msg & vbLf & "You may have made the wrong choice in the 'Input is' radio buttons"
                If optMassEach.Checked Then
                    Msg = Msg & vbLf & "or the mass on the pan or some of the sieves may be wrong."
                End If
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Data: Sum not equal to Total!")
            End If
        End If
        ' Only a completed calculation sets Calculated; the early exits leave it False, so the
        ' next Leave tries again.
        Calculated = True
        BindNavSaveItem.Enabled = True
Exit_Err_:
        Exit Sub
Err_:
        Hed = "Error in Sub Calculate in " & Me.Name
        Msg = ErrorToString() & Chr(10) & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Err_
        Resume
    End Sub

    Private Sub optMassRetained_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMassRetained.CheckedChanged
        lblInput.Text = "Cumulative" & vbCrLf & "Mass (g)" & vbCrLf & "Retained"
    End Sub
    Private Sub optMassEach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMassEach.CheckedChanged
        lblInput.Text = "Mass (g)" & vbCrLf & "Retained" & vbCrLf & "on Sieve"
    End Sub

    ''' <summary>
    ''' Switching the input mode reinterprets the same masses, so the results are redone whenever
    ''' the pan is filled.
    ''' </summary>
    Private Sub optMassRetained_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMassRetained.Click
        If txtRetPan.Text > "" Then Calculate()
    End Sub

    Private Sub optMassEach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optMassEach.Click
        If txtRetPan.Text > "" Then Calculate()
    End Sub
    ''' <summary>
    ''' Collects percent passing against sieve size from the Pass boxes, adds any Mech and Hydro
    ''' results for the same sample, and draws a log grading curve when there are at least four
    ''' points. Points start at index 1; ten sieves, three Mech and ten Hydro values fill at most
    ''' indices 1 to 23, which the arrays' upper bound of 23 holds.
    ''' </summary>
    Private Sub cmdPlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlot.Click
        Dim nPts As Integer
        Dim SieveSize(23) As Single ' mm
        Dim FractionPass(23) As Single
        Const Title As String = "Grading Curve"
        Const xLab As String = "Sieve Size (mm)"
        Const yLab As String = "Cumulative % Passing Sieve Size"

        ' Get the data to plot

        On Error GoTo Err_
        ErrMsg = "Getting Sieve data to Plot"
        nPts = 0
        If txtPass75000.Text > "" Then
            nPts = nPts + 1
            ' The text is converted to Single late-bound under Option Strict Off; a non-numeric
            ' box raises an error, which the handler reports.
            FractionPass(nPts) = txtPass75000.Text
            SieveSize(nPts) = 75
        End If
        If txtPass63000.Text > "" Then
            nPts = nPts + 1
            FractionPass(nPts) = txtPass63000.Text
            SieveSize(nPts) = 63
        End If
        If txtPass53000.Text > "" Then
            nPts = nPts + 1
            FractionPass(nPts) = txtPass53000.Text
            SieveSize(nPts) = 53
        End If
        If txtPass37500.Text > "" Then
            nPts = nPts + 1
            FractionPass(nPts) = txtPass37500.Text
            SieveSize(nPts) = 37.5
        End If
        If txtPass26500.Text > "" Then
            nPts = nPts + 1
            FractionPass(nPts) = txtPass26500.Text
            SieveSize(nPts) = 26.5
        End If
        If txtPass19000.Text > "" Then
            nPts = nPts + 1
            FractionPass(nPts) = txtPass19000.Text
            SieveSize(nPts) = 19
        End If
        If txtPass13200.Text > "" Then
            nPts = nPts + 1
            FractionPass(nPts) = txtPass13200.Text
            SieveSize(nPts) = 13.2
        End If
        If txtPass04750.Text > "" Then
            nPts = nPts + 1
            FractionPass(nPts) = txtPass04750.Text
            SieveSize(nPts) = 4.75
        End If
        If txtPass02000.Text > "" Then
            nPts = nPts + 1
            FractionPass(nPts) = txtPass02000.Text
            SieveSize(nPts) = 2.0
        End If
        If txtPass00425.Text > "" Then
            nPts = nPts + 1
            FractionPass(nPts) = txtPass00425.Text
            SieveSize(nPts) = 0.425
        End If

        'Insert Mech values up to 250um
        ErrMsg = "Getting Mech data to Plot"
        SQL = "SELECT Pass00250, Pass00150, Pass00075"
        SQL = SQL & " FROM Mech WHERE SampleIX = '" & Replace(txtSampleIX.Text, "'", "''") & "'"
        ' Mech results are read into the three slots after the last sieve point, with -999 filling
        ' the remaining argument positions of LookupValues.
        If LookupValues(SQL, FractionPass(nPts + 1), FractionPass(nPts + 2), FractionPass(nPts + 3), -999, -999, -999, -999, -999, -999, -999, -999) Then
            SieveSize(nPts + 1) = 0.25
            SieveSize(nPts + 2) = 0.15
            SieveSize(nPts + 3) = 0.075
            ' Zero values are squeezed out: each pass either keeps the slot at nPts+1 and advances
            ' nPts, or shifts the later values and sizes down over it. Example with 40, 0, 20: 40
            ' is kept, the 0 is overwritten by 20 with size 0.075, and 20 is kept, giving two
            ' points.
            For I = 1 To 3
                If FractionPass(nPts + 1) = 0 Then
                    For I1 = 1 To 3 - I
                        FractionPass(nPts + I1) = FractionPass(nPts + I1 + 1)
                        SieveSize(nPts + I1) = SieveSize(nPts + I1 + 1)
                    Next I1
                Else
                    nPts = nPts + 1
                End If
            Next I
        End If
        'Insert Hydro values up to 0.0015mm
        ErrMsg = "Getting Hydro data to Plot"
        SQL = "SELECT Pass00600, Pass00500, Pass00260, Pass00150, Pass00100,"
        SQL = SQL & " Pass00074, Pass00050, Pass00036, Pass00020, Pass00015"
        SQL = SQL & " FROM Hydro WHERE SampleIX = '" & Replace(txtSampleIX.Text, "'", "''") & "'"
        ' Hydro values go into the ten slots after the last kept point, so they follow the Mech
        ' points in order of decreasing size.
        If LookupValues(SQL, FractionPass(nPts + 1), FractionPass(nPts + 2), FractionPass(nPts + 3), _
         FractionPass(nPts + 4), FractionPass(nPts + 5), FractionPass(nPts + 6), _
         FractionPass(nPts + 7), FractionPass(nPts + 8), FractionPass(nPts + 9), _
         FractionPass(nPts + 10), -999) Then
            SieveSize(nPts + 1) = 0.06
            SieveSize(nPts + 2) = 0.05
            SieveSize(nPts + 3) = 0.026
            SieveSize(nPts + 4) = 0.015
            SieveSize(nPts + 5) = 0.01
            SieveSize(nPts + 6) = 0.0074
            SieveSize(nPts + 7) = 0.005
            SieveSize(nPts + 8) = 0.0036
            SieveSize(nPts + 9) = 0.002
            SieveSize(nPts + 10) = 0.0015
            ' Zero values are squeezed out in the same way as for Mech, here over ten slots.
            For I = 1 To 10
                If FractionPass(nPts + 1) = 0 Then
                    For I1 = 1 To 10 - I
                        FractionPass(nPts + I1) = FractionPass(nPts + I1 + 1)
                        SieveSize(nPts + I1) = SieveSize(nPts + I1 + 1)
                    Next I1
                Else
                    nPts = nPts + 1
                End If
            Next I
        End If
        ' Fewer than four points are reported instead of drawn.
        If nPts < 4 Then
            Msg = "You have " & Plural(nPts, "point", "") & " to plot!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No enough Points to Plot!")
        Else
            ErrMsg = "Plotting The Graph"
            DrawChartLogGrading(Me.pbxGraph, nPts, SieveSize, FractionPass, xLab, yLab, Title, True, 1, 1)

            BindNavSaveItem.Enabled = True
        End If

Exit_Err_:
        ErrMsg = ""
        Exit Sub
Err_:
        Hed = "Error in Sub cmdPlot_Click in " & Me.Name
        Msg = ErrorToString() & Chr(10) & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Err_
        Resume
    End Sub

    Private Sub form_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' The window position is saved on each deactivation so SetWindowState can restore it.
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        ' The caption follows the sample as it changes, in the same form as on activation.
        Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub
    ''' <summary>
    ''' Reloads the Sieve table from scratch, using the gWhere filter that LoadDataExt applies.
    ''' </summary>
    Sub LoadData()
        ' Load the whole current table to get missing tasks
        On Error GoTo Err_

        fLoading = True
        LabbieDataSet2.Sieve.Clear()
        LoadDataExt()
Exit_Err_:
        Exit Sub

Err_:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Me.Name)
        Resume Exit_Err_
    End Sub
    ''' <summary>
    ''' Fills the Sieve table from the database, filtered by gWhere when it is set; Fill adds to
    ''' what the table already holds, so a caller that wants only the filtered rows clears the table
    ''' first, as LoadData does.
    ''' </summary>
    Sub LoadDataExt()
        On Error GoTo Err_
        ' Msg is set before any work so the error handler can append it to its report.
        Msg = "Please copy (use Ctrl+Insert) and forward error message along with the Log file to the developers at support@devteam.example"
        fLoading = True

        SQL = "SELECT * FROM Sieve"
        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
        Dim DAsieve As New OleDb.OleDbDataAdapter(SQL, ConStr)

        DAsieve.Fill(LabbieDataSet2.Sieve)
        DAsieve = Nothing
        fLoading = False

Exit_Err_:
        Exit Sub
Err_:
        ErrMsg = ErrorToString() & Chr(10) & SQL
        ' On failure the data set's errors are gathered by GetDataSetErrors, and the failing SQL
        ' is shown with the message.
        GetDataSetErrors(LabbieDataSet2)
        MsgBox(ErrMsg & Chr(10) & Chr(10) & "Error caused by data corruption. " & Msg, MsgBoxStyle.Exclamation, "Error in Sub LoadDataExt in " & Me.Name)
        Resume Exit_Err_
        Resume
    End Sub
End Class
