' Classifies a soil sample from its sieve percentages passing and test values under three schemes:
' AASHTO with a group index, a Unified symbol, and a TRH14 G or C class with a running reason
' text. LoadArray fills parallel size and percent-passing arrays, which GetGrainSiz searches and
' interpolates. ChkTRH14 runs the TRH14 checks in order, richest class first, and each failing
' check appends a line to the shared reason string; it may then ask the user to choose between two
' results. GetFACTFlake reads and writes the form's FACT and flakiness text boxes, so its result
' depends on form state left by earlier calls. Option Compare Text makes the string comparisons
' here case-insensitive.
Option Compare Text

Partial Public Class frmTestClassify3
    Inherits System.Windows.Forms.Form

#Region "Array Functions"
    ''' <summary>
    ''' Fills indices 1 to 10 of both arrays, pairing each sieve size in mm with its percent
    ''' passing; index 0 is never written, so both arrays need an upper bound of at least 10.
    ''' </summary>
    Function LoadArray(ByRef Size() As Single, _
                     ByRef Pass() As Single, _
                     ByVal Pas63000 As Single, _
                     ByVal Pas53000 As Single, _
                     ByVal Pas37500 As Single, _
                     ByVal Pas26500 As Single, _
                     ByVal Pas19000 As Single, _
                     ByVal Pas13200 As Single, _
                     ByVal Pas04750 As Single, _
                     ByVal Pas02000 As Single, _
                     ByVal Pas00425 As Single, _
                     ByVal Pas00075 As Single) As Double

        ' Sizes run from coarsest to finest, so percents passing normally fall as the index rises,
        ' which is the order GetGrainSiz searches in.
        Size(1) = 63
        Size(2) = 53
        Size(3) = 37.5
        Size(4) = 26.5
        Size(5) = 19
        Size(6) = 13.2
        Size(7) = 4.75
        Size(8) = 2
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
    ''' Finds the first sieve at index 2 or above whose percent passing is at or below Passg, then
    ''' interpolates between it and the next coarser sieve. For example, with Pass(5) = 70, Pass(6)
    ''' = 55 and Passg = 60, the loop stops at 6 and interpolates between 19 and 13.2 mm.
    ''' </summary>
    Function GetGrainSiz(ByVal Passg As Integer, _
                     ByVal Pts As Integer, _
                     ByRef Size() As Single, _
                     ByRef Pass() As Single) As Double
        Dim i As Integer
        Dim gtnsz As Integer     'This is the position of the sieve to bracket the % required        
        ' Starting the search at 2 keeps gtnsz - 1 at 1 or more whenever a match is found.
        gtnsz = 0               'initialise the bracket below which will signify error if left zero

        For i = 2 To Pts
            'searches for the % passing required
            If Pass(i) <= Passg Then gtnsz = i : Exit For   'finds the first lower percentage
        Next i

        ' If no sieve is fine enough to bracket Passg, the last pair, Pts - 1 and Pts, is used
        ' instead; with Pts below 2 the loop never runs and index 0 is read.
        If gtnsz = 0 Then gtnsz = Pts

        GetGrainSiz = InterpolateLog(Passg, Pass(gtnsz - 1), Pass(gtnsz), Size(gtnsz - 1), Size(gtnsz))
    End Function
#End Region
#Region "Classification Functions"
#Region "Classify  Gravel & Sand"
    'ClassifyGW via AASHTO system
    Function AASHTO(ByVal Pas02000 As Single, _
        ByVal Pas00425 As Single, _
        ByVal Pas00075 As Single, _
        ByVal LL As Single, _
        ByVal PI As Single) As String
        'The following returns the AASHTO classification based on Percent passing 0.075

        'amalgamate gravel and silt-clay classifications
        If Pas00075 <= 35 Then

            ' The first matching row wins, so the stricter A-1-a limits must be tested before
            ' A-1-b and A-3.
            If Pas02000 <= 50 And Pas00425 <= 30 And Pas00075 <= 15 And PI <= 6 Then
                AASHTO = "A-1-a"
            ElseIf Pas00425 <= 50 And Pas00075 <= 25 And PI <= 6 Then
                AASHTO = "A-1-b"
            ElseIf Pas00425 > 50 And Pas00075 <= 10 And PI = 0 Then
                AASHTO = "A-3"
            ElseIf LL <= 40 And PI <= 10 Then
                AASHTO = "A-2-4"
            ElseIf LL > 40 And PI <= 10 Then
                AASHTO = "A-2-5"
            ElseIf LL <= 40 And PI > 10 Then
                AASHTO = "A-2-6"
            ElseIf LL > 40 And PI > 10 Then
                AASHTO = "A-2-7"
            Else
                AASHTO = "Unknown Granular"
            End If
        Else
            If LL <= 40 And PI <= 10 Then
                AASHTO = "A-4"
            ElseIf LL > 40 And PI <= 10 Then
                AASHTO = "A-5"
            ElseIf LL <= 40 And PI > 10 Then
                AASHTO = "A-6"
            ElseIf LL > 40 And PI > 10 Then
                ' Splits A-7 by PI against LL - 30. With LL = 60 the line is 30, so PI = 25 gives
                ' A-7-5 and PI = 35 gives A-7-6.
                If PI <= LL - 30 Then
                    AASHTO = "A-7-5"
                Else
                    AASHTO = "A-7-6"
                End If
            Else
                AASHTO = "Unknown Silt-Clay"
            End If
        End If
        Dim GroupIndex As Double
        ' Labels beginning with "Unknown" fall to Case Else and exit, so they are returned without
        ' a group index suffix.
        Select Case AASHTO
            Case "A-1-a", "A-1-b", "A-3", "A-2-4", "A-2-5"
                GroupIndex = 0.0
            Case "A-2-6", "A-2-7"
                ' Worked case: Pas00075 = 30 and PI = 20 give 0.01 × 15 × 10 = 1.5, shown as (2).
                GroupIndex = 0.01 * (Pas00075 - 15) * (PI - 10)
            Case "A-4", "A-5", "A-6", "A-7-5", "A-7-6"
                ' Worked case: Pas00075 = 60, LL = 50 and PI = 20 give 25 × 0.25 + 0.01 × 45 × 10
                ' = 6.25 + 4.5 = 10.75, shown as (11).
                GroupIndex = (Pas00075 - 35) * (0.2 + 0.005 * (LL - 40)) + 0.01 * (Pas00075 - 15) * (PI - 10)
            Case Else
                Exit Function
        End Select
        ' Fines below 35% or 15%, or low LL or PI, make the terms negative; the index is clamped
        ' to 0–120 before rounding.
        If GroupIndex < 0 Then GroupIndex = 0 'groups 0 to 120
        If GroupIndex > 120 Then GroupIndex = 120 'groups 0 to 120
        ' Math.Round with no mode rounds halves to the even number, so 2.5 becomes 2 and 1.5
        ' becomes 2.
        AASHTO = AASHTO & " (" & Math.Round(GroupIndex, 0) & ")"
    End Function

    'Unified Classification System
    Function Unified(ByVal PI As Single, _
                ByVal LL As Single, _
                ByVal P4750 As Single, _
                ByVal P0075 As Single, _
                ByVal D10 As Single, _
                ByVal D30 As Single, _
                ByVal D60 As Single, _
                ByVal Peat As Integer) As String

        ' Cu is D60/D10 and Cc is D30²/(D60·D10); both feed the well-graded tests.
        Dim Cu As Double, Cc As Double
        Dim Uc As Double            'equivalent to 0.73(LL -20) provides dividing line between clay and silt for US Unified soil classification
        Dim Sandy_75 As Single, Grav_75 As Single
        Dim tmpSoilCls As String
        ' A negative LL or PI returns at once, before any grading values are computed.
        If PI < 0 Then Return "Not Tested"       'There are no samples properly classified
        If LL < 0 Then Return "Not Tested"       'There are no samples properly classified
        'calculates cc and cu
        If D10 > 0.000001 Then
            Cu = D60 / D10
            Cc = D30 * D30 / (D60 * D10)
        Else
            Cu = 100 : Cc = 100
        End If
        'Uc defines whether soil lies on type C page-2-10
        Uc = 0.73 * (LL - 20)
        tmpSoilCls = ""

        ' Peat is an Integer used as a condition, so any nonzero value gives Pt and skips every
        ' other test.
        If Peat Then
            tmpSoilCls = "Pt"
            'NOW DEAL WITH NON PEATS
        ElseIf P0075 < 50 Then
            ' Grav_75 is the percent retained on 0.075 mm and Sandy_75 is the percent retained on
            ' 4.75 mm. Because P0075 < 50 here, Grav_75 is above 50 and the division is safe.
            Grav_75 = 100 - P0075                 'percentage retained on the 0.075
            Sandy_75 = 100 - P4750                'percentage passing   through  4.75
            ' A ratio above 0.5 means more than half of the coarse fraction stays on 4.75 mm, so
            ' the gravel branch is taken. Worked case: P0075 = 20 and P4750 = 50 give 50/80 =
            ' 0.625, which is gravel.
            If Sandy_75 / Grav_75 > 0.5 Then      'less than half passing the 4.75
                'process granular soils
                If P0075 < 5 Then
                    'gravelly (well) graded gravel e.g. percentage passing 0.075 < 5 per cent
                    If Cu >= 4 And 1 <= Cc And Cc <= 3 Then
                        ' Fines below 5% decide by grading alone, 5 to 12% give a dual symbol, and
                        ' above 12% decide by the fines.
                        tmpSoilCls = "GW"
                    Else
                        tmpSoilCls = "GP"
                    End If
                ElseIf P0075 > 12 Then
                    'clayey gravel e.g. percentage passing 0.075 > 12 per cent
                    If PI < 4 Or PI < Uc Then
                        ' A fines suffix is M when PI < 4 or PI is below Uc, C when PI > 7 and PI
                        ' is at least Uc, and dual otherwise. For example, LL = 30 gives Uc = 7.3,
                        ' so PI = 5 is GM and PI = 9 is GC.
                        tmpSoilCls = "GM"
                    ElseIf PI > 7 And PI >= Uc Then
                        tmpSoilCls = "GC"
                    Else
                        tmpSoilCls = "GM-GC"
                    End If
                Else
                    'gravelly (well) graded gravel with silt or clay G-5 e.g. 5 < percentage passing 0.075 < 12%
                    If Cu >= 4 And 1 <= Cc And Cc <= 3 Then
                        If PI < 4 Or PI < Uc Then
                            tmpSoilCls = "GW-GM"
                        ElseIf PI > 7 And PI >= Uc Then
                            tmpSoilCls = "GW-GC"
                        Else
                            ' The fines part is left as ?? when PI lies from 4 to 7 and is not
                            ' below Uc.
                            tmpSoilCls = "GW-??"
                        End If
                    Else
                        If PI < 4 Or PI < Uc Then            'poorly graded gravel with silt or clay G-7
                            tmpSoilCls = "GP-GM"
                        ElseIf PI > 7 And PI >= Uc Then
                            tmpSoilCls = "GP-GC"
                        Else
                            tmpSoilCls = "GP-??"
                        End If
                    End If
                End If
            Else       'now process sandy soils
                If P0075 < 5 Then
                    ' Sands need Cu >= 6 to count as well graded, while gravels need only Cu >= 4;
                    ' the Cc range of 1 to 3 is the same for both.
                    If Cu >= 6 And 1 <= Cc And Cc <= 3 Then
                        tmpSoilCls = "SW"
                    Else
                        tmpSoilCls = "SP"
                    End If
                ElseIf P0075 > 12 Then
                    If PI < 4 Or PI < Uc Then
                        tmpSoilCls = "SM"
                    ElseIf PI > 7 And PI >= Uc Then
                        tmpSoilCls = "SC"
                    Else
                        tmpSoilCls = "SM-SC"
                    End If
                Else
                    If Cu >= 6 And 1 <= Cc And Cc <= 3 Then
                        If PI < 4 Or PI < Uc Then
                            tmpSoilCls = "SW-SM"
                        ElseIf PI > 7 And PI >= Uc Then
                            tmpSoilCls = "SW-SC"
                        Else
                            tmpSoilCls = "SW-??"
                        End If
                    Else
                        If PI < 4 Or PI < Uc Then
                            tmpSoilCls = "SP-SM"
                        ElseIf PI > 7 And PI >= Uc Then
                            tmpSoilCls = "SP-SC"
                        Else
                            tmpSoilCls = "SP-??"
                        End If
                    End If
                End If
            End If
        ElseIf LL < 50 Then
            ' With half or more of the sample passing 0.075 mm, LL below 50 gives the
            ' low-plasticity symbols, and PI against Uc and then against 7 and 4 picks CL, CL-ML
            ' or ML.
            If PI >= Uc Then
                If PI > 7 Then
                    tmpSoilCls = "CL"
                ElseIf PI > 4 Then
                    tmpSoilCls = "CL-ML"
                Else : tmpSoilCls = "ML"
                End If
            Else
                ' When PI is below the Uc line, the silt and organic symbols are returned
                ' together, marked with ‡.
                tmpSoilCls = "ML/OL‡"
            End If
        Else
            ' LL of 50 or more uses the same Uc line, with no PI band between CH and MH/OH.
            If PI >= Uc Then
                tmpSoilCls = "CH"
            Else
                tmpSoilCls = "MH/OH‡"
            End If
        End If
        Return tmpSoilCls
    End Function

    'ChkTRH14()    'The following called functions to classify and return classification or "Unknown" if not classified
    Function ChkTRH14(ByRef Reason As String, _
                      ByVal Pas63000 As Single, _
                      ByVal Pas53000 As Single, _
                      ByVal Pas37500 As Single, _
                      ByVal Pas26500 As Single, _
                      ByVal Pas19000 As Single, _
                      ByVal Pas13200 As Single, _
                      ByVal Pas04750 As Single, _
                      ByVal Pas02000 As Single, _
                      ByVal Pas00425 As Single, _
                      ByVal Pas00075 As Single, _
                      ByVal GM As Single, _
                      ByVal LL As Single, _
                      ByVal PI As Single, _
                      ByVal LS As Single, _
                      ByVal CBR98 As Single, _
                      ByVal CBR95 As Single, _
                      ByVal CBR93 As Single, _
                      ByVal CBR90 As Single, _
                      ByVal Swell As Single, _
                      ByVal UCS100 As Single, _
                      ByVal UCS97 As Single) As String
        ' Any runtime error jumps to Err_Renamed, which shows a message and returns "Error" with
        ' the error text as the reason.
        On Error GoTo Err_Renamed
        Dim tmpTRH14 As String
        Dim tmpCls As String
        Dim tmpReason As String = ""

        ' Working from the caller's Reason means each failed check adds to it, and the final text
        ' is written back through the ByRef parameter.
        tmpReason = Reason
        ' A reason containing Calcrete, in any letter case, skips every TRH14 check.
        If InStr(tmpReason, "Calcrete", CompareMethod.Text) Then
            tmpCls = "(Calcrete)"
            tmpReason = tmpReason & vbCrLf & StrDup(6, " ") & "We don't classify Calcrete"
        ElseIf (UCS100 <= 0 Or UCS97 <= 0) Then
            'NOT CBR98 LS CLASSIFICATIONS!!!

            If G123_26(tmpReason, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, _
                         Pas00425, Pas00075, LL, PI, LS, CBR98, Swell, "G1-3 (26.5)") Then
                ' The 26.5 mm grading is tried before 37.5 mm. On a match, GetFACTFlake puts a G1,
                ' G2 or G3 prefix on tmpCls and its reason replaces the failure lines gathered so
                ' far.
                tmpCls = "(26.5)"
                tmpReason = GetFACTFlake(tmpCls, PI, LS)
            ElseIf G123_37(tmpReason, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, _
                         Pas00425, Pas00075, LL, PI, LS, CBR98, Swell, " G1 - 3(37.5)") Then
                tmpCls = "(37.5)"
                tmpReason = GetFACTFlake(tmpCls, PI, LS)
            ElseIf CBR98 = 0 Then
                ' A zero CBR98 stops the chain here, before G4 to G10 are tried.
                tmpCls = "No CBR"
            ElseIf G4(tmpReason, Pas53000, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, _
                        Pas00425, Pas00075, LL, PI, LS, CBR98, Swell) Then
                ' G4, G5, G6 and G7 are tried in that order, and the first that passes is kept;
                ' each failure leaves its own line in tmpReason.
                tmpCls = "G4 *"
            ElseIf G5(tmpReason, Pas63000, LL, PI, LS, CBR95, Swell) Then
                tmpCls = "G5"
            ElseIf G6(tmpReason, Pas63000, PI, CBR93, Swell, GM) Then
                tmpCls = "G6"
            ElseIf G7(tmpReason, PI, CBR93, Swell, GM) Then
                tmpCls = "G7"
            ElseIf Swell <= 1.5 Then
                ' For swell up to 1.5, CBR90 picks G8 (10 or more), G9 (7 or more) or G10 (3 or
                ' more). CBR93 is then graded on the same scale.
                If CBR90 >= 10 Then
                    tmpCls = "G8"
                    tmpReason = tmpReason & vbCrLf & tmpCls & " matched CBR90 >= 10 And TRH14 wanted <= G8"
                ElseIf CBR90 >= 7 Then
                    tmpCls = "G9"
                    tmpReason = tmpReason & vbCrLf & tmpCls & " matched CBR90 >= 7 And TRH14 wanted <= G9"
                ElseIf CBR90 >= 3 Then
                    tmpCls = "G10"
                    tmpReason = tmpReason & vbCrLf & tmpCls & " matched CBR90 >= 3"
                Else
                    tmpCls = "?"
                    tmpReason = tmpReason & vbCrLf & "G8-10 failed on CBR90 < 3"
                End If
                If CBR93 >= 10 Then
                    If tmpCls <> "G8" Then
                        ' When the two CBR values give different classes, both are kept with " /
                        ' ". For example, CBR90 = 8 and CBR93 = 12 give "G9 (CBR90) / G8 (CBR93)",
                        ' which triggers the choice dialog further down.
                        tmpCls = tmpCls & " (CBR90) / G8 (CBR93)"
                    End If
                    tmpReason = tmpReason & vbCrLf & "G8 matched CBR93 >= 10"
                ElseIf CBR93 >= 7 Then
                    If tmpCls <> "G9" Then
                        tmpCls = tmpCls & " (CBR90) / G9 (CBR93)"
                    End If
                    tmpReason = tmpReason & vbCrLf & "G9 matched CBR93 >= 7"
                ElseIf CBR93 >= 3 Then
                    If tmpCls <> "G10" Then
                        tmpCls = tmpCls & " (CBR90) / G10 (CBR93)"
                    End If
                    tmpReason = tmpReason & vbCrLf & "G10 matched CBR93 >= 3"
                Else
                    If tmpCls <> "?" Then
                        tmpCls = tmpCls & " (CBR90) / ? (CBR93)"
                    End If
                    tmpReason = tmpReason & vbCrLf & "G8-10 failed on CBR93 < 3"
                End If
            Else
                tmpCls = "Cannot be Determined"
                tmpReason = tmpReason & vbCrLf & "G8-10 failed on Swell=" & _
                        Math.Round(Swell, 1) & " <= 1.5"
            End If
            'if USC97 <= 0 then clause of strength classification

        ElseIf C12_26(tmpReason, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, _
                         Pas00425, Pas00075, UCS100, UCS97, "C1-3 (26.5)") Then
            ' This branch is reached only when both UCS values are positive; the reason so far is
            ' kept in msg before GetFACTACVFlake's result replaces it.
            msg = tmpReason
            tmpReason = GetFACTACVFlake(tmpCls)
        ElseIf C12_37(tmpReason, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, _
                         Pas00425, Pas00075, UCS100, UCS97, "C1-2 (37.5)") Then
            msg = tmpReason
            tmpReason = GetFACTACVFlake(tmpCls)
        ElseIf C3(tmpReason, PI, UCS100, UCS97) Then
            tmpCls = "C3"
        ElseIf C4(tmpReason, PI, UCS100, UCS97) Then
            tmpCls = "C4"
        Else
            tmpCls = "Unknown"
        End If
        ' Any class containing " / " came from the CBR90/CBR93 split, so the user is asked which
        ' half to keep.
        If InStr(tmpCls, " / ", CompareMethod.Text) Then
            tmpTRH14 = "Dual classification found for TRH14:" & vbCrLf & tmpCls
            tmpTRH14 = tmpTRH14 & vbCrLf & vbCrLf & "Would you like the former?"
            ' The shown text runs up to and including the space before "/", while the Yes case
            ' below cuts one character earlier.
            tmpTRH14 = tmpTRH14 & vbCrLf & "Yes" & vbTab & "= " & Mid(tmpCls, 1, InStr(tmpCls, " / ", CompareMethod.Text))
            tmpTRH14 = tmpTRH14 & vbCrLf & "No " & vbTab & "= " & Mid(tmpCls, InStr(tmpCls, " / ", CompareMethod.Text) + 3)
            tmpTRH14 = tmpTRH14 & vbCrLf & "Cancel" & vbTab & "= No Classification."

            Select Case MsgBox(tmpTRH14, vbYesNoCancel + vbQuestion, "Choose TRH 14 based on CBR:")
                ' Worked case: for "G9 (CBR90) / G8 (CBR93)", Yes keeps "G9 (CBR90)", No keeps "G8
                ' (CBR93)", and Cancel returns an empty class.
                Case vbYes : tmpCls = Mid(tmpCls, 1, InStr(tmpCls, " / ", CompareMethod.Text) - 1)
                Case vbNo : tmpCls = Mid(tmpCls, InStr(tmpCls, " / ", CompareMethod.Text) + 3)
                Case vbCancel : tmpCls = ""
            End Select
        End If
' The normal and error paths both pass through here, so the class and reason are always handed
' back the same way.
Exit_ChkTRH14:
        ChkTRH14 = tmpCls   ' Return value.
        Reason = tmpReason
        Exit Function
Err_Renamed:
        tmpReason = ErrorToString()
        MsgBox(tmpReason, _
              vbInformation, _
              "Error in Function ChkTRH14!")
        tmpCls = "Error"
        Resume Exit_ChkTRH14
        Resume
    End Function
    ''' <summary>
    ''' Puts a G1, G2 or G3 prefix on Cls through ByRef and returns a new reason string that starts
    ''' with a line break. A non-empty ReqTRH14 lets G1 or G2 be chosen only when that name appears
    ''' in it.
    ''' </summary>
    Function GetFACTFlake(ByRef Cls As String, _
                ByVal PI As Single, _
                ByVal LS As Single, _
                Optional ByVal ReqTRH14 As String = "") As String
        Dim Fact As String, Flakiness As String
        Dim fctNo As Integer, flkNo As Integer
        Dim tmpReason As String = ""

        Fact = txtFACT.Text
        Flakiness = txtFlakiness.Text

        ' G1 needs PI and LS both at most 4 and never asks for FACT or flakiness.
        If PI <= 4 And (LS <= 4) AndAlso (ReqTRH14.Contains("G1") Or ReqTRH14 = "") Then
            Cls = "G1 " & Cls
            tmpReason = tmpReason & vbCrLf & "G1: (PI <= 4 And LS <= 4)."
        Else
            ' FACT and flakiness that are already on the form are reused without asking; otherwise
            ' the user is prompted for both.
            If Fact > "" And Flakiness > "" Then
                fctNo = Val(Fact)
                flkNo = Val(Flakiness)
            Else
                Msg = "Crushing strength" & vbLf & "10% FACT (kN)?"
                ' The current text is offered as the default answer. Cancelling returns an empty
                ' string, which Val turns into 0, so the sample is classed as weak.
                Fact = InputBox(Msg, "10% FACT for TRH14 Class G2/G3 " & Cls, Fact)
                fctNo = Val(Fact)
                ' The numbers are written back to the form so that a later call in the same
                ' session can reuse them.
                txtFACT.Text = fctNo
                Msg = "Weighted average Flakiness Index determined on " & _
                                 "the -26.5mm +19.0mm and -19.0mm +13.2mm fractions (%)?"
                Flakiness = InputBox(Msg, "Flakiness for TRH14 Class G2/G3 " & Cls, Flakiness)
                ' A blank flakiness answer becomes 100, which is above 35 and so counts as flaky.
                If Flakiness = "" Then Flakiness = "100"
                flkNo = Val(Flakiness)
                txtFlakiness.Text = flkNo
            End If
            ' G2 needs FACT of at least 110 and flakiness of at most 35. For example, 120 and 30
            ' give G2, while 120 and 40 give G3.
            If fctNo >= 110 And (flkNo <= 35) AndAlso (ReqTRH14.Contains("G2") Or ReqTRH14 = "") Then
                Cls = "G2 " & Cls
                tmpReason = tmpReason & vbCrLf & "G2:"
            Else
                Cls = "G3 " & Cls
                tmpReason = tmpReason & vbCrLf & "G3:"
            End If
            Cls = Cls & "*"
            ' The weak/strong and flaky/not flaky wording is added whether G2 or G3 was chosen.
            tmpReason = tmpReason & IIf(fctNo < 110, " Weak (10% FACT < 110)", " Strong (10% FACT >= 110)")
            tmpReason = tmpReason & IIf(flkNo > 35, " Flaky (Flakiness Index > 35)", " Not Flaky (Flakiness Index <= 35)")
        End If
        GetFACTFlake = tmpReason
    End Function
    ''' <summary>
    ''' Each grading limit is checked in turn, and the first sieve that Outside reports sends
    ''' control to Err_Renamed with why set. A match needs LL at most 25 and either PI and LS both
    ''' at most 4, or PI at most 6, LS at most 3, CBR98 at least 80 and swell at most 0.2; in VB,
    ''' And binds tighter than Or, so the two groups are the two sides of the Or. A failed check
    ''' returns False.
    ''' </summary>
    Private Function G123_37(ByRef Rsn As String, _
                    ByVal Pas37500 As Single, _
                    ByVal Pas26500 As Single, _
                    ByVal Pas19000 As Single, _
                    ByVal Pas13200 As Single, _
                    ByVal Pas04750 As Single, _
                    ByVal Pas02000 As Single, _
                    ByVal Pas00425 As Single, _
                    ByVal Pas00075 As Single, _
                    ByVal LL As Single, _
                    ByVal PI As Single, _
                    ByVal LS As Single, _
                    ByVal CBR98 As Single, _
                    ByVal Swell As Single, _
                    Optional ByVal ReqTRH14 As String = " G1 - 3(37.5)") As Boolean
        'Requires_CBR98
        If Outside(Pas37500, 100, 100, why, "37.5mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas26500, 84, 94, why, "26.5mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas19000, 71, 84, why, "19mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas13200, 59, 75, why, "13.2mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas04750, 36, 53, why, "4.75mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas02000, 23, 40, why, "2mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas00425, 11, 24, why, "0.425mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas00075, 4, 12, why, "0.075mm") Then : GoTo Err_Renamed

        ElseIf LL > 25 Then : why = "LL <= 25%" : GoTo Err_Renamed
        ElseIf PI <= 4 And LS <= 4 Or PI <= 6 And LS <= 3 And CBR98 >= 80 And Swell <= 0.2 Then : G123_37 = True
        ElseIf Not (PI <= 4 And LS <= 4) Then : why = "PI > 4 OR LS > 4" : GoTo Err_Renamed
        Else
            why = ""
            If PI > 6 Then why = why & " And PI > 6%"
            If LS > 3 Then why = why & " And LS > 3%"
            If CBR98 < 1 Then
                why = why & " And No CBR!"
            ElseIf CBR98 < 80 Then
                why = why & " And CBR98 < 80%"
            End If
            If Swell > 0.2 Then why = why & " And Swell > 0.2%"
            why = Mid(why, 5)
            GoTo Err_Renamed
        End If
        ' On a match the function exits here, so the failure line is not added.
        Exit Function
Err_Renamed:
        ' ReqTRH14 labels the failure line, so the caller's reason shows which grading band was
        ' tried.
        Rsn = Rsn & vbCrLf & ReqTRH14 & " failed on " & why
        Exit Function
        MsgBox(ErrorToString(), vbInformation, "Error in Function G123_37!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume Err_Renamed
        Resume
    End Function
    ''' <summary>
    ''' Uses the same tests as G123_37 but with the 26.5 mm grading band. No limit is set on the 19
    ''' mm sieve, and the 4.75 mm to 0.075 mm limits are higher.
    ''' </summary>
    Private Function G123_26(ByRef Rsn As String, _
                    ByVal Pas37500 As Single, _
                    ByVal Pas26500 As Single, _
                    ByVal Pas19000 As Single, _
                    ByVal Pas13200 As Single, _
                    ByVal Pas04750 As Single, _
                    ByVal Pas02000 As Single, _
                    ByVal Pas00425 As Single, _
                    ByVal Pas00075 As Single, _
                    ByVal LL As Single, _
                    ByVal PI As Single, _
                    ByVal LS As Single, _
                    ByVal CBR98 As Single, _
                    ByVal Swell As Single, _
                    Optional ByVal ReqTRH14 As String = "G1-3 (26.5)") As Boolean
        'Requires_CBR98
        If Outside(Pas26500, 100, 100, why, "26.5mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas13200, 71, 84, why, "13.2mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas04750, 42, 60, why, "4.75mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas02000, 27, 45, why, "2mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas00425, 13, 27, why, "0.425mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas00075, 5, 12, why, "0.075mm") Then : GoTo Err_Renamed

        ElseIf LL > 25 Then : why = "LL <= 25%" : GoTo Err_Renamed
        ElseIf PI <= 4 And LS <= 4 Or PI <= 6 And LS <= 3 And CBR98 >= 80 And Swell <= 0.2 Then : G123_26 = True
        ElseIf Not (PI <= 4 And LS <= 4) Then : why = "PI > 4 OR LS > 4" : GoTo Err_Renamed
        Else
            why = ""
            If PI > 6 Then why = why & " And PI > 6%"
            If LS > 3 Then why = why & " And LS > 3%"
            If CBR98 < 1 Then
                why = why & " And No CBR!"
            ElseIf CBR98 < 80 Then
                why = why & " And CBR98 < 80%"
            End If
            If Swell > 0.2 Then why = why & " And Swell > 0.2%"
            why = Mid(why, 5)
            GoTo Err_Renamed
        End If
        ' On a match the function exits here, so the failure line is not added.
        Exit Function
Err_Renamed:
        Rsn = Rsn & vbCrLf & ReqTRH14 & " failed on " & why
        Exit Function
        MsgBox(ErrorToString(), vbInformation, "Error in Function G123_26!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume Err_Renamed
        Resume
    End Function
    ''' <summary>
    ''' Each check runs in turn and the first failure is reported. The 53 mm sieve must show exactly
    ''' 100, and no limits are set on the 26.5 mm or 13.2 mm sieves.
    ''' </summary>
    Private Function G4(ByRef Rsn As String, _
                    ByVal Pas53000 As Single, _
                    ByVal Pas37500 As Single, _
                    ByVal Pas26500 As Single, _
                    ByVal Pas19000 As Single, _
                    ByVal Pas13200 As Single, _
                    ByVal Pas04750 As Single, _
                    ByVal Pas02000 As Single, _
                    ByVal Pas00425 As Single, _
                    ByVal Pas00075 As Single, _
                    ByVal LL As Single, _
                    ByVal PI As Single, _
                    ByVal LS As Single, _
                    ByVal CBR98 As Single, _
                    ByVal Swell As Single) As Boolean

        'Requires_CBR98
        If Outside(Pas53000, 100, 100, why, "53mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas37500, 85, 100, why, "37.5mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas19000, 60, 90, why, "19mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas04750, 30, 65, why, "4.75mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas02000, 20, 50, why, "2mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas00425, 10, 30, why, "0.425mm") Then : GoTo Err_Renamed
        ElseIf Outside(Pas00075, 5, 15, why, "0.075mm") Then : GoTo Err_Renamed

        ElseIf LL > 25 Then : why = "LL > 25%" : GoTo Err_Renamed
        ElseIf PI > 6 Then : why = "PI > 6%" : GoTo Err_Renamed
        ElseIf LS > 3 Then : why = "LS > 3%" : GoTo Err_Renamed
        ElseIf CBR98 < 80 Then : why = "CBR98 < 80%" : GoTo Err_Renamed
        ElseIf Swell > 0.2 Then : why = "Swell > 0.2%" : GoTo Err_Renamed
        Else
            ' Returns True only after every grading, plasticity, CBR98 and swell limit has passed.
            G4 = True
        End If
        Exit Function
Err_Renamed:
        Rsn = Rsn & vbCrLf & "G4 failed on " & why
        Exit Function
        MsgBox(ErrorToString(), vbInformation, "Error in Function G4!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume Err_Renamed
        Resume
    End Function
    ''' <summary>
    ''' Unlike the grading checks, each failed test here only sets why and then falls through into
    ''' Err_Renamed; a match exits early. The 63 mm value must equal 100 exactly.
    ''' </summary>
    Private Function G5(ByRef Rsn As String, _
                    ByVal Pas63000 As Single, _
                    ByVal LL As Single, _
                    ByVal PI As Single, _
                    ByVal LS As Single, _
                    ByVal CBR95 As Single, _
                    ByVal Swell As Single) As Boolean

        'Requires_CBR95

        If Pas63000 <> 100 Then : why = "63 mm sieve < 100%"
        ElseIf LL > 30 Then : why = "LL=" & LL & " > 30%"
        ElseIf PI > 10 Then : why = "PI=" & PI & " > 10 %"
        ElseIf LS > 5 Then : why = "LS=" & LS & " > 5%"
        ElseIf CBR95 < 45 Then : why = "CBR95=" & CBR95 & " < 45%"
        ElseIf Swell > 0.5 Then : why = "Swell=" & Swell & " > 0.5%"
        Else
            ' Exiting here on a match keeps the failure line out of the reason.
            G5 = True
            Exit Function
        End If
Err_Renamed:
        Rsn = Rsn & vbCrLf & "G5 failed on " & why
        Exit Function
        MsgBox(ErrorToString(), vbInformation, "Error in Function G5!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume Err_Renamed
        Resume
    End Function
    ''' <summary>
    ''' PI passes when it is at most 12 or at most 3 × GM + 10. For example, GM = 2 raises the limit
    ''' to 16, so PI = 14 still passes.
    ''' </summary>
    Private Function G6(ByRef Rsn As String, _
                ByVal Pas63000 As Single, _
                ByVal PI As Single, _
                ByVal CBR93 As Single, _
                ByVal Swell As Single, _
                ByVal GM As Single) As Boolean

        'Requires_CBR93

        If Pas63000 <> 100 Then : why = "63 mm sieve < 100%"
        ElseIf Not (PI <= 12 Or PI <= 3 * GM + 10) Then
                       : why = "Not (PI<=12 Or PI<=3*GM+10)"
        ElseIf CBR93 < 25 Then : why = "CBR93 < 25%"
        ElseIf Swell > 1 Then : why = "Swell > 1%"
        Else
            ' Exiting here on a match keeps the failure line out of the reason.
            G6 = True
            Exit Function
        End If

Err_Renamed:
        Rsn = Rsn & vbCrLf & "G6 failed on " & why
        Exit Function
        MsgBox(ErrorToString(), vbInformation, "Error in Function G6!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume Err_Renamed
        Resume
    End Function
    ''' <summary>
    ''' Uses G6's PI rule but has no 63 mm test, and its CBR93 and swell limits are looser, at 15
    ''' and 1.5.
    ''' </summary>
    Private Function G7(ByRef Rsn As String, _
                        ByVal PI As Single, _
                        ByVal CBR93 As Single, _
                        ByVal Swell As Single, _
                        ByVal GM As Single) As Boolean

        'Requires_CBR93

        If Not (PI <= 12 Or PI <= 3 * GM + 10) Then
                       : why = "Not (PI<=12 Or PI<=3*GM+10)"
        ElseIf CBR93 < 15 Then : why = "CBR93 < 15%"
        ElseIf Swell > 1.5 Then : why = "Swell > 1.5%"
        Else
            ' Exiting here on a match keeps the failure line out of the reason.
            G7 = True
            Exit Function
        End If

Err_Renamed:
        Rsn = Rsn & vbCrLf & "G7 failed on " & why
        Exit Function
        MsgBox(ErrorToString(), vbInformation, "Error in Function G7!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        Resume Err_Renamed
        Resume
    End Function
#End Region
#End Region
End Class
