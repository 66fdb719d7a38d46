Option Compare Text

Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmAsphaltTests
    Inherits System.Windows.Forms.Form

#Region "Common Routines"

    Private Sub form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        '*** Form Activate code common to (nearly) all data forms -  10 June 2007 ***
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text  ' Put form name and number in title bar
        MDImain.tsbSearch.Enabled = True
        gSearch = "Search " & Text   'Used to enable Searching & Sorting Menu item is clicked
        gSearchType = "Tests"
        fLoading = False    '*** Stop form Load & Activate overlapping
    End Sub

    Private Sub form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '*** Form Open/Load code mostly common to all data forms ***
        On Error GoTo ErrHandler
        ErrMsg = "Loading data"

        AsphaltTestsTableAdapter.Connection.ConnectionString = ConStr ' Set Access target to the current database
        LabbieDataSet2.AsphaltTests.Clear()
        ErrMsg = "Setting Default Values"
        ' This must be set before the AddNew below so the first blank row also gets today's
        ' TestDate.
        LabbieDataSet2.AsphaltTests.TestDateColumn.DefaultValue = Today

        SQL = "SELECT DISTINCT TesterBRD FROM AsphaltTests"
        ' The Access date literal uses the month name, so day and month cannot be swapped. Only
        ' testers with a test in the last 91 days are offered.
        SQL &= " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL &= " ORDER BY TesterBRD"
        ' Set the type ahead of combo Boxes
        SetComboDataList(cboTesterBRD, SQL)

        SQL = "SELECT DISTINCT TesterRice FROM AsphaltTests"
        SQL &= " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL &= " ORDER BY TesterRice"
        ' Set the type ahead of combo Boxes
        SetComboDataList(cboTesterRice, SQL)

        SQL = "SELECT DISTINCT TesterITS FROM AsphaltTests"
        SQL &= " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL &= " ORDER BY TesterITS"
        ' Set the type ahead of combo Boxes
        SetComboDataList(cboTesterITS, SQL)

        ErrMsg = "Adding Default Record"
        ' The form opens on a blank row. An empty txtSampleIX marks it as unused, and the cancel,
        ' move and go-to paths discard it with CancelEdit.
        AsphaltTestsBindingSource.AddNew() '*** Add new record to binding source

        ' fLoading stays True from here to NormalExit, so setting SelectedIndex and the tester
        ' texts below does not fire the go-to handler. NormalExit clears it whether loading
        ' succeeds or fails.
        fLoading = True   ' Stop combo Type ahead etc

        '*** Populate the "Goto SampleID" list with samples of job type 4 made in the last 2 months that have no Asphalt tests
        SQL = "SELECT Samples.SampleIX FROM Jobs"
        SQL &= " INNER JOIN (Samples LEFT JOIN AsphaltTests ON Samples.SampleIX = AsphaltTests.SampleIX)"
        SQL &= " ON Jobs.JobID = Samples.JobID WHERE ((AsphaltTests.SampleIX) Is Null)"
        ' The ISO date form is also unambiguous in Access. The LEFT JOIN with Is Null keeps only
        ' samples of job type 4, made after two months ago, that have no AsphaltTests row at all.
        SQL &= " AND ((Samples.DateMade)> #" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "#) AND ((Jobs.JobType)=4)"
        SQL &= " ORDER BY Samples.SampleIX"
        SetComboDataList(cboSampleGoTo, SQL)
        ' No sample is preselected. The SelectedIndexChanged this raises returns at once because
        ' fLoading is True.
        cboSampleGoTo.SelectedIndex = -1

        ' If no tester was saved for this form, the current user (gUser) is shown instead.
        cboTesterBRD.Text = GetSetting("Labbie", Me.Name, "TesterBRD", gUser)     'Restore last used tester from registry
        cboTesterRice.Text = GetSetting("Labbie", Me.Name, "TesterRice", gUser)     'Restore last used tester from registry
        cboTesterITS.Text = GetSetting("Labbie", Me.Name, "TesterITS", gUser)     'Restore last used tester from registry

        ' Save is disabled until a measurement box is edited.
        BindNavSaveItem.Enabled = False
        LockEditControls(True)
NormalExit:
        ErrMsg = ""
        fLoading = False
        Cursor.Current = Cursors.Default
        Exit Sub
ErrHandler:
        Hed = "Error in Sub form_Load in " & Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume NormalExit
        Resume
    End Sub

    Private Sub form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '*** Form Close code common to most data forms ***
        On Error GoTo ErrHandler

        gReportType = ""    ' Clear this so we don't get infinite loop with Case It gets set to Reviewed

        ' Blank tester boxes are not written, so a remembered tester name survives a session in
        ' which the box was left empty.
        If cboTesterBRD.Text > "" Then SaveSetting("Labbie", Me.Name, "TesterBRD", cboTesterBRD.Text)
        If cboTesterITS.Text > "" Then SaveSetting("Labbie", Me.Name, "TesterITS", cboTesterITS.Text)
        If cboTesterRice.Text > "" Then SaveSetting("Labbie", Me.Name, "TesterRice", cboTesterRice.Text)

NormalExit:
        ErrMsg = ""
        Exit Sub
ErrHandler:
        Hed = "Error in Sub form_Closing in " & Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume NormalExit
        Resume
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        fLoading = True       ' Stop combo Type ahead etc
        ' Dropping the blank row keeps an empty record from remaining in the table.
        If txtSampleIX.Text = "" Then AsphaltTestsBindingSource.CancelEdit()        'Cancel creation of blank record
        Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If SaveAllOK() Then
            ' SaveAllOK always ends with fLoading False, so it is set again to keep guarded
            ' handlers quiet while the form closes.
            fLoading = True     ' Stop combo Type ahead etc
            Close()
        End If
    End Sub

    Public Function SaveAllOK() As Boolean

        On Error GoTo ErrHandler

        ' Handlers that test fLoading, such as cboSampleGoTo_SelectedIndexChanged, do nothing
        ' until NormalExit clears it.
        fLoading = True     ' Stop CurrentChanged event

        ErrMsg = "Starting Function SaveAllOK"

        ' Yes returns False and leaves the form open. No discards the unnumbered new row and goes
        ' on to save any other changed rows.
        If txtSampleIX.Text = "" Then
            Msg = "No Sample Number!"
            Msg &= vbLf & "Do you want to Cancel the Save so that you can choose a Sample Number? "
            Msg &= vbLf & "Click 'No' to lose this Sample's data, and save anything else."
            If MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Cancel Save due to lack of Sample Number?") = vbYes Then
                SaveAllOK = False
                GoTo NormalExit
            Else
                AsphaltTestsBindingSource.CancelEdit()
            End If
        End If
        Validate()  ' Needed to update Group totals befor EndEdit

        ErrMsg = "AsphaltTestsBindingSource.EndEdit"
        ' EndEdit commits the current row into the table first. Update then writes every added,
        ' changed or deleted row in AsphaltTests, not only the current one.
        WriteBoundValues(AsphaltTestsBindingSource)
        AsphaltTestsBindingSource.EndEdit()
        ErrMsg = "AsphaltTestsTableAdapter.Update"
        AsphaltTestsTableAdapter.Update(LabbieDataSet2.AsphaltTests)

        StatusBarSet("Asphalt Tests saved")
        SaveAllOK = True
' Reached on success, on a cancelled save, and after an error, so fLoading is always restored.
NormalExit:
        ErrMsg = ""
        fLoading = False     ' Enable CurrentChanged event
        Exit Function
ErrHandler:
        Hed = "Failed to Save - Function SaveAllOK in " & Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume NormalExit
        Resume
    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        If SaveAllOK() Then
            ' Save stays disabled until Data_ModifiedChanged sees the next edit.
            BindNavSaveItem.Enabled = False
        End If
    End Sub

    Private Sub BindingNavigatorMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click, BindingNavigatorPositionItem.Validated
        '************************************************************************************
        'This event occurs BEFORE a movement of the BindingSource CurrnetItem
        '************************************************************************************
        If txtSampleIX.Text = "" Then AsphaltTestsBindingSource.CancelEdit()        'Cancel creation of blank record
    End Sub

    ''' <summary>
    ''' This also runs on Shown, so the first record displayed starts with edit controls locked, as
    ''' does every record moved to or added.
    ''' </summary>
    Private Sub CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AsphaltTestsBindingSource.CurrentChanged, Me.Shown
        '************************************************************************************
        'This event occurs AFTER a movement of the BindingSource CurrnetItem or Addition of a New item
        '************************************************************************************
        Msg = "chkGroup11.Checked=" & chkGroup11.Checked
        Msg &= vbLf & "txtGroup1.Text=" & txtGroup1.Text
        LockEditControls(True)
    End Sub

#End Region

#Region "Data Specific Routines"

    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown
        'Used to move to a particular Sample's Test results.
        'If the Sample is not in the collection... suggest moving to the Sample Form in order to add the Sample.
        On Error GoTo ErrHandler
        Dim i As Integer, tmp As String
        ' Down and Enter both move focus to the BRD tester box. Other keys leave without action.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            cboTesterBRD.Focus()
            GoTo NormalExit
        ElseIf e.KeyCode <> Keys.Enter Then
            Exit Sub                'Only want to action Enter key press now
        End If
        '*** Key pressed was Enter... try to find entry or + additional text in combo... ok save data
        i = AsphaltTestsBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        If i = -1 Then
            Select Case cboSampleGoTo.Text
                Case txtSampleIX.Text
                    GoTo NormalExit           'Already at that record 
                Case Else
                    SQL = "SELECT SampleIX FROM Samples"
                    SQL &= " WHERE SampleIX='" & Replace(cboSampleGoTo.Text, "'", "''") & "'"
                    tmp = LookupString(SQL)
                    If tmp = "" Then
                        Msg = "Sample " & cboSampleGoTo.Text & " is not Registered.  Please check your typing."
                        MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Go To Sample: It does not exist.")
                        GoTo NormalExit
                    Else
                        ' Sample exists, so check if there is already an Asphalt Test for it, Or offer to create one!
                        SQL = "SELECT SampleIX from AsphaltTests WHERE SampleIX='" & Replace(cboSampleGoTo.Text, "'", "''") & "'"
                        tmp = LookupString(SQL)
                        If tmp = "" Then
                            Msg = "No Asphalt Tests have been saved for Sample " & cboSampleGoTo.Text & " as yet."
                            Msg &= " Would You like to enter the Data now?"
                            If MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Enter Test Results?") = MsgBoxResult.Yes Then
                                If txtSampleIX.Text > "" Then AddNewRow(AsphaltTestsBindingSource)
                                txtSampleIX.Text = cboSampleGoTo.Text       ' Put the New Sample ID into the new record... 
                                StatusBarSet("Added New Asphalt Test for Sample " & cboSampleGoTo.Text)     ' Force notice in status Bar
                                GoTo NormalExit
                            Else
                                GoTo NormalExit
                            End If
                        Else
                            '*** Found Sample's Asphalt Test record... Move to the record!
                            If txtSampleIX.Text = "" Then AsphaltTestsBindingSource.CancelEdit()        'Cancel creation of blank record
                            gWhere = "SampleIX='" & Replace(cboSampleGoTo.Text, "'", "''") & "'"
                            LoadDataExt()
                            StatusBarSet("Loaded Existing AsphaltTests for Sample " & cboSampleGoTo.Text & " from Database.")
                            i = AsphaltTestsBindingSource.Find("SampleIX", cboSampleGoTo.Text)         ' Find the desired record
                            AsphaltTestsBindingSource.Position = i      ' and move to it.
                        End If
                    End If
            End Select
        Else
            '*** Found SAample's existing Test record... Move to the record!
            If txtSampleIX.Text = "" Then AsphaltTestsBindingSource.CancelEdit()        'Cancel creation of blank record
            AsphaltTestsBindingSource.Position = i  'Already at that record... make sure it is displayed!
        End If
NormalExit:
        Exit Sub
ErrHandler:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume NormalExit
        Resume
    End Sub

    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        'Used to move to a particular sample's record.
        'If the Sample is not in the collection... suggest moving to the Sample Form in order to add the Sample.
        On Error GoTo ErrHandler
        Dim i As Integer, tmp As String, bTmp As String, rTmp As String, iTmp As String
        ' Selection changes made while loading, saving or closing are ignored.
        If fLoading Then GoTo NormalExit
        ' Cleared text is ignored rather than looked up.
        If cboSampleGoTo.Text = "" Then GoTo NormalExit
        i = AsphaltTestsBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        If i = -1 Then
            ' AddNew moves the bound controls to a fresh row, which would wipe the tester names
            ' shown. They are kept here and put back only if not blank.
            bTmp = cboTesterBRD.Text
            rTmp = cboTesterRice.Text
            iTmp = cboTesterITS.Text
            ' Not Found.... ok let's go and add one...
            If txtSampleIX.Text > "" Then AddNewRow(AsphaltTestsBindingSource)    'Save current record is data has been entered
            txtSampleIX.Text = cboSampleGoTo.Text       ' Put the New Sample ID into the new record... 
            If bTmp > "" Then cboTesterBRD.Text = bTmp   'Restore unsaved values
            If rTmp > "" Then cboTesterRice.Text = rTmp   'Restore unsaved values
            If iTmp > "" Then cboTesterITS.Text = iTmp   'Restore unsaved values
            ' A new row is unlocked for entry at once. Moving to an existing row below locks it
            ' again.
            LockEditControls(False)
            MsgBox("Added New Test for Sample " & txtSampleIX.Text, MsgBoxStyle.Information, "New Asphalt Briquette Tests.")
        Else
            '*** Already at that record... make sure it is displayed!
            If txtSampleIX.Text = "" Then AsphaltTestsBindingSource.CancelEdit()        'Cancel creation of blank record
            AsphaltTestsBindingSource.Position = i
            LockEditControls(True)
        End If
NormalExit:
        Exit Sub
ErrHandler:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume NormalExit
        Resume
    End Sub

    ''' <summary>
    ''' Binding errors are reported with the exception text and the sample being shown.
    ''' </summary>
    Private Sub AsphaltTestsBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles AsphaltTestsBindingSource.DataError
        Msg = e.Exception.ToString()
        Msg &= vbLf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, MsgBoxStyle.Information, "AsphaltTestsBindingSource_DataError")
    End Sub

    Private Sub txtTotMass_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Any change to a measurement enables Save. Resetting Modified to False lets the next edit
    ''' raise ModifiedChanged again. Without the reset, only the first edit would be seen.
    ''' </summary>
    Private Sub Data_ModifiedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLength.ModifiedChanged, txtDiam.ModifiedChanged, txtLoadP.ModifiedChanged, txtMassD.ModifiedChanged, txtMassA.ModifiedChanged, txtMassB.ModifiedChanged, txtMassC.ModifiedChanged
        BindNavSaveItem.Enabled = True
        sender.modified = False     ' retore defualt setting
    End Sub

    ''' <summary>
    ''' Text changes from moving between records also land here, so CalcdRice is reset on navigation
    ''' as well as on typing.
    ''' </summary>
    Private Sub DataRice_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassA.TextChanged, txtMassB.TextChanged, txtMassD.TextChanged, txtMassC.TextChanged
        CalcdRice = False
    End Sub

#End Region

End Class
