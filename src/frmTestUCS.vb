' Lets a user record paired strength and compaction readings for a sample, average each pair, and
' then either fit a log-linear line through the two averaged points to predict strength at set
' compaction levels, or plot those two points. UCS rows flow from the database into
' LabbieDataSet2.UCS through OleDb adapters in form_Load, LoadData and LoadDataExt. They are
' edited through UCSBindingSource and written back in SaveAllOK. The fLoading flag is shared by
' the handlers: load, save and close paths set it so that cboSampleGoTo_SelectedIndexChanged
' ignores changes made by code, and Activated clears it. Several paths cancel the pending new row
' while txtSampleIX is empty, so a blank record is never committed.
Option Compare Text
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Public Class frmTestUCS
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' True while code is moving, loading or saving rows. cboSampleGoTo_SelectedIndexChanged
    ''' returns early while it is set. The exits of form_Load, SaveAllOK and LoadDataExt reset it,
    ''' and so does every activation.
    ''' </summary>
    Dim fLoading As Boolean   'false
    ''' <summary>
    ''' Starts at 0. It is passed to the window-state helpers and shown in the caption, and
    ''' form_Closed appends it to the settings section name only when it is greater than 1.
    ''' </summary>
    Dim myFormNo As Integer = 0

    Private Sub frmTestUCS_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)

        ' Builds the caption in the same form as txtSampleIX_TextChanged: the text before ":",
        ' then the form number, then the current sample.
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
        MDImain.tsbSearch.Enabled = True
        ' On each activation the shared search button is enabled and the globals are pointed at
        ' this form's tests.
        gSearch = "Search " & Me.Text
        gSearchType = "Tests"

        ' This reset also clears the flag left True by cmdCancel or form_Closed, so selection
        ' events work again after reactivation.
        fLoading = False  'okay to fire these events again

    End Sub

    Private Sub form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error shows the exception together with ErrMsg, which names the step in progress,
        ' then resumes at Exit_Sub.
        On Error GoTo Err_Handler

        ErrMsg = "Loading data"

        SamplesTableAdapter.Connection.ConnectionString = ConStr

        ' The LEFT JOIN with "UCS.SampleIX Is Null" keeps only samples that have no UCS row yet.
        ' The other conditions limit this to job type 2 and samples made after the date two months
        ' before today, ordered by sample ID.
        SQL = "SELECT Samples.SampleIX"
        SQL &= " FROM (Jobs INNER JOIN Samples ON Jobs.JobID = Samples.JobID)"
        SQL &= " LEFT JOIN UCS ON Samples.SampleIX = UCS.SampleIX WHERE(((UCS.SampleIX) Is Null)) AND"
        SQL &= " Samples.DateMade > #" & VB6.Format(Today().AddMonths(-2), "yyyy-mm-dd") & "# AND Jobs.JobType=2"
        SQL &= " ORDER BY Samples.SampleIX"

        ' This fills the Samples table used for sample lists; the UCS table is handled separately
        ' below.
        Dim da As New OleDb.OleDbDataAdapter(SQL, ConStr)
        da.Fill(LabbieDataSet2.Samples)

        UCSTableAdapter.Connection.ConnectionString = ConStr

        ' The form opens with no stored tests loaded. Only the row added below is present until
        ' the go-to box, LoadData or LoadDataExt fetches more.
        LabbieDataSet2.UCS.Clear()

        ErrMsg = "Setting Default Values"
        ' Rows created later by AddNew get today's date automatically.
        LabbieDataSet2.UCS.TestDateColumn.DefaultValue = Today()

        ' The tester list holds the distinct testers with a test dated in the last 91 days.
        SQL = "SELECT DISTINCT Tester FROM UCS"
        SQL &= " WHERE TestDate>#" & VB6.Format(Today().AddDays(-91), "dd mmm yyyy") & "#"
        SQL &= " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)

        ErrMsg = "Adding Default Record"
        ' Leaves a pending blank row. If no sample ID is entered, the CancelEdit calls in the
        ' cancel, save, navigation and go-to handlers discard it.
        UCSBindingSource.AddNew()

        ' Set before clearing the go-to box so the -1 selection does not run the add-new path in
        ' SelectedIndexChanged.
        fLoading = True
        cboSampleGoTo.SelectedIndex = -1
        ' Restores the last tester saved by form_Closed, falling back to gUser.
        cboTester.Text = GetSetting("Labbie", Me.Name, "Tester", gUser)
        BindNavSaveItem.Enabled = False     'only enabled when data has been changed
' Reached both on success and after an error, so fLoading and the cursor are always reset.
Exit_Sub:
        ErrMsg = ""
        fLoading = False
        Cursor.Current = Cursors.Default
        Exit Sub
Err_Handler:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Sub
        Resume
    End Sub

    Private Sub form_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        On Error GoTo Err_Handler
        fLoading = True
        gReportType = ""

        ' The tester is remembered only when non-empty, and the matching "InUse" setting is
        ' removed.
        If cboTester.Text > "" Then SaveSetting("Labbie", Me.Name, "Tester", cboTester.Text)
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
Exit_Sub:
        ErrMsg = ""
        Exit Sub
Err_Handler:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Sub
        Resume
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        fLoading = True     'movements etc. need to be ignored while closing form.
        'make sure we don't add a blank record.
        If txtSampleIX.Text = "" Then UCSBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' The form stays open when saving fails, leaving the error shown by SaveAllOK on screen.
        If SaveAllOK() Then Me.Close()
    End Sub

    ''' <summary>
    ''' Returns True only when every step completes. Any error path sets it to False. The order
    ''' matters: the empty pending row is dropped first, then the focused control is validated so
    ''' its edit reaches the binding, then the row is committed with EndEdit, and only then does
    ''' Update write changed rows to the database.
    ''' </summary>
    Public Function SaveAllOK() As Boolean
        '
        ' NOTE!: This is also where all the data is validated
        '
        On Error GoTo Err_Handler

        fLoading = True     'movements etc. need to be ignored while saving data.

        ErrMsg = "Starting Function SaveAllOK"
        If txtSampleIX.Text = "" Then UCSBindingSource.CancelEdit()

        ' Validates the active control so a value still being typed is pushed into the bound row
        ' before EndEdit.
        Me.Validate()

        ErrMsg = "UCSBindingSource.EndEdit"
        WriteBoundValues(UCSBindingSource)
        UCSBindingSource.EndEdit()
        ErrMsg = "UCSTableAdapter.Update"
        ' Sends inserts and updates for rows whose state has changed. If this throws, the
        ' Err_Handler path returns False.
        UCSTableAdapter.Update(LabbieDataSet2.UCS)

        SaveAllOK = True
Exit_Function:
        ErrMsg = ""
        fLoading = False
        Exit Function
Err_Handler:
        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume Exit_Function
        Resume
    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        ' Save stays disabled after a successful save until Data_Modified sees another edit.
        If SaveAllOK() Then BindNavSaveItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs on each navigator click and is also called after the go-to handlers reposition. The
    ''' sender and event arguments are not used.
    ''' </summary>
    Private Sub BindingNavigatorMove(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles BindingNavigatorMoveFirstItem.Click, _
            BindingNavigatorMoveNextItem.Click, _
            BindingNavigatorMovePreviousItem.Click, _
            BindingNavigatorMoveLastItem.Click, _
            BindingNavigatorAddNewItem.Click
        'make sure we don't add a blank record.
        If txtSampleIX.Text = "" Then UCSBindingSource.CancelEdit()

        ' The average boxes and the graph are not bound, so they are cleared on every move to
        ' avoid showing the previous record's values. CalcOrPlot rebuilds empty averages from the
        ' raw readings.
        txtUCSavg1.Text = ""
        txtUCSavg2.Text = ""
        txtCompAvg1.Text = ""
        txtCompAvg2.Text = ""

        pbxGraph.Image = Nothing
    End Sub

    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown
        On Error GoTo Err_Handler

        ' There are four outcomes. A sample already loaded is moved to. A sample missing from
        ' Samples is reported. A registered sample with no UCS row can be started as a new test. A
        ' sample with stored UCS rows is fetched and then moved to.
        If e.KeyCode = Keys.Enter Then
            ' Find returns -1 when no loaded row has this SampleIX.
            Dim NewRowIX As Integer = UCSBindingSource.Find("SampleIX", cboSampleGoTo.Text)
            If NewRowIX = -1 Then
                'this message is a sample that has not been selected
                Dim mySample As String = cboSampleGoTo.Text
                ' Under Option Compare Text, this comparison ignores case.
                If mySample = txtSampleIX.Text Then Exit Sub     'prevent flicker from selected index changed/item selected
                'so now it must be for a sample not actualy on the form.
                Dim mySampleSQL As String = Replace(mySample, "'", "''")
                SQL = "SELECT SampleIX FROM Samples"
                SQL &= " WHERE SampleIX='" & mySampleSQL & "'"
                tmp = LookupString(SQL)
                ' An empty lookup result is taken to mean the sample is not registered.
                If tmp = "" Then
                    Msg = "Sample " & mySample & " is not Registered.  Please check your typing."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Go To Sample: It does not exist.")
                Else
                    SQL = "SELECT SampleIX from UCS WHERE SampleIX='" & mySampleSQL & "'"
                    tmp = LookupString(SQL)
                    If tmp = "" Then
                        Msg = "No UCS has been saved for Sample " & mySample & " as yet."
                        Msg &= " Would You like to enter the Data now?"
                        If MsgBox(Msg, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "Enter Test Results?") = MsgBoxResult.Yes Then
                            ' A new row is added only if the current row already has a sample.
                            ' Otherwise the pending blank row is reused by writing the ID into it.
                            If txtSampleIX.Text > "" Then UCSBindingSource.AddNew()
                            txtSampleIX.Text = mySample
                            StatusBarSet("Added New UCS for Sample " & mySample)
                        End If
                    Else    'Load data for that sample
                        'make sure we don't add a blank record.
                        If txtSampleIX.Text = "" Then UCSBindingSource.CancelEdit()
                        ' The shared gWhere filter is left set after this call, so later LoadData
                        ' or LoadDataExt calls use the same filter.
                        gWhere = "SampleIX='" & mySampleSQL & "'"
                        ' LoadDataExt does not clear the table, so this sample's rows join those
                        ' already loaded. It also clears fLoading on exit.
                        LoadDataExt()
                        StatusBarSet("Loaded Existing UCS for Sample " & mySample & " from Database.")
                        ' Searched again because the fill has changed the row list.
                        UCSBindingSource.Position = UCSBindingSource.Find("SampleIX", mySample)
                        BindingNavigatorMove(sender, e)
                    End If
                End If

            Else    'cboselectedvalue is a point on the form
                'make sure we don't add a blank record.
                If txtSampleIX.Text = "" Then UCSBindingSource.CancelEdit()
                UCSBindingSource.Position = NewRowIX
                BindingNavigatorMove(sender, e)
            End If
        End If
Exit_Sub:
        Exit Sub
Err_Handler:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Sub
        Resume
    End Sub

    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        On Error GoTo Err_Handler

        ' Selections made while code is loading, saving or closing are ignored.
        If fLoading Then Exit Sub

        Dim NewRowIX As Integer = UCSBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        If NewRowIX = -1 Then
            ' The tester text is held across AddNew and written back only if it was non-empty, so
            ' the new test keeps the current tester.
            tmp = cboTester.Text
            ' As in the key handler, the pending blank row is reused when it has no sample yet.
            If txtSampleIX.Text > "" Then UCSBindingSource.AddNew()
            txtSampleIX.Text = cboSampleGoTo.Text
            If tmp > "" Then cboTester.Text = tmp
            MsgBox("Added New Test for Sample " & txtSampleIX.Text, MsgBoxStyle.Information, "New UCS Test.")
        Else
            'make sure we don't add a blank record.
            If txtSampleIX.Text = "" Then UCSBindingSource.CancelEdit()
            UCSBindingSource.Position = NewRowIX
        End If
        BindingNavigatorMove(sender, e)
Exit_Sub:
        Exit Sub
Err_Handler:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_Sub
        Resume
    End Sub

    Private Sub UCSBindingSource_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs) Handles UCSBindingSource.DataError
        'show exception does not occur - only one of these for each source control
        Msg = e.Exception.ToString()
        Msg &= vbLf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, MsgBoxStyle.Information, "UCSBindingSource_DataError")
    End Sub

    ''' <summary>
    ''' Any edit in the twelve reading boxes enables Save. Resetting Modified lets the next
    ''' keystroke raise ModifiedChanged again. The reset itself raises the event once more, which
    ''' only re-enables Save.
    ''' </summary>
    Private Sub Data_Modified(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtUCS1.ModifiedChanged, txtComp1.ModifiedChanged, _
             txtUCS2.ModifiedChanged, txtComp2.ModifiedChanged, _
             txtUCS3.ModifiedChanged, txtComp3.ModifiedChanged, _
             txtUCS4.ModifiedChanged, txtComp4.ModifiedChanged, _
             txtITS1.ModifiedChanged, txtITSComp1.ModifiedChanged, _
             txtITS2.ModifiedChanged, txtITSComp2.ModifiedChanged

        'Note: Txt_LostFocus is fired before this subroutine, so formatting may have occured already.
        'Warning: these events will trigger as soon as the record is added. Disable and enable when
        ' and when not needed.
        BindNavSaveItem.Enabled = True  'enable data saving
        sender.modified = False         'remove triggering again.

    End Sub

    ''' <summary>
    ''' The rule for each pair is the same. If both values are positive, the mean is rounded to 2
    ''' decimals; if only one is positive, that value is used; otherwise the average is blanked. Val
    ''' reads the leading number, so text with no number counts as 0, meaning missing.
    ''' </summary>
    Private Sub txtUCS12_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtUCS1.Leave, txtUCS2.Leave
        'Yes this is not linked to a Binding
        'date btween the 2 controls is averaged
        If Val(txtUCS1.Text) > 0 Then
            If Val(txtUCS2.Text) > 0 Then
                ' For example, 1234.5 and 1300 give 2534.5 / 2 = 1267.25. The number is converted
                ' to text implicitly under Option Strict Off.
                txtUCSavg1.Text = Math.Round((Val(txtUCS1.Text) + Val(txtUCS2.Text)) / 2, 2)
            Else
                txtUCSavg1.Text = Math.Round(Val(txtUCS1.Text), 2)
            End If
        ElseIf Val(txtUCS2.Text) > 0 Then
            txtUCSavg1.Text = Math.Round(Val(txtUCS2.Text), 2)
        Else
            txtUCSavg1.Text = ""
        End If
    End Sub

    Private Sub txtUCS34_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtUCS3.Leave, txtUCS4.Leave
        'Yes this is not linked to a Binding
        'date btween the 2 controls is averaged
        If Val(txtUCS3.Text) > 0 Then
            If Val(txtUCS4.Text) > 0 Then
                ' Gives the second averaged strength, which CalcOrPlot treats as the Proctor
                ' point.
                txtUCSavg2.Text = Math.Round((Val(txtUCS3.Text) + Val(txtUCS4.Text)) / 2, 2)
            Else
                txtUCSavg2.Text = Math.Round(Val(txtUCS3.Text), 2)
            End If
        ElseIf Val(txtUCS4.Text) > 0 Then
            txtUCSavg2.Text = Math.Round(Val(txtUCS4.Text), 2)
        Else
            txtUCSavg2.Text = ""
        End If
    End Sub

    Private Sub txtComp12_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtComp1.Leave, txtComp2.Leave
        'Yes this is not linked to a Binding
        'date btween the 2 controls is averaged
        If Val(txtComp1.Text) > 0 Then
            If Val(txtComp2.Text) > 0 Then
                ' The compaction average paired with txtUCSavg1.
                txtCompAvg1.Text = Math.Round((Val(txtComp1.Text) + Val(txtComp2.Text)) / 2, 2)
            Else
                txtCompAvg1.Text = Math.Round(Val(txtComp1.Text), 2)
            End If
        ElseIf Val(txtComp2.Text) > 0 Then
            txtCompAvg1.Text = Math.Round(Val(txtComp2.Text), 2)
        Else
            txtCompAvg1.Text = ""
        End If
    End Sub

    Private Sub txtComp34_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles txtComp3.Leave, txtComp4.Leave
        'Yes this is not linked to a Binding
        'data between the 2 controls is averaged
        If Val(txtComp3.Text) > 0 Then
            If Val(txtComp4.Text) > 0 Then
                ' The compaction average paired with txtUCSavg2.
                txtCompAvg2.Text = Math.Round((Val(txtComp3.Text) + Val(txtComp4.Text)) / 2, 2)
            Else
                txtCompAvg2.Text = Math.Round(Val(txtComp3.Text), 2)
            End If
        ElseIf Val(txtComp4.Text) > 0 Then
            txtCompAvg2.Text = Math.Round(Val(txtComp4.Text), 2)
        Else
            txtCompAvg2.Text = ""
        End If
    End Sub

    Private Sub cmdRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecalc.Click
        CalcOrPlot(sender, e, True)
    End Sub

    Private Sub cmdGraphPlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGraphPlot.Click
        CalcOrPlot(sender, e, False)
    End Sub

    ''' <summary>
    ''' Reads the four averages, rebuilds any that are not positive from their raw pairs, and
    ''' requires all four to be positive. It checks that the first point (Mod) is stronger than the
    ''' second (Proctor). Then it either fits and fills the predicted strengths or draws the two
    ''' points, depending on Calc.
    ''' </summary>
    Private Sub CalcOrPlot(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal Calc As Boolean)
        On Error GoTo Err_Handler

        Dim myAIN As Single
        Dim myBIN As Single
        Dim myMOD As Single
        Dim myPRO As Single

        Dim myUCS1 As Single = Val(txtUCSavg1.Text)
        Dim myUCS2 As Single = Val(txtUCSavg2.Text)
        Dim myCpc1 As Single = Val(txtCompAvg1.Text)
        Dim myCpc2 As Single = Val(txtCompAvg2.Text)

        ' This lets Calc work even when the user never left an input box, or when a move has
        ' cleared the averages.
        If myUCS1 <= 0 Then
            txtUCS12_Leave(sender, e)
            myUCS1 = Val(txtUCSavg1.Text)
        End If
        If myUCS2 <= 0 Then
            txtUCS34_Leave(sender, e)
            myUCS2 = Val(txtUCSavg2.Text)
        End If
        If myCpc1 <= 0 Then
            txtComp12_Leave(sender, e)
            myCpc1 = Val(txtCompAvg1.Text)
        End If
        If myCpc2 <= 0 Then
            txtComp34_Leave(sender, e)
            myCpc2 = Val(txtCompAvg2.Text)
        End If

        If myUCS1 <= 0 Or myUCS2 <= 0 Or myCpc1 <= 0 Or myCpc2 <= 0 Then
            MsgBox("Not enough data!", MsgBoxStyle.Exclamation, "All input values are required!")
            Exit Sub
        End If

        ' Yes swaps the point sets and stops so the user recalculates. Cancel stops. No carries on
        ' with the data as entered.
        If myUCS1 < myUCS2 Then        ' mod must be > pro, otherwise it's an invalid compaction curve
            Msg = "Your Mod values are less than the Proctor values."
            Msg &= vbLf & "It should be Mod > Proctor."
            Msg &= vbLf & "Would you like to SWAP Proctor and Mod data?"
            Select Case MsgBox(Msg, MsgBoxStyle.Question Or MsgBoxStyle.YesNoCancel, "Interpolation wrong: Swap Data?")
                Case MsgBoxResult.Yes       'SWAP DATA
                    SwapUCSdata()
                    Exit Sub
                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
        End If

        If Calc Then 'default calculate using minimum data
            Msg = ""
            ' Asked only when calculating: a Mod compaction outside 95 to 105, or a Proctor
            ' compaction outside 85 to 95, triggers a confirmation.
            If (myCpc1 < 95 Or myCpc1 > 105) Then
                Msg &= vbLf & "MOD Compaction should be around 100%."
            End If

            If (myCpc2 < 85 Or myCpc2 > 95) Then
                Msg &= vbLf & "Proctor Compaction should be around 90%."
            End If

            If Msg > "" Then
                ' Mid strips the leading line feed added before the first warning.
                Msg = Mid(Msg, 2) & vbLf & "Are you sure you want to Calculate?"
                If MsgBox(Msg, MsgBoxStyle.Question Or vbYesNo, "Use Bad Data?") = vbNo Then
                    Exit Sub
                End If
            End If

            ' log10 of strength is treated as linear in compaction. The slope is B = (logMod -
            ' logPro) / (cMod - cPro) and the intercept is A = logMod - B*cMod. For example, 2000
            ' at 100% and 1000 at 90% give B = 0.30103/10 = 0.030103 and A = 0.29073.
            myMOD = Math.Log10(myUCS1)     'log of strength
            myPRO = Math.Log10(myUCS2)     'using log data, otherwise
            ' Equal compactions would make the slope's divisor zero.
            If myCpc1 = myCpc2 Then
                MsgBox("MOD and Proctor Compactions must be different.", MsgBoxStyle.Exclamation, "Can't Calculate.")
                Exit Sub
            End If
            myBIN = (myMOD - myPRO) / (myCpc1 - myCpc2)
            myAIN = myMOD - myBIN * myCpc1

            '           A14:  y = A + B * x
            '     LOG SIGMA = log A       +       B   * x
            ' SIGMA (x%) = A * 10 ^ (B * x%)        ' note x is in %
            txtUCS90.Text = System.Math.Round(10 ^ (myBIN * 90 + myAIN), 0)
            ' Each prediction is rounded to a whole number. With the example fit, 95% gives
            ' 10^3.15052, about 1414, and 90% and 100% give back 1000 and 2000.
            txtUCS93.Text = Math.Round(10 ^ (myBIN * 93 + myAIN), 0)
            txtUCS95.Text = Math.Round(10 ^ (myBIN * 95 + myAIN), 0)
            txtUCS97.Text = Math.Round(10 ^ (myBIN * 97 + myAIN), 0)
            txtUCS98.Text = Math.Round(10 ^ (myBIN * 98 + myAIN), 0)
            txtUCS100.Text = Math.Round(10 ^ (myBIN * 100 + myAIN), 0)
        Else        'else plot line

            Dim mySeries As String
            Dim myChartTitle As String = "Unconfined Compressive Strength"
            Dim myXaxisTitle As String = "Compaction (%)"
            Dim myYaxisTitle As String = "UCS (kPa)"
            mySeries = "Lines,Rectang,"
            ' For example, 100% at 2000 and 90% at 1000 give "Lines,Rectang,100,2000,90,1000".
            mySeries &= myCpc1.ToString() & "," & myUCS1.ToString()    ' data format is "X,Y,X,Y,...,X,Y"
            mySeries &= "," & myCpc2.ToString() & "," & myUCS2.ToString()    ' data format is "X,Y,X,Y,...,X,Y"

            Dim myMIN As Single
            Dim myMAX As Single

            ' The Y range is ordered here because the plot can still be reached after the user
            ' answered No to the swap.
            If myUCS1 < myUCS2 Then          'swap in case MOD < PRO- error by user
                myMIN = myUCS1
                myMAX = myUCS2
            Else
                myMIN = myUCS2
                myMAX = myUCS1
            End If

            Dim myRange As Single
            myRange = 5

            ' The X range is fixed at 88 to 102, and the Y range is the strength span widened by 5
            ' on each side; for example, 1000 and 2000 give 995 to 2005.
            Call DrawChartXY(pbxGraph, 88, 102, myMIN - myRange, myMAX + myRange, mySeries, myXaxisTitle, myYaxisTitle, myChartTitle)
        End If

Exit_sub:
        ErrMsg = ""
        Exit Sub

Err_Handler:
        Hed = "Error in Sub CalcOrPlot in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume Exit_sub
        Resume
    End Sub

    ''' <summary>
    ''' Exchanges the first reading pairs (boxes 1 and 2) with the second (boxes 3 and 4) for both
    ''' strength and compaction, along with the averages, so the Mod and Proctor sets trade places.
    ''' </summary>
    Sub SwapUCSdata()
        Dim myTmp As String

        myTmp = txtUCS1.Text
        txtUCS1.Text = txtUCS3.Text
        txtUCS3.Text = myTmp

        myTmp = txtComp1.Text
        txtComp1.Text = txtComp3.Text
        txtComp3.Text = myTmp

        myTmp = txtUCS2.Text
        txtUCS2.Text = txtUCS4.Text
        txtUCS4.Text = myTmp

        myTmp = txtComp2.Text
        txtComp2.Text = txtComp4.Text
        txtComp4.Text = myTmp

        myTmp = txtUCSavg1.Text
        txtUCSavg1.Text = txtUCSavg2.Text
        txtUCSavg2.Text = myTmp

        myTmp = txtCompAvg1.Text
        txtCompAvg1.Text = txtCompAvg2.Text
        txtCompAvg2.Text = myTmp

        Msg = "Data Swapped.  Calculate again."
        MsgBox(Msg, MsgBoxStyle.Information, "Swapped UCS Data.")

    End Sub
    Private Sub frmTestUCS_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' Saves the window state here; Activated restores it through SetWindowState.
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        ' Keeps the caption in step with the sample ID, in the same format Activated uses.
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub

    ''' <summary>
    ''' Replaces the loaded tests instead of adding to them: the table is cleared before LoadDataExt
    ''' fills it using the current gWhere.
    ''' </summary>
    Public Sub LoadData()
        ' External interface to load data, targeted at Controls Trees
        On Error GoTo Err_Handler

        fLoading = True     'movements etc. need to be ignored while loading data.

        LabbieDataSet2.UCS.Clear()
        LoadDataExt()

Exit_Sub:
        Exit Sub
Err_Handler:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Me.Name)
        Resume Exit_Sub
        Resume
    End Sub

    ''' <summary>
    ''' Selects every UCS row, restricted by gWhere when it is non-empty. Fill adds rows to what the
    ''' table already holds; when the table has a primary key, matching rows are refreshed instead.
    ''' </summary>
    Public Sub LoadDataExt()
        On Error GoTo Err_Handler

        ' Preset so the help text can be appended to the message box if the fill fails.
        Msg = "Please copy (use Ctrl+Insert) and forward error message along with the Log file to the developers at helpdesk@vendor.example"
        fLoading = True     'movements etc. need to be ignored while loading data.

        SQL = "SELECT * FROM UCS"
        If gWhere > "" Then SQL &= " WHERE " & gWhere

        Dim da As New OleDb.OleDbDataAdapter(SQL, ConStr)
        da.Fill(LabbieDataSet2.UCS)
        da = Nothing

Exit_Sub:
        fLoading = False
        Exit Sub
Err_Handler:
        ErrMsg = ErrorToString() & vbLf & SQL
        ' The failing SQL is already in ErrMsg. The dataset's row errors are gathered before the
        ' message is shown.
        GetDataSetErrors(LabbieDataSet2)
        MsgBox(ErrMsg & vbLf & vbLf & "Error caused by data corruption. " & Msg, MsgBoxStyle.Exclamation, "Error in Sub LoadDataExt in " & Me.Name)
        Resume Exit_Sub
        Resume
    End Sub

End Class
