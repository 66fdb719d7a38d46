Option Compare Text
#Region "Imports"

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Deployment.Application
Imports Microsoft.VisualBasic
Imports CrystalDecisions.Windows.Forms
Imports ADODB
Imports System.Math
Imports System.Diagnostics.FileVersionInfo
#End Region
Partial Public Class frmTestClassify3
    Inherits System.Windows.Forms.Form


#Region "FACT ACV Flakiness SandEqyuivalent"
    ''' <summary>
    ''' Returns the FACT, ACV, Flakiness and Sand Equivalent values to use in some of the classifications
    ''' while also finalising the classification Cls. If the classifaction is undecided then it is upped to C3:
    ''' </summary>
    ''' <param name="Cls">Classification to be backgrounded</param>
    ''' <returns>Reason why the classification is up(back)graded</returns>
    ''' <remarks></remarks>
    Public Function GetFACTACVFlake(ByRef Cls As String) As String
        Dim FACT, Flake, ACV, SandEq As String
        Dim MsgBack As String
        Dim FACTVal As Single
        Dim ACVVal As Single
        Dim FlakeVal As Single
        Dim SandEqVal As Single
        GetFACTACVFlake = ""
        FACT = txtFACT.Text
        Flake = txtFlakiness.Text
        ACV = txtACV.Text
        SandEq = txtSandEq.Text
        ' Any non-empty text counts as entered, so a value already in the box is never asked for
        ' again. Val turns non-numeric text into 0.
        If FACT > "" Then : FACTVal = Val(FACT)
        Else
            Msg = "Crushing strength" + vbLf + "10% FACT (kN)?"
            Msg = Msg + vbLf + ">= 110 kN" + vbLf + "(blank or Cancel to use ACV)"
            FACT = InputBox(Msg, "10% FACT for TRH14 Class C1/C2 " + Cls, FACT)
            FACTVal = Val(FACT) : txtFACT.Text = FACT
        End If
        ' ACV is asked for only when the FACT prompt came back blank or was cancelled. When FACT
        ' is given, ACVVal stays 0 and the FACT or ACV alternative is judged on the numbers
        ' entered.
        If ACV > "" Then : ACVVal = Val(ACV) 'First input gets used
        ElseIf FACT = "" Then 'If FACT key pressed then Cancel was clicked
            Msg = "ACV (%)?"
            Msg = Msg + vbLf + "<= 29" + vbLf + "(blank or Cancel to use 10% FACT)"
            ACV = InputBox(Msg, "ACV for TRH14 Class C1/C2 " + Cls, ACV)
            ' A blank ACV becomes 100, so it fails the ACV <= 35 test below instead of passing as
            ' 0.
            If ACV = "" Then : ACV = "100" : End If
            ACVVal = Val(ACV) : txtACV.Text = ACV
        End If
        If Flake > "" Then : FlakeVal = Val(Flake)
        Else
            Msg = "Weighted average Flakiness Index determined on the -26.5mm +19.0mm and -19.0mm +13.2mm fractions (%)?"
            Msg = Msg + vbLf + "<= 35"
            Flake = InputBox(Msg, "Flakiness for TRH14 Class C1/C2 " + Cls, Flake)
            ' A blank Flakiness becomes 100, so it fails the <= 35 limit rather than passing.
            If Flake = "" Then : Flake = "100" : End If
            FlakeVal = Val(Flake) : txtFlakiness.Text = Flake
        End If
        If SandEq > "" Then : SandEqVal = Val(SandEq)
        Else
            Msg = "Sand Equivalent (%)?"
            Msg = Msg + vbLf + ">=30"
            SandEq = InputBox(Msg, "Sand Equivalent for TRH14 Class C1/C2 " + Cls, SandEq)
            ' A blank Sand Equivalent is read by Val as 0, so it fails the >= 30 limit.
            SandEqVal = Val(SandEq) : txtSandEq.Text = SandEq
        End If
        ' Either strength measure is enough, but Flakiness and Sand Equivalent must both pass. On
        ' success only "*" is appended to Cls and the function returns "".
        If (FACTVal >= 110 Or (ACV > "" And ACVVal <= 35)) And FlakeVal <= 35 And SandEqVal >= 30 Then 'Backgrounded OK
            Cls = Cls + "*"
        Else 'Not Backgrounded
            ' Cls is changed through ByRef. For example, "C2 (26.5)" becomes "C3 C2 (26.5)", and
            ' the returned message lists every measure, passing or not.
            Cls = "C3 " + Cls
            MsgBack = "" 'Construct the backgrounding message:
            MsgBack = MsgBack + IIf(FACTVal < 110, " Weak (10% FACT < 110)", " Strong (10% FACT >= 110)")
            MsgBack = MsgBack + IIf(ACVVal <= 35, " ACV OK (<= 35)", " ACV too high (> 35)")
            MsgBack = MsgBack + IIf(FlakeVal > 35, " Flaky (Flakiness Index > 35)", " Not Flaky (Flakiness Index <= 35)")
            MsgBack = MsgBack + IIf(SandEqVal >= 30, " Sand Equivalent OK (>= 30)", " Sand Equivalent too low (< 30)")
            GetFACTACVFlake = MsgBack
        End If
    End Function

#End Region
#Region "TRH14 Class C1-3, C3, C4"
    ''' <summary>
    ''' Returns True with Rsn replaced by the class name. On failure it returns False and adds one
    ''' line to Rsn. Checks stop at the first sieve or UCS value out of range, so only that value is
    ''' reported.
    ''' </summary>
    Private Function C12_37(ByRef Rsn As String, ByVal Pas37500 As Single, ByVal Pas26500 As Single, ByVal Pas19000 As Single, ByVal Pas13200 As Single, ByVal Pas04750 As Single, ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single, ByVal UCS100 As Single, ByVal UCS97 As Single, Optional ByVal ReqTRH14 As String = "C1-2 (37.5)") As Boolean
        'TRH14 p35 (42) - for sub-base or base. Grading points in % passing in modcommon(148)
        If Outside(Pas37500, 100, 100, why, "37.5mm") Then
        ElseIf Outside(Pas26500, 84, 94, why, "26.5mm") Then
        ElseIf Outside(Pas19000, 71, 84, why, "19mm") Then
        ElseIf Outside(Pas13200, 59, 75, why, "13.2mm") Then
        ElseIf Outside(Pas04750, 36, 53, why, "4.75mm") Then
        ElseIf Outside(Pas02000, 23, 40, why, "2mm") Then
        ElseIf Outside(Pas00425, 11, 24, why, "0.425mm") Then
        ElseIf Outside(Pas00075, 4, 12, why, "0.075mm") Then
        ElseIf Outside(UCS100, 3000, 12000, why, "UCS100") Then : why = Replace(why, "%", " kPa")
        ElseIf Outside(UCS97, 2000, 8000, why, "UCS97") Then : why = Replace(why, "%", " kPa")
        ElseIf UCS100 >= 6000 And UCS97 >= 4000 Then
            ' A sample exactly at 6000 and 4000 kPa matches here first, so the boundary counts as
            ' C1.
            Rsn = "C1 (37.5)"
            Return True
        ElseIf UCS100 <= 6000 And UCS97 <= 4000 Then
            Rsn = "C2 (37.5)"
            Return True
        ElseIf UCS100 < 6000 Then : why = "UCS100=" & UCS100 & " < 6000 kPa but UCS97=" & UCS97 & " > 4000 kPa"
        Else : why = "UCS100=" & UCS100 & " > 6000 kPa but UCS97=" & UCS97 & " < 4000 kPa"
        End If
L0:
        ' Reasons accumulate, so the caller's earlier failure lines are kept and this one is added
        ' below them.
        Rsn = Rsn + vbCrLf + ReqTRH14 + " failed on " + why
        Exit Function
PROC_ERR:
        MsgBox(ErrorToString(), vbInformation, "Error in Function C12_37!")
        Rsn = "Error " + Err.ToString + ": " + ErrorToString()
        Resume L0
        Resume
PROC_EXIT:
    End Function
    Private Function C12_26(ByRef Rsn As String, ByVal Pas37500 As Single, ByVal Pas26500 As Single, ByVal Pas19000 As Single, ByVal Pas13200 As Single, ByVal Pas04750 As Single, ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single, ByVal UCS100 As Single, ByVal UCS97 As Single, Optional ByVal ReqTRH14 As String = "C1-3 (26.5)") As Boolean
        'TRH14 p36 - for sub-base or base. Grading points in % passing in modcommon(148)
        If Outside(Pas26500, 100, 100, why, "26.5mm") Then
        ElseIf Outside(Pas13200, 71, 84, why, "13.2mm") Then
        ElseIf Outside(Pas04750, 42, 60, why, "4.75mm") Then
        ElseIf Outside(Pas02000, 27, 45, why, "2mm") Then
        ElseIf Outside(Pas00425, 13, 27, why, "0.425mm") Then
        ElseIf Outside(Pas00075, 5, 12, why, "0.075mm") Then
        ElseIf Outside(UCS100, 3000, 12000, why, "UCS100") Then : why = Replace(why, "%", " kPa")
        ElseIf Outside(UCS97, 2000, 8000, why, "UCS97") Then : why = Replace(why, "%", " kPa")
        ElseIf UCS100 >= 6000 And UCS97 >= 4000 Then
            Rsn = "C1 (26.5)"
            Return True
        ElseIf UCS100 <= 6000 And UCS97 <= 4000 Then
            Rsn = "C2 (26.5)"
            Return True
        ElseIf UCS100 < 6000 Then : why = "UCS100=" & UCS100 & " < 6000 kPa but UCS97=" & UCS97 & " > 4000 kPa"
        Else : why = "UCS100=" & UCS100 & " > 6000 kPa but UCS97=" & UCS97 & " < 4000 kPa"
        End If
L0:
        Rsn = Rsn + vbCrLf + ReqTRH14 + " failed on " + why
        Exit Function
PROC_ERR:
        MsgBox(ErrorToString(), vbInformation, "Error in Function C12_26!")
        Rsn = "Error " + Err.ToString + ": " + ErrorToString()
        Resume L0
        Resume
PROC_EXIT:
    End Function
    ''' <summary>
    ''' Same pattern as C12_37, but with lower UCS bands and a plasticity limit. PI of exactly 6
    ''' still passes.
    ''' </summary>
    Private Function C3(ByRef Rsn As String, ByVal PI As Single, ByVal UCS100 As Single, ByVal UCS97 As Single) As Boolean
        'TRH14 p41 (Class 4) is similar to modcommon #152
        'Returns (*)C3 if not (*)C2, (*)C1, or C-2(26.5), C-1(26.5), C-1-2(37.5) before only!
        'Getting UCS from the sample before was failing because the SampleIDs were not always cumulative nor following alphabetical order
        'If not COLTO_C(Stabilised) Then Must be done in Class345!
        If Outside(UCS100, 1500, 3000, why, "UCS100") Then : why = Replace(why, "%", " kPa")
        ElseIf Outside(UCS97, 1000, 2000, why, "UCS97") Then : why = Replace(why, "%", " kPa")
        ElseIf PI > 6 Then : why = "PI > 6%"
        Else
            Return True
        End If
L0:
        Rsn = Rsn + vbCrLf + "C3 failed on " + why
        Exit Function
PROC_ERR:
        MsgBox(ErrorToString(), vbInformation, "Error in Function C3!")
        Rsn = "Error " + Err.ToString + ": " + ErrorToString()
        Resume L0
        Resume
PROC_EXIT:
    End Function
    ''' <summary>
    ''' The UCS bands here are half those of C3: 750-1500 and 500-1000 kPa.
    ''' </summary>
    Private Function C4(ByRef Rsn As String, ByVal PI As Single, ByVal UCS100 As Single, ByVal UCS97 As Single) As Boolean
        'TRH14 p42. Similar to modC345.vb in modcommon #153
        'Returns (*)C4 if not (*)C3, (*)C2 or (*)C1 before only!
        'Getting UCS from the sample before was failing because the SampleIDs were not always cumulative nor following alphabetical order
        'If not COLTO_C(Stabilised) Then Must be done in Class345!
        If Outside(UCS100, 750, 1500, why, "UCS100") Then : why = Replace(why, "%", " kPa")
        ElseIf Outside(UCS97, 500, 1000, why, "UCS97") Then : why = Replace(why, "%", " kPa")
        ElseIf PI > 6 Then : why = "PI > 6%"
        Else
            Return True
        End If
L0:
        Rsn = Rsn + vbCrLf + "C4 failed on " + why
        Exit Function
PROC_ERR:
        MsgBox(ErrorToString(), vbInformation, "Error in Function C4!")
        Rsn = "Error " + Err.ToString + ": " + ErrorToString()
        Resume L0
        Resume
PROC_EXIT:
    End Function
#End Region
#Region "COLTO G Classes"
    'Only G4-G10 need require Swell.
    'G1-3 only need to check methodology, grading, AtterbergLimits, LinearShrinkage, Flakiness, CoarseSandRatio
    'For G4-G10 need to check methodology, durability, strength, swell, PassAfterDurabilityMill, Grading, AtterbergLimits, LinearShrinkageCrushingStrength, Swell - DONE
    Public Function COLTO(ByRef Reason As String, ByVal Pas63000 As Single, ByVal Pas53000 As Single, ByVal Pas37500 As Single, ByVal Pas26500 As Single, ByVal Pas19000 As Single, ByVal Pas13200 As Single, ByVal Pas04750 As Single, ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single, ByVal GM As Single, ByVal LLtx As String, ByVal PI As Single, ByVal LS As Single, ByVal CBR98 As Single, ByVal CBR95 As Single, ByVal CBR93 As Single, ByVal Swell As Single, ByVal UCS100 As Single, ByVal UCS97 As Single, ByVal RockType As Integer, ByVal FACTDry As Single, ByVal FACTwet As Single, ByVal ACV As Single, ByVal Flakiness As Single, ByVal RockGroup As Integer, ByVal Durability As Single, ByVal PassAfterDMI As Single, ByVal Stabilised As Boolean, ByVal GClass As String) As String
        On Error GoTo PROC_ERR
        Dim LL As Single = Val(LLtx)
        Dim Rsn As String = Reason
        ' Example: Pas02000=40 and Pas00425=16 gives 100*24/40=60. The Integer assignment rounds
        ' to the nearest even value, so 37.5 becomes 38. If Pas02000 is 0, the result is not
        ' finite, the Integer conversion raises an error, and the result becomes "Error".
        Dim CoarSand As Integer = 100 * (Pas02000 - Pas00425) / Pas02000
        Dim Crush As Boolean = (UCS100 > 0) And (UCS97 > 0)
        Dim G As String = "" 'Grading to be returned
        Dim StabClass = ""
        Dim StabWhy = ""
        ' Stabilised samples are tried from C1 to C4 in order, and the first class met ends the
        ' search.
        If Stabilised Then
            'Has crushing strength
            If Not COLTO_C(Stabilised, GClass) Then
                StabWhy = "C-Classification failed."
                StabWhy = StabWhy + " Could not find the G-Classification for the preceding Natural Sample that is needed to do the C-Classification."
                GoTo PROC_EXIT
            End If
            If ColtoC1(G, StabWhy, GClass, LLtx, UCS100, UCS97) Then GoTo PROC_EXIT
            If ColtoC2(G, StabWhy, GClass, LLtx, UCS100, UCS97) Then GoTo PROC_EXIT
            'Find ITS1 or ask for it
            SQL = "SELECT ITS1 FROM UCS WHERE SampleIX = '" + Replace(txtSampleIX.Text, "'", "''") + "'"
            Dim ITS As Single = LookupValue(SQL, 0)
            ' A blank or non-numeric answer cannot be converted to Single. The error goes to
            ' PROC_ERR and the result is "Error".
            If ITS = 0 Then ITS = InputBox("Please enter ITS (kPa) at 100%", "Enter ITS")
            If ColtoC3(G, StabWhy, GClass, LL, UCS100, UCS97, ITS) Then GoTo PROC_EXIT
            If ColtoC4(G, StabWhy, GClass, LL, UCS100, UCS97, ITS) Then GoTo PROC_EXIT
            ' G is still empty here. aCross, G26, G37 and G53 were never set, so they stay False,
            ' G4 cannot match, and G5 to G8/9 decide.
            GoTo PROCEED
        End If
        Dim G37 As Boolean
        Dim G26 As Boolean
        Dim G53 As Boolean
        Dim aMed As Boolean
        Dim aCross As Boolean
        ' All three gradings and both Atterberg checks run before any decision, so every failure
        ' reason is added to StabWhy, not only the first.
        G53 = Grading53(StabWhy, Pas53000, Pas37500, Pas19000, Pas04750, Pas02000, Pas00425, Pas00075)
        G37 = Grading37(StabWhy, Pas37500, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, Pas00425, Pas00075)
        G26 = Grading26(StabWhy, Pas26500, Pas19000, Pas13200, Pas04750, Pas02000, Pas00425, Pas00075)
        aCross = AttLims(StabWhy, "G2/G3/G4", LL, PI, LS, 25, 6, 3)
        aMed = ColtoG123(StabWhy, RockType, FACTDry, FACTwet, ACV, Flakiness, "G1/G2/G3", CoarSand)
        ' A coarse sand ratio outside 35-50 rules out G1 to G3 regardless of grading.
        If Outside(CoarSand, 35, 50, why, "Coarse Sand Ratio") Then
            StabWhy = StabWhy + vbCrLf + "G1-G3 failed on " + why
        ElseIf G37 And AttLims(StabWhy, "G1", LL, PI, LS, 25, 5, 2) And aMed Then
            G = "G1"
        ElseIf G37 And aCross And aMed Then
            G = "G2 / G3(37.5)"
        ElseIf G26 And aCross And aMed Then
            G = "G3(26.5)"
        End If
PROCEED:
        If G > "" Then GoTo PROC_EXIT
        ' Rsn now holds the crushing status, not reasons. Option Compare Text makes the "Crushed"
        ' and "Uncrushed" comparisons case-insensitive.
        Rsn = CrushingStatus(Rsn) : Dim Crush2 As Boolean
        Crush2 = ColtoG4(StabWhy, RockGroup, Durability, PassAfterDMI, CBR98, Swell, Flakiness)
        ' Crushed material is tried against the 26.5 mm grading before the 37.5 mm one. Only
        ' uncrushed material can use the 53 mm grading.
        If aCross And Crush2 And G26 And Rsn = "Crushed" Then
            G = "G4 (26.5)"
        ElseIf aCross And Crush2 And G37 And Rsn = "Crushed" Then
            G = "G4 (37.5)"
        ElseIf aCross And Crush2 And G53 And Rsn = "Uncrushed" Then
            G = "G4"
        End If
        If G > "" Then GoTo PROC_EXIT
        ' G5 to G8/9 are tried in order. G is cleared after each failure so a value left by a
        ' failed check is never returned.
        If Not ColtoG5(StabWhy, G, Rsn, Pas63000, Pas53000, Pas02000, GM, LL, PI, LS, CBR95, Swell, FACTwet, RockGroup) Then
            G = ""
            If Not ColtoG6(StabWhy, G, Rsn, Pas63000, GM, PI, LS, CBR95, Swell, FACTwet, RockGroup) Then
                G = ""
                If Not ColtoG7(StabWhy, G, Rsn, CBR93, Swell, GM, PI, FACTwet, LS, RockGroup) Then
                    G = ""
                    Dim C As Boolean
                    C = ColtoG8_9(StabWhy, G, CBR93, Swell, GM, PI, FACTwet, LS, RockGroup)
                    If Not C Then
                        G = ""
                    End If
                End If
            End If
        End If
PROC_EXIT:
        ' "--" means no G class was met.
        If G = "" Then G = "--"
        Reason = StabWhy
        Return (G)
PROC_ERR:
        ' An error replaces all accumulated reasons with the error text.
        StabWhy = ErrorToString()
        MsgBox(StabWhy, vbInformation, "Error in Function COLTO!")
        G = "Error"
        Resume PROC_EXIT
        Resume
    End Function
    'Durability added to all classes
    'GM needed for sure in some classes
    'LL, PI, FACT wet and PassAfterDMI needed in some classes
    Private Function AttLims(ByRef Rsn As String, ByVal Gr As String, ByVal LL As Single, ByVal PI As Single, ByVal LS As Single, ByVal LL1 As Integer, ByVal PI1 As Integer, ByVal LS1 As Integer) As Boolean
        ' The limits are inclusive: with LL1=25, an LL of exactly 25 passes. The first limit
        ' exceeded is the only one reported.
        If LL > LL1 Then
            why = "LL=" & LL & " > " & LL1
        ElseIf PI > PI1 Then
            why = "PI=" & PI & " > " & PI1
        ElseIf LS > LS1 Then
            why = "LS=" & LS & " > " & LS1
        Else
            Return True
        End If
L0:
        Rsn = Rsn + vbCrLf + Gr + " Atterberg Limits failed on " + why
        Exit Function
PROC_ERR:
        MsgBox(ErrorToString(), vbInformation, "Error in Function AttLims!")
        Rsn = "Error " + Err.ToString + ": " + ErrorToString()
        Resume L0
    End Function
    ''' <summary>
    ''' Unlike C12_26, this also checks the 19 mm sieve, at 85-95% passing.
    ''' </summary>
    Private Function Grading26(ByRef Rsn As String, ByVal Pas26500 As Single, ByVal Pas19000 As Single, ByVal Pas13200 As Single, ByVal Pas04750 As Single, ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single) As Boolean
        'Pas37500 should already have been found to be 100%. Check if 26.5mm is OK:
        'Returns True for 26.5mm sieve grading OK!
        If Outside(Pas26500, 100, 100, why, "26.5 mm sieve") Then
        ElseIf Outside(Pas19000, 85, 95, why, "19 mm sieve") Then
        ElseIf Outside(Pas13200, 71, 84, why, "13.2 mm sieve") Then
        ElseIf Outside(Pas04750, 42, 60, why, "4.75 mm sieve") Then
        ElseIf Outside(Pas02000, 27, 45, why, "2 mm sieve") Then
        ElseIf Outside(Pas00425, 13, 27, why, "0.425 mm sieve") Then
        ElseIf Outside(Pas00075, 5, 12, why, "0.075 mm sieve") Then
        Else
            Return True
        End If
L0:
        Rsn = Rsn + vbCrLf + "26.5mm Grading (G3; G4 Crushed) failed on " + why
        Exit Function
PROC_ERR:
        MsgBox(ErrorToString(), vbInformation, "Error in Function Grading26!")
        Rsn = "Error " + Err.ToString + ": " + ErrorToString()
        Resume L0
        Resume
    End Function
    'Grading37 limits the task to only the G1-3 criteria:
    Private Function Grading37(ByRef Rsn As String, ByVal Pas37500 As Single, ByVal Pas26500 As Single, ByVal Pas19000 As Single, ByVal Pas13200 As Single, ByVal Pas04750 As Single, ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single) As Boolean
        'Like LL in this example must read only the first and most relevant grading curve for a specific Loc. ie look at the Top layer only and thereafter the following underlying layers only if the Top layer qualifies for G1-3 or G4:
        'Returns True for 37.5mm sieve grading OK!
        'If any other check fails then the functions must return false and call in this function to assess the grading for the top layer only and if false then assume that other grading check has no merit to calculate.
        'G1-3 are excludes G2 which has more stringent grading requirements. therefore include G2 with G1-3 here
        If Outside(Pas37500, 100, 100, why, "37.5 mm sieve") Then
        ElseIf Outside(Pas26500, 84, 94, why, "26.5 mm sieve") Then
        ElseIf Outside(Pas19000, 71, 84, why, "19 mm sieve") Then
        ElseIf Outside(Pas13200, 59, 75, why, "13.2 mm sieve") Then
        ElseIf Outside(Pas04750, 36, 53, why, "4.75 mm sieve") Then
        ElseIf Outside(Pas02000, 23, 40, why, "2 mm sieve") Then
        ElseIf Outside(Pas00425, 11, 24, why, "0.425 mm sieve") Then
        ElseIf Outside(Pas00075, 4, 12, why, "0.075 mm sieve") Then
        Else
            Return True
        End If
L0:
        Rsn = Rsn + vbCrLf + "37.5 mm Grading (G1-G3; G4 Crushed) failed on " + why
        Exit Function
PROC_ERR:
        MsgBox(ErrorToString(), vbInformation, "Error in Function Grading37!")
        Rsn = "Error " + Err.ToString + ": " + ErrorToString()
        Resume L0
        Resume
    End Function
    'G1-3 are excludes G2 which has more stringent grading requirements
    Private Function Grading53(ByRef Rsn As String, ByVal Pas53000 As Single, ByVal Pas37500 As Single, ByVal Pas19000 As Single, ByVal Pas04750 As Single, ByVal Pas02000 As Single, ByVal Pas00425 As Single, ByVal Pas00075 As Single) As Boolean
        'Must check if the loop accepted 53mm as a higher sieve.
        'If G4 does not pass 53 then 37.5 has a chance and it also has a chance if 37.5mm layer Top fails G1-3
        'Like LL this and G1-3 uses the first curve which means top layer first and then underlying layers in turn if SPLIT criteria are met
        'Returns True for 53mm sieve grading OK!
        If Outside(Pas53000, 100, 100, why, "53 mm sieve") Then
        ElseIf Outside(Pas37500, 85, 100, why, "37.5 mm sieve") Then
        ElseIf Outside(Pas19000, 60, 90, why, "19 mm sieve") Then
        ElseIf Outside(Pas04750, 30, 65, why, "4.75 mm sieve") Then
        ElseIf Outside(Pas02000, 20, 50, why, "2 mm sieve") Then
        ElseIf Outside(Pas00425, 10, 30, why, "0.425 mm sieve") Then
        ElseIf Outside(Pas00075, 5, 15, why, "0.075 mm sieve") Then
        Else
            Return True
        End If
L0:
        Rsn = Rsn + vbCrLf + "53 mm Grading (G4 Uncrushed) failed on " + why
        Exit Function
PROC_ERR:
        MsgBox(ErrorToString(), vbInformation, "Error in Function Grading53!")
        Rsn = "Error " + Err.ToString + ": " + ErrorToString()
        Resume L0
        Resume
    End Function
    'List of include constraints:
    'LL <= 25, PI <= 6, LS <= 3
    'Flakiness<=35
    'Coarse sand ratio: 100*(Passing 2.0-Passing 0.425)/Pass2.0: min 35 & max 50
    'Crush FACT >= 110kN, ACV <= 29, FACT/2 (so-called wet FACT) >= 50 or 75*FACTdry for granodiorites
    Public Function ColtoG123(ByRef Rsn As String, ByVal RockType As Integer, ByVal FACTDry As Single, ByVal FACTwet As Single, ByVal ACV As Single, ByVal Flakiness As Single, ByVal ReqColto As String, ByVal CoarSand As Integer) As Boolean
        Dim ACVMax As Single
        Dim FACTWet1 As Single
        Dim FACTDry1 As Single
        Dim WetDry As String = ""
        ' RockType selects the strength limits: 0 gives 110 kN and ACV 29, 1 gives 140 kN and ACV
        ' 27, 2 gives 200 kN and ACV 21, 3 gives 180 kN, a fixed 125 kN wet and ACV 24.
        Select Case RockType
            Case 0
                FACTDry1 = 110
                ' The wet limit scales with the measured dry value. For example, FACTDry=160 gives
                ' a required wet FACT of 120 kN.
                FACTWet1 = FACTDry * 75 / 100
                WetDry = " (dry*75%)"
                ACVMax = 29
            Case 1
                FACTDry1 = 140
                FACTWet1 = FACTDry * 75 / 100
                WetDry = " (dry*75%)"
                ACVMax = 27
            Case 2
                FACTDry1 = 200
                FACTWet1 = FACTDry * 70 / 100
                WetDry = " (dry*70%)"
                ACVMax = 21
            Case 3
                FACTDry1 = 180 : FACTWet1 = 125 : ACVMax = 24
            Case Else
                ' An unknown RockType skips every test and fails the check.
                why = "Program ERROR! RockType=" & RockType
                GoTo L0
        End Select
        ' Only the first failing measure is reported, in the order dry FACT, wet FACT, ACV,
        ' Flakiness, coarse sand.
        If FACTDry < FACTDry1 Then
            why = "10% FACT Dry= " & FACTDry & " < " & FACTDry1 & " kN"
        ElseIf FACTwet < FACTWet1 Then
            why = "10% FACT Wet= " & FACTwet & " < " & FACTWet1 & " kN" & WetDry
        ElseIf ACV > ACVMax Then
            why = "ACV= " & ACV & " > " & ACVMax & "%"
        ElseIf Flakiness > 35 Then
            why = "Flakiness Index= " & Flakiness & " < 35 or > 50"
        ElseIf Outside(CoarSand, 35, 50, why, "Coarse Sand Ratio") Then
        Else
            Return True
        End If
L0:
        Rsn = Rsn + vbCrLf + ReqColto + " failed on " + why
        Return False
PROC_ERR:
        MsgBox(ErrorToString(), vbInformation, "Error in Function Colto123!")
        Rsn = "Error " + Err.ToString + ": " + ErrorToString()
        Resume L0
        Resume
    End Function
#End Region

End Class
