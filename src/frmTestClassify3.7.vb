Imports System.Data.OleDb

Partial Public Class frmTestClassify3
    Inherits System.Windows.Forms.Form

    ' Loading, moving and saving work as on frmTestClassify.

    Private Sub frmTestClassify3_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each activation makes this form the target of the main window's search for Tests, and
        ' the title shows this copy's form number and the current sample.
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        Me.Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
        MDImain.tsbSearch.Enabled = True
        gSearch = "Search " & Me.Text
        gSearchType = "Tests"
        ' Clearing fLoading lets cboSampleGoTo_SelectedIndexChanged act again, since it exits
        ' while the flag is set.
        fLoading = False
    End Sub

    Private Sub form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' On any error, the message names the step reached through ErrMsg, and control resumes at
        ' L0 so the flags and cursor are still reset.
        On Error GoTo L1
        ErrMsg = "Loading data"
        ' The samples of the last two months on soil jobs (type 2) that have no classification yet.
        SQL = "SELECT Samples.SampleIX"
        SQL += " FROM Jobs INNER JOIN (Samples LEFT JOIN Classifications ON Samples.SampleIX = Classifications.SampleIX)"
        SQL += " ON Jobs.JobID = Samples.JobID WHERE Classifications.SampleIX Is Null AND"
        SQL += " Samples.DateMade > ? AND Jobs.JobType=2 ORDER BY Samples.SampleIX"
        Dim daSamp As New OleDbDataAdapter(SQL, ConStr)
        ' The cutoff is two months before today: run on 15 May, only samples made after 15 March
        ' are listed.
        daSamp.SelectCommand.Parameters.AddWithValue("@DateMade", Today.AddMonths(-2))
        daSamp.Fill(LabbieDataSet2.Samples)
        ' The adapter gets the program's connection string before SaveAllOK calls Update through
        ' it.
        Me.ClassificationsTableAdapter.Connection.ConnectionString = ConStr
        ' The form starts with no saved classifications loaded, only one new blank record.
        Me.LabbieDataSet2.Classifications.Clear()
        ErrMsg = "Adding Default Record"
        Me.ClassificationsBindingSource.AddNew()
        ' fLoading is set first, so clearing the go-to box does not move to or add a sample.
        fLoading = True
        Me.cboSampleGoTo.SelectedIndex = -1
        Me.BindNavSaveItem.Enabled = False
' Shared exit for success and error: leaves ErrMsg empty and fLoading off.
L0:
        ErrMsg = ""
        fLoading = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub
L1:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
    End Sub

    Private Sub form_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' A missing setting or other error must not stop the form closing.
        On Error Resume Next
        gReportType = ""
        ' The key is the form name alone for the first copy and gets the copy number after it for
        ' others, e.g. myFormNo 3 adds "3".
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        fLoading = True
        ' A new record that never got a sample is dropped; nothing is saved.
        If Me.txtSampleIX.Text = "" Then Me.ClassificationsBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' The form closes only after a successful save; a failed save leaves it open with its
        ' data.
        If SaveAllOK() Then
            fLoading = True
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when Update completes; any error shows the step from ErrMsg and returns
    ''' False.
    ''' </summary>
    Function SaveAllOK() As Boolean
        On Error GoTo L1
        fLoading = True
        ErrMsg = "Starting Function SaveAllOK"
        ' The unsampled blank record is cancelled before validation so it is never written.
        If Me.txtSampleIX.Text = "" Then Me.ClassificationsBindingSource.CancelEdit()
        Me.Validate()
        ErrMsg = "ClassificationsBindingSource.EndEdit"
        ' Bound values go to the current row and the edit is committed before Update, so the last
        ' typed values are saved.
        WriteBoundValues(ClassificationsBindingSource)
        Me.ClassificationsBindingSource.EndEdit()
        ErrMsg = "ClassificationsTableAdapter.Update"
        Me.ClassificationsTableAdapter.Update(Me.LabbieDataSet2.Classifications)
        SaveAllOK = True
L0:
        ErrMsg = ""
        fLoading = False
        Exit Function
L1:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume L0
    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        ' The button stays enabled after a failed save, so the changes can be saved again.
        If SaveAllOK() Then BindNavSaveItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click, _
            BindingNavigatorMoveFirstItem.Click, BindingNavigatorAddNewItem.Click
        ' Moving or adding starts the next record with both reasons empty.
        TRH14Reason = ""
        COLTOReason = ""
        If Me.txtSampleIX.Text = "" Then Me.ClassificationsBindingSource.CancelEdit()
    End Sub

    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        On Error GoTo L1
        If fLoading Or Me.cboSampleGoTo.Text = "" Then Exit Sub
        ' Searches only the classifications already loaded on the form.
        Dim Row As Integer = Me.ClassificationsBindingSource.Find("SampleIX", Me.cboSampleGoTo.Text)
        If Row = -1 Then
            ' When the current record already has a sample, a new row is added; an empty current
            ' record is reused instead.
            If Me.txtSampleIX.Text > "" Then AddNewRow(ClassificationsBindingSource)
            Me.txtSampleIX.Text = Me.cboSampleGoTo.Text
            MsgBox("Added New Classification for Sample " & Me.txtSampleIX.Text, MsgBoxStyle.Information, "New Classification.")
        Else
            ' An empty current record is cancelled before moving away from it.
            If Me.txtSampleIX.Text = "" Then Me.ClassificationsBindingSource.CancelEdit()
            Me.ClassificationsBindingSource.Position = Row
        End If
L0:
        Exit Sub
L1:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, Hed)
        Resume L0
    End Sub

    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown
        ' Enter goes to a typed sample: a loaded one, else one saved in the database, else a new
        ' classification for a registered sample.
        On Error GoTo L1
        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim smp As String = Me.cboSampleGoTo.Text
        Dim n As Integer = Me.ClassificationsBindingSource.Find("SampleIX", smp)
        If n = -1 Then
            ' Typing the sample already shown again does nothing.
            If smp = txtSampleIX.Text Then Exit Sub
            If LookupString("SELECT SampleIX FROM Samples WHERE SampleIX='" & Replace(smp, "'", "''") & "'") = "" Then
                MsgBox("Sample " & smp & " is not Registered.  Please check your typing.", MsgBoxStyle.Exclamation, "Can't Go To Sample: It does not exist.")
            ElseIf LookupString("SELECT SampleIX FROM Classifications WHERE SampleIX='" & Replace(smp, "'", "''") & "'") = "" Then
                If Me.txtSampleIX.Text > "" Then AddNewRow(ClassificationsBindingSource)
                Me.txtSampleIX.Text = smp
                StatusBarSet("Added New Classification for Sample " & smp)
            Else
                ' Loads the saved classification by gWhere, then finds it again, because the load
                ' changes the list's positions.
                If Me.txtSampleIX.Text = "" Then Me.ClassificationsBindingSource.CancelEdit()
                gWhere = "SampleIX='" & Replace(smp, "'", "''") & "'"
                LoadDataExt()
                StatusBarSet("Loaded Existing Classification for Sample " & smp & " from Database.")
                Me.ClassificationsBindingSource.Position = Me.ClassificationsBindingSource.Find("SampleIX", smp)
            End If
        Else
            If Me.txtSampleIX.Text = "" Then Me.ClassificationsBindingSource.CancelEdit()
            Me.ClassificationsBindingSource.Position = n
        End If
L0:
        Exit Sub
L1:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, Hed)
        Resume L0
    End Sub

    Private Sub ClassificationsBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles ClassificationsBindingSource.DataError
        ' Data errors on the binding source are reported with the sample they came from, not
        ' raised.
        Msg = e.Exception.ToString & vbLf & "on Sample " & Me.txtSampleIX.Text
        MsgBox(Msg, MsgBoxStyle.Information, "ClassificationsBindingSource_DataError")
    End Sub

    Private Sub Data_Modified(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtACV.ModifiedChanged, txtDurabalityMill.ModifiedChanged, _
            txtFACT.ModifiedChanged, txtFACTWet.ModifiedChanged, txtFlakiness.ModifiedChanged, txtPerPassAfterDMT.ModifiedChanged, txtSandEq.ModifiedChanged
        ' Any edit in these boxes enables both Save and OK.
        BindNavSaveItem.Enabled = True
        cmdOK.Enabled = True
        ' Resetting Modified lets the next edit raise ModifiedChanged again.
        sender.Modified = False
    End Sub

End Class
