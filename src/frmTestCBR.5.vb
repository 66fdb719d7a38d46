' Turns the penetration readings for the three compaction efforts (Proctor, NRB, MOD) into CBR
' values and charts CBR and swell against percent compaction. cmdResults_Click compacts out blank
' readings, shifts each penetration by a per-effort correction and interpolates the load at three
' set depths. It writes per-depth results, and copies the depth whose option button is checked
' into the final CBR box. FinalCalcPlot reads those final boxes and the compaction and swell
' summary boxes, so Calculate must run before a CBR plot. The swap routines exchange the first and
' third sample columns. The option buttons and the txt*Use boxes keep the chosen depth in step
' with each other.
Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class frmTestCBR
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Runs the three efforts in turn and fills every result box for each depth before plotting.
	''' Output for an effort is written as soon as it is computed. So if a later effort stops on
	''' missing data, the earlier efforts' results stay on screen, and no plot is drawn.
	''' </summary>
	Private Sub cmdResults_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdResults.Click
		
		' ReqCBR is read from the effort's numeric control and subtracted from every penetration
		' before interpolating. Option_Renamed only labels messages.
		Dim ReqCBR As Single
        Dim Option_Renamed As String

        ' Only indices 1 to 16 are used. Slot 1 is the origin point and slots 2 to 16 hold the
        ' fifteen readings.
        Dim IndCBR(16) As Double
		Dim CalcCBR(16) As Double
        'ind variable is penetration; CalcCBR is corresponding value

        Dim i As Integer
		Dim J As Integer
		Dim n As Integer
		Dim count As Integer

        Option_Renamed = ""
		
		On Error GoTo ErrHandler

        ' A summary box is filled only when empty. Column 3 feeds Proctor and column 1 feeds MOD,
        ' for compaction and swell alike. SwapCBRdata and SwapSwelldata use the same mapping.
        If txtCompacProc.Text = "" Then txtCompacProc.Text = txtPercComp3.Text
        If txtCompacNRB.Text = "" Then txtCompacNRB.Text = txtPercComp2.Text
        If txtCompacMOD.Text = "" Then txtCompacMOD.Text = txtPercComp1.Text

        If txtSwellProc.Text = "" Then txtSwellProc.Text = txtPercSwell3.Text
        If txtSwellNRB.Text = "" Then txtSwellNRB.Text = txtPercSwell2.Text
        If txtSwellMOD.Text = "" Then txtSwellMOD.Text = txtPercSwell1.Text

        ' The penetration table is rebuilt on every pass. The gap removal below overwrites entries
        ' and the shift subtracts ReqCBR in place, so values from the previous effort would
        ' otherwise leak into this one.
        For J = 1 To 3 'loop for Prov, NRB and MOD
            IndCBR(1) = 0
            ' Penetrations step by 0.635, so 2.54, 5.08 and 7.62 fall exactly on entries 5, 9 and
            ' 13.
            IndCBR(2) = 0.635
            IndCBR(3) = 1.27
            IndCBR(4) = 1.905
            IndCBR(5) = 2.54
            IndCBR(6) = 3.175
            IndCBR(7) = 3.81
            IndCBR(8) = 4.445
            IndCBR(9) = 5.08
            IndCBR(10) = 5.715
            IndCBR(11) = 6.35
            IndCBR(12) = 6.985
            IndCBR(13) = 7.62
            IndCBR(14) = 8.255
            IndCBR(15) = 8.89
            IndCBR(16) = 9.525
			' The origin pairs zero penetration with zero load and is never treated as missing.
			CalcCBR(1) = 0 'Corresponds to 0 penetration
			
			
			Select Case J
				Case 1 'Prov
                    Option_Renamed = "Proctor"
                    ReqCBR = nudProcXint.Value
					' Val gives 0 for blank or non-numeric text. Such a box therefore counts as a
					' missing reading below, just like a genuine 0 entry.
					CalcCBR(2) = Val(txtPenProc063.Text)
					CalcCBR(3) = Val(txtPenProc127.Text)
					CalcCBR(4) = Val(txtPenProc190.Text)
					CalcCBR(5) = Val(txtPenProc254.Text)
					CalcCBR(6) = Val(txtPenProc317.Text)
					CalcCBR(7) = Val(txtPenProc381.Text)
					CalcCBR(8) = Val(txtPenProc444.Text)
					CalcCBR(9) = Val(txtPenProc508.Text)
					CalcCBR(10) = Val(txtPenProc571.Text)
					CalcCBR(11) = Val(txtPenProc635.Text)
                CalcCBR(12) = Val(txtPenProc698.Text)
                CalcCBR(13) = Val(txtPenProc762.Text)
                CalcCBR(14) = Val(txtPenProc825.Text)
                CalcCBR(15) = Val(txtPenProc889.Text)
                CalcCBR(16) = Val(txtPenProc952.Text)

            Case 2 'NRB
                Option_Renamed = "NRB"
                    ReqCBR = nudNRBXint.Value
					CalcCBR(2) = Val(txtPenNRB063.Text)
					CalcCBR(3) = Val(txtPenNRB127.Text)
					CalcCBR(4) = Val(txtPenNRB190.Text)
					CalcCBR(5) = Val(txtPenNRB254.Text)
					CalcCBR(6) = Val(txtPenNRB317.Text)
					CalcCBR(7) = Val(txtPenNRB381.Text)
					CalcCBR(8) = Val(txtPenNRB444.Text)
					CalcCBR(9) = Val(txtPenNRB508.Text)
					CalcCBR(10) = Val(txtPenNRB571.Text)
					CalcCBR(11) = Val(txtPenNRB635.Text)
                CalcCBR(12) = Val(txtPenNRB698.Text)
                CalcCBR(13) = Val(txtPenNRB762.Text)
                CalcCBR(14) = Val(txtPenNRB825.Text)
                CalcCBR(15) = Val(txtPenNRB889.Text)
                CalcCBR(16) = Val(txtPenNRB952.Text)

            Case 3 'MOD
                Option_Renamed = "MOD"
                    ReqCBR = nudModXint.Value
					CalcCBR(2) = Val(txtPenMod063.Text)
					CalcCBR(3) = Val(txtPenMod127.Text)
					CalcCBR(4) = Val(txtPenMod190.Text)
					CalcCBR(5) = Val(txtPenMod254.Text)
					CalcCBR(6) = Val(txtPenMod317.Text)
					CalcCBR(7) = Val(txtPenMod381.Text)
					CalcCBR(8) = Val(txtPenMod444.Text)
					CalcCBR(9) = Val(txtPenMod508.Text)
					CalcCBR(10) = Val(txtPenMod571.Text)
					CalcCBR(11) = Val(txtPenMod635.Text)
                CalcCBR(12) = Val(txtPenMod698.Text)
                CalcCBR(13) = Val(txtPenMod762.Text)
                CalcCBR(14) = Val(txtPenMod825.Text)
                CalcCBR(15) = Val(txtPenMod889.Text)
                CalcCBR(16) = Val(txtPenMod952.Text)


            End Select
			
			' Moves each non-zero reading down over the gaps, keeping penetration and load paired.
			' For example, if readings 3 and 4 are zero, then at i = 5 count is 2 and entry 5
			' moves to slot 3, entry 6 to slot 4, and so on. The leftover slots above n - count
			' keep stale values, but every later loop stops at n.
			count = 0
            n = 16 'Prov NOT INDEXED FROM ZERO!
            '''''vvv CHECKING FOR MISSING VALUES VVV
            For i = 2 To n
                If CalcCBR(i) = 0 Then
                    count = count + 1
                Else
                    If count <> 0 Then
                        IndCBR(i - count) = IndCBR(i)
                        CalcCBR(i - count) = CalcCBR(i)
                    End If
                End If
            Next i

            ' Up to 10 blanks are accepted, which leaves at least five readings plus the origin.
            ' Eleven or more ends the whole click, and the remaining efforts and the plot are
            ' skipped.
            If count > 10 Then
                Msg = "You have " & Plural(count, "value", "") & " " & "NOT FILLED IN" & " on the Penetration Data for " & Option_Renamed & "."
                Msg = Msg & vbLf + "Calculations cannot proceed."
                MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, Option_Renamed & " Data Missing!")
                Exit Sub
            End If

            ' n is now the number of usable points, origin included. Their penetrations stay
            ' strictly increasing, so the interpolation denominators below cannot be zero.
            n = n - count
            '''''^^^ CHECKING FOR MISSING VALUES ^^^

            'subtract the required penetration from each of the points on the graph
            For i = 1 To n
                ' After this shift the origin sits at -ReqCBR, so the corrected curve can cross
                ' each set depth slightly later than the raw one.
                IndCBR(i) = IndCBR(i) - ReqCBR
            Next i

			' Finds the first point at or beyond the target, starting at 2 so there is always a
			' point i - 1. If no point reaches the target, the scan stops at n and the last two
			' points are extrapolated. For example, with ReqCBR 0.3, point 5 sits at 2.24 and
			' point 6 at 2.875. The loop stops at i = 6, giving C5 + (C6 - C5) * 0.3 / 0.635.
			i = 2
			Do While Not (IndCBR(i) >= 2.54) And i < n
				i = i + 1
			Loop 
			Dim CorrCBR As Single
			Dim calCBR As Single
            CorrCBR = CalcCBR(i - 1) + (CalcCBR(i) - CalcCBR(i - 1)) * (2.54 - IndCBR(i - 1)) / (IndCBR(i) - IndCBR(i - 1))
            ' Divides the interpolated load by the divisor for this depth and expresses it as a
            ' percentage. For example, 6.672 / 13.344 * 100 = 50.
            calCBR = System.Math.Round(CorrCBR / 13.344 * 100, 2) 'correct pressure
			
			Select Case J
				Case 1
                    ' Option Strict Off lets the numbers be assigned straight to Text. The
                    ' per-depth boxes are always filled, and the final box changes only when this
                    ' depth's button is checked.
                    txtCorrProc1.Text = Math.Round(CorrCBR, 2)
                    txtCBRProc1.Text = calCBR
                    ' The three depths are checked in order, so a later checked depth would
                    ' overwrite an earlier one. If none is checked, the final box keeps its old
                    ' text.
                    If optUseProc1.Checked = True Then txtCBRproc.Text = calCBR
				Case 2
                    txtCorrNRB1.Text = Math.Round(CorrCBR, 2)
                    txtCBRnrb1.Text = calCBR
                    If optUseNRB1.Checked = True Then txtCBRnrb.Text = calCBR
				Case 3
                    txtCorrMOD1.Text = Math.Round(CorrCBR, 2)
                    txtCBRmod1.Text = calCBR
                    If optUseMOD1.Checked = True Then txtCBRmod.Text = calCBR
			End Select
			
			i = 2
			Do While Not (IndCBR(i) >= 5.08) And i < n
				i = i + 1
			Loop 
            ' The same search and interpolation as for 2.54, now at 5.08 with its own divisor.
            CorrCBR = CalcCBR(i - 1) + (CalcCBR(i) - CalcCBR(i - 1)) * (5.08 - IndCBR(i - 1)) / (IndCBR(i) - IndCBR(i - 1))
            calCBR = System.Math.Round(CorrCBR / 20.016 * 100, 2) 'correct pressure
			
			Select Case J
				Case 1
                    txtCorrProc2.Text = Math.Round(CorrCBR, 2)
                    txtCBRProc2.Text = calCBR
                    If optUseProc2.Checked = True Then txtCBRproc.Text = calCBR
				Case 2
                    txtCorrNRB2.Text = Math.Round(CorrCBR, 2)
                    txtCBRnrb2.Text = calCBR
                    If optUseNRB2.Checked = True Then txtCBRnrb.Text = calCBR
				Case 3
                    txtCorrMOD2.Text = Math.Round(CorrCBR, 2)
                    txtCBRmod2.Text = calCBR
                    If optUseMOD2.Checked = True Then txtCBRmod.Text = calCBR
			End Select
			
            i = 2
            Do While Not (IndCBR(i) >= 7.62) And i < n
                i = i + 1
            Loop
            ' The same again at 7.62. Its result lands in the final box only if the third option
            ' is checked.
            CorrCBR = CalcCBR(i - 1) + (CalcCBR(i) - CalcCBR(i - 1)) * (7.62 - IndCBR(i - 1)) / (IndCBR(i) - IndCBR(i - 1))
            calCBR = System.Math.Round(CorrCBR / 25.354 * 100, 2) 'correct pressure

            Select Case J
                Case 1
                    txtCorrProc3.Text = Math.Round(CorrCBR, 2)
                    txtCBRProc3.Text = calCBR
                    If optUseProc3.Checked = True Then txtCBRproc.Text = calCBR 'CBR final
                Case 2
                    txtCorrNRB3.Text = Math.Round(CorrCBR, 2)
                    txtCBRnrb3.Text = calCBR
                    If optUseNRB3.Checked = True Then txtCBRnrb.Text = calCBR 'CBR final
                Case 3
                    txtCorrMOD3.Text = Math.Round(CorrCBR, 2)
                    txtCBRmod3.Text = calCBR
                    If optUseMOD3.Checked = True Then txtCBRmod.Text = calCBR 'CBR final
            End Select
        Next J

        'Plot the CBR GRAPH
        FinalCalcPlot("CBR")
        'Change status of Save toolbar buttons
        Me.BindNavSaveItem.Enabled = True

' Both the normal finish and the error path end here and clear ErrMsg. The early Exit Sub on
' missing data does not pass through this label.
ExitHandler:
        'Restore the Error Message
        ErrMsg = ""
        Exit Sub  'Make sure the function exits before the Error Handler

' Any run-time error in the loop shows the error text plus ErrMsg, then resumes at ExitHandler, so
' later efforts and the plot are skipped.
ErrHandler: 'and trap any errors that happen
        Hed = "Error in Sub cmdResults_Click in " & Me.Name
        Msg = ErrorToString() & VB.vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, Hed)
        Resume ExitHandler

    End Sub

    ''' <summary>
    ''' Redraws from the values already in the final and summary boxes without recalculating
    ''' penetration results.
    ''' </summary>
    Private Sub cmdPlotCBR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPlotFinalCBR.Click
        'Makes the user friendly "redraw" button work.
        FinalCalcPlot("CBR")
    End Sub

    ''' <summary>
    ''' Recomputes swell at 100 percent compaction and draws the swell chart. It needs only
    ''' compaction and swell, not CBR.
    ''' </summary>
    Private Sub cmdPlotSwell_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPlotFinalSwell.Click
        'Makes the user friendly "redraw" button work.
        FinalCalcPlot("Swell")
    End Sub


    ''' <summary>
    ''' Option_Renamed chooses the chart: "CBR" draws CBR against compaction, and "Swell" draws
    ''' swell. Whenever its checks pass, the swell-at-100 box is recomputed in both modes. With
    ''' Option Compare Text the string tests ignore case.
    ''' </summary>
    Private Sub FinalCalcPlot(ByVal Option_Renamed As String) 'swell% can be plotted without cbr (how different!)

        Dim Caption As String

        ' Entries 1 to 3 hold percent compaction for Proctor, NRB and MOD. Entries 4 to 9 are
        ' later set to the fixed compaction levels to interpolate at.
        Dim AllMoisCont(16) As Double
        Dim ITtle As String

        Dim AllCBR(16) As Double
        Dim YTtle As String

        Dim minX, maxX, minY, maxY As Single
        Dim i As Integer

        Caption = ""

        On Error GoTo ErrHandler
        'GET all compaction data
        AllMoisCont(1) = Val(txtCompacProc.Text)
        AllMoisCont(2) = Val(txtCompacNRB.Text)
        AllMoisCont(3) = Val(txtCompacMOD.Text)

        ' All three compaction values must be non-zero for either chart, since every interpolation
        ' divides by their differences.
        If AllMoisCont(1) = 0 Or AllMoisCont(2) = 0 Or AllMoisCont(3) = 0 Then
            Msg = "Values for % Compaction are missing.  These rely on a value for MDD (Maximum Dry Density)"
            Msg = Msg & vbLf + "on the Compaction sheet.  Please supply this data and try again."
            MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Calculations cannot proceed: Data Missing!")
            Exit Sub
        End If


        'Next line seems to assume that CBRs go prov-NRB-MOD.  This may vary.
        AllCBR(1) = Val(txtCBRproc.Text)
        AllCBR(2) = Val(txtCBRnrb.Text)
        AllCBR(3) = Val(txtCBRmod.Text)

        ' Missing CBR stops only a CBR plot. A swell request carries on, and the CBR table below
        ' is then simply left unchanged.
        If (AllCBR(1) = 0 Or AllCBR(2) = 0 Or AllCBR(3) = 0) And Option_Renamed = "CBR" Then
            Msg = "Values for CBR are missing."
            Msg = Msg & vbLf + "Click 'Calculate' on the top left of this tab."
            MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Plotting cannot proceed: Data Missing!")
            Exit Sub
        End If

        ' The fixed-level CBR table is refreshed only when all three final CBR values are
        ' positive.
        If AllCBR(1) > 0 And AllCBR(2) > 0 And AllCBR(3) > 0 Then
            'extrapolate the CBR% at 90, 93, 95, 97, 98 and 100% moisture contents
            AllMoisCont(4) = 90
            AllMoisCont(5) = 93
            AllMoisCont(6) = 95
            AllMoisCont(7) = 97
            AllMoisCont(8) = 98
            AllMoisCont(9) = 100

            For i = 4 To 9
                ' Piecewise linear. Levels below the NRB compaction use the Proctor–NRB line, the
                ' rest use the NRB–MOD line, and both lines extend past their ends. For example,
                ' with compaction 92/96/101 and CBR 5/10/20, level 95 gives 5 + 5 * 3/4 = 8.75 and
                ' level 97 gives 10 + 10 * 1/5 = 12.
                If AllMoisCont(i) < AllMoisCont(2) Then
                    AllCBR(i) = AllCBR(1) + (AllCBR(2) - AllCBR(1)) * (AllMoisCont(i) - AllMoisCont(1)) / (AllMoisCont(2) - AllMoisCont(1))
                Else
                    AllCBR(i) = AllCBR(2) + (AllCBR(3) - AllCBR(2)) * (AllMoisCont(i) - AllMoisCont(2)) / (AllMoisCont(3) - AllMoisCont(2))
                End If
            Next i

            ' The 90 percent value alone sets the decimals for all six boxes. For example, 12.4
            ' gives whole numbers, 4.37 gives one decimal and 0.85 gives two.
            If AllCBR(4) > 10 Then
                i = 0 'integer number
            Else
                If AllCBR(4) > 1 Then
                    i = 1 'one decimal
                Else
                    i = 2 'two decimals
                End If
            End If

            txtCBR90.Text = System.Math.Round(AllCBR(4), i)
            txtCBR93.Text = System.Math.Round(AllCBR(5), i)
            txtCBR95.Text = System.Math.Round(AllCBR(6), i)
            txtCBR97.Text = System.Math.Round(AllCBR(7), i)
            txtCBR98.Text = System.Math.Round(AllCBR(8), i)
            txtCBR100.Text = System.Math.Round(AllCBR(9), i)
        End If

        '''''vvv PLOT CBR vvv
        If Option_Renamed = "CBR" Then
            'Find the required graph limits
            minX = AllMoisCont(1)
            maxX = AllMoisCont(1)
            minY = AllCBR(1)
            maxY = AllCBR(1)

            For i = 2 To 9
                If AllMoisCont(i) < minX Then minX = AllMoisCont(i)
                If AllMoisCont(i) > maxX Then maxX = AllMoisCont(i)
                If AllCBR(i) < minY Then minY = AllCBR(i)
                If AllCBR(i) > maxY Then maxY = AllCBR(i)
            Next i
            'call the Drawing module
            Option_Renamed = "CBR Res"
            Caption = "CBR vs. Compaction"
            ITtle = "Compaction (%)"
            YTtle = "CBR"

            Call DrawChartCBRResult(pbxGraphResult, minX, maxX, minY, maxY, 9, AllMoisCont, AllCBR, ITtle, YTtle, Caption, System.Drawing.Color.BlueViolet)

            ' Only Proctor and MOD are compared; NRB is not checked. The question defaults to No,
            ' so pressing Enter leaves the data unswapped.
            If AllCBR(1) > AllCBR(3) Then 'CBR values, proctor should be less than MOD
                Msg = "For CBR, your graphed Proctor values are greater than the MOD values"
                If AllMoisCont(1) > AllMoisCont(3) Then 'compaction, MOD < proctor
                    Msg = Msg & vbLf + "and for Compaction too."
                Else
                    Msg = Msg & vbLf + "BUT for Compaction, MOD > Proctor."
                End If
                Msg = Msg & vbLf + "It should be MOD > NRB > Proctor in both cases."
                Msg = Msg & vbLf
                Msg = Msg & vbLf + "Would you like to SWAP Proctor and MOD for Compaction and Penetration data?"
                Msg = Msg & vbLf + "(Swell can be swapped separately after plotting Swell)"
                If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "CBR Interpolation wrong: Swap Data?") = MsgBoxResult.Yes Then SwapCBRdata()
            Else
                If AllMoisCont(1) > AllMoisCont(3) Then
                    Msg = "For Compaction, your graphed Proctor values are greater than the MOD values"
                    Msg = Msg & vbLf + "BUT CBR (Penetration) values are the right way around."
                    Msg = Msg & vbLf + "It should be MOD > NRB > Proctor in both cases."
                    MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Note: Compaction values unexpected.")
                End If
            End If

        End If
        '''''^^^ PLOT CBR ^^^
        '''''vvv SWELL vvv
        '''''''''''''''''''

        'GET all compaction data
        AllMoisCont(4) = 100

        'GET SWELL
        AllCBR(1) = Val(txtSwellProc.Text)
        ' The CBR slots 1 to 3 are reused for swell, and compaction entry 4 was reset to 100. A
        ' swell chart therefore uses the three measured points plus the value at 100 percent.
        AllCBR(2) = Val(txtSwellNRB.Text)
        AllCBR(3) = Val(txtSwellMOD.Text)
        ' Zero swell stops here even on a CBR call. That happens after the CBR chart is drawn, so
        ' only the swell-at-100 box is left stale.
        If AllCBR(1) = 0 Or AllCBR(2) = 0 Or AllCBR(3) = 0 Then
            Msg = "Values for Swell are missing or zero."
            Msg = Msg & vbLf + "Please supply non-zero values for Swell at the"
            Msg = Msg & vbLf + "bottom of the Compaction sheet and try again."
            MsgBox(Msg, MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Swell Calculations cannot proceed: Data Missing!")
            Exit Sub
        End If

        ' The same segment choice as the CBR table, at 100 percent. For example, with NRB
        ' compaction 96, 100 is not below it, so the NRB–MOD line is used.
        If AllMoisCont(4) < AllMoisCont(2) Then 'Prov to NRB '4 is % swell
            AllCBR(4) = AllCBR(1) + (AllCBR(2) - AllCBR(1)) * (AllMoisCont(4) - AllMoisCont(1)) / (AllMoisCont(2) - AllMoisCont(1))
        Else 'NRB to MOD
            AllCBR(4) = AllCBR(2) + (AllCBR(3) - AllCBR(2)) * (AllMoisCont(4) - AllMoisCont(2)) / (AllMoisCont(3) - AllMoisCont(2))
        End If
        'Display
        '^^^^^^^
        txtSwell100.Text = VB6.Format(System.Math.Round(AllCBR(4), 2), "#0.00")

        If Option_Renamed = "Swell" Then
            'Find the required graph limits
            minX = AllMoisCont(1)
            maxX = AllMoisCont(1)
            minY = AllCBR(1)
            maxY = AllCBR(1)
            ' Limits cover four points: the three measured efforts and the interpolated value at
            ' 100 percent.
            For i = 2 To 4
                If AllMoisCont(i) < minX Then minX = AllMoisCont(i)
                If AllMoisCont(i) > maxX Then maxX = AllMoisCont(i)
                If AllCBR(i) < minY Then minY = AllCBR(i)
                If AllCBR(i) > maxY Then maxY = AllCBR(i)
            Next i
            'call the Drawing module
            Caption = "Swell vs. Compaction"
            ITtle = "Compaction (%)"
            YTtle = "Swell (%)"

            Call DrawChartCBRResult(pbxGraphResult, minX, maxX, minY, maxY, 4, AllMoisCont, AllCBR, ITtle, YTtle, Caption, System.Drawing.Color.Blue)

            ' As for CBR, only Proctor and MOD are compared and the default answer is No.
            If AllCBR(1) > AllCBR(3) Then 'swell values, proctor should be less than MOD
                Msg = "Your Proctor values are greater than the MOD values."
                Msg = Msg & vbLf + "It should be MOD > NRB > Proctor."
                Msg = Msg & vbLf + "Would you like to SWAP Proctor and MOD for Swell data?"
                Msg = Msg & vbLf + "(Compaction and Penetration can be swapped separately after plotting CBR)"
                If MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Swell Interpolation wrong: Swap Data?") = MsgBoxResult.Yes Then SwapSwelldata()
            End If
        End If
        '''''^^^ SWELL ^^^


        '''''vvv UPDATE COMPACTION VALUES IF CALCULATED vvv
        'quite happy to just update these in the display box, one set of eyes is plenty
        'but they do not get saved in the database until saving
        If txtCompacMOD.Text = "" Then txtCompacMOD.Text = txtPercComp1.Text
        If txtCompacNRB.Text = "" Then txtCompacNRB.Text = txtPercComp2.Text
        If txtCompacProc.Text = "" Then txtCompacProc.Text = txtPercComp3.Text

        'same for Swell
        If txtSwellMOD.Text = "" Then txtSwellMOD.Text = txtPercSwell1.Text
        If txtSwellNRB.Text = "" Then txtSwellNRB.Text = txtPercSwell2.Text
        If txtSwellProc.Text = "" Then txtSwellProc.Text = txtPercSwell3.Text

        '^^^^^ COMPACTION ^^^^^

ExitHandler:
        'Restore the Error Message
        ErrMsg = ""
        Exit Sub  'Make sure the function exits before the Error Handler

ErrHandler: 'and trap any errors that happen
        ' Shows the error text plus ErrMsg and then resumes at ExitHandler.
        Hed = "Error in Sub cmdResults_Click in " & Me.Name
        Msg = ErrorToString() & VB.vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, Hed)
        Resume ExitHandler
    End Sub

    ''' <summary>
    ''' Exchanges column 1 and column 3 of the compaction sheet and the Proctor and MOD penetration
    ''' readings. NRB and the swell data are untouched. Nothing is recalculated here; the per-depth
    ''' and final CBR boxes keep their old values until Calculate is pressed again.
    ''' </summary>
    Sub SwapCBRdata()
        Dim tmp As String

        tmp = txtMould1.Text
        txtMould1.Text = txtMould3.Text
        txtMould3.Text = tmp

        tmp = txtMassMouldWet1.Text
        txtMassMouldWet1.Text = txtMassMouldWet3.Text
        txtMassMouldWet3.Text = tmp

        tmp = txtMassMould1.Text
        txtMassMould1.Text = txtMassMould3.Text
        txtMassMould3.Text = tmp

        tmp = txtMassWet1.Text
        txtMassWet1.Text = txtMassWet3.Text
        txtMassWet3.Text = tmp

        tmp = txtMouldVol1.Text
        txtMouldVol1.Text = txtMouldVol3.Text
        txtMouldVol3.Text = tmp

        tmp = txtWetDens1.Text
        txtWetDens1.Text = txtWetDens3.Text
        txtWetDens3.Text = tmp

        tmp = txtDryDens1.Text
        txtDryDens1.Text = txtDryDens3.Text
        txtDryDens3.Text = tmp

        tmp = txtPercComp1.Text
        txtPercComp1.Text = txtPercComp3.Text
        txtPercComp3.Text = tmp

        ' Unlike the fill-if-empty step in cmdResults_Click, these summary boxes are always
        ' overwritten. The same column-to-effort mapping is used, so they follow the swapped
        ' columns.
        txtCompacMOD.Text = txtPercComp1.Text
        txtCompacProc.Text = txtPercComp3.Text


        ' Each penetration depth is swapped pairwise. That keeps every reading at its depth while
        ' moving it to the other effort.
        tmp = txtPenProc063.Text
        txtPenProc063.Text = txtPenMod063.Text
        txtPenMod063.Text = tmp

        tmp = txtPenProc127.Text
        txtPenProc127.Text = txtPenMod127.Text
        txtPenMod127.Text = tmp

        tmp = txtPenProc190.Text
        txtPenProc190.Text = txtPenMod190.Text
        txtPenMod190.Text = tmp

        tmp = txtPenProc254.Text
        txtPenProc254.Text = txtPenMod254.Text
        txtPenMod254.Text = tmp

        tmp = txtPenProc317.Text
        txtPenProc317.Text = txtPenMod317.Text
        txtPenMod317.Text = tmp

        tmp = txtPenProc381.Text
        txtPenProc381.Text = txtPenMod381.Text
        txtPenMod381.Text = tmp

        tmp = txtPenProc444.Text
        txtPenProc444.Text = txtPenMod444.Text
        txtPenMod444.Text = tmp

        tmp = txtPenProc508.Text
        txtPenProc508.Text = txtPenMod508.Text
        txtPenMod508.Text = tmp

        tmp = txtPenProc571.Text
        txtPenProc571.Text = txtPenMod571.Text
        txtPenMod571.Text = tmp

        tmp = txtPenProc635.Text
        txtPenProc635.Text = txtPenMod635.Text
        txtPenMod635.Text = tmp

        tmp = txtPenProc698.Text
        txtPenProc698.Text = txtPenMod698.Text
        txtPenMod698.Text = tmp

        tmp = txtPenProc762.Text
        txtPenProc762.Text = txtPenMod762.Text
        txtPenMod762.Text = tmp

        tmp = txtPenProc825.Text
        txtPenProc825.Text = txtPenMod825.Text
        txtPenMod825.Text = tmp

        tmp = txtPenProc889.Text
        txtPenProc889.Text = txtPenMod889.Text
        txtPenMod889.Text = tmp

        tmp = txtPenProc952.Text
        txtPenProc952.Text = txtPenMod952.Text
        txtPenMod952.Text = tmp

        Msg = "Data Swapped.  Calculate again."
        MsgBox(Msg, MsgBoxStyle.OKOnly + MsgBoxStyle.Information, "Swapped CBR Data.")

        'Change status of Save toolbar buttons
        Me.BindNavSaveItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Exchanges swell columns 1 and 3 and resets the Proctor and MOD swell summaries to match. The
    ''' swell chart is not redrawn here.
    ''' </summary>
    Sub SwapSwelldata()
        Dim tmp As String

        'SWELL REBOUND SHEET
        tmp = txtStartSwell1.Text
        txtStartSwell1.Text = txtStartSwell3.Text
        txtStartSwell3.Text = tmp

        tmp = txtFinalSwell1.Text
        txtFinalSwell1.Text = txtFinalSwell3.Text
        txtFinalSwell3.Text = tmp

        tmp = txtPercSwell1.Text
        txtPercSwell1.Text = txtPercSwell3.Text
        txtPercSwell3.Text = tmp

        ' The summaries are overwritten, not filled only when empty, using column 3 for Proctor
        ' and column 1 for MOD.
        txtSwellProc.Text = txtPercSwell3.Text
        txtSwellMOD.Text = txtPercSwell1.Text

        Msg = "Data Swapped.  Calculate again."
        MsgBox(Msg, MsgBoxStyle.OKOnly + MsgBoxStyle.Information, "Swapped Swell Data.")

        'Change status of Save toolbar buttons
        Me.BindNavSaveItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Maps the stored depth choice onto the buttons. Only 2 and 3 are recognised; blank, 1 or any
    ''' other value selects the first depth. Only Checked is changed; the final CBR box is copied by
    ''' the Click handlers and by cmdResults_Click.
    ''' </summary>
    Private Sub txtProcUse_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtProcUse.TextChanged
        Dim Data As String
        Data = txtProcUse.Text
        Select Case Val(Data)
            Case 3
                optUseProc3.Checked = True
            Case 2
                optUseProc2.Checked = True
            Case Else
                optUseProc1.Checked = True

        End Select
    End Sub

    ''' <summary>
    ''' The same mapping for NRB: 2 and 3 select those depths, and anything else selects the first.
    ''' </summary>
    Private Sub txtNRBUse_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNRBUse.TextChanged
        Dim Data As String
        Data = txtNRBUse.Text
        Select Case Val(Data)
            Case 3
                optUseNRB3.Checked = True
            Case 2
                optUseNRB2.Checked = True
            Case Else
                optUseNRB1.Checked = True

        End Select
    End Sub

    ''' <summary>
    ''' The same mapping for MOD.
    ''' </summary>
    Private Sub txtMODUse_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtModUse.TextChanged
        Dim Data As String
        Data = txtModUse.Text
        Select Case Val(Data)
            Case 3
                optUseMOD3.Checked = True
            Case 2
                optUseMOD2.Checked = True
            Case Else
                optUseMOD1.Checked = True

        End Select
    End Sub

    ''' <summary>
    ''' Records choice 1 in txtProcUse, which raises its TextChanged and re-checks this same button.
    ''' It then copies the first-depth CBR into the final box without recalculating, and enables
    ''' saving.
    ''' </summary>
    Private Sub optUseProc1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optUseProc1.Click
        txtProcUse.Text = 1
        txtCBRproc.Text = txtCBRProc1.Text
        Me.BindNavSaveItem.Enabled = True
    End Sub

    ''' <summary>
    ''' The same as the first-depth handler, recording 2 and copying the second-depth CBR.
    ''' </summary>
    Private Sub optUseProc2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optUseProc2.Click
        txtProcUse.Text = 2
        txtCBRproc.Text = txtCBRProc2.Text
        Me.BindNavSaveItem.Enabled = True
    End Sub

End Class
