Option Compare Text
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

''' <summary>
''' All charts share the scaling and layout state held in these module fields. Begin_Plot or
''' Begin_PlotLogLin must set them before any ScaleX, ScaleY or axis call, and only one chart can be
''' drawn at a time.
''' </summary>
Module modPlotting

    Dim rS As ADODB.Recordset
    Dim rSNoData As Integer

    Private YLog As Boolean = False

    Private TPrinMarg As Single = 0
    Private BPrinMarg As Single = 0
    Private LPrinMarg As Single = 0
    Private RPrinMarg As Single = 0

    Const yDir As Long = 1   ' 1 if +yGraph data are above the xAxis, 0 if below.

    Dim Htpt As Single      'Height of normal text line in Points.
    Dim HtScal As Single    'Height of normal text line in rptUnits.
    Dim HtPU As Single   'Height of normal text line in rptUnits.
    Dim WdPU As Single   'Width of Ms' Label in rptUnits.
    Dim Htpx As Single
    Dim Wdpx As Single

    ''' <summary>
    ''' These are the data-unit bounds of the whole bitmap, margins included, set by ScaleIt.
    ''' </summary>
    Dim OrigX1 As Single     'x Coordinate at left of area to define String as
    Dim OrigX2 As Single     'x Coordinate at right of area to define String as
    Dim PixelX1 As Single    'x Coordinate at left of area String defined as
    Dim PixelX2 As Single    'x Coordinate at right of area String defined as
    Dim OrigY1 As Single     'y Coordinate at bottom of area to define String as
    Dim OrigY2 As Single     'y Coordinate at top of area to define String as
    Dim PixelY1 As Single    'y Coordinate at bottom of area String defined as
    Dim PixelY2 As Single    'y Coordinate at top of area String defined as

    Dim X1 As Single         'x Coordinate of current point
    Dim Y1 As Single         'y Coordinate of current point
    Dim X2 As Single         'x Coordinate of current point
    Dim Y2 As Single         'y Coordinate of current point
    Dim Xm As Single, Ym As Single
    Dim Yo As Single
    Dim P1 As Single
    Dim Q1 As Single
    Dim P2 As Single
    Dim Q2 As Single

    Dim Pm As Single
    Dim Qm As Single

    Private Const LIGHTYELLOW As Integer = &H80FFFF
    Private Const BEIGE As Integer = &HC0E0FF
    Private Const DARKGREY As Integer = &H808080
    Private Const MEDGREY As Integer = &HC0C0C0
    Private Const LIGHTGREY As Integer = &HE0E0E0
    Private FontHeader As Font = New Font("Arial", 14, FontStyle.Bold)
    Private FontTitles As Font = New Font("Arial", 10, FontStyle.Bold)
    Private FontLabels As Font = New Font("Arial", 10)

    Dim ErMsg As String
    Dim ErHed As String
    Dim Item1 As String

    Dim drawBrush As SolidBrush = New SolidBrush(Color.Black)
    Dim GrfWidpx2PU As Single
    Dim GrfHitpx2PU As Single

    Dim RptXTitle As String
    Dim RptXFmt As String
    Dim RptXFmt2 As String
    Dim RptYTitle As String
    Dim RptYFmt As String

    Dim xStep As Single
    Dim yStep As Single
    Dim xLStep As Single
    Dim xLStp2 As Single
    Dim xTic As Single
    Dim xTic2 As Single
    Dim yTic As Single

    Dim xGrid As Boolean
    Dim yGrid As Long

    Dim LEdgePU As Single
    Dim REdgePU As Single
    Dim BEdgePU As Single
    Dim TEdgePU As Single

    Dim LegendOn As Boolean
    Dim Field1 As String
    Dim Field2 As String
    Dim xPlotWid As Single
    Dim yPlotHt As Single

    Dim xLabelsMax As Long
    Dim xLabelsMin As Long
    Dim pxWidth As Single
    Dim pxHeight As Single

    Dim daDateFrom As Date, daDateTo As Date

    ''' <summary>
    ''' PlotVals holds comma-separated tokens: keywords change the drawing mode and numbers come in
    ''' x,y pairs. Xmin to Ymax are ByRef and come back rounded by Begin_Plot.
    ''' </summary>
    Public Sub DrawChartXY(ByRef pbx As PictureBox, ByRef Xmin As Single, _
        ByRef Xmax As Single, ByRef Ymin As Single, ByRef Ymax As Single, _
        ByVal PlotVals As String, _
        ByVal XAxisLabel As String, ByVal YAxisLabel As String, ByVal Title As String)

        '====================================================================
        ' Purpose: Draws X-Y graph with axes and connecting lines if selected
        ' Inputs: PlotVals (a string like "Lines,x1,y1,x2,y2,..." etc.)
        ' pbx = PictureBox to paint onto.
        ' Outputs: pbx.image
        '====================================================================

        On Error GoTo L1

        Dim Pt As String, Jus As Integer

        Dim DrawLines As Boolean = False
        Dim NewColour As Boolean = False

        Dim PenLine As Pen = New Pen(Color.BlueViolet, 2)
        Dim PenPoints As Pen = New Pen(Color.BlueViolet, 2)
        Dim PenXmore As Pen = New Pen(Color.Red, 2)
        Dim Xp As Double, Yp As Double

        ErHed = "Sub DrawChartXY"

        If Not pbx.Image Is Nothing Then pbx.Image = Nothing   'Gets rid of the last Image.

        ErMsg = "Chart Width=" & pbx.Width & ", Height=" & pbx.Height
        Dim bmp As New Bitmap(pbx.Width, pbx.Height)

        Dim gfx As Graphics = Graphics.FromImage(bmp)
        gfx.Clear(Color.White)

        'Start every new page by setting the Scaling factors.
        If PlotVals = "" Then
            Item1 = "No Data to Plot!"
            gfx.DrawString(Item1, FontHeader, Brushes.Black, 10, 10)
        Else

            ErMsg = "Plotting Body"
            Begin_Plot(pbx, gfx, Xmin, Xmax, Ymin, Ymax, Title)
            DrawXAxisLin(gfx, Xmin, Xmax, Ymin, Ymax, XAxisLabel)
            DrawYAxisLin(gfx, Xmin, Xmax, Ymin, Ymax, YAxisLabel)


            ' Xp and Yp are the marker half-size, 5 pixels expressed in data units. Yp is negative
            ' because pixel y runs downward. DrawPlus draws both arms symmetrically, so the sign
            ' does not matter.
            ErMsg = "Plotting Data"

            'Convert xie, xPluse and Yie, ypluse to Original value

            Xp = 5 * (OrigX2 - OrigX1) / (PixelX2 - PixelX1)
            Yp = 5 * (OrigY2 - OrigY1) / (PixelY2 - PixelY1)

            Dim Jus2 As String, Txt As String
            Jus2 = ""
            Txt = ""

            ' Each Parse takes the next token from PlotVals. The loop ends once PlotVals is empty.
            While PlotVals > ""

                Pt = Parse(PlotVals, ",")
                ' Any run of keywords before the next number is handled here. Text takes four more
                ' tokens: the text, x, y and the justification (0 left, 1 centre, anything else
                ' right).
                While Not IsNumeric(Pt) And (Pt > "" Or PlotVals > "")
                    Txt = ""
                    Select Case Pt

                        Case "Lines"
                            DrawLines = True
                            ' PenLine now refers to the same pen as PenPoints, so the width set
                            ' next applies to both.
                            PenLine = PenPoints
                            PenLine.Width = 2
                        Case "Line:Grey"
                            DrawLines = True
                            PenLine = Pens.DimGray
                        Case "Points"
                            DrawLines = False
                        Case "Rectang", "RedCross"
                            Jus2 = Pt
                        Case "NoSymbol"
                            Jus2 = ""
                        Case "Text"
                            Txt = Parse(PlotVals, ",")
                            X2 = CSng(Parse(PlotVals, ","))
                            Y2 = CSng(Parse(PlotVals, ","))
                            Jus = CInt(Parse(PlotVals, ","))

                            PrintXYJH(gfx, Txt, X2, Y2, Jus)
                        Case Else
                            Msg = "Unknown Command '" & Pt & " in PlotVals - Ignored!"
                            Msg = Msg & ControlChars.Lf & "Please report this Program Error to support@labvendor.example!"
                            MsgBox(Msg, MsgBoxStyle.Exclamation, "Program Error in Sub DrawChartXY!")
                    End Select
                    ' After any keyword, the next point starts a new line instead of joining the
                    ' previous one.
                    NewColour = True
                    Pt = Parse(PlotVals, ",")
                End While

                ' A final x with no y after it is dropped.
                If PlotVals = "" Then Exit While

                X2 = Val(Pt) : Y2 = CSng(Parse(PlotVals, ","))

                ' X1 and Y1 are module fields that hold the previous point.
                If DrawLines And Not NewColour Then DrawLineScaled(gfx, PenLine, X1, Y1, X2, Y2)
                NewColour = False
                Y1 = Y2 : X1 = X2
                Select Case Jus2
                    Case "Rectang"
                        gfx.DrawRectangle(PenLine, ScaleX(X2) - 1, ScaleY(Y2) - 1, 4, 4)
                    Case "RedCross"
                        DrawPlus(gfx, PenXmore, X2, Y2, CSng(Xp), CSng(Yp))
                End Select

            End While
            DrawFrame(gfx, Xmin, Xmax, Ymin, Ymax)
            ErMsg = "Finishing Page "
        End If   ' PlotVals = ""

L0:
        ErMsg = ""
        ' Errors during cleanup are ignored. With On Error GoTo L1 still active, they would jump
        ' to L1 and back to L0 without end.
        On Error Resume Next

        PenPoints.Dispose()
        PenXmore.Dispose()
        PenLine.Dispose()
        gfx.Dispose()

        ' The bitmap is assigned even after an error, so whatever was drawn up to that point is
        ' shown.
        pbx.Image = bmp

        Exit Sub
L1:
        Msg = ErrorToString() & ControlChars.Lf & ErMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub DrawChartXY")
        Resume L0
        Resume
    End Sub

    Private Sub DrawChartXYWithLegend(ByRef gfx As Graphics)

        On Error GoTo L1

        Dim Res As Single

        ErHed = "DoOnePage"

L0:
        ErMsg = ""
        Exit Sub
L1:
        Select Case MsgBox(ErrorToString() & ControlChars.Lf & ErMsg, MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Question, "Error in Sub " & ErHed)
            Case MsgBoxResult.Abort
                Resume L0
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    Public Sub DrawChartSplines(ByRef pbx As PictureBox, ByRef Xmin As Single, _
            ByRef Xmax As Single, ByRef Ymin As Single, ByRef Ymax As Single, _
            ByVal Pts As Integer, _
            ByRef X() As Double, ByRef Y() As Double, ByRef Xres As Single, _
            ByRef Yres As Single, ByVal XAxisLabel As String, _
            ByVal YAxisLabel As String, ByVal Title As String, ByVal [Option] As String)

        'Used for expansion & CBR Curves

        On Error GoTo L1

        Dim i As Integer, P As Integer
        Dim Hs() As Double
        Dim A() As Double, B() As Double, C() As Double, D() As Double, Ds() As Double

        Dim xx As Double, Dx As Double, Dy As Double, H As Double, GradMax As Double, Grad As Double
        Dim Xt As Double, Yt As Double, Ya As Double, Xmx As Double
        Dim Vm As Object

        Dim gfx As Graphics

        Dim PenLine As Pen = New Pen(Color.BlueViolet, 2)
        Dim PenMax As Pen = New Pen(Color.Red, 2)

        ' Arrays are used from index 1. The same A to D arrays first hold the tridiagonal system
        ' and later the cubic coefficients of each interval.
        ReDim Hs(Pts)
        ReDim Ds(Pts)
        ReDim B(Pts)
        ReDim C(Pts)
        ReDim D(Pts)
        ReDim A(Pts)

        ErHed = "Sub DrawChartSplines"

        If Not pbx.Image Is Nothing Then pbx.Image = Nothing   'Gets rid of the last Image.
        Dim bmp As New Bitmap(pbx.Width, pbx.Height)
        gfx = Graphics.FromImage(bmp)

        gfx.Clear(Color.White)

        'Start every new page by setting the Scaling factors.
        Begin_Plot(pbx, gfx, Xmin, Xmax, Ymin, Ymax, Title)
        DrawXAxisLin(gfx, Xmin, Xmax, Ymin, Ymax, XAxisLabel)
        DrawYAxisLin(gfx, Xmin, Xmax, Ymin, Ymax, YAxisLabel)

        'Draw the datapoints!
        ErMsg = "Plotting Data Points"
        For i = 1 To Pts
            gfx.DrawRectangle(PenLine, ScaleX(CSng(X(i))) - 1, ScaleY(CSng(Y(i))) - 1, 4, 4)
        Next i

        'Calculate Points to draw the spline.
        ErMsg = "Plotting Best-Fit Spline Curve"

        Select Case Pts
            Case 0
                Msg = "You have no data to plot."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "No points plotted!")
            Case 1
                Msg = "No lines can be plotted."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Only ONE point plotted.")
            Case 2
                ' With two points a straight line is drawn. Xres and Yres take the higher point,
                ' with Xres 4 units outside it: beyond point 2 or before point 1.
                Dx = X(1) : Xt = X(2) : Ya = Y(1) : Yt = Y(2)

                If Ya < Yt Then
                    Xres = Xt + 4
                    Yres = Yt
                Else
                    Xres = Dx - 4
                    Yres = Ya
                End If
                DrawLineScaled(gfx, PenLine, CSng(Dx), CSng(Ya), CSng(Xt), CSng(Yt))
            Case Else

                'Generate the result
                For i = 1 To Pts - 1
                    ' A zero interval width would divide by zero below, so a repeated X is moved
                    ' up by 1E-6. X is ByRef, so the caller's array changes too.
                    If Math.Abs(X(i + 1) - X(i)) < 0.000001 Then
                        Msg = "Identical X Values = " & VB6.Format(X(i), "#0.0000") & " at two points!"
                        Msg = Msg & ControlChars.Lf & _
                          "Curve will be ill-conditioned: Suggest you exclude one."
                        MsgBox(Msg, MsgBoxStyle.Exclamation, "Data Error in Sub DrawChartSplines")
                        X(i + 1) = X(i) + 0.000001     'Add a small value to avoid overflow.
                    End If
                    Hs(i) = X(i + 1) - X(i)
                Next i

                ' This builds the tridiagonal system for the second derivatives at interior knots
                ' 2 to Pts-1, stored at row i-1. A is the diagonal 2*(h(i-1)+h(i)), B the upper
                ' and C the lower off-diagonal.
                For i = 2 To Pts - 1
                    P = i - 1
                    A(P) = 2 * (Hs(P) + Hs(i))
                    B(P) = Hs(i)
                    C(P) = Hs(P)
                Next i
                For i = 2 To Pts - 1
                    P = i - 1
                    ' The right-hand side is six times the change of slope across knot i.
                    D(P) = 6 * ((Y(i + 1) - Y(i)) / Hs(i) - (Y(i) - Y(P)) / Hs(P))
                Next i

                ' There are Q = Pts - 2 unknowns. This is forward elimination of the lower
                ' diagonal. With Pts = 3 the loop does not run and the single equation is solved
                ' directly below.
                Dim Q As Integer = Pts - 2
                For i = 2 To Q
                    xx = C(i) / A(i - 1)
                    A(i) = A(i) - xx * B(i - 1)
                    D(i) = D(i) - xx * D(i - 1)
                Next i

                D(Q) = D(Q) / A(Q)
                ' Back substitution. D now holds the interior second derivatives.
                For i = Q - 1 To 1 Step -1
                    D(i) = (D(i) - B(i) * D(i + 1)) / A(i)
                Next i

                ' This shifts the results to knot numbering. Ds(1) keeps the zero from ReDim and
                ' Ds(Pts) is set to zero, so the curvature at both end knots is zero.
                For i = 2 To Pts - 1
                    Ds(i) = D(i - 1)
                Next i
                Ds(0) = 0 : Ds(Pts) = 0

                ' Each interval gets the cubic y = A + D*dx + C*dx^2 + B*dx^3, with dx measured
                ' from X(i).
                For i = 1 To Pts - 1
                    B(i) = (Ds(i + 1) - Ds(i)) / (6 * Hs(i))
                    C(i) = Ds(i) / 2
                    D(i) = (Y(i + 1) - Y(i)) / Hs(i) - (2 * Hs(i) * Ds(i) + Hs(i) * Ds(i + 1)) / 6
                    A(i) = Y(i)
                Next i

                i = 0
                Vm = Y(1) : Xmx = X(1) : Xt = X(1) : Yt = Y(1)
                For P = 1 To Pts - 1
                    ' Each interval is drawn in ten steps, rounded to 3 places when over 0.01; an
                    ' interval 2.5 wide gives steps of 0.25. A rounded step may not land on
                    ' X(P+1); the next interval carries on from the last point drawn.
                    H = (X(P + 1) - X(P)) / 10
                    If H > 0.01 Then H = Math.Round(H, 3)
                    xx = X(P)
                    ' X must ascend. For a descending interval xx starts at or above X(P+1), so
                    ' nothing is drawn for it.
                    While xx < X(P + 1)
                        Dx = xx - X(P)
                        Dy = B(P) * Dx ^ 3 + C(P) * Dx * Dx + D(P) * Dx + A(P)
                        ' Vm and Xmx track the highest curve value and where it occurs. The
                        ' MDD/OMC option returns them.
                        If Dy > Vm Then Vm = Dy : Xmx = xx
                        DrawLineScaled(gfx, PenLine, CSng(Xt), CSng(Yt), CSng(xx), CSng(Dy))
                        Yt = Dy : Xt = xx
                        xx += H
                        i += 1
                    End While
                Next P

                ' The stepping stops short of the last knot, so the final piece up to X(Pts) is
                ' drawn separately.
                P = Pts - 1
                xx = X(Pts)
                Dx = xx - X(P)
                Dy = B(P) * Dx ^ 3 + C(P) * Dx * Dx + D(P) * Dx + A(P)
                If Dy > Vm Then Vm = Dy : Xmx = xx
                DrawLineScaled(gfx, PenLine, CSng(Xt), CSng(Yt), CSng(xx), CSng(Dy))

                'Now get the MaxGrad and the MaxVel!
                Select Case [Option]
                    Case "CBR Set"
                        ' The red line runs from Xres on the x axis to the peak x, at a height of
                        ' peak x times Yres.
                        Yt = Xmx * Yres
                        DrawLineScaled(gfx, PenMax, Xres, 0, CSng(Xmx), CSng(Yt))
                    Case "CBR Est"
                        GradMax = 0
                        ' This walks the chords of the first 15 points while the gradient keeps
                        ' rising and keeps the steepest. Yres becomes that gradient and Xres the x
                        ' where it crosses y = 0. Points (1,10) and (2,25) give gradient 15 and
                        ' Xres = 1 - 10/15 = 0.333. X(15) must exist unless the gradient falls
                        ' earlier. If the first gradient is below zero, Xres and Yres keep the
                        ' caller's values.
                        For i = 1 To 14
                            Dx = X(i)
                            Xt = X(i + 1)
                            Ya = Y(i)
                            Yt = Y(i + 1)
                            Grad = (Ya - Yt) / (Dx - Xt)
                            If Grad < GradMax Then Exit For
                            GradMax = Grad
                            Xres = Dx - (Ya / Grad)
                            Yres = Grad
                        Next i
                        Xt = Ymax / Yres
                        DrawLineScaled(gfx, PenMax, Xres, 0, CSng(Xt), Ymax)
                    Case "MDD/OMC"
                        ' Xres and Yres are ByRef, so the caller receives the peak x rounded to 2
                        ' places and the peak y rounded to 3.
                        Xres = CSng(Math.Round(Xmx, 2))
                        Yres = Math.Round(Vm, 3)
                End Select
        End Select

        DrawFrame(gfx, Xmin, Xmax, Ymin, Ymax)
        ErMsg = "Finishing Page "

L0:
        ErMsg = ""
        On Error Resume Next

        PenLine.Dispose()
        PenMax.Dispose()
        gfx.Dispose()

        pbx.Image = bmp
        Exit Sub
L1:
        Msg = ErrorToString() & ControlChars.Lf & ErMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub DrawChartSplines")
        Resume L0
        Resume
    End Sub

    Public Sub DrawChartCBRResult(ByRef pbx As PictureBox, ByRef Xmin As Single, _
            ByRef Xmax As Single, ByRef Ymin As Single, ByRef Ymax As Single, _
            ByVal Pts As Integer, _
            ByRef X() As Double, ByRef Y() As Double, _
            ByVal XAxisLabel As String, ByVal YAxisLabel As String, _
            ByVal Title As String, ByVal col As Color)

        'Draws the actual CBR Curve - as sketched by testman.

        On Error GoTo L1

        Dim i As Integer, gfx As Graphics
        Dim bmp As Bitmap
        Dim PenLine As Pen = New Pen(col, 2)
        Dim PenInter As Pen = New Pen(Color.Red, 2)
        Dim PenGrey As Pen = New Pen(Color.DarkGray, 2)

        ' These copies are taken before the limits are widened below. The extrapolated lines
        ' therefore end at the caller's original X limits, inside the frame.
        Dim xmi As Single = Xmin, xma As Single = Xmax
        Dim Xp As Double, Yp As Double
        Dim ymi As Single = Ymin, yma As Single = Ymax

        ErHed = "Sub DrawChartCBRResult"

        If Not pbx.Image Is Nothing Then pbx.Image = Nothing   'Gets rid of the last Image.
        If pbx.Image Is Nothing Then
            bmp = New Bitmap(pbx.Width, pbx.Height)
        Else
            bmp = CType(pbx.Image, Bitmap)
        End If
        gfx = Graphics.FromImage(bmp)

        gfx.Clear(Color.White)

        ' Xmin to Ymax are ByRef, so the widened and then rounded limits go back to the caller.
        Xmin = Xmin - 1 : Xmax = Xmax + 1
        Ymin = Ymin * 0.99 : Ymax = Ymax * 1.01
        'Start every new page by setting the Scaling factors.
        Begin_Plot(pbx, gfx, Xmin, Xmax, Ymin, Ymax, Title)
        DrawXAxisLin(gfx, Xmin, Xmax, Ymin, Ymax, XAxisLabel)
        DrawYAxisLin(gfx, Xmin, Xmax, Ymin, Ymax, YAxisLabel)

        'Draw the original STRAIGHT datapoints!
        ErMsg = "Plotting Original Data Points"
        For i = 1 To 3
            gfx.DrawRectangle(PenLine, ScaleX(CSng(X(i))) - 1, ScaleY(CSng(Y(i))) - 1, 4, 4)
        Next i

        ErMsg = "Plotting 2 Lines - Extrapolate to Y-Axes"
        ' This is the line through points 1 and 2, extended to xmi. With X(1)=2, Y(1)=10, X(2)=4,
        ' Y(2)=20 and xmi=0, Yp = 10 + 10*(-2)/2 = 0. X(2) must differ from X(1), and X(3) from
        ' X(2) further down.
        Yp = Y(1) + (Y(2) - Y(1)) * (xmi - X(1)) / (X(2) - X(1))

        DrawLineScaled(gfx, PenLine, xmi, CSng(Yp), CSng(X(2)), CSng(Y(2)))
        ' The extended line covers xmi to X(2). When point 1 lies right of point 2 it falls
        ' outside that span, so the piece to it is drawn in grey. The same holds for point 3
        ' below.
        If X(2) < X(1) Then DrawLineScaled(gfx, PenGrey, CSng(X(1)), CSng(Y(1)), CSng(X(2)), CSng(Y(2)))
        Yp = Y(2) + (Y(3) - Y(2)) * (xma - X(2)) / (X(3) - X(2))
        DrawLineScaled(gfx, PenLine, CSng(X(2)), CSng(Y(2)), xma, CSng(Yp))
        If X(3) < X(2) Then DrawLineScaled(gfx, PenGrey, CSng(X(3)), CSng(Y(3)), CSng(X(2)), CSng(Y(2)))

        ErMsg = "Plotting Interpolated Data Point(s)"
        ' Points from 4 on are interpolated results and are marked with red crosses.
        For i = 4 To Pts
            Xp = 5 * (OrigX2 - OrigX1) / (PixelX2 - PixelX1)
            Yp = 5 * (OrigY2 - OrigY1) / (PixelY2 - PixelY1)
            DrawPlus(gfx, PenInter, CSng(X(i)), CSng(Y(i)), CSng(Xp), CSng(Yp))
        Next i

        ErMsg = "Finishing Page "

        DrawFrame(gfx, Xmin, Xmax, Ymin, Ymax)

L0:
        ErMsg = ""
        On Error Resume Next
        PenLine.Dispose()
        PenInter.Dispose()
        PenGrey.Dispose()
        gfx.Dispose()

        pbx.Image = bmp

        Exit Sub
L1:
        Msg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub DrawChartSplines")
        Resume L0
        Resume
    End Sub

    Public Sub DrawChartLogLiquidLimit(ByRef pbx As PictureBox, ByVal m As Double, ByVal c As Double, _
            ByVal Pts As Integer, _
            ByRef X() As Double, ByRef Y() As Double, _
            ByVal XAxisLabel As String, ByVal YAxisLabel As String, ByVal Title As String)

        '==================================================================
        ' Purpose: Draws X-Y graph for Liquid Limit  with axes and connecting lines
        ' Inputs: 
        ' pbx = PictureBox to paint onto.
        ' Outputs: pbx.image
        '==================================================================

        On Error GoTo L1

        Dim i As Integer, gfx As Graphics, bmp As Bitmap
        Dim PenLine As Pen = New Pen(Color.BlueViolet, 2)
        Dim PenMax As Pen = New Pen(Color.Red, 2)
        Dim Xmi As Double, Xma As Double, Yf As Double, Yo As Double
        Dim Xp As Double, Yp As Double
        Dim MinX As Single, MaxX As Single, MinY As Single, MaxY As Single
        ErHed = "Sub DrawChartLogLiquidLimit"

        If Not pbx.Image Is Nothing Then pbx.Image = Nothing   'Gets rid of the last Image.
        If pbx.Image Is Nothing Then
            bmp = New Bitmap(pbx.Width, pbx.Height)
        Else
            bmp = CType(pbx.Image, Bitmap)
        End If
        gfx = Graphics.FromImage(bmp)
        gfx.Clear(Color.White)

        ' At least one point is needed, because X(1) and Y(1) seed the search.
        MinX = X(1) : MaxX = X(1) : MinY = Y(1) : MaxY = Y(1)
        For i = 2 To Pts
            If X(i) < MinX Then MinX = X(i)
            If X(i) > MaxX Then MaxX = X(i)
            If Y(i) < MinY Then MinY = Y(i)
            If Y(i) > MaxY Then MaxY = Y(i)
        Next
        ' The fitted line is drawn 2 units beyond the data on each side. The axis goes 4 units
        ' beyond before rounding.
        Xmi = MinX - 2 : Xma = MaxX + 2
        MinX = MinX - 4 : MaxX = MaxX + 4
        ' The axis limits are rounded outward to multiples of 5 and widened to span at least 20 to
        ' 30. For data from 12 to 40, 8 becomes 5*Floor(7/5) = 5 and 44 becomes 5*Ceiling(45/5) =
        ' 45. The smallest X must be at least 10 for MinX to stay above zero and have a logarithm.
        MinX = 5 * Math.Floor((MinX - 1) / 5)
        MaxX = 5 * Math.Ceiling((MaxX + 1) / 5)
        If MinX > 20 Then MinX = 20
        If MaxX < 30 Then MaxX = 30
        MinY = MinY * 0.99 : MaxY = MaxY * 1.01

        ' This must be set before Begin_PlotLogLin, which sizes the left margin from a label in
        ' this format and, unlike Begin_Plot, does not reset it. That call also returns MinY and
        ' MaxY rounded to yStep multiples, and the line below is clipped to those values.
        RptYFmt = " #0.0 "

        'Start every new page by setting the Scaling factors.
        Begin_PlotLogLin(pbx, gfx, MinX, MaxX, MinY, MaxY, Title)
        DrawXAxisLog(gfx, MinX, MaxX, MinY, MaxY, XAxisLabel)
        ' The x scale is in Log10 units, so the Y axis and the frame get Log10 of the x limits.
        DrawYAxisLin(gfx, Math.Log10(MinX), Math.Log10(MaxX), MinY, MaxY, YAxisLabel)

        'Calc the Line to draw the spline.
        ErMsg = "Plotting 1 Line from m & c Coeffs"
        If Pts > 1 Then
            ' A slope above 1E11 is taken as a vertical line at x = c.
            If m > 99999999999.0# Then
                Xmi = c : Yf = MinY
                Xma = c : Yo = MaxY
            Else
                ' m and c fit y = m*Ln(x) + c using the natural log. The ends are worked out in x
                ' and converted to Log10 only for plotting. An end outside the Y range is pulled
                ' back by solving x = Exp((y - c)/m). With m = -20, c = 100 and x = 15, y = 100 -
                ' 20*2.708 = 45.8.
                Yf = m * Math.Log(Xmi) + c
                If Yf > MaxY Then Yf = MaxY : Xmi = Math.Exp((Yf - c) / m)
                If Yf < MinY Then Yf = MinY : Xmi = Math.Exp((Yf - c) / m)
                Yo = m * Math.Log(Xma) + c
                If Yo > MaxY Then Yo = MaxY : Xma = Math.Exp((Yo - c) / m)
                If Yo < MinY Then Yo = MinY : Xma = Math.Exp((Yo - c) / m)
            End If
            DrawLineScaled(gfx, PenLine, CSng(Math.Log10(Xmi)), CSng(Yf), CSng(Math.Log10(Xma)), CSng(Yo))
        End If

        'Draw the datapoints!
        ErMsg = "Plotting Data Point(s)"

        Xp = 5 * (OrigX2 - OrigX1) / (PixelX2 - PixelX1)
        Yp = 5 * (OrigY2 - OrigY1) / (PixelY2 - PixelY1)
        For i = 1 To Pts
            DrawPlus(gfx, PenMax, CSng(Math.Log10(X(i))), CSng(Y(i)), CSng(Xp), CSng(Yp))
        Next i


        ErMsg = "Finishing Page "

        DrawFrame(gfx, CSng(Math.Log10(MinX)), CSng(Math.Log10(MaxX)), MinY, MaxY)

L0:
        ErMsg = ""
        On Error Resume Next
        PenLine.Dispose()
        PenMax.Dispose()
        gfx.Dispose()

        pbx.Image = bmp
        Exit Sub
L1:
        Msg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub DrawChartLogLiquidLimit")
        Resume L0
        Resume
    End Sub

    Public Sub DrawChartLogGrading(ByRef pbx As PictureBox, _
        ByVal Pts As Integer, _
        ByRef X() As Single, ByRef Y() As Single, _
        ByVal XAxisLabel As String, ByVal YAxisLabel As String, _
        ByVal Title As String, Optional ByVal NewChart As Boolean = True, _
        Optional ByVal LineColor As Integer = 1, Optional ByVal PointColor As Integer = 1)

        '====================================================================
        ' Purpose: Draws X-Y graph with axes and connecting lines if selected
        ' pbx = PictureBox to paint onto.
        ' Outputs: pbx.image
        '====================================================================

        On Error GoTo L1

        Dim i As Integer, gfx As Graphics
        Dim bmp As Bitmap
        Dim PenLine As Pen = New Pen(Color.BlueViolet, 2)
        Dim PenPoints As Pen = New Pen(Color.Red, 2)
        Dim ALine As Single, BLine As Single, Xp As Single, Yp As Single
        ' These are Static, so a call with NewChart False reuses the limits of the last new chart.
        ' Xmi and Xma are powers of ten: -3 and 2 span 0.001 to 100.
        Static Xmi As Single, Xma As Single, Ymi As Single, Yma As Single

        ' LineColor 1 or any unlisted value keeps the violet pen. LineColor 0 draws no line.
        Select Case LineColor
            Case 2 : PenLine = Pens.Black
            Case 3 : PenLine = Pens.Blue
            Case 4 : PenLine = Pens.Crimson
            Case 5 : PenLine = Pens.DarkBlue
            Case 6 : PenLine = Pens.DarkGreen
            Case 7 : PenLine = Pens.DarkMagenta
            Case 8 : PenLine = Pens.DarkRed
            Case 9 : PenLine = Pens.DarkViolet
        End Select

        ' The size of PointColor picks the colour and its sign picks the mark. Positive draws
        ' upright crosses, negative draws diagonal crosses at 80% size, zero draws no marks.
        Select Case Math.Abs(PointColor)
            Case 2 : PenPoints = Pens.Black
            Case 3 : PenPoints = Pens.Blue
            Case 4 : PenPoints = Pens.Crimson
            Case 5 : PenPoints = Pens.DarkBlue
            Case 6 : PenPoints = Pens.DarkGreen
            Case 7 : PenPoints = Pens.DarkMagenta
            Case 8 : PenPoints = Pens.DarkRed
            Case 9 : PenPoints = Pens.DarkViolet
        End Select

        ErHed = "Sub DrawChartLogGrading"

        If NewChart Then
            'Main Chart
            If Not pbx.Image Is Nothing Then pbx.Image = Nothing   'Gets rid of the last Image.
            bmp = New Bitmap(pbx.Width, pbx.Height)
            Xmi = -3 : Xma = 2
            Ymi = 0 : Yma = 100

            If Title = "Hydrometer Grading Curve" Then
                Xma = -1
                ' The top of the Y axis ends up more than 5 above the last value. Y(Pts) = 42
                ' gives 10*Int(57/10) = 50. The result is capped at 100.
                Yma = 10 * Int((Y(Pts) + 15) / 10)
                If Yma > 100 Then Yma = 100
            End If
        Else
            bmp = CType(pbx.Image, Bitmap)
        End If
        gfx = Graphics.FromImage(bmp)
        ' Begin_PlotLogLin below runs for overlays too, because the scale fields are shared by
        ' every chart in this module and may hold another chart's values. The title is then drawn
        ' again on the existing image.
        If NewChart Then gfx.Clear(Color.White)

        'Start every new page by setting the Scaling factors.
        Begin_PlotLogLin(pbx, gfx, 10 ^ (Xmi), 10 ^ (Xma), Ymi, Yma, Title)

        If NewChart Then
            DrawXAxisLog2(gfx, Xmi, Xma, Ymi, Yma, XAxisLabel)
            DrawYAxisLin(gfx, Xmi, Xma, Ymi, Yma, YAxisLabel)

            ErMsg = "Plotting Bar of Soil Type Classifications"
        End If

        'Draw the datapoints!
        ErMsg = "Plotting Line and/or Data Points"

        Xp = 5 * (OrigX2 - OrigX1) / (PixelX2 - PixelX1)
        Yp = 5 * (OrigY2 - OrigY1) / (PixelY2 - PixelY1)
        ' X values must be above zero to have a logarithm.
        BLine = Math.Log10(X(1))
        If PointColor > 0 Then
            DrawPlus(gfx, PenPoints, BLine, Y(1), Xp, Yp)
        ElseIf PointColor < 0 Then
            DrawEx(gfx, PenPoints, BLine, Y(1), Xp * 0.8, Yp * 0.8)
        End If
        For i = 2 To Pts
            ALine = Math.Log10(X(i - 1)) : BLine = Math.Log10(X(i))
            If LineColor <> 0 Then
                DrawLineScaled(gfx, PenLine, ALine, Y(i - 1), BLine, Y(i))
            End If
            If PointColor > 0 Then
                DrawPlus(gfx, PenPoints, BLine, Y(i), Xp, Yp)
            ElseIf PointColor < 0 Then
                DrawEx(gfx, PenPoints, BLine, Y(i), Xp * 0.8, Yp * 0.8)
            End If
        Next i

        ErMsg = "Finishing Page "

        DrawFrame(gfx, Xmi, Xma, Ymi, Yma)

L0:
        ErMsg = ""
        On Error Resume Next

        PenLine.Dispose()
        PenPoints.Dispose()
        gfx.Dispose()

        pbx.Image = bmp

        Exit Sub
L1:
        Msg = ErrorToString() & ControlChars.Lf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub DrawChartLogGrading")
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' This rounds the limits outward to whole steps and writes them back through ByRef. It also
    ''' sets the steps, margins and scale used by every later axis and drawing call, so it must run
    ''' before them.
    ''' </summary>
    Public Sub Begin_Plot(ByRef pbx As PictureBox, ByRef gfx As Graphics, _
            ByRef Xmin As Single, ByRef Xmax As Single, ByRef Ymin As Single, ByRef Ymax As Single, _
            ByVal Title As String)

        '==================================================================
        ' Purpose: Sets the Scale used in scaling subsequent drawing.
        ' Inputs: Up to 14 data values - all numeric.
        ' pxWidth & pxHeight are Drawing Area Width & Height.
        ' Ymin is inselected HARD coded in to suit RubberStampGraph.
        ' Outputs: Sets OrigX1, OrigX2, OrigY1 (ie Vxmin), OrigY2 (=Vxmax)
        '          LEdgePU, REdgePU are both xPlotWid/10, and TEdgePU/BEdgePU
        ' are 2* Height of 1LgPoint each
        ' in rptUnits so as to leave a 5% margin at top and bottom.
        ' Also Htpx is leng of normal char height in pixel lengths and
        ' HtPU is leng of normal char height in pixel units => used to
        ' convert PU lengths to pixel lengths.
        ' Htpx is set to 1/6 of the total Height if there is no room for
        ' normal text.
        '==================================================================

        ErHed = "Sub Begin_Plot"
        Htpt = 8   'Height of normal text line in Points.

        pxWidth = pbx.Width
        pxHeight = pbx.Height
        Htpx = Math.Abs(TextHeight(gfx, "TX", FontHeader))

        If Title > "" Then
            ErMsg = "Drawing Graph Title"
            Dim sf As New StringFormat
            sf.Alignment = StringAlignment.Center

            gfx.DrawString(Title, FontHeader, Brushes.Black, pxWidth / 2, 0, sf)
        End If

        ErMsg = "Group Heading 1"


        LegendOn = False
        RptYTitle = ""        'Heading will be handled in Top Paint Event.
        RptXTitle = ""
        RptYFmt = " 0 "

        xLabelsMin = 1
        xLabelsMax = 1

        xGrid = True
        yGrid = 2
        ' Tic also sets xTic to the minor step through its ByRef argument.
        xStep = Tic(Xmax - Xmin, xTic)
        ' Int rounds down and -Int(-x) rounds up. Xmin 3.7 and Xmax 41 (range 37.3, step 5) become
        ' 0 and 45.
        Xmin = Int(Xmin / xStep) * xStep
        Xmax = -Int(-Xmax / xStep) * xStep
        xPlotWid = Xmax - Xmin    '10000 inches.

        If YLog = True Then
            Sorry("Log Scaling on Y-Axis is not yet available!")
        Else
            yStep = Tic(Ymax - Ymin, yTic)
            Ymin = Int(Ymin / yStep) * yStep
            Ymax = -Int(-Ymax / yStep) * yStep
            yPlotHt = Math.Abs(Ymax - Ymin) '9750 inches.
        End If

        'Calculate the extra X coords of the labelled left side.
        LEdgePU = xPlotWid / 10
        ' The left margin is a tenth of the plot width plus the width of the Ymax label, converted
        ' from pixels to data units. A 30-pixel label on a 600-pixel box with a plot 45 wide adds
        ' 2.25.
        tmp = FormatX(Ymax, RptYFmt)
        Wdpx = TextWidth(gfx, tmp, FontLabels)
        WdPU = Wdpx / pxWidth * xPlotWid
        LEdgePU = LEdgePU + WdPU

        If LegendOn = True Then
            REdgePU = xPlotWid / 4
        Else
            REdgePU = xPlotWid / 12 + WdPU 'W/A
        End If

        ' This keeps the divisor below positive. With room for fewer than four text lines, Htpx
        ' becomes a sixth of the height and the divisor becomes a third of it.
        If pxHeight <= 4 * Htpx Then Htpx = pxHeight / 6    'If drawing area is small

        ' This is the text height in y data units, with the plot taking the height left after four
        ' text lines. Htpx 22, pxHeight 300 and yPlotHt 100 give 22*100/212 = 10.4, and margins of
        ' 20.8 at top and bottom.
        HtPU = Htpx * yPlotHt / (pxHeight - 4 * Htpx)
        BEdgePU = 2 * HtPU
        TEdgePU = BEdgePU

        ErMsg = "Setting User-defined scale"
        ScaleIt(gfx, Xmin, Xmax, Ymin, Ymax)
        ' This needs GrfHitpx2PU from ScaleIt, so it must follow that call. It gives 8 pixels in y
        ' data units, used to place the axis labels.
        HtScal = Htpt * GrfHitpx2PU    '106 rptunits = 8 point in rptunits.
    End Sub

    Public Sub Begin_PlotLogLin(ByRef pbx As PictureBox, ByRef gfx As Graphics, _
            ByRef Xmin As Single, ByRef Xmax As Single, ByRef Ymin As Single, ByRef Ymax As Single, _
            ByVal Title As String)

        '==================================================================
        ' Purpose: Sets the Scale used in scaling subsequent drawing.
        ' Inputs: Up to 14 data values - all numeric.
        ' pxWidth & pxHeight are Drawing Area Width & Height.
        ' Ymin is inselected HARD coded in to suit RubberStampGraph.
        ' Outputs: Sets OrigX1, OrigX2, OrigY1 (ie Vxmin), OrigY2 (=Vxmax)
        '          LEdgePU, REdgePU are both xPlotWid/10, and TEdgePU/BEdgePU
        ' are 2* Height of 1LgPoint each
        ' in rptUnits so as to leave a 5% margin at top and bottom.
        ' Also Htpx is leng of normal char height in pixel lengths and
        ' HtPU is leng of normal char height in pixel units => used to
        ' convert PU lengths to pixel lengths.
        ' Htpx is set to 1/6 of the total Height if there is no room for
        ' normal text.
        '==================================================================
        ErHed = "Sub Begin_PlotLogLin"
        Htpt = 8   'Height of normal text line in Points.
        pxWidth = pbx.Width
        pxHeight = pbx.Height
        Htpx = Math.Abs(TextHeight(gfx, "TX", FontHeader))

        If Title > "" Then
            ErMsg = "Drawing Graph Title"
            Dim sf As New StringFormat
            sf.Alignment = StringAlignment.Center

            gfx.DrawString(Title, FontHeader, Brushes.Black, pxWidth / 2, 0, sf)
        End If

        'Deliberatly set away from Default values

        LegendOn = False
        RptYTitle = ""        'Heading will be handled in Top Paint Event.
        RptXTitle = ""

        xLabelsMin = 1
        xLabelsMax = 1

        xGrid = True
        yGrid = 2
        xStep = 5     'Major Tic!
        xTic = 1        'Minor Tic!

        xPlotWid = Math.Log10(Xmax) - Math.Log10(Xmin)    '10000 inches.

        If YLog = True Then
            Sorry("Log Scaling on Y-Axis is not available.")
        Else
            yStep = Tic(Ymax - Ymin, yTic)
            Ymin = Int(Ymin / yStep) * yStep
            Ymax = -Int(-Ymax / yStep) * yStep
            yPlotHt = Ymax - Ymin  '9750 inches.
        End If

        'Calculate the extra X coords of the labelled left side.
        LEdgePU = xPlotWid / 10
        tmp = FormatX(Ymax, RptYFmt)
        Wdpx = TextWidth(gfx, tmp, FontLabels)
        WdPU = Wdpx / pxWidth * xPlotWid
        LEdgePU = LEdgePU + WdPU

        If LegendOn = True Then
            REdgePU = xPlotWid / 4
        Else
            REdgePU = xPlotWid / 12 + WdPU 'W/A
        End If

        If pxHeight <= 4 * Htpx Then Htpx = pxHeight / 6    'If drawing area is small

        HtPU = Htpx * yPlotHt / (pxHeight - 4 * Htpx)
        BEdgePU = 2 * HtPU
        TEdgePU = BEdgePU

        ErMsg = "Setting User-defined scale"
        ScaleIt(gfx, Math.Log10(Xmin), Math.Log10(Xmax), Ymin, Ymax)
        HtScal = Htpt * GrfHitpx2PU    '106 rptunits = 8 point in rptunits.
    End Sub

    ''' <summary>
    ''' This maps the data limits plus the edge margins onto the whole bitmap. yMax must differ from
    ''' yMin, otherwise OrigY1 equals OrigY2 and ScaleY divides by zero.
    ''' </summary>
    Public Sub ScaleIt(ByRef gfx As Graphics, ByRef xMin As Single, ByRef xMax As Single, ByRef yMin As Single, ByRef yMax As Single)

        '==================================================================
        ' Purpose: Sets the Scale used in scaling subsequent drawing.
        ' Inputs: Up to 6 data values - all numeric.
        ' PlotBottomParameter of xMax & xMax = 10000 inches.
        ' pxWidth & pxHeight come from pic4.
        ' Outputs: Sets OrigX1, OrigX2, OrigY1 (ie Vxmin), OrigY2 (=Vxmax)
        '        : Also GrfWidpx2PU, GrfHitpx2PU which is used in
        ' "PXget" and "PUget". Also HtPU is set to the same value.
        ' LEdgePU, REdgePU are set to 0.15 characters so as to
        ' leave a 30% margin at left & right of PlotFigure.
        ' PtToPx is set to convert Points to pix.
        ' RubberHiMarg and RubberLoMarg are at top and bottom of RubEdgePU
        ' in rptUnits so as to leave a 5% margin at top and bottom.
        ' Also Htpx is leng of normal char height in pixel lengths and
        ' HtPU is leng of normal char height in pixel units => used to
        ' convert PU lengths to pixel lengths.
        ' Htpx is set to 1/6 of the total Height if there is no room for
        ' normal text.
        ' rptCharHt= number of characters (fractional) in standard
        ' rptline height. A common choice is 12, but any whole number
        ' will give the "standard rpt line".
        ' The name "standard rpt line" seems somewhat inappropriate
        ' because any choice for rptCharHt gives a standard line.
        ' It is simply a means of convtng from IDpi or IDpt to rptUnits.
        ' I suggest 12 chars per standard line.
        '==================================================================
        On Error GoTo L1

        Dim Sg As Integer 'Vertical Data values get flipped if in decr order.

        Sg = Math.Sign(yMax - yMin)

        Dim GrfW As Single         'GrfW in rptunits
        Dim GrfH As Single         'GrfH in rptunits
        Dim TotWid As Single          'Total Width of Canvas in pixels.
        Dim TotHi As Single         'Total Height of Canvas in pixels.

        ' The print margins stay zero throughout this module, so the full bitmap is used.
        GrfW = pxWidth - LPrinMarg - RPrinMarg
        GrfH = pxHeight - TPrinMarg - BPrinMarg

        TotWid = xPlotWid + LEdgePU + REdgePU
        ' Sg turns the margins outward when the Y range is given in decreasing order.
        TotHi = yMax - yMin + Sg * (TEdgePU + BEdgePU)

        ' For example, xPlotWid 45, LEdgePU 7.5 and REdgePU 6.75 on 600 pixels give 59.25/600 =
        ' 0.09875 units per pixel, OrigX1 = -7.5 and OrigX2 = 51.75.
        GrfWidpx2PU = TotWid / GrfW    '2400/6136 = 0.234420926 rptUnits per pixel.
        GrfHitpx2PU = TotHi / GrfH
        OrigX1 = xMin - LEdgePU - LPrinMarg * GrfWidpx2PU
        OrigX2 = xMax + REdgePU + RPrinMarg * GrfWidpx2PU
        OrigY1 = yMin - Sg * BEdgePU - BPrinMarg * GrfHitpx2PU
        OrigY2 = yMax + Sg * TEdgePU + TPrinMarg * GrfHitpx2PU

        PixelX1 = 0 'In pic4.CurrentX units from Top Left Corner.
        PixelX2 = pxWidth
        ' Bitmap rows grow downward, so the bottom of the range maps to pxHeight and the top maps
        ' to 0.
        PixelY1 = pxHeight
        PixelY2 = 0

        ' HtPU and WdPU are reassigned here in pixels. The margins were already worked out from
        ' their earlier values, so this chart's layout is not affected.
        HtPU = Math.Abs(TextHeight(gfx, "TX", FontLabels)) 'Height of standard text character.
        WdPU = HtPU * 0.25
L0:
        Exit Sub
L1:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in ")
        Resume L0
        Resume
    End Sub

    Public Sub DrawPlus(ByRef gfx As Graphics, ByVal pn As Pen, ByVal X1 As Single, ByVal Y1 As Single, ByVal Xp As Single, ByVal Yp As Single)

        DrawLineScaled(gfx, pn, X1 - Xp, Y1, X1 + Xp, Y1)
        DrawLineScaled(gfx, pn, X1, Y1 - Yp, X1, Y1 + Yp)
    End Sub

    Public Sub DrawEx(ByRef gfx As Graphics, ByVal pn As Pen, ByVal X1 As Single, ByVal Y1 As Single, ByVal Xp As Single, ByVal Yp As Single)

        DrawLineScaled(gfx, pn, X1 - Xp, Y1 - Yp, X1 + Xp, Y1 + Yp)
        DrawLineScaled(gfx, pn, X1 - Xp, Y1 + Yp, X1 + Xp, Y1 - Yp)
    End Sub

    ''' <summary>
    ''' The parameters hide the module fields of the same names only inside this sub. ScaleX and
    ''' ScaleY still read the module fields set by ScaleIt.
    ''' </summary>
    Public Sub DrawLineScaled(ByRef gfx As Graphics, ByVal pn As Pen, _
      ByVal OrigX1 As Single, ByVal OrigY1 As Single, _
      ByVal OrigX2 As Single, ByVal OrigY2 As Single)
        Dim xpx1 As Single, ypx1 As Single, xpx2 As Single, ypx2 As Single

        xpx1 = ScaleX(OrigX1)
        ypx1 = ScaleY(OrigY1)

        xpx2 = ScaleX(OrigX2)
        ypx2 = ScaleY(OrigY2)

        gfx.DrawLine(pn, xpx1, ypx1, xpx2, ypx2)
    End Sub

    ''' <summary>
    ''' This is a linear map from data units to pixel x. With the figures in ScaleIt, x = 0 lands at
    ''' 7.5*600/59.25 = 75.9 pixels.
    ''' </summary>
    Public Function ScaleX(ByVal OrigX As Single) As Single
        '==================================================================
        ' Purpose: Returns a value betwn pixel coordinates PixelX1, X2 scaled
        '        : to a position betwn OrigX1 & OrigX2, used in picX.
        '==================================================================

        ScaleX = PixelX1 + (OrigX - OrigX1) * (PixelX2 - PixelX1) / (OrigX2 - OrigX1)
    End Function

    ''' <summary>
    ''' This is the same map for y. PixelY2 - PixelY1 is negative, so larger values go up. The log
    ''' branch needs OrigY and both bounds to be above zero.
    ''' </summary>
    Public Function ScaleY(ByVal OrigY As Single) As Single
        ' Purpose: Returns a value betwn pixel coordinates PixelY1, Y2 scaled
        '        : to a position betwn OrigY1 & OrigY2, used in picY

        If YLog Then
            ScaleY = PixelY1 + (Math.Log10(OrigY) - Math.Log10(OrigY1)) * (PixelY2 - PixelY1) / (Math.Log10(OrigY2) - Math.Log10(OrigY1))
        Else
            ScaleY = PixelY1 + (OrigY - OrigY1) * (PixelY2 - PixelY1) / (OrigY2 - OrigY1)

        End If
    End Function

    Public Sub DrawFrame(ByRef gfx As Graphics, ByVal Xmin As Single, _
      ByVal Xmax As Single, ByVal Ymin As Single, ByVal Ymax As Single)

        Dim pn As Pen = New Pen(Color.Black, 2)

        DrawLineScaled(gfx, pn, Xmin, Ymin, Xmin, Ymax)
        DrawLineScaled(gfx, pn, Xmax, Ymin, Xmax, Ymax)
        DrawLineScaled(gfx, pn, Xmin, Ymin, Xmax, Ymin)
        DrawLineScaled(gfx, pn, Xmin, Ymax, Xmax, Ymax)
        pn.Dispose()

    End Sub

    Public Sub DrawXAxisLin(ByRef gfx As Graphics, _
        ByVal Xmin As Single, ByVal Xmax As Single, _
        ByVal Ymin As Single, ByVal Ymax As Single, ByVal Label As String)

        Dim x As Single

        'Add title
        ErMsg = "Drawing X-Axis Title"

        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center
        ' The axis title goes 2.2 text heights below Ymin, under the tic labels at 1.2.
        Y2 = ScaleY(Ymin - 2.2 * HtScal)
        gfx.DrawString(Label, FontTitles, Brushes.Black, ScaleX((Xmax + Xmin) / 2), Y2, sf)

        'Calculate TIC! spacing
        ErMsg = "Calculate X-Axis Tic! spacing"

        Dim yTicLen As Single = 1 * (Ymax - Ymin) / 20
        Dim xTicLen As Single = (yTicLen / 2)

        'Draw Tic! Lines
        ErMsg = "Drawing Tic / Grid Lines and Labels for X-Axis"
        Y1 = Ymax + HtScal
        Y2 = Ymin - HtScal * 1.2

        If Not yGrid = 0 Then
            For x = Xmin To Xmax Step xStep
                ' Rounding the loop variable stops repeated Single additions from drifting. Drift
                ' would misprint the labels and could drop the tic at Xmax.
                x = Math.Round(x, 3)
                DrawLineScaled(gfx, Pens.DarkGray, CSng(x), Ymin, CSng(x), Ymax)
                ' xLabelsMax and xLabelsMin are numbers used as flags; any nonzero value prints
                ' that row.
                If xLabelsMax Then PrintXYJH(gfx, x.ToString, CSng(x), Y1, 1)
                If xLabelsMin Then PrintXYJH(gfx, x.ToString, CSng(x), Y2, 1)
            Next x
        Else
            For x = Xmin To Xmax Step xStep
                DrawLineScaled(gfx, Pens.Black, CSng(x), Ymin, CSng(x), Ymin + yTicLen)
                DrawLineScaled(gfx, Pens.Black, CSng(x), Ymax - yTicLen, CSng(x), Ymax)
                If xLabelsMax Then PrintXYJH(gfx, x.ToString, CSng(x), Y1, 1)
                If xLabelsMin Then PrintXYJH(gfx, x.ToString, CSng(x), Y2, 1)
            Next x
        End If

        'Draw sub-Tic! Lines
        If Not xTic = 0 Then
            For x = Xmin To Xmax Step xTic
                DrawLineScaled(gfx, Pens.Black, CSng(x), Ymin, CSng(x), Ymin + xTicLen)
                DrawLineScaled(gfx, Pens.Black, CSng(x), Ymax - xTicLen, CSng(x), Ymax)
            Next x
        End If

    End Sub

    ''' <summary>
    ''' The X limits here are raw values and each line is placed at its Log10. With xTic 1 and xStep
    ''' 5 from Begin_PlotLogLin and limits 5 to 45, grey lines fall at 5, 6, ... 45 and black
    ''' labelled lines at 5, 10, ... 45. Xmin must be above zero.
    ''' </summary>
    Public Sub DrawXAxisLog(ByRef gfx As Graphics, _
        ByVal Xmin As Single, ByVal Xmax As Single, _
        ByVal Ymin As Single, ByVal Ymax As Single, ByVal Label As String)

        Dim x As Single
        Dim xx As Single

        'Add title
        ErMsg = "Drawing X-Axis Title"

        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center

        Y2 = ScaleY(Ymin - 2.2 * HtScal)
        gfx.DrawString(Label, FontTitles, Brushes.Black, ScaleX(CSng((Math.Log10(Xmax) + Math.Log10(Xmin)) / 2)), Y2, sf)

        'Calculate TIC! spacing
        ErMsg = "Calculate X-Axis Tic! spacing"

        Dim yTicLen As Single = (Ymax - Ymin) / 20
        Dim xTicLen As Single = (yTicLen / 2)
        ErMsg = "Drawing Tic / Grid Lines and Labels for Log X-Axis"
        Y1 = Ymax + HtScal * 0.8
        Y2 = Ymin - HtScal

        'Draw sub-Tic! Lines
        For x = Xmin To Xmax Step xTic
            xx = Math.Log10(x)
            DrawLineScaled(gfx, Pens.DarkGray, CSng(xx), Ymin, CSng(xx), Ymax)
        Next x

        'Draw Tic! Lines
        For x = Xmin To Xmax Step xStep
            xx = Math.Log10(x)
            DrawLineScaled(gfx, Pens.Black, CSng(xx), Ymin, CSng(xx), Ymax)
            If xLabelsMax Then PrintXYJH(gfx, x.ToString, CSng(xx), Y1, 1)
            If xLabelsMin Then PrintXYJH(gfx, x.ToString, CSng(xx), Y2, 1)
        Next x
    End Sub

    ''' <summary>
    ''' Xmin and Xmax are decade exponents. There is a black labelled line at each whole power of
    ''' ten, such as 0.001 for -3, and grey lines at 2 to 9 times that power in between.
    ''' </summary>
    Public Sub DrawXAxisLog2(ByRef gfx As Graphics, _
            ByVal Xmin As Single, ByVal Xmax As Single, _
            ByVal Ymin As Single, ByVal Ymax As Single, ByVal Label As String)

        ErMsg = "Drawing X-Axis Title"

        'Add title
        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center
        Y2 = ScaleY(Ymin - 2.2 * HtScal)
        gfx.DrawString(Label, FontTitles, Brushes.Black, ScaleX((Xmax + Xmin) / 2), Y2, sf)

        ErMsg = "Drawing Tic / Grid Lines and Labels for Log X-Axis"
        Y1 = Ymax + HtScal * 0.8
        Y2 = Ymin - HtScal

        Dim xMaj As Integer
        Dim xx As Single
        Dim xMinor As Single
        For xMaj = Xmin To Xmax - 1
            DrawLineScaled(gfx, Pens.Black, xMaj, Ymin, xMaj, Ymax)
            If xLabelsMax Then PrintXYJH(gfx, (10 ^ xMaj).ToString, xMaj, Y1, 1)
            If xLabelsMin Then PrintXYJH(gfx, (10 ^ xMaj).ToString, xMaj, Y2, 1)
            For xx = 2 To 9     'Draw big gaps in mid:
                xMinor = xMaj + Math.Log10(xx)
                DrawLineScaled(gfx, Pens.DarkGray, xMinor, Ymin, xMinor, Ymax)
            Next
        Next xMaj
        ' The last decade is labelled here, since the loop stops one short of Xmax.
        If xLabelsMax Then PrintXYJH(gfx, (10 ^ Xmax).ToString, Xmax, Y1, 1)
        If xLabelsMin Then PrintXYJH(gfx, (10 ^ Xmax).ToString, Xmax, Y2, 1)
    End Sub

    ''' <summary>
    ''' X values are OLE Automation dates, counted in days.
    ''' </summary>
    Public Sub DrawXAxisDate(ByRef gfx As Graphics, _
        ByVal Xmin As Single, ByVal Xmax As Single, _
        ByVal Ymin As Single, ByVal Ymax As Single, ByVal Label As String)

        Dim x As Single
        Dim datdate As Date, MoDate As Date
        Dim i As Integer, Yr As Integer, NextLabel As Integer, NumMo As Integer
        'Calculate XStep spacing
        ErMsg = "Calculate X-Axis Tic! spacing"

        ' For spans under about three months, tics are daily and major steps weekly.
        If xPlotWid < 3 * 31 Then
            xTic = 1  'One day
            xStep = 7
            RptXFmt = "d"
            RptXFmt2 = "mmm yy"

            'Get various labelling Steps
            xLStep = xTic
            xLStp2 = xStep    'Anual rptStep.

            ' The label steps double until the formatted date fits.
            While TextWidth(gfx, VB6.Format(Xmax, RptXFmt), FontLabels) > 0.6 * xLStep
                xLStep = 2 * xLStep
            End While

            While TextWidth(gfx, VB6.Format(Xmax, RptXFmt2), FontLabels) > 0.6 * xLStp2
                xLStp2 = 2 * xLStp2
            End While

        Else
            RptXFmt = "Y&M" 'Initial value.
            xLStep = 1      'Months
            xLStp2 = 1      'Years
            While TextWidth(gfx, "M", FontLabels) > 30 * xLStep
                xLStep = 2 * xLStep
            End While
            xTic = 1
            ' In this branch xTic is the number of letters of each month name shown: 1, or 2 or 3
            ' when "Ma" or "Mar" fits in 30 pixels.
            If TextWidth(gfx, "Ma", FontLabels) < 30 Then xTic = 2
            If TextWidth(gfx, "Mar", FontLabels) < 30 Then xTic = 3
            While TextWidth(gfx, "2008", FontLabels) > 350 * xLStp2
                xLStp2 = 2 * xLStp2 'i.e. Year
            End While
        End If

        'Add title
        ErMsg = "Drawing X-Axis Title"

        Dim sf As New StringFormat
        sf.Alignment = StringAlignment.Center
        Y2 = ScaleY(Ymin - 2.2 * HtScal)
        gfx.DrawString(Label, FontTitles, Brushes.Black, ScaleX((Xmax + Xmin) / 2), Y2, sf)

        'Draw Tic! / Grid Lines
        ErMsg = "Drawing Tic! / Grid Lines and Labels for X-Axis Dates"
        Dim yTicLen As Single = 1 * (Ymin - Ymax) / 75
        Dim xTicLen As Single = (yTicLen / 2)

        If RptXFmt = "Y&M" Then
            Y1 = Ymax + 0.6 * HtPU : Y2 = Ymin - 0.6 * HtPU
            Ym = Y1 + HtPU      'Main Label on lower line.
            Yo = Y2 - HtPU      'Main Label on upper line.
            datdate = MonthStart(Date.FromOADate(Xmin))    'Earliest months start.
            ' This moves to the next month so the first tic is not before Xmin.
            If datdate < Date.FromOADate(Xmin) Then datdate = DateAdd(DateInterval.Month, 1, datdate)
            NumMo = CInt(DateDiff(DateInterval.Month, datdate, Date.FromOADate(Xmax)))
            For i = 0 To NumMo Step xLStep
                MoDate = DateAdd(DateInterval.Month, i, datdate)
                X2 = MoDate.ToOADate()
                ' Month labels sit 15 days past the month start, near the middle of the month.
                X1 = MoDate.ToOADate() + 15    'Middle of next month
                tmp = VB6.Format(MoDate, "mmm")
                If tmp = "Jan" Then         'Draw four Main labels
                    Yr = Year(MoDate)
                    ' NextLabel starts at 0, so the first January is always labelled. Later years
                    ' are labelled every xLStp2 years.
                    If Yr >= NextLabel Then
                        If xLabelsMax Then PrintXYJH(gfx, CStr(Yr), X1, Ym, 1)
                        If xLabelsMin Then PrintXYJH(gfx, CStr(Yr), X1, Yo, 1)
                        NextLabel = CInt(Yr + xLStp2)
                    End If
                    DrawLineScaled(gfx, Pens.Black, X2, Ymin, X2, Ymax)
                Else
                    DrawLineScaled(gfx, Pens.Black, X2, Ymin, X2, Ymin + yTicLen)
                    DrawLineScaled(gfx, Pens.Black, X2, Ymax - yTicLen, X2, Ymax)
                End If
                tmp = Left(tmp, CInt(xTic))
                If xLabelsMax Then PrintXYJH(gfx, tmp, X1, Y1, 1)
                If xLabelsMin Then PrintXYJH(gfx, tmp, X1, Y2, 1)
            Next i

        Else     'W/A X-Axis Labels
            If Not yGrid = 0 Then
                For x = Xmin To Xmax Step xStep
                    DrawLineScaled(gfx, Pens.DarkGray, CSng(x), Ymin, CSng(x), Ymax)
                Next x
            Else
                For x = Xmin To Xmax Step xStep
                    DrawLineScaled(gfx, Pens.Black, CSng(x), Ymin, CSng(x), Ymin + yTicLen)
                    DrawLineScaled(gfx, Pens.Black, CSng(x), Ymax - yTicLen, CSng(x), Ymax)
                Next x
            End If

            'Draw sub-Tic! Lines
            If Not xTic = 0 Then
                For x = Xmin To Xmax Step xTic
                    DrawLineScaled(gfx, Pens.Black, CSng(x), Ymin, CSng(x), Ymin + xTicLen)
                    DrawLineScaled(gfx, Pens.Black, CSng(x), Ymax - xTicLen, CSng(x), Ymax)
                Next x
            End If

            'Draw Tic! Labels - First above, then below the X-Axis.
            If xLabelsMax Then
                Y1 = Ymax + 0.6 * HtPU

                For x = Xmin To CSng(Xmax - 0.8) Step xLStep
                    PrintXYJH(gfx, VB6.Format(x, RptXFmt), CSng(x + 0.5), Y1, 1)
                Next x

                'Draw Second Label Line - Only used for Years!!
                If xLabelsMax = 2 Then
                    Y2 = Y1 + HtPU
                    For x = Xmin To CSng(Xmax - 0.8) Step xLStp2
                        PrintXYJH(gfx, VB6.Format(x, RptXFmt2), CSng(x + 0.5), Y2, 1)
                    Next x
                End If
            End If
            If xLabelsMin Then
                Y1 = Ymin - 0.6 * HtPU

                For x = Xmin To CSng(Xmax - 0.8) Step xLStep
                    PrintXYJH(gfx, VB6.Format(x, RptXFmt), CSng(x + 0.5), Y1, 1)
                Next x
                'Draw Second Label Line - Only used for Years!! 
                If xLabelsMin = 2 Then
                    Y2 = Y1 - HtPU
                    For x = Xmin To CSng(Xmax - 0.8) Step xLStp2
                        PrintXYJH(gfx, VB6.Format(x, RptXFmt2), CSng(x + 0.5), Y2, 1)
                    Next x
                End If
            End If
        End If  'RptXFmt = "Y&M" 
    End Sub

    Public Sub DrawYAxisLin(ByRef gfx As Graphics, _
        ByVal Xmin As Single, ByVal Xmax As Single, _
        ByVal Ymin As Single, ByVal Ymax As Single, _
        ByVal Label As String)
        'To draw yAxis Grid lines and labels.

        Dim sf As New StringFormat
        sf.FormatFlags = StringFormatFlags.DirectionVertical

        Dim y As Single, ypx As Single, yStr As String

        ErMsg = "Drawing Tic / Grid Lines and Labels for Linear Y-Axis"
        'Calculate TIC! / Grid spacing
        Dim xTicLen As Single = 1 * xPlotWid / 40
        Dim yTicLen As Single = (xTicLen / 2)
        ' With grid lines on, each half line spans the full width, so the pair covers the plot
        ' from edge to edge.
        If xGrid = True Then 'Grid Lines.
            xTicLen = Xmax - Xmin
        End If

        For y = Ymin To Ymax Step yStep 'Major Tic!
            ' The label is rounded to 3 places because the Single loop value drifts.
            yStr = Math.Round(y, 3).ToString
            ' Labels are right-aligned to end at the left frame and left-aligned to start at the
            ' right frame.
            PrintXYJH(gfx, yStr & " " & Chr(9), Xmin, y, 2)
            PrintXYJH(gfx, " " & yStr, Xmax, y, 0)
            'Draw Grid Lines. One when Main Tic flag = 2.
            DrawLineScaled(gfx, Pens.DarkGray, Xmin, y, Xmin + xTicLen, y)
            DrawLineScaled(gfx, Pens.DarkGray, Xmax - xTicLen, y, Xmax, y)
        Next
        'Draw WEE Tic! Lines
        If Not yTic = 0 Then
            For y = Ymin To Ymax Step yTic
                DrawLineScaled(gfx, Pens.Black, Xmin, y, Xmin + yTicLen, y)
                DrawLineScaled(gfx, Pens.Black, Xmax - yTicLen, y, Xmax, y)
            Next
        End If

        'Add title
        sf = New StringFormat
        sf.FormatFlags = StringFormatFlags.DirectionVertical
        sf.Alignment = StringAlignment.Center

        ypx = (Ymin + Ymax) / 2
        ' The title is drawn as vertical text at pixel x = 2, not at a data position.
        gfx.DrawString(Label, FontTitles, Brushes.Black, 2, ScaleY(ypx), sf)
    End Sub

    Public Sub DrawYAxisLog(ByRef gfx As Graphics, _
        ByVal Xmin As Single, ByVal Xmax As Single, _
        ByVal Ymin As Single, ByVal Ymax As Single)
        'To draw yAxis Grid lines and labels.

        Dim y As Single, yStr As String

        ErMsg = "Drawing Grid Lines and Labels for Log Y-Axis"

        'Draw Tic! Labels
        Dim maxLblWid As Single
        maxLblWid = TextWidth(gfx, "99", FontLabels) 'Width of inches text line in pixels.

        Dim TicLen As Single = maxLblWid / 2
        If xGrid = True Then 'Grid Lines.
            maxLblWid = Xmax - Xmin
        End If

        'Draw WEE Tic! Lines
        If Not yTic = 0 Then
            For y = Ymin To Ymax Step yTic
                DrawLineScaled(gfx, Pens.Black, Xmin, y, Xmin + TicLen, y)
                DrawLineScaled(gfx, Pens.Black, Xmax - TicLen, y, Xmax, y)
            Next
        End If

        ' The 0.01 added to the upper bound keeps Single drift from dropping the top tic.
        For y = Ymin To CSng(Ymax + 0.01) Step yStep 'Major Tic!
            yStr = FormatX(y, RptYFmt)
            PrintXYJH(gfx, yStr, Xmin, y, 2)
            PrintXYJH(gfx, yStr, Xmax, y, 0)
            DrawLineScaled(gfx, Pens.Black, Xmin, y, Xmin + maxLblWid, y)
            DrawLineScaled(gfx, Pens.Black, Xmax - maxLblWid, y, Xmax, y)
        Next
    End Sub
    Private Sub PrintXYJH(ByRef gfx As Graphics, ByVal Tex As String, _
        ByVal X1 As Single, ByVal Y1 As Single, ByVal LCR As Integer)
        On Error GoTo L1

        Dim TextFlags As TextFormatFlags
        Dim lft As Single, bot As Single
        Dim sf As StringFormat

        lft = ScaleX(X1)    'Get Screen x' & y'
        ' Htpt is used as pixels here, lifting the text 8 pixels above the point.
        bot = ScaleY(Y1) - Htpt

        sf = New StringFormat

        ' LCR 0 starts the text at the point, 1 centres it on the point, and any other value ends
        ' it at the point.
        If LCR = 0 Then
            TextFlags = TextFormatFlags.NoClipping
            sf.Alignment = StringAlignment.Near
        ElseIf LCR = 1 Then
            TextFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.NoClipping
            sf.Alignment = StringAlignment.Center
        Else
            TextFlags = TextFormatFlags.NoClipping Or TextFormatFlags.Right
            sf.Alignment = StringAlignment.Far
        End If

        gfx.DrawString(Tex, FontLabels, Brushes.Black, lft, bot, sf)
L0:
        Exit Sub
L1:
        MsgBox(ErrorToString() & ControlChars.Lf & "printing" & ControlChars.Lf & ControlChars.Quote & Tex &
           ControlChars.Quote, MsgBoxStyle.Exclamation,
           "Error in Sub PrintXYJH!")
        Resume L0
        Resume


    End Sub

    ''' <summary>
    ''' There are 1440 twips per inch and 25.4 mm per inch, so 10 mm gives 566.9 twips.
    ''' </summary>
    Private Function mm2twip(ByRef X1)
        mm2twip = X1 * 1440 / 25.4
    End Function

    Private Function twip2mm(ByRef X1)
        twip2mm = X1 * 25.4 / 1440
    End Function


    ''' <summary>
    ''' Returns a rounded step near a fifth of Range, of the form 1, 2 or 5 times a power of ten,
    ''' and sets Minor to the step divided by 5, 2 or 5. For Range 37: 37/5 = 7.4, Log10 gives
    ''' 0.869, Ext 0, Frac 0.869, so the step is 5 and Minor is 1. For Range 100: 20, Log10 gives
    ''' 1.301, so the step is 20 and Minor is 10. The sign of Range carries into the result.
    ''' </summary>
    Public Function Tic(ByVal Range As Single, Optional ByRef Minor As Single = 0) As Single
        'Tic determines suitable value for the graduations. It
        'is normally called from Prep_y.prg before yStep and
        'yTic are set, .. (but afterwards to get yPlotHt).

        'Tic can also be used for the x axis by using xPlotWid
        'instead of yPlotHt in the call to tic. Usually Minor
        'should not be specified when calling Tic for the x_axis.

        Dim Ext As Integer     'Power of 10 of minor graduations
        Dim Dige As Integer      '1st digit of the minor graduation
        Dim Rnge As Double       'Tot range of y_axis in whole no10s.
        Dim Frac As Single
        Dim Div As Integer

        ' A zero range would need the logarithm of zero, so it is treated as 1. That gives a step
        ' of 0.2: Log10 of 0.2 is -0.699, Int gives -1 and Frac is 0.301.
        If Range = 0 Then Range = 1
        Rnge = Math.Abs(Range / 5)
        Rnge = Math.Log10(Rnge)
        ' Int rounds toward minus infinity, so Frac always lies between 0 and 1, even for ranges
        ' below 5.
        Ext = Int(Rnge)
        Frac = Rnge - Ext
        Dige = 1 : Div = 5

        If Frac > 0.3 Then Dige = 2 : Div = 2
        If Frac > 0.69 Then Dige = 5 : Div = 5

        Tic = Dige * (10 ^ Ext) * System.Math.Sign(Range)
        Minor = Tic / Div ' tic! graduations.

    End Function

    Public Function FormatX(ByRef Valu As Single, ByRef Formt As String) As String
        'Just pass a Variant and a format string .. returns a formatted string.

        If IsDBNull(Valu) Then
            FormatX = ""
        Else    'add: now handles Excel Time issues also.
            If Formt = "" Then
                FormatX = CStr(Valu)
            ElseIf InStr(Formt, "hhh", CompareMethod.Text) Then
                ' hhh means total hours, which may exceed 24. It is swapped for ~ so Format leaves
                ' it alone, then replaced by the whole hours. Valu is in days, so 1.5 with
                ' "hhh:mm" gives "36:00". The 0.0001 stops a value just under a whole hour from
                ' being rounded down one hour lower.
                FormatX = VB6.Format(Valu, Replace(Formt, "hhh", "~"))
                FormatX = Replace(FormatX, "~", CStr(Int(Valu * 24 + 0.0001)))
            ElseIf Formt = "d hh:mm" Then
                ' Days are shown only from one day up, and a whole number of days drops the time:
                ' 2.25 gives "2d 06:00" and 3 gives "3d".
                FormatX = VB6.Format(Valu, "hh:mm")
                If Valu >= 1 Then FormatX = Int(CDbl(Valu)) & "d " & FormatX
                FormatX = Replace(FormatX, "d 00:00", "d")
            Else
                FormatX = VB6.Format(Valu, Formt)
            End If
        End If

    End Function

    ''' <summary>
    ''' The result is an Integer, so the measured width is rounded to whole pixels.
    ''' </summary>
    Public Function TextWidth(ByRef gfx As Graphics, ByVal Tex As String, ByVal fnt As Font) As Integer
        'Recieves text String
        'Determines Length in whatever current ScaleMode for Form1
        'Returns Length in Pixels.
        'Can change Font and TextHeight!!!!

        Dim dime As SizeF = gfx.MeasureString(Tex, fnt)
        TextWidth = dime.Width
    End Function

    Public Function TextHeight(ByRef gfx As Graphics, ByVal Tex As String, ByVal fnt As Font) As Integer
        'Recieves text String
        'Determines Length in whatever current ScaleMode for Form1
        'Returns Length in Pixels.
        'Can change Font and TextHeight!!!!

        Dim dime As SizeF = gfx.MeasureString(Tex, fnt)
        TextHeight = dime.Height
    End Function


    Public Function TextWidth1(ByVal Control As Control, ByVal sText As String) As Integer
        'Recieves text String and RptFont whose Name and Size are inherited from Wide & WTitle.
        'Determines Length in whatever current ScaleMode for Form1
        'Returns Length in Pixels.
        'Can change Font and TextHeight!!!!

        Dim dime As SizeF
        Using g As Graphics = Control.CreateGraphics()
            dime = g.MeasureString(sText, Control.Font)
        End Using
        TextWidth1 = dime.Width
    End Function

    Public Function TextHeight1(ByVal Control As Control, ByVal sText As String) As Integer
        'Recieves text String and RptFont whose Name and Size are inherited from Wide & WTitle.
        'Determines Length in whatever current ScaleMode for Form1
        'Returns Length in Pixels.
        'Can change Font and TextHeight!!!!
        Dim dime As SizeF
        Using g As Graphics = Control.CreateGraphics()
            dime = g.MeasureString(sText, Control.Font)
        End Using
        TextHeight1 = dime.Height
    End Function


End Module
