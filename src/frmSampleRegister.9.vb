' Code-behind for the sample register form: it loads the jobs matching a search, starts label
' printing, keeps the title and job type in step, and frees the form's registry slot on close.
' Label printing and loading share module-level globals (gWhere, gReportType, gAction,
' gSearchType), and each one is set before the report form is shown. Option Compare Text makes
' every string comparison here ignore case.
Option Compare Text

Partial Public Class frmSampleRegister
    Inherits System.Windows.Forms.Form

    '====== OPTION EXPLICIT IS ON =====

    '================================================================================
    Private Sub cmdLabels_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdLabelsPrintSet.Click, _
                                                                               cmdLabelsPrintSets.Click, _
                                                                               cmdLabelsPrintOne.Click

        ' Every failure jumps to the handler below, which shows the message and leaves the sub.
        On Error GoTo Err_cmdLabels_Click

        gReportType = "SoilLabelsPRINT"
        ' An empty registry value means no label printer has been chosen, so the sub stops before
        ' any report form is built.
        tmp = GetSetting("Labbie", "Settings", "Label Printer", "")
        If tmp = "" Then
            Msg = "There is NO Label printer set!"
            Msg = Msg & vbLf & "Please click Tools > Set Label Printer and choose it."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No Label Printer!")
            Exit Sub
        End If

        gSearch = "Search - Labels"

        frmReports.AnyReport = New frmReports
        frmReports.AnyReport.Text = "Sample Labels"
        ' Val reads the leading number, so "12a" gives JobID=12 and text with no leading number
        ' gives JobID=0.
        gWhere = "JobID=" & Val(txtJobID.Text)

        '-------If only one (sender is button clicked)-------
        If sender.text = "Print 1 &Label" Then
            ' Single quotes are doubled so that a sample index holding a quote stays inside the
            ' SQL literal: O'Hara becomes 'O''Hara'.
            gWhere = "SampleIX='" & Replace(SamplesBindingSource.Current("SampleIX").ToString, "'", "''") & "'"
        End If

        'Ask how many Copies?
        If InStr(sender.text, "Sets") = 0 Then
            'Get Default from the Registry:
            tmp = Val(GetSetting("Labbie", "Settings", "Label Copies", "2"))

            Msg = "Number of Copies of Each Label to Print?"
            Msg = Msg & vbLf & "(0 to Preview."
            Msg = Msg & vbLf & "The Default is set in Tools > Number of Copies."
            ' InputBox returns an empty string on Cancel, and the next line then exits without
            ' printing.
            tmp = InputBox(Msg, "Label Quantity?", tmp)
            If tmp = "" Then Exit Sub
            If Not IsNumeric(tmp) Then Exit Sub

            'Overwrite global setting with local count?
            If tmp = 0 Then gReportType = "SoilLabels"
            ' The copy count reaches the report through gAction, and 0 has already switched the
            ' report type to preview.
            gAction = tmp
        Else
            ' The Sets buttons skip the prompt and always print one copy.
            gAction = "1"
        End If

        gSearchType = "JobSamples"
        ' The report form is opened as an MDI child only after gWhere, gReportType, gAction and
        ' gSearchType are all set.
        ShowChildForm(MDImain, frmReports.AnyReport)

Exit_cmdLabels_Click:
        Exit Sub

Err_cmdLabels_Click:
        ' The new error text is added in front of whatever ErrMsg already held.
        ErrMsg = Err.Description & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub cmdLabels_Click")
        Resume Exit_cmdLabels_Click

        Resume
    End Sub
    '=================================================================================
    Private Sub frmSampleRegister_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' The InUse key is the form name, plus myFormNo when it is above 1 (for example
        ' frmSampleRegister2), so each open copy clears only its own entry.
        On Error GoTo Err_

        'Remove its settings (this allows the form to be reopened):
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")

Exit_:
        Exit Sub

Err_:
        ErrMsg = Err.Description
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "frmSampleRegister_FormClosed" & Me.Name)
        Resume Exit_

        Resume
    End Sub
    '=================================================================================
    Public Sub LoadData()   'returns Nothing

        ' If SaveAsk returns True, the search is abandoned and the current data is left as it is.
        On Error GoTo Err_LoadData


        'Save if changed!
        If SaveAsk("Proceeding with the Search", True) Then Exit Sub

        ' fLoading stays True for the whole reload, up to the line that clears it near the end.
        ' When both the project and client boxes are empty, the current job row is removed before
        ' the refill.
        fLoading = True

        'Remove the current !NewRec since FK's
        If Me.cboProject.Text = Nothing And Me.cboClient.Text = Nothing Then
            JobsBindingSource.RemoveCurrent()
        End If

        ' An empty gWhere loads every job.
        SQL = "SELECT * FROM Jobs"
        'SampleIDs could be for all jobs
        If gWhere > "" Then SQL &= " WHERE " & gWhere

        ' Fill adds to the rows already held, so the table is cleared first to show only this
        ' search's jobs. The adapter takes SQL first: Clear empties the Job Type list, whose
        ' handler (SetJobTypeCombos) writes its own SQL.
        Dim daJobs As New System.Data.OleDb.OleDbDataAdapter(SQL, ConStr)
        Me.LabbieDataSet2.Jobs.Clear()
        daJobs.Fill(Me.LabbieDataSet2.Jobs)
        daJobs = Nothing
        dtpDateGotSamples.Enabled = False

        Me.txtClientIX.Text = Me.cboClient.SelectedValue
        Me.ProjectsBindingSource.Filter = ""
        ' The filter is cleared first and then limited to projects of the selected client, with
        ' quotes doubled.
        Me.ProjectsBindingSource.Filter = "ClientIX='" & Replace(Me.cboClient.SelectedValue, "'", "''") & "'"

        fLoading = False

Exit_LoadData:
        Exit Sub

Err_LoadData:
        ErrMsg = Err.Description & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData()")
        Resume Exit_LoadData
    End Sub
    '=================================================================================

    Private Sub txtJobID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtJobID.TextChanged

        ' The title keeps what Parse returns for the text and ":", then adds the form number and
        ' job ID, so form 2 on job 15 ends in ": 2 - Job 15".
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - Job " & Me.txtJobID.Text

    End Sub

    Private Sub cboJobType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboJobType.SelectedIndexChanged

        ' An index of -1 means nothing is selected, so no job type is applied.
        If Me.cboJobType.SelectedIndex > -1 Then
            On Error GoTo Err_Validated

            JobType = Me.cboJobType.SelectedValue.ToString    '(Hack from forum)
            SetJobTypeCombos(False)
        End If

Exit_Validated:
        Exit Sub

Err_Validated:
        ' Error 13 (type mismatch) is ignored silently. Any other error is shown.
        If Err.Number = 13 Then Resume Exit_Validated
        Msg = Err.Description
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub cboJobType_SelectedIndexChanged")
        Resume Exit_Validated

        Resume
    End Sub

    ''' <summary>
    ''' Applies the job type again when the box loses focus, but here a type mismatch is shown
    ''' instead of ignored.
    ''' </summary>
    Private Sub cboJobType_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboJobType.Validated

        If Me.cboJobType.SelectedIndex > -1 Then
            On Error GoTo Err_Validated

            JobType = Me.cboJobType.SelectedValue.ToString    '(Hack from forum)
            SetJobTypeCombos(False)
        End If

Exit_Validated:
        Exit Sub

Err_Validated:
        Msg = Err.Description
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub cboJobType_Validated")
        Resume Exit_Validated

        Resume
    End Sub

End Class
