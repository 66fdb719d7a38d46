' Edits generic test results one row at a time, where each row is keyed by a sample and a test
' (PrIX). At startup it loads recent samples, the tests that have field definitions, and the
' existing results. The two go-to combo boxes drive navigation: pressing Enter or picking a test
' finds the matching row, pulls it from the database, or adds a new row carrying both keys.
' Whenever the current row changes, the field boxes are shown or hidden to match the field names
' defined for its test. The shared fLoading flag silences the selection handlers while code
' changes lists or rows, and SaveAllOK writes edits back through the table adapter.
Option Compare Text
Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility
Public Class frmTestGenData


    ''' <summary>
    ''' Set True during loading, saving, cancelling and code-driven combo changes, so that the two
    ''' SelectedIndexChanged handlers return at once. Activated, the end of Load, SaveAllOK and a
    ''' successful LoadDataExt set it back to False.
    ''' </summary>
    Dim fLoading As Boolean
    ''' <summary>
    ''' A new connection is created each time PopulatePrIXComboBox runs; the adapter there opens and
    ''' closes it during Fill.
    ''' </summary>
    Dim conn As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Holds the GenericTestList table that backs the test go-to box, kept apart from the typed
    ''' dataset.
    ''' </summary>
    Dim bDataSet As New DataSet
    ''' <summary>
    ''' Shown in the caption, and appended to the InUse setting key on close when above 1.
    ''' </summary>
    Dim myFormNo As Integer = 0 ' Counter used for form number

    Private Sub frmTestGeneric_Activated( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                    ) Handles Me.Activated

        Call SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' The caption is rebuilt from what Parse returns for the current caption and ":", plus the
        ' form number and the current sample. txtSampleIX_TextChanged uses the same formula.
        Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
        MDImain.tsbSearch.Enabled = True   ' Enable the button.
        ' These are shared globals overwritten on each activation, so they hold the values of the
        ' most recently activated form.
        gSearch = "Search " & Text
        gSearchType = "Tests"
        ' Ends the load-time suppression of the selection handlers.
        fLoading = False

    End Sub

    Private Sub form_Load( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                    ) Handles Me.Load

        '10-3-2008
        On Error GoTo JustSkip

        ' Until the handler switches to bye2 after the GenResults fill, errors go to JustSkip,
        ' which gives a constraint failure in that fill one silent retry.
        ErrMsg = "Loading Samples data"

        SQL = "SELECT Samples.SampleIX FROM Jobs INNER JOIN Samples ON Jobs.JobID = Samples.JobID"
        ' Only samples made in the last two months are listed. The cutoff is written as a
        ' #-delimited literal in year-month-day form, and VB6.Format reads mm after yyyy as the
        ' month.
        SQL += " WHERE Samples.DateMade>#" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "#"
        SQL += " ORDER BY Samples.SampleIX"

        Dim daSamples As New OleDb.OleDbDataAdapter(SQL, ConStr)
        daSamples.Fill(LabbieDataSet2.Samples)
        ' The combo box is bound directly to the filled Samples table, so its items are the
        ' SampleIX values selected above.
        cboSampleGoTo.DataSource = LabbieDataSet2.Samples

        SQL = "SELECT Prices.PrIX FROM Prices INNER JOIN GenFields ON GenFields.PrIX = Prices.PrIX"
        ' Only Generic prices that have a matching GenFields row are loaded.
        SQL += " WHERE Prices.Test='Generic'"
        Dim daPrices As New OleDb.OleDbDataAdapter(SQL, ConStr)
        daPrices.Fill(LabbieDataSet2.Prices)

        ErrMsg = "Loading Generic Results data"
        Dim OffErr As String = "Please copy (use Ctrl+Insert) and forward the error"
        OffErr += " message along with the log file to developers at support@vendor.example"
        ' The adapter's connection string is set to the global ConStr, so it reads from the same
        ' database as the hand-built adapters.
        Me.GenResultsTableAdapter.Connection.ConnectionString = ConStr
        Me.GenResultsTableAdapter.Fill(Me.LabbieDataSet2.GenResults)

        ' From here on, every error goes straight to the Abort/Retry/Ignore prompt.
        On Error GoTo bye2
        ErrMsg = "Loading Generic Fields data"
        Me.GenFieldsTableAdapter.Connection.ConnectionString = ConStr
        Me.GenFieldsTableAdapter.Fill(Me.LabbieDataSet2.GenFields)

        'Set default values
        ErrMsg = "Setting Default Values"
        ' Sorting by sample then test keeps all tests of one sample next to each other, which the
        ' forward walk in cboPrIXGoTo_SelectedIndexChanged depends on.
        GenResultsBindingSource.Sort = ("SampleIX,PrIX")
        ' New result rows get today's date unless another one is typed.
        Me.LabbieDataSet2.GenResults.TestDateColumn.DefaultValue = Today

        'Load the Tester combo box:
        SQL = "SELECT DISTINCT Tester FROM GenResults"
        ' Testers are taken only from results of the last 91 days, with the date written as day,
        ' short month name, year.
        SQL += " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL += " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)

        ErrMsg = "Adding Default Record"
        ' With no results yet there is no row for the boxes: a blank one is reused by the first test.
        If GenResultsBindingSource.Count = 0 Then GenResultsBindingSource.AddNew()
        fLoading = True 'now you want the default values for this field!!!
        ' Restores the last tester that form_Closed saved under this form's name, falling back to
        ' gUser when none is stored. fLoading is already True, so no selection handler reacts.
        cboTester.Text = GetSetting("Labbie", Name, "Tester", gUser)
        ' Save stays disabled until Data_ModifiedChanged sees an edit.
        BindNavSaveItem.Enabled = False

        ' Binding the test list raises SelectedIndexChanged, which fLoading turns into a no-op.
        PopulatePrIXComboBox()
        ' Leaves no sample chosen, so the user must pick or type one.
        cboSampleGoTo.SelectedIndex = -1

        Call SetWindowState(Me, FormWindowState.Normal, "", myFormNo)

bye:
        ErrMsg = ""
        fLoading = False
        Cursor.Current = Cursors.Default
        Exit Sub

JustSkip:
        Msg = ErrorToString()
        ' A "Failed to enable constraints" error from the GenResults fill is retried once.
        ' Renaming ErrMsg makes a second failure skip this branch and fall through to the prompt.
        ' The match ignores case.
        If InStr(Msg, "Failed to enable constraints", CompareMethod.Text) > 0 And ErrMsg = "Loading Generic Results data" Then
            ErrMsg = "Loading Generic Results data 2"
            Resume
        End If
bye2:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & ErrMsg
        GetDataSetErrors(LabbieDataSet2)
        ' Abort leaves Load through the cleanup at bye, Retry re-runs the failing statement, and
        ' Ignore carries on with the next one.
        Select Case MsgBox(Msg & vbLf & vbLf & OffErr, _
                        MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume bye
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select

    End Sub

    Private Sub form_Closed( _
                ByVal sender As Object, _
                ByVal e As System.Windows.Forms.FormClosedEventArgs _
                ) Handles Me.FormClosed

        On Error GoTo bye2

        'Cleanup

        gReportType = ""
        ' Under Option Compare Text this tests for non-empty text, so a blank tester never
        ' overwrites the stored one that form_Load reads back.
        If cboTester.Text > "" Then
            SaveSetting("Labbie", Me.Name, "Tester", cboTester.Text)
        End If
        ' The InUse key gets the form number only when it is above 1; forms numbered 0 or 1 use
        ' the plain form name.
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")

bye:
        ErrMsg = ""
        Exit Sub
bye2:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        Resume bye
        Resume

    End Sub

    Private Sub cmdCancel_Click( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                    ) Handles cmdCancel.Click

        ' Silences the selection handlers while the form shuts down.
        fLoading = True
        ' A row without a sample is the blank entry row; CancelEdit drops it rather than leaving
        ' it in the table. Cancel saves nothing.
        If txtSampleIX.Text = "" Then GenResultsBindingSource.CancelEdit()
        Me.Close()

    End Sub

    Private Sub cmdOK_Click( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                    ) Handles cmdOK.Click

        ' The form stays open when saving fails, so the data can be corrected.
        If SaveAllOK() Then Me.Close()

    End Sub

    ''' <summary>
    ''' Returns True only when every step completes. Any error shows ErrMsg, which names the step
    ''' that failed, and returns False.
    ''' </summary>
    Public Function SaveAllOK() As Boolean
        '18-1-2008
        On Error GoTo bye2
        fLoading = True
        ErrMsg = "Starting Function SaveAllOK"

        ' A pending row with no sample is discarded, so an empty result is never sent to the
        ' database.
        If txtSampleIX.Text = "" Then
            GenResultsBindingSource.CancelEdit()
        End If

        ' Validate, the bound-value write and EndEdit, in that order, commit the box contents into
        ' the current row before Update reads the table.
        Me.Validate()

        ErrMsg = "GenResultsBindingSource.EndEdit"
        WriteBoundValues(GenResultsBindingSource)
        GenResultsBindingSource.EndEdit()

        ErrMsg = "GenResultsTableAdapter.Update"
        GenResultsTableAdapter.Update(Me.LabbieDataSet2.GenResults)

        ' After Update has written GenResults, AcceptChanges resets the row states of every table
        ' in the dataset.
        LabbieDataSet2.AcceptChanges()
        SaveAllOK = True
bye:
        ErrMsg = ""
        fLoading = False

        Exit Function
bye2:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, vbExclamation, Hed)
        SaveAllOK = False

        Resume bye
        Resume

    End Function

    Private Sub BindNavSaveItem_Click( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                    ) Handles BindNavSaveItem.Click

        ' The button is disabled again only after a successful save.
        If SaveAllOK() Then BindNavSaveItem.Enabled = False

    End Sub

    Private Sub BindingNavigatorMove( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs _
                ) Handles BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorAddNewItem.Click

        ' Discards an unfilled new row before moving to the first row, the previous row or a new
        ' one.
        If txtSampleIX.Text = "" Then GenResultsBindingSource.CancelEdit()

    End Sub

    ''' <summary>
    ''' Handles Enter in either go-to box. If a loaded row has the typed sample, the test handler
    ''' decides the rest. Otherwise the database is asked whether the sample exists and whether it
    ''' already has a result for the chosen test.
    ''' </summary>
    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown, cboPrIXGoTo.KeyDown

        On Error GoTo bye2
        If e.KeyCode = Keys.Enter Then
            ' Find locates only the first loaded row whose SampleIX equals the typed text;
            ' matching the test is left to cboPrIXGoTo_SelectedIndexChanged.
            Dim Row As Integer = GenResultsBindingSource.Find("SampleIX", cboSampleGoTo.Text)

            If Row = -1 Then ' Couldn't find the record:
                Dim tst As String = cboSampleGoTo.Text

                ' Typing the sample already shown does nothing.
                If tst = txtSampleIX.Text Then Exit Sub

                SQL = "SELECT SampleIX FROM Samples"
                SQL += " WHERE SampleIX='" & Replace(tst, "'", "''") & "'"
                tmp = LookupString(SQL)
                ' An empty lookup result is taken to mean the sample does not exist.
                If tmp = "" Then
                    Msg = "Sample " & tst & " is not Registered.  Please check your typing."
                    MsgBox(Msg, vbExclamation, "Can't Go To Sample: It does not exist.")
                    Exit Sub
                End If

                SQL = "SELECT SampleIX from GenResults WHERE SampleIX='" & Replace(tst, "'", "''") & "' AND PrIX='" & EscapeQuotes(cboPrIXGoTo.SelectedValue) & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then

                    'Record doesn't exist
                    Msg = "No Generic Result has been saved for Sample " & tst & " and Test '" & cboPrIXGoTo.SelectedValue & "' as yet."
                    Msg += " Would You like to enter the Data now?"
                    If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Enter Test Results?") = MsgBoxResult.Yes Then

                        ' If the current row already holds a sample, a new row is added first so
                        ' the typed keys do not overwrite it; a blank row is reused instead.
                        If txtSampleIX.Text > "" Then AddNewRow(GenResultsBindingSource)
                        txtSampleIX.Text = tst
                        txtPrIX.Text = cboPrIXGoTo.SelectedValue
                        StatusBarSet("Added New GenResults for Sample " & tst & " and Test " & txtPrIX.Text)

                    End If

                Else

                    'Load existing record
                    If txtSampleIX.Text = "" Then GenResultsBindingSource.CancelEdit()
                    ' gWhere is the shared filter that LoadDataExt reads, with quotes doubled in
                    ' both keys.
                    gWhere = "SampleIX='" & Replace(tst, "'", "''") & "' AND PrIX='" & EscapeQuotes(cboPrIXGoTo.SelectedValue) & "'"
                    ' LoadDataExt fills GenResults without clearing it, and then the test handler
                    ' moves to the loaded row.
                    LoadDataExt()
                    StatusBarSet("Loaded Existing GenResults for Sample " & tst & " and Test " & txtPrIX.Text & " from Database.")
                    cboPrIXGoTo_SelectedIndexChanged(sender, e)

                End If
            Else
                ' The sample is already loaded, so the test handler either positions on the row or
                ' adds one.
                cboPrIXGoTo_SelectedIndexChanged(sender, e)
            End If
        End If

bye:
        Exit Sub
bye2:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        Resume bye
        Resume

    End Sub

    Private Sub cboSampleGoTo_SelectedIndexChanged( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                    ) Handles cboSampleGoTo.SelectedIndexChanged

        If fLoading Then Exit Sub

        fLoading = True
        ' Clearing the test choice while fLoading is True keeps the test handler from running with
        ' the previous test.
        cboPrIXGoTo.SelectedIndex = -1
        cboPrIXGoTo.Focus()
        fLoading = False

    End Sub

    Private Sub cboPrIXGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrIXGoTo.SelectedIndexChanged

        On Error GoTo bye2

        If fLoading Then Exit Sub

        'You have chosen another Generic Test for the same sample:

        Dim Row As Integer = GenResultsBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        ' The tester text is kept in tmp and written into each new row, so consecutive tests carry
        ' the same tester.
        tmp = cboTester.Text
        If Row = -1 Then ' Couldn't find the record for this test and sample - create it:

            If txtSampleIX.Text > "" And txtPrIX.Text > "" Then AddNewRow(GenResultsBindingSource)
            txtSampleIX.Text = cboSampleGoTo.Text
            txtPrIX.Text = cboPrIXGoTo.SelectedValue
            If tmp > "" Then cboTester.Text = tmp
            DisplayFields()
            MsgBox("Added New Test " & txtPrIX.Text & " for Sample " & txtSampleIX.Text, MsgBoxStyle.Information, "First GenResults Test.")

        Else

            If txtSampleIX.Text = "" Then GenResultsBindingSource.CancelEdit()

            ' Starting at the sample's first row, the loop steps forward while the sample still
            ' matches but the test does not. MoveNext on the last row leaves Position unchanged,
            ' which ends the loop. Example: rows A/T1, A/T2, B/T1 with A and T2 chosen start at 0,
            ' move to 1, then stop. The checks read the key boxes, so they depend on those boxes
            ' showing the current row.
            GenResultsBindingSource.Position = Row
            While txtSampleIX.Text = cboSampleGoTo.Text And txtPrIX.Text <> cboPrIXGoTo.SelectedValue
                GenResultsBindingSource.MoveNext()
                If GenResultsBindingSource.Position = Row Then Exit While
                Row = GenResultsBindingSource.Position
            End While

            ' If the walk ended on another sample, or on the last row without finding the test, a
            ' new row for this pair is added.
            If txtSampleIX.Text <> cboSampleGoTo.Text Or txtPrIX.Text <> cboPrIXGoTo.SelectedValue Then
                If txtSampleIX.Text > "" And txtPrIX.Text > "" Then AddNewRow(GenResultsBindingSource)
                txtSampleIX.Text = cboSampleGoTo.Text
                txtPrIX.Text = cboPrIXGoTo.SelectedValue
                If tmp > "" Then cboTester.Text = tmp
                DisplayFields()
                MsgBox("Added another new Test (" & txtPrIX.Text & ") for Sample " & txtSampleIX.Text, MsgBoxStyle.Information, "New GenResults Test.")
            End If

        End If

bye:
        Exit Sub
bye2:
        Hed = "Error in Sub cboPrIXGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        Resume bye
        Resume

    End Sub

    Sub PopulatePrIXComboBox()

        conn = New OleDbConnection(ConStr)
        Dim ListSQL As String

        ' Access's & operator joins the code and description as "code: description" for display,
        ' while PrIX is the value that SelectedValue returns.
        ListSQL = "SELECT Prices.PrIX, Prices.PrIX & ': ' & Prices.Description AS ItemDesc"
        ListSQL += " FROM Prices INNER JOIN GenFields ON Prices.PrIX = GenFields.PrIX;"

        'Adapter will populate the temp table - I'm open to suggestion here:
        Dim adp As New OleDb.OleDbDataAdapter(ListSQL, conn)
        ' Fill creates GenericTestList in bDataSet if it does not exist yet.
        adp.Fill(bDataSet, "GenericTestList")

        With Me.cboPrIXGoTo
            .Name = "PrIX"
            .DataSource = bDataSet.Tables("GenericTestList")
            .DisplayMember = "ItemDesc"
            .ValueMember = "PrIX"
        End With

    End Sub

    Private Sub GenResultsBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles GenResultsBindingSource.DataError
        'not sure under what conditions this error happens:
        Msg = e.Exception.ToString
        ' The current sample is appended so the failing row can be identified.
        Msg += vbLf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, vbInformation, "GenResultsBindingSource_DataError")

    End Sub

    Private Sub Results_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GenResultsBindingSource.CurrentChanged

        ' Any change of row, including from the navigator, refreshes the field layout.
        DisplayFields()

    End Sub

    Private Sub DisplayFields()

        'What type of fields - Numbers or Texts?
        On Error GoTo bye2
        ' Filtering GenFields to the current test before the label checks makes those checks apply
        ' to this test.
        GenFieldsBindingSource.Filter = "PrIX='" & EscapeQuotes(txtPrIX.Text) & "'"

        SQL = "SELECT Description FROM Prices WHERE PrIX='" & EscapeQuotes(txtPrIX.Text) & "'"
        txtPriceItem.Text = LookupString(SQL)

        ' Each box is shown only if its name label is non-empty, so tests with fewer defined
        ' fields hide the rest.
        txtNum1.Visible = lblNum1Name.Text > ""
        txtNum2.Visible = lblNum2Name.Text > ""
        txtNum3.Visible = lblNum3Name.Text > ""
        txtNum4.Visible = lblNum4Name.Text > ""
        txtNum5.Visible = lblNum5Name.Text > ""
        txtNum6.Visible = lblNum6Name.Text > ""
        txtNum7.Visible = lblNum7Name.Text > ""
        txtNum8.Visible = lblNum8Name.Text > ""
        txtText1.Visible = lblText1Name.Text > ""
        txtText2.Visible = lblText2Name.Text > ""
        txtText3.Visible = lblText3Name.Text > ""
        txtText4.Visible = lblText4Name.Text > ""

        ' The warning appears when a test is chosen but neither the first number name nor the
        ' first text name is set.
        lblWarning.Visible = lblNum1Name.Text = "" And lblText1Name.Text = "" And txtPrIX.Text > ""
bye:
        Exit Sub
bye2:
        Hed = "Error in Sub DisplayFields in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        Resume bye
        Resume
    End Sub

    Private Function EscapeQuotes(ByVal value As Object) As String

        ' Prefixing "" turns Nothing into an empty string. Doubling single quotes lets the value
        ' sit inside a quoted SQL literal; for example, a'b becomes a''b.
        Return Replace("" & value, "'", "''")

    End Function

    Private Sub Data_ModifiedChanged( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                    ) Handles txtNum1.ModifiedChanged, txtNum2.ModifiedChanged, _
                        txtNum3.ModifiedChanged, txtNum4.ModifiedChanged, _
                        txtNum5.ModifiedChanged, txtNum6.ModifiedChanged, _
                        txtNum7.ModifiedChanged, txtNum8.ModifiedChanged, _
                        txtText1.ModifiedChanged, txtText2.ModifiedChanged, _
                        txtText3.ModifiedChanged, txtText4.ModifiedChanged

        BindNavSaveItem.Enabled = True
        ' Resetting Modified lets the next edit raise ModifiedChanged again; sender is late-bound
        ' here.
        sender.modified = False

    End Sub

    Private Sub frmTestGeneric_Deactivate( _
                    ByVal sender As Object, _
                    ByVal e As System.EventArgs _
                    ) Handles Me.Deactivate

        Call SaveWindowState(Me, "", myFormNo)

    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged

        ' Keeps the caption in step with the sample shown, using the same formula as Activated.
        Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text

    End Sub

    Sub LoadData()

        On Error GoTo bye
        fLoading = True
        ' Unlike LoadDataExt alone, this empties GenResults first, so only the rows matching
        ' gWhere remain.
        LabbieDataSet2.GenResults.Clear()
        LoadDataExt()
byeExit:
        Exit Sub
bye:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Me.Name)
        Resume byeExit
        Resume

    End Sub

    Sub LoadDataExt()

        On Error GoTo bye2
        'Simply (re-)loads the current record

        Msg = "Please copy (use Ctrl+Insert) and forward error message along"
        Msg += " with the Log file to the developers at support@vendor.example"

        fLoading = True

        'It seems safer to do this second step programmatically:
        SQL = "SELECT * FROM GenResults"
        ' An empty gWhere loads every result row.
        If gWhere > "" Then SQL += " WHERE " & gWhere

        'Adapter will populate the temp table - I'm open to suggestion here:
        Dim adp As New OleDb.OleDbDataAdapter(SQL, ConStr)
        ' Fill adds to the rows already in GenResults; if the table has a primary key, rows with
        ' an existing key are refreshed instead of duplicated.
        adp.Fill(Me.LabbieDataSet2.GenResults)
        adp = Nothing

        fLoading = False

        DisplayFields()
bye:
        Exit Sub
bye2:
        ' ErrMsg gets the error text, while Msg, set at the top, supplies the closing request.
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        GetDataSetErrors(LabbieDataSet2)
        MsgBox(ErrMsg & vbLf & vbLf & "Error caused by data corruption. " & Msg, _
               MsgBoxStyle.Exclamation, "Error in Sub LoadDataExt in " & Me.Name)
        Resume bye
        Resume

    End Sub

End Class
