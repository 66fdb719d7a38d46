' Fills the penetration and swell text boxes of the CBR test form from clipboard text, and plots
' load against penetration depth for one of three series (Mod, NRB or Proctor), chosen by option
' buttons. The paste handlers read the clipboard once and hand each box the next piece of that
' text. The plot buttons and the slope and intercept up-downs all route into Graphing with a mode
' string. Graphing builds fixed depth points, drops blank loads and passes the points, slope and
' intercept to DrawChartSplines. In "CBR Est" mode it then writes the line values into the
' up-downs, which can trigger a "CBR Set" replot. Errors are reported through the form-wide Hed,
' Msg and ErrMsg values.
Option Compare Text
Option Explicit On
Partial Public Class frmTestCBR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects rows of three columns in the order Proc, NRB, Mod, one row per depth from 0.63 to
    ''' 9.52. The first two fields of a row are split off at a tab and the third at CrLf.
    ''' </summary>
    Private Sub cmdPasteDataPene_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPasteDataPene.Click
        ' Any runtime error, including a clipboard failure, jumps to ErrorHandler, shows a message
        ' and leaves. Boxes filled before the failure keep their new text.
        On Error GoTo ErrorHandler
        Dim Clip As String
        Dim Separator As String
        ' GetText returns an empty string when the clipboard holds no text, so every guard below
        ' fails and nothing changes.
        Clip = My.Computer.Clipboard.GetText()
        ' The guard is tested again before each box, so once Clip is empty the remaining boxes
        ' keep their old contents.
        If Clip > "" Then txtPenProc063.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB063.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod063.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc127.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB127.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod127.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc190.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB190.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod190.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc254.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB254.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod254.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc317.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB317.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod317.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc381.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB381.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod381.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc444.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB444.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod444.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc508.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB508.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod508.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc571.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB571.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod571.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc635.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB635.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod635.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc698.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB698.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod698.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc762.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB762.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod762.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc825.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB825.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod825.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc889.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB889.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod889.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtPenProc952.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenNRB952.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtPenMod952.Text = Parse(Clip, vbCrLf)
TidyUpAndExit:
        Exit Sub
' ErrMsg is appended, so any detail stored there before the failure appears under the runtime
' message.
ErrorHandler:
        Hed = "Error in Sub cmdPasteDataPene_Click in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume TidyUpAndExit
        Resume
    End Sub
    ''' <summary>
    ''' Uses the same clipboard layout as the penetration paste, but with two rows of three: start
    ''' swell readings, then final swell readings.
    ''' </summary>
    Private Sub cmdPasteDataComp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPasteDataComp.Click
        On Error GoTo ErrorHandler
        Dim Clip As String
        Dim Separator As String
        Clip = My.Computer.Clipboard.GetText()
        If Clip > "" Then txtStartSwell1.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtStartSwell2.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtStartSwell3.Text = Parse(Clip, vbCrLf)
        If Clip > "" Then txtFinalSwell1.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtFinalSwell2.Text = Parse(Clip, vbTab)
        If Clip > "" Then txtFinalSwell3.Text = Parse(Clip, vbCrLf)
        ' Assigning Text in code does not raise Leave, so the three Leave handlers are called
        ' directly to act on the new swell values.
        Swell1_Leave(sender, e)
        Swell2_Leave(sender, e)
        Swell3_Leave(sender, e)
TidyUpAndExit:
        Exit Sub
ErrorHandler:
        Hed = "Error in Sub cmdPasteDataComp_Click in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume TidyUpAndExit
        Resume
    End Sub
    Private Sub cmdGraphPlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGraphPlot.Click
        Call Graphing("")
    End Sub
    ''' <summary>
    ''' "CBR Est" makes Graphing write the resulting intercept and slope back into the up-downs of
    ''' the selected series.
    ''' </summary>
    Private Sub cmdGraphGuess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGraphGuess.Click
        Call Graphing("CBR Est")
    End Sub
    ''' <summary>
    ''' This also runs when the Mod slope or intercept up-down changes, so editing either one
    ''' replots at once. Checking optMOD first makes Graphing use the Mod loads and these two
    ''' values.
    ''' </summary>
    Private Sub cmdPlotCorr1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlotCorr1.Click, nudModSlope.ValueChanged, nudModXint.ValueChanged
        optMOD.Checked = True
        Call Graphing("CBR Set")
    End Sub
    Private Sub cmdPlotCorr2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlotCorr2.Click, nudNRBSlope.ValueChanged, nudNRBXint.ValueChanged
        optNRB.Checked = True
        Call Graphing("CBR Set")
    End Sub
    Private Sub cmdPlotCorr3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlotCorr3.Click, nudProcSlope.ValueChanged, nudProcXint.ValueChanged
        optProctor.Checked = True
        Call Graphing("CBR Set")
    End Sub
    ''' <summary>
    ''' [Option] is "" for a plain plot, "CBR Set" to use the slope and intercept up-downs, or "CBR
    ''' Est" to write the line back to them. Any other value plots like "".
    ''' </summary>
    Private Sub Graphing(ByVal [Option] As String)
        ' Index 0 is never used; index 1 is the origin and 2 to 16 hold the fifteen readings.
        Dim X(16) As Double
        Dim Y(16) As Double

        Dim NewX As Single, NewY As Single
        Dim MinY As Single, MaxX As Single
        Dim Xint As Single, Slope As Single
        Dim i As Integer, NotRead As Integer
        Dim StartI As Integer, EndI As Integer
        Dim Title As String, YTitle As String, XTitle As String

        On Error GoTo ErrorHandler

        ' Depths step by 0.635 mm, so X(n) = 0.635 × (n − 1); for example, X(5) = 2.54 and X(16) =
        ' 9.525.
        X(1) = 0
        X(2) = 0.635 : X(3) = 1.27 : X(4) = 1.905 : X(5) = 2.54
        X(6) = 3.175 : X(7) = 3.81 : X(8) = 4.445 : X(9) = 5.08
        X(10) = 5.715 : X(11) = 6.35 : X(12) = 6.985 : X(13) = 7.62
        X(14) = 8.255 : X(15) = 8.89 : X(16) = 9.525

        Y(1) = 0
        ' Val turns a blank or non-numeric box into 0, which the loop below counts as a missing
        ' reading.
        If optMOD.Checked = True Then
            Y(2) = Val(txtPenMod063.Text) : Y(3) = Val(txtPenMod127.Text)
            Y(4) = Val(txtPenMod190.Text) : Y(5) = Val(txtPenMod254.Text)
            Y(6) = Val(txtPenMod317.Text) : Y(7) = Val(txtPenMod381.Text)
            Y(8) = Val(txtPenMod444.Text) : Y(9) = Val(txtPenMod508.Text)
            Y(10) = Val(txtPenMod571.Text) : Y(11) = Val(txtPenMod635.Text)
            Y(12) = Val(txtPenMod698.Text) : Y(13) = Val(txtPenMod762.Text)
            Y(14) = Val(txtPenMod825.Text) : Y(15) = Val(txtPenMod889.Text)
            Y(16) = Val(txtPenMod952.Text)
        ElseIf optNRB.Checked = True Then
            Y(2) = Val(txtPenNRB063.Text) : Y(3) = Val(txtPenNRB127.Text)
            Y(4) = Val(txtPenNRB190.Text) : Y(5) = Val(txtPenNRB254.Text)
            Y(6) = Val(txtPenNRB317.Text) : Y(7) = Val(txtPenNRB381.Text)
            Y(8) = Val(txtPenNRB444.Text) : Y(9) = Val(txtPenNRB508.Text)
            Y(10) = Val(txtPenNRB571.Text) : Y(11) = Val(txtPenNRB635.Text)
            Y(12) = Val(txtPenNRB698.Text) : Y(13) = Val(txtPenNRB762.Text)
            Y(14) = Val(txtPenNRB825.Text) : Y(15) = Val(txtPenNRB889.Text)
            Y(16) = Val(txtPenNRB952.Text)
        Else
            Y(2) = Val(txtPenProc063.Text) : Y(3) = Val(txtPenProc127.Text)
            Y(4) = Val(txtPenProc190.Text) : Y(5) = Val(txtPenProc254.Text)
            Y(6) = Val(txtPenProc317.Text) : Y(7) = Val(txtPenProc381.Text)
            Y(8) = Val(txtPenProc444.Text) : Y(9) = Val(txtPenProc508.Text)
            Y(10) = Val(txtPenProc571.Text) : Y(11) = Val(txtPenProc635.Text)
            Y(12) = Val(txtPenProc698.Text) : Y(13) = Val(txtPenProc762.Text)
            Y(14) = Val(txtPenProc825.Text) : Y(15) = Val(txtPenProc889.Text)
            Y(16) = Val(txtPenProc952.Text)
        End If

        ' Zero loads count as missing, and each nonzero pair is shifted left by the number of
        ' blanks seen so far, keeping its order. For example, if only Y(4) is 0, NotRead becomes 1
        ' at i=4; then slot 4 takes the pair from 5, and so on until slot 15 takes 16, and EndI
        ' later becomes 15.
        NotRead = 0 : StartI = 2 : EndI = 16
        For i = StartI To EndI
            If Y(i) = 0 Then
                NotRead = NotRead + 1
            Else
                If NotRead <> 0 Then
                    X(i - NotRead) = X(i)
                    Y(i - NotRead) = Y(i)
                End If
            End If
        Next
        ' More than 10 of the 15 readings blank, meaning fewer than 5 loads, stops the plot.
        ' Answering Yes switches to tab index 3 for input.
        If NotRead > 10 Then
            Msg = "You have " & Plural(NotRead, "value", "") & " NOT FILLED IN on the Penetration Data."
            Msg = Msg & vbLf & "Calculations cannot proceed."
            Msg = Msg & vbLf & "Fill in the missing data now?"
            If MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Data Missing: Input now?") = MsgBoxResult.Yes Then
                tabControl.SelectTab(3) : Exit Sub
            Else : Exit Sub
            End If
        Else
            ' A nonzero count converts to True. With 1 to 10 blanks the user may plot the
            ' remaining readings, and EndI shrinks by the count so only the compacted pairs are
            ' used.
            If NotRead Then
                Msg = "You have " & Plural(NotRead, "value", "") & " not filled in on the Penetration Data."
                Msg = Msg & vbLf & "Do you want to plot anyway?"
                If MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Data Missing: Input now?") = MsgBoxResult.No Then Exit Sub
                EndI = EndI - NotRead
            End If
        End If

        NewX = 0
        ' MaxX is the depth of the last kept reading and NewY is its load. Because the blanks were
        ' removed, EndI points at real data.
        MaxX = X(EndI) : MinY = 0 : NewY = Y(EndI)

        ' For any other option, Xint and Slope keep their initial 0.
        If [Option] = "CBR Set" Then
            If optMOD.Checked Then
                Xint = nudModXint.Value : Slope = nudModSlope.Value
            ElseIf optNRB.Checked Then
                Xint = nudNRBXint.Value : Slope = nudNRBSlope.Value
            Else
                Xint = nudProcXint.Value : Slope = nudProcSlope.Value
            End If
        End If
        ' Only a negative intercept moves NewX below 0; a positive one leaves it at 0.
        If Xint < 0 Then NewX = Xint
        Title = "Load vs. Depth of Penetration"
        XTitle = "Depth of Penetration (mm)"
        YTitle = "Load (kN)"
        Call DrawChartSplines(pbxGraphCalc, NewX, MaxX, MinY, NewY, EndI, X, Y, Xint, Slope, XTitle, YTitle, Title, [Option])
        ' Setting Value raises ValueChanged when the number differs, which runs the matching
        ' cmdPlotCorr handler and replots with "CBR Set". A value outside the up-down's Minimum to
        ' Maximum range throws and lands in ErrorHandler. Both values are rounded to one decimal
        ' first.
        If [Option] = "CBR Est" Then
            If optMOD.Checked Then
                nudModXint.Value = Math.Round(Xint, 1) : nudModSlope.Value = Math.Round(Slope, 1)
            ElseIf optNRB.Checked Then
                nudNRBXint.Value = Math.Round(Xint, 1) : nudNRBSlope.Value = Math.Round(Slope, 1)
            Else
                nudProcXint.Value = Math.Round(Xint, 1) : nudProcSlope.Value = Math.Round(Slope, 1)
            End If
        End If
TidyUpAndExit:
        ' ErrMsg is cleared on the normal and error exits so its text is not shown with a later,
        ' unrelated error.
        ErrMsg = ""
        Exit Sub
ErrorHandler:
        Hed = "Error in Sub cmdGraphPlot_Click in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume TidyUpAndExit
        Resume
    End Sub
End Class
