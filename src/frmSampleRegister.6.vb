' Drives the job header of a sample-register form: choosing a client filters its projects,
' choosing a project rebuilds the job reference, checkbox list and billing grid, and new clients
' or projects are made in modal dialogs whose results come back through shared module variables.
' Form-level flags gate the handlers: fLoading and fMoving stop cascades while records load or the
' navigator moves, fAdding limits project prompts to new jobs, and fFirstProject controls the
' project reset. The save button's Enabled state doubles as the unsaved-changes flag that SaveAsk
' reads. Most handlers share one error pattern that shows the error and lets the user abort, retry
' or ignore.
Option Compare Text
Option Explicit On
Partial Public Class frmSampleRegister
    Inherits System.Windows.Forms.Form

#Region " JOB AND JOB REFERENCE "
    ''' <summary>
    ''' Marks that the user has clicked the client list, so the lost-focus check below runs only
    ''' after a click and not after focus merely passes through.
    ''' </summary>
    Private Sub cboClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.Click
        fClient = True
    End Sub

    Private Sub cboClient_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.LostFocus
        On Error GoTo LocalError

        If fClient = True Then
            Dim sb As Integer = cboClient.FindStringExact(tmp)
            ' A null SelectedValue means the typed text matches no client, because the list is
            ' bound to the Clients table.
            If IsNothing(cboClient.SelectedValue) Then
                'Trying to add an item that doesn't exist!
                tmp = cboClient.Text
                ' Under Option Compare Text, comparing with "" this way is true for any non-empty
                ' text.
                If tmp > "" Then
                    Msg = "Do you want to enter a new CLIENT " & vbLf & ControlChars.Quote & tmp & ControlChars.Quote & " ?"
                    If MsgBoxResult.Yes = MsgBox(Msg, vbQuestion + vbYesNo, "Create New Client?") Then
                        Dim frm As New frmClient
                        frm.fAddNewClient = True
                        frm.ShowDialog()
                        ' The Clients table is refilled after the dialog closes so a client saved
                        ' there is in the list before it is selected by the typed text.
                        Me.ClientsTableAdapter.Fill(Me.LabbieDataSet2.Clients)
                        cboClient.SelectedValue = tmp
                        cboClient.Focus()
                    Else
                        Me.cboClient.ResetText()
                        Me.cboClient.Focus()
                        ' Declining clears the entry and disables the job controls, because a job
                        ' without a client cannot go further.
                        EnableControls(False)
                    End If
                End If
            End If
        End If

ExitHere:
        On Error Resume Next
        ErrMsg = ""
        Exit Sub

LocalError:
        Hed = "Error in Sub cboClient_LostFocus in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        If ErrMsg > "" Then Msg = Msg & vbLf & ErrMsg
        ' Abort jumps to ExitHere, Retry runs the failing statement again and Ignore carries on
        ' with the next one. ErrMsg, if a step set it, adds context and is cleared at ExitHere.
        Select Case MsgBox(Msg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume ExitHere
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
        Exit Sub

    End Sub

    Private Sub cboClient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        'GET THE PROJECTS FOR THIS CLIENT
        If fLoading = True Then Exit Sub
        On Error GoTo LocalError
        If IsNothing(cboClient.SelectedValue) Then
            GoTo ExitHere
        End If
        Me.txtClientIX.Text = Me.cboClient.SelectedValue

        With Me.ProjectsBindingSource
            ' Clearing first makes the binding source rebuild its list even when the new filter
            ' text equals the old.
            .Filter = ""
            ' Single quotes are doubled so the value stays one string literal in the filter
            ' expression, e.g. O'Brien becomes ClientIX='O''Brien'.
            .Filter = "ClientIX='" & Replace(cboClient.SelectedValue, "'", "''") & "'"
        End With

        ' While navigating, the project list is still filtered to the record's client, but none of
        ' the prompts, focus changes or grid rebuilds below run.
        If fMoving Then Exit Sub

        LogSetStatus(2, "Client=" & cboClient.Text, 0)
        If Me.cboProject.Items.Count > 0 Then
            If fFirstProject = True Then
                ' Going to -1 and then 0 makes the change event fire even when the first project
                ' was already selected.
                cboProject.SelectedIndex = -1
                cboProject.SelectedIndex = 0
            End If
            cboProject.Enabled = True
            Me.cmdProjects.Enabled = True
            cboProject.Focus()
            EnableControls(True)
            JobReference()
            CheckBoxListSetupForProject(False)
            BillingGridUpdate()
            SetCheckBoxDefaults()
            LogSetStatus(2, "Client=" & cboClient.Text & ", Project=" & cboProject.Text & ", Job=" & txtJobID.Text, 0)
        Else
            'this client has no projects, you should probably add one.
            MaybeClearOurRef()
            Msg = cboClient.Text & " does not have any projects."
            Msg = Msg & vbLf & "Would you like to enter a new project now?"
            ' The project dialog is offered only when the client has no projects at all.
            ' Cancelling keeps the project button disabled.
            If MsgBoxResult.Ok = MsgBox(Msg, vbQuestion + vbOKCancel, "Create New Project?") Then
                EnterNewProject("")
            Else
                Me.cmdProjects.Enabled = False
            End If
        End If

ExitHere:
        On Error Resume Next
        ErrMsg = ""
        Exit Sub

LocalError:
        Hed = "Error in Sub cboClient_SelectedIndexChanged in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        If ErrMsg > "" Then Msg = Msg & vbLf & ErrMsg
        Select Case MsgBox(Msg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume ExitHere
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
        Exit Sub

    End Sub

    Private Sub ChangedJob()
        Me.BindNavSaveItem.Enabled = True
        ' Edit stamps start only once the job is more than two minutes old, so the first entry of
        ' a new job is not marked as edited. Example: created 10:00, changed 10:03 gives a
        ' difference of 3 and the stamp is set. txtCreated must hold text that CDate can parse.
        If DateDiff(DateInterval.Minute, CDate(txtCreated.Text), Now) > 2 Then
            txtEdited.Text = Now
            txtEditedBy.Text = gUser
        End If
    End Sub

    Private Sub cmdEnterSamples_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnterSamples.Click
        Me.dgvSamples.Visible = True
    End Sub

    ''' <summary>
    ''' One handler for all header text boxes. Any change enables Save, which is what SaveAsk
    ''' checks.
    ''' </summary>
    Private Sub ChangedText(ByVal sender As Object, ByVal e As System.EventArgs) Handles EngSpecTextBox1.ModifiedChanged, SubcontTextBox1.ModifiedChanged, WeatherTextBox.ModifiedChanged, MadeByTextBox1.ModifiedChanged, DelivByTextBox1.ModifiedChanged, txtContactCell.ModifiedChanged, txtContactName.ModifiedChanged, txtPosition.ModifiedChanged, txtTemp.ModifiedChanged, txtKm.ModifiedChanged
        ChangedJob()
    End Sub

    ''' <summary>
    ''' [Event] names the pending action in the prompt, and CanCancel adds a Cancel button. The
    ''' result is False when Save is disabled or the user answers No, and True for Yes or Cancel.
    ''' </summary>
    Public Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean
        On Error GoTo LocalError
        If Me.BindNavSaveItem.Enabled = True Then
            Dim Choices As Integer
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg = Msg & vbLf & "If you do not save, your changes will be lost!"
            If CanCancel = True Then
                Msg = Msg & vbLf & "(Cancel to stop " & [Event] & ")"
                Choices = vbYesNoCancel
            Else
                Choices = vbYesNo
            End If
            Select Case MsgBox(Msg, vbExclamation + Choices, "Save Data Now?")
                Case MsgBoxResult.Yes
                    SaveAsk = Not SaveDataChanges()
                    SaveAsk = True
                Case MsgBoxResult.Cancel
                    SaveAsk = True
            End Select
        End If

ExitHere:
        Exit Function

LocalError:
        MsgBox(ErrorToString(), vbExclamation, "Error in Function SaveAsk in " & Me.Name)
        Resume ExitHere

    End Function

    Private Sub dtpDateGotSamples_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDateGotSamples.ValueChanged
        If fMoving Then Exit Sub
        On Error GoTo LocalError

        ' The job reference is rebuilt only when the new date falls in a different year (setting
        ' 1) or month (setting 2) from dtpDateOnSite. The on-site date still holds the previous
        ' value here because it is overwritten further down.
        Select Case JobResetEvery
            Case 1 'yearly
                If Year(dtpDateGotSamples.Value) <> Year(dtpDateOnSite.Value) Then
                    JobReference()
                End If
            Case 2 'monthly
                If Month(dtpDateGotSamples.Value) <> Month(dtpDateOnSite.Value) Then
                    JobReference()
                End If
        End Select

        ' The made date is kept one day before the received date, e.g. received 10 May gives made
        ' 9 May.
        dtpDateMade.Value = dtpDateGotSamples.Value.AddDays(-1)

        dtpDateOnSite.Value = dtpDateGotSamples.Value
        dtpDateOnSite.Value = dtpDateGotSamples.Value

ExitHere:
        Exit Sub

LocalError:
        MsgBox(ErrorToString(), vbExclamation, "Error in Sub dtpDateGotSamples_ValueChanged in " & Me.Name)
        Resume ExitHere

    End Sub

    Private Sub cboProject_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProject.LostFocus
        On Error GoTo LocalError
        ' The typed project name is kept in the shared gWherOld, which EnterNewProject passes on
        ' to the project dialog.
        gWherOld = cboProject.Text
        If Not fLoading Then
            Dim lsb As Integer = Me.cboProject.FindStringExact(gWherOld)
            ' Only new jobs offer to create a project. This early exit also skips clearing
            ' fFirstProject.
            If Not fAdding Then Exit Sub
            ' FindStringExact returns -1 when no item matches the whole text, ignoring case.
            If lsb = -1 And gWherOld <> "" Then
                If MsgBoxResult.Yes = MsgBox("Do you want to add a new project named " & gWherOld & "?", vbYesNo + vbQuestion, Nothing) Then
                    EnterNewProject(gWherOld)
                Else
                    Me.cboProject.ResetText()
                End If
            End If
            ' Once the user has dealt with the project list, later client changes no longer force
            ' the first project.
            fFirstProject = False
        End If
ExitHere:
        On Error Resume Next
        ErrMsg = ""
        Exit Sub

LocalError:
        Hed = "Error in Sub cboProject_LostFocus in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        If ErrMsg > "" Then Msg = Msg & vbLf & ErrMsg
        Select Case MsgBox(Msg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume ExitHere
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
        Exit Sub

    End Sub
#End Region

#Region " Buttons and Menus and Controls "
    ''' <summary>
    ''' Data moves through shared variables: tmp carries the client value and gWherOld the proposed
    ''' name into the dialog. After it closes, gTransfer may name a project to select and gAction
    ''' decides whether the project list stays usable. Both are cleared first so values left by an
    ''' earlier dialog are not read as this one's.
    ''' </summary>
    Private Sub EnterNewProject(ByVal ProjName As String)
        Dim frm As New frmProjects
        tmp = cboClient.SelectedValue
        gWherOld = ProjName
        gAction = ""
        gTransfer = ""
        frm.fAddNewProject = True
        frm.ShowDialog()
        Me.cboProject.Refresh()
        ' The Projects table is refilled so a project saved in the dialog can be selected below.
        Me.ProjectsTableAdapter.Fill(Me.LabbieDataSet2.Projects)
        If gTransfer <> "" Then cboProject.SelectedValue = gTransfer
        If Not IsNothing(cboProject.SelectedValue) Then
            EnableControls(True)
            JobReference()
            CheckBoxListSetupForProject(False)
            BillingGridUpdate()
        End If
        If gAction > "" Then
            ' The controls stay usable only when gAction matches the selected project. In every
            ' other case focus returns to the client and the job controls are disabled.
            If cboProject.SelectedValue = gAction Then
                cboProject.Enabled = True
                cboProject.Focus()
                EnableControls(True)
            Else
                cboClient.Focus()
                cboProject.Enabled = False
                EnableControls(False)
            End If
        Else
            cboClient.Focus()
            cboProject.Enabled = False
            EnableControls(False)
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        On Error GoTo LocalError

        ' Cancel saves window and column layout but not data changes before closing.
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Me.Name, Me.dgvSamples)
        SaveColumnWidths(Me.Name, Me.dgvBilling)
        Me.Close()
        Me.Dispose()

ExitHere:
        Exit Sub

LocalError:
        MsgBox(ErrorToString(), vbExclamation, "Error in Sub cmdCancel_Click in " & Me.Name)
        Resume ExitHere
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SaveDataChanges()
        On Error GoTo LocalError
        If Me.LabbieDataSet2.HasChanges Then SaveDataChanges()
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Me.Name, Me.dgvSamples)
        SaveColumnWidths(Me.Name, Me.dgvBilling)
        I = Me.SplitContainer1.SplitterDistance
        ' The splitter position is saved with the other layout settings under this form's name so
        ' it can be restored later.
        SaveSetting("Labbie", Me.Name, "SplitWidth", CStr(I))
        Me.Close()

ExitHere:
        Exit Sub

LocalError:
        MsgBox(ErrorToString(), vbExclamation, "Error in Sub cmdOK_Click in " & Me.Name)
        Resume ExitHere
    End Sub

    Private Sub BindNavMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavMoveFirst.Click, BindNavMovePrevious.Click, BindNavMoveNext.Click, BindNavMoveLast.Click
        On Error GoTo LocalError
        fMoving = True
        ' A record with neither client nor project is treated as a blank new job and dropped
        ' before moving.
        If Me.cboProject.Text = Nothing And Me.cboClient.Text = Nothing Then Me.JobsBindingSource.RemoveCurrent()
        CheckBoxListGetData()
        fAdding = False
        EnableControls(True)
        fFirstProject = False
        ' gReportType tells other code whether the form is viewing samples or entering them;
        ' BindNavNewItem_Click sets the other value.
        gReportType = "ViewSample"
        CheckBoxListTickForSample(False)
ExitHere:
        Exit Sub

LocalError:
        MsgBox(ErrorToString(), vbExclamation, "Error in Sub BindNavMove_Click in " & Me.Name)
        Resume ExitHere
    End Sub

    Private Sub EnableControls(ByVal NAble As Boolean)
        ' cmdDuplicate's state stands for the whole group: if it already matches, nothing is
        ' changed. So a control adjusted on its own after a call, such as cboProject, keeps its
        ' state through later calls with the same value.
        If cmdDuplicate.Enabled = NAble Then Exit Sub

        cmdDuplicate.Enabled = NAble
        txtOurRef.Enabled = NAble
        txtYourRef.Enabled = NAble
        cboProject.Enabled = NAble
        dtpDateGotSamples.Enabled = NAble
        txtPosition.Enabled = NAble
        WeatherTextBox.Enabled = NAble
        txtTemp.Enabled = NAble
        dtpDateMade.Enabled = NAble
        MadeByTextBox1.Enabled = NAble
        dtpDateGotSamples.Enabled = NAble
        txtKm.Enabled = NAble
        DelivByTextBox1.Enabled = NAble
        dtpDateOnSite.Enabled = NAble
        dtpDateOnSite.Enabled = NAble
        txtContactName.Enabled = NAble
        txtContactCell.Enabled = NAble
        SubcontTextBox1.Enabled = NAble
        EngSpecTextBox1.Enabled = NAble
        SeeTest.Enabled = NAble
        ChkSubConOk.Enabled = NAble
        chkFaxed.Enabled = NAble
        chkCollected.Enabled = NAble
        chkEmailed.Enabled = NAble
        chkPosted.Enabled = NAble
        dgvSamples.Enabled = NAble
        tabSamples.Enabled = NAble
        cmdOK.Enabled = NAble
    End Sub

    Private Sub cboProject_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProject.TextChanged
        On Error GoTo LocalError
        ' Text changes made by loading or navigation must not toggle the controls.
        If fLoading Or fMoving Then Exit Sub
        If cboProject.Text = "" Then
            ' An empty project disables the job controls, but the project list is enabled again so
            ' a project can still be chosen.
            EnableControls(False)
            cboProject.Enabled = True
        Else
            EnableControls(True)
        End If

ExitHere:
        On Error Resume Next
        ErrMsg = ""
        Exit Sub

LocalError:
        Hed = "Error in Sub cboProject_TextChanged in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        If ErrMsg > "" Then Msg = Msg & vbLf & ErrMsg
        Select Case MsgBox(Msg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume ExitHere
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
        Exit Sub

    End Sub

    ''' <summary>
    ''' Unlike TextChanged, this fires only when the user commits a choice, so the reference and
    ''' grids are rebuilt only for real user selections.
    ''' </summary>
    Private Sub cboProject_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboProject.SelectionChangeCommitted
        On Error GoTo LocalError
        JobReference()
        CheckBoxListSetupForProject(False)
        BillingGridUpdate()
ExitHere:
        On Error Resume Next
        ErrMsg = ""
        Exit Sub

LocalError:
        Hed = "Error in Sub cboProject_SelectionChangeCommitted in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        If ErrMsg > "" Then Msg = Msg & vbLf & ErrMsg
        Select Case MsgBox(Msg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume ExitHere
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
        Exit Sub

    End Sub

    Private Sub dgvSamples_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvSamples.CellValidating
        On Error GoTo LocalError

        ' Temp and Days must be numeric or empty. Setting e.Cancel keeps the user in the cell
        ' until the value is fixed.
        If dgvSamples.Columns(e.ColumnIndex).Name = "Temp" Then
            If Not IsNumeric(e.FormattedValue.ToString()) And e.FormattedValue.ToString() > "" Then
                MsgBox("Please enter numeric text only", MsgBoxStyle.Critical)
                e.Cancel = True
            End If
        End If

        If dgvSamples.Columns(e.ColumnIndex).Name = "Days" Then
            If Not IsNumeric(e.FormattedValue.ToString()) And e.FormattedValue.ToString() > "" Then
                MsgBox("Please enter numeric text only", MsgBoxStyle.Critical)
                e.Cancel = True
                Exit Sub
            End If
        End If

ExitHere:
        Exit Sub

LocalError:
        MsgBox(ErrorToString(), vbExclamation, "Error in Sub dgvSamples_CellValidating in " & Me.Name)
        Resume ExitHere

    End Sub

    Private Sub BindNavDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavDelete.Click
        On Error GoTo LocalError
        ' The deletion is saved at once, and if no jobs remain a new blank one is added so the
        ' form still has a current record.
        If Me.JobsBindingSource.Count > 0 Then
            If Me.JobsBindingSource.Current Is Nothing Then Exit Sub
            Msg = "Do you really want to Delete this Job and all its Samples?"
            If MsgBoxResult.Yes = MsgBox(Msg, vbYesNo + vbQuestion, "Delete current record?") Then
                ' The true fix would be to delete all samples first but 
                ' removing them manually from the screen is against all our 
                ' code philosophy.
                ' For the same reason, if they want to delete all samples for 
                ' a job but not delete the job, they get a job with no samples!
                Me.JobsBindingSource.RemoveCurrent()
                SaveDataChanges()
            End If
            If Me.JobsBindingSource.Count = 0 Then Me.JobsBindingSource.AddNew()

        End If

ExitHere:
        Exit Sub

LocalError:
        MsgBox(ErrorToString(), vbExclamation, "Error in Sub BindNavDelete_Click in " & Me.Name)
        Resume ExitHere

    End Sub

    Private Sub cboClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.TextChanged
        ' Text that matches no client empties the project entry and locks it until a valid client
        ' is chosen.
        If IsNothing(cboClient.SelectedValue) Then
            cboProject.Text = Nothing
            cboProject.Enabled = False
        End If

    End Sub

    Private Sub ValidateSaving()
    End Sub

    Private Sub BindNavNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavNewItem.Click
        gReportType = "EnterSamples"
    End Sub

#End Region

#Region " Datagridview Stuff "

    Private Sub DatagridViewDelete()
        On Error GoTo LocalError

        ' Despite the name, this deletes nothing: it lists each selected cell's row and column in
        ' a message, ending with a total. Two selected cells give two lines and "Total: 2".
        Dim ColumnCount As Integer = dgvSamples.GetCellCount(DataGridViewElementStates.Selected)

        Dim sb As New System.Text.StringBuilder()
        Dim i As Integer

        For i = 0 To ColumnCount - 1
            sb.Append("Row: ")
            sb.Append(dgvSamples.SelectedCells.Item(i).RowIndex.ToString())
            sb.Append(", Column: ")
            sb.Append(dgvSamples.SelectedCells.Item(i).ColumnIndex.ToString())
            sb.Append(Environment.NewLine)
        Next
        sb.Append("Total: " & ColumnCount.ToString())
        MessageBox.Show(sb.ToString(), "Selected Cells")
        sb.Remove(0, sb.Length)

ExitHere:
        Exit Sub

LocalError:
        MsgBox(ErrorToString(), vbExclamation, "Error in Sub DatagridViewDelete in " & Me.Name)
        Resume ExitHere

    End Sub


    Private Sub dgvSamples_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSamples.CellContentClick
        On Error GoTo LocalError

        ' Only clicks in the Del column delete. The grid's uncommitted new row is skipped, and the
        ' confirmed row is removed from the grid and its bound data.
        If dgvSamples.Columns(e.ColumnIndex).Name = "Del" Then
            Msg = "Do you really want to Delete this Sample?"

            If dgvSamples.CurrentRow.IsNewRow = False Then
                If MsgBoxResult.Yes = MsgBox(Msg, vbYesNo + vbQuestion, "Delete Selected Sample?") Then
                    dgvSamples.Rows.Remove(dgvSamples.CurrentRow)
                End If
            End If
        End If

ExitHere:
        Exit Sub

LocalError:
        MsgBox(ErrorToString(), vbExclamation, "Error in Sub dgvSamples_CellContentClick in " & Me.Name)
        Resume ExitHere

    End Sub

#End Region

End Class
