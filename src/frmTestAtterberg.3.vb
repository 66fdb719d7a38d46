' Runs the data-entry form for Atterberg limit tests, recording each sample's moisture contents
' and working out the liquid limit, plastic limit, plasticity index and linear shrinkage as the
' user leaves each input box. Loading fills the sample list, sets up the tin combos and adds one
' blank bound row, and SaveAllOK writes the bound rows back to the database. The shared fLoading
' flag stops the combo change handlers from acting while the form loads, saves or closes. Every
' path that moves, saves or closes first cancels the pending row if txtSampleIX is still empty, so
' a blank record is never committed.
Option Compare Text
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Public Class frmTestAtterberg
    Inherits System.Windows.Forms.Form

    Private Sub form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo SaveError
        ErrMsg = "Loading data"
        SamplesTableAdapter.Connection.ConnectionString = ConStr
        ' Lists only samples on job type 2 that have no Atterberg row yet (the LEFT JOIN with "Is
        ' Null") and were made in the last two months, in SampleIX order.
        SQL = "SELECT Samples.SampleIX"
        SQL = SQL & " FROM Jobs INNER JOIN (Samples LEFT JOIN Atterberg"
        SQL = SQL & " ON Samples.SampleIX = Atterberg.SampleIX)"
        SQL = SQL & " ON Jobs.JobID = Samples.JobID WHERE"
        SQL = SQL & " Atterberg.SampleIX Is Null AND"
        SQL = SQL & " Samples.DateMade > #" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "# AND Jobs.JobType=2"
        SQL = SQL & " ORDER BY Samples.SampleIX"
        Dim cmd As New OleDbDataAdapter(SQL, ConStr)
        ' Rows go into the dataset's Samples table, which the sample go-to combo is presumably
        ' bound to; the Atterberg table is cleared next, so the form opens with no existing tests.
        cmd.Fill(Me.LabbieDataSet2.Samples)
        AtterbergTableAdapter.Connection.ConnectionString = ConStr
        Me.LabbieDataSet2.Atterberg.Clear()
        ErrMsg = "Setting Default Values"
        LabbieDataSet2.Atterberg.TestDateColumn.DefaultValue = Today
        ' Offers as testers only the names used in the last 91 days.
        SQL = "SELECT DISTINCT Tester FROM Atterberg"
        SQL = SQL & " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL = SQL & " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)
        ErrMsg = "Adding Default Record"
        ' Creates the blank row the user types into; it stays uncommitted until a sample number is
        ' entered.
        AtterbergBindingSource.AddNew()
        ' Raised only after AddNew, so clearing the go-to combo below does not run its
        ' SelectedIndexChanged logic and add a test.
        fLoading = True

        cboSampleGoTo.SelectedIndex = -1
        ' Restores the tester saved when the form last closed, falling back to gUser on first use.
        cboTester.Text = GetSetting("Labbie", Me.Name, "Tester", gUser)

        ' Save starts disabled; the PL and LS exit handlers turn it back on once results are
        ' worked out.
        BindNavSaveItem.Enabled = False
        SetupTinLookups()

ExitHere:
        ErrMsg = ""
        fLoading = False
        Cursor.Current = Cursors.Default
        Exit Sub
SaveError:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume ExitHere
        Resume
    End Sub

    Private Sub form_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'Form unload.  This thing must either close or be hidden at this point.
        'Make as though you are closing the form.
        On Error GoTo SaveError
        ' Set so that change events raised while the form closes do not add rows.
        fLoading = True
        gReportType = ""
        If cboTester.Text > "" Then SaveSetting("Labbie", Me.Name, "Tester", cboTester.Text)
        ' Removes the InUse marker; forms numbered 2 or more keep their number in the section
        ' name, for example "frmTestAtterberg2".
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
ExitHere:
        ErrMsg = ""
        Exit Sub
SaveError:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        ' For error 5 the message also names the setting being removed.
        If Err.Number = 5 Then Msg = Msg & vbLf & "Labbie " & Me.Name & myFormNo & " InUse"
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume ExitHere
        Resume
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        fLoading = True
        ' Drops the blank row so that closing does not leave a record with no sample.
        If txtSampleIX.Text = "" Then AtterbergBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If SaveAllOK() Then
            fLoading = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Order matters: the blank row is cancelled, Validate pushes the focused control's value into
    ''' its binding, WriteBoundValues runs before EndEdit commits the current row to the DataTable,
    ''' and only then does Update send the changes to the database. Returns False, after showing
    ''' which step failed, if any step raises an error.
    ''' </summary>
    Function SaveAllOK() As Boolean
        'Saves Current Data to Existing Record or new record
        'Returns True if things save nicely
        On Error GoTo SaveError
        fLoading = True
        ErrMsg = "Starting Function SaveAllOK"
        If txtSampleIX.Text = "" Then AtterbergBindingSource.CancelEdit()
        Me.Validate()
        ErrMsg = "AtterbergBindingSource.EndEdit"
        WriteBoundValues(AtterbergBindingSource)
        AtterbergBindingSource.EndEdit()
        ErrMsg = "AtterbergTableAdapter.Update"
        AtterbergTableAdapter.Update(Me.LabbieDataSet2.Atterberg)
        SaveAllOK = True
ExitHere:
        ErrMsg = ""
        fLoading = False
        Exit Function
SaveError:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume ExitHere
        Resume
    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        ' Save is disabled again only after a successful save; after a failure it stays on so the
        ' user can retry.
        If SaveAllOK Then BindNavSaveItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorAddNewItem.Click, BindingNavigatorMoveLastItem.Click, BindingNavigatorMovePreviousItem.Click
        'Either move to or add a new record will get to this place
        If txtSampleIX.Text = "" Then AtterbergBindingSource.CancelEdit()
        ' Clears the picture so a graph from the previous record is not shown against the new one.
        pbxGraph.Image = Nothing
    End Sub

    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown
        On Error GoTo SaveError
        ' Only the Enter key starts a lookup; other keys are left to ordinary typing.
        If e.KeyCode <> Keys.Return Then Exit Sub
        With AtterbergBindingSource
            ' Searches only the rows already loaded on the form; -1 means the sample is not among
            ' them.
            Dim I As Integer = .Find("SampleIX", cboSampleGoTo.Text)
            If I = -1 Then
                'Need to try again
                Dim s As String = cboSampleGoTo.Text
                ' Typing the sample already shown does nothing.
                If s = txtSampleIX.Text Then Exit Sub
                SQL = "SELECT SampleIX FROM Samples"
                ' Quotes are doubled so a value such as O'Brien stays inside the SQL literal.
                SQL = SQL & " WHERE SampleIX='" & Replace(s, "'", "''") & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then
                    Msg = "Sample " & s & " is not Registered.  Please check your typing."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Go To Sample: It does not exist.")
                    GoTo ExitHere
                End If
                'Try again here to find an existing Atterberg record for this sample.
                SQL = "SELECT SampleIX from Atterberg WHERE SampleIX='" & Replace(s, "'", "''") & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then
                    Msg = "No Atterberg Limits have been saved for Sample " & s & " as yet."
                    Msg = Msg & " Would You like to enter the Data now?"
                    If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Enter Test Results?") = vbYes Then
                        ' A new row is added only when the current row already has a sample;
                        ' otherwise the existing blank row is reused.
                        If txtSampleIX.Text > "" Then AddNewRow(AtterbergBindingSource)
                        txtSampleIX.Text = s
                        StatusBarSet("Added New Atterberg for Sample " & s)
                    End If
                Else
                    If txtSampleIX.Text = "" Then AtterbergBindingSource.CancelEdit()
                    gWhere = "SampleIX='" & Replace(s, "'", "''") & "'"
                    ' Loads the sample's saved record from the database, filtered by gWhere, then
                    ' searches again so the position lands on the row just loaded.
                    LoadDataExt()
                    StatusBarSet("Loaded Existing Atterberg for Sample " & s & " from Database.")
                    I = .Find("SampleIX", s)
                    .Position = I
                End If
            Else
                'It was found right off the bat
                If txtSampleIX.Text = "" Then AtterbergBindingSource.CancelEdit()
                .Position = I
            End If
        End With
ExitHere:
        Exit Sub
SaveError:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume ExitHere
        Resume
    End Sub

    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        On Error GoTo SaveError
        If fLoading Then Exit Sub
        With AtterbergBindingSource
            'Read Note in frmTestMoisture.cboSampleID_SelectedIndexChanged to understand the code here.
            Dim I As Integer = .Find("SampleIX", cboSampleGoTo.Text)
            If I = -1 Then
                'Add a test for this sample
                tmp = cboTester.Text
                If txtSampleIX.Text > "" Then AddNewRow(AtterbergBindingSource)
                txtSampleIX.Text = cboSampleGoTo.Text
                If tmp > "" Then cboTester.Text = tmp
                MsgBox("Added New Test for Sample " & txtSampleIX.Text, MsgBoxStyle.Information, "New Atterberg Test.")
            Else
                If txtSampleIX.Text = "" Then AtterbergBindingSource.CancelEdit()
                .Position = I
            End If
        End With
ExitHere:
        Exit Sub
SaveError:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume ExitHere
        Resume
    End Sub

    Private Sub AtterbergBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles AtterbergBindingSource.DataError
        ' Shows the full exception together with the sample on screen, so the user can tell which
        ' record failed to bind.
        Msg = e.Exception.ToString
        Msg = Msg & vbLf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, MsgBoxStyle.Information, "AtterbergBindingSource_DataError")
    End Sub

    ''' <summary>
    ''' One adapter fills five separate tables from the same query. If each combo had its own
    ''' DataTable, picking a tin in one would not move the others, as combos bound to a shared
    ''' source share one position. SelectedIndex -1 leaves each combo blank at start.
    ''' </summary>
    Private Sub SetupTinLookups()
        'Set up combos to read from the LookupTins Table.
        'Code from MSDN for                 bindingSource.Filter(with DataView) = "SELECT TinNo FROM LookupTins ORDER BY TinNo"
        'in this instance I don't want a BindingSource.  However I do want they sorted before being written to their respective combos.
        ErrMsg = "Sub SetupTinLookups"
        conn = New OleDbConnection(ConStr)
        Dim SQL As String = "SELECT * FROM LookupTins ORDER BY TinNo"
        Dim da As New OleDb.OleDbDataAdapter(SQL, conn)
        da.Fill(bDataSet, "LL1TinList")
        With cboLL1Tin
            .DataSource = bDataSet.Tables("LL1TinList")
            .DisplayMember = "TinNo"
            .ValueMember = "TinNo"
            .SelectedIndex = -1
        End With
        da.Fill(bDataSet, "LL2TinList")
        With cboLL2Tin
            .DataSource = bDataSet.Tables("LL2TinList")
            .DisplayMember = "TinNo"
            .ValueMember = "TinNo"
            .SelectedIndex = -1
        End With
        da.Fill(bDataSet, "LL3TinList")
        With cboLL3Tin
            .DataSource = bDataSet.Tables("LL3TinList")
            .DisplayMember = "TinNo"
            .ValueMember = "TinNo"
            .SelectedIndex = -1
        End With
        da.Fill(bDataSet, "PI1TinList")
        With cboPI1Tin
            .DataSource = bDataSet.Tables("PI1TinList")
            .DisplayMember = "TinNo"
            .ValueMember = "TinNo"
            .SelectedIndex = -1
        End With
        da.Fill(bDataSet, "PI2TinList")
        With cboPI2Tin
            .DataSource = bDataSet.Tables("PI2TinList")
            .DisplayMember = "TinNo"
            .ValueMember = "TinNo"
            .SelectedIndex = -1
        End With
    End Sub

    Private Sub cboLL1Tin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLL1Tin.SelectedIndexChanged
        If fLoading Then Exit Sub
        ' Copies the chosen tin number to the bound field and looks up its mass, rounded to two
        ' places; the other four tin handlers do the same for their own tin.
        txtLL1TinNo.Text = cboLL1Tin.Text
        SQL = "SELECT Mass FROM LookupTins WHERE TinNo='" & Replace(cboLL1Tin.Text, "'", "''") & "'"
        txtLL1MassTin.Text = Math.Round(LookupValue(SQL, 0), 2)
    End Sub

    Private Sub cboLL2Tin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLL2Tin.SelectedIndexChanged
        If fLoading Then Exit Sub
        txtLL2TinNo.Text = cboLL2Tin.Text
        SQL = "SELECT Mass FROM LookupTins WHERE TinNo='" & Replace(cboLL2Tin.Text, "'", "''") & "'"
        txtLL2MassTin.Text = Math.Round(LookupValue(SQL, 0), 2)
    End Sub

    Private Sub cboLL3Tin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLL3Tin.SelectedIndexChanged
        If fLoading Then Exit Sub
        txtLL3TinNo.Text = cboLL3Tin.Text
        SQL = "SELECT Mass FROM LookupTins WHERE TinNo='" & Replace(cboLL3Tin.Text, "'", "''") & "'"
        txtLL3MassTin.Text = Math.Round(LookupValue(SQL, 0), 2)
    End Sub

    Private Sub cboPI1Tin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPI1Tin.SelectedIndexChanged
        If fLoading Then Exit Sub
        txtPI1TinNo.Text = cboPI1Tin.Text
        SQL = "SELECT Mass FROM LookupTins WHERE TinNo='" & Replace(cboPI1Tin.Text, "'", "''") & "'"
        txtPI1MassTin.Text = Math.Round(LookupValue(SQL, 0), 2)
    End Sub

    Private Sub cboPI2Tin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPI2Tin.SelectedIndexChanged
        If fLoading Then Exit Sub
        txtPI2TinNo.Text = cboPI2Tin.Text
        SQL = "SELECT Mass FROM LookupTins WHERE TinNo='" & Replace(cboPI2Tin.Text, "'", "''") & "'"
        txtPI2MassTin.Text = Math.Round(LookupValue(SQL, 0), 2)
    End Sub

    ''' <summary>
    ''' Runs when the user leaves the dry mass, taps or tin mass box. Water is wet minus dry and dry
    ''' soil is dry minus tin, so with wet 45.20, dry 40.10 and tin 20.10 this gives water 5.10, dry
    ''' soil 20.00 and MC 25.50.
    ''' </summary>
    Private Sub LL1MassDry_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLL1MassDry.Leave, txtLL1NoTaps.Leave, txtLL1MassTin.Leave
        txtLL1MassWater.Text = Math.Round(Val(txtLL1MassWet.Text) - Val(txtLL1MassDry.Text), 2)
        txtLL1MassDrySoil.Text = Math.Round(Val(txtLL1MassDry.Text) - Val(txtLL1MassTin.Text), 2)
        ' Moisture is worked out only when both masses are positive, which avoids division by
        ' zero; otherwise the previous MC is left as it was.
        If txtLL1MassWater.Text > 0 And txtLL1MassDrySoil.Text > 0 Then
            txtLL1MC.Text = Math.Round(100 * Val(txtLL1MassWater.Text) / Val(txtLL1MassDrySoil.Text), 2)
        End If
        ' Called whether or not MC changed, so the liquid limit reflects all three points.
        LiquidLimit()
    End Sub

    Private Sub LL2MassDry_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLL2MassDry.Leave, txtLL2NoTaps.Leave, txtLL2MassTin.Leave
        txtLL2MassWater.Text = Math.Round(Val(txtLL2MassWet.Text) - Val(txtLL2MassDry.Text), 2)
        txtLL2MassDrySoil.Text = Math.Round(Val(txtLL2MassDry.Text) - Val(txtLL2MassTin.Text), 2)
        If txtLL2MassWater.Text > 0 And txtLL2MassDrySoil.Text > 0 Then
            txtLL2MC.Text = Math.Round(100 * Val(txtLL2MassWater.Text) / Val(txtLL2MassDrySoil.Text), 2)
        End If
        LiquidLimit()
        ' One-point value from the second point: MC times (taps / 25) raised to 0.12. For MC 30 at
        ' 20 taps, 0.8^0.12 is about 0.9736, giving 29.21; at exactly 25 taps it equals the MC.
        txtLL1pt.Text = Math.Round(Val(txtLL2MC.Text) * (Val(txtLL2NoTaps.Text) / 25) ^ 0.12, 2)
    End Sub

    Private Sub LL3MassDry_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLL3MassDry.Leave, txtLL3NoTaps.Leave, txtLL3MassTin.Leave
        txtLL3MassWater.Text = Math.Round(Val(txtLL3MassWet.Text) - Val(txtLL3MassDry.Text), 2)
        txtLL3MassDrySoil.Text = Math.Round(Val(txtLL3MassDry.Text) - Val(txtLL3MassTin.Text), 2)
        If txtLL3MassWater.Text > 0 And txtLL3MassDrySoil.Text > 0 Then
            txtLL3MC.Text = Math.Round(100 * Val(txtLL3MassWater.Text) / Val(txtLL3MassDrySoil.Text), 2)
        End If
        LiquidLimit()
    End Sub

    ''' <summary>
    ''' The plastic points use one decimal place, not the two used for the liquid points. The method
    ''' exits early when the tin mass or the dry soil mass is zero, which keeps the division safe,
    ''' and the PL is left as it was.
    ''' </summary>
    Private Sub PI1MassDry_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPI1MassDry.Leave, txtPI1MassTin.Leave
        txtPI1MassWater.Text = Math.Round(Val(txtPI1MassWet.Text) - Val(txtPI1MassDry.Text), 1)
        If Val(txtPI1MassTin.Text) = 0 Then Exit Sub
        txtPI1MassDrySoil.Text = Math.Round(Val(txtPI1MassDry.Text) - Val(txtPI1MassTin.Text), 1)
        If Val(txtPI1MassDrySoil.Text) = 0 Then Exit Sub
        txtPI1MC.Text = Math.Round(100 * Val(txtPI1MassWater.Text) / Val(txtPI1MassDrySoil.Text), 1)
        ' PL is the mean of both plastic moisture contents, for example 18.4 and 19.0 give 18.7;
        ' it is blanked until both are non-zero.
        If Val(txtPI1MC.Text) = 0 Or Val(txtPI2MC.Text) = 0 Then
            txtPL.Text = ""
            Exit Sub
        Else
            txtPL.Text = Math.Round((Val(txtPI1MC.Text) + Val(txtPI2MC.Text)) / 2, 1)
        End If
        PlasticityIndex()
        BindNavSaveItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Same steps as the first plastic point with the roles swapped, so whichever point is entered
    ''' second completes the PL.
    ''' </summary>
    Private Sub PI2MassDry_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPI2MassDry.Leave, txtPI2MassTin.Leave
        txtPI2MassWater.Text = Math.Round(Val(txtPI2MassWet.Text) - Val(txtPI2MassDry.Text), 1)
        If Val(txtPI2MassTin.Text) = 0 Then Exit Sub
        txtPI2MassDrySoil.Text = Math.Round(Val(txtPI2MassDry.Text) - Val(txtPI2MassTin.Text), 1)
        If Val(txtPI2MassDrySoil.Text) = 0 Then Exit Sub
        txtPI2MC.Text = Math.Round(100 * Val(txtPI2MassWater.Text) / Val(txtPI2MassDrySoil.Text), 1)
        If Val(txtPI1MC.Text) = 0 Or Val(txtPI2MC.Text) = 0 Then
            txtPL.Text = ""
            Exit Sub
        Else
            txtPL.Text = Math.Round((Val(txtPI1MC.Text) + Val(txtPI2MC.Text)) / 2, 1)
        End If
        PlasticityIndex()
        BindNavSaveItem.Enabled = True
    End Sub

    ''' <summary>
    ''' PI is LL minus PL, for example 42.0 minus 18.7 gives 23.3, and is left blank while either
    ''' value is missing or zero.
    ''' </summary>
    Sub PlasticityIndex()
        If Val(txtLL.Text) = 0 Or Val(txtPL.Text) = 0 Then
            txtPI.Text = ""
        Else
            txtPI.Text = Math.Round(Val(txtLL.Text) - Val(txtPL.Text), 1)
        End If
    End Sub

    ''' <summary>
    ''' Any of the three shrinkage boxes updates the single LS result and enables Save.
    ''' </summary>
    Private Sub LS1Shrink_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLS1Shrink.Leave, txtLS2Shrink.Leave, txtLS3Shrink.Leave
        LinearShrinkage()
        BindNavSaveItem.Enabled = True
    End Sub

    Sub LinearShrinkage()
        ' Each shrinkage value is scaled by 8/15 and divided by (1 − 0.008 × taps) of the matching
        ' liquid limit point. For shrink 12 at 25 taps that is 6.4 / 0.8 = 8.0. The value is 0
        ' when that point has no taps.
        Dim LS1 As Double = IIf(Val(txtLL1NoTaps.Text) <> 0, Val(txtLS1Shrink.Text) * 8 / 15 / (1 - 0.008 * Val(txtLL1NoTaps.Text)), CDbl(0))
        Dim LS2 As Double = IIf(Val(txtLL2NoTaps.Text) <> 0, Val(txtLS2Shrink.Text) * 8 / 15 / (1 - 0.008 * Val(txtLL2NoTaps.Text)), CDbl(0))
        Dim LS3 As Double = IIf(Val(txtLL3NoTaps.Text) <> 0, Val(txtLS3Shrink.Text) * 8 / 15 / (1 - 0.008 * Val(txtLL3NoTaps.Text)), CDbl(0))

        ' The highest-numbered point with a positive value wins, and the result is "NP" when none
        ' is positive.
        If LS3 > 0 Then
            txtLS.Text = Math.Round(LS3, 1)
        ElseIf LS2 > 0 Then
            txtLS.Text = Math.Round(LS2, 1)
        ElseIf LS1 > 0 Then
            txtLS.Text = Math.Round(LS1, 1)
        Else
            txtLS.Text = "NP"
        End If
    End Sub
End Class
