' Event handlers for a hydrometer test form. A sample combo box moves to an existing test on
' HydroBindingSource or starts a new one. Beside it is a grid of timed readings: time, hydrometer
' reading and temperature. When a row has all three readings, CellEndEdit checks the tin and mass
' fields and derives the moisture factor, the oven-dry mass and a specific-gravity correction. It
' then writes the particle diameter and percent finer into the row, using D422Table3 to
' interpolate Tbl3, which only D422Table3Values fills here. MaxTime and DfltTemp are shared by
' DataBindingComplete, DefaultValuesNeeded and cmdAddTimes, so each new reading row gets the next
' standard time and the last known temperature.
Option Compare Text
Partial Public Class frmTestHydro
    Inherits System.Windows.Forms.Form

    'ASTM D422-63 Table 3

    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        On Error GoTo DbError
        ' Skipped while fLoading is set, so filling the combo during load neither moves nor adds
        ' records.
        If fLoading Then Exit Sub

        Dim i As Integer
        ' Find gives the list index of the test whose SampleIX matches the typed text, or -1 when
        ' no test has that sample yet.
        i = HydroBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        If i = -1 Then
            'This is a new sample
            If cboSampleGoTo.Text > "" Then
                ' The tester is held in tmp and put back after the new row, so it carries over
                ' from the previous test.
                tmp = cboTester.Text
                ' A new row is added only when the current test already has a sample; a current
                ' row with no sample is reused by filling in its SampleIX.
                If txtSampleIX.Text > "" Then
                    AddNewRow(HydroBindingSource)
                End If
                txtSampleIX.Text = cboSampleGoTo.Text
                If tmp > "" Then cboTester.Text = tmp
                MsgBox("Added New Test for Sample " & txtSampleIX.Text, MsgBoxStyle.Information, "New Hydro Test.")
            End If
        Else
            ' A current test with no sample number is an unfilled new row, so its edit is
            ' cancelled before moving away.
            If txtSampleIX.Text = "" Then
                HydroBindingSource.CancelEdit()
            End If
            HydroBindingSource.Position = i
        End If

DbErrorPart2:
        Exit Sub
DbError:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume DbErrorPart2
        Resume
    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As Object, _
            ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
        ' Any graph shown belonged to the previous sample, so it is cleared whenever the sample
        ' number changes.
        pbxGraph.Image = Nothing
    End Sub

    Private Sub HydroBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles HydroBindingSource.DataError
        Msg = e.Exception.ToString
        Msg = Msg & ControlChars.Lf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, MsgBoxStyle.Information, "HydroBindingSource_DataError")
    End Sub

    Private Sub dgvHydroData_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvHydroData.DataError
        Hed = "Data Grid Error in Hydro Data in " & Me.Name
        Msg = "Error: " & e.Exception.ToString
        Msg = Parse(Msg, vbCrLf)
        ' Under Option Compare Text this InStr match ignores case; the hint about the missing time
        ' goes ahead of the error text.
        If InStr(Msg, "Column 'TimeRead' does not allow nulls") <> 0 Then Msg = "Click 'Cancel' and Put a time in the first column!" & ControlChars.Lf & ControlChars.Lf & Msg
        '- Add the following to the Msg to be more verbose:
        Msg = Msg & ControlChars.Lf & "Sender: " & sender.ToString
        ' ErrMsg holds the step another handler was running when the grid failed, which gives the
        ' message its context.
        If ErrMsg > "" Then
            Msg = Msg & ControlChars.Lf & ErrMsg
        End If
        If MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, Hed) = MsgBoxResult.Cancel Then
            e.Cancel = True
        End If
    End Sub

    Private Sub dgvHydroData_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvHydroData.Enter
        ' With no reading yet, the new test is committed first (as MDD's grid does): committing it
        ' later reads its readings list again under Mono, and the reading being added is lost.
        If dgvHydroData.CurrentRow Is Nothing And txtSampleIX.Text > "" Then
            ' The bound control values are written before EndEdit, so the committed test carries
            ' its sample number.
            WriteBoundValues(HydroBindingSource)
            HydroBindingSource.EndEdit()
        End If
    End Sub

    Private Sub dgvHydroData_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvHydroData.CellEndEdit
        On Error GoTo DbError

        Dim TmMin As Integer, Tmp1 As Double, Temp As Integer, Corr As Double, Gs As Double, Ok As Boolean
        Dim Dm As Double, Kk As Double, Rm As Double, MF As Double

        ' ErrMsg names the step in progress so DbError can report it; every exit through
        ' DbErrorPart2 clears it.
        ErrMsg = "Hydrometer Calculations: Start Sub dgvHydroData_CellEndEdit"
        ' Readings cannot belong to a test without a sample, so the cell edit is undone.
        If txtSampleIX.Text = "" Then
            MsgBox("Please choose a Sample number before proceeding.", MsgBoxStyle.Exclamation, "Sample Number Missing!")
            dgvHydroData.CancelEdit()
            Exit Sub
        End If

        '6/29/04 - Add Sample ID in {SampleIX] if not in.
        '8/2/12 - ottherwise "SampleIX" field can be forgotten!
        If IsDBNull(dgvHydroData.CurrentRow.Cells("SampleIX").Value) Then
            ' ErrMsg is updated first so that an error raised by SaveAllOK is reported with this
            ' context.
            ErrMsg = "Fill in First SampleIX so that Data can be Saved, Save so record does not hide:"
            dgvHydroData.CurrentRow.Cells("SampleIX").Value = txtSampleIX.Text
            '5/28/2020 Put in Save Here or you end up losing  your data.
            SaveAllOK()
        End If

        ' The calculation runs only when time, hydrometer reading and temperature are all
        ' non-null; otherwise the handler just enables Save.
        If (Not IsDBNull(dgvHydroData.CurrentRow.Cells("TimeRead").Value)) And (Not IsDBNull(dgvHydroData.CurrentRow.Cells("HydRead").Value)) And (Not IsDBNull(dgvHydroData.CurrentRow.Cells("TempRead").Value)) Then
            ErrMsg = "Hydrometer Calculations"
            ' Each failed check jumps to DbErrorPart2, which clears ErrMsg but skips the line that
            ' enables Save.
            If Val(txtMassTinAirDry.Text) = 0.0 Then
                MsgBox("Please Enter Mass of Tin & Air-Dry Sample.", MsgBoxStyle.Exclamation, "Data Missing!")
                txtMassTinAirDry.Focus()
                GoTo DbErrorPart2
            End If
            ' The tin mass must be below the tin-plus-sample mass, which keeps the divisor of MF
            ' positive.
            If Val(txtMassTinAirDry.Text) <= Val(txtMassTin.Text) Then
                MsgBox("Please correct data: Mass of Tin cannot equal or exceed Mass of Tin & Air-Dry Sample.", MsgBoxStyle.Exclamation, "Data Missing!")
                txtMassTinAirDry.Focus()
                GoTo DbErrorPart2
            End If

            If Val(txtMassTinOvenDry.Text) = 0 Then
                MsgBox("Please Enter Mass of Tin & Oven-Dry Sample.", MsgBoxStyle.Exclamation, "Data Missing!")
                txtMassTinOvenDry.Focus()
                GoTo DbErrorPart2
            End If
            If Val(txtMassTinOvenDry.Text) <= Val(txtMassTin.Text) Then
                MsgBox("Please correct data: Mass of Tin cannot equal or exceed Mass of Tin & Oven-Dry Sample.", MsgBoxStyle.Exclamation, "Data Missing!")
                txtMassTinOvenDry.Focus()
                GoTo DbErrorPart2
            End If

            ' MF is oven-dry sample over air-dry sample. For example, tin 20, tin and air-dry 70,
            ' tin and oven-dry 65 give 45 / 50 = 0.9.
            MF = (Val(txtMassTinOvenDry.Text) - Val(txtMassTin.Text)) / (Val(txtMassTinAirDry.Text) - Val(txtMassTin.Text))
            txtHygroMF.Text = Math.Round(MF, 2)
            ' This check comes after txtHygroMF is written, so the factor is shown even when the
            ' air-dry mass is missing.
            If Val(txtAirDryMass.Text) <= 0.0 Then
                MsgBox("Please correct data: Air-Dry Mass cannot equal zero.", MsgBoxStyle.Exclamation, "Data Wrong!")
                txtAirDryMass.Focus()
                GoTo DbErrorPart2
            End If

            If Val(txtSpecGrav.Text) < 0.5 Then
                MsgBox("Please correct data: Specific Gravity cannot be less than 0.5.", MsgBoxStyle.Exclamation, "Data Wrong!")
                txtSpecGrav.Focus()
                GoTo DbErrorPart2
            End If

            ' Oven-dry mass is the air-dry mass times the unrounded MF: 50 × 0.9 = 45.
            txtOvenDryMass.Text = Math.Round((Val(txtAirDryMass.Text)) * MF, 2)
            ' For specific gravity 2.60 this gives 1.53 − 0.52 = 1.01. Gs is later read back from
            ' this rounded text.
            txtGSCcorrec.Text = Math.Round(1.53 - (0.2 * Val(txtSpecGrav.Text)), 2)

            ' TmMin and Temp are Integer, so fractional times and temperatures are rounded to
            ' whole numbers here.
            TmMin = dgvHydroData.CurrentRow.Cells("TimeRead").Value
            Rm = dgvHydroData.CurrentRow.Cells("HydRead").Value
            Temp = dgvHydroData.CurrentRow.Cells("TempRead").Value

            Corr = 0

            Tmp1 = Val(txtCorrection.Text)
            ' The temperature correction applies only when the correction rounds to a nonzero
            ' value. For example, 0.3 at 25 degrees adds 0.3 × 5 = 1.5 to the reading.
            If Not Math.Round(Tmp1, 2) = 0.0 Then
                Corr = Tmp1 * (Temp - 20)
            End If
            Rm = Rm + Corr

            ' Kk falls linearly with the corrected reading: a reading of 30 gives 16.298 − 4.917 =
            ' 11.381.
            Kk = 16.298 - (0.1639 * Rm)  '20080223 metric, English uses 15.5 AF(Rm Was RA)

            Gs = Val(txtGSCcorrec.Text)

            Dim Od As Double
            Od = Val(txtOvenDryMass.Text)
            ' Rounding to two places can still leave zero for very small masses, and Od is the
            ' divisor below.
            If Od = 0 Then
                MsgBox("Please correct data: Oven-Dry Mass cannot equal zero.", MsgBoxStyle.Exclamation, "Data Missing or Wrong!")
                GoTo DbErrorPart2
            End If

            Dim Pf As Double
            ' With reading 30, Gs 1.01 and oven-dry mass 45, Pf = 30.3 / 45 = 0.6733, shown as
            ' 67.33.
            Pf = (Rm * Gs) / Od

            ' With 20 degrees and SG 2.60 the table gives 0.01386. At 2 minutes with Kk 11.381,
            ' that is 0.01386 × √5.69 ≈ 0.0331.
            Dm = D422Table3(Temp, Val(txtSpecGrav.Text)) * Math.Sqrt(Kk / TmMin)

            dgvHydroData.CurrentRow.Cells("Diamm").Value = Math.Round(Dm, 5)

            dgvHydroData.CurrentRow.Cells("PercFiner").Value = Math.Round(Pf * 100.0, 2)

            ' Yellow flags a percent finer above 100. The white branch clears the flag when a
            ' later edit brings the value back down.
            If Pf > 1.0 Then
                dgvHydroData.CurrentRow.Cells("PercFiner").Style.BackColor = Color.Yellow
            Else
                dgvHydroData.CurrentRow.Cells("PercFiner").Style.BackColor = Color.White
            End If

        End If

        ' Save is enabled only when the handler ends normally, not after a failed check.
        BindNavSaveItem.Enabled = True
DbErrorPart2:
        ' From here errors are ignored, so the exit path cannot fall back into DbError.
        On Error Resume Next
        ErrMsg = ""
        Exit Sub
DbError:
        Hed = "Error in Sub dgvHydroData_CellEndEdit in " & Me.Name
        Msg = "Error " & Err().Number & ControlChars.Lf & ErrorToString()
        If ErrMsg > "" Then
            Msg = Msg & ControlChars.Lf & ErrMsg
        End If
        ' Abort goes to the exit, Retry runs the failing statement again, and Ignore continues
        ' with the statement after it.
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort
                Resume DbErrorPart2
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    Private Sub dgvHydroData_DataBindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewBindingCompleteEventArgs) Handles dgvHydroData.DataBindingComplete
        On Error GoTo DbError
        ErrMsg = "Finding Last time & Temperature"
        ' RowCount counts the grid's blank new row, so a count of 1 means there are no readings
        ' yet.
        If dgvHydroData.RowCount > 1 Then
            'RowCount = 13, NewRow at 12, 11 has values we may use.
            Ro = dgvHydroData.RowCount - 2
            ' Columns are read by position: index 1 supplies MaxTime and index 3 supplies
            ' DfltTemp, each only when non-null.
            If Not IsDBNull(dgvHydroData.Item(1, Ro).Value) Then MaxTime = dgvHydroData.Item(1, Ro).Value
            If Not IsDBNull(dgvHydroData.Item(3, Ro).Value) Then DfltTemp = dgvHydroData.Item(3, Ro).Value
        Else
            ' With no readings, MaxTime restarts so the first default time is 2. DfltTemp keeps
            ' the last test's value.
            MaxTime = 0.0
        End If
DbErrorPart2:
        ErrMsg = ""
        Exit Sub
DbError:
        Hed = "Error - Sub dgvHydroData_DataBindingComplete in " & Me.Name
        Msg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume DbErrorPart2
        Resume
    End Sub

    Private Sub HydroTimesBindingSource2_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles HydroTimesBindingSource2.ListChanged
        ' Another test's readings replace the rows: .NET's grid then raises DataBindingComplete, Mono's does
        ' not, and the new test's times would carry on from the last test's.
        If e.ListChangedType = System.ComponentModel.ListChangedType.Reset Then dgvHydroData_DataBindingComplete(dgvHydroData, Nothing)
    End Sub

    Private Sub dgvHydroData_DefaultValuesNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowEventArgs) Handles dgvHydroData.DefaultValuesNeeded
        On Error GoTo DbError
        ErrMsg = "Addding next Default Time & Temperature"
        Dim TimeList As String
        TimeList = "2,5,15,30,60,250,1440"
        ' Val reads only the leading number of the list, so the loop goes on while MaxTime is at
        ' or past the first listed time; it ends only because Parse shortens TimeList or it
        ' empties. MaxTime 15 leaves "30,60,250,1440" here.
        Do While MaxTime >= Val(TimeList) And TimeList > ""
            Parse(TimeList, ",")
        Loop
        ' MaxTime moves ahead so the next new row gets the following time. Past 1440 the list is
        ' empty, Val gives 0, and no time is filled in.
        MaxTime = Val(TimeList)
        With e.Row
            If MaxTime <> 0.0 Then .Cells("TimeRead").Value = MaxTime
            ' A zero DfltTemp means no temperature is known yet, so the cell is left empty.
            If DfltTemp <> 0.0 Then .Cells("TempRead").Value = DfltTemp
        End With
DbErrorPart2:
        ErrMsg = ""
        Exit Sub
DbError:
        Hed = "Error - Sub dgvHydroData_DefaultValuesNeeded in " & Me.Name
        Msg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume DbErrorPart2
        Resume
    End Sub

    Private Sub cmdAddTimes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAddTimes.Click
        ' Adds a row, with the default temperature, for each typical time not in the grid yet. The
        ' sample number goes into the test first, so the rows belong to it.
        If txtSampleIX.Text = "" Then Exit Sub
        ' The test is committed with its sample number before rows are added to it.
        WriteBoundValues(HydroBindingSource)
        HydroBindingSource.EndEdit()
        ' Mono's grid takes the first row added to its empty list for its new row and adds a blank
        ' one to the data: it shows no new row while the rows are added.
        dgvHydroData.AllowUserToAddRows = False
        For Each Tm As Single In New Single() {2, 5, 15, 30, 60, 250, 1440}
            ' Duplicates are checked in the HydroTimes table, so a time already recorded for this
            ' sample is skipped.
            If LabbieDataSet2.HydroTimes.Select("SampleIX='" & SQLQuotes(txtSampleIX.Text) & "' AND TimeRead=" & Tm).Length = 0 Then
                Dim r = LabbieDataSet2.HydroTimes.NewHydroTimesRow()
                r.SampleIX = txtSampleIX.Text
                r.TimeRead = Tm
                If DfltTemp <> 0.0 Then r.TempRead = DfltTemp
                LabbieDataSet2.HydroTimes.AddHydroTimesRow(r)
            End If
        Next
        ' The grid's new row is restored once all rows are in.
        dgvHydroData.AllowUserToAddRows = True
        ' With MaxTime at 1440, DefaultValuesNeeded runs past the whole list, so a later new row
        ' gets no default time.
        MaxTime = 1440
    End Sub

    'Function to get D422 Table 3
    Public Function D422Table3(ByVal TempRead As Integer, ByVal SpecGrav As Double) As Double

        Dim SpecGravRound05 As Double
        Dim SpecGravIX As Integer
        Dim TempReadIX As Integer
        Dim val1 As Double
        Dim val2 As Double
        Dim dGrID As Double

        ' Below 2.5 the base is 2.45 at column 0; for SG 2.40 the fraction is −1, which
        ' extrapolates past column 0.
        If SpecGrav < 2.5 Then
            SpecGravRound05 = 2.45
            SpecGravIX = 0
        ElseIf SpecGrav >= 2.8 Then
            SpecGravRound05 = 2.8
            SpecGravIX = 7
        Else
            ' Column k stands for 2.45 + 0.05k. The 2.4495 offset keeps values such as 2.55 from
            ' landing just below a step: 0.1005 × 20 = 2.01 gives column 2.
            SpecGravIX = Int((SpecGrav - 2.4495) * 20.0)
            SpecGravRound05 = Int(SpecGrav * 20.0) / 20.0
        End If

        ' Row 0 is 16 degrees. Rows are clamped to 0..14, so temperatures outside 16 to 30 use the
        ' edge rows without extrapolating.
        TempReadIX = TempRead - 16
        If TempReadIX < 0 Then TempReadIX = 0
        If TempReadIX > 14 Then TempReadIX = 14

        val1 = Tbl3(TempReadIX, SpecGravIX)
        val2 = Tbl3(TempReadIX, SpecGravIX + 1)
        ' Linear interpolation between neighbouring columns. For SG 2.62 at 20 degrees, the
        ' fraction is 0.02 / 0.05 = 0.4, giving 0.01386 + (0.01365 − 0.01386) × 0.4 = 0.013776.
        dGrID = val1 + (val2 - val1) * (SpecGrav - SpecGravRound05) / (0.05)
        D422Table3 = dGrID

    End Function

    'Values in ASTM D422-63 Table 3
    Public Sub D422Table3Values()
        'Values: Temperture
        Tbl3(0, 0) = 0.0153
        ' Row r is read by D422Table3 for temperature 16 + r and column c for specific gravity
        ' 2.45 + 0.05c, over 15 rows and 9 columns.
        Tbl3(0, 1) = 0.01505
        Tbl3(0, 2) = 0.01481
        Tbl3(0, 3) = 0.01457
        Tbl3(0, 4) = 0.01435
        Tbl3(0, 5) = 0.01414
        Tbl3(0, 6) = 0.01394
        Tbl3(0, 7) = 0.01374
        Tbl3(0, 8) = 0.01356
        Tbl3(1, 0) = 0.01511
        Tbl3(1, 1) = 0.01486
        Tbl3(1, 2) = 0.01462
        Tbl3(1, 3) = 0.01439
        Tbl3(1, 4) = 0.01417
        Tbl3(1, 5) = 0.01396
        Tbl3(1, 6) = 0.01376
        Tbl3(1, 7) = 0.01356
        Tbl3(1, 8) = 0.01338
        Tbl3(2, 0) = 0.01492
        Tbl3(2, 1) = 0.01467
        Tbl3(2, 2) = 0.01443
        Tbl3(2, 3) = 0.01421
        Tbl3(2, 4) = 0.01399
        Tbl3(2, 5) = 0.01378
        Tbl3(2, 6) = 0.01359
        Tbl3(2, 7) = 0.01339
        Tbl3(2, 8) = 0.01321
        Tbl3(3, 0) = 0.01474
        Tbl3(3, 1) = 0.01449
        Tbl3(3, 2) = 0.01425
        Tbl3(3, 3) = 0.01403
        Tbl3(3, 4) = 0.01382
        Tbl3(3, 5) = 0.01361
        Tbl3(3, 6) = 0.01342
        Tbl3(3, 7) = 0.01323
        Tbl3(3, 8) = 0.01305
        Tbl3(4, 0) = 0.01456
        Tbl3(4, 1) = 0.01431
        Tbl3(4, 2) = 0.01408
        Tbl3(4, 3) = 0.01386
        Tbl3(4, 4) = 0.01365
        Tbl3(4, 5) = 0.01344
        Tbl3(4, 6) = 0.01325
        Tbl3(4, 7) = 0.01307
        Tbl3(4, 8) = 0.01289
        Tbl3(5, 0) = 0.01438
        Tbl3(5, 1) = 0.01414
        Tbl3(5, 2) = 0.01391
        Tbl3(5, 3) = 0.01369
        Tbl3(5, 4) = 0.01348
        Tbl3(5, 5) = 0.01328
        Tbl3(5, 6) = 0.01309
        Tbl3(5, 7) = 0.01291
        Tbl3(5, 8) = 0.01273
        Tbl3(6, 0) = 0.01421
        Tbl3(6, 1) = 0.01397
        Tbl3(6, 2) = 0.01374
        Tbl3(6, 3) = 0.01353
        Tbl3(6, 4) = 0.01332
        Tbl3(6, 5) = 0.01312
        Tbl3(6, 6) = 0.01294
        Tbl3(6, 7) = 0.01276
        Tbl3(6, 8) = 0.01258
        Tbl3(7, 0) = 0.01404
        Tbl3(7, 1) = 0.01381
        Tbl3(7, 2) = 0.01358
        Tbl3(7, 3) = 0.01337
        Tbl3(7, 4) = 0.01317
        Tbl3(7, 5) = 0.01297
        Tbl3(7, 6) = 0.01279
        Tbl3(7, 7) = 0.01261
        Tbl3(7, 8) = 0.01243
        Tbl3(8, 0) = 0.01388
        Tbl3(8, 1) = 0.01365
        Tbl3(8, 2) = 0.01342
        Tbl3(8, 3) = 0.01321
        Tbl3(8, 4) = 0.01301
        Tbl3(8, 5) = 0.01282
        Tbl3(8, 6) = 0.01264
        Tbl3(8, 7) = 0.01246
        Tbl3(8, 8) = 0.01229
        Tbl3(9, 0) = 0.01372
        Tbl3(9, 1) = 0.01349
        Tbl3(9, 2) = 0.01327
        Tbl3(9, 3) = 0.01306
        Tbl3(9, 4) = 0.01286
        Tbl3(9, 5) = 0.01267
        Tbl3(9, 6) = 0.01249
        Tbl3(9, 7) = 0.01232
        Tbl3(9, 8) = 0.01215
        Tbl3(10, 0) = 0.01357
        Tbl3(10, 1) = 0.01334
        Tbl3(10, 2) = 0.01312
        Tbl3(10, 3) = 0.01291
        Tbl3(10, 4) = 0.01272
        Tbl3(10, 5) = 0.01253
        Tbl3(10, 6) = 0.01235
        Tbl3(10, 7) = 0.01218
        Tbl3(10, 8) = 0.01201
        Tbl3(11, 0) = 0.01342
        Tbl3(11, 1) = 0.01319
        Tbl3(11, 2) = 0.01297
        Tbl3(11, 3) = 0.01277
        Tbl3(11, 4) = 0.01258
        Tbl3(11, 5) = 0.01239
        Tbl3(11, 6) = 0.01221
        Tbl3(11, 7) = 0.01204
        Tbl3(11, 8) = 0.01188
        Tbl3(12, 0) = 0.01327
        Tbl3(12, 1) = 0.01304
        Tbl3(12, 2) = 0.01283
        Tbl3(12, 3) = 0.01264
        Tbl3(12, 4) = 0.01244
        Tbl3(12, 5) = 0.01225
        Tbl3(12, 6) = 0.01208
        Tbl3(12, 7) = 0.01191
        Tbl3(12, 8) = 0.01175
        Tbl3(13, 0) = 0.01312
        Tbl3(13, 1) = 0.0129
        Tbl3(13, 2) = 0.01269
        Tbl3(13, 3) = 0.01249
        Tbl3(13, 4) = 0.0123
        Tbl3(13, 5) = 0.01212
        Tbl3(13, 6) = 0.01195
        Tbl3(13, 7) = 0.01178
        Tbl3(13, 8) = 0.01162
        ' Row 14 also serves every temperature above 30, since D422Table3 clamps to it.
        Tbl3(14, 0) = 0.01298
        Tbl3(14, 1) = 0.01276
        Tbl3(14, 2) = 0.01256
        Tbl3(14, 3) = 0.01236
        Tbl3(14, 4) = 0.01217
        Tbl3(14, 5) = 0.01199
        Tbl3(14, 6) = 0.01182
        Tbl3(14, 7) = 0.01165
        Tbl3(14, 8) = 0.01149
    End Sub

    Private Sub cboTin_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTin.SelectedIndexChanged
        If fLoading Then Exit Sub
        txtTinNo.Text = cboTin.Text
        ' Apostrophes are doubled so a tin number containing one stays inside the SQL string
        ' literal.
        SQL = "SELECT Mass FROM LookupTins WHERE TinNo='" & Replace(cboTin.Text, "'", "''") & "'"
        ' The looked-up tin mass is rounded to two places before it fills the field used by the MF
        ' calculation.
        txtMassTin.Text = Math.Round(LookupValue(SQL, 0), 2)
        BindNavSaveItem.Enabled = True
    End Sub

    'Text has changed - Required for NavSave item to be enabled to allow saving
    Private Sub Text_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAirDryMass.TextChanged, txtCorrection.TextChanged, txtSpecGrav.TextChanged, txtMassTin.TextChanged, txtMassTinOvenDry.TextChanged, txtMassTinAirDry.TextChanged, cboHydrometer.TextChanged, cboCylinder.TextChanged
        BindNavSaveItem.Enabled = True
    End Sub

    Private Sub frmTestHydro_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        'Save Window Location to restore next time in same place
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub cboHydroCyl_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboHydrometer.SelectedIndexChanged, cboCylinder.SelectedIndexChanged
        'User Selection of Hydrometer & Cylinder, so get associated Correction
        'Part 1: Is Hydrometer selected?
        If cboHydrometer.SelectedIndex = -1 Then Exit Sub
        'Part 2: Is Cylinder selected?
        If cboCylinder.SelectedIndex = -1 Then Exit Sub
        'Part 3: Find associated Correction.
        Dim Query As String
        Query = "SELECT Correction FROM HydroCorrections"
        ' Both names have apostrophes doubled before going into the quoted SQL literals.
        Query = Query & " WHERE Hydrometer='" & Replace(cboHydrometer.Text, "'", "''") & "' AND Cylinder='" & Replace(cboCylinder.Text, "'", "''") & "'"
        ' The correction text feeds the temperature correction applied to each reading in
        ' CellEndEdit.
        txtCorrection.Text = LookupString(Query)
        BindNavSaveItem.Enabled = True
    End Sub

End Class
