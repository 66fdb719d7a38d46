' Atterberg limit calculations for one soil sample. cmdRecalc_Click turns tin, wet and dry masses
' into moisture contents for three liquid-limit and two plastic-limit specimens. LiquidLimit then
' fits a flow curve of moisture content against tap count and reads it at 25 taps. Drawing goes
' through DrawChartLine or DrawChart1pt into DrawChart and modPlotting, and pbxGraph and
' pbxPotenExpan take turns being shown. cmdPotenExpan_Click plots the plasticity index against %
' clay from the Hydro table. LoadData clears the Atterberg table and refills it through
' LoadDataExt, filtered by gWhere, with fLoading set while loading.
Option Compare Text
Option Explicit On

Partial Public Class frmTestAtterberg
    Inherits System.Windows.Forms.Form

    Private Sub cmdRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecalc.Click
        ' Moisture Contents 
        txtLL1MassWater.Text = BlankZero(Val(txtLL1MassWet.Text) - Val(txtLL1MassDry.Text))
        ' Water mass is wet minus dry, and dry soil mass is dry minus tin. For example, wet 50,
        ' dry 40 and tin 20 give water 10, dry soil 20 and moisture content 100*10/20 = 50.
        txtLL1MassDrySoil.Text = BlankZero(Val(txtLL1MassDry.Text) - Val(txtLL1MassTin.Text))
        ' A dry soil mass of zero or less becomes "" through BlankZero, which reads back as 0, so
        ' the division is skipped and the old moisture content stays.
        If Val(txtLL1MassDrySoil.Text) <> 0 Then txtLL1MC.Text = BlankZero(100 * Val(txtLL1MassWater.Text) / Val(txtLL1MassDrySoil.Text))
        ' Moisture Contents 
        txtLL2MassWater.Text = BlankZero(Val(txtLL2MassWet.Text) - Val(txtLL2MassDry.Text))
        txtLL2MassDrySoil.Text = BlankZero(Val(txtLL2MassDry.Text) - Val(txtLL2MassTin.Text))
        If Val(txtLL2MassDrySoil.Text) <> 0 Then txtLL2MC.Text = BlankZero(100 * Val(txtLL2MassWater.Text) / Val(txtLL2MassDrySoil.Text))
        ' Moisture Contents 
        txtLL3MassWater.Text = BlankZero(Val(txtLL3MassWet.Text) - Val(txtLL3MassDry.Text))
        txtLL3MassDrySoil.Text = BlankZero(Val(txtLL3MassDry.Text) - Val(txtLL3MassTin.Text))
        If Val(txtLL3MassDrySoil.Text) <> 0 Then txtLL3MC.Text = BlankZero(100 * Val(txtLL3MassWater.Text) / Val(txtLL3MassDrySoil.Text))
        ' LiquidLimit reads the three moisture contents just written, so it must run after them.
        LiquidLimit()
        txtLL1pt.Text = BlankZero(Val(txtLL2MC.Text) * (Val(txtLL2NoTaps.Text) / 25) ^ 0.12)
        ' Moisture Contents 
        txtPI1MassWater.Text = BlankZero(Val(txtPI1MassWet.Text) - Val(txtPI1MassDry.Text))
        txtPI1MassDrySoil.Text = BlankZero(Val(txtPI1MassDry.Text) - Val(txtPI1MassTin.Text))
        If Val(txtPI1MassDrySoil.Text) <> 0 Then txtPI1MC.Text = BlankZero(100 * Val(txtPI1MassWater.Text) / Val(txtPI1MassDrySoil.Text))
        ' Moisture Contents 
        txtPI2MassWater.Text = BlankZero(Val(txtPI2MassWet.Text) - Val(txtPI2MassDry.Text))
        txtPI2MassDrySoil.Text = BlankZero(Val(txtPI2MassDry.Text) - Val(txtPI2MassTin.Text))
        If Val(txtPI2MassDrySoil.Text) <> 0 Then txtPI2MC.Text = BlankZero(100 * Val(txtPI2MassWater.Text) / Val(txtPI2MassDrySoil.Text))
        ' A missing or non-positive plastic-limit moisture content blanks the plastic limit rather
        ' than averaging with zero.
        If Val(txtPI1MC.Text) = 0 Or Val(txtPI2MC.Text) = 0 Then
            txtPL.Text = ""
        Else
            ' The plastic limit is the mean of the two specimens, e.g. 20 and 22 give 21.
            txtPL.Text = BlankZero((Val(txtPI1MC.Text) + Val(txtPI2MC.Text)) / 2)
        End If
        ' PlasticityIndex and LinearShrinkage run last so they see the new liquid and plastic
        ' limits.
        PlasticityIndex()
        LinearShrinkage()
    End Sub

    ''' <summary>
    ''' Rounds to 2 decimals and shows zero or negative as blank. For example, 12.346 gives "12.35",
    ''' and -0.004 rounds to 0 and gives "". Callers rely on Val("") = 0 to treat blanks as missing.
    ''' </summary>
    Public Function BlankZero(ByVal Vlu As Double) As String
        Vlu = Math.Round(Vlu, 2)
        If Vlu <= 0 Then
            BlankZero = ""
        Else
            BlankZero = Vlu
        End If
    End Function

    Public Sub LiquidLimit()
        ' Calculates the Linear Regression output (M and C of the y = mx + c straight line formula) then
        ' calls DrawChartLine to draw the backgrid with points and line for the Liquid Limit rtn.
        ' This routine uses M and C to calculate LL@25 and then displays the results.

        ' MC1 - MC3 = Moisture Contents for Taps 1 - 3
        ' Tp1 - Tp3 = Tap values

        Dim SumXs, SumXFXs, SumXFXsXs, SumYs As Double
        Dim M, C As Double

        Dim MC1 As Double = Val(txtLL1MC.Text)
        Dim MC2 As Double = Val(txtLL2MC.Text)
        Dim MC3 As Double = Val(txtLL3MC.Text)
        ' When no moisture content is present, the liquid limit is cleared and PlasticityIndex is
        ' not called.
        If MC1 + MC2 + MC3 = 0 Then txtLL.Text = "" : Exit Sub

        Dim Tp1 As Double = Val(txtLL1NoTaps.Text)
        Dim Tp2 As Double = Val(txtLL2NoTaps.Text)
        Dim Tp3 As Double = Val(txtLL3NoTaps.Text)
        If Tp1 + Tp2 + Tp3 = 0 Then txtLL.Text = "" : Exit Sub

        ' The save button is enabled once there is data to compute from.
        BindNavSaveItem.Enabled() = True

        ' Calculate Liquid limit and draw Chart for Liquid Limit
        ' Test that all 3 values exist
        If Tp1 > 1 And Tp2 > 1 And Tp3 > 1 Then
            Dim Det As Double
            Dim LogTp1 As Double = Math.Log(Tp1)
            Dim LogTp2 As Double = Math.Log(Tp2)
            Dim LogTp3 As String = Math.Log(Tp3)

            ' These are least-squares sums with x = ln(taps) and y = moisture content, for n = 3
            ' points.
            SumXs = LogTp1 + LogTp2 + LogTp3
            SumYs = MC1 + MC2 + MC3
            SumXFXs = LogTp1 * MC1 + LogTp2 * MC2 + LogTp3 * MC3
            SumXFXsXs = LogTp1 * LogTp1 + LogTp2 * LogTp2 + LogTp3 * LogTp3
            ' Det is zero when all three tap counts are equal, so that case exits before the
            ' divisions below.
            Det = SumXs * SumXs - 3 * SumXFXsXs
            If Tp1 = Tp2 And Tp2 = Tp3 Then txtLL.Text = "" : PlasticityIndex() : Exit Sub
            ' These give the slope and intercept of the least-squares line. Both numerator and
            ' denominator have their signs flipped relative to the usual form, which leaves the
            ' result unchanged.
            M = (SumXs * SumYs - 3 * SumXFXs) / Det
            C = (SumXs * SumXFXs - SumYs * SumXFXsXs) / Det
            ' The liquid limit is the fitted moisture content at ln(25), rounded to a whole
            ' number.
            txtLL.Text = Math.Round(M * Math.Log(25) + C, 0)
            DrawChartLine(M, C, Tp1, MC1, Tp2, MC2, Tp3, MC3)
        ElseIf Tp1 > 0 And Tp2 > 0 Then ' 2 points
            ' With equal tap counts no slope exists. A very large M stands in for a vertical line
            ' at x = Tp1, and a liquid limit is given only when that line sits at 25 taps, as the
            ' mean of the two moisture contents.
            If Tp1 = Tp2 Then
                M = 999999999999999
                C = Tp1
                If Math.Round(Tp1, 1) = 25 Then
                    txtLL.Text = (MC1 + MC2) / 2
                Else
                    txtLL.Text = ""
                End If
            Else
                ' The two-point fit is linear in taps, not log taps, and is rounded to 1 decimal.
                ' For example, 20 taps at 42 and 30 taps at 38 give M = -0.4, C = 50 and a liquid
                ' limit of 40.
                M = (MC1 - MC2) / (Tp1 - Tp2)
                C = MC1 - M * Tp1
                txtLL.Text = Math.Round(M * 25 + C, 1)
            End If
            DrawChartLine(M, C, Tp1, MC1, Tp2, MC2)
        ElseIf Tp1 > 0 And Tp3 > 0 Then
            M = (MC1 - MC3) / (Tp1 - Tp3)
            C = MC1 - M * Tp1
            txtLL.Text = Math.Round(M * 25 + C, 1)
            DrawChartLine(M, C, Tp1, MC1, Tp3, MC3)
        ElseIf Tp2 > 0 And Tp3 > 0 Then
            M = (MC2 - MC3) / (Tp2 - Tp3)
            C = MC2 - M * Tp2
            txtLL.Text = Math.Round(M * 25 + C, 1)
            DrawChartLine(M, C, Tp2, MC2, Tp3, MC3)
        ElseIf Tp1 > 0 Then ' Single Tap No.
            ' This is the single-point estimate MC*(N/25)^0.12. At N = 25 it returns MC unchanged.
            txtLL.Text = Math.Round(MC1 * (Tp1 / 25) ^ 0.12, 1)
            DrawChart1pt(Tp1, MC1)
        ElseIf Tp2 > 0 Then ' Single Tap No.
            txtLL.Text = Math.Round(MC2 * (Tp2 / 25) ^ 0.12, 1)
            DrawChart1pt(Tp2, MC2)
        ElseIf Tp3 > 0 Then ' Single Tap No.
            txtLL.Text = Math.Round(MC3 * (Tp3 / 25) ^ 0.12, 1)
            DrawChart1pt(Tp3, MC3)
        End If
        PlasticityIndex()
    End Sub

    ''' <summary>
    ''' Tp3 and MC3 default to 0, and that 0 is what marks a two-point chart.
    ''' </summary>
    Public Sub DrawChartLine(ByVal m As Double, ByVal c As Double, ByVal Tp1 As Double, ByVal MC1 As Double, ByVal Tp2 As Double, ByVal MC2 As Double, Optional ByVal Tp3 As Double = 0, Optional ByVal MC3 As Double = 0)
        ' Called from LiquidLimit to draw Chart for Liquid Limit using 1,2 or 3 points
        ' m = gradient and c = y intercept of the regression line
        Dim X1(3), Y1(3) As Double
        Dim Pts As Integer

        ' The arrays are filled from index 1, so index 0 is never set.
        X1(1) = Tp1 : Y1(1) = MC1
        X1(2) = Tp2 : Y1(2) = MC2
        X1(3) = Tp3 : Y1(3) = MC3
        ' Test that a value exists
        If Tp3 > 0 Then
            Pts = 3
        Else
            Pts = 2
        End If
        DrawChart(m, c, Pts, X1, Y1)
    End Sub

    Public Sub DrawChart1pt(ByVal Tp As Double, ByVal MC As Double)
        ' Called from LiquidLimit to draw Chart for Liquid Limit using 1 point only
        Dim X1(1) As Double
        Dim Y1(1) As Double
        X1(1) = Tp
        Y1(1) = MC
        ' Nothing passed as a Double becomes 0, so no line is drawn.
        DrawChart(Nothing, Nothing, 1, X1, Y1)
    End Sub

    Public Sub DrawChart(ByVal m As Double, ByVal c As Double, ByVal Pts As Integer, ByRef X() As Double, ByRef Y() As Double)
        ' Called from DrawChartLine or DrawChart1pt to draw Chart for Liquid Limit
        ' m = gradient and c = y intercept of the regression line
        Dim Ttl As String = "Flow Curve for Liquid Limit"
        Dim XTtl As String = "Number of Taps"
        Dim YTtl As String = "Moisture Content %"
        ' Both charts share one screen area, and only one picture box is visible at a time.
        pbxPotenExpan.Hide()
        pbxGraph.Show()
        modPlotting.DrawChartLogLiquidLimit(pbxGraph, m, c, Pts, X, Y, XTtl, YTtl, Ttl)
    End Sub

    Private Sub cmdSetNP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetNP.Click
        ' These literal markers read back as 0 through Val, so numeric checks treat them as having
        ' no value.
        txtLL.Text = "NP"
        txtPI.Text = "NP"
        txtLS.Text = ""
    End Sub

    Private Sub cmdSetSP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetSP.Click
        txtLL.Text = "SP"
        txtPI.Text = "SP"
        txtLS.Text = ""
    End Sub

    Private Sub cmdPotenExpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPotenExpan.Click
        On Error GoTo Err_Handler
        ' The chart needs a plasticity index for the y coordinate of the sample point.
        If txtPI.Text = "" Then
            Msg = "You cannot Plot the Potential Expansiveness (van der Merwe) diagram"
            Msg = Msg & ControlChars.Lf & "until you have calculated a Plasticity Index!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No Plasticity Index!")
            txtPI1TinNo.Focus() : Exit Sub
        End If
        ' Single quotes in the sample id are doubled to keep the SQL string literal intact. The -1
        ' default is the not-found marker checked next.
        SQL = "SELECT Pass00020 FROM Hydro WHERE SampleIX='" & Replace(txtSampleIX.Text, "'", "''") & "'"
        Dim Pass00020 As Double = LookupValue(SQL, -1)
        If Pass00020 = -1 Then ' not found
            If txtPas00020.Text = "" Then
                Msg = "Hydro Analysis for SampleIX='" & txtSampleIX.Text & "' does not exist."
                Msg = Msg & ControlChars.Lf & "Either enter a % Clay for this Sample and try again,"
                Msg = Msg & ControlChars.Lf & "or Do the Hydro Analysis first!"
                MsgBox(Msg, MsgBoxStyle.Exclamation, "No % Passing the 2 micron (0.002 mm) sieve!")
                txtPas00020.Focus() : Exit Sub
            End If ' If Percentage Clay (Passing the 2 micron sieve) not defined
        Else ' Pass00020 found
            ' A blank % clay is filled in from the Hydro value. A different value already typed is
            ' replaced only when the user answers Yes.
            If txtPas00020.Text = "" Then
                txtPas00020.Text = Math.Round(Pass00020, 2)
            Else
                If Val(txtPas00020.Text) = Math.Round(Pass00020, 2) Then
                    Msg = "Your % Clay value is already correct."
                    StatusBarSet(Msg)
                Else
                    Msg = ""
                    If Val(txtPas00020.Text) <> Math.Round(Pass00020, 2) Then
                        Msg = "Would you like to replace % Clay " & txtPas00020.Text
                        Msg = Msg & ControlChars.Lf & "with value " & Math.Round(Pass00020, 2)
                        Msg = Msg & " from Hydro Analysis?"
                        If MsgBoxResult.Yes = MsgBox(Msg, vbQuestion + vbYesNo, "Replace % Clay Values?") Then
                            txtPas00020.Text = Math.Round(Pass00020, 2)
                        End If
                    End If
                End If
            End If
        End If

        Dim S As String
        ' This builds a comma-separated drawing spec for modPlotting.DrawChartXY: grey boundary
        ' lines, the LOW to VERY HIGH zone labels, and a red cross at (% clay, plasticity index).
        S = "Line:Grey"
        S = S & ",70,28,0,0"
        S = S & ",70,35,0,0"
        S = S & ",70,42,0,0"
        S = S & ",70,70,0,0"
        S = S & ",35,70"
        S = S & ",Lines,12,70,12,12,30,12,70,28"
        S = S & ",Lines,19,70,19,24,48,24,70,35"
        S = S & ",Lines,27,70,27,32,53.333333,32,70,42"
        S = S & ",Text,LOW,15,8,1"
        S = S & ",Text,MEDIUM,20,18,1"
        S = S & ",Text,HIGH,30,28,1"
        S = S & ",Text,VERY HIGH,40,50,1"
        S = S & ",RedCross," & txtPas00020.Text & "," & Val(txtPI.Text)

        Dim Ttl As String = "Potential Expansiveness"
        Dim XTtl As String = "Percentage Clay (<0.002 mm)"
        Dim YTtl As String = "Plasticity Index"
        pbxGraph.Hide()
        pbxPotenExpan.Show()
        ' Both axes run from 0 to 70.
        modPlotting.DrawChartXY(pbxPotenExpan, 0, 70, 0, 70, S, XTtl, YTtl, Ttl)
        BindNavSaveItem.Enabled() = True
L0:
        Exit Sub
' Any error shows a message and then resumes at L0, which leaves the sub.
Err_Handler:
        Hed = "Error in Sub cmdPotenExpan_Click in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0 : Resume
    End Sub

    Private Sub frmTestAtterberg_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        MDImain.tsbSearch.Enabled = False
        ' Window state is saved under this form's number each time the form loses focus.
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        ' The caption is rebuilt from the part of the current caption that Parse returns for ":",
        ' followed by the form number and the sample id.
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub

    Public Sub LoadData()
        On Error GoTo Err_Handler
        fLoading = True
        ' Clearing first keeps a reload from stacking rows on top of the previous fill.
        LabbieDataSet2.Atterberg.Clear()
        LoadDataExt()
L0:
        Exit Sub
Err_Handler:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Me.Name)
        Resume L0
    End Sub

    Public Sub LoadDataExt()
        On Error GoTo Err_Handler
        Msg = "Please copy (use Ctrl+Insert) and forward error message along with the Log file to the developers at support@labdev.example"
        fLoading = True
        SQL = "SELECT * FROM Atterberg"
        ' gWhere, when non-empty, restricts which Atterberg rows are loaded.
        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere
        Dim da As New OleDb.OleDbDataAdapter(SQL, ConStr)
        da.Fill(LabbieDataSet2.Atterberg)
        da = Nothing
        fLoading = False
L0:
        Exit Sub
Err_Handler:
        ' The new error text is put ahead of any earlier ErrMsg, and the dataset's row errors are
        ' collected before the message is shown.
        ErrMsg = ErrorToString() & ControlChars.Lf & ErrMsg
        GetDataSetErrors(LabbieDataSet2)
        MsgBox(ErrMsg & ControlChars.Lf & ControlChars.Lf & "Error caused by data corruption. " & Msg, MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Me.Name)
        Resume L0 : Resume
    End Sub

End Class
