Option Compare Text

Partial Public Class frmTestCBR
    Inherits System.Windows.Forms.Form

#Region " CBR Mould "

    Private Sub cmdLinkMod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLinkMod.Click
        Dim MDD As Double
        Dim OMC As Double

        ' read the MDD and OMC from the previous tests(!)
        SQL = "SELECT MDD FROM MODs WHERE SampleIX='" & Replace(txtSampleIX.Text, "'", "''") & "'"
        MDD = LookupValue(SQL, -1)
        SQL = "SELECT OMC FROM MODs WHERE SampleIX='" & Replace(txtSampleIX.Text, "'", "''") & "'"
        OMC = LookupValue(SQL, -1)
        ' Both lookups are given -1 as their fallback, and the MOD counts as missing only when
        ' both come back as -1.
        If MDD = -1 And OMC = -1 Then
            Msg = "MOD for SampleIX='" & txtSampleIX.Text & "' does not exist."
            Msg = Msg & vbLf & "Either enter a MOD for this Sample and try again, or type in the values for MDD and OMC."
            MsgBox(Msg, vbExclamation, "No MOD Values!")
            txtMDD.Focus()
        Else
            ' Values are filled in silently only when both boxes are empty; if either holds text
            ' the user is asked first.
            If txtMDD.Text = "" And txtOMC.Text = "" Then
                ' there is a MOD - so let's fill those in
                txtMDD.Text = Math.Round(MDD, 2)
                txtOMC.Text = Math.Round(OMC, 2)
            Else
                ' the boxes have values so ask if we want to change them
                ' if values are already the same then NADA
                If Val(txtMDD.Text) = Math.Round(MDD, 2) And Val(txtOMC.Text) = Math.Round(OMC, 2) Then
                    Msg = "Your values are already correct."
                    MsgBox(Msg, vbInformation, "Got MOD Values")
                Else
                    Msg = ""
                    If Val(txtMDD.Text) <> Math.Round(MDD, 2) Then
                        Msg = vbLf & "and MDD " & txtMDD.Text & " with " & Math.Round(MDD, 2) & " for 2 mm sieve"
                    End If
                    If Val(txtOMC.Text) <> Math.Round(OMC, 2) Then
                        Msg = Msg & vbLf & "and OMC " & txtOMC.Text & " with " & Math.Round(OMC, 2) & " for 0.425 mm sieve"
                    End If
                    ' Mid from position 6 drops the leading vbLf and "and " of the first clause,
                    ' so "\nand MDD 1.9 with 1.95 …" becomes "MDD 1.9 with 1.95 …"; a second
                    ' clause keeps its own "and".
                    Msg = "Would you like to replace " & vbLf & Mid(Msg, 6) & "?"
                    Dim Msgresult As MsgBoxResult = MsgBox(Msg, vbQuestion + vbYesNo, "Replace MOD Values?")
                    If Msgresult = vbYes Then
                        txtMDD.Text = Math.Round(MDD, 2)
                        txtOMC.Text = Math.Round(OMC, 2)
                    End If
                End If
            End If
        End If
        ' and the above results may have affected the CBR results (since they are based on a % of MDD)
        ' enable Save button, it may be disabled by this stage
        BindNavSaveItem.Enabled = True

        ' Percent compaction is DryDens / MDD, so all three moulds must be recalculated after MDD
        ' may have changed.
        RecalcCompaction1()
        RecalcCompaction2()
        RecalcCompaction3()
    End Sub

    ''' <summary>
    ''' Every mould's percent compaction depends on MDD, so leaving this box refreshes all three.
    ''' </summary>
    Private Sub txtMDD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMDD.Leave
        ' may have to recalc the CBR percentages because MDD changed (string of 0's...?)
        RecalcCompaction1()
        RecalcCompaction2()
        RecalcCompaction3()
    End Sub

    Private Sub Compaction1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassMouldWet1.Leave, txtMassMould1.Leave, txtMouldVol1.Leave
        If sender.name = "txtMouldVol1" Then
            ' Anything under 100, except an empty or zero box (Val gives 0), is taken as a possible
            ' mould factor. Mould Volume = 100000 / factor, so a factor of 20 gives 5000.
            If Val(sender.text) <> 0 And Val(sender.text) < 100 Then
                Msg = sender.text & " is too small to be a Mould Volume."
                ' should be mod factor - if mould volume, then mod factor could be between 2 & 20 (ml)
                Msg = Msg & vbLf & "Is this a Mould Factor from which you want to calculate Mould Volume?"
                Msg = Msg & vbLf
                Msg = Msg & vbLf & "(Mould Volume = 100,000 / Mould Factor)"
                If MsgBox(Msg, vbYesNo, "Calculate Mould Volume from Mould Factor?") = vbYes Then
                    txtMouldVol1.Text = Math.Round(100000 / Val(sender.text), 0)
                End If
            End If
        End If
        RecalcCompaction1()
    End Sub
    Private Sub Compaction2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMouldVol2.Leave, txtMassMouldWet2.Leave, txtMassMould2.Leave
        'mod factor coz mould volume cannot be less than 100ml in CBR test
        If sender.name = "txtMouldVol2" Then
            If Val(sender.text) <> 0 And Val(sender.text) < 100 Then
                Msg = sender.text & " is too small to be a Mould Volume."
                ' should be mod factor - if mould volume, then mod factor could be between 2 & 20 (ml)
                Msg = Msg & vbLf & "Is this a Mould Factor from which you want to calculate Mould Volume?"
                Msg = Msg & vbLf
                Msg = Msg & vbLf & "(Mould Volume = 100,000 / Mould Factor)"
                If MsgBox(Msg, vbYesNo, "Calculate Mould Volume from Mould Factor?") = vbYes Then
                    txtMouldVol2.Text = Math.Round(100000 / Val(sender.text), 0)
                End If
            End If
        End If
        RecalcCompaction2()
    End Sub
    Private Sub Compaction3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMouldVol3.Leave, txtMassMouldWet3.Leave, txtMassMould3.Leave
        'mod factor coz mould volume cannot be less than 100ml in CBR test
        If sender.name = "txtMouldVol3" Then
            If Val(sender.text) <> 0 And Val(sender.text) < 100 Then
                Msg = sender.text & " is too small to be a Mould Volume."
                ' should be mod factor - if mould volume, then mod factor could be between 2 & 20 (ml)
                Msg = Msg & vbLf & "Is this a Mould Factor from which you want to calculate Mould Volume?"
                Msg = Msg & vbLf
                Msg = Msg & vbLf & "(Mould Volume = 100,000 / Mould Factor)"
                If MsgBox(Msg, vbYesNo, "Calculate Mould Volume from Mould Factor?") = vbYes Then
                    txtMouldVol3.Text = Math.Round(100000 / Val(sender.text), 0)
                End If
            End If
        End If
        RecalcCompaction3()
    End Sub
    Private Sub cmdCalcComp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalcComp.Click
        RecalcCompaction1()
        RecalcCompaction2()
        RecalcCompaction3()
        ' The warnings read the density and compaction boxes, so they must run after the three
        ' recalculations.
        CompWarn()
        SwellWarn()
    End Sub
    ''' <summary>
    ''' Mould 1 fills the mass, wet and dry density and percent compaction boxes, and copies its
    ''' percent compaction to the MOD summary. Each step needs the one before it; a missing input
    ''' blanks that step's box and the ones after it.
    ''' </summary>
    Sub RecalcCompaction1()
        Dim WetMass As Single
        Dim DryMass As Single
        Dim MouldVol As Single
        Dim MassWet As Single
        Dim WetDens As Single
        Dim DryDens
        Dim MDD As Single

        ' recalc whatever effects change
        WetMass = Val(txtMassMouldWet1.Text)
        DryMass = Val(txtMassMould1.Text)
        MouldVol = Val(txtMouldVol1.Text)

        ' If either mass is missing (Val gives 0) all four derived boxes for this mould are
        ' cleared.
        If WetMass = 0 Or DryMass = 0 Then
            txtMassWet1.Text = ""
            txtWetDens1.Text = ""
            txtDryDens1.Text = ""
            txtPercComp1.Text = ""
            txtCompacMOD.Text = ""
        Else
            ' WetMass holds the mould plus wet soil and DryMass the empty mould, so this
            ' difference is the soil alone.
            MassWet = WetMass - DryMass
            txtMassWet1.Text = Math.Round(MassWet, 2)
            ' compute wet anyway, because that is real, and the values can tell something as is
            If MouldVol > 0 Then ' cannot divide by a null
                ' The soil mass over the mould volume, times 1000. For example 4000 over 2000
                ' gives 2000.
                WetDens = (MassWet / MouldVol) * 1000
                txtWetDens1.Text = Math.Round(WetDens, 0)
                ' need Adjusted Moisture Content to find Dry Density
                If Val(txtAMC.Text) <= 0 Then
                    txtDryDens1.Text = ""
                    txtPercComp1.Text = ""
                    txtCompacMOD.Text = ""
                    StatusBarSet("Moisture content (Previous Tab) is needed to Dry Density")
                Else
                    ' Wet density is divided by (1 + moisture/100). For example 2000 at 10 % gives
                    ' 2000 / 110 * 100 = 1818.
                    DryDens = (WetDens / (100 + (Val(txtAMC.Text))) * 100)
                    txtDryDens1.Text = Math.Round(DryDens, 0)
                    ' need MDD to find Percent Compaction

                    ' recalc if MDD has a value at all
                    MDD = Val(txtMDD.Text)
                    If MDD <= 0 Then
                        txtPercComp1.Text = ""
                        txtCompacMOD.Text = ""
                        StatusBarSet("MDD (Max Dry Density) is needed to calculate % Compaction")
                    Else

                        ' For example a dry density of 1818 against an MDD of 1900 gives 95.7.
                        txtPercComp1.Text = Math.Round((DryDens / MDD) * 100, 1)
                        txtCompacMOD.Text = txtPercComp1.Text
                        ' The test reads the rounded text back, so 94.96 shows as 95.0 and passes.
                        ' Mould 1 is judged against 95–105, mould 2 against 90–100 and mould 3
                        ' against 85–95, each band being ±5 around its label's figure.
                        If Val(txtPercComp1.Text) < 95 Or Val(txtPercComp1.Text) > 105 Then
                            lblPercComp100.ForeColor = Color.Red
                        Else
                            lblPercComp100.ForeColor = Color.Black
                        End If
                    End If

                End If
            Else
                txtWetDens1.Text = ""
                txtDryDens1.Text = ""
                txtPercComp1.Text = ""
                txtCompacMOD.Text = ""
            End If ' NB empty fields you get nothing
        End If
    End Sub
    ''' <summary>
    ''' Mould 2 follows the same steps as mould 1 and copies its percent compaction to the NRB
    ''' summary.
    ''' </summary>
    Sub RecalcCompaction2()
        Dim WetMass As Single
        Dim DryMass As Single
        Dim MouldVol As Single
        Dim MassWet As Single
        Dim WetDens As Single
        Dim DryDens
        Dim MDD As Single

        ' recalc whatever effects change
        WetMass = Val(txtMassMouldWet2.Text)
        DryMass = Val(txtMassMould2.Text)
        MouldVol = Val(txtMouldVol2.Text)

        If WetMass = 0 Or DryMass = 0 Then
            txtMassWet2.Text = ""
            txtWetDens2.Text = ""
            txtDryDens2.Text = ""
            txtPercComp2.Text = ""
            txtCompacNRB.Text = ""
        Else
            MassWet = WetMass - DryMass
            txtMassWet2.Text = Math.Round(MassWet, 2)
            ' compute wet anyway, because that is real, and the values can tell something as is
            If MouldVol > 0 Then ' cannot divide by a null
                WetDens = (MassWet / MouldVol) * 1000
                txtWetDens2.Text = Math.Round(WetDens, 0)
                ' need Adjusted Moisture Content to find Dry Density
                If Val(txtAMC.Text) <= 0 Then
                    txtDryDens2.Text = ""
                    txtPercComp2.Text = ""
                    txtCompacNRB.Text = ""
                    StatusBarSet("Moisture content (Previous Tab) is needed to Dry Density")
                Else
                    DryDens = (WetDens / (100 + (Val(txtAMC.Text))) * 100)
                    txtDryDens2.Text = Math.Round(DryDens, 0)
                    ' need MDD to find Percent Compaction

                    ' recalc if MDD has a value at all
                    MDD = Val(txtMDD.Text)
                    If MDD <= 0 Then
                        txtPercComp2.Text = ""
                        txtCompacNRB.Text = ""
                        StatusBarSet("MDD (Max Dry Density) is needed to calculate % Compaction")
                    Else

                        txtPercComp2.Text = Math.Round((DryDens / MDD) * 100, 1)
                        txtCompacNRB.Text = txtPercComp2.Text
                        If Val(txtPercComp2.Text) < 90 Or Val(txtPercComp2.Text) > 100 Then
                            lblPercComp95.ForeColor = Color.Red
                        Else
                            lblPercComp95.ForeColor = Color.Black
                        End If
                    End If

                End If
            Else
                txtWetDens2.Text = ""
                txtDryDens2.Text = ""
                txtPercComp2.Text = ""
                txtCompacNRB.Text = ""
            End If ' NB empty fields you get nothing
        End If
    End Sub
    ''' <summary>
    ''' Mould 3 follows the same steps as mould 1 and copies its percent compaction to the Proctor
    ''' summary.
    ''' </summary>
    Sub RecalcCompaction3()
        Dim WetMass As Single
        Dim DryMass As Single
        Dim MouldVol As Single
        Dim MassWet As Single
        Dim WetDens As Single
        Dim DryDens
        Dim MDD As Single

        ' recalc whatever effects change
        WetMass = Val(txtMassMouldWet3.Text)
        DryMass = Val(txtMassMould3.Text)
        MouldVol = Val(txtMouldVol3.Text)

        If WetMass = 0 Or DryMass = 0 Then
            txtMassWet3.Text = ""
            txtWetDens3.Text = ""
            txtDryDens3.Text = ""
            txtPercComp3.Text = ""
            txtCompacProc.Text = ""
        Else
            MassWet = WetMass - DryMass
            txtMassWet3.Text = Math.Round(MassWet, 2)
            ' compute wet anyway, because that is real, and the values can tell something as is
            If MouldVol > 0 Then ' cannot divide by a null
                WetDens = (MassWet / MouldVol) * 1000
                txtWetDens3.Text = Math.Round(WetDens, 0)
                ' need Adjusted Moisture Content to find Dry Density
                If Val(txtAMC.Text) <= 0 Then
                    txtDryDens3.Text = ""
                    txtPercComp3.Text = ""
                    txtCompacProc.Text = ""
                    StatusBarSet("Moisture content (Previous Tab) is needed to Dry Density")
                Else
                    DryDens = (WetDens / (100 + (Val(txtAMC.Text))) * 100)
                    txtDryDens3.Text = Math.Round(DryDens, 0)
                    ' need MDD to find Percent Compaction

                    ' recalc if MDD has a value at all
                    MDD = Val(txtMDD.Text)
                    If MDD <= 0 Then
                        txtPercComp3.Text = ""
                        txtCompacProc.Text = ""
                        StatusBarSet("MDD (Max Dry Density) is needed to calculate % Compaction")
                    Else

                        txtPercComp3.Text = Math.Round((DryDens / MDD) * 100, 1)
                        txtCompacProc.Text = txtPercComp3.Text
                        If Val(txtPercComp3.Text) < 85 Or Val(txtPercComp3.Text) > 95 Then
                            lblPercComp90.ForeColor = Color.Red
                        Else
                            lblPercComp90.ForeColor = Color.Black
                        End If
                    End If

                End If
            Else
                txtWetDens3.Text = ""
                txtDryDens3.Text = ""
                txtPercComp3.Text = ""
                txtCompacProc.Text = ""
            End If 'empty fields you get nothing
        End If
    End Sub
    ''' <summary>
    ''' This only labels the results; it never changes a value.
    ''' </summary>
    Private Sub CompWarn()
        Dim DryDens As String
        Dim Percent As String
        On Error Resume Next
        DryDens = ""
        ' Dry density is expected to fall from mould 1 to mould 3. An empty box reads as 0, so an
        ' empty later mould never raises a warning, while an empty earlier one always does.
        If Val(txtDryDens1.Text) < Val(txtDryDens2.Text) Then DryDens = "MOD < NRB"
        If Val(txtDryDens2.Text) < Val(txtDryDens3.Text) Then DryDens = DryDens & "NRB < Proctor"
        ' When both orderings fail the joined text is "MOD < NRBNRB < Proctor", and this turns it
        ' into "MOD < NRB < Proctor".
        DryDens = Replace(DryDens, "NRBNRB", "NRB")
        lblDensWarn.Text = DryDens
        Percent = ""
        If Val(txtPercComp1.Text) < Val(txtPercComp2.Text) Then Percent = "MOD < NRB"
        If Val(txtPercComp2.Text) < Val(txtPercComp3.Text) Then Percent = Percent & "NRB < Proctor"
        Percent = Replace(Percent, "NRBNRB", "NRB")
        lblCompWarn.Text = Percent
    End Sub

    Private Sub Swell1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStartSwell1.Leave, txtFinalSwell1.Leave
        Dim Start1
        Dim Final1

        Start1 = Val(txtStartSwell1.Text)
        Final1 = Val(txtFinalSwell1.Text)
        ' A zero or empty reading on either end leaves the swell blank rather than showing a
        ' partial result.
        If Final1 = 0 Or Start1 = 0 Then
            txtPercSwell1.Text = ""
        Else
            ' The change in dial reading is expressed as a percentage of 127, and Abs ignores its
            ' direction. For example start 1.00 and final 2.27 give 1.0.
            txtPercSwell1.Text = Math.Abs(Math.Round(((Final1 - Start1) / 127) * 100, 2))
        End If
        ' interim step to prepare for MOD swell test
        '   they get same info
        txtSwellMOD.Text = txtPercSwell1.Text
        SwellWarn()
    End Sub
    Private Sub Swell2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFinalSwell2.Leave, txtStartSwell2.Leave
        Dim Start2
        Dim Final2

        Start2 = Val(txtStartSwell2.Text)
        Final2 = Val(txtFinalSwell2.Text)
        If Final2 = 0 Or Start2 = 0 Then
            txtPercSwell2.Text = ""
        Else
            txtPercSwell2.Text = Math.Abs(Math.Round(((Final2 - Start2) / 127) * 100, 2))
        End If
        ' interim step to prepare for NRB swell test
        txtSwellNRB.Text = txtPercSwell2.Text
        SwellWarn()
    End Sub
    Private Sub Swell3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStartSwell3.Leave, txtFinalSwell3.Leave
        Dim Start3
        Dim Final3

        Start3 = Val(txtStartSwell3.Text)
        Final3 = Val(txtFinalSwell3.Text)
        If Final3 = 0 Or Start3 = 0 Then
            txtPercSwell3.Text = ""
        Else
            txtPercSwell3.Text = Math.Abs(Math.Round(((Final3 - Start3) / 127) * 100, 2))
        End If
        ' interim step to prepare for Proctor swell test
        txtSwellProc.Text = txtPercSwell3.Text
        SwellWarn()
    End Sub
    Private Sub SwellWarn()
        Dim Percent As String
        On Error Resume Next

        Percent = ""
        ' Swell is expected to rise from mould 1 to mould 3, the reverse of the density order in
        ' CompWarn.
        If Val(txtPercSwell1.Text) > Val(txtPercSwell2.Text) Then Percent = "MOD > NRB"
        If Val(txtPercSwell2.Text) > Val(txtPercSwell3.Text) Then Percent = Percent & "NRB > Proctor"
        ' Same merge as in CompWarn: two failures give "MOD > NRB > Proctor".
        Percent = Replace(Percent, "NRBNRB", "NRB")
        lblSwellWarn.Text = Percent
    End Sub


#End Region

End Class
