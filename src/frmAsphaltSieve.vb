' Records and calculates an asphalt sieve analysis: the percentage of a sample passing each of
' twelve sieves plus the pan, from the total mass and the masses retained. Rows live in the
' AsphaltSieve table of LabbieDataSet2 and reach the controls through AsphaltSieveBindingSource.
' The sample picker either moves to a loaded row, loads a saved row from the database, or starts a
' new row. Editing a mass clears Calculated, and leaving a field recalculates only while that flag
' is False. The fLoading flag is raised during loads, saves and closing so that the sample
' picker's change event does nothing while the form changes data itself. Option Compare Text makes
' the many string tests such as Text > "" and testIX = txtSampleIX.Text compare without regard to
' case.
Option Compare Text

Imports Microsoft.VisualBasic.Compatibility

Public Class frmAsphaltSieve

    ''' <summary>
    ''' True while the form loads, saves or closes. cboSampleGoTo_SelectedIndexChanged exits at once
    ''' while it is set, so that changes made in code are not taken as a user's choice of sample.
    ''' </summary>
    Dim fLoading As Boolean
    ''' <summary>
    ''' True once Calculate has run on the current values. Data_TextChanged sets it back to False,
    ''' and Data_Leave skips recalculating while it is True. Calculate also sets it part way
    ''' through, so that the falling cumulative mass warning appears once per pass.
    ''' </summary>
    Dim Calculated As Boolean = False
    ''' <summary>
    ''' Method value of the most recently dated saved test, used as the default for new rows.
    ''' </summary>
    Dim Method As Integer

    ''' <summary>
    ''' Starts at 0 and is passed to the window state helpers. It appears in the caption and, when
    ''' above 1, in the key of the InUse setting removed on close.
    ''' </summary>
    Dim myFormNo As Integer = 0

    Private Sub form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Rebuilds the caption from the text before the first colon, then the form number and the
        ' current sample. The global search settings are pointed at this form each time it becomes
        ' active.
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        Me.Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
        MDImain.tsbSearch.Enabled = True
        gSearch = "Search " & Text
        gSearchType = "Tests"
        fLoading = False

    End Sub

    Private Sub form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error GoTo L1
        ErrMsg = "Loading data"
        ' The adapter must use the shared connection string before any fill or update, and the
        ' table is emptied so the form opens with no loaded rows.
        Me.AsphaltSieveTableAdapter.Connection.ConnectionString = ConStr
        Me.LabbieDataSet2.AsphaltSieve.Clear()

        ErrMsg = "Setting Default Values"
        Me.LabbieDataSet2.AsphaltSieve.TestDateColumn.DefaultValue = Today
        ' New rows take today's date and the method of the latest saved test.
        Method = LookupInt("SELECT Method FROM AsphaltSieve ORDER BY TestDate DESC", 1)
        Me.LabbieDataSet2.AsphaltSieve.MethodColumn.DefaultValue = Method

        SQL = "SELECT DISTINCT Tester FROM AsphaltSieve"
        ' Testers who recorded a test in the last 91 days fill the tester list. The # delimiters
        ' form a date literal for the OLE DB query.
        SQL &= " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL &= " ORDER BY Tester"
        SetComboDataList(Me.cboTester, SQL)

        ErrMsg = "Adding Default Record"
        ' The blank row is added before fLoading is raised. The picker reset below then fires its
        ' change event with the flag set and is ignored.
        Me.AsphaltSieveBindingSource.AddNew()
        fLoading = True

        ' Offers samples made in the last two months on jobs of type 4 that have no AsphaltSieve
        ' row yet. The LEFT JOIN with the Is Null test keeps only samples with no matching row.
        SQL = "SELECT Samples.SampleIX FROM Jobs"
        SQL &= " INNER JOIN (Samples LEFT JOIN AsphaltSieve ON Samples.SampleIX = AsphaltSieve.SampleIX)"
        SQL &= " ON Jobs.JobID = Samples.JobID WHERE ((AsphaltSieve.SampleIX) Is Null)"
        SQL &= " AND ((Samples.DateMade)> #" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "#) AND ((Jobs.JobType)=4)"
        SQL &= " ORDER BY Samples.SampleIX"
        SetComboDataList(Me.cboSampleGoTo, SQL)
        Me.cboSampleGoTo.SelectedIndex = -1

        ' The last tester chosen, saved in form_Closing, is restored, falling back to gUser.
        Me.cboTester.Text = GetSetting("Labbie", Me.Name, "Tester", gUser)
        Me.BindNavSaveItem.Enabled = False

' Shared exit for success and for the error handler, which shows the message with the ErrMsg step
' name and resumes here. The same error pattern is used by every handler in the form.
L0:     ErrMsg = ""
        fLoading = False
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Exit Sub
L1:     Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error GoTo L1
        gReportType = ""

        ' Saves the tester only when one is entered, so an empty box never replaces the remembered
        ' name.
        If Me.cboTester.Text > "" Then SaveSetting("Labbie", Me.Name, "Tester", Me.cboTester.Text)
L0:     ErrMsg = ""
        Exit Sub
L1:     Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    'save and close buttons:
    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Raising fLoading stops events during closing from acting. A new row that never got a
        ' sample number is cancelled so it is not left in the table.
        fLoading = True
        If Me.txtSampleIX.Text = "" Then Me.AsphaltSieveBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If SaveAllOK() Then
            fLoading = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the pending edit and the table were written to the database. On any
    ''' error it shows the failing step from ErrMsg and returns False, so callers close or clear the
    ''' save button only on success.
    ''' </summary>
    Public Function SaveAllOK() As Boolean
        On Error GoTo L2
        fLoading = True
        ErrMsg = "Starting Function SaveAllOK"
        'Save everything
        If Me.txtSampleIX.Text = "" Then
            Msg = "No Sample Number!"
            Msg &= vbLf & "Do you want to Cancel the Save so that you can choose a Sample Number? "
            Msg &= vbLf & "Click 'No' to lose this Sample's data, and save anything else."
            ' Yes abandons the save and returns False with nothing written. No cancels the
            ' unnumbered row and goes on to save every other changed row.
            If MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Cancel Save due to lack of Sample Number?") = MsgBoxResult.Yes Then SaveAllOK = False : GoTo L1
            Me.AsphaltSieveBindingSource.CancelEdit()
        End If
        ' Control values are pushed into the row, the edit is ended, and only then does Update
        ' send the changes. A row still in edit is not seen as changed by the adapter.
        Me.Validate()
        ErrMsg = "SieveBindingSource.EndEdit"
        WriteBoundValues(Me.AsphaltSieveBindingSource)
        Me.AsphaltSieveBindingSource.EndEdit()
        ErrMsg = "SieveTableAdapter.Update"
        Me.AsphaltSieveTableAdapter.Update(Me.LabbieDataSet2.AsphaltSieve)
        SaveAllOK = True
L1:     ErrMsg = ""
        fLoading = False
        Exit Function
L2:     Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume L1
        Resume
    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        ' The save button stays enabled if the save fails, so the user can try again.
        If SaveAllOK() Then Me.BindNavSaveItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorAddNewItem.Click
        ' Moving back, to the first row, or adding a row drops the current row if it has no sample
        ' number.
        If Me.txtSampleIX.Text = "" Then Me.AsphaltSieveBindingSource.CancelEdit()
    End Sub

    ''' <summary>
    ''' Runs whenever the current record changes and once when the form is first shown. It makes
    ''' optMassEach the opposite of optMassRetained, so exactly one input method is selected and
    ''' Calculate never reaches its "choose a method" branch for loaded rows.
    ''' </summary>
    Private Sub CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AsphaltSieveBindingSource.CurrentChanged, MyBase.Shown
        If IsDBNull(Me.optMassRetained.Checked) Then
            Me.optMassRetained.Checked = True
            Me.optMassEach.Checked = False
        Else
            If Me.optMassRetained.Checked Then
                Me.optMassEach.Checked = False
            Else
                Me.optMassEach.Checked = True
            End If
        End If
    End Sub

    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown
        On Error GoTo L1
        Dim i As Integer
        Dim testIX As String

        ' Down moves focus to the tester box. Enter goes to the typed sample: a row already
        ' loaded, a saved row fetched from the database, or a new row after the user agrees.
        If e.KeyCode = Keys.Down Then
            Me.cboTester.Focus()
        ElseIf e.KeyCode = Keys.Enter Then

            i = Me.AsphaltSieveBindingSource.Find("SampleIX", Me.cboSampleGoTo.Text)
            ' Find returns -1 when no loaded row has this SampleIX. The sample may still have a
            ' saved result that is not loaded yet.
            If i = -1 Then
                'Sample does not yet have a Sieve
                testIX = Me.cboSampleGoTo.Text
                ' Nothing to do when the typed sample is already on the current row.
                If testIX = Me.txtSampleIX.Text Then Exit Sub
                SQL = "SELECT SampleIX FROM Samples"
                ' Quotes are doubled so a sample number containing an apostrophe still forms a
                ' valid SQL string literal.
                SQL &= " WHERE SampleIX='" & Replace(testIX, "'", "''") & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then
                    'Asphalt Sampleis not registered
                    Msg = "Sample " & testIX & " is not Registered.  Please check your typing."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Go To Sample: It does not exist.")
                    GoTo L0
                End If

                SQL = "SELECT SampleIX from AsphaltSieve WHERE SampleIX='" & Replace(testIX, "'", "''") & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then
                    Msg = "No Asphalt Sieve result has been saved for Sample " & testIX & " as yet."
                    Msg &= " Would You like to enter the Data now?"
                    If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Enter Test Results?") = MsgBoxResult.Yes Then
                        ' When the current row already has a sample, a new row is started. An
                        ' unnumbered current row is reused rather than adding another.
                        If Me.txtSampleIX.Text > "" Then AddNewRow(AsphaltSieveBindingSource)
                        Me.txtSampleIX.Text = testIX
                        StatusBarSet("Added New AsphaltSieve for Sample " & testIX)
                    End If
                    GoTo L0
                End If

                'Load Existing Sieve Result
                If Me.txtSampleIX.Text = "" Then Me.AsphaltSieveBindingSource.CancelEdit()

                ' gWhere stays set after this call. LoadDataExt appends the matching saved row to
                ' the rows already loaded, and Find then gives its position.
                gWhere = "SampleIX='" & Replace(testIX, "'", "''") & "'"
                LoadDataExt()
                StatusBarSet("Loaded Existing AsphaltSieve for Sample " & testIX & " from Database.")
                i = Me.AsphaltSieveBindingSource.Find("SampleIX", testIX)
                Me.AsphaltSieveBindingSource.Position = i
            Else
                ' The sample is already loaded. A blank current row is discarded before moving to
                ' it.
                If Me.txtSampleIX.Text = "" Then Me.AsphaltSieveBindingSource.CancelEdit()
                Me.AsphaltSieveBindingSource.Position = i
            End If
        End If
L0:     Exit Sub
L1:     Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        On Error GoTo L1
        Dim i As Integer

        ' Ignores index changes made by code while loading, saving or closing, and a cleared
        ' selection.
        If fLoading Then Exit Sub
        If Me.cboSampleGoTo.Text = "" Then Exit Sub
        i = Me.AsphaltSieveBindingSource.Find("SampleIX", Me.cboSampleGoTo.Text)
        If i = -1 Then
            ' The tester is kept in tmp and written back after the new row is made, so the user's
            ' current tester carries over to the new test.
            tmp = Me.cboTester.Text
            'Add new test:
            If Me.txtSampleIX.Text > "" Then AddNewRow(AsphaltSieveBindingSource)
            Me.txtSampleIX.Text = Me.cboSampleGoTo.Text
            If tmp > "" Then Me.cboTester.Text = tmp
            MsgBox("Added New Test for Sample " & Me.txtSampleIX.Text, MsgBoxStyle.Information, "New Asphalt Sieve Test.")
        Else
            If Me.txtSampleIX.Text = "" Then Me.AsphaltSieveBindingSource.CancelEdit()
            Me.AsphaltSieveBindingSource.Position = i
        End If
L0:     Exit Sub
L1:     Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub SieveBindingSource_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs)
        ' Shows the binding exception in full together with the current sample number.
        Msg = e.Exception.ToString
        Msg &= vbLf & "on Sample " & Me.txtSampleIX.Text
        MsgBox(Msg, MsgBoxStyle.Information, "SieveBindingSource_DataError")
    End Sub

    Private Sub txtTotMass_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTotMass.Leave
        ' With a total mass entered but nothing retained on the 0.075 sieve, its passing figure is
        ' set to 0. Once any value is typed in that field, this handler leaves it alone.
        If Me.txtRet00075.Text > "" Or Me.txtTotMass.Text = "" Then Exit Sub
        Me.txtPass00075.Text = "0"
    End Sub

    Private Sub Data_ModifiedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRet26500.ModifiedChanged, txtTotMass.ModifiedChanged, txtRet19000.ModifiedChanged, txtRet13200.ModifiedChanged, txtRet09500.ModifiedChanged, txtRet06700.ModifiedChanged, txtRet04750.ModifiedChanged, txtRet02360.ModifiedChanged, txtRet01180.ModifiedChanged, txtRet00600.ModifiedChanged, txtRet00300.ModifiedChanged, txtRet00150.ModifiedChanged, txtRet00075.ModifiedChanged
        ' Any edit to a mass enables the save button. Modified is reset so the next edit raises
        ' this event again.
        Me.BindNavSaveItem.Enabled = True
        sender.modified = False
    End Sub

    Private Sub Data_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRet26500.TextChanged, txtTotMass.TextChanged, txtRet19000.TextChanged, txtRet13200.TextChanged, txtRet09500.TextChanged, txtRet06700.TextChanged, txtRet04750.TextChanged, txtRet02360.TextChanged, txtRet01180.TextChanged, txtRet00600.TextChanged, txtRet00300.TextChanged, txtRet00150.TextChanged, txtRet00075.TextChanged, txtRet00075.TextChanged
        ' Any change to a mass marks the passing percentages stale. The pan box is not among the
        ' sources, so an edit only to the pan leaves Calculated unchanged.
        Calculated = False
    End Sub

    Private Sub Data_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRet26500.Leave, txtTotMass.Leave, txtRet19000.Leave, txtRet13200.Leave, txtRet09500.Leave, txtRet06700.Leave, txtRet04750.Leave, txtRet02360.Leave, txtRet01180.Leave, txtRet00600.Leave, txtRet00300.Leave, txtRet00150.Leave, txtRet00075.Leave, txtRetPan.Leave
        ' Recalculates on leaving a mass field only when the inputs have changed since the last
        ' calculation.
        If Calculated Then Exit Sub
        Calculate()
    End Sub

    Private Sub cmdPasteDataPene_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPasteDataRet.Click
        On Error GoTo L1
        Dim data As String
        ' Fills the twelve sieve fields and then the pan from clipboard text, in the same
        ' top-to-bottom order Calculate reads them. Each field calls Parse with a CR LF delimiter,
        ' and each is guarded by the same check that the clipboard text is not empty.
        data = My.Computer.Clipboard.GetText()

        If data > "" Then Me.txtRet26500.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet19000.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet13200.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet09500.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet06700.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet04750.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet02360.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet01180.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet00600.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet00300.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet00150.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRet00075.Text = Parse(data, vbCrLf)
        If data > "" Then Me.txtRetPan.Text = Parse(data, vbCrLf)

L0:     Exit Sub
L1:     Hed = "Error in Sub cmdPasteDataPene_Click in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub cmdRecalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdRecalc.Click
        Calculate()
    End Sub

    ''' <summary>
    ''' Turns the masses into a fraction passing for each of the 13 positions (index 0 is the 26.5
    ''' sieve, 12 is the pan) and shows them as percentages to one decimal place. Val reads a blank
    ''' or non-numeric field as 0. A zero total mass stops the calculation before any division.
    ''' </summary>
    Sub Calculate()
        Dim i As Integer
        Dim RetCumMass(12) As Double
        Dim PassPC(12) As Double
        Dim TotPC As Double
        Dim TotMass As Double
        Hed = "Error in Sub Calculate in " & Me.Name
        On Error GoTo L1

        TotMass = Val(Me.txtTotMass.Text)
        If TotMass = 0 Then
            MsgBox("Total Mass required!", MsgBoxStyle.Exclamation, Hed)
            Exit Sub
        End If

        'Cumulative Masses:
        RetCumMass(0) = Val(Me.txtRet26500.Text)
        RetCumMass(1) = Val(Me.txtRet19000.Text)
        RetCumMass(2) = Val(Me.txtRet13200.Text)
        RetCumMass(3) = Val(Me.txtRet09500.Text)
        RetCumMass(4) = Val(Me.txtRet06700.Text)
        RetCumMass(5) = Val(Me.txtRet04750.Text)
        RetCumMass(6) = Val(Me.txtRet02360.Text)
        RetCumMass(7) = Val(Me.txtRet01180.Text)
        RetCumMass(8) = Val(Me.txtRet00600.Text)
        RetCumMass(9) = Val(Me.txtRet00300.Text)
        RetCumMass(10) = Val(Me.txtRet00150.Text)
        RetCumMass(11) = Val(Me.txtRet00075.Text)
        RetCumMass(12) = Val(Me.txtRetPan.Text)

        ' Cumulative input. A blank sieve takes the mass above it. For example, with a total of
        ' 1000, fields 0, 50, blank and 120 become 0, 50, 50 and 120. The passing values are then
        ' 100, 95, 95 and 88 percent, and a mass below the one above raises the warning.
        If Me.optMassRetained.Checked Then
            For i = 1 To 12
                'First if masses blank (0) then assume that cumulative mass has not changed
                If RetCumMass(i) = 0 Then RetCumMass(i) = RetCumMass(i - 1)
                ' The warning is shown only while Calculated is False and sets it True, so a run
                ' shows it at most once. A recalculation that starts with Calculated already True
                ' shows no warning.
                If RetCumMass(i) < RetCumMass(i - 1) And Not Calculated Then
                    'Error - Masses may not reduce even if blank!
                    Msg = "Cumulative Mass may not reduce!" & vbLf
                    Msg &= vbLf & "Your choice of cumulative mass in the 'Input is' radio buttons may be wrong"
                    Msg &= vbLf & "or the mass on Sieve " & i + 1 & " may be wrong."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Data: Mass is Less than on Sieve above!")
                    Calculated = True
                End If
            Next i

            For i = 0 To 12
                PassPC(i) = 1 - RetCumMass(i) / TotMass
            Next i
        ElseIf Me.optMassEach.Checked Then
            ' Mass-per-sieve input. Each sieve's mass is added to the running total to make it
            ' cumulative. For example, 0, 50 and 100 of 1000 give cumulative masses of 0, 50 and
            ' 150, and 100, 95 and 85 percent passing.
            PassPC(0) = 1 - RetCumMass(0) / TotMass
            For i = 1 To 12
                RetCumMass(i) = RetCumMass(i) + RetCumMass(i - 1)
                PassPC(i) = 1 - RetCumMass(i) / TotMass
            Next i
        Else
            Msg = "Please choose either"
            Msg &= vbLf & optMassRetained.Text
            Msg &= vbLf & "or " & optMassEach.Text
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Please choose a test method!")
            Exit Sub
        End If

        '% Passing
        If Me.txtRet26500.Text > "" Then Me.txtPass26500.Text = Math.Round(100 * PassPC(0), 1).ToString Else Me.txtPass26500.Text = ""
        If Me.txtRet19000.Text > "" Then Me.txtPass19000.Text = Math.Round(100 * PassPC(1), 1).ToString Else Me.txtPass19000.Text = ""
        If Me.txtRet13200.Text > "" Then Me.txtPass13200.Text = Math.Round(100 * PassPC(2), 1).ToString Else Me.txtPass13200.Text = ""
        If Me.txtRet09500.Text > "" Then Me.txtPass09500.Text = Math.Round(100 * PassPC(3), 1).ToString Else Me.txtPass09500.Text = ""
        If Me.txtRet06700.Text > "" Then Me.txtPass06700.Text = Math.Round(100 * PassPC(4), 1).ToString Else Me.txtPass06700.Text = ""
        If Me.txtRet04750.Text > "" Then Me.txtPass04750.Text = Math.Round(100 * PassPC(5), 1).ToString Else Me.txtPass04750.Text = ""
        If Me.txtRet02360.Text > "" Then Me.txtPass02360.Text = Math.Round(100 * PassPC(6), 1).ToString Else Me.txtPass02360.Text = ""
        If Me.txtRet01180.Text > "" Then Me.txtPass01180.Text = Math.Round(100 * PassPC(7), 1).ToString Else Me.txtPass01180.Text = ""
        If Me.txtRet00600.Text > "" Then Me.txtPass00600.Text = Math.Round(100 * PassPC(8), 1).ToString Else Me.txtPass00600.Text = ""
        If Me.txtRet00300.Text > "" Then Me.txtPass00300.Text = Math.Round(100 * PassPC(9), 1).ToString Else Me.txtPass00300.Text = ""
        If Me.txtRet00150.Text > "" Then Me.txtPass00150.Text = Math.Round(100 * PassPC(10), 1).ToString Else Me.txtPass00150.Text = ""
        If Me.txtRet00075.Text > "" Then Me.txtPass00075.Text = Math.Round(100 * PassPC(11), 1).ToString Else Me.txtPass00075.Text = ""

        ' A blank sieve shows 100 when nothing was retained down to it (over 99.9 percent passing)
        ' and the next sieve down retains something. This marks only the sieve just above the
        ' first one that carries material.
        If Me.txtRet26500.Text = "" And PassPC(0) > 0.999 And PassPC(1) < 1 Then
            Me.txtPass26500.Text = "100"
        End If
        If Me.txtRet19000.Text = "" And PassPC(1) > 0.999 And PassPC(2) < 1 Then
            Me.txtPass19000.Text = "100"
        End If
        If Me.txtRet13200.Text = "" And PassPC(2) > 0.999 And PassPC(3) < 1 Then
            Me.txtPass13200.Text = "100"
        End If
        If Me.txtRet09500.Text = "" And PassPC(3) > 0.999 And PassPC(4) < 1 Then
            Me.txtPass09500.Text = "100"
        End If
        If Me.txtRet06700.Text = "" And PassPC(4) > 0.999 And PassPC(5) < 1 Then
            Me.txtPass06700.Text = "100"
        End If
        If Me.txtRet04750.Text = "" And PassPC(5) > 0.999 And PassPC(6) < 1 Then
            Me.txtPass04750.Text = "100"
        End If
        If Me.txtRet02360.Text = "" And PassPC(6) > 0.999 And PassPC(7) < 1 Then
            Me.txtPass02360.Text = "100"
        End If
        If Me.txtRet01180.Text = "" And PassPC(7) > 0.999 And PassPC(8) < 1 Then
            Me.txtPass01180.Text = "100"
        End If
        If Me.txtRet00600.Text = "" And PassPC(8) > 0.999 And PassPC(9) < 1 Then
            Me.txtPass00600.Text = "100"
        End If
        If Me.txtRet00300.Text = "" And PassPC(9) > 0.999 And PassPC(10) < 1 Then
            Me.txtPass00300.Text = "100"
        End If
        If Me.txtRet00150.Text = "" And PassPC(10) > 0.999 And PassPC(11) < 1 Then
            Me.txtPass00150.Text = "100"
        End If
        If Me.txtRet00075.Text = "" And PassPC(11) > 0.999 And PassPC(12) < 1 Then
            Me.txtPass00075.Text = "100"
        End If

        ' Checks that the cumulative pan mass matches the total within 2 percent. For example, a
        ' total of 1000 and a pan figure of 975 differ by 25, which is 2.5 percent, so the warning
        ' appears.
        If Me.txtRetPan.Text > "" And TotMass > 0 Then
            TotPC = 100 * Math.Abs((RetCumMass(12) - TotMass) / TotMass)
            If TotPC > 2 Then
                Msg = "Total Mass " & VB6.Format(TotMass, "#0.00") & " and Sum of Masses on Pan " & VB6.Format(RetCumMass(12), "#0.00")
                Msg &= vbLf & "Differ by " & Math.Round(RetCumMass(12) - TotMass, 1) & " which is " & Math.Round(TotPC, 1) & "% (more than 2%)."
                Msg &= vbLf
                Msg &= vbLf & "You may have made the wrong choice in the 'Input is' radio buttons"
                If optMassEach.Checked Then Msg &= vbLf & "or the mass on one or more of the pans may be wrong."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Data: Sum not equal to Total")
            End If
        End If

        ' Marks the results current and allows saving, even after a warning has been shown.
        Calculated = True
        Me.BindNavSaveItem.Enabled = True

L0:     Exit Sub
L1:     Hed = "Error in Sub Calculate in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Changes the input column heading to suit cumulative entry.
    ''' </summary>
    Private Sub optMassRetained_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.lblInput.Text = "Cumulative" & vbCrLf & "Mass (g)" & vbCrLf & "Retained"
    End Sub

    ''' <summary>
    ''' Changes the input column heading to suit entry of each sieve's own mass.
    ''' </summary>
    Private Sub optMassEach_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.lblInput.Text = "Mass (g)" & vbCrLf & "Retained" & vbCrLf & "on Pan"
    End Sub

    Private Sub optMassRetained_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Switching method recalculates only when the pan mass has been entered.
        If Me.txtRetPan.Text > "" Then Calculate()
    End Sub

    Private Sub optMassEach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.txtRetPan.Text > "" Then Calculate()
    End Sub

    Private Sub form_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Stores the window position and size under this form's number.
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSampleIX.KeyPress, txtTotMass.KeyPress, txtSieveSerialNo.KeyPress, txtRet26500.KeyPress, txtRet19000.KeyPress, txtRet13200.KeyPress, txtRet09500.KeyPress, txtRet06700.KeyPress, txtRet04750.KeyPress, txtRet02360.KeyPress, txtRet01180.KeyPress, txtRet00600.KeyPress, txtRet00300.KeyPress, txtRet00150.KeyPress, txtRet00075.KeyPress, txtRetPan.KeyPress, cboTester.KeyPress, cboSampleGoTo.KeyPress, dtpTested.KeyPress
        ' Marks Enter as handled in every input so the key's default action is suppressed. Moving
        ' focus on Enter is done by the KeyDown handlers below.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then e.Handled = True
    End Sub

    Private Sub txtSampleIX_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSampleIX.KeyDown
        ' Up and Down (and Enter) walk focus through the fields in order: sample picker, sample
        ' number, tester, test date, sieve serial number, total mass, then the sieves from 26.5
        ' down to the pan.
        If e.KeyCode = Keys.Up Then Me.cboSampleGoTo.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.cboTester.Focus()
    End Sub

    Private Sub cboTester_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTester.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtSampleIX.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.dtpTested.Focus()
    End Sub

    Private Sub dtpTested_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpTested.KeyDown
        If e.KeyCode = Keys.Up Then Me.cboTester.Focus()
        ' This handler moves focus on Up and Enter only. It takes no action on Down.
        If e.KeyCode = Keys.Enter Then Me.txtSieveSerialNo.Focus()
    End Sub

    Private Sub txtSieveSerialNo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSieveSerialNo.KeyDown
        If e.KeyCode = Keys.Up Then Me.dtpTested.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtTotMass.Focus()
    End Sub

    Private Sub txtTotMass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTotMass.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtSieveSerialNo.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet26500.Focus()
    End Sub

    Private Sub txtRet26500_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet26500.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtTotMass.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet19000.Focus()
    End Sub

    Private Sub txtRet19000_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet19000.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet26500.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet13200.Focus()
    End Sub

    Private Sub txtRet13200_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet13200.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet19000.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet09500.Focus()
    End Sub

    Private Sub txtRet09500_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet09500.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet13200.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet06700.Focus()
    End Sub

    Private Sub txtRet06700_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet06700.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet09500.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet04750.Focus()
    End Sub

    Private Sub txtRet04750_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet04750.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet06700.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet02360.Focus()
    End Sub

    Private Sub txtRet02360_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet02360.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet04750.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet01180.Focus()
    End Sub

    Private Sub txtRet01180_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet01180.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet02360.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet00600.Focus()
    End Sub

    Private Sub txtRet00600_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet00600.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet01180.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet00300.Focus()
    End Sub

    Private Sub txtRet00300_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet00300.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet00600.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet00150.Focus()
    End Sub

    Private Sub txtRet00150_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet00150.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet00300.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRet00075.Focus()
    End Sub

    Private Sub txtRet00075_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRet00075.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet00150.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.txtRetPan.Focus()
    End Sub

    Private Sub txtRetPan_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRetPan.KeyDown
        If e.KeyCode = Keys.Up Then Me.txtRet00075.Focus()
        ' Leaving the pan by Down or Enter moves to the recalculate button and always runs
        ' Calculate, whether or not the inputs have changed.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Me.cmdRecalc.Focus() : Calculate()
    End Sub

    Private Sub frmAsphaltSieve_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo L1
        ' Removes the InUse setting for this form. The key is the form name, with the form number
        ' added when it is above 1.
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
L0:     Exit Sub
L1:     ErrMsg = ErrorToString() & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub frmAsphaltSieve_FormClosed in " & Me.Name)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Reloads from scratch: the table is emptied, then refilled through LoadDataExt with the
    ''' current gWhere filter.
    ''' </summary>
    Sub LoadData()
        On Error GoTo L0
        fLoading = True
        Me.LabbieDataSet2.AsphaltSieve.Clear()
        LoadDataExt()
L1:     Exit Sub
L0:     ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Me.Name)
        Resume L1
        Resume
    End Sub
    ''' <summary>
    ''' Appends AsphaltSieve rows matching gWhere, or every row when gWhere is empty, to the
    ''' in-memory table without clearing it. fLoading is lowered only after a successful fill. If
    ''' the fill fails, the flag stays True.
    ''' </summary>
    Sub LoadDataExt()
        On Error GoTo L1
        fLoading = True

        SQL = "SELECT * FROM AsphaltSieve"
        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
        Dim da As New System.Data.OleDb.OleDbDataAdapter(SQL, ConStr)
        da.Fill(Me.LabbieDataSet2.AsphaltSieve)
        da = Nothing
        fLoading = False

L0:     Exit Sub
L1:     ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadDataExt in " & Me.Name)
        Resume L0
        Resume
    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        ' Keeps the caption's sample part in step with the sample number as it changes, in the
        ' same format used in form_Activated.
        Me.Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub
End Class
