Option Compare Text
Imports System.data.sqlclient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Net.Mail
Imports Microsoft.VisualBasic.Compatibility

Partial Public Class frmSampleRegister
    Inherits System.Windows.Forms.Form

    Private Function SaveDataChanges() As Boolean


        ' Every failure in the body lands in PROC_ERR0; the Retry and Ignore choices there
        ' re-enter the body, and every exit, including Abort, passes through PROC_ERR so that
        ' fLoading is cleared and sts is returned.
        On Error GoTo PROC_ERR0
        ErrMsg = "SaveDataChanges"
        Me.CheckBoxListGetData()
        SQL = ""
        Dim sts As Boolean = False

        ' Beginning and then ending an edit commits any cell still being typed in the billing grid
        ' before the binding sources are ended and saved; this runs only when the grid has more
        ' than one row.
        If dgvBilling.RowCount > 1 Then
            dgvBilling.BeginEdit(True)
            dgvBilling.EndEdit()
        End If
        ' fLoading stays True for the whole save and is set back to False only at PROC_ERR.
        fLoading = True
        ErrMsg = "Validate"
        Me.Validate()
        Call PushOurRef()
        ErrMsg = "EndEdits"
        ' Mono reloads the samples list as the job row changes, dropping a new sample not yet ended.
        SamplesBindingSource.EndEdit()
        ' Mono's EndEdit does not copy the bound boxes into the row (the job reference set by code).
        WriteBoundValues(JobsBindingSource)
        JobsBindingSource.EndEdit()
        ProjectsBindingSource.EndEdit()
        SamplesBindingSource.EndEdit()
        InvoiceItemsBindingSource.EndEdit()
        ProjectsBindingSource.EndEdit()

        ErrMsg = "Updating Project Info..."
        LogSetStatus(2, ErrMsg)
        ' Projects are written and then refilled from the database before the jobs are saved;
        ' MoveLast then leaves the project list on its last row.
        Me.ProjectsTableAdapter.Update(Me.LabbieDataSet2.Projects)
        Me.ProjectsTableAdapter.Fill(Me.LabbieDataSet2.Projects)
        Me.ProjectsBindingSource.MoveLast()

        ErrMsg = "Updating Jobs"
        LogSetStatus(2, ErrMsg)
        ' SaveJobDetail has its own error handler and reports an Abort by setting ErrMsg to
        ' "Aborted SaveJobDetail"; that exact text is the only signal checked here to stop the
        ' save.
        SaveJobDetail()
        If ErrMsg = "Aborted SaveJobDetail" Then GoTo PROC_ERR

PROC_CONT0:
        ErrMsg = "Updated Jobs - Updating Samples"
        LogSetStatus(2, ErrMsg)
        Me.SamplesTableAdapter.Update(Me.LabbieDataSet2.Samples)

PROC_CONT1:
        ErrMsg = "Updated Jobs & Samples - Updating Invoice Items"
        LogSetStatus(2, ErrMsg)
        Me.InvoiceItemsTableAdapter.Update(Me.LabbieDataSet2.InvoiceItems)
        ' InvCal is a comma-separated list, and each piece is passed on its own to
        ' SaveInvoiceCalculations. For example, "12,15" gives two calls, one with "12" and one
        ' with "15". The one-second pause runs once, before the first call.
        If InvCal > "" Then
            ErrMsg = "Updating Invoice total"
            Dim s As String = InvCal
            Dim sSep As String = ","
            Dim sep As Char() = sSep.ToCharArray
            Dim LW As String() = s.Split(sep)
            Threading.Thread.Sleep(1000)
            For Each Wd As String In LW
                SaveInvoiceCalculations(Wd)
            Next
            ErrMsg = "Updated Jobs, Samples, Invoice Items & Totals"
            LogSetStatus(2, ErrMsg)
        End If
        If DelWhere > "" Then  'these are the unticked Sample Tests
            ErrMsg = "Updated Jobs, Samples & Invoice Items - Removing unticked Sample Tests"
            LogSetStatus(2, ErrMsg)
            ' Mid from position 4 drops the first three characters of DelWhere, and the rest
            ' becomes the WHERE clause. DelWhere is emptied afterwards, so the next save does not
            ' run the same delete again.
            SQL = "DELETE FROM SampleTests WHERE " & Mid(DelWhere, 4)
            Ad.Execute(SQL)
            DelWhere = ""
        End If
        ErrMsg = "Updated Jobs, Samples & Invoice Items - Saving ticked Sample Tests"
        LogSetStatus(2, ErrMsg)
        ' The outer loop takes one entry at a time from SaveIndex. The text up to ':' goes into
        ' tmp, and the text up to ',' becomes the index into SaveList. Both loops end only when
        ' Parse has used up SaveIndex and SaveList(Idx).
        While SaveIndex > ""
            tmp = Parse(SaveIndex, ":")
            Idx = Val(Parse(SaveIndex, ","))
            ' Each SaveList entry starts with a sample reference followed by ':'. Doubled single
            ' quotes in that reference are turned back into single ones before it is put into the
            ' SQL text.
            SampleNew = Parse(SaveList(Idx), ":")
            SampleNew = Replace(SampleNew, "''", "'")
            While SaveList(Idx) > ""
                PrIX = Parse(SaveList(Idx), ",")
                SQ1 = "SELECT Count(PrIX) FROM SampleTests WHERE SampleIX=" & SampleNew & " AND PrIX=" & PrIX
                ' A SampleTests row is inserted only when the count for that SampleIX and PrIX
                ' pair is zero, so running the save again does not add duplicate rows.
                Cnt = LookupInt(SQ1)
                If Cnt = 0 Then
                    SQL = "INSERT INTO SampleTests (SampleIX, PrIX) VALUES (" & SampleNew & "," & PrIX & ")"
                    Ad.Execute(SQL)
                End If
            End While
        End While
        ' SaveList is reset to a one-element array, which clears every pending list of ticked
        ' tests.
        SaveList = New String(0) {}

        ErrMsg = "Updated Jobs, Samples, Sample Tests & Invoices"
        LogSetStatus(2, ErrMsg)

        BindNavSaveItem.Enabled = False
        MsgBox("Update successful!", vbInformation, ErrMsg)
        ErrMsg = "LabbieDataSet2.AcceptChanges"
        ' AcceptChanges runs after the success message. It marks every row in the dataset as
        ' unchanged, so the next call to GetChanges in SaveJobDetail or SaveSampleDetail finds
        ' only edits made after this point.
        Me.LabbieDataSet2.AcceptChanges()
        sts = True
PROC_ERR:
        On Error Resume Next
        fLoading = False
        ErrMsg = ""
        Return sts

' This label is reached only through Retry when ErrMsg is still "Updating Jobs". It runs the
' per-state job save again and then continues with the samples step at PROC_CONT0.
PROC_CONT2:
        SaveJobDetail()
        If ErrMsg = "Aborted SaveJobDetail" Then GoTo PROC_ERR
        GoTo PROC_CONT0

' This label is reached through Retry when the samples update failed. SaveSampleDetail saves the
' samples split by row state, and the function then goes back to the invoice-items step at
' PROC_CONT1.
PROC_CONT3:
        SaveSampleDetail()
        If ErrMsg = "Aborted SaveSampleDetail" Then GoTo PROC_ERR
        GoTo PROC_CONT1

PROC_ERR0:
        Hed = "Error in Sub SaveDataChanges in " & Me.Name
        Msg = ErrorToString()
        LogSetStatus(2, Msg & " " & SQL)
        If ErrMsg > "" Then
            Msg = Msg & vbLf & ErrMsg
        End If
        If SQL > "" Then
            Msg = Msg & vbLf & vbLf & "on " & SQL
        End If
        ' The hint about an alternative method is added only for the two steps that the Retry
        ' branch sends to PROC_CONT2 or PROC_CONT3; for any other step, Retry simply runs the
        ' failing statement again.
        If ErrMsg = "Updating Jobs" Or ErrMsg = "Updated Jobs - Updating Samples" Then Msg = Msg & vbLf & vbLf & "Retry for alternative method."

        Select Case MsgBox(Msg, vbAbortRetryIgnore + vbQuestion, Hed)
            Case MsgBoxResult.Abort
                'Aborted? do nothing!
                Resume PROC_ERR
            Case MsgBoxResult.Retry
                If ErrMsg = "Updating Jobs" Then Resume PROC_CONT2
                If ErrMsg = "Updated Jobs - Updating Samples" Then Resume PROC_CONT3
                Resume
            ' Ignore carries on with the statement after the one that failed, so a failed step is
            ' skipped and the rest of the save still runs.
            Case MsgBoxResult.Ignore
                ' DO NOTHING, PLEASE
                Resume Next
        End Select

    End Function

    ''' <summary>
    ''' Jobs are saved in three passes on separate copies of the changes: deleted rows first, then
    ''' added rows, then modified rows. A failure can therefore be traced to one kind of change.
    ''' </summary>
    Public Sub SaveJobDetail()

        SetStatus("Saving JobID=" & txtJobID.Text)

        On Error GoTo PROC_ERR0
        ErrMsg = "SaveJobDetail"

        Dim dtJobsDel As LabbieDataSet2.JobsDataTable
        ' GetChanges returns Nothing when no row has the requested state, which is why each pass
        ' below is guarded by a test for Nothing.
        dtJobsDel = Me.LabbieDataSet2.Jobs().GetChanges(DataRowState.Deleted)
        Dim dtJobsAdd As LabbieDataSet2.JobsDataTable
        dtJobsAdd = Me.LabbieDataSet2.Jobs().GetChanges(DataRowState.Added)
        Dim dtJobsUpd As LabbieDataSet2.JobsDataTable
        dtJobsUpd = Me.LabbieDataSet2.Jobs().GetChanges(DataRowState.Modified)

        Dim rDel As DataRow
        Dim rsDel() As DataRow
        Dim rAdd As DataRow
        Dim rsAdd() As DataRow
        Dim rUpd As DataRow
        Dim rsUpd() As DataRow

        If Not dtJobsDel Is Nothing Then
            Me.JobsBindingSource.EndEdit()
            ErrMsg = "Updating deleted Jobs"
            rsDel = dtJobsDel.Select
            For Each rDel In rsDel
                ' The first three columns of each row are added to ErrMsg. For example, a new row
                ' with values 12, 3 and 4 turns the text into "Updating Add New Jobs 12(3,4)". If
                ' a pass fails, the error message shows this list, and on success it is logged
                ' with "Updated" in place of "Updating".
                ErrMsg = ErrMsg & " " & rDel(0) & "(" & rDel(1) & "," & rDel(2) & ")"
            Next
            Me.JobsTableAdapter.Update(dtJobsDel)
            JobsTableAdapter.Fill(dtJobsDel)
            LogMessage(0, Replace(ErrMsg, "Updating", "Updated"))

        End If

        If Not dtJobsAdd Is Nothing Then
            Me.JobsBindingSource.EndEdit()
            ErrMsg = "Updating Add New Jobs"
            rsAdd = dtJobsAdd.Select
            For Each rAdd In rsAdd
                ErrMsg = ErrMsg & " " & rAdd(0) & "(" & rAdd(1) & "," & rAdd(2) & ")"
            Next
            Me.JobsTableAdapter.Update(dtJobsAdd)
            JobsTableAdapter.Fill(dtJobsAdd)
            LogMessage(0, Replace(ErrMsg, "Updating", "Updated"))

        End If

        If Not dtJobsUpd Is Nothing Then
            Me.JobsBindingSource.EndEdit()
            ErrMsg = "Updating modified Jobs"
            rsUpd = dtJobsUpd.Select
            For Each rUpd In rsUpd
                ErrMsg = ErrMsg & " " & rUpd(0) & "(" & rUpd(1) & "," & rUpd(2) & ")"
            Next
            Me.JobsTableAdapter.Update(dtJobsUpd)
            JobsTableAdapter.Fill(dtJobsUpd)
            LogMessage(0, Replace(ErrMsg, "Updating", "Updated"))

        End If

        If Not dtJobsDel Is Nothing Then dtJobsDel.Dispose()
        If Not dtJobsAdd Is Nothing Then dtJobsAdd.Dispose()
        If Not dtJobsUpd Is Nothing Then dtJobsUpd.Dispose()

        ' ErrMsg is cleared on success, so the caller does not see the abort text.
        ErrMsg = ""

PROC_ERR:
        On Error Resume Next
        fLoading = False
        Exit Sub

PROC_ERR0:
        Hed = "Error in Sub SaveJobDetail in " & Me.Name
        Msg = ErrorToString()
        If ErrMsg > "" Then
            Msg = Msg & vbLf & ErrMsg
        End If
        LogSetStatus(0, "Error in Sub SaveJobDetail " & ErrMsg & ": " & Msg)

        Select Case MsgBox(Msg, vbAbortRetryIgnore + vbQuestion, Hed)
            Case MsgBoxResult.Abort
                'Aborted? do nothing!
                ErrMsg = "Aborted SaveJobDetail"
                Resume PROC_ERR
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select

    End Sub

    ''' <summary>
    ''' Samples are saved in the same three passes as the jobs: deleted, then added, then modified.
    ''' This method offers no Retry; any error shows a message and sets the abort text that
    ''' SaveDataChanges checks after calling it.
    ''' </summary>
    Public Sub SaveSampleDetail()
        On Error GoTo PROC_ERR0
        ErrMsg = "SaveSampleDetail"

        Dim dtSamplesDel As LabbieDataSet2.SamplesDataTable
        dtSamplesDel = Me.LabbieDataSet2.Samples().GetChanges(DataRowState.Deleted)
        Dim dtSamplesAdd As LabbieDataSet2.SamplesDataTable
        dtSamplesAdd = Me.LabbieDataSet2.Samples().GetChanges(DataRowState.Added)
        Dim dtSamplesUpd As LabbieDataSet2.SamplesDataTable
        dtSamplesUpd = Me.LabbieDataSet2.Samples().GetChanges(DataRowState.Modified)

        If Not dtSamplesDel Is Nothing Then
            ErrMsg = "Update deleted Samples"
            Me.SamplesTableAdapter.Update(dtSamplesDel)
        End If

        If Not dtSamplesAdd Is Nothing Then
            ErrMsg = "Update New Samples"
            Me.SamplesTableAdapter.Update(dtSamplesAdd)
        End If

        If Not dtSamplesUpd Is Nothing Then
            ErrMsg = "Update modified Samples"
            Me.SamplesTableAdapter.Update(dtSamplesUpd)
        End If

        If Not dtSamplesDel Is Nothing Then dtSamplesDel.Dispose()
        If Not dtSamplesAdd Is Nothing Then dtSamplesAdd.Dispose()
        If Not dtSamplesUpd Is Nothing Then dtSamplesUpd.Dispose()

PROC_ERR:
        Exit Sub

PROC_ERR0:
        LogSetStatus(2, "Error in Sub SaveSampleDetail: " & ErrorToString)

        MsgBox(ErrorToString, vbExclamation, "Error in Sub SaveSampleDetail in " & Me.Name)
        ErrMsg = "Aborted SaveSampleDetail"
        Resume PROC_ERR
    End Sub

    ''' <summary>
    ''' The fAdding and fFirstProject flags are set, and the controls are disabled, as soon as a new
    ''' job row is being created, before that row becomes current.
    ''' </summary>
    Private Sub JobsBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles JobsBindingSource.AddingNew
        fAdding = True
        EnableControls(False)
        fFirstProject = True
    End Sub

    Private Sub JobsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JobsBindingSource.CurrentChanged
        Try
            Debug.Print("JobsBindingSource.CurrentChanged " & txtClientIX.Text & " - " & cboClient.Text)
            Me.cboClient.Refresh()
            Me.cboProject.Refresh()
            ' The grid and the group box are set up only when a job is loaded, which here means
            ' txtJobID has text. The date picker text is converted to a Date, so text that cannot
            ' be read as a date raises an error, and the Catch block reports it.
            If txtJobID.Text > "" Then
                Dim DtGotSamples As Date = dtpDateGotSamples.Text
                Dim EnabledSampleRegister As Boolean = DateDiff(DateInterval.Day, Today(), DtGotSamples) >= -1
                EnabledSampleRegister = True
                dgvSamples.AllowUserToAddRows = EnabledSampleRegister
                dgvSamples.AllowUserToDeleteRows = EnabledSampleRegister
                dgvSamples.ReadOnly = Not EnabledSampleRegister
                dgvSamples.Visible = True
                GroupBox1.Enabled = EnabledSampleRegister
            End If

        Catch ex As Exception
            Msg = ex.Message & vbLf & "on " & ex.Source
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If

            MsgBox(Msg, vbCritical, "JobsBindingSource.CurrentChanged failed")
        End Try
        ' fMoving is cleared after the Try block, so it is reset whether or not the refresh
        ' failed.
        fMoving = False
    End Sub

    Private Sub JobsBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JobsBindingSource.PositionChanged
        ' JobType is read from the job-type combo at the new position before SetJobTypeCombos uses
        ' it.
        JobType = cboJobType.SelectedValue
        SetJobTypeCombos(False)

    End Sub

    ''' <summary>
    ''' Finds the highest SampleIX that starts with SampleYr and sets the next number as the default
    ''' for new Samples rows.
    ''' </summary>
    Private Sub SetDefaultSampleIX()

        SQL = "SELECT Max(SampleIX) FROM Samples WHERE SampleIX LIKE '" & SampleYr & Star & "'"
        MsgBox(SQL)
        tmp1 = LookupString(SQL)
        ' Val reads the reference from its fourth character onward. If that part is "00041",
        ' SampleID becomes 42 and tmp is SampleYr followed by "00042". An empty lookup result
        ' gives Val("") = 0, so the first reference ends in "00001".
        SampleID = Val(Mid(tmp1, 4)) + 1
        tmp = SampleYr & VB6.Format(SampleID, "00000")
        Me.LabbieDataSet2.Samples.SampleIXColumn.DefaultValue = tmp

    End Sub


    Private Sub dgvSamples_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSamples.CellEndEdit
        On Error GoTo PROC_ERR0

        ErrMsg = "Adding a Sample Ref if there is some other data:"
        ' A sample reference is created only when the row has none yet and at least one of
        ' ClientRef, Road, CH, Layer or Description holds data. A blank new row therefore gets no
        ' number.
        If IsDBNull(dgvSamples.CurrentRow.Cells("SampleIX").Value) Or dgvSamples.CurrentRow.Cells("SampleIX").Value Is Nothing Then
            If Not IsDBNull(dgvSamples.CurrentRow.Cells("ClientRef").Value) _
            Or Not IsDBNull(dgvSamples.CurrentRow.Cells("Road").Value) _
            Or Not IsDBNull(dgvSamples.CurrentRow.Cells("CH").Value) _
            Or Not IsDBNull(dgvSamples.CurrentRow.Cells("Layer").Value) _
            Or Not IsDBNull(dgvSamples.CurrentRow.Cells("Description").Value) Then
                dgvSamples.CurrentRow.Cells("DateMade").Value = dtpDateMade.Value
                ErrMsg = "Working out Sample Reference: 2 - locating last"
                ' GetNextSampleIX is expected to set the form-level SampleIX, which is then
                ' written into the cell.
                GetNextSampleIX()
                dgvSamples.CurrentRow.Cells("SampleIX").Value = SampleIX
            End If
        End If

        ErrMsg = "Checking Text Length and Numerics"
        ' The length limits below are applied to the column just edited, and each one truncates
        ' the cell in place. For example, a 300-character Description is cut to its first 250
        ' characters.
        Select Case dgvSamples.Columns(e.ColumnIndex).Name
            Case "ClientRef" : CheckTextLength(e.ColumnIndex, 80)
            Case "SampleIX"
                CheckTextLength(e.ColumnIndex, 12)
                SampleIX = dgvSamples.CurrentRow.Cells(e.ColumnIndex).Value
                LogSetStatus(2, "Client=" & cboClient.Text & ", Project=" & cboProject.Text & ", Job=" & txtJobID.Text & ", Sample>" & SampleIX)
            Case "Road" : CheckTextLength(e.ColumnIndex, 160)
            Case "CH" : CheckTextLength(e.ColumnIndex, 40)
            Case "Layer" : CheckTextLength(e.ColumnIndex, 40)
            Case "Description" : CheckTextLength(e.ColumnIndex, 250)
            Case "CemMixType" : CheckTextLength(e.ColumnIndex, 12)
            Case "WhyNotOK" : CheckTextLength(e.ColumnIndex, 40)
            Case "TruckNo" : CheckTextLength(e.ColumnIndex, 12)
            Case "Lane" : CheckTextLength(e.ColumnIndex, 12)
            Case "CemPerc" : CheckTextLength(e.ColumnIndex, 30)
            Case "LabSite", "TempC" : CheckNumeric(e.ColumnIndex)
        End Select

PROC_ERR:
        On Error Resume Next
        ErrMsg = ""
        ' The Save button is enabled on every way out of this handler, including after an Abort.
        BindNavSaveItem.Enabled = True
        Exit Sub

PROC_ERR0:
        Hed = "Error in Sub dgvSamples_CellEndEdit in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString
        If ErrMsg > "" Then Msg = Msg & vbLf & ErrMsg

        Select Case MsgBox(Msg, vbAbortRetryIgnore + vbQuestion, Hed)
            Case MsgBoxResult.Abort
                'Aborted? do nothing!
                Resume PROC_ERR
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                ' DO NOTHING, PLEASE
                Resume Next
        End Select
        Exit Sub

    End Sub

    ''' <summary>
    ''' The handler builds a message from the exception, the column header and the cell value, and
    ''' shows it in place of the grid's default error dialog. The parse-failure message is extended
    ''' with a note that the data must be numeric.
    ''' </summary>
    Private Sub dgvSamples_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvSamples.DataError
        Msg = e.Exception.Message
        Msg = Msg & vbLf & dgvSamples.Columns(e.ColumnIndex).HeaderText
        Msg = Msg & " Value=" & dgvSamples.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        If e.Exception.Message = "Input string was not in a correct format." Then
            Msg = Msg & vbLf & "Data must be Numeric"
        End If
        MsgBox(Msg, vbExclamation, "Samples Data Grid Error trapped in Sub dgvSamples_DataError")

    End Sub

    ''' <summary>
    ''' When the value is longer than Leng, the user is told, and the cell is rewritten with the
    ''' trimmed text cut to Leng characters. For example, a 15-character TruckNo becomes its first
    ''' 12 characters after leading and trailing spaces are removed. Null cells and values within
    ''' the limit are left as they are.
    ''' </summary>
    Public Sub CheckTextLength(ByVal Col As Integer, ByVal Leng As Integer)
        On Error GoTo PROC_ERR0

        If Not IsDBNull(dgvSamples.CurrentRow.Cells(Col).Value) Then
            Dim HeadTxt As String = dgvSamples.Columns(Col).HeaderText
            Dim ColTxt As String = dgvSamples.CurrentRow.Cells(Col).Value
            If Len(ColTxt) > Leng Then
                Msg = "'" & ColTxt & "'"
                Msg = Msg & vbLf & "is too long for '" & HeadTxt & "'.  Truncated to " & Leng & " characters:"
                ColTxt = Mid(Trim(ColTxt), 1, Leng)
                Msg = Msg & vbLf & "'" & ColTxt & "'"
                MsgBox(Msg, MsgBoxStyle.OkOnly, "Labbie Sample Data Check")
                dgvSamples.CurrentRow.Cells(Col).Value = ColTxt
            End If

        End If

PROC_ERR:
        Exit Sub

PROC_ERR0:
        MsgBox(ErrorToString, vbExclamation, "Error in Sub CheckTextLength in " & Me.Name)
        Resume PROC_ERR
    End Sub

    ''' <summary>
    ''' Only warns the user; a value that is not numeric is left in the cell, so the dataset and the
    ''' grid's DataError handler are what finally accept or reject it.
    ''' </summary>
    Public Sub CheckNumeric(ByVal Col As Integer)
        On Error GoTo PROC_ERR0

        If Not IsDBNull(dgvSamples.CurrentRow.Cells(Col).Value) Then
            Dim HeadTxt As String = dgvSamples.Columns(Col).HeaderText
            Dim ColTxt As String = dgvSamples.CurrentRow.Cells(Col).Value
            If Not IsNumeric(ColTxt) Then
                Msg = "'" & ColTxt & "'"
                Msg = Msg & vbLf & "in '" & HeadTxt & "' is not Numeric."
                MsgBox(Msg, MsgBoxStyle.OkOnly, "Labbie Sample Data Check")
            End If
        End If

PROC_ERR:
        Exit Sub

PROC_ERR0:
        MsgBox(ErrorToString, vbExclamation, "Error in Sub CheckNumeric in " & Me.Name)
        Resume PROC_ERR
    End Sub

End Class
