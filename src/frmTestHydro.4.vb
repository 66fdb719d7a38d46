Option Compare Text

Imports System.Data.OleDb
Imports System.Math
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Public Class frmTestHydro
    Inherits System.Windows.Forms.Form

    ' This form handles the editing of Hydrometer Data that is stored in the Hydro
    ' and HydroTimes tables.

    Private Sub cmdInterpolate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdInterpolate.Click
        Dim Dia As Single                       ' MM
        Dim PercFiner As Single
        Dim ErrStr As String
        Dim L() As Double, M() As Double, C() As Double, D() As Double
        Dim Org() As Double, xLab As String
        ' Sx and Sf are used from index 1, and index 0 is never filled. Their size, at least 20 or
        ' the grid row count, leaves a slot for every row that can supply a point.
        Dim Sx(Max(20, dgvHydroData.RowCount)) As Single, MinMax As Single
        Dim SdMin As Single, SdMax As Single, PMin As Single, PMax As Single
        Dim Tag As String, P() As Double
        Dim Sf(Max(20, dgvHydroData.RowCount)) As Single, LinFiner As Single, SplineFiner As Single
        Dim IDia() As Single, IFiner() As Single, Sep As String
        Dim i As Integer, j As Integer, k As Integer, t As Integer, N As Integer
        Dim Dt As Double

        ' Any runtime error jumps to L1. ErrMsg is updated before each stage so that the error
        ' dialog names the stage that failed.
        On Error GoTo L1
        ErrMsg = "Interpolate: Load up data from Grid:"
        Dim POINTS As Integer = 0

        ' Only rows where both diameter and percent finer are above zero become points. They are
        ' packed into Sx and Sf from index 1 upward, and POINTS counts them.
        For i = 0 To dgvHydroData.RowCount - 1
            Dia = NoNull(dgvHydroData.Rows(i).Cells("Diamm").Value)
            PercFiner = NoNull(dgvHydroData.Rows(i).Cells("PercFiner").Value)
            If Dia > 0.0# And PercFiner > 0.0# Then
                POINTS = POINTS + 1
                Sx(POINTS) = Dia
                Sf(POINTS) = PercFiner
            End If
        Next i

        ErrMsg = "Interpolate: Bubble-Sort Data Pairs into X-Order"

        ' This is a selection sort. Each pass finds the smallest remaining diameter and swaps it
        ' into position i, moving the percent with it so pairs stay together. Example: 0.5, 0.02,
        ' 0.1 becomes 0.02, 0.5, 0.1 after pass 1 and 0.02, 0.1, 0.5 after pass 2.
        For i = 1 To POINTS - 1
            j = i
            For t = i + 1 To POINTS
                If (Sx(t) < Sx(j)) Then j = t
            Next t
            If (j > i) Then
                Swap(Sx(i), Sx(j))
                Swap(Sf(i), Sf(j))
            End If
            If (Sx(1) = 0) Then
                MsgBox("X!(1)=0", MsgBoxStyle.OkOnly, "X!(1)=0")
            End If
        Next i

        ' ------------------- Plot raw Data Pairs ---------------------
        ErrMsg = "Interpolate: Plot raw Data Pairs"
        Tag = "Hydrometer Grading Curve"
        xLab = "Particle Size (mm)"                 ' X-Axis label
        Dim yLab As String = "Cumulative % Finer than Size"

        ' POINTS acts as a Boolean here, so the raw points are drawn whenever at least one point
        ' exists.
        If POINTS Then DrawChartLogGrading(pbxGraph, POINTS, Sx, Sf, xLab, yLab, Tag, True, 1, 1) '-------

        ' The spline arrays are sized to POINTS. IDia and IFiner hold the 10 standard sizes, and
        ' later 11 curve points per segment.
        ReDim Org(POINTS), P(POINTS), C(POINTS), D(POINTS), M(POINTS), L(POINTS), IDia(20), IFiner(20)

        ' A spline needs at least three points. With fewer, only a message is shown and nothing is
        ' computed.
        Select Case POINTS ' ----------- Exception Handling

            Case 0
                Msg = "You have no data to Interpolate.  Enter data in the Grid first!"
                Msg &= vbLf & "Either enter Hydrometer Reading and Temperature, or Diameter and % Finer Than."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "No points Interpolated!")

            Case 1
                Msg = "Only ONE point!  cannot be used for Interpolation.  Please add more."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "No points can be Interpolated.")

            Case 2
                Msg = "Only two points, forming a straight line!  Not good enough for curve Interpolation.  Please add more."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "No points have been Interpolated.")

            Case Is > 2

                ' From here on Sx holds log10 of size, so all interpolation is done in log size to
                ' match the log grading chart.
                For i = 1 To POINTS
                    Sx(i) = Log10(Sx(i))
                Next i

                ErrMsg = "Linear Interpolation"

                ' Each token gives both the diameter (0015 becomes 0.015 mm) and the text box name
                ' (txtPass00015). The loop runs until xLab is empty, so it relies on Parse
                ' removing each token it returns.
                xLab = "0015,0020,0036,0050,0074,0100,0150,0260,0500,0600"    ' sizes in mm without the leading "0."
                k = 1
                t = 0                                                          ' .015mm, .020mm, .036mm, .050mm, .074mm, .100mm, .150mm, .26mm, .5mm, .6mm
                Do While xLab > ""
                    t = t + 1
                    Sep = ","
                    ErrStr = Parse(xLab, Sep)
                    IDia(t) = Val("0." & ErrStr)            '.015,.020,.036,.050,.074,.100,.150,.260,.5,.6
                    MinMax = Log10(IDia(t))                 'log10 
                    ErrStr = "txtPass0" & ErrStr            ' text box name is "txtPass0" + "0015" for 0.015mm
                    ' Both the sizes and Sx are ascending, so k only moves forward. It stops at
                    ' POINTS-1 so that k+1 stays valid. Sizes below the first point use the first
                    ' segment and sizes above the last point use the last one, which is linear
                    ' extrapolation.
                    Do While MinMax > Sx(k + 1) And k < POINTS - 1
                        k = k + 1
                    Loop
                    SdMin = Sx(k) : SdMax = Sx(k + 1)               ' line or curve connecting two meshes
                    PMin = Sf(k) : PMax = Sf(k + 1)
                    ' The line is straight in log size. Example: points at log -2 (0.01 mm, 20%)
                    ' and log -1 (0.1 mm, 60%). Size 0.036 has log -1.444, giving 20 + 0.556 × 40
                    ' = 42.2%.
                    LinFiner = PMin + (MinMax - SdMin) * (PMax - PMin) / (SdMax - SdMin)  ' Y = PMin + delta * slope
                    ' Only the upper bound is capped, so extrapolation below the smallest point is
                    ' passed on unchanged.
                    If LinFiner > 100! Then LinFiner = 100!         ' No Finer Stops we were told!!
                    IFiner(t) = LinFiner
                    ' --------------------- Pass % Finer for each IDia(t) - Limited to 2 Decimals
                    Controls(ErrStr).Text = Round(LinFiner, 2) ' Rounds to 2 decimals
                Loop

                ' Saving is allowed once the pass text boxes hold values.
                BindNavSaveItem.Enabled = True

                ' ------------------- Plot Linear Interpolation ---------------------
                ErrMsg = "Interpolate: Plot Linear Interpolation"
                ' t now equals the number of standard sizes filled, which is 10.
                DrawChartLogGrading(pbxGraph, t, IDia, IFiner, "", "", Tag, False, 0, 5) '-------

                Msg = "Linear Interpolation / Extrapolation Done."
                Msg &= vbLf & "OK to do Spline Curve Interpolation?"
                ' Choosing Cancel keeps the linear values in the text boxes and on the chart.
                If MsgBox(Msg, MsgBoxStyle.OkCancel, "OK to Refine?") = MsgBoxResult.Cancel Then
                    Exit Sub
                End If

                ErrMsg = "Computing Best-Fit Spline Curve"

                ' Org(k) is the width of interval k in log size. A zero width would cause a
                ' division by zero below, so the second of two near-equal sizes is nudged up after
                ' the warning.
                For k = 1 To POINTS - 1                                       'computes the difference between sequential log sizes
                    If Abs(Sx(k + 1) - Sx(k)) < 0.000001 Then
                        Msg = "Identical X (Size) Values = " & VB6.Format(Sx(k), "!0.0000") & " at two points!"
                        Msg &= vbLf & "Interpolation Curve will be ill-conditioned: We suggest you delete one."
                        MsgBox(Msg, MsgBoxStyle.Exclamation, "Data Error in Spline Interpolation in Sub cmdInterpolate_Click")
                        Sx(k + 1) = CSng(Sx(k) + 0.000001)      ' Fudge to skip past bug
                    End If
                    Org(k) = Sx(k + 1) - Sx(k)                        'delta log size of two sequential points
                Next k

                ' This builds the tridiagonal system for the second derivatives at interior points
                ' 2..POINTS-1, stored at index k-1. L is the diagonal 2(h(k-1)+h(k)), C is the
                ' upper diagonal and D is the lower diagonal.
                For k = 2 To POINTS - 1
                    i = k - 1
                    L(i) = 2.0# * (Org(i) + Org(k))
                    C(i) = Org(k)
                    D(i) = Org(i)
                Next k

                For k = 2 To POINTS - 1
                    i = k - 1
                    ' The right-hand side is six times the change in slope between the two
                    ' intervals that meet at point k.
                    M(i) = 6.0# * ((Sf(k + 1) - Sf(k)) / Org(k) - (Sf(k) - Sf(i)) / Org(i))
                Next k

                ' Forward elimination removes the lower diagonal, then back substitution leaves
                ' the second derivatives in M(1..N). With three points N is 1, the elimination
                ' loop does not run, and M(1) is simply M(1)/L(1).
                N = POINTS - 2
                For k = 2 To N                                                 'do triple diagonal
                    Dt = D(k) / L(k - 1)
                    L(k) = L(k) - Dt * C(k - 1)
                    M(k) = M(k) - Dt * M(k - 1)
                Next k

                M(N) = M(N) / L(N)
                For k = N - 1 To 1 Step -1
                    M(k) = (M(k) - C(k) * M(k + 1)) / L(k)
                Next k

                ' P(k) is the second derivative at point k. The end values P(1) and P(POINTS) stay
                ' zero, with P(1) zeroed by the ReDim, which gives a natural spline.
                For k = 2 To POINTS - 1
                    P(k) = M(k - 1)
                Next k
                P(0) = 0.0#
                P(POINTS) = 0.0#

                ' Cubic Spline Interpolation
                'for each pass segment intervals calculates the coefficient for the cubic polynomial applicable to the segement
                '(c)s are the coefficients for the cubic polynomial in the passing sequence

                For k = 1 To POINTS - 1
                    ' The arrays are reused as coefficients for segment k. The fit is f(h) = C·h³
                    ' + D·h² + M·h + L, where h is the log distance past Sx(k), M is the slope at
                    ' the left point and L is its percent.
                    C(k) = (P(k + 1) - P(k)) / (6.0# * Org(k))
                    D(k) = P(k) / 2.0#
                    M(k) = (Sf(k + 1) - Sf(k)) / Org(k) - (2.0# * Org(k) * P(k) + Org(k) * P(k + 1)) / 6
                    L(k) = Sf(k)
                Next k

                xLab = "0015,0020,0036,0050,0074,0100,0150,0260,0500,0600"    ' sizes in mm without the leading "0."
                k = 1
                t = 0
                Msg = ""
                Do While xLab > ""                                             'reads the standard sizes
                    t = t + 1
                    Sep = ","
                    ErrStr = Parse(xLab, Sep)
                    IDia(t) = Val("0." & ErrStr)
                    MinMax = Log10(IDia(t))                                     ' changes them to log sizes
                    ErrStr = "txtPass0" & ErrStr

                    ' The interval search uses the same forward-only rule as the linear pass.
                    Do While MinMax > Sx(k + 1) And k < POINTS - 1                ' and then finds the point size interval
                        k = k + 1
                    Loop

                    ' Only sizes lying between two data points get a spline value. Sizes outside
                    ' that range are listed in Msg, and t is stepped back so the next size reuses
                    ' the slot. Their text boxes keep the linear value.
                    If Sx(k) <= MinMax And MinMax <= Sx(k + 1) Then

                        PMin = MinMax - Sx(k)
                        SplineFiner = C(k) * Pow(PMin, 3.0#) + D(k) * PMin * PMin + M(k) * PMin + L(k)

                        ' % Limits within the range of the two points

                        If SplineFiner < Sf(k) Then SplineFiner = Sf(k)
                        ' The value is clamped between the two bounding percents so the curve
                        ' cannot overshoot within a segment.
                        If SplineFiner > Sf(k + 1) Then SplineFiner = Sf(k + 1)

                        IFiner(t) = SplineFiner
                        '--- Pass % Finer for each IDia(t) - Limited to 2 Decimals
                        Controls(ErrStr).Text = Round(SplineFiner, 2) ' Rounds to 2 decimals

                    Else                                ' Outside range
                        Msg = Msg & ", " & CStr(IDia(t))
                        t = t - 1
                    End If
                Loop

                ' ------------------- Plot Spline Interpolation Curve ---------------------
                ErrMsg = "Plot Spline Interpolated Points"
                DrawChartLogGrading(pbxGraph, t, IDia, IFiner, "", "", Tag, False, 0, -6) '-------

                ' The smooth curve is drawn segment by segment. Each segment is split into 10
                ' equal log steps, and the 11 points are converted back to mm with 10^x. These
                ' points are not clamped.
                For k = 1 To POINTS - 1
                    MinMax = (Sx(k + 1) - Sx(k)) / 10.0!
                    For i = 0 To 10
                        PMin = i * MinMax
                        PMax = Sx(k) + PMin
                        IDia(i + 1) = 10.0# ^ PMax
                        SplineFiner = C(k) * Pow(PMin, 3.0#) + D(k) * PMin * PMin + M(k) * PMin + L(k)
                        IFiner(i + 1) = SplineFiner
                    Next i

                    ' ------- plot Spline Interpolation Curve -----------------
                    ErrMsg = "Plot Spline Interpolation Curve " & k
                    DrawChartLogGrading(pbxGraph, 11, IDia, IFiner, "", "", Tag, False, 6, 0)

                Next k

                ' Msg starts with ", ", which Mid(Msg, 3) strips. Since t counts only
                ' spline-interpolated sizes, 10 - t is the number of the 10 standard sizes left
                ' with linear values.
                If Msg > "" Then
                    Msg = Mid(Msg, 3) & " mm Extrapolated Linearly."
                    k = 10 - t
                    MsgBox(Msg, MsgBoxStyle.Information, Plural(k, "Point", "") & " outside Range for Spline Interpolation")
                End If

        End Select ' Select Case POINTS 

        ErrMsg = "Finishing Interpolation"

Done:
        On Error Resume Next
        ErrMsg = ""
        Exit Sub ' cmdInterpolate_Click
L1:
        ' Abort leaves through Done, Retry reruns the failing statement, and Ignore continues with
        ' the next statement.
        Dim Resp As MsgBoxResult

        Hed = "Error in Sub cmdInterpolate_Click in " & Name
        Msg = "Error " & Err.Number & vbLf & ErrorToString()
        If ErrMsg > "" Then Msg &= vbLf & ErrMsg
        Resp = MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
        Select Case Resp
            Case MsgBoxResult.Abort
                Resume Done
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    ''' <summary>
    ''' Both tables are cleared before reloading because Fill adds rows to what a table already
    ''' holds.
    ''' </summary>
    Public Sub LoadData()
        On Error GoTo L1

        fLoading = True
        LabbieDataSet2.HydroTimes.Clear()
        LabbieDataSet2.Hydro.Clear()
        LoadDataExt()

        Exit Sub ' LoadData
L1:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Name)
        Exit Sub
    End Sub

    Public Sub LoadDataExt()
        On Error GoTo L1

        fLoading = True
        Msg = "Please copy (use Ctrl+Insert) and forward error message along with the Log file to the developers at support@vendor.example"
        '-------------------------------------------------------------
        SQL = "SELECT * FROM Hydro"
        ' The same gWhere text is appended to both queries, so it must be valid for both the Hydro
        ' and HydroTimes tables.
        If gWhere > "" Then SQL &= " WHERE " & gWhere
        Dim HydroAdapter As New OleDbDataAdapter(SQL, ConStr)
        HydroAdapter.Fill(LabbieDataSet2.Hydro)
        HydroAdapter = Nothing
        '-------------------------------------------------------------
        SQL = "SELECT * FROM HydroTimes"
        If gWhere > "" Then SQL &= " WHERE " & gWhere
        Dim HydroTimesAdapter As New OleDbDataAdapter(SQL, ConStr)
        HydroTimesAdapter.Fill(LabbieDataSet2.HydroTimes)
        HydroTimesAdapter = Nothing
        '-------------------------------------------------------------
        If LabbieDataSet2.Hydro.Rows.Count = 0 Then
            Msg = "No Samples with Hydro Results were found for the condition"
            Msg = Msg & vbLf & gWhere
            Msg = Msg & vbLf
            Msg = Msg & vbLf & "Please select different data!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No Hydro data found in Search")
            frmSearch.ShowDialog()
            If frmSearch.DialogResult = Windows.Forms.DialogResult.OK Then
                LoadData()
            End If
        End If
        '-----------------------
        fLoading = False

Done:
        Exit Sub ' LoadDataExt
' Dataset errors are gathered before the message is shown, and then the routine leaves through
' Done.
L1:
        ErrMsg = ErrorToString()
        Call GetDataSetErrors(LabbieDataSet2)
        MsgBox(ErrMsg & vbLf & vbLf & "Error caused by data corruption. " & Msg, MsgBoxStyle.Exclamation, "Error in Sub LoadDataExt in " & Name)
        Resume Done
        Resume
    End Sub

    ''' <summary>
    ''' On a binding error, the exception is shown. Cancel removes the current HydroTimes row, while
    ''' OK keeps it.
    ''' </summary>
    Private Sub HydroTimesBindingSource2_DataError(ByVal sender As Object, _
     ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles HydroTimesBindingSource2.DataError
        Hed = "HydroTimesBindingSource2 Data Error in " & Name
        Msg = "Error: " & e.Exception.ToString
        ' if needed to remove the carriage returns and line feeds 
        ' already found in the string use the following line
        Msg = Parse(Msg, vbCrLf)
        Msg &= vbLf & "Sender: " & sender.ToString
        If ErrMsg > "" Then Msg &= vbLf & ErrMsg
        If MsgBox(Msg, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, Hed) = MsgBoxResult.Cancel Then

            HydroTimesBindingSource2.RemoveCurrent()

        End If
    End Sub
End Class
