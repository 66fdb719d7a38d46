' Applies pass/fail grading rules to a tested sample: granular classes G4 to G9 from durability,
' CBR, swell, grading modulus, plasticity and sieve results, and cemented classes C1 to C4 from
' the untreated class, UCS and ITS. Each classifier walks an ordered chain of limits and stops at
' the first one broken. It writes that limit's text into the non-local why variable, then reaches
' a failed label that appends "<class> failed on <why>" to the ByRef Rsn log and usually sets the
' ByRef COLTO to "--". A pass sets COLTO to a class label, sometimes chosen by COLTO's incoming
' value and the crushing status from CrushingStatus. Option Compare Text makes every string
' comparison here case-insensitive, including the COLTO and Crush matches.
Option Compare Text
Option Strict Off
Option Explicit On

Imports ADODB
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Public Class frmTestClassify3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks G4 limits. A rock-group-specific Durability Mill limit and fines-after-milling limit
    ''' come first, then CBR at 98%, swell and flakiness. Group 7 allows up to 480 and 40, and group
    ''' 5 skips the durability checks. Only Rsn is updated on failure, since no COLTO argument is
    ''' taken. Example: group 0 with Durability 130 appends "G4 failed on Durability Mill Index=130
    ''' &gt; 125".
    ''' </summary>
    Function ColtoG4(ByRef Rsn As String, ByVal RockGroup As Integer, ByVal Durability As Single, ByVal PassAfterDMI As Single, ByVal CBR98 As Single, ByVal Swell As Single, ByVal Flakiness As Single) As Boolean
        Dim sgs As Boolean
        On Error GoTo ErrHand

        ' Any group outside 0 to 7 reaches Case Else and fails, so an unexpected code never passes
        ' without checks.
        Select Case RockGroup
            Case 0 'Basalt/Dolerite
                If Durability > 125 Then
                    why = "Durability Mill Index=" & Durability & " > 125"
                    GoTo failed
                End If
                If PassAfterDMI > 35 Then
                    why = "% Passing 0,425mm Sieve After Durability Mill Test=" & PassAfterDMI & " > 35"
                    GoTo failed
                End If
            Case 1, 2 'Quartzite / Sandstone
                If Durability > 420 Then
                    why = "Durability Mill Index=" & Durability & " > 420"
                    GoTo failed
                End If
                If PassAfterDMI > 35 Then
                    why = "% Passing 0,425mm Sieve After Durability Mill Test=" & PassAfterDMI & " > 35"
                    GoTo failed
                End If
            Case 3, 4, 6 'Conglomerate /Grit / Greywacke
                If Durability > 125 Then
                    why = "Durability Mill Index=" & Durability & "  > 125"
                    GoTo failed
                End If
                If PassAfterDMI > 35 Then
                    why = "% Passing 0,425mm Sieve After Durability Mill Test=" & PassAfterDMI & " > 35"
                    GoTo failed
                End If
            ' Group 5 checks nothing here. Its mudrock strength requirement is the FACTwet test
            ' inside ColtoG5, ColtoG6, ColtoG7 and ColtoG8_9.
            Case 5 'Mudrock: Skip over the Durability test to the MCV test for the 10% FACT (Wet)
            Case 7 'Chert 
                If Durability > 480 Then
                    why = "Durability Mill Index=" & Durability & " > 480"
                    GoTo failed
                End If
                If PassAfterDMI > 40 Then
                    why = "% Passing 0,425mm Sieve After Durability Mill Test=" & PassAfterDMI & " > 40"
                    GoTo failed
                End If
            Case Else
                why = "Program ERROR! RockGroup=" & RockGroup
                GoTo failed
        End Select

        sgs = True 'temporarily conclude its OK

        'Make the final decision
        If CBR98 < 80 Then
            ' Each failing branch only sets why. With no GoTo, control leaves the If and drops
            ' into the failed label below, so the order of these tests decides which single reason
            ' is reported.
            why = "CBR98=" & CBR98 & " < 80"
        ElseIf Swell > 0.2 Then
            why = "Swell=" & VB6.Format(Swell, "0.00") & "% > 0.2%"
        ElseIf Flakiness > 35 Then
            why = "Flakiness Index > 35"
        Else
            ' Reached only when all three final limits hold. For example, CBR98 85, Swell 0.1 and
            ' Flakiness 20 return True with Rsn untouched.
            sgs = True
            Return sgs
        End If

' Shared exit for every G4 failure. The reason goes on a new line after whatever Rsn already
' holds.
failed:
        Rsn = Rsn & vbCrLf & "G4 failed on " & why
        Return False

' Here Rsn is replaced by the error text rather than appended to, so reasons gathered earlier are
' dropped.
ErrHand:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function C4RockGroup!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        ' When blnErrContinue is set, it is cleared and execution resumes at failed, so the error
        ' counts as a G4 failure. Otherwise Resume reruns the statement that raised the error.
        If blnErrContinue Then ' check whether the Continue button was responsible for the error
            blnErrContinue = False
            Resume failed ' resume the "On Error GoTo failed" point
        Else
            Resume ' restart procedure
        End If
    End Function

    ''' <summary>
    ''' Checks G5 limits: AttLims with 30, 10 and 5, then CBR at 95%, swell, 20-70% passing 2 mm,
    ''' grading modulus 1.5-2.5, LS and mudrock FACT. A pass labels COLTO by the sieve size that
    ''' must pass fully.
    ''' </summary>
    Private Function ColtoG5(ByRef Rsn As String, ByRef COLTO As String, ByVal Crush As String, ByVal Pas63000 As Single, ByVal Pas53000 As Single, ByVal Pas02000 As Single, ByVal GM As Single, ByVal LL As Single, ByVal PI As Single, ByVal LS As Single, ByVal CBR95 As Single, ByVal Swell As Single, ByVal FACTwet As Single, ByVal RockGroup As Integer) As Boolean

        ' A False from AttLims below returns at once and bypasses failed, so this function appends
        ' nothing to Rsn and leaves COLTO as it was.
        On Error GoTo ErrHand

        'Grading Modulus  1.5 - 2.5
        If AttLims(Rsn, "G5", LL, PI, LS, 30, 10, 5) = False Then Return False

        ' As in G4, a failing ElseIf only sets why and falls through to failed. Outside also
        ' writes why when the 2 mm value is out of range.
        If CBR95 < 45 Then
            why = "CBR95=" & CBR95 & " < 45%"
        ElseIf Swell > 0.5 Then
            why = "Swell=" & Swell & " > 0.5%"
        ElseIf Outside(Pas02000, 20, 70, why, "2 mm sieve") Then
            'do nothing
        ElseIf GM > 2.5 Then
            why = "Grading Modulus=" & GM & "% > 2.5%"
        ElseIf GM < 1.5 Then
            why = "Grading Modulus=" & GM & "% < 1.5%"
        ElseIf LS > 5 Then
            why = "LS=" & LS & " > 5%"
        Else
            ' Mudrock must also reach a wet 10% FACT of 90 kN. Other rock groups skip this test.
            If RockGroup = 5 Then 'Mudrock
                If FACTwet < 90 Then
                    why = "Mudrock 10% FACT (Wet)=" & FACTwet & " < 90 kN"
                    GoTo failed
                End If
            End If
            ' A crushed sample that is unlabelled or labelled "G5 (53 Crushed)" must pass 100%
            ' through 53 mm. Every other sample is judged on 63 mm. Example: Pas53000 99.5 sets
            ' why to "53 mm sieve=99.5 < 100%" and fails.
            If Crush = "Crushed" And (COLTO = "G5 (53 Crushed)" Or COLTO = "") Then
                If Outside(Pas53000, 100, 100, why, "53 mm sieve") = False Then
                    COLTO = "G5 (53)"
                Else
                    GoTo failed
                End If
            Else
                If Outside(Pas63000, 100, 100, why, "63 mm sieve") = False Then
                    COLTO = "G5 (63)"
                Else
                    GoTo failed
                End If
            End If
            ' A failed sieve test goes to the failed label, so COLTO holds the sieve-qualified
            ' G5 label here.
            Return COLTO > ""
        End If

' Appends the G5 reason and marks COLTO "--" so the caller sees the sample as unclassed.
failed:
        Rsn = Rsn & vbCrLf & "G5 failed on " & why
        COLTO = "--"
        Return False

' Same recovery as the other classifiers: Rsn is overwritten, then execution either resumes at
' failed or retries the statement.
ErrHand:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G5!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        If blnErrContinue Then ' check whether the Continue button was responsible for the error
            blnErrContinue = False
            Resume failed ' resume the "On Error GoTo failed" point
        Else
            Resume ' restart procedure
        End If

    End Function

    ''' <summary>
    ''' Checks G6 limits: LS, a PI ceiling tied to grading modulus, CBR at 95%, swell, grading
    ''' modulus 1.2-2.6 and mudrock FACT. Failures fall through to failed as in G5.
    ''' </summary>
    Private Function ColtoG6(ByRef Rsn As String, ByRef COLTO As String, ByVal Crush As String, ByVal Pas63000 As Single, ByVal GM As Single, ByVal PI As Single, ByVal LS As Single, ByVal CBR95 As Single, ByVal Swell As Single, ByVal FACTwet As Single, ByVal RockGroup As Integer) As Boolean

        On Error GoTo ErrHand

        ' The PI test fails only when both parts hold. With GM 1.5 the second bound is 13, so PI
        ' 14 fails while PI 13 passes.
        If LS > 5 Then
            why = "LS=" & LS & " > 5%"
        ElseIf PI > 12 And PI > 2 * GM + 10 Then
            why = "(PI>12 And PI>2*GM+10)"
        ElseIf CBR95 < 25 Then
            why = "CBR95=" & CBR95 & " < 25%"
        ElseIf Swell > 1 Then
            why = "Swell=" & Swell & " > 1%"
        ElseIf GM > 2.6 Then
            why = "Grading Modulus=" & GM & "% > 2.6%"
        ElseIf GM < 1.2 Then
            why = "Grading Modulus=" & GM & "% < 1.2%"
        Else
            If RockGroup = 5 Then 'Mudrock
                If FACTwet < 90 Then
                    why = "Mudrock 10% FACT (Wet)=" & FACTwet & " < 90 kN"
                    GoTo failed
                End If
            End If

            ' A crushed sample that is unlabelled or labelled "G6 (63 Crushed)" becomes "G6 (63)"
            ' only if 100% passes 63 mm. Every other sample becomes "G6 (#)".
            If Crush = "Crushed" And (COLTO = "G6 (63 Crushed)" Or COLTO = "") Then
                ' A failed 63 mm check here does not go to failed, so COLTO keeps its incoming
                ' value. An empty COLTO then returns False with no reason appended, and "G6 (63
                ' Crushed)" returns True unchanged.
                If Outside(Pas63000, 100, 100, why, "63 mm sieve") = False Then
                    COLTO = "G6 (63)"
                End If
            Else
                COLTO = "G6 (#)"
            End If

            Return COLTO > ""
        End If
' Failure exit: appends the G6 reason and sets COLTO to "--".
failed:
        Rsn = Rsn & vbCrLf & "G6 failed on " & why
        COLTO = "--"
        Return False

ErrHand:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G6!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        If blnErrContinue Then ' check whether the Continue button was responsible for the error
            blnErrContinue = False
            Resume failed ' resume the "On Error GoTo failed" point
        Else
            Resume ' restart procedure
        End If


    End Function

    ''' <summary>
    ''' Checks G7 limits: CBR at 93%, swell, grading modulus 0.75-2.7, a PI ceiling of 3 x GM + 10,
    ''' LS and, for mudrock, a 60 kN wet FACT.
    ''' </summary>
    Private Function ColtoG7(ByRef Rsn As String, ByRef COLTO As String, ByVal Crush As String, ByVal CBR93 As Single, ByVal Swell As Single, ByVal GM As Single, ByVal PI As Single, ByVal FACTwet As Single, ByVal LS As Single, ByVal RockGroup As Integer) As Boolean

        On Error GoTo ErrHand

        'GM 0.75 - 2.7
        If CBR93 < 15 Then
            why = "CBR93=" & CBR93 & " < 15%"
        ElseIf Swell > 1.5 Then
            why = "Swell=" & Swell & " > 1.5%"
        ElseIf GM > 2.7 Then
            why = "Grading Modulus=" & GM & "% > 2.7%"
        ElseIf GM < 0.75 Then
            why = "Grading Modulus=" & GM & "% < 0.75%"
        ElseIf PI > 12 And PI > 3 * GM + 10 Then
            ' Example: GM 1.0 gives a bound of 13, so PI 14 fails here while PI 13 passes.
            why = "G7 failed on (PI>12 And PI>3*GM+10)"
        ElseIf LS > 7 Then
            why = "LS=" & LS & " > 7%"
        Else
            ' The label is set before the mudrock check. If that check fails, failed overwrites it
            ' with "--".
            If Crush = "Crushed" And (COLTO = "G7 (75 Crushed)" Or COLTO = "") Then
                COLTO = "G7 (75)"
            Else
                COLTO = "G7 (#)"
            End If
            If RockGroup = 5 Then 'Mudrock
                If FACTwet < 60 Then
                    why = "Mudrock 10% FACT (Wet)=" & FACTwet & " < 60 kN"
                    GoTo failed
                End If
            End If
            Return True
        End If

' Appends the G7 reason and clears the label to "--".
failed:
        Rsn = Rsn & vbCrLf & "G7 failed on " & why
        COLTO = "--"
        Return False

ErrHand:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G7!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        If blnErrContinue Then ' check whether the Continue button was responsible for the error
            blnErrContinue = False
            Resume failed ' resume the "On Error GoTo failed" point
        Else
            Resume ' restart procedure
        End If

    End Function

    ''' <summary>
    ''' Checks the shared G8/G9 limits: LS, grading modulus 0.75-2.7, PI ceiling, swell and mudrock
    ''' FACT. CBR93 then separates G8 (at least 10) from G9 (at least 7). The incoming COLTO picks
    ''' what is tested: "G8", "G9", or empty for both.
    ''' </summary>
    Function ColtoG8_9(ByRef Rsn As String, ByRef COLTO As String, ByVal CBR93 As Single, ByVal Swell As Single, ByVal GM As Single, ByVal PI As Single, ByVal FACTwet As Single, ByVal LS As Single, ByVal RockGroup As Integer) As Boolean

        On Error GoTo ErrHand

        'GM 0.75 - 2.7
        If LS > 7 Then
            why = "LS=" & LS & " > 7%"
        ElseIf GM > 2.7 Then
            why = " Grading Modulus=" & GM & "% > 2.7%"
        ElseIf GM < 0.75 Then
            why = " Grading Modulus=" & GM & "% < 0.75%"
        ElseIf PI > 12 And PI > 3 * GM + 10 Then
            why = "(PI>12 And PI>3*GM+10)"
        ElseIf Swell > 1.5 Then
            why = "Swell=" & VB6.Format(Swell, "0.00") & "% > 1.5%"
        Else
            If RockGroup = 5 Then 'Mudrock
                If FACTwet < 60 Then
                    why = "Mudrock 10% FACT (Wet)=" & FACTwet & " < 60 kN"
                    GoTo failed
                End If
            End If

            ' A passing CBR93 changes COLTO to "G8 #", so the G9 block below is skipped. When
            ' COLTO starts empty, a CBR93 below 10 goes on to the G9 test.
            If COLTO = "G8" Or COLTO = "" Then
                ' Traces with COLTO empty: CBR93 12 gives "G8 #". CBR93 8 records the G8 reason
                ' but carries on and passes as "G9 #". CBR93 5 fails both tests.
                If CBR93 < 10 Then
                    why = "CBR93=" & CBR93 & "% < 10%"
                    ' Only an explicit G8 request fails here. With COLTO empty, the G9 test still
                    ' gets its chance.
                    If COLTO = "G8" Then GoTo failed
                Else
                    COLTO = "G8 #"
                End If
            End If

            If COLTO = "G9" Or COLTO = "" Then
                If CBR93 < 7 Then
                    why = " CBR93=" & CBR93 & "% < 7%"
                    GoTo failed
                Else
                    COLTO = "G9 #"
                End If
            End If
            Return True
        End If

failed:
        ' The reason names the class being tested when COLTO holds one, e.g. "G8 failed on
        ' CBR93=9% < 10%" for COLTO "G8" and CBR93 9. An empty COLTO gives "G8/G9 failed on
        ' CBR93=5% < 7%" for CBR93 5.
        If COLTO > "" Then
            Rsn = Rsn & vbCrLf & COLTO & " failed on " & why
        Else
            Rsn = Rsn & vbCrLf & "G8/G9 failed on " & why
        End If
        COLTO = "--"
        Return False

' Same recovery pattern: Rsn is replaced by the error text, then execution resumes at failed or
' retries.
ErrHand:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function G89!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        If blnErrContinue Then ' check whether the Continue button was responsible for the error
            blnErrContinue = False
            Resume failed ' resume the "On Error GoTo failed" point
        Else
            Resume ' restart procedure
        End If

    End Function

    ''' <summary>
    ''' Reports whether a percent-passing value lies outside Lower..Upper, with both bounds
    ''' inclusive. It writes the matching message into Why, or clears Why when the value is inside.
    ''' Example: Siv 15 with bounds 20 and 70 gives "2 mm sieve=15 &lt; 20%". Equal bounds such as
    ''' 100 and 100 demand exactly that value.
    ''' </summary>
    Private Function Outside(ByVal Siv As Single, ByVal Lower As Single, ByVal Upper As Single, ByRef Why As String, ByVal Siz As String) As Boolean
        Outside = False
        If Siv < Lower Then
            Outside = True
            Why = Siz & "=" & Siv & " < " & Lower & "%"
        ElseIf Siv > Upper Then
            Outside = True
            Why = Siz & "=" & Siv & " > " & Upper & "%"
        Else
            Outside = False
            Why = ""
        End If
    End Function

    ''' <summary>
    ''' Saves the window state through SaveWindowState, with myFormNo, each time the form loses
    ''' activation.
    ''' </summary>
    Private Sub frmTestClassify_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        Call SaveWindowState(Me, "", myFormNo)
    End Sub

    ''' <summary>
    ''' Uses the stored TRH14 reason when one exists. Otherwise it takes the textbox text and keeps
    ''' it in TRH14Reason for later double-clicks.
    ''' </summary>
    Private Sub txtTRH14Why_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTRH14Why.DoubleClick
        If TRH14Reason = "" Then TRH14Reason = txtTRH14Why.Text
        MsgBox(TRH14Reason, MsgBoxStyle.Information, "Reason for TRH14 Classification")
    End Sub

    ''' <summary>
    ''' Same caching as the TRH14 box, using COLTOReason and the COLTO reason textbox.
    ''' </summary>
    Private Sub txtCOLTOWhy_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCOLTOWhy.DoubleClick
        If COLTOReason = "" Then COLTOReason = txtCOLTOWhy.Text
        MsgBox(COLTOReason, MsgBoxStyle.Information, "Reason for COLTO Classification")
    End Sub

    ''' <summary>
    ''' Rebuilds the caption from what Parse returns for the current caption, followed by the form
    ''' number and the sample text, so the title follows the sample index as it changes.
    ''' </summary>
    Private Sub txtSampleIX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub

    ''' <summary>
    ''' Derives the crushing status from the material description and asks the user only when
    ''' neither word appears in it.
    ''' </summary>
    Function CrushingStatus(ByVal Matl As String) As String
        CrushingStatus = ""
        ' Order matters here. "Uncrushed" also contains "crush", so the first test marks it
        ' Crushed and the next line overrides that. Example: "Uncrushed gravel" ends as Uncrushed,
        ' and "Crushed stone" stays Crushed.
        If InStr(Matl, "Crush", CompareMethod.Text) Then CrushingStatus = "Crushed"
        If InStr(Matl, "Uncrush", CompareMethod.Text) Then CrushingStatus = "Uncrushed"
        If InStr(Matl, "Un-crush", CompareMethod.Text) Then CrushingStatus = "Uncrushed"
        If CrushingStatus = "" Then
            Msg = "Is this a Crushed sample?"
            Msg = Msg & vbLf & "No = Uncrushed"
            Msg = Msg & vbLf
            Msg = Msg & vbLf & "(Tip: Avoid this question by including the letters ""Crush"" or ""Uncrush"""
            Msg = Msg & vbLf & "in the Description column for the Sample in the Sample Register)"
            Hed = "For COLTO G4/G7 Is: " & txtSampleIX.Text & " a Crushed Sample?"
            ' DefaultButton2 makes No the default, so pressing Enter records Uncrushed.
            If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, Hed) Then
                CrushingStatus = "Crushed"
            Else
                CrushingStatus = "Uncrushed"
            End If
        End If
    End Function

    ''' <summary>
    ''' Checks C1. The untreated class must be G1 or G2 and LLtx must read "SP". UCS97 must lie in
    ''' 4000-6000 kPa and UCS100 in 6000-12000 kPa, both inclusive.
    ''' </summary>
    Function ColtoC1(ByRef COLTO As String, ByRef Rsn As String, ByVal GClass As String, ByVal LLtx As String, ByVal UCS100 As Single, ByVal UCS97 As Single) As Boolean
        On Error GoTo ErrHand

        'If G2 then UCS100 typically 6 to 12 MPa with UCS97 4 to 6 MPa, LL=SP
        If GClass = "G2" Or GClass = "G1" Then
            ' The first breached limit sets why and control drops into failed, so only that one is
            ' reported.
            If LLtx <> "SP" Then
                why = "LL is not = SP"
            ElseIf UCS97 < 4000 Or UCS97 > 6000 Then
                why = "UCS97= " & UCS97 & " < 4000 Or > 6000 kPa"
            ElseIf UCS100 < 6000 Or UCS100 > 12000 Then
                why = "UCS100= " & UCS100 & " < 6000 Or > 12000 kPa"
            Else
ok:
                ColtoC1 = True
                COLTO = "C1"
                Exit Function
            End If
        Else
            why = "Preceding Untreated Sample's Class=" & GClass & " > G2"
        End If

failed:
        ' The reason is prefixed with COLTO's incoming value before COLTO is replaced by "--".
        Rsn = Rsn & vbCrLf & COLTO & " failed on " & why
        ColtoC1 = False
        COLTO = "--"

        Exit Function
' Error path shared with the other classifiers: message box, Rsn overwritten, then resume at
' failed or retry.
ErrHand:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function ColtoC1!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        If blnErrContinue Then ' check whether the Continue button was responsible for the error
            blnErrContinue = False
            Resume failed ' resume the "On Error GoTo failed" point
        Else
            Resume ' restart procedure
        End If
    End Function

    ''' <summary>
    ''' Checks C2. The class number must not exceed 4 and LLtx must be "SP". UCS97 must lie in
    ''' 2000-4000 kPa and UCS100 in 3000-6000 kPa, both inclusive.
    ''' </summary>
    Function ColtoC2(ByRef COLTO As String, ByRef Rsn As String, ByVal GClass As String, ByVal LLtx As String, ByVal UCS100 As Single, ByVal UCS97 As Single) As Boolean
        ' The class is compared as a number, using Val on what Parse returns for GClass and "G".
        On Error GoTo ErrHand

        'If G4 then UCS100 typically 3 to 6 MPa
        'If G3 then UCS100 typically 4 to 8 MPa
        If Val(Parse(GClass, "G")) > 4 Then
            why = "Untreated Material Class=" & GClass & " > G4"
        ElseIf LLtx <> "SP" Then
            why = "LL is not = SP"
        ElseIf UCS97 < 2000 Or UCS97 > 4000 Then
            why = "UCS97= " & UCS97 & " < 2000 OR > 4000 kPa"
        ElseIf UCS100 < 3000 Or UCS100 > 6000 Then
            why = "UCS100= " & UCS100 & " < 3000  OR > 6000 kPa"
        Else
ok:
            ColtoC2 = True
            COLTO = "C2"
            Exit Function
        End If

failed:
        ' As in C1, the reason carries COLTO's incoming value before COLTO becomes "--".
        Rsn = Rsn & vbCrLf & COLTO & " failed on " & why
        ColtoC2 = False
        COLTO = "--"

        Exit Function
ErrHand:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function ColtoC2!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        If blnErrContinue Then ' check whether the Continue button was responsible for the error
            blnErrContinue = False
            Resume failed ' resume the "On Error GoTo failed" point
        Else
            Resume ' restart procedure
        End If
    End Function

    ''' <summary>
    ''' Checks C3 after a class-number ceiling of 7. LL must be at most 6, UCS97 within 1000-2000
    ''' kPa, UCS100 within 1500-3000 kPa and ITS100 at least 200.
    ''' </summary>
    Function ColtoC3(ByRef COLTO As String, ByRef Rsn As String, ByVal GClass As String, ByVal LL As Single, ByVal UCS100 As Single, ByVal UCS97 As Single, ByVal ITS100 As Single) As Boolean
        On Error GoTo ErrHand

        If Val(Parse(GClass, "G")) > 7 Then
            why = "Untreated Material Classification= " & GClass & " > G6"
        ElseIf LL > 6 Then
            why = "LL > 6"
        ElseIf UCS97 < 1000 Or UCS97 > 2000 Then
            why = "UCS97= " & UCS97 & " < 1000 OR > 2000 kPa"
        ElseIf UCS100 < 1500 Or UCS100 > 3000 Then
            why = "UCS100= " & UCS100 & " < 1500 OR > 3000 kPa"
        ElseIf ITS100 < 200 Then
            why = "ITS100= " & ITS100 & "< 200"
        Else
            ColtoC3 = True
            COLTO = "C3"
            ' Only a GClass of exactly "7" yields "C3 $" instead of "C3".
            If GClass = "7" Then COLTO = "C3 $"
ok:
            Exit Function
        End If

failed:
        ' Failure exit: the reason is appended and COLTO is set to "--".
        Rsn = Rsn & vbCrLf & COLTO & " failed on " & why
        ColtoC3 = False
        COLTO = "--" 'not classifiable

        Exit Function

ErrHand:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function ColtoC3!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        If blnErrContinue Then ' check whether the Continue button was responsible for the error
            blnErrContinue = False
            Resume failed ' resume the "On Error GoTo failed" point
        Else
            Resume ' restart procedure
        End If
    End Function

    ''' <summary>
    ''' Applies the same checks as C3 but with half its UCS ranges: UCS97 500-1000 kPa and UCS100
    ''' 750-1500 kPa.
    ''' </summary>
    Function ColtoC4(ByRef COLTO As String, ByRef Rsn As String, ByVal GClass As String, ByVal LL As Single, ByVal UCS100 As Single, ByVal UCS97 As Single, ByVal ITS100 As Single) As Boolean
        On Error GoTo ErrHand
        If Val(Parse(GClass, "G")) > 7 Then
            why = "Untreated Material Classification= " & GClass & " > G6"
        ElseIf LL > 6 Then
            why = "LL > 6"
        ElseIf UCS97 < 500 Or UCS97 > 1000 Then
            why = "UCS97= " & UCS97 & " < 500 OR > 1000 kPa"
        ElseIf UCS100 < 750 Or UCS100 > 1500 Then
            why = "UCS100= " & UCS100 & " < 750 OR > 1500 kPa"
        ElseIf ITS100 < 200 Then
            why = "ITS100= " & ITS100 & " < 200"
        Else
            ColtoC4 = True
            COLTO = "C4"
            ' A GClass of exactly "7" marks the result "C4 $".
            If GClass = "7" Then COLTO = "C4 $"
ok:
            Exit Function
        End If

failed:
        ' Appends the C4 reason under COLTO's incoming value, then sets COLTO to "--".
        Rsn = Rsn & vbCrLf & COLTO & " failed on " & why
        ColtoC4 = False
        COLTO = "--" 'not classifiable

        Exit Function
ErrHand:
        MsgBox(ErrorToString(), MsgBoxStyle.Information, "Error in Function ColtoC4!")
        Rsn = "Error " & Err.ToString & ": " & ErrorToString()
        If blnErrContinue Then ' check whether the Continue button was responsible for the error
            blnErrContinue = False
            Resume failed ' resume the "On Error GoTo failed" point
        Else
            Resume ' restart procedure
        End If
    End Function

End Class
