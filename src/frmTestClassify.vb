' Classifies soil and gravel samples under the AASHTO, Unified, TRH14 and COLTO schemes from
' laboratory results held in the database, and saves each result as a Classifications record
' through a bound data set. Loading lists recent unclassified samples and opens one blank record.
' Picking a sample finds its row or fills the blank one. cmdCalc_Click reads sieve, mechanical,
' Atterberg, UCS, CBR and hydrometer rows by sample key and passes the values to AASHTO, Unified,
' ChkTRH14 and COLTO. The TRH14 and COLTO checks are chains of small pass/fail predicates: each
' appends a failure line to a ByRef reason string, and all of them share the form-level why field
' that Outside fills.
Option Compare Text
Imports vb = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Data.OleDb

Public Class frmTestClassify
    ''' <summary>
    ''' While True, cboSampleGoTo_SelectedIndexChanged does nothing; load, save and close set it so
    ''' that changes made by code do not navigate or add rows.
    ''' </summary>
    Dim fLoading As Boolean
    Dim JobName, RefNo, Sample, Path, Root, File As String
    Dim Msg As String
    ''' <summary>
    ''' why is a scratch message shared by Outside and every check function, and each caller reads
    ''' it straight after the call that set it. TRH14Reason and COLTOReason keep the full reason
    ''' text from the last calculation so the double-click handlers can show more than the 200
    ''' characters the text boxes get.
    ''' </summary>
    Dim why, TRH14Reason, COLTOReason As String
    ''' <summary>
    ''' Instance number of this form; it appears in the caption and in the window-state and registry
    ''' keys.
    ''' </summary>
    Dim myFormNo As Integer = 0

    ''' <summary>
    ''' Restores the window, rebuilds the caption, points the main search button at this form's
    ''' tests, and clears fLoading once the form is showing.
    ''' </summary>
    Private Sub frmTestClassify_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' The same caption rule is used in txtSampleIX_TextChanged, so the caption always ends
        ' with the current sample key.
        Me.Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
        MDImain.tsbSearch.Enabled = True
        gSearch = "Search " & Me.Text
        gSearchType = "Tests"
        fLoading = False
    End Sub

    ''' <summary>
    ''' Errors jump to L1, which reports the current ErrMsg step, so ErrMsg is updated before each
    ''' stage.
    ''' </summary>
    Private Sub form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo L1
        ErrMsg = "Loading data"
        Me.SamplesTableAdapter.Connection.ConnectionString = ConStr
        ' Selects samples from job type 2 that have no Classifications row yet (the LEFT JOIN with
        ' IS NULL) and were made within the last two months. For a run on the 15th of a month, the
        ' cutoff is the 15th two months earlier, written as an Access #yyyy-mm-dd# literal.
        SQL = "SELECT Samples.SampleIX"
        SQL += " FROM Jobs INNER JOIN (Samples LEFT JOIN Classifications ON Samples.SampleIX = Classifications.SampleIX)"
        SQL += " ON Jobs.JobID = Samples.JobID WHERE Classifications.SampleIX Is Null AND"
        SQL += " Samples.DateMade > #" & VB6.Format(vb.DateAndTime.Today.AddMonths(-2), "yyyy-mm-dd") & "# AND Jobs.JobType=2"
        SQL += " ORDER BY Samples.SampleIX"
        Dim daSamp As New OleDbDataAdapter(SQL, ConStr)
        ' This ad-hoc adapter fills the Samples table directly with the filtered query instead of
        ' going through SamplesTableAdapter.
        daSamp.Fill(LabbieDataSet2.Samples)
        Me.ClassificationsTableAdapter.Connection.ConnectionString = ConStr
        ' Only the new default row is present after this; LoadData is the separate path that fills
        ' existing classifications.
        Me.LabbieDataSet2.Classifications.Clear()
        ErrMsg = "Adding Default Record"
        ' A pending blank record; cancel, save, navigation and the goto combo all discard it with
        ' CancelEdit while txtSampleIX is still empty.
        Me.ClassificationsBindingSource.AddNew()
        ' Set before clearing the combo so the SelectedIndexChanged event raised here is ignored.
        fLoading = True
        Me.cboSampleGoTo.SelectedIndex = -1
        ' Save stays disabled until a FACT or flakiness edit or a completed calculation enables
        ' it.
        Me.BindNavSaveItem.Enabled = False
L0:
        ' Shared exit for success and error: fLoading is cleared so the goto combo responds to the
        ' user from now on.
        ErrMsg = ""
        fLoading = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub
' Shows the error together with the ErrMsg step it happened in, then resumes at the common exit.
L1:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & vb.vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub form_Closed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        On Error GoTo L1
        gReportType = ""
        ' Removes the InUse flag for this instance; the key gets the form number only above 1, so
        ' instance 2 clears "frmTestClassify2" and instance 1 clears "frmTestClassify".
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
L0:
        ErrMsg = ""
        Exit Sub
L1:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub
    ''' <summary>
    ''' fLoading is set first so that events raised while closing do nothing.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        fLoading = True
        ' A blank, keyless new record is discarded rather than left in the table.
        If Me.txtSampleIX.Text = "" Then Me.ClassificationsBindingSource.CancelEdit()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The form closes only when the save succeeds; on failure SaveAllOK has already shown the
    ''' error and the form stays open.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If SaveAllOK() Then
            fLoading = True
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Commits the current record and writes the Classifications table to the database. The order
    ''' matters: Validate pushes control edits into the bindings, EndEdit commits the pending row
    ''' into the DataTable, and only then does Update see the row. Returns True only when every step
    ''' ran without error.
    ''' </summary>
    Function SaveAllOK() As Boolean
        On Error GoTo L1
        fLoading = True
        ErrMsg = "Starting Function SaveAllOK"
        ' A keyless blank row is cancelled first, so the adapter has no row without a SampleIX to
        ' insert.
        If Me.txtSampleIX.Text = "" Then Me.ClassificationsBindingSource.CancelEdit()

        ' Validate moves edits from the focused control into its binding before the values are
        ' written.
        Me.Validate()
        ErrMsg = "ClassificationsBindingSource.EndEdit"
        WriteBoundValues(ClassificationsBindingSource)
        Me.ClassificationsBindingSource.EndEdit()
        ErrMsg = "ClassificationsTableAdapter.Update"
        Me.ClassificationsTableAdapter.Update(Me.LabbieDataSet2.Classifications)
        ' Reached only when nothing above raised an error; the error path returns False.
        SaveAllOK = True
L0:
        ErrMsg = ""
        fLoading = False
        Exit Function
L1:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vb.vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume L0
        Resume
    End Function

    ''' <summary>
    ''' Save is disabled again after a successful save, until the next edit or calculation.
    ''' </summary>
    Private Sub BindNavSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        If SaveAllOK() Then
            BindNavSaveItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on first, previous and add-new navigation.
    ''' </summary>
    Private Sub BindingNavigatorMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click, _
            BindingNavigatorMoveFirstItem.Click, BindingNavigatorAddNewItem.Click
        ' Clearing the cached reasons makes the double-click handlers fall back to the text boxes
        ' of the row now shown.
        TRH14Reason = ""
        COLTOReason = ""
        If Me.txtSampleIX.Text = "" Then Me.ClassificationsBindingSource.CancelEdit()
    End Sub

    ''' <summary>
    ''' Moves to the chosen sample's classification, or starts one when it has none.
    ''' </summary>
    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        On Error GoTo L1
        If fLoading Then Exit Sub
        ' Find returns the row index for the key, or -1 when no classification exists for it.
        Dim Row = Me.ClassificationsBindingSource.Find("SampleIX", Me.cboSampleGoTo.Text)
        ' When the current row already has a key, AddNewRow starts a fresh row; otherwise the
        ' blank default row is reused. Either way the chosen key goes into txtSampleIX.
        If Row = -1 Then
            If Me.txtSampleIX.Text > "" Then AddNewRow(ClassificationsBindingSource)
            Me.txtSampleIX.Text = Me.cboSampleGoTo.Text
            MsgBox("Added New Classification for Sample " & Me.txtSampleIX.Text, MsgBoxStyle.Information, "New Classification.")
        Else
            ' An empty pending row is dropped before moving, so no keyless record is left behind.
            If Me.txtSampleIX.Text = "" Then Me.ClassificationsBindingSource.CancelEdit()
            Me.ClassificationsBindingSource.Position = Row
        End If
L0:
        Exit Sub
L1:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Binding errors are shown with the current sample key instead of being raised.
    ''' </summary>
    Private Sub ClassificationsBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles ClassificationsBindingSource.DataError
        Msg = e.Exception.ToString
        Msg = Msg & vb.vbLf & "on Sample " & Me.txtSampleIX.Text
        MsgBox(Msg, MsgBoxStyle.Information, "ClassificationsBindingSource_DataError")
    End Sub

    ''' <summary>
    ''' Typing in the FACT or flakiness box enables save and OK.
    ''' </summary>
    Private Sub Data_Modified(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFACT.ModifiedChanged, _
            txtFlakiness.ModifiedChanged
        BindNavSaveItem.Enabled = True
        cmdOK.Enabled = True
        ' Resetting Modified lets the next edit raise ModifiedChanged again. The member is called
        ' late-bound on the sender.
        sender.modified = False
    End Sub

    ''' <summary>
    ''' Runs the full classification for the sample in txtSampleIX. It reads each test table,
    ''' normalises and checks the values, asks the user how to handle any test that is missing, then
    ''' fills the AASHTO, Unified, TRH14 and COLTO boxes. Every abort jumps to L1; only a full run
    ''' enables save.
    ''' </summary>
    Private Sub cmdCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalc.Click
        On Error GoTo L2
        ' All test values start at zero, so a column that is not read or a lookup that is skipped
        ' leaves 0 behind.
        Dim Pas63000, Pas53000, Pas37500, Pas26500, Pas19000, Pas13200 As Single
        Dim Pas04750, Pas02000, Pas00425, Pas00075, GM As Single
        Dim LL, LL1pt, PI, LS, UCS100, UCS97 As Single
        Dim CBR98, CBR95, CBR93, CBR90, Swell As Single
        Dim [Class] As String
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ErrMsg = "Classification"
        ' Single quotes are doubled so the key can sit inside a SQL string literal; a key 12'A
        ' becomes 12''A.
        Dim SampleKey As String = Replace(Me.txtSampleIX.Text, "'", "''")
        Dim Description As String
        SQL = "SELECT Description FROM Samples WHERE SampleIX='" & SampleKey & "'"
        ' The sample description is searched later for "Peat", "Calcrete" and crush wording.
        Description = LookupString(SQL)
        SQL = "SELECT  Pass63000, Pass53000, Pass37500, Pass26500, Pass19000, "
        SQL += " Pass13200, Pass04750, Pass02000, Pass00425 FROM Sieve"
        SQL += " WHERE SampleIX='" & SampleKey & "'"
        ' LookupValues fills the ByRef variables from the first row; a False result is treated as
        ' no sieve analysis entered.
        If LookupValues(SQL, Pas63000, Pas53000, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, _
                        Pas02000, Pas00425) Then
            ' Percent passing must not decrease with sieve size, so each coarser sieve is raised
            ' to at least the next finer one, from 4.75 mm up to 63 mm. With 4.75 mm blank (0) and
            ' 2 mm at 45, every sieve from 4.75 to 63 mm becomes at least 45. The 0.425 mm value
            ' is not part of this chain.
            If Pas04750 < Pas02000 Then Pas04750 = Pas02000
            If Pas13200 < Pas04750 Then Pas13200 = Pas04750
            If Pas19000 < Pas13200 Then Pas19000 = Pas13200
            If Pas26500 < Pas19000 Then Pas26500 = Pas19000
            If Pas37500 < Pas26500 Then Pas37500 = Pas26500
            If Pas53000 < Pas37500 Then Pas53000 = Pas37500
            If Pas63000 < Pas53000 Then Pas63000 = Pas53000
            Msg = ""
            ' After the fill-up, 63 mm below 1 means every sieve from 2 mm upward was below 1, so
            ' the grading is unusable.
            If Pas63000 < 1 Then Msg = vbLf & "Check: 63 mm sieve (" & Pas63000 & ") should be in range 1-100" & vbLf
            If Msg > "" Then
                Msg = Msg & "Calculations Aborted!"
                MsgBox(Msg, MsgBoxStyle.Critical, "Critical Sieve Analysis Data Missing or wrong!")
                GoTo L1
            End If
            GM = Math.Round(GM, 2)
        Else
            Msg = "Sieve Analysis has not been entered for SampleIX='" & Me.txtSampleIX.Text & "'."
            Msg += vbLf & "Analysis cannot proceed."
            MsgBox(Msg, MsgBoxStyle.OkOnly, "No Sieve Analysis!")
            GoTo L1
        End If
        ' Reads 75 micron passing and grading modulus GM from the mechanical analysis; a value
        ' above 100 percent aborts.
        SQL = "SELECT Pass00075, GM FROM Mech WHERE SampleIX='" & SampleKey & "'"
        If LookupValues(SQL, Pas00075, _
                        GM) Then
            If Pas00075 > 100 Then
                Msg = "Check: 75 micron sieve (No. 200) (" & Pas00075 & ") should be in range 1-100"
                Msg += "Calculations Aborted!"
                MsgBox(Msg, MsgBoxStyle.Critical, "Critical Mechanical Analysis Data Missing or wrong!")
                GoTo L1
            End If
            ' GM is rounded to two decimals before it reaches the 3*GM+10 limits and the
            ' grading-modulus ranges in TRH14 and COLTO.
            GM = Math.Round(GM, 2)
        Else
            Msg = "Mechanical Analysis has not been entered for SampleIX='" & Me.txtSampleIX.Text & "'."
            Msg += vbLf & "Analysis cannot proceed."
            MsgBox(Msg, MsgBoxStyle.OkOnly, "No Mechanical Analysis!")
            GoTo L1
        End If
        ' Negative Atterberg values mean the test was not completed and stop all classification;
        ' zeros are treated as non-plastic.
        SQL = "SELECT LL, LL1pt, PI, LS FROM Atterberg"
        SQL += " WHERE SampleIX='" & SampleKey & "'"
        If LookupValues(SQL, LL, LL1pt, PI, LS) Then
            ' A zero liquid limit is replaced by the one-point value when one exists.
            If LL = 0 And LL1pt > 0 Then
                LL = LL1pt
            End If
        Else
            Msg = "Atterberg Limits have not been entered for SampleIX='" & Me.txtSampleIX.Text & "'."
            Msg += vbLf & "Do you want to use zero Linear Shrinkage, and"
            Msg += vbLf & "'NP' (Not Plastic) for Liquid Limit and Plasticity Index?"
            ' Yes continues with LL, PI and LS all set to 0 (non-plastic); No aborts.
            If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Set Atterberg Limits = NP?") Then
                LL = 0
                PI = 0
                LS = 0
            Else
                GoTo L1
            End If
        End If
        ' Any negative limit writes "No PI/LL/LS" to all four boxes and leaves save disabled.
        If LL < 0 Or PI < 0 Or LS < 0 Then 'Atterberg test not completed
            Me.txtAASHTO.Text = "No PI/LL/LS"
            Me.txtUnified.Text = "No PI/LL/LS"
            Me.txtTRH14.Text = "No PI/LL/LS"
            Me.txtCOLTO.Text = "No PI/LL/LS"
            'no further classification
        Else
            ' When a UCS row exists, CBR is never read and stays 0, so ChkTRH14 takes its C-class
            ' branch. Without one, both UCS values become -1, which sends ChkTRH14 to the
            ' CBR-based G classes.
            SQL = "SELECT UCS100, UCS97 FROM UCS"
            SQL += " WHERE SampleIX='" & SampleKey & "'"
            If Not LookupValues(SQL, UCS100, UCS97) Then
                UCS100 = -1
                UCS97 = -1
                SQL = "SELECT CBR90, CBR93, CBR95, CBR98, Swell FROM CBR"
                SQL += " WHERE SampleIX='" & SampleKey & "'"
                If LookupValues(SQL, CBR90, CBR93, CBR95, _
                                CBR98, Swell) Then
                    ' A CBR row exists but one of the four values is 0. Yes continues, and the
                    ' classes that need those values fail on them; No aborts.
                    If CBR90 = 0 Or CBR93 = 0 Or CBR95 = 0 Or CBR98 = 0 Then
                        Msg = "Data for CBR has been entered, but CBR Values"
                        Msg += vbLf & "have not been calculated for SampleIX='" & Me.txtSampleIX.Text & "'."
                        Msg += vbLf & "Do you want to skip the classifications that require CBR?"
                        If MsgBoxResult.No = MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Skip TRH14 G2-G10, COLTO G4-G9 Classifications?") Then
                            GoTo L1
                        End If
                    End If
                Else 'no CBR data
                    ' With no CBR row, Yes continues with zero CBR, so TRH14 stops at "No CBR"
                    ' after G1-G3 and COLTO reports "No CBR" unless a base class fits.
                    Msg = "No UCS/CBR Values or test data have not been entered for SampleIX='" & Me.txtSampleIX.Text & "'."
                    Msg += vbLf & "Do you want to do the classifications that do not require UCS/CBR?"
                    Msg += vbLf & "(AASHTO, Unified, TRH14 G1, COLTO G1-G3)"
                    If MsgBoxResult.No = MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, _
                  "Skip TRH14 G2-G10 / C1-4, COLTO G4-G9 Classifications?") Then
                        GoTo L1
                    End If
                    CBR90 = 0
                    CBR98 = 0
                End If
            End If
            ' AASHTO needs nonzero 2 mm, 0.425 mm and 75 micron values; each zero one adds a line
            ' feed plus "and <size>".
            Msg = ""
            If Pas02000 = 0 Then Msg += vbLf & "and 2 mm"
            If Pas00425 = 0 Then Msg += vbLf & "and 0.425 mm"
            If Pas00075 = 0 Then Msg += vbLf & "and 75 micron"
            If Msg = "" Then
                [Class] = AASHTO(Pas02000, Pas00425, Pas00075, LL, PI)
            Else
                ' Mid from character 5 drops the line feed and "and", keeping the space. With only
                ' 75 micron at zero the message ends "zero for 75 micron sieve."
                Msg = "Unable to Calculate AASHTO Classification & Group Index!" & vbLf & "% Passing is zero for" & Mid(Msg, 5) & " sieve."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Critical Gradiing Analysis Data Missing")
                [Class] = "No Sieve"
            End If
            Me.txtAASHTO.Text = [Class]
            ' Size and Pass hold the grading curve at indexes 1 to DefaultPts; index 0 is unused.
            ' The first 10 points are the sieves, with the 75 micron sieve last.
            Dim DefaultPts, NoOfPts As Integer
            Dim Size(), Pass() As Single
            DefaultPts = 10
            ReDim Size(20)
            ReDim Pass(20)
            ' The sieve values are copied after the fill-up above, so the curve used for D60, D30
            ' and D10 is non-increasing down to 2 mm.
            LoadArray(Size, Pass, Pas63000, Pas53000, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, Pas00425, Pas00075)
            ' If more than 10 percent still passes 75 micron, the sieves alone never reach D10, so
            ' hydrometer points (diameter in mm, percent finer) are appended in descending
            ' diameter.
            If Pass(DefaultPts) > 10 Then
                Dim Rs3 As ADODB.Recordset
                ' Hydrometer points are read through an ADODB recordset on the Ad connection, not
                ' through OleDb.
                SQL = "SELECT Diamm, PercFiner FROM HydroTimes WHERE SampleIX='"
                SQL += SampleKey & "' ORDER BY Diamm DESC"
                Rs3 = New ADODB.Recordset
                Rs3.Open(SQL, Ad)
                Do While Not Rs3.EOF
                    If Rs3.Fields(0).Value > 0 Then
                        DefaultPts += 1
                        ' Each accepted point grows both arrays by one with ReDim Preserve,
                        ' keeping the earlier points; rows with a diameter of zero or less are
                        ' skipped.
                        ReDim Preserve Size(DefaultPts)
                        ReDim Preserve Pass(DefaultPts)
                        Size(DefaultPts) = Rs3.Fields(0).Value
                        Pass(DefaultPts) = Rs3.Fields(1).Value
                    End If
                    Rs3.MoveNext()
                Loop
                Rs3.Close()
                Rs3 = Nothing
                ' No point was added, so D10 comes from extending the 0.425 mm to 75 micron
                ' segment.
                If DefaultPts = 10 Then
                    Msg = "Warning: % Passing for 75 micron (No. 200) sieve is " & Pass(DefaultPts)
                    Msg += "% (>10%), and no Hydrometer Analysis."
                    Msg += vbLf & "Grain size for 10% passing will be extrapolated from 425 and 75 micron."
                    MsgBox(Msg, MsgBoxStyle.Information, "Extrapolating Grain Size: Unified may be inaccurate.")
                ElseIf Pass(DefaultPts) > 10 Then
                    Msg = "Warning: % Finer for smallest Hydrometer Analysis size (" & Size(DefaultPts)
                    Msg += " mm) is " & Pass(DefaultPts) & "% (>10%)."
                    Msg += vbLf & "Grain size for 10% passing will be extrapolated from "
                    Msg += Size(DefaultPts - 1) & " mm and " & Size(DefaultPts) & " mm."
                    MsgBox(Msg, MsgBoxStyle.Information, "Extrapolating Grain Size: Unified may be inaccurate.")
                End If
            End If
            ' Grain sizes at 60, 30 and 10 percent passing, used for Cu and Cc in Unified.
            Dim D60, D30, D10 As Single
            D60 = GetGrainSiz(60, DefaultPts, Size, Pass)
            D30 = GetGrainSiz(30, DefaultPts, Size, Pass)
            D10 = GetGrainSiz(10, DefaultPts, Size, Pass)
            ' Any description containing "Peat" (case-insensitive) makes Unified return Pt.
            Dim PEAT As Integer = 0
            If InStr(Description, "Peat", vbTextCompare) Then PEAT = 1
            [Class] = Unified(PI, LL, Pas04750, Pas00075, D10, D30, D60, PEAT)
            Me.txtUnified.Text = [Class]
            ' The double-dagger mark flags symbols that cannot tell silt from organic soil, and
            ' shows the note label.
            Me.lblNoteUnified.Visible = (InStr([Class], "‡", vbTextCompare) > 0)

            ' The description goes in as the reason so ChkTRH14 can look for "Calcrete". On return
            ' the variable holds the reason text, each line starting with a CR-LF pair.
            TRH14Reason = Description
            [Class] = ChkTRH14(TRH14Reason, Pas63000, Pas53000, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, _
                  Pas02000, Pas00425, Pas00075, GM, LL, PI, LS, CBR98, CBR95, CBR93, CBR90, Swell, UCS100, UCS97)
            ' The class box holds at most 12 characters, which fits results such as "G2 (26.5)*"
            ' or "C3 C1 (26.5)".
            Me.txtTRH14.Text = Mid([Class], 1, 12)
            ' Dropping the first two characters removes the leading CR-LF of the first reason
            ' line; the untrimmed rest stays in TRH14Reason for the double-click view.
            TRH14Reason = Mid(TRH14Reason, 3)
            txtTRH14Why.Text = Mid(TRH14Reason, 1, 200)
            ' A star in the class shows the TRH14 note label.
            Me.lblNoteTRH14.Visible = (InStr([Class], "*", vbTextCompare) > 0)

            ' Same flow for COLTO: description in, reason text out, and a hash mark in the class
            ' shows the COLTO note label.
            COLTOReason = Description
            [Class] = COLTO(COLTOReason, Pas63000, Pas53000, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, Pas00425, _
                        Pas00075, GM, LL, PI, LS, CBR98, CBR95, CBR93, Swell, UCS100, UCS97)
            Me.txtCOLTO.Text = [Class]
            COLTOReason = Mid(COLTOReason, 3)
            txtCOLTOWhy.Text = Mid(COLTOReason, 1, 200)
            Me.lblNoteCOLTO2.Visible = (InStr([Class], "#", vbTextCompare) > 0)
            ' Save and OK are enabled only when every scheme has produced a result.
            Me.BindNavSaveItem.Enabled = True
            cmdOK.Enabled = True
        End If
' Shared exit for the normal end and every abort jump; it restores the cursor.
L1:
        ErrMsg = ""
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Exit Sub
' Abort leaves the calculation, Retry runs the failing statement again, and Ignore continues with
' the statement after it.
L2:
        Hed = "Error in Sub cmdCalc_Click in " & Me.Name
        Msg = ErrorToString() & vb.vbLf & ErrMsg
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort
                Resume L1
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    ''' <summary>
    ''' Loads the ten sieve sizes in millimetres, coarsest first, with their percent passing into
    ''' indexes 1 to 10 of the caller's arrays; index 0 is left unused.
    ''' </summary>
    Public Function LoadArray(ByRef Size() As Single, ByRef Pass() As Single, _
                        ByVal Pas63000 As Single, ByVal Pas53000 As Single, ByVal Pas37500 As Single, _
                        ByVal Pas26500 As Single, ByVal Pas19000 As Single, ByVal Pas13200 As Single, _
                        ByVal Pas04750 As Single, ByVal Pas02000 As Single, ByVal Pas00425 As Single, _
                        ByVal Pas00075 As Single) As Double
        Size(1) = 63
        Size(2) = 53
        Size(3) = 37.5
        Size(4) = 26.5
        Size(5) = 19
        Size(6) = 13.2
        Size(7) = 4.75
        Size(8) = 2.0
        Size(9) = 0.425
        Size(10) = 0.075
        Pass(1) = Pas63000
        Pass(2) = Pas53000
        Pass(3) = Pas37500
        Pass(4) = Pas26500
        Pass(5) = Pas19000
        Pass(6) = Pas13200
        Pass(7) = Pas04750
        Pass(8) = Pas02000
        Pass(9) = Pas00425
        Pass(10) = Pas00075
    End Function

    ''' <summary>
    ''' Returns the grain size at which Passg percent passes, by interpolating with InterpolateLog
    ''' between the first point at or below the target and the point before it.
    ''' </summary>
    Public Function GetGrainSiz(ByVal Passg As Integer, ByVal Pts As Integer, ByRef Size() As Single, _
                                ByRef Pass() As Single) As Double
        ' The search starts at index 2 so that the point before the match always exists.
        Dim PassLo As Integer = 0
        For i = 2 To Pts
            If Pass(i) <= Passg Then
                PassLo = i
                Exit For
            End If
        Next i
        ' When no point is low enough, the last two points are used, which extrapolates past the
        ' finest size.
        If PassLo = 0 Then PassLo = Pts
        ' For a 60 percent target with 13.2 mm at 78 and 4.75 mm at 55, the match is index 7, and
        ' the value is interpolated between 13.2 mm and 4.75 mm.
        Return InterpolateLog(Passg, Pass(PassLo - 1), Pass(PassLo), Size(PassLo - 1), Size(PassLo))
    End Function

    ''' <summary>
    ''' Returns the AASHTO group with its group index, as in "A-6 (6)". Branches are tested in
    ''' order, so the first group that fits wins.
    ''' </summary>
    Public Function AASHTO(ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single, _
                          ByVal LL As Single, ByVal PI As Single) As String
        Dim AASHTOclass As String
        ' Up to 35 percent passing 75 micron is granular; above that the soil is silt-clay.
        If Pas00075 <= 35 Then
            ' With 2 mm at 40, 0.425 mm at 25, 75 micron at 12 and PI 4, the sample is A-1-a; a
            ' sample missing any A-1-a limit can still be A-1-b.
            If Pas02000 <= 50 And Pas00425 <= 30 And Pas00075 <= 15 And PI <= 6 Then
                AASHTOclass = "A-1-a"
            ElseIf Pas00425 <= 50 And Pas00075 <= 25 And PI <= 6 Then
                AASHTOclass = "A-1-b"
            ElseIf Pas00425 > 50 And Pas00075 <= 10 And PI = 0 Then
                AASHTOclass = "A-3"
            ElseIf LL <= 40 And PI <= 10 Then
                AASHTOclass = "A-2-4"
            ElseIf LL > 40 And PI <= 10 Then
                AASHTOclass = "A-2-5"
            ElseIf LL <= 40 And PI > 10 Then
                AASHTOclass = "A-2-6"
            ElseIf LL > 40 And PI > 10 Then
                AASHTOclass = "A-2-7"
            Else
                AASHTOclass = "Unknown Granular"
            End If
        Else
            If LL <= 40 And PI <= 10 Then
                AASHTOclass = "A-4"
            ElseIf LL > 40 And PI <= 10 Then
                AASHTOclass = "A-5"
            ElseIf LL <= 40 And PI > 10 Then
                AASHTOclass = "A-6"
            ElseIf LL > 40 And PI > 10 Then
                ' A-7 splits on PI against LL-30: with LL 50, a PI up to 20 gives A-7-5 and
                ' anything above gives A-7-6.
                If PI <= LL - 30 Then
                    AASHTOclass = "A-7-5"
                Else
                    AASHTOclass = "A-7-6"
                End If
            Else
                AASHTOclass = "Unknown Silt-Clay"
            End If
        End If
        'Group Index:
        Dim GI As Double
        ' Group index: zero for the clean granular groups, only the PI term for A-2-6 and A-2-7,
        ' and both terms for silt-clay groups.
        Select Case AASHTOclass
            Case "A-1-a", "A-1-b", "A-3", "A-2-4", "A-2-5"
                GI = 0
            Case "A-2-6", "A-2-7"
                GI = 0.01 * (Pas00075 - 15) * (PI - 10)
            Case "A-4", "A-5", "A-6", "A-7-5", "A-7-6"
                ' For A-6 with 75 micron at 55, LL 35 and PI 15: 20*(0.2-0.025) = 3.5, plus
                ' 0.01*40*5 = 2, gives 5.5.
                GI = (Pas00075 - 35) * (0.2 + 0.005 * (LL - 40)) + 0.01 * (Pas00075 - 15) * (PI - 10)
            Case Else
                ' Unknown groups are returned without a group index.
                AASHTO = AASHTOclass
                GoTo L1
        End Select
        ' The index is clamped to the range 0 to 120 and rounded with banker's rounding, so 5.5
        ' gives 6 and 4.5 gives 4.
        If GI < 0 Then GI = 0
        If GI > 120 Then GI = 120
        AASHTO = AASHTOclass & " (" & Math.Round(GI, 0) & ")"
L1:
    End Function
    ''' <summary>
    ''' Returns the Unified symbol. It handles peat first, then coarse soils (under 50 percent
    ''' passing 75 micron) as gravel or sand, with fines and gradation deciding the suffix, and
    ''' otherwise fine soils by LL and the A-line.
    ''' </summary>
    Public Function Unified(ByVal PI As Single, ByVal LL As Single, ByVal P4750 As Single, _
                  ByVal P0075 As Single, ByVal D10 As Single, ByVal D30 As Single, ByVal D60 As Single, _
                  ByVal Peat As Integer) As String

        Dim [Class] As String
        ' A negative PI or LL means not tested; the caller already stops on negative values before
        ' calling.
        If PI < 0 Then Return "Not Tested"
        If LL < 0 Then Return "Not Tested"
        Dim Cc, Cu As Double
        ' Cu = D60/D10 and Cc = D30^2/(D60*D10). With D10 effectively zero, both are set to 100,
        ' and Cc 100 fails the 1 to 3 range, so the sample is poorly graded.
        If D10 > 0.000001 Then
            Cu = D60 / D10
            Cc = D30 * D30 / (D60 * D10)
        Else
            Cu = 100
            Cc = 100
        End If
        ' A-line PI; at LL 40 it is 0.73*20 = 14.6, and a PI at or above it plots as clay.
        Dim A As Double = 0.73 * (LL - 20)
        [Class] = ""
        ' Peat goes straight to Pt, whatever the grading.
        If Peat Then
            [Class] = "Pt"
            GoTo L1
        End If
        Dim bGravel As Boolean
        ' Coarse soil: R4750 and R0075 are the percentages retained on 4.75 mm and 75 micron.
        If P0075 < 50 Then
            Dim R0075, R4750 As Single
            R0075 = 100 - P0075
            R4750 = 100 - P4750
            ' The two gravel rules agree here. For 4.75 mm at 45 and 75 micron at 20, R4750 is 55
            ' and the ratio 55/80 is about 0.69, so both say gravel.
            If R4750 / R0075 > 0.5 And R4750 > 50 Then
                bGravel = True
            ElseIf R4750 / R0075 <= 0.5 And R4750 <= 50 Then
                bGravel = False
            Else
                ' The rules disagree, for example with 4.75 mm at 60 and 75 micron at 30: the
                ' ratio 40/70 is about 0.57, but R4750 is only 40. The saved DefGravel choice (1
                ' for the ratio rule, 2 for more than 50 percent retained) decides.
                If modCommon.DefGravel = 1 And R4750 / R0075 > 0.5 Then
                    bGravel = True
                ElseIf modCommon.DefGravel = 2 And R4750 > 50 Then
                    bGravel = True
                ElseIf modCommon.DefGravel = 1 And R4750 / R0075 <= 0.5 Then
                    bGravel = False
                ElseIf modCommon.DefGravel = 2 And R4750 <= 50 Then
                    bGravel = False
                Else
                    ' With no choice made yet, the registry value is loaded only to set the
                    ' default button; the user is asked in any case.
                    If modCommon.DefGravel = 0 Then
                        modCommon.DefGravel = CInt(GetSetting("Labbie", "Settings", "Unified", 0))
                    End If
                    Dim iMod As Integer
                    ' No (the more-than-50-percent rule) becomes the default button when the
                    ' stored choice is 2.
                    If modCommon.DefGravel = 2 Then iMod = MsgBoxStyle.DefaultButton2
                    Dim OldVal As Integer = modCommon.DefGravel
                    Msg = "Definition of Gravel in Unified Classification"
                    Msg += vbLf & "Use: R4 / R200 > 0.5 = Gravel?"
                    Msg += vbLf & "No = Use: R4 > 50% = Gravel."
                    ' Yes selects the ratio rule (1), No the retained-percentage rule (2).
                    If MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question + iMod, _
                        "Definition of Gravel in Unified?") = MsgBoxResult.Yes Then
                        modCommon.DefGravel = 1
                    Else
                        modCommon.DefGravel = 2
                    End If
                    ' The choice is written to the registry only when it changed, and it holds in
                    ' DefGravel for the rest of the session.
                    If OldVal <> modCommon.DefGravel Then _
                        SaveSetting("Labbie", "Settings", "Unified", CStr(modCommon.DefGravel))
                    If modCommon.DefGravel = 1 And R4750 / R0075 > 0.5 Then
                        bGravel = True
                    ElseIf modCommon.DefGravel = 2 And R4750 > 50 Then
                        bGravel = True
                    ElseIf modCommon.DefGravel = 1 And R4750 / R0075 <= 0.5 Then
                        bGravel = False
                    ElseIf modCommon.DefGravel = 2 And R4750 <= 50 Then
                        bGravel = False
                    Else
                        Msg = "Error on Definition of Gravel in Unified Classification"
                        Msg += vbLf & "DefGravel = " & modCommon.DefGravel
                        Msg += vbLf & "R4750 = " & R4750
                        Msg += vbLf & "R0075 = " & R0075
                        MsgBox(Msg, MsgBoxStyle.Critical, "Please report this Program Error!")
                    End If
                End If
            End If
            ' Gravel: the 75 micron percentage picks clean (under 5), dirty (over 12) or dual
            ' symbols (5 to 12).
            If bGravel Then
                If P0075 < 5 Then
                    ' Well graded needs Cu of at least 4 for gravel (6 for sand, below) and Cc
                    ' from 1 to 3.
                    If Cu >= 4 And 1 <= Cc And Cc <= 3 Then
                        [Class] = "GW"
                    Else
                        [Class] = "GP"
                    End If
                ElseIf P0075 > 12 Then
                    ' Fines below the A-line or with PI under 4 are silty, those with PI over 7 on
                    ' or above the line are clayey, and the band between gives the dual symbol.
                    If PI < 4 Or PI < A Then
                        [Class] = "GM"
                    ElseIf PI > 7 And PI >= A Then
                        [Class] = "GC"
                    Else
                        [Class] = "GM-GC"
                    End If
                Else
                    ' With 5 to 12 percent fines, the gradation symbol is joined with the fines
                    ' symbol.
                    If Cu >= 4 And 1 <= Cc And Cc <= 3 Then
                        If PI < 4 Or PI < A Then
                            [Class] = "GW-GM"
                        ElseIf PI > 7 And PI >= A Then
                            [Class] = "GW-GC"
                        Else
                            ' PI between 4 and 7 on or above the A-line has no dual symbol here,
                            ' so it is shown with question marks.
                            [Class] = "GW-??"
                        End If
                    Else
                        If PI < 4 Or PI < A Then
                            [Class] = "GP-GM"
                        ElseIf PI > 7 And PI >= A Then
                            [Class] = "GP-GC"
                        Else
                            [Class] = "GP-??"
                        End If
                    End If
                End If
            Else
                If P0075 < 5 Then
                    ' Sand uses the same structure, with the stricter Cu of at least 6 for well
                    ' graded.
                    If Cu >= 6 And 1 <= Cc And Cc <= 3 Then
                        [Class] = "SW"
                    Else
                        [Class] = "SP"
                    End If
                ElseIf P0075 > 12 Then
                    If PI < 4 Or PI < A Then
                        [Class] = "SM"
                    ElseIf PI > 7 And PI >= A Then
                        [Class] = "SC"
                    Else
                        [Class] = "SM-SC"
                    End If
                Else
                    If Cu >= 6 And 1 <= Cc And Cc <= 3 Then
                        If PI < 4 Or PI < A Then
                            [Class] = "SW-SM"
                        ElseIf PI > 7 And PI >= A Then
                            [Class] = "SW-SC"
                        Else
                            [Class] = "SW-??"
                        End If
                    Else
                        If PI < 4 Or PI < A Then
                            [Class] = "SP-SM"
                        ElseIf PI > 7 And PI >= A Then
                            [Class] = "SP-SC"
                        Else
                            [Class] = "SP-??"
                        End If
                    End If
                End If
            End If
        Else
            ' Fine soils: LL below 50 is low plasticity, otherwise high plasticity.
            If LL < 50 Then
                ' Above the A-line, PI over 7 is CL, over 4 is CL-ML, and 4 or less is ML.
                If PI >= A Then
                    If PI > 7 Then
                        [Class] = "CL"
                    ElseIf PI > 4 Then
                        [Class] = "CL-ML"
                    Else
                        [Class] = "ML"
                    End If
                Else
                    ' Below the A-line, silt and organic soil cannot be told apart here, so both
                    ' are given with the double-dagger mark.
                    [Class] = "ML/OL‡"
                End If
            Else
                If PI >= A Then
                    [Class] = "CH"
                Else
                    [Class] = "MH/OH‡"
                End If
            End If
        End If
L1:
        Unified = [Class]
    End Function
    ''' <summary>
    ''' Returns the TRH14 class and replaces Reason with the failure trail. Without UCS it tries the
    ''' G classes from strictest to loosest; with UCS it tries C1/C2, then C3 and C4. A combined
    ''' CBR90/CBR93 result is settled by the user.
    ''' </summary>
    Public Function ChkTRH14(ByRef Reason As String, ByVal Pas63000 As Single, ByVal Pas53000 As Single, _
                        ByVal Pas37500 As Single, ByVal Pas26500 As Single, ByVal Pas19000 As Single, _
                        ByVal Pas13200 As Single, ByVal Pas04750 As Single, ByVal Pas02000 As Single, _
                        ByVal Pas00425 As Single, ByVal Pas00075 As Single, ByVal GM As Single, _
                        ByVal LL As Single, ByVal PI As Single, ByVal LS As Single, ByVal CBR98 As Single, _
                        ByVal CBR95 As Single, ByVal CBR93 As Single, ByVal CBR90 As Single, ByVal Swell As Single, _
                        ByVal UCS100 As Single, ByVal UCS97 As Single) As String


        ' Any error shows a message and returns "Error" with the message as the reason.
        On Error GoTo L2
        Dim G, test, tReason, Ask As String
        test = ""
        ' The incoming Reason is the sample description; test collects the reason lines, and
        ' Reason is overwritten only at the end.
        tReason = Reason
        ' Samples described as calcrete are not classified.
        If InStr(tReason, "Calcrete", vbTextCompare) Then
            G = "(Calcrete)"
            test = vbLf & "We don't classify Calcrete"
        ElseIf UCS100 <= 0 Or UCS97 <= 0 Then
            ' The 26.5 mm envelope is tried before the 37.5 mm one. On a match GetFACTFlake turns
            ' the size tag into G1, G2 or G3 and returns that class's reason, replacing the
            ' failures collected so far.
            If G123_26(test, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, Pas00425, _
                  Pas00075, LL, PI, LS, CBR98, Swell) Then
                G = "(26.5)"
                test = GetFACTFlake(G, PI, LS)
            ElseIf G123_37(test, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, Pas00425, _
                  Pas00075, LL, PI, LS, CBR98, Swell) Then
                G = "(37.5)"
                test = GetFACTFlake(G, PI, LS)
            ElseIf CBR98 = 0 Then
                ' Every class from G4 down needs CBR, so a CBR98 of 0 stops here.
                G = "No CBR"
            ElseIf G4(test, Pas53000, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, Pas00425, _
                  Pas00075, LL, PI, LS, CBR98, Swell) Then
                G = "G4 *"
            ElseIf G5(test, Pas63000, LL, PI, LS, CBR95, Swell) Then
                G = "G5"
            ElseIf G6(test, Pas63000, PI, CBR93, Swell, GM) Then
                G = "G6"
            ElseIf G7(test, PI, CBR93, Swell, GM) Then
                G = "G7"
            Else
                ' G8 to G10 need swell of 1.5 or less. CBR90 picks a class first, then CBR93 picks
                ' one independently.
                If Swell <= 1.5 Then
                    If CBR90 >= 10 Then
                        G = "G8"
                        test += vbCrLf & G & " matched CBR90 >= 10 And TRH14 wanted <= G8"
                    ElseIf CBR90 >= 7 Then
                        G = "G9"
                        test += vbCrLf & G & " matched CBR90 >= 7 And TRH14 wanted <= G9"
                    ElseIf CBR90 >= 3 Then
                        G = "G10"
                        test += vbCrLf & G & " matched CBR90 >= 3"
                    Else
                        G = "?"
                        test += vbCrLf & "G8-10 failed on CBR90 < 3"
                    End If
                    ' When the CBR93 class differs, both are kept around " / ". CBR90 at 8 and
                    ' CBR93 at 12 give "G9 (CBR90) / G8 (CBR93)".
                    If CBR93 >= 10 Then
                        If G <> "G8" Then G += " (CBR90) / G8 (CBR93)"
                        test += vbCrLf & "G8 matched CBR93 >= 10"
                    ElseIf CBR93 >= 7 Then
                        If G <> "G9" Then G += " (CBR90) / G9 (CBR93)"
                        test += vbCrLf & "G9 matched CBR93 >= 7"
                    ElseIf CBR93 >= 3 Then
                        If G <> "G10" Then G += " (CBR90) / G10 (CBR93)"
                        test += vbCrLf & "G10 matched CBR93 >= 3"
                    Else
                        If G <> "?" Then G += " (CBR90) / ? (CBR93)"
                        test += vbCrLf & "G8-10 failed on CBR93 < 3"
                    End If
                Else 'Swell > 1.5
                    ' Swell above 1.5 leaves G8 to G10 undetermined.
                    G = "Cannot be Determined"
                    test += vbCrLf & "G8-10 failed on Swell=" & Math.Round(Swell, 1) & " <= 1.5"
                End If
                'C Classes
            End If
        ElseIf C12_26(test, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, Pas00425, _
              Pas00075, UCS100, UCS97) Then
            ' On success C12_26 replaces test with the class name, for example "C1 (26.5)".
            ' GetFACTACVFlake then adds a star or demotes the class to C3, and returns the
            ' aggregate reason.
            G = test
            test = GetFACTACVFlake(G)
        ElseIf C12_37(test, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, Pas00425, _
              Pas00075, UCS100, UCS97) Then
            G = test
            test = GetFACTACVFlake(G)
        ElseIf C3(test, PI, UCS100, UCS97) Then
            ' C3 and C4 need only UCS and PI.
            G = "C3"
        ElseIf C4(test, PI, UCS100, UCS97) Then
            G = "C4"
        Else
            G = "Unknown"
        End If
        Dim WhichOne As MsgBoxResult
        ' A dual CBR result is settled by the user.
        If InStr(G, " / ", vbTextCompare) Then
            Ask = "Dual classification found for TRH14:" & vbLf & G
            Ask += vbLf & vbLf & "Would you like the former?"
            Ask += vbLf & "Yes" & vbTab & "= " & Mid(G, 1, InStr(G, " / ", vbTextCompare))
            Ask += vbLf & "No " & vbTab & "= " & Mid(G, InStr(G, " / ", vbTextCompare) + 3)
            Ask += vbLf & "Cancel" & vbTab & "= No Classification."
            ' OkCancel (1) Or AbortRetryIgnore (2) combine to style 3, YesNoCancel, which is why
            ' the answers are compared with Yes, No and Cancel.
            WhichOne = MsgBox(Ask, MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or _
                                 MsgBoxStyle.Question, "Choose TRH 14 based on CBR:")
            Select Case WhichOne
                Case MsgBoxResult.Yes
                    ' With "G9 (CBR90) / G8 (CBR93)", " / " starts at position 11. Yes keeps the
                    ' first 10 characters, "G9 (CBR90)"; No keeps the text from position 14, "G8
                    ' (CBR93)".
                    G = Mid(G, 1, InStr(G, " / ", vbTextCompare) - 1)
                Case MsgBoxResult.No
                    G = Mid(G, InStr(G, " / ", vbTextCompare) + 3)
                Case MsgBoxResult.Cancel
                    ' Cancel leaves the class empty.
                    G = ""
            End Select
        End If

' Shared exit: the class is returned and Reason is replaced by the collected trail.
L1:
        ChkTRH14 = G
        Reason = test
        Exit Function
L2:
        test = ErrorToString()
        MsgBox(test, MsgBoxStyle.Information, "Error in Function ChkTRH14!")
        G = "Error"
        Resume L1
        Resume
    End Function

    ''' <summary>
    ''' Sets Cls to G1, G2 or G3 in front of the size tag and returns that class's reason line. G1
    ''' needs only low PI and LS; G2 and G3 depend on 10% FACT and flakiness, read from the form or
    ''' asked for.
    ''' </summary>
    Public Function GetFACTFlake(ByRef Cls As String, ByVal PI As Single, ByVal LS As Single) As String
        Dim F, X As Integer
        Dim test, F1, F2 As String
        test = ""
        F1 = txtFACT.Text
        F2 = txtFlakiness.Text
        ' PI and LS of 4 or less give G1 without asking for aggregate strength.
        If PI <= 4 And LS <= 4 Then
            Cls = "G1 " & Cls
            test += vbCrLf & "G1: (PI <= 4 And LS <= 4)."
            GoTo L1
        End If
        ' Saved values are used only when both boxes are filled; otherwise both are asked for,
        ' with the current text as the default.
        If F1 > "" And F2 > "" Then
            ' F and X are Integers, so Val's result is rounded on assignment: 109.6 becomes 110.
            F = Val(F1)
            X = Val(F2)
        Else
            Msg = "Crushing strength" & vbLf & "10% FACT (kN)?"
            ' A blank or cancelled FACT gives Val("") = 0, which counts as weak and leads to G3.
            F1 = InputBox(Msg, "10% FACT for TRH14 Class G2/G3 " & Cls, F1)
            F = Val(F1)
            Me.txtFACT.Text = F
            Msg = "Weighted average Flakiness Index determined on the -26.5mm +19.0mm and" & _
                  " -19.0mm +13.2mm fractions (%)?"
            F2 = InputBox(Msg, "Flakiness for TRH14 Class G2/G3 " & Cls, F2)
            ' A blank flakiness becomes 100, which counts as flaky and leads to G3.
            If F2 = "" Then F2 = "100"
            X = Val(F2)
            Me.txtFlakiness.Text = X
        End If
        ' G2 needs a FACT of at least 110 kN and a flakiness index of at most 35; anything else is
        ' G3.
        If F >= 110 And X <= 35 Then
            Cls = "G2 " & Cls
            test += vbCrLf & "G2:"
        Else
            Cls = "G3 " & Cls
            test += vbCrLf & "G3:"
        End If
        ' The star marks the class for the TRH14 note label; G1 exits above and gets no star.
        Cls += "*"
        test += IIf(F < 110, " Weak (10% FACT < 110)", " Strong (10% FACT >= 110)")
        test += IIf(X > 35, " Flaky (Flakiness Index > 35)", " Not Flaky (Flakiness Index <= 35)")
L1:
        GetFACTFlake = test
    End Function

    ''' <summary>
    ''' True when the sample fits the 37.5 mm G1-G3 envelope and plasticity limits; otherwise it
    ''' appends a failure line to Rsn and returns False.
    ''' </summary>
    Private Function G123_37(ByRef Rsn As String, ByVal Pas37500 As Single, ByVal Pas26500 As Single, _
            ByVal Pas19000 As Single, ByVal Pas13200 As Single, ByVal Pas04750 As Single, _
            ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single, _
            ByVal LL As Single, ByVal PI As Single, ByVal LS As Single, ByVal CBR98 As Single, _
            ByVal Swell As Single) As Boolean
        ' Each Outside call fills why when its sieve falls outside the envelope, so the empty Then
        ' bodies let the first failing sieve fall through to the failure line at L1.
        If Outside(Pas37500, 100, 100, why, "37.5mm") Then
        ElseIf Outside(Pas26500, 84, 94, why, "26.5mm") Then
        ElseIf Outside(Pas19000, 71, 84, why, "19mm") Then
        ElseIf Outside(Pas13200, 59, 75, why, "13.2mm") Then
        ElseIf Outside(Pas04750, 36, 53, why, "4.75mm") Then
        ElseIf Outside(Pas02000, 23, 40, why, "2mm") Then
        ElseIf Outside(Pas00425, 11, 24, why, "0.425mm") Then
        ElseIf Outside(Pas00075, 4, 12, why, "0.075mm") Then
        ElseIf LL <= 25 Then
            ' Hlp passes with PI and LS both at 4 or less, or with PI up to 6 and LS up to 3 when
            ' CBR98 is at least 80 and swell at most 0.2.
            Dim Hlp = False
            If PI <= 4 And LS <= 4 Then
                Hlp = True
            ElseIf PI <= 6 And LS <= 3 Then
                'We use Hlp as a marker that CBR is checked for PI <= 6 And LS <= 3
                If CBR98 >= 80 And Swell <= 0.2 Then Hlp = True
            End If
            ' On a pass the function returns True without adding a reason line.
            If Hlp Then
                G123_37 = True
                Exit Function
            Else
                ' This branch rebuilds why from the individual conditions, and Mid from character
                ' 5 removes the first " And ".
                If PI <= 4 And LS <= 4 Then
                    why = ""
                    If PI > 6 Then why += " And PI > 6%"
                    If LS > 3 Then why += " And LS > 3%"
                    If CBR98 < 1 Then
                        why += " And No CBR!"
                    ElseIf CBR98 < 80 Then
                        why += " And CBR98 < 80%"
                    End If
                    If Swell > 0.2 Then why += " And Swell > 0.2%"
                    why = Mid(why, 5)
                Else
                    why = "PI > 4 OR LS > 4"
                End If
                GoTo L1
            End If
        Else
            why = "LL <= 25%"
        End If
L1:
        ' why is read here, so no other check may run between the failing test and this line.
        Rsn += vbCrLf & "G1-3 (37.5) failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G123_37!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L1
        Resume
    End Function
    ''' <summary>
    ''' Same as G123_37, for the 26.5 mm envelope: 26.5 mm must be 100 percent, and the 37.5 mm
    ''' value is not checked.
    ''' </summary>
    Private Function G123_26(ByRef Rsn As String, ByVal Pas37500 As Single, ByVal Pas26500 As Single, _
        ByVal Pas19000 As Single, ByVal Pas13200 As Single, ByVal Pas04750 As Single, _
        ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single, _
        ByVal LL As Single, ByVal PI As Single, ByVal LS As Single, ByVal CBR98 As Single, _
        ByVal Swell As Single) As Boolean
        ' The first sieve outside the 26.5 mm envelope gives the failure; LL must then be 25 or
        ' less.
        If Outside(Pas26500, 100, 100, why, "26.5mm") Then
        ElseIf Outside(Pas13200, 71, 84, why, "13.2mm") Then
        ElseIf Outside(Pas04750, 42, 60, why, "4.75mm") Then
        ElseIf Outside(Pas02000, 27, 45, why, "2mm") Then
        ElseIf Outside(Pas00425, 13, 27, why, "0.425mm") Then
        ElseIf Outside(Pas00075, 5, 12, why, "0.075mm") Then
        ElseIf LL <= 25 Then
            ' Same plasticity and CBR rule as the 37.5 mm version.
            Dim Hlp = False
            If PI <= 4 And LS <= 4 Then
                Hlp = True
            ElseIf PI <= 6 And LS <= 3 Then
                'We use Hlp as a marker that CBR is checked for PI <= 6 And LS <= 3
                If CBR98 >= 80 And Swell <= 0.2 Then Hlp = True
            End If
            If Hlp Then
                G123_26 = True
                Exit Function
            Else
                If PI <= 4 And LS <= 4 Then
                    why = ""
                    If PI > 6 Then why += " And PI > 6%"
                    If LS > 3 Then why += " And LS > 3%"
                    If CBR98 < 1 Then
                        why += " And No CBR!"
                    ElseIf CBR98 < 80 Then
                        why += " And CBR98 < 80%"
                    End If
                    If Swell > 0.2 Then why += " And Swell > 0.2%"
                    why = Mid(why, 5)
                Else
                    why = "PI > 4 OR LS > 4"
                End If
                GoTo L1
            End If
        Else
            why = "LL <= 25%"
        End If
L1:
        ' Appends the failure for this envelope; a pass returns earlier.
        Rsn += vbCrLf & "G1-3 (26.5) failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G123_26!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L1
        Resume
    End Function


    ''' <summary>
    ''' TRH14 G4: the 53 mm grading envelope, then LL up to 25, PI up to 6, LS up to 3, CBR98 at
    ''' least 80 and swell at most 0.2. The first failing condition is recorded.
    ''' </summary>
    Private Function G4(ByRef Rsn As String, ByVal Pas53000 As Single, ByVal Pas37500 As Single, _
            ByVal Pas26500 As Single, ByVal Pas19000 As Single, ByVal Pas13200 As Single, _
            ByVal Pas04750 As Single, ByVal Pas02000 As Single, ByVal Pas00425 As Single, _
            ByVal Pas00075 As Single, ByVal LL As Single, ByVal PI As Single, ByVal LS As Single, _
            ByVal CBR98 As Single, ByVal Swell As Single) As Boolean
        ' Grading is checked before plasticity, so a sample failing both reports only the sieve.
        If Outside(Pas53000, 100, 100, why, "53mm") Then
        ElseIf Outside(Pas37500, 85, 100, why, "37.5mm") Then
        ElseIf Outside(Pas19000, 60, 90, why, "19mm") Then
        ElseIf Outside(Pas04750, 30, 65, why, "4.75mm") Then
        ElseIf Outside(Pas02000, 20, 50, why, "2mm") Then
        ElseIf Outside(Pas00425, 10, 30, why, "0.425mm") Then
        ElseIf Outside(Pas00075, 5, 15, why, "0.075mm") Then
        ElseIf LL > 25 Then
            why = "LL > 25%"
        ElseIf PI > 6 Then
            why = "PI > 6%"
        ElseIf LS > 3 Then
            why = "LS > 3%"
        ElseIf CBR98 < 80 Then
            why = "CBR98 < 80%"
        ElseIf Swell > 0.2 Then
            why = "Swell > 0.2%"
        Else
            ' On a pass the function returns True without adding a reason line.
            G4 = True
            Exit Function
        End If
L1:
        ' Appends the single recorded failure to the trail.
        Rsn += vbCrLf & "G4 failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G4!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L1
        Resume
    End Function

    ''' <summary>
    ''' TRH14 G5: the 63 mm sieve must be exactly 100 percent, LL up to 30, PI up to 10, LS up to 5,
    ''' CBR95 at least 45 and swell at most 0.5.
    ''' </summary>
    Private Function G5(ByRef Rsn As String, ByVal Pas63000 As Single, ByVal LL As Single, _
            ByVal PI As Single, ByVal LS As Single, ByVal CBR95 As Single, ByVal Swell As Single) As Boolean
        ' Any value other than 100, including an over-range one, fails.
        If Pas63000 <> 100 Then
            why = "63 mm sieve < 100%"
        ElseIf LL > 30 Then
            why = "LL > 30%"
        ElseIf PI > 10 Then
            why = "PI > 10 %"
        ElseIf LS > 5 Then
            why = "LS > 5%"
        ElseIf CBR95 < 45 Then
            why = "CBR95 < 45%"
        ElseIf Swell > 0.5 Then
            why = "Swell > 0.5%"
        Else
            G5 = True
            Exit Function
        End If
L0:
        Rsn += vbCrLf & "G5 failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G5!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L0
        Resume
    End Function
    ''' <summary>
    ''' TRH14 G6: the 63 mm sieve at 100 percent, the PI rule, CBR93 at least 25 and swell at most
    ''' 1.
    ''' </summary>
    Private Function G6(ByRef Rsn As String, ByVal Pas63000 As Single, ByVal PI As Single, _
            ByVal CBR93 As Single, ByVal Swell As Single, ByVal GM As Single) As Boolean
        ' The PI test fails only when PI is over 12 and also over 3*GM+10. With GM at 2.0 the
        ' second limit is 16, so PI 14 passes and PI 17 fails.
        If Pas63000 <> 100 Then
            why = "63 mm sieve < 100%"
        ElseIf PI > 12 And PI > 3 * GM + 10 Then
            why = "Not (PI<=12 Or PI<=3*GM+10)"
        ElseIf CBR93 < 25 Then
            why = "CBR93 < 25%"
        ElseIf Swell > 1 Then
            why = "Swell > 1%"
        Else
            G6 = True
            Exit Function
        End If
L0:
        Rsn += vbCrLf & "G6 failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G6!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L0
        Resume
    End Function
    ''' <summary>
    ''' TRH14 G7: the same PI rule as G6, CBR93 at least 15 and swell at most 1.5.
    ''' </summary>
    Private Function G7(ByRef Rsn As String, ByVal PI As Single, _
            ByVal CBR93 As Single, ByVal Swell As Single, ByVal GM As Single) As Boolean
        'NOTE: 63 mm not needed, G8+ is less restrictive and handles 63 correctly
        If PI > 12 And PI > 3 * GM + 10 Then
            why = "Not (PI<=12 Or PI<=3*GM+10)"
        ElseIf CBR93 < 15 Then
            why = "CBR93 < 15%"
        ElseIf Swell > 1.5 Then
            why = "Swell > 1.5%"
        Else
            G7 = True
            Exit Function
        End If
L0:
        Rsn += vbCrLf & "G7 failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G7!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L0
        Resume
    End Function

    ''' <summary>
    ''' Finishes a C1/C2 result. It gathers 10% FACT, ACV, flakiness and sand equivalent from the
    ''' form or by asking, then adds a star to Cls on a pass or prefixes "C3 " on a failure. It
    ''' returns an empty reason on a pass and a four-part verdict otherwise.
    ''' </summary>
    Public Function GetFACTACVFlake(ByRef Cls As String) As String
        Dim C, F, X As Single
        Dim test, F1, F2, F3, F4 As String
        test = ""
        F1 = txtFACT.Text
        F2 = txtFlakiness.Text
        F3 = txtACV.Text
        F4 = txtSandEq.Text
        ' FACT is asked for only when its box is empty; the answer, even blank, is written back to
        ' the box.
        If F1 > "" Then
            F = Val(F1)
        Else
            Msg = "Crushing strength" & vbLf & "10% FACT (kN)?"
            Msg += vbLf & ">= 110 kN" & vbLf & "(blank or Cancel to use ACV)"
            F1 = InputBox(Msg, "10% FACT for TRH14 Class C1/C2 " & Cls, F1)
            F = Val(F1)
            Me.txtFACT.Text = F1
        End If
        ' ACV is asked for only when it is not stored and FACT was left blank, so a FACT value
        ' makes ACV unnecessary.
        If F3 > "" Then
            C = Val(F3)
        ElseIf F1 = "" Then
            Msg = "ACV (%)?"
            Msg += vbLf & "<= 29" & vbLf & "(blank or Cancel to use 10% FACT)"
            F3 = InputBox(Msg, "ACV for TRH14 Class C1/C2 " & Cls, F3)
            ' A blank or cancelled ACV becomes "100", which fails the ACV test.
            If F3 = "" Then F3 = "100"
            C = Val(F3)
            Me.txtACV.Text = F3
        End If
        If F2 > "" Then
            X = Val(F2)
        Else
            Msg = "Weighted average Flakiness Index determined on the -26.5mm +19.0mm and" & _
                  " -19.0mm +13.2mm fractions (%)?" & vbLf & "<= 35"
            F2 = InputBox(Msg, "Flakiness for TRH14 Class C1/C2 " & Cls, F2)
            ' A blank flakiness becomes "100", which fails the 35 limit.
            If F2 = "" Then F2 = "100"
            X = Val(F2)
            Me.txtFlakiness.Text = F2
        End If
        Dim E As Single
        ' Sand equivalent is read or asked for; a blank answer gives 0 and fails.
        If F4 > "" Then
            E = Val(F4)
        Else
            Msg = "Sand Equivalent (%)?"
            Msg += vbLf & ">=30"
            F4 = InputBox(Msg, "Sand Equivalent for TRH14 Class C1/C2 " & Cls, F4)
            ' The answer is kept in the sand equivalent box so later runs do not ask again.
            E = Val(F4)
            Me.txtSandEq.Text = F4
        End If
        ' Strength passes on FACT of at least 110 or on an ACV of at most 35, and flakiness at
        ' most 35 and sand equivalent at least 30 are also needed. FACT blank, ACV 30, flakiness
        ' 20 and sand equivalent 40 give "C1 (26.5)*".
        If (F >= 110 Or (F3 > "" And C <= 35)) And X <= 35 And E >= 30 Then
            Cls += "*"
        Else
            ' On failure the class is demoted, for example "C3 C1 (26.5)", and all four verdicts
            ' are listed.
            Cls = "C3 " & Cls
            test = ""
            test += IIf(F < 110, " Weak (10% FACT < 110)", " Strong (10% FACT >= 110)")
            test += IIf(C <= 35, " ACV OK (<= 35)", " ACV too high (> 35)")
            test += IIf(X > 35, " Flaky (Flakiness Index > 35)", " Not Flaky (Flakiness Index <= 35)")
            test += IIf(E >= 30, " Sand Equivalent OK (>= 30)", " Sand Equivalent too low (< 30)")
        End If
        ' Empty on a pass, so the caller's reason text is cleared.
        GetFACTACVFlake = test
    End Function
    ''' <summary>
    ''' C1/C2 for the 37.5 mm envelope. After the grading, UCS100 must lie from 3000 to 12000 kPa
    ''' and UCS97 from 2000 to 8000. On success Rsn is replaced by the class name, which ChkTRH14
    ''' uses as the class.
    ''' </summary>
    Private Function C12_37(ByRef Rsn As String, ByVal Pas37500 As Single, ByVal Pas26500 As Single, _
        ByVal Pas19000 As Single, ByVal Pas13200 As Single, ByVal Pas04750 As Single, _
        ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single, _
        ByVal UCS100 As Single, ByVal UCS97 As Single) As Boolean
        ' The first sieve outside the envelope gives the failure; the UCS checks follow only when
        ' the grading fits.
        If Outside(Pas37500, 100, 100, why, "37.5mm") Then
        ElseIf Outside(Pas26500, 84, 94, why, "26.5mm") Then
        ElseIf Outside(Pas19000, 71, 84, why, "19mm") Then
        ElseIf Outside(Pas13200, 59, 75, why, "13.2mm") Then
        ElseIf Outside(Pas04750, 36, 53, why, "4.75mm") Then
        ElseIf Outside(Pas02000, 23, 40, why, "2mm") Then
        ElseIf Outside(Pas00425, 11, 24, why, "0.425mm") Then
        ElseIf Outside(Pas00075, 4, 12, why, "0.075mm") Then
        ElseIf Outside(UCS100, 3000, 12000, why, "UCS100") Then
            ' Outside words its message in percent, so the unit is swapped to kPa for strength
            ' values.
            why = Replace(why, "%", " kPa")
        ElseIf Outside(UCS97, 2000, 8000, why, "UCS97") Then
            why = Replace(why, "%", " kPa")
        Else
            ' Both strengths at or above 6000 and 4000 kPa give C1, and both at or below give C2;
            ' exactly 6000 and 4000 count as C1 because C1 is tested first.
            If UCS100 >= 6000 And UCS97 >= 4000 Then
                Rsn = "C1 (37.5)"
                C12_37 = True
            ElseIf UCS100 <= 6000 And UCS97 <= 4000 Then
                Rsn = "C2 (37.5)"
                C12_37 = True
            ElseIf UCS100 < 6000 Then
                ' Mixed strengths fit neither class. UCS100 7000 with UCS97 3500 fails with
                ' "UCS100=7000 > 6000 kPa but UCS97=3500 < 4000 kPa".
                why = "UCS100=" & UCS100 & " < 6000 kPa but UCS97=" & UCS97 & " > 4000 kPa"
                GoTo L1
            Else
                why = "UCS100=" & UCS100 & " > 6000 kPa but UCS97=" & UCS97 & " < 4000 kPa"
                GoTo L1
            End If
            Exit Function
        End If
L1:
        Rsn += vbCrLf & "C1-2 (37.5) failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function C12_37!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L1
        Resume
    End Function

    ''' <summary>
    ''' Same as C12_37 for the 26.5 mm envelope, with the class tagged "(26.5)".
    ''' </summary>
    Private Function C12_26(ByRef Rsn As String, ByVal Pas37500 As Single, ByVal Pas26500 As Single, _
        ByVal Pas19000 As Single, ByVal Pas13200 As Single, ByVal Pas04750 As Single, _
        ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single, _
        ByVal UCS100 As Single, ByVal UCS97 As Single) As Boolean
        ' The first sieve outside the 26.5 mm envelope gives the failure; the same UCS ranges
        ' follow.
        If Outside(Pas26500, 100, 100, why, "26.5mm") Then
        ElseIf Outside(Pas13200, 71, 84, why, "13.2mm") Then
        ElseIf Outside(Pas04750, 42, 60, why, "4.75mm") Then
        ElseIf Outside(Pas02000, 27, 45, why, "2mm") Then
        ElseIf Outside(Pas00425, 13, 27, why, "0.425mm") Then
        ElseIf Outside(Pas00075, 5, 12, why, "0.075mm") Then
        ElseIf Outside(UCS100, 3000, 12000, why, "UCS100") Then
            why = Replace(why, "%", " kPa")
        ElseIf Outside(UCS97, 2000, 8000, why, "UCS97") Then
            why = Replace(why, "%", " kPa")
        Else
            ' The same C1/C2 split on 6000 and 4000 kPa as the 37.5 mm version.
            If UCS100 >= 6000 And UCS97 >= 4000 Then
                Rsn = "C1 (26.5)"
                C12_26 = True
            ElseIf UCS100 <= 6000 And UCS97 <= 4000 Then
                Rsn = "C2 (26.5)"
                C12_26 = True
            ElseIf UCS100 < 6000 Then
                why = "UCS100=" & UCS100 & " < 6000 kPa but UCS97=" & UCS97 & " > 4000 kPa"
                GoTo L1
            Else
                why = "UCS100=" & UCS100 & " > 6000 kPa but UCS97=" & UCS97 & " < 4000 kPa"
                GoTo L1
            End If
            Exit Function
        End If
L1:
        Rsn += vbCrLf & "C1-3 (26.5) failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function C12_26!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L1
        Resume
    End Function

    ''' <summary>
    ''' TRH14 C3: UCS100 from 1500 to 3000 kPa, UCS97 from 1000 to 2000 kPa, and PI at most 6.
    ''' </summary>
    Private Function C3(ByRef Rsn As String, ByVal PI As Single, _
        ByVal UCS100 As Single, ByVal UCS97 As Single) As Boolean
        ' The ranges are inclusive, so 3000 kPa fits both C3 and the C1/C2 range; C1/C2 is tried
        ' first in ChkTRH14.
        If Outside(UCS100, 1500, 3000, why, "UCS100") Then
            why = Replace(why, "%", " kPa")
        ElseIf Outside(UCS97, 1000, 2000, why, "UCS97") Then
            why = Replace(why, "%", " kPa")
        ElseIf PI > 6 Then
            why = "PI > 6%"
        Else
            C3 = True
            Exit Function
        End If
L0:
        Rsn += vbCrLf & "C3 failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function C3!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L0
        Resume
    End Function
    ''' <summary>
    ''' TRH14 C4: UCS100 from 750 to 1500 kPa, UCS97 from 500 to 1000 kPa, and PI at most 6.
    ''' </summary>
    Private Function C4(ByRef Rsn As String, ByVal PI As Single, _
        ByVal UCS100 As Single, ByVal UCS97 As Single) As Boolean
        ' A UCS100 of exactly 1500 also fits C3, which ChkTRH14 tries first.
        If Outside(UCS100, 750, 1500, why, "UCS100") Then
            why = Replace(why, "%", " kPa")
        ElseIf Outside(UCS97, 500, 1000, why, "UCS97") Then
            why = Replace(why, "%", " kPa")
        ElseIf PI > 6 Then
            why = "PI > 6%"
        Else
            C4 = True
            Exit Function
        End If
L0:
        Rsn += vbCrLf & "C4 failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function C4!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L0
        Resume
    End Function
    ''' <summary>
    ''' Returns the COLTO class and replaces Reason with the failure trail. It tries the base
    ''' classes G1-G3 from grading, coarse sand ratio and Atterberg limits, then G4 by crushed or
    ''' uncrushed grading, then G5, G6, and G7 to G9 from CBR, swell and grading modulus. No match
    ''' gives "--".
    ''' </summary>
    Public Function COLTO(ByRef Reason As String, ByVal Pas63000 As Single, ByVal Pas53000 As Single, _
                        ByVal Pas37500 As Single, ByVal Pas26500 As Single, ByVal Pas19000 As Single, _
                        ByVal Pas13200 As Single, ByVal Pas04750 As Single, ByVal Pas02000 As Single, _
                        ByVal Pas00425 As Single, ByVal Pas00075 As Single, ByVal GM As Single, _
                        ByVal LL As Single, ByVal PI As Single, ByVal LS As Single, ByVal CBR98 As Single, _
                        ByVal CBR95 As Single, ByVal CBR93 As Single, ByVal Swell As Single, _
                        ByVal UCS100 As Single, ByVal UCS97 As Single) As String
        On Error GoTo L2
        Dim CSR As Integer
        Dim HasCBR As Boolean
        Dim CLS, test, tReason As String

        tReason = Reason
        ' Coarse sand ratio as an integer percentage: 2 mm at 40 and 0.425 mm at 22 give 100*18/40
        ' = 45. With 2 mm at zero the result has no finite value, the Integer assignment raises an
        ' error, and the function returns "Error".
        CSR = 100 * (Pas02000 - Pas00425) / Pas02000
        HasCBR = (UCS100 > 0 And UCS97 > 0)
        test = ""
        CLS = ""
        Dim CrushType As String = ""
        Dim Crit123_53, Crit123_37, Crit123_26, AttRes As Boolean
        Crit123_53 = False
        Crit123_37 = False
        Crit123_26 = False
        AttRes = False
        ' Samples described as calcrete are not classified.
        If InStr(tReason, "Calcrete", vbTextCompare) Then
            CLS = "Calcrete"
            test = vbLf & "We don't classify Calcrete"
        Else
            ' All three grading envelopes are evaluated up front, so every failing envelope adds
            ' its line to the trail, and the results are reused for G1 to G4.
            Crit123_53 = Grading53(test, Pas53000, Pas37500, Pas19000, Pas04750, _
                                    Pas02000, Pas00425, Pas00075)
            Crit123_37 = Grading37(test, Pas37500, Pas26500, Pas19000, Pas13200, _
                                    Pas04750, Pas02000, Pas00425, Pas00075)
            Crit123_26 = Grading26(test, Pas26500, Pas19000, Pas13200, Pas04750, _
                                    Pas02000, Pas00425, Pas00075)
            ' AttRes holds the G2-G4 limits (LL 25, PI 6, LS 3); G1 is checked against the tighter
            ' 25/5/2. A coarse sand ratio outside 35 to 50 rules out G1 to G3 but still lets G4
            ' and lower be tried.
            AttRes = AttLims(test, "G2/G3/G4", LL, PI, LS, 25, 6, 3)
            'checking the base classes G1, G2, G3
            If Outside(CSR, 35, 50, why, "Coarse Sand Ratio") Then
                test += vbCrLf & "G1-G3 failed on " & why
            ElseIf Crit123_37 And AttLims(test, "G1", LL, PI, LS, 25, 5, 2) Then
                ' The first matching base class wins: G1, then the 37.5 mm G2/G3, then the 26.5 mm
                ' G3.
                CLS = "G1"
            ElseIf Crit123_37 And AttRes Then
                ' Both classes stay in the text; unlike TRH14, no choice is asked for here.
                CLS = "G2 / G3(37.5)"
            ElseIf Crit123_26 And AttRes Then
                CLS = "G3(26.5)"
            ElseIf CBR98 < 1 Then 'classes that need CBRs
                ' A CBR98 below 1 means the CBR-based classes cannot be judged, so classification
                ' stops with "No CBR".
                CLS = "No CBR"
                test += vbCrLf & "No CBR"
            End If
        End If
        ' Any class found above skips the CBR-based checks.
        If CLS > "" Then GoTo L1
        ' "Uncrushed" also contains "crush", so the uncrushed checks must come after this one to
        ' override it. "Uncrushed gravel" ends as Uncrushed.
        If InStr(tReason, "Crush", vbTextCompare) Then CrushType = "Crushed"
        If InStr(tReason, "Uncrush", vbTextCompare) Then CrushType = "Uncrushed"
        If InStr(tReason, "Un-crush", vbTextCompare) Then CrushType = "Uncrushed"
        ' Without crush wording in the description the user is asked; the default button is No,
        ' meaning uncrushed.
        If CrushType = "" Then
            Dim STG As String
            Msg = "Is this a Crushed sample?"
            Msg += vbLf & "No = Uncrushed"
            Msg += vbLf & ""
            Msg += vbLf & "(Tip: Avoid this question by including the letters ""Crush"" or ""Uncrush"""
            Msg += vbLf & "in the Description column for the Sample in the Sample Register)"
            STG = "For COLTO G4/G7: Is " & Me.txtSampleIX.Text & " a Crushed Sample?"
            If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, STG) Then
                CrushType = "Crushed"
            Else
                CrushType = "Uncrushed"
            End If
        End If
        ' G4 needs CBR98 of at least 80 and swell of at most 0.2. Crushed material then uses the
        ' 26.5 mm or 37.5 mm grading, and uncrushed material the 53 mm grading.
        If CBR98 < 80 Then
            test += vbCrLf & "G4 failed on CBR98=" & CBR98 & " < 80"
        ElseIf Swell > 0.2 Then
            test += vbCrLf & "G4 failed on Swell=" & Math.Round(Swell, 2) & "% > 0.2%"
        Else
            If CrushType = "Crushed" Then
                If Crit123_26 And AttRes Then
                    CLS = "G4 (26.5)"
                ElseIf Crit123_37 And AttRes Then
                    CLS = "G4 (37.5)"
                End If
            Else
                ' Uncrushed G4 needs the 53 mm grading and the G2-G4 Atterberg limits.
                If Crit123_53 And AttRes Then CLS = "G4 (53)"
            End If
        End If
        ' A G4 result ends the checks here.
        If CLS > "" Then GoTo L1
        ' ColtoG5 and ColtoG6 set CLS through their ByRef argument when they pass, so the empty
        ' bodies just stop the chain.
        If ColtoG5(test, CLS, CrushType, Pas63000, Pas53000, Pas02000, GM, LL, PI, LS, CBR95, Swell) Then
        ElseIf ColtoG6(test, CLS, CrushType, Pas63000, GM, PI, LS, CBR95, Swell) Then
        Else
            ' G7 to G9 need a grading modulus from 0.75 to 2.7 and the same PI rule as TRH14. The
            ' first failure is recorded, and the CBR checks are then skipped.
            If GM > 2.7 Then
                test += vbCrLf & "G7-9 failed on Grading Modulus=" & GM & "% > 2.7%"
            ElseIf GM < 0.75 Then
                test += vbCrLf & "G7-9 failed on Grading Modulus=" & GM & "% < 0.75%"
            ElseIf PI > 12 And PI > 3 * GM + 10 Then
                test += vbCrLf & "G7-9 failed on (PI>12 And PI>3*GM+10)"
            ElseIf ColtoG7(test, CLS, CrushType, CBR93, Swell) Then
            ElseIf Swell > 1.5 Then
                test += vbCrLf & "G8-9 failed on Swell=" & Math.Round(Swell, 2) & "% > 1.5%"
            ElseIf CBR93 >= 10 Then
                ' The hash mark shows the COLTO note label.
                CLS = "G8 #"
            Else
                test += vbCrLf & "G8 failed on CBR93=" & CBR93 & "% < 10%"
                ' CBR93 from 7 up to under 10 gives G9; below 7 no class is set.
                If CBR93 >= 7 Then
                    CLS = "G9 #"
                Else
                    test += vbCrLf & "G9 failed on CBR93=" & CBR93 & "% < 7%"
                End If
            End If
        End If
L1:
        ' An empty class is shown as "--".
        If CLS = "" Then CLS = "--"
        Reason = test
        COLTO = CLS
        Exit Function
L2:
        test = ErrorToString()
        MsgBox(test, MsgBoxStyle.Information, "Error in Function COLTO!")
        CLS = "Error"
        Resume L1
        Resume
    End Function

    ''' <summary>
    ''' True when LL, PI and LS are all within the given limits. Otherwise it appends "&lt;Gr&gt;
    ''' Atterberg Limits failed on ..." for the first limit exceeded and returns False.
    ''' </summary>
    Private Function AttLims(ByRef Rsn As String, ByVal Gr As String, ByVal LL As Single, _
        ByVal PI As Single, ByVal LS As Single, ByVal LL1 As Integer, ByVal PI1 As Integer, _
        ByVal LS1 As Integer) As Boolean
        ' Limits are inclusive: LL 25 against a limit of 25 passes.
        If LL > LL1 Then
            why = "LL=" & LL & " > " & LL1
        ElseIf PI > PI1 Then
            why = "PI=" & PI & " > " & PI1
        ElseIf LS > LS1 Then
            why = "LS=" & LS & " > " & LS1
        Else
            AttLims = True
            Exit Function
        End If
L0:
        Rsn += vbCrLf & Gr & " Atterberg Limits failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function AttLims!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L0
    End Function

    ''' <summary>
    ''' COLTO 26.5 mm grading envelope; it appends the first sieve outside the envelope to the trail
    ''' and returns False, or returns True.
    ''' </summary>
    Private Function Grading26(ByRef Rsn As String, ByVal Pas26500 As Single, ByVal Pas19000 As Single, _
        ByVal Pas13200 As Single, ByVal Pas04750 As Single, ByVal Pas02000 As Single, _
        ByVal Pas00425 As Single, ByVal Pas00075 As Single) As Boolean
        ' 26.5 mm must pass 100 percent exactly; the other sieves have inclusive bands.
        If Outside(Pas26500, 100, 100, why, "26.5 mm sieve") Then
        ElseIf Outside(Pas19000, 85, 95, why, "19 mm sieve") Then
        ElseIf Outside(Pas13200, 71, 84, why, "13.2 mm sieve") Then
        ElseIf Outside(Pas04750, 42, 60, why, "4.75 mm sieve") Then
        ElseIf Outside(Pas02000, 27, 45, why, "2 mm sieve") Then
        ElseIf Outside(Pas00425, 13, 27, why, "0.425 mm sieve") Then
        ElseIf Outside(Pas00075, 5, 12, why, "0.075 mm sieve") Then
        Else
            Grading26 = True
            Exit Function
        End If
L1:
        Rsn += vbCrLf & "26.5mm Grading (G3; G4 Crushed) failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function Grading26!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L1
        Resume
    End Function

    ''' <summary>
    ''' COLTO 37.5 mm grading envelope, used for G1 to G3 and crushed G4.
    ''' </summary>
    Private Function Grading37(ByRef Rsn As String, ByVal Pas37500 As Single, ByVal Pas26500 As Single, _
        ByVal Pas19000 As Single, ByVal Pas13200 As Single, ByVal Pas04750 As Single, _
        ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single) As Boolean
        ' The bands match the TRH14 37.5 mm envelope.
        If Outside(Pas37500, 100, 100, why, "37.5 mm sieve") Then
        ElseIf Outside(Pas26500, 84, 94, why, "26.5 mm sieve") Then
        ElseIf Outside(Pas19000, 71, 84, why, "19 mm sieve") Then
        ElseIf Outside(Pas13200, 59, 75, why, "13.2 mm sieve") Then
        ElseIf Outside(Pas04750, 36, 53, why, "4.75 mm sieve") Then
        ElseIf Outside(Pas02000, 23, 40, why, "2 mm sieve") Then
        ElseIf Outside(Pas00425, 11, 24, why, "0.425 mm sieve") Then
        ElseIf Outside(Pas00075, 4, 12, why, "0.075 mm sieve") Then
        Else
            Grading37 = True
            Exit Function
        End If
L1:
        Rsn += vbCrLf & "37.5 mm Grading (G1-G3; G4 Crushed) failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function Grading37!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L1
        Resume
    End Function
    ''' <summary>
    ''' COLTO 53 mm grading envelope, used only for uncrushed G4.
    ''' </summary>
    Private Function Grading53(ByRef Rsn As String, ByVal Pas53000 As Single, ByVal Pas37500 As Single, _
        ByVal Pas19000 As Single, ByVal Pas04750 As Single, ByVal Pas02000 As Single, _
        ByVal Pas00425 As Single, ByVal Pas00075 As Single) As Boolean
        ' The bands match the TRH14 G4 grading.
        If Outside(Pas53000, 100, 100, why, "53 mm sieve") Then
        ElseIf Outside(Pas37500, 85, 100, why, "37.5 mm sieve") Then
        ElseIf Outside(Pas19000, 60, 90, why, "19 mm sieve") Then
        ElseIf Outside(Pas04750, 30, 65, why, "4.75 mm sieve") Then
        ElseIf Outside(Pas02000, 20, 50, why, "2 mm sieve") Then
        ElseIf Outside(Pas00425, 10, 30, why, "0.425 mm sieve") Then
        ElseIf Outside(Pas00075, 5, 15, why, "0.075 mm sieve") Then
        Else
            Grading53 = True
            Exit Function
        End If
L1:
        Rsn += vbCrLf & "53 mm Grading (G4 Uncrushed) failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function Grading53!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L1
        Resume
    End Function

    ''' <summary>
    ''' COLTO G5. The ByRef COLTO argument receives the class when every check passes; the result is
    ''' True only when it was set.
    ''' </summary>
    Private Function ColtoG5(ByRef Rsn As String, ByRef COLTO As String, ByVal Crush As String, _
        ByVal Pas63000 As Single, ByVal Pas53000 As Single, ByVal Pas02000 As Single, _
        ByVal GM As Single, ByVal LL As Single, ByVal PI As Single, ByVal LS As Single, _
        ByVal CBR95 As Single, ByVal Swell As Single) As Boolean
        ' A failure here has already been written to the trail by AttLims, so the function just
        ' returns False.
        If AttLims(Rsn, "G5", LL, PI, LS, 30, 10, 5) Then
        Else
            Exit Function
        End If
        ' Then CBR95 of at least 45, swell of at most 0.5, 2 mm passing from 20 to 70, and a
        ' grading modulus from 1.5 to 2.5.
        If CBR95 < 45 Then
            why = "CBR95=" & CBR95 & " < 45%"
        ElseIf Swell > 0.5 Then
            why = "Swell=" & Swell & " > 0.5%"
        ElseIf Outside(Pas02000, 20, 70, why, "2 mm sieve") Then
        ElseIf GM > 2.5 Then
            why = "Grading Modulus=" & GM & "% > 2.5%"
        ElseIf GM < 1.5 Then
            why = "Grading Modulus=" & GM & "% < 1.5%"
        Else
            ' Maximum size: crushed material needs 100 percent through 53 mm, and uncrushed
            ' through 63 mm. A failure here returns False without adding a reason line.
            If Crush = "Crushed" Then
                If Not Outside(Pas53000, 100, 100, why, "53 mm sieve") Then _
                        COLTO = "G5 (53)"
            Else
                If Not Outside(Pas63000, 100, 100, why, "63 mm sieve") Then _
                        COLTO = "G5 (63)"
            End If
            ' True only when a class was written into the ByRef argument.
            ColtoG5 = (COLTO > "")
            Exit Function
        End If
L1:
        Rsn += vbCrLf & "G5 failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G5!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L1
        Resume
    End Function
    ''' <summary>
    ''' COLTO G6: LS at most 5, the PI rule, CBR95 of at least 25, swell of at most 1, and a grading
    ''' modulus from 1.5 to 2.5.
    ''' </summary>
    Private Function ColtoG6(ByRef Rsn As String, ByRef COLTO As String, ByVal Crush As String, _
    ByVal Pas63000 As Single, ByVal GM As Single, ByVal PI As Single, ByVal LS As Single, _
    ByVal CBR95 As Single, ByVal Swell As Single) As Boolean
        ' The first failing condition is recorded in why and appended at L0.
        If LS > 5 Then
            why = "LS=" & LS & " > 5%"
        ElseIf PI > 12 And PI > 3 * GM + 10 Then
            why = "(PI>12 And PI>3*GM+10)"
        ElseIf CBR95 < 25 Then
            why = "CBR95=" & CBR95 & " < 25%"
        ElseIf Swell > 1 Then
            why = "Swell=" & Swell & " > 1%"
        ElseIf GM > 2.5 Then
            why = "Grading Modulus=" & GM & "% > 2.5%"
        ElseIf GM < 1.5 Then
            why = "Grading Modulus=" & GM & "% < 1.5%"
        Else
            ' Crushed material must pass 63 mm fully; otherwise False is returned without a reason
            ' line.
            If Crush = "Crushed" Then
                If Not Outside(Pas63000, 100, 100, why, "63 mm sieve") Then _
                        COLTO = "G6 (63)"
            Else
                ' Uncrushed material is accepted here with a hash-marked class.
                COLTO = "G6 (#)"
            End If
            ColtoG6 = (COLTO > "")
            Exit Function
        End If
L0:
        Rsn += vbCrLf & "G6 failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G6!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L0
        Resume
    End Function
    ''' <summary>
    ''' COLTO G7: CBR93 of at least 15 and swell of at most 1.5; the caller has already checked
    ''' grading modulus and PI.
    ''' </summary>
    Private Function ColtoG7(ByRef Rsn As String, ByRef COLTO As String, ByVal Crush As String, _
    ByVal CBR93 As Single, ByVal Swell As Single) As Boolean
        ' The first failing condition is recorded and appended at L0.
        If CBR93 < 15 Then
            why = "CBR93=" & CBR93 & " < 15%"
        ElseIf Swell > 1.5 Then
            why = "Swell=" & Swell & " > 1.5%"
        Else
            ' Crushed results carry a reminder about maximum size; uncrushed results get the hash
            ' mark.
            If Crush = "Crushed" Then
                COLTO = "G7 (Check Max = 75mm)"
            Else
                COLTO = "G7 (#)"
            End If
            ColtoG7 = True
            Exit Function
        End If
L0:
        Rsn += vbCrLf & "G7 failed on " & why
        Exit Function
L2:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G7!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume L0
        Resume
    End Function

    ''' <summary>
    ''' True when Siv lies outside the inclusive Lower-Upper range. WhyText receives a message such
    ''' as "26.5mm=80 &lt; 84%" on failure and is cleared on a pass. Callers pass the shared why
    ''' field, so its message holds only until the next call.
    ''' </summary>
    Private Function Outside(ByVal Siv As Single, ByVal Lower As Single, ByVal Upper As Single, _
                        ByRef WhyText As String, ByVal Siz As String) As Boolean
        ' Outside(88, 84, 94, ...) returns False and leaves WhyText empty.
        Outside = False
        ' Values equal to either bound are inside.
        If Siv < Lower Then
            Outside = True
            WhyText = Siz & "=" & Siv & " < " & Lower & "%"
        ElseIf Siv > Upper Then
            Outside = True
            WhyText = Siz & "=" & Siv & " > " & Upper & "%"
        Else
            Outside = False
            WhyText = ""
        End If
    End Function

    ''' <summary>
    ''' Saves the window position and state under this form's number whenever it loses focus.
    ''' </summary>
    Private Sub frmTestClassify_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles Me.Deactivate
        SaveWindowState(Me, "", myFormNo)
    End Sub

    ''' <summary>
    ''' Shows the full TRH14 reason from the last calculation.
    ''' </summary>
    Private Sub txtTRH14Why_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTRH14Why.DoubleClick
        ' After navigation the cache is empty, so the possibly truncated text box content is shown
        ' instead.
        If TRH14Reason = "" Then TRH14Reason = txtTRH14Why.Text
        MsgBox(TRH14Reason, MsgBoxStyle.Information, "Reason for TRH14 Classification")
    End Sub

    ''' <summary>
    ''' Same as the TRH14 view, for the COLTO reason.
    ''' </summary>
    Private Sub txtCOLTOWhy_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCOLTOWhy.DoubleClick
        If COLTOReason = "" Then COLTOReason = txtCOLTOWhy.Text
        MsgBox(COLTOReason, MsgBoxStyle.Information, "Reason for COLTO Classification")
    End Sub

    ''' <summary>
    ''' Keeps the caption in step with the sample key, using the same format as the Activated
    ''' handler.
    ''' </summary>
    Private Sub txtSampleIX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        Me.Text = Parse(Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub

    ''' <summary>
    ''' Reloads Classifications from the database, filtered by the global gWhere clause when one is
    ''' set.
    ''' </summary>
    Public Sub LoadData()
        On Error GoTo L1
        Msg = "Please copy (use Ctrl+Insert) and forward this error message along with the Log file to the developers at support@devteam.example"
        ' fLoading covers the fill, so the binding changes it causes are ignored.
        fLoading = True
        SQL = "SELECT * FROM Classifications"
        ' gWhere is appended as raw SQL, so it must already be a valid condition.
        If gWhere > "" Then
            SQL += " WHERE " & gWhere
        End If
        Dim da As New OleDbDataAdapter(SQL, ConStr)
        ' The table is cleared first, so the fill replaces the rows rather than merging with any
        ' pending new row.
        Me.LabbieDataSet2.Classifications.Clear()
        da.Fill(Me.LabbieDataSet2.Classifications)
        da = Nothing
        fLoading = False
L0:
        Exit Sub
L1:
        ' On failure, the data set's row errors are gathered by GetDataSetErrors before the
        ' message is shown.
        ErrMsg = ErrorToString() & vb.vbLf & ErrMsg
        GetDataSetErrors(Me.LabbieDataSet2)
        MsgBox(ErrMsg & vbLf & vbLf & "Error caused by data corruption. " & Msg, _
                                MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Me.Name)
        Resume L0
        Resume
    End Sub
End Class
