' Enters and edits hydrometer test results: one Hydro record per sample, with its timed readings
' shown in a grid bound through HydroTimesBindingSource2. Load lists recent job-type-2 samples
' that have no Hydro row yet, starts with empty Hydro and HydroTimes tables, fills the lookup
' lists and adds one blank Hydro record. Pressing Enter in the sample box either moves to a loaded
' record, loads a saved one, or puts the typed sample on the blank record. OK and the save button
' both save through SaveAllOK. Option Compare Text makes every string comparison here
' case-insensitive.
Option Compare Text

Imports System.Data.OleDb
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmTestHydro
    Inherits System.Windows.Forms.Form

    Private Sub form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' The caption is rebuilt on each activation, so it follows the form number and whichever
        ' sample is current.
        Text = Parse(Text, ":") & ": " & CStr(myFormNo) & " - " & txtSampleIX.Text
        MDImain.tsbSearch.Enabled = True
        gSearch = "Search " & Text
        gSearchType = "Tests"
        fLoading = False

    End Sub

    Private Sub form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo Catch_Exception

        ErrMsg = "Loading data"

        SamplesTableAdapter.Connection.ConnectionString = ConStr
        ' The left join with "Hydro.SampleIX Is Null" keeps only samples that have no results yet.
        ' The cutoff is two months back, so if today is the 20th, samples made on or before the
        ' 20th two months earlier are left out.
        SQL = "SELECT Samples.SampleIX"
        SQL &= " FROM Jobs INNER JOIN (Samples LEFT JOIN Hydro ON Samples.SampleIX = Hydro.SampleIX)"
        SQL &= " ON Jobs.JobID = Samples.JobID WHERE Hydro.SampleIX Is Null AND"
        SQL &= " Samples.DateMade > #" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "# AND Jobs.JobType=2"
        SQL &= " ORDER BY Samples.SampleIX"
        Dim dsSamples As New OleDbDataAdapter(SQL, ConStr)
        dsSamples.Fill(LabbieDataSet2.Samples)

        HydroTableAdapter.Connection.ConnectionString = ConStr
        ' Both result tables start empty, so the form never opens showing results that were saved
        ' before.
        LabbieDataSet2.Hydro.Clear()
        HydroTimesTableAdapter.Connection.ConnectionString = ConStr
        LabbieDataSet2.HydroTimes.Clear()

        LookupTinsTableAdapter.Connection.ConnectionString = ConStr
        LookupTinsTableAdapter.Fill(LabbieDataSet2.LookupTins)

        ErrMsg = "Setting Default Values"
        ' New Hydro rows are stamped with today's date, and this includes the blank record added
        ' below.
        LabbieDataSet2.Hydro.TestDateColumn.DefaultValue = Today
        ' The tester list offers only names that appear on tests dated within the last three
        ' months.
        SQL = "SELECT DISTINCT Tester FROM Hydro"
        SQL &= " WHERE TestDate>#" & VB6.Format(Today.AddMonths(-3), "yyyy-mm-dd") & "#"
        SQL &= " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)

        SQL = "SELECT DISTINCT Hydrometer FROM HydroCorrections"
        SQL &= " ORDER BY Hydrometer"
        SetComboDataList(cboHydrometer, SQL)
        SQL = "SELECT DISTINCT Cylinder FROM HydroCorrections"
        SQL &= " ORDER BY Cylinder"
        SetComboDataList(cboCylinder, SQL)

        ErrMsg = "Adding Default Record"
        FollowParent(HydroTimesBindingSource2)
        ' The form opens on this blank record, which waits for a sample number.
        HydroBindingSource.AddNew()
        ' Mono's grid bound its columns before the readings list knew its fields: bind it again.
        dgvHydroData.DataSource = Nothing
        dgvHydroData.DataSource = HydroTimesBindingSource2

        ' fLoading stays true while the boxes are reset, and Cleanup clears it again.
        fLoading = True

        cboSampleGoTo.SelectedIndex = -1
        ' Mono's box keeps the first sample's text and picks it again as it loses focus: no test until the user picks one.
        cboSampleGoTo.Text = ""
        ' The default tester is the name saved when the form last closed, falling back to gUser.
        cboTester.Text = GetSetting("Labbie", Name, "Tester", gUser)

        SetGridColNames()
        D422Table3Values()
        BindNavSaveItem.Enabled = False

Cleanup:
        ErrMsg = ""
        fLoading = False
        Cursor.Current = Cursors.Default

        Exit Sub

Catch_Exception:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Cleanup

    End Sub

    ''' <summary>
    ''' Renames each grid column to its data property name, so columns can be reached by field name.
    ''' It also fixes the row height.
    ''' </summary>
    Private Sub SetGridColNames()
        Dim NumberOfColumns As Integer
        NumberOfColumns = dgvHydroData.Columns.Count
        For i As Integer = 0 To NumberOfColumns - 1
            tmp = dgvHydroData.Columns(i).DataPropertyName
            dgvHydroData.Columns(i).Name = tmp
        Next
        dgvHydroData.RowTemplate.Height = 18
        tmp = ""
    End Sub

    Private Sub form_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo Catch_Exception

        gReportType = ""
        ' Only a non-empty tester is saved, because the greater-than test passes for any text that
        ' is not empty.
        If cboTester.Text > "" Then SaveSetting("Labbie", Name, "Tester", cboTester.Text)
        ' The first form instance uses its Name alone as the section. Later instances add their
        ' number, so instance 2 uses Name followed by "2".
        DeleteSetting("Labbie", Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")

Cleanup:
        ErrMsg = ""

        Exit Sub

Catch_Exception:
        Hed = "Error in Sub form_Closed in " & Me.Name
        Msg = ErrorToString()
        ' DeleteSetting fails with error 5 when the InUse key is not there, so the message names
        ' that key.
        If Err.Number = 5 Then           'Invalid Proc Call
            Msg &= vbLf & "Labbie " & Me.Name & myFormNo & " InUse"
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Cleanup

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        fLoading = True
        ' A record with no sample number is the unused blank row, and cancelling it keeps it out
        ' of the dataset.
        If txtSampleIX.Text = "" Then HydroBindingSource.CancelEdit()
        Me.Close()

    End Sub

    Private Sub cmdOK_Click(sender As System.Object, e As System.EventArgs) Handles cmdOK.Click

        If SaveAllOK() Then
            fLoading = True
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when every step finishes. Any error shows the step held in ErrMsg, returns
    ''' False and leaves the dataset unaccepted.
    ''' </summary>
    Function SaveAllOK() As Boolean
        On Error GoTo Catch_Exception

        fLoading = True
        ErrMsg = "Starting Function SaveAllOK"

        If txtSampleIX.Text = "" Then HydroBindingSource.CancelEdit()
        ' Validate makes the focused control commit its value before the edits are ended.
        Validate()
        ErrMsg = "HydroBindingSource.EndEdit"
        WriteBoundValues(HydroBindingSource)
        HydroBindingSource.EndEdit()
        ErrMsg = "HydroTimesBindingSource.EndEdit"
        HydroTimesBindingSource2.EndEdit()

        ErrMsg = "HydroTableAdapter.Update"
        ' Hydro rows are written before HydroTimes rows, so each sample record is sent ahead of
        ' its readings.
        HydroTableAdapter.Update(LabbieDataSet2.Hydro)
        ErrMsg = "HydroTimesTableAdapter.Update"
        HydroTimesTableAdapter.Update(LabbieDataSet2.HydroTimes)

        ErrMsg = "LabbieDataSet2.AcceptChanges"
        ' AcceptChanges marks every row as unchanged, so the next save does not send the same rows
        ' again.
        LabbieDataSet2.AcceptChanges()
        BindNavSaveItem.Enabled = False
        SaveAllOK = True

Cleanup:
        ErrMsg = "Disposing"
        fLoading = False
        ErrMsg = ""
        Exit Function

Catch_Exception:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = "Error " & CStr(Err.Number) & vbLf & ErrorToString & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume Cleanup

    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click

        If SaveAllOK() Then BindNavSaveItem.Enabled = False

    End Sub

    ''' <summary>
    ''' Before moving first, moving back or adding a record, the blank row is dropped if it never
    ''' received a sample.
    ''' </summary>
    Private Sub BindingNavigatorMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorAddNewItem.Click

        If txtSampleIX.Text = "" Then HydroBindingSource.CancelEdit()

    End Sub

    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown
        On Error GoTo Catch_Exception

        If e.KeyCode = Keys.Enter Then
            ' Enter first looks among the Hydro rows already loaded, and Find returns -1 when the
            ' sample is not among them.
            Dim pos As Integer = HydroBindingSource.Find("SampleIX", cboSampleGoTo.Text)
            If pos = -1 Then
                Dim comboSearch As String = cboSampleGoTo.Text
                ' When the typed sample is already the current record, there is nothing to do.
                If comboSearch = txtSampleIX.Text Then Exit Sub
                SQL = "SELECT SampleIX FROM Samples"
                ' Single quotes are doubled for the SQL literal, so A'1 becomes 'A''1'.
                SQL &= " WHERE SampleIX='" & Replace(comboSearch, "'", "''") & "'"
                tmp = LookupString(SQL)
                ' An empty lookup result is taken to mean the sample is not registered.
                If tmp = "" Then
                    Msg = "Sample " & comboSearch & " is not Registered.  Please check your typing."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Go To Sample: It does not exist.")
                    Exit Sub
                End If
                SQL = "SELECT SampleIX from Hydro WHERE SampleIX='" & Replace(comboSearch, "'", "''") & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then
                    Msg = "No Hydrometer data has been saved for Sample " & comboSearch & " as yet."
                    Msg &= " Would You like to enter the Data now?"
                    If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Enter Test Results?") <> MsgBoxResult.Yes Then Exit Sub
                    ' If the current record already has a sample, a new row is added; otherwise
                    ' the blank row is reused just by setting its sample.
                    If txtSampleIX.Text > "" Then AddNewRow(HydroBindingSource)
                    txtSampleIX.Text = comboSearch
                    StatusBarSet("Added New Hydro for Sample " & comboSearch)
                    Exit Sub
                End If
                If txtSampleIX.Text = "" Then HydroBindingSource.CancelEdit()
                ' The filter is set in gWhere before LoadDataExt runs. The row's position is then
                ' found again with Find, because it is only known after the load.
                gWhere = "SampleIX='" & Replace(comboSearch, "'", "''") & "'"
                LoadDataExt()
                StatusBarSet("Loaded Existing Hydro for Sample " & comboSearch & " from Database.")
                pos = HydroBindingSource.Find("SampleIX", comboSearch)
                HydroBindingSource.Position = pos
            Else
                ' The blank row is cancelled before moving, which may shift positions, so Find is
                ' done first against the rows as they stand.
                If txtSampleIX.Text = "" Then HydroBindingSource.CancelEdit()
                HydroBindingSource.Position = pos
            End If
        End If

Cleanup:
        Exit Sub

Catch_Exception:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Cleanup

    End Sub

End Class
