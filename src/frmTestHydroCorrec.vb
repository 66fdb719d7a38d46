' Edits hydrometer correction records keyed by hydrometer and cylinder, along with the temperature
' and reading pairs stored under them, and fits a straight line through those pairs to get the
' correction. On load, table adapters fill both tables, and the readings grid is bound to the
' curves binding source. The fLoading and fMoving flags mark changes made by code, so
' Any_TextChanged turns the save button on only for user edits; CurrentChanged clears fMoving.
' SaveAllOK commits the bound edits and writes corrections before curves, and is called by OK, the
' navigator's save button and CellEndEdit. CalcPlot sorts the grid's points by temperature, fits
' the line, can write its slope back as the correction, and builds a drawing string for
' DrawChartXY.
Option Compare Text
Option Explicit On
Option Strict Off

Imports Microsoft.VisualBasic.Compatibility

Public Class frmTestHydroCorrec
    ''' <summary>
    ''' True while the form loads, saves or closes, so that the text and combo events fired by code
    ''' neither enable saving nor trigger the go-to search.
    ''' </summary>
    Dim fLoading As Boolean = True
    ''' <summary>
    ''' Set around navigation and record changes so that text changes from rebinding do not enable
    ''' saving; HydroCorrectionsBindingSource_CurrentChanged resets it.
    ''' </summary>
    Dim fMoving As Boolean = False
    ''' <summary>
    ''' Passed to the window-state helpers and shown in the caption; when above 1 it is appended to
    ''' the "InUse" settings key that is deleted on close.
    ''' </summary>
    Dim myFormNo As Integer = 0

    Private Sub form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo ErrLabel
        ErrMsg = "Loading data"
        Me.HydroCorrectionsTableAdapter.Connection.ConnectionString = ConStr
        Me.HydroCorrectionsTableAdapter.Fill(Me.LabbieDataSet2.HydroCorrections)
        Me.HydroCurvesTableAdapter.Connection.ConnectionString = ConStr
        Me.HydroCurvesTableAdapter.Fill(Me.LabbieDataSet2.HydroCurves)

        ErrMsg = "Setting Default Values"
        Me.LabbieDataSet2.Hydro.TestDateColumn.DefaultValue = Today

        SQL = "SELECT DISTINCT Tester FROM Hydro"
        ' The tester list only covers Hydro records dated within the last 91 days, written as a
        ' #-delimited date literal.
        SQL &= " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL &= " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)    'put test list in combobox

        SQL = "SELECT DISTINCT Hydrometer FROM HydroCorrections"
        SQL &= " ORDER BY Hydrometer"
        SetComboDataList(cboGoToHydro, SQL)

        SQL = "SELECT DISTINCT Cylinder FROM HydroCorrections"
        SQL &= " ORDER BY Cylinder"
        SetComboDataList(cboGoToCyl, SQL)


        ErrMsg = "Adding Default Record"
        ' Msg is program-wide: dgvHydroData_GotFocus would take another form's last message for an error here.
        Msg = ""
        ' HydroCorrectionsBindingSource.AddNew() below gives the form a blank correction to start
        ' from; code elsewhere cancels it whenever the hydrometer box is still empty.
        FollowParent(HydroCurvesBindingSource)
        Me.HydroCorrectionsBindingSource.AddNew()
        ' Mono's grid bound its columns before the readings list knew its fields: bind it again.
        dgvHydroData.DataSource = Nothing
        dgvHydroData.DataSource = HydroCurvesBindingSource
        ' Raised again so that clearing the combos and setting the tester text below neither run
        ' the go-to search nor enable saving; lblExit clears it, on success or on error.
        fLoading = True
        cboGoToHydro.SelectedIndex = -1
        cboGoToCyl.SelectedIndex = -1
        ' The tester comes from the stored setting that form_Closed writes, and falls back to
        ' gUser.
        cboTester.Text = GetSetting("Labbie", Me.Name, "Tester", gUser)
        SetGridColNames()
        ' Loading and the added blank record are not user edits, so saving starts disabled.
        BindNavSaveItem.Enabled = False

lblExit:

        ErrMsg = ""
        fLoading = False
        Cursor.Current = Cursors.Default
        Exit Sub

ErrLabel:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = Err.Description & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume lblExit
        Resume
    End Sub
    ''' <summary>
    ''' Names each grid column after its data property, so that cells can be read by field name,
    ''' such as "Temper", "HydReading", "Hydrometer" and "Cylinder", in CellEndEdit and CalcPlot.
    ''' </summary>
    Private Sub SetGridColNames()
        Dim i As Integer
        For i = 0 To Me.dgvHydroData.Columns.Count - 1
            tmp = Me.dgvHydroData.Columns(i).DataPropertyName
            Me.dgvHydroData.Columns(i).Name = tmp
        Next
        Me.dgvHydroData.RowTemplate.Height = 18
        tmp = ""
    End Sub

    Private Sub frmTestHydro_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' Rebuilds the caption with the form number and the current hydrometer and cylinder after
        ' Parse(Text, ":").
        Me.Text = Parse(Text, ":") & ": " & myFormNo & "-" & txtHydrometer.Text & " " & txtCylinder.Text
    End Sub

    Private Sub frmTestHydro_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub form_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        On Error GoTo ErrLabel
        gReportType = ""
        ' The text comparison with "" only holds for a non-empty tester, so a blank box never
        ' overwrites the stored tester.
        If cboTester.Text > "" Then SaveSetting("Labbie", Me.Name, "Tester", cboTester.Text)
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
lblExit:
        ErrMsg = ""
        Exit Sub

ErrLabel:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = Err.Description
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume lblExit
        Resume
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        fLoading = True
        ' An empty blank correction is dropped, and nothing is written to the database, because no
        ' Update runs on this path.
        If txtHydrometer.Text = "" Then Me.HydroCorrectionsBindingSource.CancelEdit()
        Me.Close()
    End Sub
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If SaveAllOK() Then
            fLoading = True
            Me.Close()
        End If
    End Sub
    Public Function SaveAllOK() As Boolean
        On Error GoTo ErrLabelSave

        ' Keeps the text changes that EndEdit causes from re-enabling saving; lblExit clears it
        ' again even after a failure.
        fLoading = True
        ErrMsg = "Starting Function SaveAllOK"
        If txtHydrometer.Text = "" Then Me.HydroCorrectionsBindingSource.CancelEdit()
        ' Validate pushes the focused control's pending value into its binding before the edits
        ' are ended.
        Me.Validate()
        ErrMsg = "HydroCorrectionsBindingSource.EndEdit"
        WriteBoundValues(HydroCorrectionsBindingSource) ' Mono's EndEdit leaves the boxes' values out
        Me.HydroCorrectionsBindingSource.EndEdit()
        ErrMsg = "HydroTimesBindingSource.EndEdit"
        Me.HydroCurvesBindingSource.EndEdit()
        ' Corrections are written before curves, matching the parent-child relation the curve
        ' binding source follows.
        ' The curves' changes are taken first: saving a new correction accepts its curves as well
        ' (the relation's AcceptRejectRule is Cascade), and they would never be written.
        Dim Curves = CType(Me.LabbieDataSet2.HydroCurves.GetChanges(), LabbieDataSet2.HydroCurvesDataTable)
        ErrMsg = "HydroCorrectionsTableAdapter.Update"
        Me.HydroCorrectionsTableAdapter.Update(Me.LabbieDataSet2.HydroCorrections)
        ErrMsg = "HydroCurvesTableAdapter.Update"
        If Curves IsNot Nothing Then Me.HydroCurvesTableAdapter.Update(Curves)
        ErrMsg = "LabbieDataSet2.AcceptChanges"
        ' Runs only after both updates succeed; on an error, control jumps to ErrLabelSave, the
        ' changes stay pending and the result is False.
        Me.LabbieDataSet2.AcceptChanges()
        BindNavSaveItem.Enabled = False
        SaveAllOK = True


lblExit:
        ErrMsg = "Disposing"
        fLoading = False
        ErrMsg = ""
        Exit Function

' ErrMsg names the step that was running, so the message shows which update failed.
ErrLabelSave:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & Err.Description & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume lblExit
        Resume
    End Function
    Private Sub BindNavSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        If SaveAllOK() Then
            BindNavSaveItem.Enabled = False
        End If
    End Sub
    Private Sub BindNavMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavMoveFirstItem.Click, BindNavMoveLastItem.Click, BindNavMoveNextItem.Click, BindNavMovePreviousItem.Click
        ' Moving to an existing record locks the hydrometer and cylinder boxes, so the keys of
        ' stored records are not changed, and clears the graph that belonged to the previous
        ' record.
        fMoving = True
        If txtHydrometer.Text = "" Then Me.HydroCorrectionsBindingSource.CancelEdit()
        txtHydrometer.Enabled = False
        txtCylinder.Enabled = False
        txtHydrometer.BackColor = Color.LightGray
        txtCylinder.BackColor = Color.LightGray
        pbxGraph.Image = Nothing
    End Sub
    Private Sub BindNavNew(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavAddNewItem.Click
        ' A new record unlocks both key boxes so its hydrometer and cylinder can be typed in.
        If txtHydrometer.Text = "" Then Me.HydroCorrectionsBindingSource.CancelEdit()
        txtHydrometer.Enabled = True
        txtCylinder.Enabled = True
        txtHydrometer.BackColor = Color.White
        txtCylinder.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Runs only once both combos hold a selection. Find gives the first row with the chosen
    ''' hydrometer, or -1, in which case nothing happens; the walk then steps through the rows that
    ''' follow while the hydrometer matches, looking for the chosen cylinder.
    ''' </summary>
    Private Sub GoTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGoToHydro.SelectedIndexChanged, cboGoToCyl.SelectedIndexChanged
        On Error GoTo ErrInvalid

        If fLoading Then Exit Sub
        If cboGoToHydro.SelectedIndex = -1 Then Exit Sub
        If cboGoToCyl.SelectedIndex = -1 Then Exit Sub ' combo not yet set
        Dim p As Integer = Me.HydroCorrectionsBindingSource.Find("Hydrometer", cboGoToHydro.Text)
        Dim tempTester As String = cboTester.Text
        If p > -1 Then
            fMoving = True
            If txtHydrometer.Text = "" Then Me.HydroCorrectionsBindingSource.CancelEdit()
            fMoving = True
            Me.HydroCorrectionsBindingSource.Position = p
            ' Relies on the rows of one hydrometer lying together after the found row. For
            ' example, with H1 rows for cylinders A and B and a choice of H1/C, the walk passes A
            ' and B and stops on another hydrometer, so a new set is added.
            Do While txtHydrometer.Text = cboGoToHydro.Text And txtCylinder.Text <> cboGoToCyl.Text
                fMoving = True
                Me.HydroCorrectionsBindingSource.MoveNext()
                ' MoveNext on the last row leaves Position where it is, so without this check the
                ' loop would repeat forever when the last row matches the hydrometer but not the
                ' cylinder.
                If Me.HydroCorrectionsBindingSource.Count - 1 = Me.HydroCorrectionsBindingSource.Position Then Exit Do
            Loop
            If txtHydrometer.Text <> cboGoToHydro.Text Or txtCylinder.Text <> cboGoToCyl.Text Then
                ' A current record that is still blank is reused instead of adding a second one.
                If txtHydrometer.Text > "" Then Me.HydroCorrectionsBindingSource.AddNew()
                txtHydrometer.Text = cboGoToHydro.Text
                txtCylinder.Text = cboGoToCyl.Text
                ' The tester read before moving is put back on the new set.
                If tempTester > "" Then cboTester.Text = tempTester
                StatusBarSet("Added New Reading set for Hydrometer " & cboGoToHydro.Text & " and Cylinder " & cboGoToCyl.Text)
            End If
        End If
        fMoving = False
lblExit:
        Exit Sub

ErrInvalid:
        Hed = "Error in Sub tcbGoToHydro_SelectedIndexChanged in " & Me.Name
        Msg = Err.Description
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume lblExit
        Resume
    End Sub
    ''' <summary>
    ''' Any change of current record ends a code-driven move, so later typing counts as a user edit
    ''' again.
    ''' </summary>
    Private Sub HydroCorrectionsBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HydroCorrectionsBindingSource.CurrentChanged
        fMoving = False
    End Sub
    Private Sub HydroCorrectionsBindingSource_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles HydroCorrectionsBindingSource.DataError
        Msg = e.Exception.ToString
        Msg &= vbLf & "on Hydrometer " & Me.txtHydrometer.Text
        Msg &= vbLf & "and Cylinder  " & Me.txtCylinder.Text
        MsgBox(Msg, MsgBoxStyle.Information, "HydroCorrectionsBindingSource_DataError")
    End Sub
    Private Sub dgvHydroData_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvHydroData.DataError
        Hed = "Data Grid Error in Hydro Data in " & Me.Name
        Msg = "Error: " & e.Exception.ToString
        Msg &= vbLf & "Sender: " & sender.ToString
        If ErrMsg > "" Then Msg &= vbLf & ErrMsg
        ' Choosing Cancel sets e.Cancel; choosing OK leaves the event arguments as the grid gave
        ' them.
        If MsgBox(Msg, vbQuestion + vbOKCancel, Hed) = vbCancel Then
            e.Cancel = True
        End If
    End Sub
    Private Sub dgvHydroData_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvHydroData.GotFocus

        On Error GoTo ErrLabel
        ' A grid with at most one row has no readings stored yet. If an earlier message is still
        ' held, the pending correction is cancelled; otherwise it is committed, so the readings
        ' typed next have a correction to belong to.
        If dgvHydroData.Rows.Count <= 1 Then
            If Msg > "" Then
                fMoving = True
                Me.HydroCorrectionsBindingSource.CancelEdit()
            Else
                ErrMsg = "HydroCorrectionsBindingSource.EndEdit"
                WriteBoundValues(HydroCorrectionsBindingSource) ' Mono's EndEdit leaves the boxes' values out
                Me.HydroCorrectionsBindingSource.EndEdit()
            End If
        End If
        Msg = ""
lblExit:
        On Error Resume Next
        ErrMsg = ""
        Exit Sub

ErrLabel:
        Hed = "Error in Sub dgvHydroData_GotFocus in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & Err.Description
        If ErrMsg > "" Then Msg &= vbLf & ErrMsg
        ' Retry runs the failing line again, Ignore carries on after it, and Abort leaves through
        ' lblExit.
        Select Case MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume lblExit
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub
    Private Sub dgvHydroData_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvHydroData.CellEndEdit
        On Error GoTo lblErr1
        ' Acts only once a row holds both a temperature and a reading. Missing hydrometer or
        ' cylinder cells are filled from the text boxes, and the data is saved as soon as both
        ' keys are present.
        If Not IsDBNull(dgvHydroData.CurrentRow.Cells("Temper").Value) And Not IsDBNull(dgvHydroData.CurrentRow.Cells("HydReading").Value) Then
            If IsDBNull(dgvHydroData.CurrentRow.Cells("Hydrometer").Value) Then
                ErrMsg = "Fill in Hydrometer Serial Number so that Data can be Saved, Save so record does not hide:"
                dgvHydroData.CurrentRow.Cells("Hydrometer").Value = txtHydrometer.Text
                If Not IsDBNull(dgvHydroData.CurrentRow.Cells("Cylinder").Value) Then SaveAllOK()
            End If
            If IsDBNull(dgvHydroData.CurrentRow.Cells("Cylinder").Value) Then
                ErrMsg = "Fill in Cylinder Number so that Data can be Saved, Save so record does not hide:"
                dgvHydroData.CurrentRow.Cells("Cylinder").Value = txtCylinder.Text
                If Not IsDBNull(dgvHydroData.CurrentRow.Cells("Hydrometer").Value) Then SaveAllOK()
            End If
            ErrMsg = "Hydrometer Calculations"
            BindNavSaveItem.Enabled = True
        End If
lblExit:
        On Error Resume Next
        ErrMsg = ""
        Exit Sub

lblErr1:
        Hed = "Error in Sub dgvHydroData_CellEndEdit in " & Me.Name
        Msg = "Error " & Err.Number & vbLf & Err.Description
        If ErrMsg > "" Then Msg &= vbLf & ErrMsg
        Select Case MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.AbortRetryIgnore, Hed)
            Case MsgBoxResult.Abort
                Resume lblExit
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub
    Private Sub Any_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHydrometer.TextChanged, txtCylinder.TextChanged, txtCorrection.TextChanged
        Me.Text = Parse(Text, ":") & ": " & myFormNo & "-" & txtHydrometer.Text & " " & txtCylinder.Text
        ' The caption follows every change, but the save button turns on only for edits made
        ' outside loading and moving.
        If fLoading Or fMoving Then Exit Sub
        BindNavSaveItem.Enabled = True
    End Sub
    Private Sub cmdRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecalc.Click
        CalcPlot(True)
    End Sub
    Private Sub cmdPlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlot.Click
        CalcPlot(False)
    End Sub
    ''' <summary>
    ''' With Recalc True, the fitted slope, rounded to 3 places, replaces the correction. With
    ''' Recalc False, a correction that differs from the fitted slope is drawn as an extra grey
    ''' line.
    ''' </summary>
    Sub CalcPlot(ByVal Recalc As Boolean)
        On Error GoTo ErrLabel
        Dim Slope As Double
        Dim i, j As Integer
        Dim TopCount As Integer
        Dim PlotCount As Integer
        Dim Title, Xaxis, Yaxis As String

        Dim x(1) As Double
        Dim y(1) As Double
        Dim x1, x2 As Single ' one lowest x value and one highest Value
        Dim y1, y2 As Single
        Dim ss As String
        Dim xcord, ycord As Single
        Dim xcord2, ycord2 As Single
        Dim LeastX As Integer

        Dim sx As Double
        Dim sy As Double
        Dim sxx As Double
        Dim sxy As Double
        Dim a As Double

        PlotCount = 0
        TopCount = dgvHydroData.Rows.Count
        ' The arrays are used from index 1, so index 0 is never filled.
        ReDim x(TopCount)
        ReDim y(TopCount)
        ' We are sorting, so need to load x and y values in two passes
        For i = 1 To TopCount
            If Not IsDBNull(dgvHydroData.Rows(i - 1).Cells("Temper").Value) And Not IsDBNull(dgvHydroData.Rows(i - 1).Cells("HydReading").Value) Then
                PlotCount += 1
                x(PlotCount) = dgvHydroData.Rows(i - 1).Cells("Temper").Value
                y(PlotCount) = dgvHydroData.Rows(i - 1).Cells("HydReading").Value
                ' A 0,0 pair is dropped by taking back the count, so the next point overwrites its
                ' slot.
                If x(PlotCount) = 0 And y(PlotCount) = 0 Then PlotCount -= 1
            End If
        Next
        TopCount = PlotCount
        ' Trims both arrays to the number of points kept.
        ReDim Preserve x(TopCount), y(TopCount)

        Msg = "Please enter at least two non-blank pairs of values to plot."
        If TopCount = 0 Then
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No points to Plot!")
            Exit Sub
        ElseIf TopCount = 1 Then
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Only ONE point to Plot!")
            Exit Sub
        End If


        ' Find maximum and minimum temperatures
        y2 = y(1) ' initiaize as same
        y1 = y(1)
        ' A selection sort on temperature that swaps each reading with its temperature, so the
        ' pairs stay together.
        For i = 1 To TopCount - 1
            LeastX = i
            For j = i + 1 To TopCount
                If x(j) < x(LeastX) Then LeastX = j
            Next j
            If LeastX > i Then
                Swap(x(i), x(LeastX))
                Swap(y(i), y(LeastX))
            End If
        Next
        ' After the sort, the first and last temperatures are the lowest and the highest.
        x1 = x(1)
        x2 = x(TopCount)
        y2 = y(1) ' initiaize as same
        y1 = y(1)
        For i = 2 To TopCount
            If y1 > y(i) Then y1 = y(i)
            If y2 < y(i) Then y2 = y(i)
        Next

        ' With three or more points, this is a least-squares fit. For example, (18,10), (20,11)
        ' and (22,12) give sx=60, sy=33, sxx=1208, sxy=664 and a denominator of 3600-3624=-24, so
        ' Slope=(1980-1992)/-24=0.5 and the intercept is (39840-39864)/-24=1.
        If TopCount > 2 Then
            sx = 0
            sy = 0
            sxx = 0
            sxy = 0
            For i = 1 To TopCount
                sx = sx + x(i) : sy = sy + y(i) : sxy = sxy + x(i) * y(i) : sxx = sxx + x(i) * x(i)
            Next
            a = sx * sx - TopCount * sxx
            Slope = (sx * sy - TopCount * sxy) / a
            a = (sx * sxy - sy * sxx) / a
        ElseIf x(1) = x(2) Then
            Slope = 999999999999999
            a = -Slope * x(1)
        Else
            Slope = (y(1) - y(2)) / (x(1) - x(2))
            a = y(1) - Slope * x(1)
        End If

        If Recalc Then
            txtCorrection.Text = Math.Round(Slope, 3)
            BindNavSaveItem.Enabled = True
        End If

        ' The temperature range is padded by 0.5 on each side and widened to take in 20, where the
        ' reference marker is drawn; readings from 22 to 25 give 19.5 to 25.5.
        x1 = x1 - 0.5
        x2 = x2 + 0.5
        If x1 > 20 Then x1 = 19.5
        If x2 < 20 Then x2 = 20.5

        y1 = y1 - 0.5
        y2 = y2 + 0.5
        ' Now draw the graph

        xcord = x1
        ' The fitted line runs across the padded temperature range, and an end that falls outside
        ' the padded reading range is moved back along the line to that range's edge.
        ycord = Slope * xcord + a
        xcord2 = x2
        ycord2 = Slope * xcord2 + a
        If ycord < y1 Then ycord = y1 : xcord = (ycord - a) / Slope
        If ycord > y2 Then ycord = y2 : xcord = (ycord - a) / Slope
        If ycord2 > y2 Then ycord2 = y2 : xcord2 = (ycord2 - a) / Slope
        If ycord2 < y1 Then ycord2 = y1 : xcord2 = (ycord2 - a) / Slope
        ss = "Lines"
        ss = ss & "," & xcord & "," & ycord & "," & xcord2 & "," & ycord2
        ss = ss & ",Points,Rectang"
        ' Marks the fitted reading at 20 ºC with a rectangle.
        ss = ss & "," & 20 & "," & Slope * 20 + a
        If Recalc = False And txtCorrection.Text > "" Then
            If Val(txtCorrection.Text) <> Math.Round(Slope, 3) Then
                ' The grey line keeps the fitted reading at 20 ºC but uses the slope typed in as
                ' the correction, so both lines cross at the marker.
                ycord = Slope * 20 + a
                Slope = Val(txtCorrection.Text)
                a = ycord - Slope * 20
                xcord = x1
                ycord = Slope * xcord + a
                xcord2 = x2
                ycord2 = Slope * xcord2 + a
                If ycord < y1 Then ycord = y1 : xcord = (ycord - a) / Slope
                If ycord2 > y2 Then ycord2 = y2 : xcord2 = (ycord2 - a) / Slope
                ss = ss & ",Line:Grey"
                ss = ss & "," & xcord & "," & ycord & "," & xcord2 & "," & ycord2
            End If
        End If

        ' Every kept point is added as a red cross, in temperature order.
        ss = ss & ",Points,RedCross"
        For i = 1 To TopCount
            ss = ss & "," & x(i) & "," & y(i)
        Next

        Title = "Hydrometer Reading vs. Temperature ºC"
        Xaxis = "Temperature ºC"
        Yaxis = "Hydrometer Reading"

        ' The axis limits are rounded outward to whole numbers, with Int as a floor and -Int(-x)
        ' as a ceiling; 19.5 and 25.5 become 19 and 26.
        x1 = Int(x1)
        x2 = -Int(-x2)
        y1 = Int(y1)
        y2 = -Int(-y2)

        DrawChartXY(pbxGraph, x1, x2, y1, y2, ss, Xaxis, Yaxis, Title)

lblExit:
        ErrMsg = ""
        Exit Sub

ErrLabel:
        Hed = "Error in Sub cmdPlot_Click in " & Me.Name
        Msg = Err.Description & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume lblExit
        Resume
    End Sub

End Class
