' Classifies one soil or aggregate sample when the Calc button is clicked. It reads the sample's
' sieve, mechanical, Atterberg, UCS and CBR results from the database by SampleIX and writes
' AASHTO, Unified, TRH14 and COLTO results, with their reasons and footnotes, into the form.
' Values move through local variables into helper routines, and the TRH14 and COLTO outcomes build
' up in the shared TRH14Reason and COLTOReason strings before being trimmed into the "why" boxes.
' The steps must run in this order: sieve data before mechanical data, limits before the
' negative-value check, grading arrays before the D60/D30/D10 lookups, and classifications before
' the footnotes that scan the displayed text. Option Compare Text makes the `=` comparisons and
' Select Case labels on strings case-insensitive.
Option Compare Text
Imports ADODB
Partial Public Class frmTestClassify3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole classification in one pass. Early data problems jump to exitpoint, which
    ''' clears ErrMsg and restores the cursor. The later validation failures leave through Exit Sub
    ''' instead and skip that cleanup.
    ''' </summary>
    Private Sub cmdCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalc.Click
        ' UCS values stay at the -1 sentinel when the UCS table has no row for the sample, so the
        ' later `<= 0` tests read them as missing.
        Dim UCS97 As Single
        Dim UCS100 As Single
        Dim CBR90 As Single
        Dim CBR93 As Single
        Dim CBR95 As Single
        Dim CBR98 As Single
        Dim Swell As Single
        Dim pH As Single
        Dim Pass7475 As Single
        Dim Pass63 As Single
        Dim Pass53 As Single
        Dim Pass37 As Single
        Dim Pass26 As Single
        Dim Pass19 As Single
        Dim Pass13 As Single
        Dim Pass4 As Single
        Dim Pass2 As Single
        Dim Pass425 As Single
        Dim GM As Single
        Dim AtterbergType As String = ""
        Dim LL As Single
        Dim LL1pt As Single
        Dim PI As Single
        Dim LS As Single
        Dim SampleDescription As String
        ' The `!` type character declares FACT, FACTWet and AggImpactValue as Single, the same as
        ' the other numeric inputs.
        Dim FACT!
        Dim FACTWet!
        Dim AggImpactValue! '   ACV
        Dim PassingAfterDMT As Single
        Dim Flakiness As Single
        Dim DurabilityMillTest As Single
        Dim Material As String
        Dim GType As Integer
        Dim RockTypeIndex As Integer
        Dim RockGroupIndex As Integer
        Dim ReqTRH14 As String   '   Requested TRH14 class
        Dim ReqColto As String   '   Requested COLTO class
        ' CSR is an Integer, so the Single percentage computed for it is rounded when it is
        ' assigned.
        Dim CSR As Integer
        Dim TRH14Classification As String    '   Classification result
        Dim COLTOClassification As String = ""    '   Classification result
        Dim COLTOAddendum As String
        ' True when the sample's LabSite value is above zero. The COLTO section treats such a
        ' sample as stabilised.
        Dim Saveit As Boolean
        Dim AttLimits As String
        Dim Addendum As String
        ' GrainSize and PercentFiner are parallel arrays: element i of each describes the same
        ' grading point. Slots 0 to 20 come from the sieve data, and any hydrometer points are
        ' appended from slot 11 onward.
        Dim GrainSize() As Single
        Dim PercentFiner() As Single
        Dim D60 As Single
        Dim D30 As Single
        Dim D10 As Single
        Dim iValue As Integer
        Dim SafeIX As String

        ' Turn on error trap
        On Error GoTo cmdCalc_Click_Error

        ' Shows the wait cursor while the queries and dialogs run; exitpoint puts the default
        ' cursor back.
        Cursor.Current = Cursors.WaitCursor
        ' The error handler appends ErrMsg to the error text, so this labels any failure as
        ' occurring during classification.
        ErrMsg = "Classification"
        ' Doubles each apostrophe so the sample index can sit inside the single-quoted SQL
        ' literals used in every query below; for example A'1 becomes A''1.
        SafeIX = Replace(txtSampleIX.Text, "'", "''")

        ' Get Sample Description from Samples table
        SQL = "SELECT Description FROM Samples WHERE SampleIX='" & SafeIX & "'"
        ' The description is searched later for "Peat" (Unified) and "Calcrete" (which stops TRH14
        ' and COLTO), and it also seeds both reason strings.
        SampleDescription = LookupString(SQL)

        ' ----- Get missing Sieve values, if any ---------------------------
        SQL = "SELECT  Pass63000, Pass53000, Pass37500, Pass26500, Pass19000, "
        SQL = SQL & " Pass13200, Pass04750, Pass02000, Pass00425 FROM Sieve"
        SQL = SQL & " WHERE SampleIX='" & SafeIX & "'"
        ' LookupValues fills the listed variables in the same order as the selected columns. A
        ' False result is handled as "no sieve analysis" and ends the classification.
        If LookupValues(SQL, Pass63, Pass53, Pass37, Pass26, Pass19, _
                        Pass13, Pass4, Pass2, Pass425) Then
            ' Forces percent passing to be non-decreasing with sieve size. It works from fine to
            ' coarse, so a raised value carries upward; for example Pass2=40, Pass4=35 and
            ' Pass13=30 become Pass4=40 and Pass13=40.
            If Pass4 < Pass2 Then Pass4 = Pass2
            If Pass13 < Pass4 Then Pass13 = Pass4
            If Pass19 < Pass13 Then Pass19 = Pass13
            If Pass26 < Pass19 Then Pass26 = Pass19
            If Pass37 < Pass26 Then Pass37 = Pass26
            If Pass53 < Pass37 Then Pass53 = Pass37
            If Pass63 < Pass53 Then Pass63 = Pass53
            Msg = ""
            ' After the adjustment above, Pass63 is the largest value in the grading, so a value
            ' below 1 means the whole grading is empty and the run is aborted.
            If Pass63 < 1 Then Msg = vbLf & _
                                     "Check: 63 mm sieve (" & Pass63 & ") should be in range 1-100" & vbLf
            If Msg > "" Then
                Msg = Msg & "Calculations Aborted!"
                MsgBox(Msg, MsgBoxStyle.Critical, "Critical Sieve Analysis Data Missing or wrong!")
                GoTo exitpoint
            End If
            GM = Math.Round(GM, 2)
        Else
            Msg = "Please complete the Sieve Analysis on" & _
                  " SampleIX='" & txtSampleIX.Text & "'."
            Msg = Msg & vbLf & "before proceeding."
            MsgBox(Msg, MsgBoxStyle.OkOnly, "No Sieve Analysis!")
            GoTo exitpoint
        End If

        ' Get Grading values from Mech
        SQL = "SELECT Pass00075, GM FROM Mech WHERE SampleIX='" & SafeIX & "'"
        ' The Mech table supplies the 75 micron percent passing and the grading modulus. A missing
        ' row or a percentage over 100 stops the run.
        If LookupValues(SQL, Pass7475, GM) Then
            If Pass7475 > 100 Then
                Msg = "Check: 75 micron sieve (No. 200) (" & Pass7475 & ") should be in range 1-100"
                Msg = Msg & "Calculations Aborted!"
                MsgBox(Msg, MsgBoxStyle.Critical, "Critical Mechanical Analysis Data Missing or wrong!")
                GoTo exitpoint
            End If
            ' Rounds the grading modulus to two decimals, for example 2.347 becomes 2.35.
            GM = Math.Round(GM, 2)
        Else
            Msg = "Mechanical Analysis has not been entered for" & _
                  " SampleIX='" & txtSampleIX.Text & "'."
            Msg = Msg & vbLf & "Analysis cannot proceed."
            MsgBox(Msg, MsgBoxStyle.OkOnly, "No Mechanical Analysis!")
            GoTo exitpoint
        End If

        SQL = "SELECT LL, LL1pt, PI, LS FROM Atterberg"
        SQL = SQL & " WHERE SampleIX='" & SafeIX & "'"
        ' Atterberg limits are optional. A missing row lets the user continue as non-plastic with
        ' zero limits, or stop.
        If LookupValues(SQL, LL, LL1pt, PI, LS) Then
            ' A zero LL falls back to the one-point LL when one exists; for example LL=0 and
            ' LL1pt=32 gives LL=32.
            If LL = 0 And LL1pt > 0 Then LL = LL1pt
            AtterbergType = LookupString(SQL)
        Else
            Msg = "Atterberg Limits have not been entered for" & _
                  " SampleIX='" & txtSampleIX.Text & "'."
            Msg = Msg & vbLf & "Do you want to use zero Linear Shrinkage, and"
            Msg = Msg & vbLf & "'NP' (Not Plastic) for Liquid Limit and Plasticity Index?"
            ' Yes sets AtterbergType to "NP" and zeroes LL, PI and LS. No ends the run with
            ' nothing classified.
            If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Set Atterberg Limits = NP?") Then
                AtterbergType = "NP"
                LL = 0
                PI = 0
                LS = 0
            Else
                GoTo exitpoint
            End If
        End If

        ' A negative limit is taken to mean the limit is unavailable. All four result boxes show
        ' "No PI/LL/LS" and nothing is classified.
        If LL < 0 Or PI < 0 Or LS < 0 Then
            txtAASHTO.Text = "No PI/LL/LS"
            txtUnified.Text = "No PI/LL/LS"
            txtTRH14.Text = "No PI/LL/LS"
            txtCOLTO.Text = "No PI/LL/LS"
            GoTo exitpoint
        End If

        ' Get Strength from UCS
        SQL = "SELECT UCS100, UCS97 FROM UCS"
        SQL = SQL & " WHERE SampleIX='" & SafeIX & "'"
        ' The Then branch is empty on purpose: the values come from the row when it is found, and
        ' the Else branch sets the -1 sentinels when it is not.
        If LookupValues(SQL, UCS100, UCS97) Then
        Else
            UCS100 = -1
            UCS97 = -1
        End If

        ' Get Strength from CBR
        SQL = "SELECT CBR90, CBR93, CBR95, CBR98, Swell, pH FROM CBR"
        SQL = SQL & " WHERE SampleIX='" & SafeIX & "'"
        ' The return value is not checked. Any CBR value or pH that ends up 0 is treated as
        ' missing by the later tests.
        LookupValues(SQL, CBR90, CBR93, CBR95, CBR98, Swell, _
                     pH)
        If pH = 0 Then
            Msg = "No pH value has been stored" & _
                  " for SampleIX'" & txtSampleIX.Text & "'. Please enter a value."
            ' Val returns 0 for blank, cancelled or non-numeric input, so pH can stay 0. It then
            ' passes the later `pH < 6` test.
            pH = Val(InputBox(Msg, "Enter pH Value Missing from CBR:"))
        End If

        Msg = ""
        ' Each missing sieve is added as a line starting "and ". Mid(Msg, 5) skips the leading
        ' line feed and "and", so a zero Pass425 alone produces "% Passing is zero for 0.425 mm
        ' sieve."
        If Pass2 = 0 Then Msg = Msg & vbLf & "and 2 mm"
        If Pass425 = 0 Then Msg = Msg & vbLf & "and 0.425 mm"
        If Pass7475 = 0 Then Msg = Msg & vbLf & "and 75 micron"
        If Msg = "" Then
            ' AASHTO runs only when the 2 mm, 0.425 mm and 75 micron values are all nonzero;
            ' otherwise the box shows "No Sieve".
            Addendum = AASHTO(Pass2, Pass425, Pass7475, LL, PI)
        Else
            Msg = "Unable to Calculate AASHTO Classification & Group Index!" & vbLf & _
                  "% Passing is zero for" & _
                   Mid(Msg, 5) & " sieve."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Critical Grading Analysis Data Missing")
            Addendum = "No Sieve"
        End If
        txtAASHTO.Text = Addendum

        ' ----- Find 10%, 30% and 60% Grain Sizes for Unified ---------------
        iValue = 10
        ' ReDim creates 21 elements in each array (indexes 0 to 20), which LoadArray fills from
        ' the sieve percentages.
        ReDim GrainSize(20)
        ReDim PercentFiner(20)
        LoadArray(GrainSize, PercentFiner, Pass63, Pass53, Pass37, Pass26, Pass19, Pass13, _
                    Pass4, Pass2, Pass425, Pass7475)

        ' Check if Hydrometer analysis required
        If PercentFiner(iValue) > 10 Then
            ' Get hydrometer data
            SQL = "SELECT Diamm, PercFiner FROM HydroTimes WHERE SampleIX='"
            ' Rows are ordered largest diameter first, so the appended hydrometer points continue
            ' the sequence of decreasing grain size after the sieve points.
            SQL = SQL & SafeIX & "' ORDER BY Diamm DESC"
            Dim rs As New Recordset
            rs.Open(SQL, Ad)
            Do While Not rs.EOF
                ' These are reset on every pass because a variable declared inside a loop keeps
                ' its value between iterations. Without the reset, a failed read would reuse the
                ' previous row's numbers.
                Dim D75sum As Single
                Dim P75sum As Single
                D75sum = 0
                P75sum = 0
                ' Resume Next lets a Null or unreadable field leave the value at 0. A zero
                ' diameter then fails the `D75sum > 0` test and the row is skipped. The normal
                ' handler is restored straight afterwards.
                On Error Resume Next
                D75sum = rs.Fields(0).Value
                P75sum = rs.Fields(1).Value
                On Error GoTo cmdCalc_Click_Error
                If D75sum > 0 Then
                    iValue = iValue + 1
                    ' Each valid hydrometer row grows both arrays by one, so iValue ends as the
                    ' index of the finest point available.
                    ReDim Preserve GrainSize(iValue)
                    ReDim Preserve PercentFiner(iValue)
                    GrainSize(iValue) = D75sum
                    PercentFiner(iValue) = P75sum
                End If
                rs.MoveNext()
            Loop
            rs.Close()
            rs = Nothing
            ' iValue still at 10 means no hydrometer points were added. The ElseIf case means even
            ' the finest hydrometer point is above 10%. Both only warn that D10 will be
            ' extrapolated; processing continues.
            If iValue = 10 Then
                Msg = "Warning: % Passing for 75 micron (No. 200) sieve is " & _
                      PercentFiner(iValue) & "% (>10%), and no Hydrometer Analysis."
                Msg = Msg & vbLf & "Grain size for 10% passing will be extrapolated from 425 and 75 micron."
                MsgBox(Msg, MsgBoxStyle.Information, "Extrapolating Grain Size: Unified may be inaccurate.")
            ElseIf PercentFiner(iValue) > 10 Then
                Msg = "Warning: % Finer for smallest Hydrometer Analysis size (" & _
                       GrainSize(iValue) & " mm) is " & PercentFiner(iValue) & "% (>10%)."
                Msg = Msg & vbLf & "Grain size for 10% passing will be extrapolated from "
                Msg = Msg & GrainSize(iValue - 1) & " mm and " & GrainSize(iValue) & " mm."
                MsgBox(Msg, MsgBoxStyle.Information, "Extrapolating Grain Size: Unified may be inaccurate.")
            End If
        End If


        ' Each grain size is read from points 0 to iValue of the grading. D60, D30 and D10 are
        ' then passed to Unified.
        D60 = GetGrainSiz(60, iValue, GrainSize, PercentFiner)
        D30 = GetGrainSiz(30, iValue, GrainSize, PercentFiner)
        D10 = GetGrainSiz(10, iValue, GrainSize, PercentFiner)

        GType = 0
        ' InStr returns the match position and a nonzero position counts as True, so any
        ' description containing "peat" in any case sets GType to 1.
        If InStr(SampleDescription, "Peat", CompareMethod.Text) Then
            GType = 1
        End If

        Addendum = Unified(PI, LL, Pass4, Pass7475, D10, D30, D60, GType)
        txtUnified.Text = Addendum
        ' TRH14Reason starts with a line break before the description. The two characters are
        ' removed again before display.
        TRH14Reason = vbCrLf & SampleDescription
        AttLimits = ""
        COLTOAddendum = ""
        Material = ""
        Addendum = ""
        COLTOReason = SampleDescription

        ' Val gives 0 for blank or non-numeric entries, so unfilled rock property boxes reach the
        ' COLTO checks as 0.
        FACT = Val(txtFACT.Text)
        FACTWet = Val(txtFACTWet.Text)
        PassingAfterDMT = Val(txtPerPassAfterDMT.Text)
        Flakiness = Val(txtFlakiness.Text)
        ' The ACV entry is converted from a percentage to a fraction, for example 25 becomes 0.25.
        AggImpactValue = Val(txtACV.Text) / 100
        DurabilityMillTest = Val(txtDurabalityMill.Text)

        ' SelectedIndex is -1 when nothing is chosen in the combo box.
        RockTypeIndex = cboRockType.SelectedIndex
        RockGroupIndex = cboRockGroup.SelectedIndex

        ReqTRH14 = cboReqTRH14.Text
        ReqColto = cboReqColto.Text

        ' Check if Pass02000 percent passing is valid.
        If Pass2 > 0 Then
            ' The share of the 2 mm fraction that is coarser than 0.425 mm, as a percentage. For
            ' example, Pass2=50 and Pass425=20 gives 100*30/50 = 60. The guard avoids dividing by
            ' zero.
            CSR = 100 * (Pass2 - Pass425) / Pass2
        Else
            Msg = "SampleIX: " & txtSampleIX.Text & " has no Pass02000 value. The Sieve Analysis is incomplete and cannot complete Classification"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "% Passing 2mm Sieve missing from Sieve Analysis. Cannot Complete Classification!")
            Exit Sub
        End If

        ' Turn OFF this COLTO stuff if 'Any' selected
        If ReqColto = "Any" Then ReqColto = "" : cboReqColto.Text = ""
        If ReqTRH14 = "Any" Then ReqTRH14 = "" : cboReqTRH14.Text = ""


        ' For rock group index 7, when the description does not already mention Calcrete, the user
        ' is asked. Yes rewrites the local description so the next test stops classification.
        If RockGroupIndex = 7 Then

            If InStr(SampleDescription, "Calcrete", CompareMethod.Text) = 0 Then
                Msg = "Is this Calcrete (can't be handled at present)?"
                Msg = Msg & vbLf & "No = Ferricrete or Silicrete"
                Hed = "Pedogenic material: Calcrete, or Ferricrete/Silicrete?"
                ' DefaultButton2 makes No (ferricrete or silicrete) the default answer.
                If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Hed) Then
                    SampleDescription = "Calcrete"
                End If
            End If
        End If
        ' Calcrete stops both TRH14 and COLTO here. The AASHTO and Unified results already shown
        ' stay on the form.
        If InStr(SampleDescription, "Calcrete", CompareMethod.Text) Then
            ' Really cannot handle at the moment.
            TRH14Reason = "We don't classify Calcrete"
            COLTOReason = "We don't classify Calcrete"
            txtTRH14Why.Text = TRH14Reason
            txtCOLTOWhy.Text = COLTOReason
            txtTRH14.Text = "Calcrete"
            txtCOLTO.Text = "Calcrete"
            Exit Sub
        End If
        '          [rammer roller roller *]
        '               60   30    10 D50  1/2  D Swell
        '     N,G,C     63   37.5  19 D10                        CSR  ACV S60  W60 DMT
        '     T  xR xD xR xR xD xR xD xR xD xD xD xD xD xD         xD   xD xD     xd
        ' Get TRH14 classification
        If ReqTRH14 = "" Then
            ' With no TRH14 class requested, ChkTRH14 chooses the class from the full set of
            ' grading, limit, CBR and UCS values, and its result is shown directly.
            TRH14Classification = ChkTRH14(TRH14Reason, Pass63, Pass53, _
                                           Pass37, Pass26, Pass19, Pass13, Pass4, Pass2, Pass425, _
                                           Pass7475, GM, LL, PI, LS, CBR98, CBR95, CBR93, CBR90, _
                                           Swell, UCS100, UCS97)
        ElseIf ReqTRH14.Contains("C") AndAlso (UCS100 <= 0 Or UCS97 <= 0) Then
            Msg = "SampleIX: " & txtSampleIX.Text & " has no UCS values. You cannot complete a TRH14 C-Classification without UCS values."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No UCS values. Cannot Complete TRH14 C-Class!")
        ElseIf ReqTRH14.Contains("G") AndAlso (CBR98 <= 0 Or CBR93 <= 0 Or CBR90 <= 0) Then
            Msg = "SampleIX: " & txtSampleIX.Text & " has no CBR values. You cannot complete a TRH14 G-Classification on a Sample without CBR values."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No CBR values. Cannot Complete TRH14 G-Class!")
        Else
            TRH14Classification = ""
            ' Select Case on strings follows Option Compare Text, so the labels match the combo
            ' text regardless of case.
            Select Case ReqTRH14
                Case "None" : TRH14Classification = ""
                Case "G1 (37.5)", "G2 (37.5)", "G3 (37.5)"
                    If G123_37(TRH14Reason, Pass37, Pass26, Pass19, _
                           Pass13, Pass4, Pass2, Pass425, Pass7475, LL, PI, LS, _
                           CBR98, Swell, ReqTRH14) Then
                        TRH14Classification = "(37.5)"
                        ' When the grading passes, the result from GetFACTFlake becomes the reason
                        ' shown for the requested class.
                        TRH14Reason = GetFACTFlake(TRH14Classification, PI, LS, ReqTRH14)
                    Else
                        TRH14Classification = "FAIL"
                    End If

                Case "G1 (26.5)", "G2 (26.5)", "G3 (26.5)"
                    If G123_26(TRH14Reason, Pass37, Pass26, Pass19, _
                           Pass13, Pass4, Pass2, Pass425, Pass7475, LL, PI, LS, _
                           CBR98, Swell, ReqTRH14) Then
                        TRH14Classification = "(26.5)"
                        TRH14Reason = GetFACTFlake(TRH14Classification, PI, LS, ReqTRH14)
                    Else
                        TRH14Classification = "FAIL"
                    End If

                Case "G4"
                    ' Crushed rock
                    If G4(TRH14Reason, Pass53, Pass37, Pass26, Pass19, _
                          Pass13, Pass4, Pass2, Pass425, Pass7475, LL, _
                          PI, LS, CBR98, Swell) Then
                        ' The trailing asterisk on "G4 *" triggers the "Subject to further
                        ' testing" footnote added at the end.
                        TRH14Classification = "G4 *"
                    Else
                        TRH14Classification = "FAIL"
                    End If

                Case "G5"
                    ' Uncrushed Rock
                    If G5(TRH14Reason, Pass63, LL, PI, LS, CBR95, Swell) Then
                        TRH14Classification = "G5"
                    Else
                        TRH14Classification = "FAIL"
                    End If

                Case "G6"
                    ' Uncrushed Rock
                    If G6(TRH14Reason, Pass63, PI, CBR93, Swell, GM) Then
                        TRH14Classification = "G6"
                    Else
                        TRH14Classification = "FAIL"
                    End If

                Case "G7"
                    ' Uncrushed Rock
                    If G7(TRH14Reason, PI, CBR93, Swell, GM) Then
                        TRH14Classification = "G7"
                    Else
                        TRH14Classification = "FAIL"
                    End If

                Case "G8", "G9", "G10"
                    ' Calcrete, Ferricrete, Silicrete
                    If Swell <= 1.5 Then
                        Select Case ReqTRH14
                            Case "G8"
                                If (CBR90 >= 10) And (CBR93 >= 10) Then
                                    TRH14Classification = "G8"
                                    TRH14Reason = TRH14Reason & vbCrLf & TRH14Classification & _
                                                  " matched CBR90 And CBR93 >= 10 And TRH14 wanted <= G8"
                                Else
                                    TRH14Classification = "FAIL"
                                    TRH14Reason = TRH14Reason & vbCrLf & ReqTRH14 & _
                                                  " failed on CBR90 AND CBR93 >= 10"
                                End If
                            Case "G9"
                                If (CBR90 >= 7) And (CBR93 >= 7) Then
                                    TRH14Classification = "G9"
                                    TRH14Reason = TRH14Reason & vbCrLf & TRH14Classification & _
                                                  " matched CBR90 And CBR9 >= 7 And TRH14 wanted <= G9"
                                Else
                                    TRH14Classification = "FAIL"
                                    TRH14Reason = TRH14Reason & vbCrLf & ReqTRH14 & _
                                                  " failed on CBR90 AND CBR93 >=7"
                                End If
                            Case "G10"
                                If (CBR90 >= 3) And (CBR93 >= 3) Then
                                    TRH14Classification = "G10"
                                    TRH14Reason = TRH14Reason & vbCrLf & TRH14Classification & _
                                                  " matched CBR90 And CBR93 >=3 And TRH14 wanted <=10 "
                                Else
                                    TRH14Classification = "FAIL"
                                    TRH14Reason = TRH14Reason & vbCrLf & ReqTRH14 & _
                                                  "  failed on CBR90 AND CBR93 >= 3"
                                End If
                        End Select
                    Else
                        TRH14Classification = "FAIL"
                        TRH14Reason = TRH14Reason & vbCrLf & ReqTRH14 & _
                                      " failed on Swell=" & Math.Round(Swell, 1) & " <= 1.5"
                    End If

                Case "C1 (26.5)", "C2 (26.5)"
                    If C12_26(TRH14Reason, Pass37, Pass26, Pass19, _
                           Pass13, Pass4, Pass2, Pass425, Pass7475, UCS100, _
                           UCS97, ReqTRH14) Then
                        ' On success, TRH14Reason holds the text used as the classification, and
                        ' GetFACTACVFlake then supplies the reason shown.
                        TRH14Classification = TRH14Reason : TRH14Reason = GetFACTACVFlake(TRH14Classification)
                    Else
                        TRH14Classification = "FAIL"
                    End If
                Case "C1 (37.5)", "C2 (37.5)"
                    If C12_37(TRH14Reason, Pass37, Pass26, Pass19, _
                           Pass13, Pass4, Pass2, Pass425, Pass7475, UCS100, _
                           UCS97, ReqTRH14) Then
                        TRH14Classification = TRH14Reason : TRH14Reason = GetFACTACVFlake(TRH14Classification)
                    Else
                        TRH14Classification = "FAIL"
                    End If
                Case "C3"
                    If C3(TRH14Reason, PI, UCS100, UCS97) Then
                        TRH14Classification = "C3"
                    Else
                        TRH14Classification = "FAIL"
                    End If
                Case "C4"
                    If C4(TRH14Reason, PI, UCS100, UCS97) Then
                        TRH14Classification = "C4"
                    Else
                        TRH14Classification = "FAIL"
                    End If
                Case Else
                    ' An unrecognised request leaves TRH14Classification empty and only reports
                    ' the gap; classification continues to COLTO.
                    Msg = "Requested TRH14 Classification """ & ReqTRH14 & """ has not been programmed for!"
                    Msg = Msg & vbLf
                    Msg = Msg & vbLf & _
                          "Please report this PROGRAM ERROR to support@vendor.example!"
                    Msg = Msg & vbLf & _
                          "(Press Ctrl+Insert to copy this message to the Clipboard)"
                    MsgBox(Msg, MsgBoxStyle.Exclamation, _
                           "Program Error in Sub cmdCalc_Click in " & Me.Name)
            End Select

            ' Chk TRH14 Classification for Call to reselect cboReqTRH14
            If TRH14Classification = "FAIL" Then
                ' Prefixing the requested class shows which request failed; for example a failed
                ' G5 shows "FAIL G5".
                TRH14Classification = "FAIL " & ReqTRH14
            End If
        End If

        ' The box shows at most 12 characters, so "FAIL G1 (37.5)" appears as "FAIL G1 (37.".
        txtTRH14.Text = Mid(TRH14Classification, 1, 12)
        ' Drops the first two characters, which are the line break placed in front of the
        ' description.
        TRH14Reason = Mid(TRH14Reason, 3)
        ' The reason box is limited to the first 200 characters.
        txtTRH14Why.Text = Mid(TRH14Reason, 1, 200)
 
        ' Get Stabilised  flag for Colto
        SQL = "SELECT LabSite FROM Samples WHERE SampleIX ='" & SafeIX & "'"
        Saveit = LookupInt(SQL) > 0

        '     F-Fines;              ÷ Note: 53=50mm      CSR   ACV     DMT
        '     EG4-Emb G4;       LL PI 63   37.5   19      %   OMC   W30   %
        '     EG4eb-less 2.36 mm fines
        '     F-Fines;              - Note: 63=59.4mm
        '     EG4-Emb G4;       LL PI LS   63   37.5   19      %   OMC   W30   %
        '     EG4e-less 2.36 mm fines
        '     SBc-Sub-base; LL PI LS       63        19    CBR OMC UCS Swell pH DMT
        '     SBm-Sub-base; LL PI LS  26.5  13  4.75 CBR OMC      Swell pH      %
        If ReqColto = "" Then
            ' The automatic COLTO path also needs the rock-specific fields; a False result from
            ' ValidateRequiredFields ends the handler before any COLTO work.
            If Not ValidateRequiredFields(ReqColto, RockTypeIndex, RockGroupIndex, Material) Then Exit Sub
            COLTOClassification = COLTO(COLTOReason, Pass63, Pass53, Pass37, Pass26, Pass19, Pass13, _
                                        Pass4, Pass2, Pass425, Pass7475, GM, AtterbergType, PI, LS, _
                                        CBR98, CBR95, CBR93, Swell, UCS100, UCS97, RockTypeIndex, _
                                        FACT, FACTWet, AggImpactValue, Flakiness, _
                                        RockGroupIndex, DurabilityMillTest, _
                                        PassingAfterDMT, Saveit, AttLimits)
        ElseIf ReqColto = "None" Then
            COLTOClassification = ""
        Else
            ' A stabilised sample may only be given a C class, and a natural one may not be given
            ' a C class. Each mismatch ends the handler with a message.
            If Saveit And ReqColto.Contains("G") Then
                Msg = "SampleIX: " & txtSampleIX.Text & " is Stabilised. You cannot Complete a G-Classification on a Stabilised Sample."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Stabilised Sample. Cannot Complete G-Classification!")
                Exit Sub
            ElseIf Saveit Then
                ' For stabilised samples, COLTO_C must succeed before the UCS check; AttLimits is
                ' later passed to the C-class checks.
                If Not COLTO_C(Saveit, AttLimits) Then Exit Sub
                If UCS100 <= 0 Or UCS97 <= 0 Then
                    Msg = "SampleIX: " & txtSampleIX.Text & " has no UCS values. You cannot complete a COLTO C-Classification without UCS values."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "No UCS values. Cannot Complete C-Classification!")
                    Exit Sub
                End If
            Else
                If ReqColto.Contains("C") Then
                    Msg = "SampleIX: " & txtSampleIX.Text & " is Not Stabilised. You cannot Complete a C-Classification on a Natural Sample."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Natural Sample. Cannot Complete C-Classification!")
                    Exit Sub
                End If
                ' The missing-CBR stop is waived for G1 and for any request containing G2 or G3.
                ' For example, "G5 (63 Uncrushed)" with CBR93=0 stops, while "G3 (26.5)"
                ' continues.
                If (CBR98 <= 0 Or CBR93 <= 0 Or CBR90 <= 0) And ReqColto.Contains("G") And ReqColto <> "G1" And (ReqColto.Contains("G2") = False And ReqColto.Contains("G3") = False) Then
                    Msg = "SampleIX: " & txtSampleIX.Text & " has no CBR values. You cannot complete a COLTO G-Classification on a Sample without CBR values."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "No CBR values. Cannot Complete G-Classification!")
                    Exit Sub
                End If
            End If

            ' Check if specific COLTO parameters needed (Rock type, Flakiness, FACT etc).
            If Not ValidateRequiredFields(ReqColto, RockTypeIndex, RockGroupIndex, Material) Then Exit Sub

            ' Clears the description seed so COLTOReason holds only the messages from the
            ' requested-class checks.
            COLTOReason = ""
            Select Case ReqColto
                Case "G1"
                    ' AndAlso stops at the first failing check, so the reason holds messages only
                    ' up to that check. G1 checks rock properties first, while the other G1-to-G4
                    ' branches check Atterberg limits first, using 25, 6 and 3 instead of 25, 5
                    ' and 2.
                    If ColtoG123(COLTOReason, RockTypeIndex, FACT, FACTWet, _
                                AggImpactValue, Flakiness, _
                                ReqColto, CSR) AndAlso _
                            AttLims(COLTOReason, ReqColto, LL, PI, LS, 25, 5, 2) AndAlso _
                            Grading37(COLTOReason, Pass37, Pass26, Pass19, Pass13, _
                                      Pass4, Pass2, Pass425, Pass7475) Then
                        COLTOClassification = ReqColto
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "G2", "G3 (37.5)"
                    If AttLims(COLTOReason, ReqColto, LL, PI, LS, 25, 6, 3) AndAlso _
                            ColtoG123(COLTOReason, RockTypeIndex, FACT, FACTWet, _
                                      AggImpactValue, Flakiness, _
                                      ReqColto, CSR) AndAlso _
                            Grading37(COLTOReason, Pass37, Pass26, Pass19, _
                                      Pass13, Pass4, Pass2, Pass425, Pass7475) Then
                        COLTOClassification = ReqColto
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "G3 (26.5)"
                    If AttLims(COLTOReason, ReqColto, LL, PI, LS, 25, 6, 3) AndAlso _
                            ColtoG123(COLTOReason, RockTypeIndex, FACT, FACTWet, _
                                      AggImpactValue, Flakiness, _
                                      ReqColto, CSR) AndAlso _
                            Grading26(COLTOReason, Pass26, Pass19, Pass13, _
                                      Pass4, Pass2, Pass425, Pass7475) Then
                        ' This branch stores "G3(26.5)" without a space, unlike the other
                        ' branches, which reuse the requested text.
                        COLTOClassification = "G3(26.5)"
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "G4 (26.5 Crushed)"
                    If AttLims(COLTOReason, ReqColto, LL, PI, LS, 25, 6, 3) AndAlso _
                            ColtoG4(COLTOReason, RockGroupIndex, DurabilityMillTest, _
                                    PassingAfterDMT, CBR98, Swell, Flakiness) AndAlso _
                            Grading26(COLTOReason, Pass26, Pass19, Pass13, _
                                      Pass4, Pass2, Pass425, Pass7475) Then
                        ' Check Material is "Crushed"
                        If Material = "Crushed" Then
                            COLTOClassification = "G4 (26.5)"
                        Else
                            COLTOClassification = "FAIL"
                            COLTOReason = COLTOReason & vbNewLine & ReqColto & _
                                " failed on Material=" & Material & _
                                " and COLTO wanted Crushed Material"
                        End If
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "G4 (37.5 Crushed)"
                    If AttLims(COLTOReason, ReqColto, LL, PI, LS, 25, 6, 3) AndAlso _
                            ColtoG4(COLTOReason, RockGroupIndex, DurabilityMillTest, _
                                    PassingAfterDMT, CBR98, Swell, Flakiness) AndAlso _
                            Grading37(COLTOReason, Pass37, Pass26, Pass19, Pass13, _
                                      Pass4, Pass2, Pass425, Pass7475) Then
                        ' Check Material is "Crushed"
                        If Material = "Crushed" Then
                            COLTOClassification = "G4 (37.5)"
                        Else
                            COLTOClassification = "FAIL"
                            COLTOReason = COLTOReason & vbNewLine & ReqColto & _
                                " failed on Material=" & Material & _
                                " and COLTO wanted Crushed Material"
                        End If
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "G4 (Uncrushed)"
                    If AttLims(COLTOReason, ReqColto, LL, PI, LS, 25, 6, 3) AndAlso _
                            ColtoG4(COLTOReason, RockGroupIndex, DurabilityMillTest, _
                                    PassingAfterDMT, CBR98, Swell, Flakiness) AndAlso _
                            Grading53(COLTOReason, Pass53, Pass37, Pass19, Pass4, _
                                           Pass2, Pass425, Pass7475) Then
                        ' Check Material is "Uncrushed"
                        If Material = "Uncrushed" Then
                            COLTOClassification = "G4"
                        Else
                            COLTOClassification = "FAIL"
                            COLTOReason = COLTOReason & vbNewLine & ReqColto & _
                                " failed on Material=" & Material & _
                                " and COLTO wanted Uncrushed Material"
                        End If
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "G5 (63 Uncrushed)", "G5 (53 Crushed)"
                    ' The crushed and uncrushed variants share one checker. ColtoG5 receives both
                    ' ReqColto and Material to tell them apart, and the same pattern applies to G6
                    ' and G7.
                    If ColtoG5(COLTOReason, ReqColto, Material, Pass63, Pass53, _
                            Pass2, GM, LL, PI, LS, CBR95, Swell, FACTWet, _
                            RockGroupIndex) Then
                        COLTOClassification = ReqColto
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "G6 (Uncrushed)", "G6 (63 Crushed)"
                    If ColtoG6(COLTOReason, ReqColto, Material, Pass63, GM, _
                            PI, LS, CBR95, Swell, FACTWet, RockGroupIndex) Then
                        COLTOClassification = ReqColto
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "G7 (Uncrushed)", "G7 (75 Crushed)"
                    If ColtoG7(COLTOReason, ReqColto, Material, CBR93, Pass7475, _
                            Swell, GM, PI, FACTWet, RockGroupIndex) Then
                        COLTOClassification = ReqColto
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "G8", "G9"
                    If ColtoG8_9(COLTOReason, ReqColto, CBR93, Swell, GM, PI, FACTWet, LS, RockGroupIndex) Then
                        COLTOClassification = ReqColto
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "C1"
                    '    F-Fines;            Note: 53=50mm           ACV     DMT
                    '    EG4-Emb G4;      LL PI 63   37.5   19 CSR   %       %
                    '    EG4eb-less 2.36 mm fines
                    '    F-Fines;            Note: 63=59.4mm
                    '    EG4-Emb G4;      LL PI LS   63   37.5   19  CSR  %       %
                    '    EG4e-less 2.36 mm fines
                    '  SBc-Sub-base;      LL PI LS       63        19  OMC UCS  UCS MnDMT
                    '    SBm-Sub-base; LL PI LS  26.5  13  4.75   OMC UCS  UCS  % ACV
                    '   C1   sieve 19      UCS 1.7  MPa
                    '   C2M  sieve 19      UCS 1.1                MPa  0.7  MPa
                    '   C2m  sieve 4.75  0.75                             0.5  MPa
                    '   C3 Mechanical Stabilization
                    If ColtoC1(ReqColto, COLTOReason, AttLimits, AtterbergType, _
                            UCS100, UCS97) Then
                        ' C1 to C4 are reached only for stabilised samples with UCS values,
                        ' because of the checks above.
                        COLTOClassification = ReqColto
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "C2"
                    If ColtoC2(ReqColto, COLTOReason, AttLimits, AtterbergType, _
                            UCS100, UCS97) Then
                        COLTOClassification = ReqColto
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "C3"
                    If ColtoC3(ReqColto, COLTOReason, AttLimits, LL, _
                            UCS100, UCS97, PI) Then
                        COLTOClassification = ReqColto
                    Else
                        COLTOClassification = "FAIL"
                    End If
                Case "C4"
                    If ColtoC4(ReqColto, COLTOReason, AttLimits, LL, _
                            UCS100, UCS97, PI) Then
                        COLTOClassification = ReqColto
                    Else
                        COLTOClassification = "FAIL"
                    End If
            End Select   ' Requested COLTO Class

            ' Check COLTO Classification for Call to reselect cboReqColto
            If COLTOClassification = "FAIL" Then
                ' As for TRH14, the requested class is added after "FAIL", for example "FAIL G8".
                COLTOClassification = "FAIL " & ReqColto
            End If
        End If  ' Chk for ReqColto = ""

        ' Warn if pH is under 6
        If pH < 6 And (COLTOClassification <> "--" And Not COLTOClassification.StartsWith("FAIL")) And COLTOClassification.Contains("G") Then
            ' Only passing results containing an upper-case G get the ¥ marker; for example pH 5.5
            ' with "G8" gives "G8 ¥ ". The footnote code below looks for that marker.
            COLTOClassification = COLTOClassification & " ¥ "
        End If
        ' The material box is shown only for crushed or uncrushed material when the result text
        ' contains any digit from 4 to 7 anywhere, including inside sizes such as 37.5.
        If (Material = "Crushed" Or Material = "Uncrushed") And (COLTOClassification.Contains("4") Or COLTOClassification.Contains("5") Or COLTOClassification.Contains("6") Or COLTOClassification.Contains("7")) Then
            txtCrushOrUncrush.Text = Material
            txtCrushOrUncrush.Visible = True
        Else
            txtCrushOrUncrush.Visible = False
        End If

        txtCOLTO.Text = COLTOClassification
        ' Drops the two-character line break that the appended reasons start with after
        ' COLTOReason was cleared.
        COLTOReason = Mid(COLTOReason, 3)
        txtCOLTOWhy.Text = Mid(COLTOReason, 1, 200)
        ' Saving and OK become available only after a run reaches this point; every earlier exit
        ' leaves them as they were.
        BindNavSaveItem.Enabled = True
        cmdOK.Enabled = True

        ' Construct footnotes
        COLTOAddendum = "† Limited COLTO uses only: Atterberg Limits (-0.425 mm fraction; not arithmetic mean), Nominal" & vbCrLf
        ' Footnotes are chosen by scanning the text already shown in the result boxes, so the
        ' markers must survive the 12-character truncation of the TRH14 box.
        COLTOAddendum = COLTOAddendum & " Max Size, Grading Curve, Coarse Sand Ratio, Grading Modulus, Strength (CBR), and Swell." & vbCrLf
        If InStr(txtUnified.Text, "‡", CompareMethod.Text) Then
            COLTOAddendum = COLTOAddendum & "‡ Unified: If LL(oven dried) / LL(not dried) < 0.75 then use O-symbol (Organic Material)." & vbCrLf
        End If
        If InStr(txtTRH14.Text, "*", CompareMethod.Text) Then
            COLTOAddendum = COLTOAddendum & " * Subject to further testing as required by TRH14." & vbCrLf
        End If
        If InStr(txtCOLTO.Text, "#", CompareMethod.Text) Then
            COLTOAddendum = COLTOAddendum & " # COLTO: Max Size must be <= 2/3 of compacted layer thickness." & vbCrLf
        End If
        If InStr(txtCOLTO.Text, "¥", CompareMethod.Text) Then
            COLTOAddendum = COLTOAddendum & " ¥ COLTO: Treat with lime until pH > 10." & vbCrLf
        End If
        If InStr(txtCOLTO.Text, "$", CompareMethod.Text) Then
            COLTOAddendum = COLTOAddendum & " $ Warning: G7 accepted for non-Stabilised Material - Please check if suitable!." & vbCrLf
        End If
        ' The first two footnote lines are always added, so the label is always replaced after a
        ' complete run.
        If COLTOAddendum > "" Then lblfootnotes.Text = COLTOAddendum

' Shared exit for normal completion and for the early data problems. It clears ErrMsg and restores
' the default cursor.
exitpoint:
        ErrMsg = ""
        Cursor.Current = Cursors.Default
        Exit Sub
' Error handler. The message combines the runtime error text with the current ErrMsg context.
cmdCalc_Click_Error:
        Hed = "Error in Sub cmdCalc_Click in " & Me.Name
        Msg = ErrorToString() & ChrW(10) & ErrMsg
        ' Retry re-runs the failing statement, Ignore continues with the statement after it, and
        ' Abort goes to exitpoint for cleanup.
        Select Case MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore, Hed)
            Case MsgBoxResult.Retry : Resume
            Case MsgBoxResult.Ignore : Resume Next
            Case MsgBoxResult.Abort : Resume exitpoint
        End Select
    End Sub

End Class
