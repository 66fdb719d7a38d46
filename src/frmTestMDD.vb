' Records compaction tests for soil samples: one header row per sample in MODs and several detail
' rows per sample in MODdata, with two grids showing those details side by side. On load the form
' fills the lookup tables and then opens on a blank header. Editing a cell looks up mould and tin
' masses and works out wet mass, wet density, moisture and dry density. SaveAllOK writes the
' header through its table adapter and the details through SQL statements it builds itself. The
' fLoading and fMoving flags stop changes made by code from enabling the save button. Shared
' globals such as ErrMsg, SQL, Msg and tmp carry context into the error handlers, and Option
' Compare Text makes string comparisons case-insensitive.
Option Compare Text
Imports Microsoft.VisualBasic.Compatibility

Public Class frmTestMDD

    ''' <summary>
    ''' fLoading is True from construction until the first Activated event, and it is set again
    ''' around loads, saves and closing. fMoving is True from a navigator click until
    ''' MDDsBindingSource raises CurrentChanged. While either flag is set, the change handlers do
    ''' not enable the save button.
    ''' </summary>
    Private fLoading As Boolean = True, fMoving As Boolean = False
    ''' <summary>
    ''' Starts at 0. It is passed to the window-state helpers, shown in the caption, and appended to
    ''' the InUse settings key only when it is above 1.
    ''' </summary>
    Private myFormNo As Integer = 0

    ''' <summary>
    ''' Every activation restores the window state, rebuilds the caption and points the global
    ''' search at Tests. It also clears fLoading, so the loading phase ends on the first activation
    ''' rather than in form_Load.
    ''' </summary>
    Private Sub form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' Built from the part that Parse returns for the ":" separator, then the form number and
        ' the current sample. txtSampleIX_TextChanged uses the same formula, so the caption
        ' follows the sample.
        Me.Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text

        MDImain.tsbSearch.Enabled = True
        gSearch = "Search " & Me.Text
        gSearchType = "Tests"

        fLoading = False

    End Sub

    Private Sub form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Each stage sets ErrMsg before it runs, so the Abort/Retry/Ignore handler at L1 can
        ' report which step failed.
        On Error GoTo L1

        ErrMsg = "Loading data"
        SamplesTableAdapter.Connection.ConnectionString = ConStr
        LabbieDataSet2.Samples.Clear()
        ' Picks samples from jobs of JobType 2 that were made in the last two months and have no
        ' MODs row yet. The left join with a Null test keeps only samples with no test header.
        SQL = "SELECT Samples.SampleIX"
        SQL &= " FROM Jobs INNER JOIN (Samples LEFT JOIN MODs ON Samples.SampleIX = MODs.SampleIX)"
        SQL &= " ON Jobs.JobID = Samples.JobID WHERE(((MODs.SampleIX) Is Null)) AND"
        ' The cutoff date goes into the query as a #yyyy-mm-dd# literal.
        SQL &= " Samples.DateMade > #" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "# AND Jobs.JobType=2"
        SQL &= " ORDER BY Samples.SampleIX"
        Dim Da As New OleDb.OleDbDataAdapter(SQL, ConStr)
        Da.Fill(LabbieDataSet2.Samples)

        MODsTableAdapter.Connection.ConnectionString = ConStr
        ' MODs and MODdata are only cleared here, so the form opens with no existing tests;
        ' LoadData and LoadDataExt fill them later.
        LabbieDataSet2.MODs.Clear()

        MODdataTableAdapter.Connection.ConnectionString = ConStr
        LabbieDataSet2.MODdata.Clear()

        LookupMouldsTableAdapter.Connection.ConnectionString = ConStr
        LookupMouldsTableAdapter.Fill(LabbieDataSet2.LookupMoulds)

        LookupTinsTableAdapter.Connection.ConnectionString = ConStr
        LookupTinsTableAdapter.Fill(LabbieDataSet2.LookupTins)

        ErrMsg = "Setting MODs Default Values"
        ' These defaults apply to each new MODs row, including the one AddNew creates below.
        LabbieDataSet2.MODs.TestDateColumn.DefaultValue = Today
        LabbieDataSet2.MODs.NatStabColumn.DefaultValue = 1

        SQL = "SELECT DISTINCT Tester FROM MODs"
        ' The tester list covers only the last 91 days of tests, and this date literal is written
        ' in a different format from the one in the Samples query.
        SQL &= " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL &= " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)

        ErrMsg = "Adding Default Record"
        FollowParent(MDDdataBindingSource1)
        ' Opens the form on a blank header so that a test can be entered straight away.
        MDDsBindingSource.AddNew()
        ' Mono's grids bound their columns before the trial list knew its fields: bind them again.
        dgvMODtrial.DataSource = Nothing
        dgvMODtrial.DataSource = MDDdataBindingSource1
        dgvResults.DataSource = Nothing
        dgvResults.DataSource = MDDdataBindingSource1
        ' Set again so that the programmatic changes that follow do not trigger navigation or
        ' enable saving; L0 clears the flag.
        fLoading = True

        ' With fLoading set, cboSampleGoTo_SelectedIndexChanged exits without acting on this
        ' reset.
        cboSampleGoTo.SelectedIndex = -1

        ' The last tester is read from the "Labbie" settings for this form, with gUser as the
        ' fallback; form_Closed writes it back.
        cboTester.Text = GetSetting("Labbie", Me.Name, "Tester", gUser)
        ' Renaming columns to their DataPropertyName lets the handlers address cells by field
        ' name, as in Cells("MouldVol"). This call must come before any such lookup.
        SetGridColNames()
        ' Column 3 is then renamed "MouldNo". dgvMODtrial_CellEndEdit treats that column as a
        ' mould number: it copies the value into the Mould cell and looks up the mould.
        dgvMODtrial.Columns(3).Name = "MouldNo"

        ErrMsg = "Setting MODdata Default Values"
        ' New detail rows start with both tick boxes set, so they are included in plots and
        ' averages unless the user clears them.
        LabbieDataSet2.MODdata._Use_Column.DefaultValue = True
        LabbieDataSet2.MODdata._Use4Avg_Column.DefaultValue = True

        SetComboListText(cboNatStab, "N,Natural,S,Stabilized")
        SetComboListText(cboCompEffort, "MOD,MOD,Proctor,Proctor,,")

        ' None of the setup above counts as a user change.
        BindNavSaveItem.Enabled = False
' L0 is reached both on success and on Abort, and it clears both flags so the change handlers work
' again.
L0:
        On Error Resume Next
        fLoading = False : fMoving = False

        ErrMsg = ""
        Exit Sub
L1:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = "Error " & Err().Number & vbLf & ErrorToString()
        If ErrMsg > "" Then Msg &= vbLf & ErrMsg
        ' Abort skips to L0, Retry runs the failing statement again, and Ignore continues with the
        ' statement after it.
        Select Case MsgBox(Msg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume L0
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    Private Sub form_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo L1

        ' Setting fLoading keeps events raised while the form closes from enabling save. Nothing
        ' is saved here: unsaved edits are dropped unless cmdOK or the save button ran first.
        fLoading = True
        gReportType = ""

        If cboTester.Text > "" Then SaveSetting("Labbie", Me.Name, "Tester", cboTester.Text)
        ' The InUse key gets the form number only when it is above 1. Form 2 removes Me.Name &
        ' "2", while forms 0 and 1 use the bare name.
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")

L0:
        ErrMsg = ""
        Exit Sub

L1:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Each column takes its data field name, and RowTemplate.Height affects only rows created
    ''' afterwards. The shared tmp is cleared at the end.
    ''' </summary>
    Private Sub SetGridColNames()
        Dim i As Integer

        ErrMsg = "Sub SetGridColNames"

        With dgvMODtrial
            For i = 0 To .Columns.Count - 1
                tmp = .Columns(i).DataPropertyName
                .Columns(i).Name = tmp
            Next
            .RowTemplate.Height = 18
        End With

        With dgvResults
            For i = 0 To .Columns.Count - 1
                tmp = .Columns(i).DataPropertyName
                .Columns(i).Name = tmp
            Next
            .RowTemplate.Height = 18
        End With
        tmp = ""

    End Sub

    Private Sub dgvMODdata1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvMODtrial.DataError
        Hed = "Data Grid Error in MOD Data in " & Me.Name
        Msg = e.Exception.ToString
        ' The message is cut down with Parse on vbCrLf before it is shown.
        Msg = Parse(Msg, vbCrLf)
        ' A unique-constraint failure on MODdata is explained to the user as duplicate % Water
        ' values. With Option Compare Text the match ignores case.
        If InStr(Msg, "constrained to be unique") Then
            Msg = "All % Water Values must be Different!" & vbLf & vbLf & Msg
        End If
        If ErrMsg > "" Then Msg &= vbLf & vbLf & ErrMsg
        ' Choosing Cancel sets e.Cancel; OK leaves the event arguments as they are.
        If MsgBox(Msg, vbQuestion + vbOKCancel, Hed) = vbCancel Then
            e.Cancel = True
        End If
    End Sub

    Private Sub dgvMODdata1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvMODtrial.GotFocus

        On Error GoTo L1

        ErrMsg = "Saving MOD record so that Grid line does not hide:"

        ' This runs only when the grid has no current row, for example before the first detail
        ' line exists. A header with no sample is cancelled rather than saved.
        If dgvMODtrial.CurrentRow Is Nothing Then
            If txtSampleIX.Text = "" Then
                MDDsBindingSource.CancelEdit()
            Else
                ' Validate, WriteBoundValues and EndEdit push the control values into the MODs row
                ' before the adapter writes it.
                Validate()
                ErrMsg = "MODBindingSource.EndEdit"
                WriteBoundValues(MDDsBindingSource)
                MDDsBindingSource.EndEdit()
                ErrMsg = "MODTableAdapter.Update"
                MODsTableAdapter.Update(LabbieDataSet2.MODs)
                SetStatus("Saved MOD for Sample " & txtSampleIX.Text)
                BindNavSaveItem.Enabled = False
            End If
        End If

L0:
        ErrMsg = ""
        Exit Sub

L1:
        Hed = "Failed to Save - Sub dgvMODdata1_GotFocus in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, vbExclamation, Hed)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Handles an edit in the compaction grid. In order, it converts a mould factor, looks up the
    ''' mould, and computes wet mass and wet density. It then reruns the moisture and dry-density
    ''' step for the same record, so one edit refreshes the whole row.
    ''' </summary>
    Private Sub dgvMODtrial_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvMODtrial.CellEndEdit
        On Error GoTo L1

        ' With no current row the handler stops early; the error handler at L1 makes the same
        ' check and resumes at L0 without a message.
        If dgvMODtrial.CurrentRow Is Nothing Then Exit Sub

        ' If the Mould Volume value is less than 100 assume
        ' the user has entered the mould factor instead of Volume
        If dgvMODtrial.Columns(e.ColumnIndex).Name = "MouldVol" Then
            ErrMsg = "Find Mould Volume from Mould Factor"
            If Not IsDBNull(dgvMODtrial.CurrentRow.Cells("MouldVol").Value) Then
                If Val(dgvMODtrial.CurrentRow.Cells("MouldVol").Value) < 100 Then
                    Msg = dgvMODtrial.CurrentRow.Cells("MouldVol").Value & " is too small to be a Mould Volume."
                    Msg &= vbLf & "Is this a Mould Factor from which you want to calculate Mould Volume?"
                    Msg &= vbLf
                    Msg &= vbLf & "(Mould Volume = 100,000 / Mould Factor)"
                    ' For example, an entry of 10.6 becomes Math.Round(100000 / 10.6, 0) = 9434 if
                    ' the user answers Yes. A No answer leaves 10.6 in the cell.
                    If MsgBox(Msg, vbYesNo, "Calculate Mould Volume from Mould Factor?") = vbYes Then dgvMODtrial.CurrentRow.Cells("MouldVol").Value = Math.Round(100000 / Val(dgvMODtrial.CurrentRow.Cells("MouldVol").Value), 0)
                End If
            End If
        End If

        Dim MouldNo As String
        If dgvMODtrial.Columns(e.ColumnIndex).Name = "MouldNo" Then
            ErrMsg = "Look up Mould Mass & Volume using value in column Mould"
            If Not IsDBNull(dgvMODtrial.CurrentRow.Cells("MouldNo").Value) Then
                ' The mould number is copied into the Mould cell, then the mould's mass and volume
                ' are looked up. SQLQuotes escapes the number before it goes into each query.
                MouldNo = dgvMODtrial.CurrentRow.Cells("MouldNo").Value
                dgvMODtrial.CurrentRow.Cells("Mould").Value = MouldNo
                SQL = "SELECT Mass FROM LookupMoulds WHERE MouldNo='" & SQLQuotes(MouldNo) & "'"
                dgvMODtrial.CurrentRow.Cells("MassMould").Value = LookupValue(SQL)
                SQL = "SELECT Volume FROM LookupMoulds WHERE MouldNo='" & SQLQuotes(MouldNo) & "'"
                dgvMODtrial.CurrentRow.Cells("MouldVol").Value = LookupValue(SQL)
            End If
        End If

        If dgvMODtrial.Columns(e.ColumnIndex).Name = "Mould" Then
            ErrMsg = "Look up Mould Mass & Volume using value in column Mould No"
            ' Editing the Mould column runs the same lookup without copying the value, so typed
            ' mass and volume values are replaced by those from LookupMoulds.
            If Not IsDBNull(dgvMODtrial.CurrentRow.Cells("Mould").Value) Then
                MouldNo = dgvMODtrial.CurrentRow.Cells("Mould").Value
                SQL = "SELECT Mass FROM LookupMoulds WHERE MouldNo='" & SQLQuotes(MouldNo) & "'"
                dgvMODtrial.CurrentRow.Cells("MassMould").Value = LookupValue(SQL)
                SQL = "SELECT Volume FROM LookupMoulds WHERE MouldNo='" & SQLQuotes(MouldNo) & "'"
                dgvMODtrial.CurrentRow.Cells("MouldVol").Value = LookupValue(SQL)
            End If
        End If

        Dim fMM, fMMW, fMassWet As Single
        Dim fMouldVol As Single
        ErrMsg = "Calculate Mass of Wet Material and Wet Density"
        ' Both masses must be present. For example, a mould of 4000 and a mould plus wet soil of
        ' 5900 give a wet mass of 1900; a negative result is shaded yellow.
        If Not IsDBNull(dgvMODtrial.CurrentRow.Cells("MassMould").Value) And Not IsDBNull(dgvMODtrial.CurrentRow.Cells("MassMouldWet").Value) Then
            fMM = dgvMODtrial.CurrentRow.Cells("MassMould").Value
            fMMW = dgvMODtrial.CurrentRow.Cells("MassMouldWet").Value
            fMassWet = fMMW - fMM
            dgvMODtrial.CurrentRow.Cells("MassWet").Value = Math.Round(fMassWet, 1)
            dgvMODtrial.CurrentRow.Cells("MassWet").Style.BackColor = IIf(fMassWet < 0, Color.Yellow, Color.White)
            If Not IsDBNull(dgvMODtrial.CurrentRow.Cells("MouldVol").Value) Then
                ' Despite the variable's name, this is the wet density: 1000 × wet mass / mould
                ' volume. With 1900 and 944 that is 2012.7, stored as 2013. Values below 0.5 are
                ' shaded yellow.
                fMouldVol = 1000 * fMassWet / dgvMODtrial.CurrentRow.Cells("MouldVol").Value
                dgvMODtrial.CurrentRow.Cells("WetDens").Value = Math.Round(fMouldVol, 0)
                dgvMODtrial.CurrentRow.Cells("WetDens").Style.BackColor = IIf(fMouldVol < 0.5, Color.Yellow, Color.White)
            End If
        End If

        ' The MassTin column index is passed so the tin lookup branch is skipped and the stored
        ' tin mass is used. Because both grids are bound to MDDdataBindingSource1, dgvResults'
        ' current row is the same record.
        dgvResults_CellEndEdit(sender, New System.Windows.Forms.DataGridViewCellEventArgs(dgvResults.Columns("MassTin").Index, e.RowIndex))


L0:
        On Error Resume Next
        ' Every path that reaches L0, including the normal end, enables the save button.
        BindNavSaveItem.Enabled = True
        ErrMsg = ""
        Exit Sub

L1:
        ' Handle the above error if Test mode
        If dgvMODtrial.CurrentRow Is Nothing Then Resume L0
        Hed = "Error in Sub dgvMODtrial_CellEndEdit in " & Me.Name
        Msg = "Error " & Err().Number & vbLf & ErrorToString()
        If ErrMsg > "" Then Msg &= vbLf & ErrMsg
        Select Case MsgBox(Msg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume L0
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    ''' <summary>
    ''' Works out moisture content and dry density for dgvResults' current row, and looks up the tin
    ''' mass when the TinNo cell was edited. Any blank or zero input ends the handler before L2, so
    ''' that path leaves the save button as it was.
    ''' </summary>
    Private Sub dgvResults_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvResults.CellEndEdit

        On Error GoTo L3

        Dim fMassTin As Single
        Dim TinNo As String
        If dgvResults.Columns(e.ColumnIndex).Name = "TinNo" Then
            ErrMsg = "Look up Mass of Tin"
            If Not IsDBNull(dgvResults.CurrentRow.Cells("TinNo").Value) Then
                TinNo = dgvResults.CurrentRow.Cells("TinNo").Value
                SQL = "SELECT Mass FROM LookupTins WHERE TinNo='" & SQLQuotes(TinNo) & "'"
                fMassTin = LookupValue(SQL)
                dgvResults.CurrentRow.Cells("MassTin").Value = fMassTin
                ' A looked-up tin also ticks Use4Avg? on the row.
                dgvResults.CurrentRow.Cells("Use4Avg?").Value = True
            End If
        Else
            If IsDBNull(dgvResults.CurrentRow.Cells("MassTin").Value) Then Exit Sub
            fMassTin = dgvResults.CurrentRow.Cells("MassTin").Value
        End If

        Dim fMTW As Single
        If IsDBNull(dgvResults.CurrentRow.Cells("MassTinWet").Value) Then Exit Sub
        fMTW = dgvResults.CurrentRow.Cells("MassTinWet").Value

        Dim fMTD As Single
        If IsDBNull(dgvResults.CurrentRow.Cells("MassTinDry").Value) Then Exit Sub
        fMTD = dgvResults.CurrentRow.Cells("MassTinDry").Value

        ' A zero wet or dry mass is treated as not yet entered.
        If fMTW = 0 Or fMTD = 0 Then Exit Sub

        Dim fMC As Single
        ' MC = (wet − dry) × 100 / (dry − tin). For example, tin 20, wet 120 and dry 100 give 20 ×
        ' 100 / 80 = 25.0. The same value goes into Moist.
        fMC = Math.Round((fMTW - fMTD) * 100 / (fMTD - fMassTin), 1)
        dgvResults.CurrentRow.Cells("MC").Value = fMC
        dgvResults.CurrentRow.Cells("Moist").Value = fMC

        Dim fDryDens, fMassWet, fMouldVol As Single
        ' The results row index is used to read dgvMODtrial. This relies on both grids listing the
        ' same records in the same order.
        I = dgvResults.CurrentRow.Index
        ' A missing mould volume or wet mass gives a message and jumps to L2, which still enables
        ' save.
        If IsDBNull(dgvMODtrial.Rows(I).Cells("MouldVol").Value) Then
            Msg = "Mould Volume not given for Row " & I + 1 & " on the Compaction Data!"
            MsgBox(Msg, vbExclamation, "A Mould Volume is needed!")
            GoTo L2
        ElseIf IsDBNull(dgvMODtrial.Rows(I).Cells("MassWet").Value) Then
            Msg = "Mass of Wet Material not given for Row " & I + 1 & " on the Compaction Data!"
            MsgBox(Msg, vbExclamation, "Mass of Wet Material is needed!")
            GoTo L2
        End If
        fMassWet = dgvMODtrial.Rows(I).Cells("MassWet").Value
        fMouldVol = dgvMODtrial.Rows(I).Cells("MouldVol").Value
        ' Dry density = 100000 × wet mass / volume / (100 + MC). For example, 1900 g, 944 and MC
        ' 25 give 1610, which equals the wet density of 2012.7 divided by 1.25.
        fDryDens = Math.Round(100000 * fMassWet / fMouldVol / (100 + fMC), 0)
        dgvResults.Rows(I).Cells("DryDens").Value = fDryDens

L2:
        On Error Resume Next
        BindNavSaveItem.Enabled = True
        ErrMsg = ""
        Exit Sub

L3:
        Hed = "Error in Sub dgvResults_CellEndEdit in " & Me.Name
        Msg = "Error " & Err().Number & vbLf & ErrorToString()
        If ErrMsg > "" Then Msg &= vbLf & ErrMsg
        Select Case MsgBox(Msg, vbQuestion + vbAbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume L2
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Cancel saves nothing. It only drops a pending header that has no sample before the form
        ' closes.
        fLoading = True
        ' Make sure the MDDsBindingSource was the last one clicked (Cant rely on TextBox1 being disabled, is it????)
        If txtSampleIX.Text = "" Then MDDsBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' The form closes only when the save succeeds; otherwise it stays open with the edits
        ' intact.
        If SaveAllOK() Then
            fLoading = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves the header through MODsTableAdapter and then each detail row through SQL statements
    ''' run by Ad. Returns True only when the whole loop completes; any error leads to L1, which
    ''' returns False.
    ''' </summary>
    Public Function SaveAllOK() As Boolean

        On Error GoTo L1

        Dim iNew, iMod As Integer
        iNew = 0 : iMod = 0

        fLoading = True

        ErrMsg = "Starting Function SaveAllOK"
        ' Cleared so that the error handler shows SQL only if a statement was built during this
        ' call.
        SQL = ""

        ' Make sure the MDDsBindingSource was the last one clicked (Cant rely on TextBox1 being disabled, is it????)
        If txtSampleIX.Text = "" Then MDDsBindingSource.CancelEdit()

        ' Commits pending control edits into both binding sources before any database work begins.
        Validate()
        ErrMsg = "MODsBindingSource.EndEdit"
        WriteBoundValues(MDDsBindingSource)
        MDDsBindingSource.EndEdit()
        ErrMsg = "MODdataBindingSource1.EndEdit"
        MDDdataBindingSource1.EndEdit()

        ' Updating a changed header also accepts its MODdata rows, so the % Water each row was
        ' loaded with is kept first.
        Dim LoadedPercWater As New Dictionary(Of Labbie.LabbieDataSet2.MODdataRow, Object)
        ' Only rows in the Modified state are recorded. Added rows have no original version, and
        ' Unchanged rows keep their current value.
        For Each MODD As Labbie.LabbieDataSet2.MODdataRow In LabbieDataSet2.MODdata
            If MODD.RowState = System.Data.DataRowState.Modified Then LoadedPercWater(MODD) = MODD("PercWater", System.Data.DataRowVersion.Original)
        Next
        ErrMsg = "MODsTableAdapter.Update"
        MODsTableAdapter.Update(LabbieDataSet2.MODs)

        Msg = "Saving:"
        tmp = ""
        ' Every row that has not been deleted is either inserted or updated, including Unchanged
        ' rows. As a result, iMod counts every existing row and not just those that were edited.
        For Each MODD As Labbie.LabbieDataSet2.MODdataRow In LabbieDataSet2.MODdata
            If MODD.RowState = System.Data.DataRowState.Deleted Then
                ErrMsg = "Deleting a % Water row"
                ' A deleted row is identified by its original SampleIX and PercWater, because its
                ' current values cannot be read.
                SQL = "DELETE FROM MODdata WHERE SampleIX='" & SQLQuotes(MODD("SampleIX", System.Data.DataRowVersion.Original)) & "' AND PercWater=" & MODD("PercWater", System.Data.DataRowVersion.Original)
                Ad.Execute(SQL)
                Continue For
            End If
            Dim OldPercWater As Object = MODD.PercWater
            ' The key used to find the row is the recorded original PercWater when there is one,
            ' and the current value otherwise.
            If LoadedPercWater.ContainsKey(MODD) Then OldPercWater = LoadedPercWater(MODD)

            ErrMsg = "Saving " & MODD.SampleIX & " " & MODD.PercWater & " % Water"

            ' tmp collects a note of each sample's % Water values, each followed by N for insert
            ' or U for update.
            If InStr(tmp, MODD.SampleIX) = 0 Then tmp &= vbLf & MODD.SampleIX & " % Water:"
            tmp &= " " & MODD.PercWater
            ' Detail rows are matched on SampleIX and the PercWater they were loaded with, so a
            ' changed PercWater updates the existing row.
            SQL = "SELECT SampleIX FROM MODdata WHERE SampleIX='" & SQLQuotes(MODD.SampleIX) & "' AND PercWater=" & OldPercWater
            ' If no database row matches SampleIX and the key PercWater, the row is inserted;
            ' otherwise it is updated.
            If LookupString(SQL) = "" Then
                tmp &= "N"
                SQL = "INSERT INTO MODdata (SampleIX, PercWater, [Use?], Mould, MassMould, MassMouldWet, MassWet, MouldVol, WetDens, TinNo, MassTinWet, MassTinDry, MassTin, MC, HygroM, [Use4Avg?], HygroCorr, Moist, DryDens)"
                SQL &= " VALUES ("
                SQL &= "'" & SQLQuotes(MODD.SampleIX) & "',"
                SQL &= MODD.PercWater & ","
                SQL &= MODD._Use_ & ","
                ' Between here and On Error GoTo L1, an error raised while reading a column skips
                ' that statement and building continues; the finished INSERT then runs under the
                ' normal handler.
                On Error Resume Next
                If IsDBNull(MODD.Mould) Then SQL &= "Null," Else SQL &= "'" & SQLQuotes(MODD.Mould) & "',"
                If IsDBNull(MODD.MassMould) Then SQL &= "Null," Else SQL &= MODD.MassMould & ","
                If IsDBNull(MODD.MassMouldWet) Then SQL &= "Null," Else SQL &= MODD.MassMouldWet & ","
                If IsDBNull(MODD.MassWet) Then SQL &= "Null," Else SQL &= MODD.MassWet & ","
                If IsDBNull(MODD.MouldVol) Then SQL &= "Null," Else SQL &= MODD.MouldVol & ","
                If IsDBNull(MODD.WetDens) Then SQL &= "Null," Else SQL &= MODD.WetDens & ","
                If IsDBNull(MODD.TinNo) Then SQL &= "Null," Else SQL &= "'" & SQLQuotes(MODD.TinNo) & "',"
                If IsDBNull(MODD.MassTinWet) Then SQL &= "Null," Else SQL &= MODD.MassTinWet & ","
                If IsDBNull(MODD.MassTinDry) Then SQL &= "Null," Else SQL &= MODD.MassTinDry & ","
                If IsDBNull(MODD.MassTin) Then SQL &= "Null," Else SQL &= MODD.MassTin & ","
                If IsDBNull(MODD.MC) Then SQL &= "Null," Else SQL &= MODD.MC & ","
                If IsDBNull(MODD.HygroM) Then SQL &= "Null," Else SQL &= MODD.HygroM & ","
                If IsDBNull(MODD._Use4Avg_) Then SQL &= "Null," Else SQL &= MODD._Use4Avg_ & ","
                If IsDBNull(MODD.HygroCorr) Then SQL &= "Null," Else SQL &= MODD.HygroCorr & ","
                If IsDBNull(MODD.Moist) Then SQL &= "Null," Else SQL &= MODD.Moist & ","
                If IsDBNull(MODD.DryDens) Then SQL &= "Null)" Else SQL &= MODD.DryDens & ")"
                On Error GoTo L1
                Ad.Execute(SQL)
                iNew += 1
            Else
                tmp &= "U"
                SQL = "UPDATE MODdata SET "
                SQL &= "[Use?]=" & MODD._Use_ & ","
                SQL &= "PercWater=" & MODD.PercWater & ","
                ' The UPDATE sets PercWater to its current value while the WHERE clause below
                ' matches the old one. This is how a changed % Water moves an existing row instead
                ' of adding a new one.
                On Error Resume Next
                If IsDBNull(MODD.Mould) Then SQL &= "Mould=Null," Else SQL &= "Mould='" & SQLQuotes(MODD.Mould) & "',"
                If IsDBNull(MODD.MassMould) Then SQL &= "MassMould=Null," Else SQL &= "MassMould=" & MODD.MassMould & ","
                If IsDBNull(MODD.MassMouldWet) Then SQL &= "MassMouldWet=Null," Else SQL &= "MassMouldWet=" & MODD.MassMouldWet & ","
                If IsDBNull(MODD.MassWet) Then SQL &= "MassWet=Null," Else SQL &= "MassWet=" & MODD.MassWet & ","
                If IsDBNull(MODD.MouldVol) Then SQL &= "MouldVol=Null," Else SQL &= "MouldVol=" & MODD.MouldVol & ","
                If IsDBNull(MODD.WetDens) Then SQL &= "WetDens=Null," Else SQL &= "WetDens=" & MODD.WetDens & ","
                If IsDBNull(MODD.TinNo) Then SQL &= "TinNo=Null," Else SQL &= "TinNo='" & SQLQuotes(MODD.TinNo) & "',"
                If IsDBNull(MODD.MassTinWet) Then SQL &= "MassTinWet=Null," Else SQL &= "MassTinWet=" & MODD.MassTinWet & ","
                If IsDBNull(MODD.MassTinDry) Then SQL &= "MassTinDry=Null," Else SQL &= "MassTinDry=" & MODD.MassTinDry & ","
                If IsDBNull(MODD.MassTin) Then SQL &= "MassTin=Null," Else SQL &= "MassTin=" & MODD.MassTin & ","
                If IsDBNull(MODD.MC) Then SQL &= "MC=Null," Else SQL &= "MC=" & MODD.MC & ","
                If IsDBNull(MODD.HygroM) Then SQL &= "HygroM=Null," Else SQL &= "HygroM=" & MODD.HygroM & ","
                If IsDBNull(MODD._Use4Avg_) Then SQL &= "[Use4Avg?]=Null," Else SQL &= "[Use4Avg?]=" & MODD._Use4Avg_ & ","
                If IsDBNull(MODD.HygroCorr) Then SQL &= "HygroCorr=Null," Else SQL &= "HygroCorr=" & MODD.HygroCorr & ","
                If IsDBNull(MODD.Moist) Then SQL &= "Moist=Null," Else SQL &= "Moist=" & MODD.Moist & ","
                If IsDBNull(MODD.DryDens) Then SQL &= "DryDens= Null" Else SQL &= "DryDens=" & MODD.DryDens
                On Error GoTo L1
                SQL &= " WHERE SampleIX='" & SQLQuotes(MODD.SampleIX) & "' AND PercWater=" & OldPercWater
                Ad.Execute(SQL)
                iMod += 1
            End If
        Next
        ' All detail writes went through SQL, so the table is marked as saved here. Deleted rows
        ' are removed, and each row's current PercWater becomes the key for the next save.
        LabbieDataSet2.MODdata.AcceptChanges()

        ' Each count is added to the message only when it is nonzero. If both are zero the message
        ' still reads "Saving:" and is replaced on the next line.
        If iNew Then Msg &= vbLf & "Saved " & Plural(iNew, "New Row")
        If iMod Then Msg &= vbLf & "Saved " & Plural(iMod, "Modified Row")
        If Msg = "Saving:" Then Msg = "No Detail records to Save!"
        MsgBox(Msg, vbInformation, "MDD Update Successful!")
        LogSetStatus(2, "MDD Update Successful: " & Msg, 0)
        SaveAllOK = True

        BindNavSaveItem.Enabled = False

' Reached on both success and failure; it resets fLoading and returns the result set above.
L0:
        ErrMsg = ""
        fLoading = False
        Return SaveAllOK
L1:

        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        ' The failing statement is added to the message when one had been built.
        If SQL > "" Then Msg &= vbLf & SQL
        MsgBox(Msg, vbExclamation, Hed)
        SaveAllOK = False
        Resume L0
        Resume
    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        SaveAllOK()
    End Sub

    ''' <summary>
    ''' The move and add buttons of the navigator share this handler. It sets fMoving so that
    ''' control changes caused by repositioning do not enable save, and it drops a pending header
    ''' that has no sample.
    ''' </summary>
    Private Sub BindingNavigatorMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveLastItem.Click, BindingNavigatorMoveFirstItem.Click, BindNavAddItem.Click
        fMoving = True
        ' Make sure the MDDsBindingSource was the last one clicked (Cant rely on TextBox1 being disabled, is it????)
        If txtSampleIX.Text = "" Then MDDsBindingSource.CancelEdit()
    End Sub

    ''' <summary>
    ''' Enter goes to the typed sample. A header that is already loaded is selected directly.
    ''' Otherwise the sample must exist in Samples, and then either its saved details are loaded or,
    ''' with the user's consent, a new header is started for it.
    ''' </summary>
    Private Sub cboSampleGoTo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown

        On Error GoTo L1

        If e.KeyCode = Keys.Enter Then
            Dim i As Integer = MDDsBindingSource.Find("SampleIX", cboSampleGoTo.Text)
            If i = -1 Then
                Dim GoSampleIX As String = cboSampleGoTo.Text
                ' Typing the sample that is already current does nothing.
                If GoSampleIX = txtSampleIX.Text Then Exit Sub
                SQL = "SELECT SampleIX FROM Samples"
                SQL &= " WHERE SampleIX='" & SQLQuotes(GoSampleIX) & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then
                    Msg = "Sample " & GoSampleIX & " is not Registered.  Please check your typing."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Go To Sample: It does not exist.")
                Else
                    SQL = "SELECT SampleIX from MODdata WHERE SampleIX='" & SQLQuotes(GoSampleIX) & "'"
                    tmp = LookupString(SQL)
                    If tmp = "" Then
                        Msg = "No Max Dry Density data has been saved for Sample " & GoSampleIX & " as yet."
                        Msg &= " Would You like to enter the Data now?"
                        If MsgBox(Msg, vbYesNo + vbQuestion, "Enter Test Results?") = vbYes Then
                            ' A new header row is added only when the current one already has a
                            ' sample; an empty current header is reused.
                            If txtSampleIX.Text > "" Then AddNewRow(MDDsBindingSource)
                            txtSampleIX.Text = GoSampleIX
                            StatusBarSet("Added New MDD for Sample " & GoSampleIX)
                        End If
                    Else
                        If txtSampleIX.Text = "" Then MDDsBindingSource.CancelEdit()
                        ' Pending edits are saved first; if that save fails, navigation stops so
                        ' the edits are not lost.
                        If (BindNavSaveItem.Enabled OrElse LabbieDataSet2.MODdata.GetChanges() IsNot Nothing) AndAlso Not SaveAllOK() Then Exit Sub
                        gWhere = "SampleIX='" & SQLQuotes(GoSampleIX) & "'"
                        ' LoadDataExt adds the matching MODs header to those already loaded but
                        ' replaces all of MODdata, so only this sample's details stay in memory.
                        LoadDataExt()
                        StatusBarSet("Loaded Existing MDD for Sample " & GoSampleIX & " from Database.")
                        i = MDDsBindingSource.Find("SampleIX", GoSampleIX)
                        MDDsBindingSource.Position = i
                    End If
                End If
            Else
                If txtSampleIX.Text = "" Then MDDsBindingSource.CancelEdit()
                MDDsBindingSource.Position = i
            End If
        End If

L0:
        Exit Sub
L1:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Picking a sample from the list either selects its loaded header or starts a new one. Unlike
    ''' the Enter key, it checks neither Samples nor saved MODdata. The flag check keeps changes
    ''' made by code from acting.
    ''' </summary>
    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged

        On Error GoTo L1

        Dim GoSampleIX As String
        If fLoading Then Exit Sub
        GoSampleIX = cboSampleGoTo.Text
        If GoSampleIX = "" Then Exit Sub

        Dim i As Integer
        i = MDDsBindingSource.Find("SampleIX", GoSampleIX)
        If i = -1 Then
            tmp = cboTester.Text ' retain last tester's name
            If txtSampleIX.Text > "" Then AddNewRow(MDDsBindingSource)
            ' A fresh header is added through AddNew only when the compaction grid has no rows.
            If dgvMODtrial.RowCount = 0 Then MDDsBindingSource.AddNew()
            txtSampleIX.Text = GoSampleIX
            ' The new header resets the tester, so the saved name is put back.
            If tmp > "" Then cboTester.Text = tmp
            MsgBox("Added New Test for Sample " & txtSampleIX.Text, MsgBoxStyle.Information, "New MDD Test.")
        Else
            If txtSampleIX.Text = "" Then MDDsBindingSource.CancelEdit()
            MDDsBindingSource.Position = i
        End If

L0:
        Exit Sub
L1:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, vbExclamation, Hed)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' A position change has finished, so change events count as user edits again.
    ''' </summary>
    Private Sub MDDBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MDDsBindingSource.CurrentChanged
        fMoving = False
    End Sub

    Private Sub MDDBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles MDDsBindingSource.DataError
        Msg = e.Exception.ToString
        Msg &= vbLf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, vbInformation, "MDDBindingSource_DataError")
    End Sub

    Private Sub cboNatStab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboNatStab.SelectedIndexChanged
        ' The same rule applies to the description text box below: save becomes available only for
        ' changes made while neither flag is set.
        If fLoading Or fMoving Then Exit Sub
        BindNavSaveItem.Enabled = True
    End Sub

    Private Sub Any_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescription.TextChanged
        If fLoading Or fMoving Then Exit Sub
        BindNavSaveItem.Enabled = True
    End Sub

    Private Sub cmdGraphPlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGraphPlot.Click

        On Error GoTo L1

        Dim Rate As Boolean
        ' Tab 0 plots the compaction grid as % water added against wet density; any other tab
        ' plots the results grid as moisture against dry density.
        Rate = tabControl1.SelectedIndex = 0

        Dim I, N, M As Integer
        Dim NxtI As Integer
        N = 0

        Dim Points As Integer
        ' The point arrays are used from index 1, and index 0 is ignored.
        Dim Pts(1) As Double
        Dim Rs(1) As Double

        Dim Title As String, XTitle As String, YTitle As String
        If Rate Then
            ' Every row that fails the Use?, PercWater or WetDens test adds to M. Starting at −1
            ' means a single failing row leaves M at 0, and no prompt appears.
            M = -1 ' don't ignore the first row
            Title = "Approximate Dry Density vs. % Water Added"
            XTitle = "Percentage Water Added"
            YTitle = "Approximate Dry Density (kg/m³)"
            Points = dgvMODtrial.Rows.Count
            ReDim Pts(Points)
            ReDim Rs(Points)
            For I = 1 To Points
                If dgvMODtrial.Rows(I - 1).Cells("Use?").Value _
                        And Not IsDBNull(dgvMODtrial.Rows(I - 1).Cells("PercWater").Value) _
                        And Not IsDBNull(dgvMODtrial.Rows(I - 1).Cells("WetDens").Value) Then
                    N = N + 1
                    Pts(N) = dgvMODtrial.Rows(I - 1).Cells("PercWater").Value
                    Rs(N) = dgvMODtrial.Rows(I - 1).Cells("WetDens").Value
                Else
                    M = M + 1
                End If
            Next
        Else
            ' Here only unticked rows count in M. Ticked rows with a blank or zero MC, or a blank
            ' dry density, are left out without being counted.
            M = 0
            Title = "True Dry Density vs. % Moisture"
            XTitle = "% Moisture"
            YTitle = "True Dry Density (kg/m³)"
            Points = dgvResults.Rows.Count
            ReDim Pts(Points)
            ReDim Rs(Points)
            Dim fMC As Single
            N = 0
            For I = 1 To Points
                ' Only ticked rows with a nonzero MC and a dry density are plotted. An unticked row
                ' adds to M, while a ticked row with a blank or zero MC, or a blank dry density, is
                ' dropped without notice.
                If dgvResults.Rows(I - 1).Cells("Use?").Value Then
                    If Not IsDBNull(dgvResults.Rows(I - 1).Cells("MC").Value) Then
                        fMC = dgvResults.Rows(I - 1).Cells("MC").Value
                        If fMC <> 0 AndAlso Not IsDBNull(dgvResults.Rows(I - 1).Cells("DryDens").Value) Then
                            N = N + 1
                            Pts(N) = fMC
                            Rs(N) = dgvResults.Rows(I - 1).Cells("DryDens").Value
                        End If
                    End If
                Else
                    M = M + 1
                End If
            Next
        End If

        ' The arrays are trimmed to the N points collected. Fewer than two points stops the plot
        ' with a message.
        Points = N
        ReDim Preserve Pts(Points) : ReDim Preserve Rs(Points)

        Msg = "Please make sure that you have ticked the"
        Msg &= vbLf & "'Use?' checkbox for each set of values you want to plot."
        If Points = 0 Then
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No points to Plot!") : Exit Sub
        ElseIf Points = 1 Then
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Only ONE point to Plot!") : Exit Sub
        End If
        If M > 0 Then ' ask to confirm if skipping some of the rows
            Msg = "You have " & Plural(M, "row that is", "rows that are") & " NOT TICKED and will NOT be plotted."
            Msg &= vbLf
            Msg &= vbLf & "Plot the other " & Points & " now?"
            If vbCancel = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.OKCancel, "OK to Ignore Some Points?") Then Exit Sub
        End If

        ' Order the points
        For I = 1 To Points - 1 ' sort points in X order
            ' Selection sort by X that moves each Y with its X. For example, X values 10, 8, 12
            ' become 8, 10, 12.
            NxtI = I
            For N = I + 1 To Points
                If Pts(N) < Pts(NxtI) Then
                    NxtI = N
                End If
            Next
            If NxtI > I Then
                Swap(Pts(I), Pts(NxtI))
                Swap(Rs(I), Rs(NxtI))
            End If
        Next

        Dim X1, X2, fRs As Single
        Dim iRs, jRs, kRs As Single
        ' Plot the Max/Min Graph with Clear
        X1 = CSng(Pts(1))
        ' The X range runs from the first to the last sorted point; the Y range is found by a scan
        ' for the minimum and maximum.
        X2 = CSng(Pts(Points))
        iRs = CSng(Rs(1))
        fRs = CSng(Rs(1))
        For I = 2 To Points
            If iRs > Rs(I) Then iRs = CSng(Rs(I))
            If fRs < Rs(I) Then fRs = CSng(Rs(I))
        Next
        ' The Y axis is drawn from the lowest value to the highest plus 2. kRs and jRs are read
        ' after the call and become the fitted moisture and density shown below.
        DrawChartSplines(pbxGraph, X1, X2, iRs, fRs + 2, Points, Pts, Rs, _
                            kRs, jRs, XTitle, YTitle, Title, "MDD/OMC")
        ' When jRs is above the highest plotted density, the chart is drawn again with the top
        ' raised to jRs, so the value fits inside the chart.
        If jRs > fRs Then
            fRs = jRs
            DrawChartSplines(pbxGraph, X1, X2, iRs, fRs + 2, Points, Pts, Rs, _
                                kRs, jRs, XTitle, YTitle, Title, "MDD/OMC")
        End If

        If Rate Then
            ' Save is enabled only when the new estimate differs from the value in the box,
            ' comparing by Val. The moisture is shown to one decimal place and the density is
            ' rounded.
            If Val(txtGuessMC.Text) <> kRs Or Val(txtGuessDD.Text) <> jRs Then
                BindNavSaveItem.Enabled = True
            End If
            txtGuessMC.Text = VB6.Format(kRs, "#0.0")
            txtGuessDD.Text = Math.Round(jRs)
        Else
            ' Only display MDD/OMC if there are more than 3 points
            If Points > 3 Then
                If Val(txtOMC.Text) <> kRs Or Val(txtMDD.Text) <> jRs Then
                    BindNavSaveItem.Enabled = True
                End If
                txtOMC.Text = VB6.Format(kRs, "#0.0")
                txtMDD.Text = Math.Round(jRs)
            Else
                ' With three or fewer points, the OMC and MDD boxes are cleared.
                txtOMC.Text = ""
                txtMDD.Text = ""
            End If
        End If
L0:
        ErrMsg = ""
        Exit Sub

L1:
        Hed = "Error in Sub cmdGraphPlot_Click in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, vbExclamation, Hed)
        Resume L0
        Resume
    End Sub


    Private Sub form_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Saves the window state on every deactivation, using the same form number that Activated
        ' restores.
        SaveWindowState(Me, "", myFormNo)
    End Sub

    ''' <summary>
    ''' Keeps the caption in step with the current sample, using the same formula as form_Activated.
    ''' </summary>
    Private Sub txtSampleIX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        Me.Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub

    ''' <summary>
    ''' Clears both tables before LoadDataExt fills them again, so the result holds only what
    ''' matches gWhere.
    ''' </summary>
    Public Sub LoadData()

        On Error GoTo L0
        fLoading = True
        LabbieDataSet2.MODdata.Clear()
        LabbieDataSet2.MODs.Clear()
        LoadDataExt()
        Exit Sub

L0:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, vbExclamation, "Error in Sub LoadData in " & Me.Name)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Fills MODs and then MODdata with the same gWhere filter, so gWhere may use only columns that
    ''' both tables have. An empty gWhere loads every row.
    ''' </summary>
    Public Sub LoadDataExt()

        On Error GoTo L1

        fLoading = True

        ' This text is shared: both the no-data box and the error box below append to it.
        Msg = "Please copy (use Ctrl+Insert) and forward error message along with the Log file to the developers at support@labdesk.example"


        SQL = "SELECT * FROM MODs"
        If gWhere > "" Then SQL &= " WHERE " & gWhere
        Dim Da As New OleDb.OleDbDataAdapter(SQL, ConStr)
        Da.Fill(LabbieDataSet2.MODs)
        Da = Nothing

        SQL = "SELECT * FROM MODdata"
        If gWhere > "" Then SQL &= " WHERE " & gWhere
        Dim Da1 As New OleDb.OleDbDataAdapter(SQL, ConStr)
        ' MODdata is cleared before it is filled, but MODs is not; repeated calls add headers and
        ' replace details.
        LabbieDataSet2.MODdata.Clear()
        Da1.Fill(LabbieDataSet2.MODdata)
        Da1 = Nothing

        ' When nothing matches, the search form is shown. If it returns OK, LoadData clears and
        ' reloads, which can repeat until data is found or the search is cancelled.
        If LabbieDataSet2.MODs.Rows.Count = 0 Then
            Msg &= vbLf & gWhere
            Msg &= vbLf
            Msg &= vbLf & "Please select different data!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No MDD data found in Search")
            frmSearch.ShowDialog()
            If frmSearch.DialogResult = Windows.Forms.DialogResult.OK Then LoadData()
        End If

' fLoading is cleared on every exit, including after an error, so a failed load does not leave
' change tracking off.
L0:
        fLoading = False
        Exit Sub
L1:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        GetDataSetErrors(LabbieDataSet2)
        MsgBox(ErrMsg & vbLf & vbLf & "Error caused by data corruption. " & Msg, MsgBoxStyle.Exclamation, "Error in Sub LoadDataExt in " & Me.Name)
        Resume L0
        Resume
    End Sub
End Class
