' Computes asphalt specimen test results from masses, loads and dimensions typed into the form's
' text boxes, and writes each result back as text rounded to three decimals. Leave handlers derive
' txtMassX, txtVolY, txtMTRD and txtVoids from four masses, and a tensile value from load and
' length; the CalcdRice and CalcdITS flags stop them from recomputing. Button handlers average up
' to six bulk densities and compute Marshall stability for two sets of six specimens, and those
' two sets feed an index comparing them. Each specimen's pair of checkboxes is kept mutually
' exclusive and mirrored into txtGroup1 to txtGroup6 as a bit value, with fBusy stopping the two
' directions from feeding back into each other. Voids read the averaged txtBRD, so the bulk
' density calculation has to run before the four masses are left for the voids to be meaningful.
Option Compare Text
Option Strict Off
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.CompilerServices
Partial Public Class frmAsphaltTests
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the derived mass, volume, txtMTRD and voids boxes only when all four masses are
    ''' present. CalcdRice is tested first and set True at the end, so later Leave events skip the
    ''' work while it stays True. Example: A=100, B=1100, C=2000 and D=1400 give X=1000 and
    ''' Y=1400-100-2000+1100=400, so txtMTRD is 2.5; with txtBRD at 2.35 the voids are
    ''' (2.5-2.35)*100/2.5=6.
    ''' </summary>
    Private Sub DataRice_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassA.Leave, txtMassB.Leave, txtMassC.Leave, txtMassD.Leave

        If CalcdRice Then Exit Sub
        If txtMassA.Text = "" Or txtMassB.Text = "" Or txtMassC.Text = "" Or txtMassD.Text = "" Then Exit Sub

        txtMassX.Text = CStr(Math.Round(Val(txtMassB.Text) - Val(txtMassA.Text), 3))
        txtVolY.Text = CStr(Math.Round(Val(txtMassD.Text) - Val(txtMassA.Text) - Val(txtMassC.Text) + Val(txtMassB.Text), 3))
        ' The rounded volume is used as a Boolean, so any nonzero value counts as true; a volume
        ' that rounds to 0 at three decimals leaves txtMTRD blank instead of dividing.
        If Val(txtVolY.Text) Then
            txtMTRD.Text = CStr(Math.Round(Val(txtMassX.Text) / Val(txtVolY.Text), 3))
        Else
            txtMTRD.Text = ""
        End If
        If Val(txtVolY.Text) Then
            ' txtBRD is read as it stands; if it is empty, Val gives 0 and the voids come out as
            ' 100.
            txtVoids.Text = CStr(Math.Round((Val(txtMTRD.Text) - Val(txtBRD.Text)) * 100 / Val(txtMTRD.Text), 3))
        Else
            txtVoids.Text = ""
        End If
        CalcdRice = True

    End Sub

    ''' <summary>
    ''' Any edit to load, length or diameter clears CalcdITS so that the next Leave recomputes
    ''' txtITS.
    ''' </summary>
    Private Sub DataITS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLoadP.TextChanged, txtLength.TextChanged, txtDiam.TextChanged

        CalcdITS = False

    End Sub

    ''' <summary>
    ''' Computes 2*P/(π*L*D) once load and length are filled, after forcing the diameter box to
    ''' 0.100. Writing txtDiam raises DataITS_TextChanged, which clears CalcdITS, so the flag has to
    ''' be set True after that write; set earlier, it would end up False and every Leave would
    ''' recompute. Example: load 6.2832 and length 0.2 give 2*6.2832/(π*0.2*0.1), about 200.
    ''' </summary>
    Private Sub DataITS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLoadP.Leave, txtLength.Leave, txtDiam.Leave

        If CalcdITS Then Exit Sub
        If txtLoadP.Text = "" Or txtLength.Text = "" Then Exit Sub

        txtDiam.Text = "0.100"
        ' The product is used as a Boolean, so a zero length leaves txtITS empty rather than
        ' dividing by zero.
        If Val(txtLength.Text) * Val(txtDiam.Text) Then
            txtITS.Text = CStr(Math.Round(2 * Val(txtLoadP.Text) / (Math.PI * Val(txtLength.Text) * Val(txtDiam.Text)), 3))
        Else
            txtITS.Text = ""
        End If
        CalcdITS = True
    End Sub

    ''' <summary>
    ''' Fills the mass boxes in order A to D, each from a call to Parse on the clipboard text with
    ''' vbCrLf as its second argument. ClipTex is tested again before each box, so once it is empty
    ''' the remaining boxes keep their current text. A runtime error is shown in a message box
    ''' titled with the form's Name, and the method then exits.
    ''' </summary>
    Private Sub cmdPasteDataPene_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim ClipTex, tmp As String

        On Error GoTo ErrorHandler

        ClipTex = My.Computer.Clipboard.GetText

        tmp = vbCrLf

        If ClipTex > "" Then txtMassA.Text = Parse(ClipTex, tmp)
        If ClipTex > "" Then txtMassB.Text = Parse(ClipTex, tmp)
        If ClipTex > "" Then txtMassC.Text = Parse(ClipTex, tmp)
        If ClipTex > "" Then txtMassD.Text = Parse(ClipTex, tmp)
ExitPoint:
        Exit Sub
ErrorHandler:
        Hed = "Error in Sub cmdPasteDataPene_Click in " & Name
        Msg = Err.Description & vbLf & ErrMsg
        MsgBox(Msg, vbExclamation, Hed)
        Resume ExitPoint
        Resume

    End Sub

    Private Sub cmdCalcBRD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcBRD.Click

        CalcBRDs()

    End Sub

    ''' <summary>
    ''' Recomputes all six bulk densities and their mean in one pass. SumBRD and CntBRD go ByRef
    ''' into each CalcBRD call, which adds only complete specimens, so the mean covers just the
    ''' specimens with all three masses. Example: specimens at 2.353 and 2.347 with the rest blank
    ''' give CntBRD=2 and txtBRD=2.35.
    ''' </summary>
    Private Sub CalcBRDs()

        Dim SumBRD As Double = 0
        Dim CntBRD As Long = 0

        On Error GoTo ErrorHandler

        txtBRD1.Text = CalcBRD(txtMassDry1.Text, txtMassWet1.Text, txtMassSubm1.Text, SumBRD, CntBRD)
        txtBRD2.Text = CalcBRD(txtMassDry2.Text, txtMassWet2.Text, txtMassSubm2.Text, SumBRD, CntBRD)
        txtBRD3.Text = CalcBRD(txtMassDry3.Text, txtMassWet3.Text, txtMassSubm3.Text, SumBRD, CntBRD)
        txtBRD4.Text = CalcBRD(txtMassDry4.Text, txtMassWet4.Text, txtMassSubm4.Text, SumBRD, CntBRD)
        txtBRD5.Text = CalcBRD(TxtMassDry5.Text, txtMassWet5.Text, txtMassSubm5.Text, SumBRD, CntBRD)
        txtBRD6.Text = CalcBRD(txtMassDry6.Text, txtMassWet6.Text, txtMassSubm6.Text, SumBRD, CntBRD)

        ' A zero count, meaning no complete specimen, leaves txtBRD empty instead of dividing by
        ' zero.
        If CntBRD Then
            txtBRD.Text = System.Math.Round(SumBRD / CntBRD, 3).ToString
        Else
            txtBRD.Text = ""
        End If
' Both the normal path and the error handler pass through here, so the save button is enabled
' either way.
ExitPoint:
        BindNavSaveItem.Enabled = True
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Error in Sub cmdCalcBRD_Click in " & Name)
        Resume ExitPoint
        Resume

    End Sub

    ''' <summary>
    ''' Returns one specimen's density as dry mass divided by (wet mass minus submerged mass), or an
    ''' empty string when any of the three fields is empty. The rounded value, not the raw quotient,
    ''' is added to SumBRD, so the mean matches the displayed figures. Example:
    ''' 1200/(1205-695)=2.3529 is shown and summed as 2.353.
    ''' </summary>
    Private Function CalcBRD(ByVal MassDry As String, ByVal MassWet As String, ByVal MassSubm As String, ByRef SumBRD As Double, ByRef CntBRD As Long) As String

        If MassDry > "" And MassWet > "" And MassSubm > "" Then
            Dim BRDTmp As Double = Val(MassDry) / (Val(MassWet) - Val(MassSubm))
            SumBRD = SumBRD + System.Math.Round(BRDTmp, 3)
            CntBRD = CntBRD + 1
            CalcBRD = System.Math.Round(BRDTmp, 3).ToString
        Else
            CalcBRD = ""
        End If

    End Function

    ''' <summary>
    ''' Computes stability for two sets of six specimens, then each set's stability-to-flow ratio
    ''' and mean stability, and finally the index 100*S2/S1. A specimen counts only when its
    ''' checkbox is ticked and its height, load and flow are all filled. Each counted specimen gets
    ''' a fresh correction from CalcMarshCorr, which CalcMarshall then multiplies by the load.
    ''' SumStab, SumFlow and CntMar accumulate through ByRef arguments.
    ''' </summary>
    Private Sub cmdCalcMarshall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcMarshall.Click

        Dim SumStab As Double = 0.0
        Dim SumFlow As Double = 0.0
        Dim CntMar As Long = 0

        On Error GoTo ErrorHandler
        On Error GoTo ErrorHandler

        ' An excluded specimen has its stability cleared, but its correction box keeps whatever it
        ' held.
        If chkGroup11.Checked = True And txtHeight11.Text > "" And txtLoadKN11.Text > "" And txtFlow11.Text > "" Then
            txtCorr11.Text = CalcMarshCorr(txtHeight11.Text)
            txtStab11.Text = CalcMarshall(txtCorr11.Text, txtLoadKN11.Text, txtFlow11.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab11.Text = ""
        End If

        If chkGroup12.Checked = True And txtHeight12.Text > "" And txtLoadKN12.Text > "" And txtFlow12.Text > "" Then
            txtCorr12.Text = CalcMarshCorr(txtHeight12.Text)
            txtStab12.Text = CalcMarshall(txtCorr12.Text, txtLoadKN12.Text, txtFlow12.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab12.Text = ""
        End If

        If chkGroup13.Checked = True And txtHeight13.Text > "" And txtLoadKN13.Text > "" And txtFlow13.Text > "" Then
            txtCorr13.Text = CalcMarshCorr(txtHeight13.Text)
            txtStab13.Text = CalcMarshall(txtCorr13.Text, txtLoadKN13.Text, txtFlow13.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab13.Text = ""
        End If

        If chkGroup14.Checked = True And txtHeight14.Text > "" And txtLoadKN14.Text > "" And txtFlow14.Text > "" Then
            txtCorr14.Text = CalcMarshCorr(txtHeight14.Text)
            txtStab14.Text = CalcMarshall(txtCorr14.Text, txtLoadKN14.Text, txtFlow14.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab14.Text = ""
        End If

        If chkGroup15.Checked = True And txtHeight15.Text > "" And txtLoadKN15.Text > "" And txtFlow15.Text > "" Then
            txtCorr15.Text = CalcMarshCorr(txtHeight15.Text)
            txtStab15.Text = CalcMarshall(txtCorr15.Text, txtLoadKN15.Text, txtFlow15.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab15.Text = ""
        End If

        If chkGroup16.Checked = True And txtHeight16.Text > "" And txtLoadKN16.Text > "" And txtFlow16.Text > "" Then
            txtCorr16.Text = CalcMarshCorr(txtHeight16.Text)
            txtStab16.Text = CalcMarshall(txtCorr16.Text, txtLoadKN16.Text, txtFlow16.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab16.Text = ""
        End If

        ' The ratio is total stability over total flow, not the mean of each specimen's ratio:
        ' stabilities 10 and 12 with flows 2 and 4 give 22/6=3.667, whereas averaging 5 and 3
        ' would give 4.
        If CntMar Then
            txtStabFlow1.Text = Math.Round(SumStab / SumFlow, 3).ToString
        Else
            txtStabFlow1.Text = ""
        End If

        If CntMar Then
            txtStabS1.Text = Math.Round(SumStab / CntMar, 3).ToString
        Else
            txtStabS1.Text = ""
        End If

        ' The sums must be reset here, or the second set's figures would include the first set's
        ' specimens.
        SumStab = 0.0
        SumFlow = 0.0
        CntMar = 0

        ' As in the first set, a second-set specimen that is unchecked or incomplete has its
        ' stability cleared.
        If chkGroup21.Checked = True And txtHeight21.Text > "" And txtLoadKN21.Text > "" And txtFlow21.Text > "" Then
            txtCorr21.Text = CalcMarshCorr(txtHeight21.Text)
            txtStab21.Text = CalcMarshall(txtCorr21.Text, txtLoadKN21.Text, txtFlow21.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab21.Text = ""
        End If
        If chkGroup22.Checked = True And txtHeight22.Text > "" And txtLoadKN22.Text > "" And txtFlow22.Text > "" Then
            txtCorr22.Text = CalcMarshCorr(txtHeight22.Text)
            txtStab22.Text = CalcMarshall(txtCorr22.Text, txtLoadKN22.Text, txtFlow22.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab22.Text = ""
        End If
        If chkGroup23.Checked = True And txtHeight23.Text > "" And txtLoadKN23.Text > "" And txtFlow23.Text > "" Then
            txtCorr23.Text = CalcMarshCorr(txtHeight23.Text)
            txtStab23.Text = CalcMarshall(txtCorr23.Text, txtLoadKN23.Text, txtFlow23.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab23.Text = ""
        End If
        If chkGroup24.Checked = True And txtHeight24.Text > "" And txtLoadKN24.Text > "" And txtFlow24.Text > "" Then
            txtCorr24.Text = CalcMarshCorr(txtHeight24.Text)
            txtStab24.Text = CalcMarshall(txtCorr24.Text, txtLoadKN24.Text, txtFlow24.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab24.Text = ""
        End If
        If chkGroup25.Checked = True And txtHeight25.Text > "" And txtLoadKN25.Text > "" And txtFlow25.Text > "" Then
            txtCorr25.Text = CalcMarshCorr(txtHeight25.Text)
            txtStab25.Text = CalcMarshall(txtCorr25.Text, txtLoadKN25.Text, txtFlow25.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab25.Text = ""
        End If
        If chkGroup26.Checked = True And txtHeight26.Text > "" And txtLoadKN26.Text > "" And txtFlow26.Text > "" Then
            txtCorr26.Text = CalcMarshCorr(txtHeight26.Text)
            txtStab26.Text = CalcMarshall(txtCorr26.Text, txtLoadKN26.Text, txtFlow26.Text, SumStab, SumFlow, CntMar)
        Else
            txtStab26.Text = ""
        End If

        If CntMar Then
            txtStabFlow2.Text = Math.Round(SumStab / SumFlow, 3).ToString
        Else
            txtStabFlow2.Text = ""
        End If

        If CntMar Then
            txtStabS2.Text = Math.Round(SumStab / CntMar, 3).ToString
        Else
            txtStabS2.Text = ""
        End If

        ' Both means must be present; with S1 at 11 and S2 at 9.9 the index is 100*9.9/11=90.
        If (txtStabS1.Text > "" And txtStabS2.Text > "") Then
            txtImmIdxC5.Text = Math.Round(100 * Val(txtStabS2.Text) / Val(txtStabS1.Text), 3).ToString
        Else
            txtImmIdxC5.Text = ""
        End If

' As in CalcBRDs, success and error both end here, so the save button is enabled either way.
ExitPoint:
        BindNavSaveItem.Enabled = True
        Exit Sub
ErrorHandler:
        MsgBox(Err.Description, MsgBoxStyle.Exclamation, "Error in Sub cmdCalcMarshall_Click in " & Name)
        Resume ExitPoint
        Resume

    End Sub

    ''' <summary>
    ''' Turns a specimen height into a correction factor with a fourth-degree polynomial in h,
    ''' rounded to three decimals. An empty or non-numeric height is read by Val as 0, which leaves
    ''' only the constant term.
    ''' </summary>
    Private Function CalcMarshCorr(ByVal Height As String) As String

        Dim h As Double = Val(Height)
        CalcMarshCorr = System.Math.Round(1.896894722981E-06 * h ^ 4 - 4.94504550378915E-04 * h ^ 3 + 4.88735988027925E-02 * h ^ 2 - 2.19337618388354 * h + 38.9839288277212, 3).ToString

    End Function

    ''' <summary>
    ''' Stability is the correction times the load. The rounded stability goes into SumStab while
    ''' the flow is added unrounded, and CntMar counts the specimen. Example: correction 1.04 and
    ''' load 10 give 10.4.
    ''' </summary>
    Private Function CalcMarshall(ByVal Corr As String, ByVal LoadKN As String, ByVal Flow As String, ByRef SumStab As Double, ByRef SumFlow As Double, ByRef CntMar As Long) As String

        Dim Stab As Double = Val(Corr) * Val(LoadKN)
        SumStab = SumStab + System.Math.Round(Stab, 3)
        SumFlow = SumFlow + Val(Flow)
        CntMar = CntMar + 1
        CalcMarshall = System.Math.Round(Stab, 3).ToString

    End Function

    ''' <summary>
    ''' Runs on every deactivation, not only on closing, so the saved state follows each switch away
    ''' from the form.
    ''' </summary>
    Private Sub form_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        SaveWindowState(Me, "", myFormNo)
    End Sub

    ''' <summary>
    ''' Reads txtGroup1 as a bit value: bit 1 ticks chkGroup11 and bit 2 ticks chkGroup21, so 0
    ''' clears both. fBusy is raised meanwhile so that the CheckedChanged handlers do not write the
    ''' text back while it is being read. A value of 3 sets both bits, but the exclusion handlers
    ''' then leave only chkGroup21 ticked, and because fBusy is set the text stays 3.
    ''' </summary>
    Private Sub txtGroup1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGroup1.TextChanged

        fBusy = True
        chkGroup11.Checked = (1 And CLng(Val(txtGroup1.Text))) > 0
        chkGroup21.Checked = (2 And CLng(Val(txtGroup1.Text))) > 0
        fBusy = False

    End Sub

    ''' <summary>
    ''' Uses the same bit mapping as txtGroup1_TextChanged, here for specimen pair 2; the remaining
    ''' txtGroup handlers repeat it for pairs 3 to 6.
    ''' </summary>
    Private Sub txtGroup2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGroup2.TextChanged

        fBusy = True
        chkGroup12.Checked = (1 And CLng(Val(txtGroup2.Text))) > 0
        chkGroup22.Checked = (2 And CLng(Val(txtGroup2.Text))) > 0
        fBusy = False

    End Sub

    Private Sub txtGroup3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGroup3.TextChanged

        fBusy = True
        chkGroup13.Checked = (1 And CLng(Val(txtGroup3.Text))) > 0
        chkGroup23.Checked = (2 And CLng(Val(txtGroup3.Text))) > 0
        fBusy = False

    End Sub

    Private Sub txtGroup4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGroup4.TextChanged

        fBusy = True
        chkGroup14.Checked = (1 And CLng(Val(txtGroup4.Text))) > 0
        chkGroup24.Checked = (2 And CLng(Val(txtGroup4.Text))) > 0
        fBusy = False

    End Sub

    Private Sub txtGroup5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGroup5.TextChanged

        fBusy = True
        chkGroup15.Checked = (1 And CLng(Val(txtGroup5.Text))) > 0
        chkGroup25.Checked = (2 And CLng(Val(txtGroup5.Text))) > 0
        fBusy = False

    End Sub

    Private Sub txtGroup6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGroup6.TextChanged

        fBusy = True
        chkGroup16.Checked = (1 And CLng(Val(txtGroup6.Text))) > 0
        chkGroup26.Checked = (2 And CLng(Val(txtGroup6.Text))) > 0
        fBusy = False

    End Sub

    ''' <summary>
    ''' Ticking one box of a pair unticks its partner, which fires the partner's handler before the
    ''' rest of this one runs. The box's state drives the visibility of the specimen's boxes. Unless
    ''' a txtGroup handler has set fBusy, the pair's value is written back: True converts to -1, so
    ''' -Boo - 2*chkGroup21.Checked gives 1 for the first box alone, 2 for the second alone and 0
    ''' for neither.
    ''' </summary>
    Private Sub chkGroup11_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup11.CheckedChanged

        If chkGroup11.Checked And chkGroup21.Checked Then
            chkGroup21.Checked = False
        End If

        Dim Boo As Boolean = chkGroup11.Checked

        txtHeight11.Visible = Boo
        txtCorr11.Visible = Boo
        txtSDial11.Visible = Boo
        txtLoadKN11.Visible = Boo
        txtStab11.Visible = Boo
        txtFlow11.Visible = Boo
        txtCorr11.Visible = Boo
        txtStab11.Visible = Boo
        If Not fBusy Then
            txtGroup1.Text = CStr(-Boo - 2 * chkGroup21.Checked)
        End If

    End Sub

    ''' <summary>
    ''' Pairs 2 to 6 apply the same exclusion, but leave visibility and the bit value to Show2
    ''' through Show6, which are called with the pair's states after any untick.
    ''' </summary>
    Private Sub chkGroup12_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup12.CheckedChanged

        If chkGroup12.Checked And chkGroup22.Checked Then
            chkGroup22.Checked = False
        End If

        Show2(chkGroup12.Checked, chkGroup22.Checked)

    End Sub

    Private Sub chkGroup13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup13.CheckedChanged

        If chkGroup13.Checked And chkGroup23.Checked Then
            chkGroup23.Checked = False
        End If

        Show3(chkGroup13.Checked, chkGroup23.Checked)

    End Sub

    Private Sub chkGroup14_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup14.CheckedChanged

        If chkGroup14.Checked And chkGroup24.Checked Then
            chkGroup24.Checked = False
        End If

        Show4(chkGroup14.Checked, chkGroup24.Checked)

    End Sub

    Private Sub chkGroup15_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup15.CheckedChanged

        If chkGroup15.Checked And chkGroup25.Checked Then
            chkGroup25.Checked = False
        End If

        Show5(chkGroup15.Checked, chkGroup25.Checked)

    End Sub

    Private Sub chkGroup16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup16.CheckedChanged

        If chkGroup16.Checked And chkGroup26.Checked Then
            chkGroup26.Checked = False
        End If

        Show6(chkGroup16.Checked, chkGroup26.Checked)

    End Sub

    ''' <summary>
    ''' Mirrors chkGroup11_CheckedChanged for the second-set box; the value is built from both
    ''' boxes, so either handler writes the same number for the same pair state.
    ''' </summary>
    Private Sub chkGroup21_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup21.CheckedChanged

        If chkGroup21.Checked And chkGroup11.Checked Then
            chkGroup11.Checked = False
        End If

        Dim Boo As Boolean = chkGroup21.Checked

        txtHeight21.Visible = Boo
        txtCorr21.Visible = Boo
        txtSDial21.Visible = Boo
        txtLoadKN21.Visible = Boo
        txtStab21.Visible = Boo
        txtFlow21.Visible = Boo
        txtCorr21.Visible = Boo
        txtStab21.Visible = Boo
        If Not fBusy Then
            txtGroup1.Text = CStr(-chkGroup11.Checked - 2 * Boo)
        End If

    End Sub

    ''' <summary>
    ''' Passes both states in the same order as chkGroup12's handler does, so Show2's first argument
    ''' always refers to the first-set box.
    ''' </summary>
    Private Sub chkGroup22_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup22.CheckedChanged

        If chkGroup22.Checked And chkGroup12.Checked Then
            chkGroup12.Checked = False
        End If

        Show2(chkGroup12.Checked, chkGroup22.Checked)

    End Sub

    Private Sub chkGroup23_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup23.CheckedChanged

        If chkGroup23.Checked And chkGroup13.Checked Then
            chkGroup13.Checked = False
        End If

        Show3(chkGroup13.Checked, chkGroup23.Checked)

    End Sub

    Private Sub chkGroup24_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup24.CheckedChanged

        If chkGroup24.Checked And chkGroup14.Checked Then
            chkGroup14.Checked = False
        End If

        Show4(chkGroup14.Checked, chkGroup24.Checked)

    End Sub

    Private Sub chkGroup25_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup25.CheckedChanged

        If chkGroup25.Checked And chkGroup15.Checked Then
            chkGroup15.Checked = False
        End If

        Show5(chkGroup15.Checked, chkGroup25.Checked)

    End Sub

    Private Sub chkGroup26_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkGroup26.CheckedChanged

        If chkGroup26.Checked And chkGroup16.Checked Then
            chkGroup16.Checked = False
        End If

        Show6(chkGroup16.Checked, chkGroup26.Checked)

    End Sub

    ''' <summary>
    ''' Shows or hides each specimen's input and result boxes in pair 2 from its two states and,
    ''' unless fBusy is set, stores the pair in txtGroup2. Every caller unticks the partner before
    ''' calling, so these handlers write only 0, 1 or 2.
    ''' </summary>
    Private Sub Show2(ByVal vis1 As Boolean, ByVal vis2 As Boolean)

        txtHeight12.Visible = vis1
        txtCorr12.Visible = vis1
        txtSDial12.Visible = vis1
        txtLoadKN12.Visible = vis1
        txtStab12.Visible = vis1
        txtFlow12.Visible = vis1

        txtHeight22.Visible = vis2
        txtCorr22.Visible = vis2
        txtSDial22.Visible = vis2
        txtLoadKN22.Visible = vis2
        txtStab22.Visible = vis2
        txtFlow22.Visible = vis2

        txtCorr12.Visible = vis1
        txtStab12.Visible = vis1
        txtCorr22.Visible = vis2
        txtStab22.Visible = vis2
        If Not fBusy Then
            txtGroup2.Text = CStr(-vis1 - 2 * vis2)
        End If

    End Sub

    ''' <summary>
    ''' Does the same as Show2 for pair 3; Show4 to Show6 repeat it for pairs 4 to 6.
    ''' </summary>
    Private Sub Show3(ByVal vis1 As Boolean, ByVal vis2 As Boolean)

        txtHeight13.Visible = vis1
        txtCorr13.Visible = vis1
        txtSDial13.Visible = vis1
        txtLoadKN13.Visible = vis1
        txtStab13.Visible = vis1
        txtFlow13.Visible = vis1

        txtHeight23.Visible = vis2
        txtCorr23.Visible = vis2
        txtSDial23.Visible = vis2
        txtLoadKN23.Visible = vis2
        txtStab23.Visible = vis2
        txtFlow23.Visible = vis2

        txtCorr13.Visible = vis1
        txtStab13.Visible = vis1
        txtCorr23.Visible = vis2
        txtStab23.Visible = vis2
        If Not fBusy Then
            txtGroup3.Text = CStr(-vis1 - 2 * vis2)
        End If

    End Sub

    Private Sub Show4(ByVal vis1 As Boolean, ByVal vis2 As Boolean)

        txtHeight14.Visible = vis1
        txtCorr14.Visible = vis1
        txtSDial14.Visible = vis1
        txtLoadKN14.Visible = vis1
        txtStab14.Visible = vis1
        txtFlow14.Visible = vis1

        txtHeight24.Visible = vis2
        txtCorr24.Visible = vis2
        txtSDial24.Visible = vis2
        txtLoadKN24.Visible = vis2
        txtStab24.Visible = vis2
        txtFlow24.Visible = vis2

        txtCorr14.Visible = vis1
        txtStab14.Visible = vis1
        txtCorr24.Visible = vis2
        txtStab24.Visible = vis2
        If Not fBusy Then
            txtGroup4.Text = CStr(-vis1 - 2 * vis2)
        End If

    End Sub

    Private Sub Show5(ByVal vis1 As Boolean, ByVal vis2 As Boolean)

        txtHeight15.Visible = vis1
        txtCorr15.Visible = vis1
        txtSDial15.Visible = vis1
        txtLoadKN15.Visible = vis1
        txtStab15.Visible = vis1
        txtFlow15.Visible = vis1

        txtHeight25.Visible = vis2
        txtCorr25.Visible = vis2
        txtSDial25.Visible = vis2
        txtLoadKN25.Visible = vis2
        txtStab25.Visible = vis2
        txtFlow25.Visible = vis2

        txtCorr15.Visible = vis1
        txtStab15.Visible = vis1
        txtCorr25.Visible = vis2
        txtStab25.Visible = vis2
        If Not fBusy Then
            txtGroup5.Text = CStr(-vis1 - 2 * vis2)
        End If

    End Sub

    Private Sub Show6(ByVal vis1 As Boolean, ByVal vis2 As Boolean)

        txtHeight16.Visible = vis1
        txtCorr16.Visible = vis1
        txtSDial16.Visible = vis1
        txtLoadKN16.Visible = vis1
        txtStab16.Visible = vis1
        txtFlow16.Visible = vis1

        txtHeight26.Visible = vis2
        txtCorr26.Visible = vis2
        txtSDial26.Visible = vis2
        txtLoadKN26.Visible = vis2
        txtStab26.Visible = vis2
        txtFlow26.Visible = vis2

        txtCorr16.Visible = vis1
        txtStab16.Visible = vis1
        txtCorr26.Visible = vis2
        txtStab26.Visible = vis2
        If Not fBusy Then
            txtGroup6.Text = CStr(-vis1 - 2 * vis2)
        End If

    End Sub

    ''' <summary>
    ''' Marks the Enter character as handled on every listed control, so the carriage return is not
    ''' passed on to the control. Enter still arrives in KeyDown, where the handlers below use it to
    ''' move focus.
    ''' </summary>
    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtSampleIX.KeyPress, txtMassSubm1.KeyPress, txtMassWet1.KeyPress, txtMassDry1.KeyPress,
                    txtHeight11.KeyPress, txtSDial11.KeyPress, txtLoadKN11.KeyPress, txtFlow11.KeyPress,
                    txtFlow21.KeyPress, txtLoadKN21.KeyPress, txtSDial21.KeyPress, txtHeight21.KeyPress,
                    txtITS.KeyPress, txtLoadP.KeyPress, txtLength.KeyPress,
                    txtMassSubm2.KeyPress, txtMassWet2.KeyPress, txtMassDry2.KeyPress,
                    txtMassSubm3.KeyPress, txtMassWet3.KeyPress, txtMassDry3.KeyPress,
                    txtMassSubm4.KeyPress, txtMassWet4.KeyPress, txtMassDry4.KeyPress,
                    txtMassSubm5.KeyPress, txtMassWet5.KeyPress, TxtMassDry5.KeyPress,
                    txtMassSubm6.KeyPress, txtMassWet6.KeyPress, txtMassDry6.KeyPress,
                    txtFlow12.KeyPress, txtLoadKN12.KeyPress, txtSDial12.KeyPress, txtHeight12.KeyPress,
                    txtFlow13.KeyPress, txtLoadKN13.KeyPress, txtSDial13.KeyPress, txtHeight13.KeyPress,
                    txtFlow23.KeyPress, txtLoadKN23.KeyPress, txtSDial23.KeyPress, txtHeight23.KeyPress,
                    txtFlow22.KeyPress, txtLoadKN22.KeyPress, txtSDial22.KeyPress, txtHeight22.KeyPress,
                    txtFlow25.KeyPress, txtLoadKN25.KeyPress, txtSDial25.KeyPress, txtHeight25.KeyPress,
                    txtFlow26.KeyPress, txtLoadKN26.KeyPress, txtSDial26.KeyPress, txtHeight26.KeyPress,
                    txtFlow16.KeyPress, txtLoadKN16.KeyPress, txtSDial16.KeyPress, txtHeight16.KeyPress,
                    txtFlow15.KeyPress, txtLoadKN15.KeyPress, txtSDial15.KeyPress, txtHeight15.KeyPress,
                    txtFlow24.KeyPress, txtLoadKN24.KeyPress, txtSDial24.KeyPress, txtHeight24.KeyPress,
                    txtFlow14.KeyPress, txtLoadKN14.KeyPress, txtSDial14.KeyPress, txtHeight14.KeyPress,
                    chkGroup11.KeyPress, chkGroup12.KeyPress, chkGroup13.KeyPress, chkGroup16.KeyPress, chkGroup15.KeyPress,
                    chkGroup14.KeyPress, cboSampleGoTo.KeyPress,
                    chkGroup26.KeyPress, chkGroup25.KeyPress, chkGroup24.KeyPress, chkGroup23.KeyPress, chkGroup22.KeyPress, chkGroup21.KeyPress,
                    dtpTested.KeyPress, cboTesterRice.KeyPress, cboTesterBRD.KeyPress, cboTesterITS.KeyPress,
                    txtSerialHammer.KeyPress,
                    txtSerialScale.KeyPress,
                    txtDiam.KeyPress,
                    txtSerialVernier.KeyPress,
                    txtSerialBath25.KeyPress,
                    txtSerialBath60.KeyPress,
                    txtSerialITS.KeyPress,
                    txtSerialMarshall.KeyPress,
                    txtSerialPress.KeyPress,
                    txtSerialMould1.KeyPress,
                    txtSerialMould2.KeyPress,
                    txtSerialMould3.KeyPress,
                    txtSerialMould4.KeyPress,
                    txtSerialMould5.KeyPress,
                    txtSerialMould6.KeyPress,
                    txtMassA.KeyPress, txtMassB.KeyPress, txtMassC.KeyPress, txtMassD.KeyPress

        If e.KeyChar = Chr(13) Then e.Handled = True

    End Sub

    ''' <summary>
    ''' Up goes back to cboSampleGoTo, and Down or Enter moves on to cboTesterBRD, giving keyboard
    ''' movement through these fields.
    ''' </summary>
    Private Sub txtSampleIX_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSampleIX.KeyDown

        If e.KeyCode = Keys.Up Then cboSampleGoTo.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then cboTesterBRD.Focus()

    End Sub

    ''' <summary>
    ''' Continues the chain: Up returns to txtSampleIX, and Down or Enter moves on to dtpTested.
    ''' </summary>
    Private Sub cboTesterBRD_KeyDown(sender As Object, e As KeyEventArgs) Handles cboTesterBRD.KeyDown

        If e.KeyCode = Keys.Up Then txtSampleIX.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then dtpTested.Focus()

    End Sub

End Class
