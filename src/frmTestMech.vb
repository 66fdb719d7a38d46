' Keeps the mechanical (hydrometer-style) test results for one sample at a time. Each row is bound
' through MechBindingSource to the Mech table. On load it lists recent job-type-2 samples that
' have no Mech row yet and starts a blank record. The user picks or types a sample to create a new
' row or load a saved one. Leaving a mass or percent box runs Recalc, which derives the split and
' passing percentages. Saving goes through SaveAllOK. The fLoading flag is raised while code
' changes bound data or closes, so cboSampleGoTo_SelectedIndexChanged does not treat those changes
' as user choices.
Option Compare Text
Imports System.Windows.Forms.Application
Imports System.Data.OleDb
Imports System.Diagnostics
Imports Microsoft.VisualBasic.Compatibility

Public Class frmTestMech
    ''' <summary>
    ''' True while code is loading, saving or closing. cboSampleGoTo_SelectedIndexChanged exits
    ''' while it is set. Activated clears it.
    ''' </summary>
    Dim fLoading As Boolean
    Dim CtlValue As String
    ''' <summary>
    ''' Instance number passed to the window-state helpers and shown in the caption. It also names
    ''' the InUse setting section when it is above 1.
    ''' </summary>
    Dim myFormNo As Integer = 0

    Private Sub frmTestMech_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated
        ' The Activated event occurs when this form is the top form of this application and this form is activated.
        Call SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        ' The caption becomes the Parse result, then the form number, then the current sample, so
        ' it can be rebuilt again after each sample change.
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
        MDImain.tsbSearch.Enabled = True
        gSearch = "Search " & Me.Text
        gSearchType = "Tests"
        fLoading = False
    End Sub

    Private Sub form_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        On Error GoTo L1

        ErrMsg = "Loading data"


        Me.SamplesTableAdapter.Connection.ConnectionString = ConStr

        SQL = "SELECT Samples.SampleIX"
        SQL &= " FROM Jobs INNER JOIN (Samples LEFT JOIN Mech ON Samples.SampleIX = Mech.SampleIX)"
        SQL &= " ON Jobs.JobID = Samples.JobID WHERE Mech.SampleIX Is Null AND"
        ' Lists only samples with no Mech row that were made in the last two months and belong to
        ' jobs of type 2.
        SQL &= " Samples.DateMade > #" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "# AND Jobs.JobType=2"
        SQL &= " ORDER BY Samples.SampleIX"

        Dim Adapter = New OleDbDataAdapter(SQL, ConStr)
        Adapter.Fill(Me.LabbieDataSet2.Samples)

        Me.MechTableAdapter.Connection.ConnectionString = ConStr

        Me.LabbieDataSet2.Mech.Clear()

        ErrMsg = "Setting Default Values"
        ' New Mech rows, including the one AddNew starts below, get today's date unless the user
        ' changes it.
        Me.LabbieDataSet2.Mech.TestDateColumn.DefaultValue = Today

        SQL = "SELECT DISTINCT Tester FROM Mech"
        ' Offers only testers who recorded a test in roughly the last three months.
        SQL &= " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL &= " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)

        ErrMsg = "Adding Default Record"
        ' Starts a blank row. Later code treats an empty txtSampleIX as meaning this row is unused
        ' and may be cancelled.
        Me.MechBindingSource.AddNew()
        fLoading = True
        ' fLoading is raised first, so clearing the selection here does not create a test.
        cboSampleGoTo.SelectedIndex = -1

        ' Restores the last tester saved by form_Closed, or gUser the first time.
        cboTester.Text = GetSetting("Labbie", Me.Name.ToString, "Tester", gUser)

        BindNavSaveItem.Enabled = False


L0:     ErrMsg = ""
        fLoading = False
        Windows.Forms.Cursor.Current = Cursors.Default
        Exit Sub

L1:     Hed = "Error in Sub form_Load in " & Me.Name.ToString
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub form_Closed(ByVal sender As Object, ByVal e As Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        On Error GoTo L1

        gReportType = ""

        ' With Option Compare Text, "> """ just means the text is not empty, so an empty tester
        ' never overwrites the saved one.
        If cboTester.Text > "" Then SaveSetting("Labbie", Me.Name.ToString, "Tester", cboTester.Text)
        ' The first instance uses the bare form name as its section, and later ones append their
        ' number.
        DeleteSetting("Labbie", Me.Name.ToString & IIf(myFormNo > 1, myFormNo, ""), "InUse")

L0:     ErrMsg = ""

        Exit Sub

L1:     Hed = "Error in Sub form_Closing in " & Me.Name.ToString
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancel.Click
        fLoading = True
        ' Drops the still-blank new row so it is not left pending when the form closes.
        If txtSampleIX.Text = "" Then Me.MechBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdOK.Click
        If SaveAllOK() Then
            fLoading = True
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Returns True only if every step, including the database update, ran without raising an
    ''' error. On any error it shows ErrMsg, which names the step that failed, and returns False.
    ''' Both paths reset fLoading.
    ''' </summary>
    Public Function SaveAllOK() As Boolean
        On Error GoTo L1

        fLoading = True
        ErrMsg = "Starting Function SaveAllOK"
        ' A row with no sample is cancelled rather than sent to the table adapter.
        If txtSampleIX.Text = "" Then Me.MechBindingSource.CancelEdit()


        ' Validate pushes the focused control's value into its binding before the edit is ended.
        Me.Validate()

        ErrMsg = "MechBindingSource.EndEdit"
        WriteBoundValues(Me.MechBindingSource)
        Me.MechBindingSource.EndEdit()


        ErrMsg = "MechTableAdapter.Update"
        Me.MechTableAdapter.Update(Me.LabbieDataSet2.Mech)

        SaveAllOK = True

L0:     ErrMsg = ""
        fLoading = False

        Exit Function
L1:     Hed = "Failed to Save - Function SaveAllOK in " & Me.Name.ToString
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume L0
        Resume

    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BindNavSaveItem.Click
        If SaveAllOK() Then BindNavSaveItem.Enabled = False
    End Sub

    Private Sub cboSampleGoTo_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cboSampleGoTo.KeyDown
        On Error GoTo L1


        ' A sample already in the loaded rows is only moved to. Otherwise the code checks that it
        ' exists in Samples, then whether Mech already holds a test for it.
        If e.KeyCode = Keys.Enter Then
            Dim i = Me.MechBindingSource.Find("SampleIX", cboSampleGoTo.Text)
            If i = -1 Then
                Dim SampleIX As String = cboSampleGoTo.Text
                ' Re-entering the sample already shown does nothing.
                If SampleIX = txtSampleIX.Text Then Exit Sub

                SQL = "SELECT SampleIX FROM Samples"
                ' Single quotes are doubled so a sample such as O'1 stays one SQL string literal.
                SQL &= " WHERE SampleIX='" & Replace(SampleIX, "'", "''") & "'"

                tmp = LookupString(SQL)
                If tmp = "" Then
                    Msg = "Sample " & SampleIX & " is not Registered.  Please check your typing."
                    MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Go To Sample: It does not exist.")
                    Exit Sub
                End If


                SQL = "SELECT SampleIX from Mech WHERE SampleIX='" & Replace(SampleIX, "'", "''") & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then

                    Msg = "No Mechanical Analysis has been saved for Sample " & SampleIX & " as yet."
                    Msg = Msg & " Would You like to enter the Data now?"
                    If MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Enter Test Results?") = MsgBoxResult.Yes Then
                        ' A blank current row is reused, and a new row is added only when the
                        ' current one already has a sample.
                        If txtSampleIX.Text > "" Then AddNewRow(MechBindingSource)
                        Me.txtSampleIX.Text = SampleIX
                        StatusBarSet("Added New Mech for Sample " & SampleIX)
                    End If

                Else
                    If txtSampleIX.Text = "" Then Me.MechBindingSource.CancelEdit()
                    gWhere = "SampleIX='" & Replace(SampleIX, "'", "''") & "'"
                    ' LoadDataExt adds the matching Mech row to those already loaded, so Find can
                    ' then locate it.
                    LoadDataExt()
                    StatusBarSet("Loaded Existing Mech for Sample " & SampleIX & " from Database.")
                    i = Me.MechBindingSource.Find("SampleIX", SampleIX)
                    Me.MechBindingSource.Position = i
                End If
                Exit Sub
            Else
                If txtSampleIX.Text = "" Then Me.MechBindingSource.CancelEdit()
                Me.MechBindingSource.Position = i
            End If
        End If
L0:     Exit Sub

L1:     Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name.ToString
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        On Error GoTo L1


        If fLoading Then Exit Sub

        Dim i = Me.MechBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        If i = -1 Then
            If cboSampleGoTo.Text > "" Then
                ' The tester is kept across AddNewRow, since the new row would otherwise show it
                ' blank.
                tmp = cboTester.Text
                If txtSampleIX.Text > "" Then AddNewRow(MechBindingSource)
                txtSampleIX.Text = cboSampleGoTo.Text
                If tmp > "" Then cboTester.Text = tmp
                MsgBox("Added New Test for Sample " & txtSampleIX.Text, MsgBoxStyle.Information, "New Mech Test.")
                ' Puts a non-zero value in the box Recalc divides by; Recalc exits early when that
                ' value is 0.
                txtRet00425.Text = "100" ' force calulations
            End If
            Exit Sub
        End If

        ' Discards an unused blank row before moving to the found one.
        If txtSampleIX.Text = "" Then Me.MechBindingSource.CancelEdit()
        Me.MechBindingSource.Position = i
L0:     Exit Sub

L1:     Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name.ToString
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub MechBindingSource_DataError(ByVal sender As Object, ByVal e As BindingManagerDataErrorEventArgs) Handles MechBindingSource.DataError
        Msg = e.Exception.ToString()
        Msg = Msg & vbLf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, MsgBoxStyle.Information, "MechBindingSource_DataError")
    End Sub

    Private Sub BindingNavigatorMove(ByVal sender As Object, ByVal e As EventArgs) Handles BindingNavigatorMovePreviousItem.Click, BindingNavigatorMoveFirstItem.Click, BindingNavigatorAddNewItem.Click
        ' Runs before the navigator acts, so an unused blank row is not left behind.
        If txtSampleIX.Text = "" Then Me.MechBindingSource.CancelEdit()
    End Sub

    Private Sub Entering(ByVal sender As Object, ByVal e As EventArgs) Handles txtPass02000.Enter, txtPass00425.Enter, txtPass00425.Enter, txtRet00250.Enter, txtRet00150.Enter, txtRet00075.Enter
        Debug.Print("Entering " & sender.ToString)
        CtlValue = sender.ToString()
    End Sub

    Private Sub Leaving(ByVal sender As Object, ByVal e As EventArgs) Handles txtPass02000.Leave, txtPass00425.Leave, txtRet00425.Leave, txtRet00250.Leave, txtRet00150.Leave, txtRet00075.Leave
        Debug.Print("Leaving " & sender.ToString)
        Recalc(True)
    End Sub

    Private Sub Data_Modified(ByVal sender As Object, ByVal e As EventArgs) Handles txtPass02000.ModifiedChanged, txtPass00425.ModifiedChanged, txtRet00250.ModifiedChanged, txtRet00150.ModifiedChanged, txtRet00075.ModifiedChanged
        BindNavSaveItem.Enabled = True
        ' Resetting Modified lets the next edit raise ModifiedChanged again and re-enable Save.
        ' The property is reached late-bound through Object.
        sender.modified = False
    End Sub
    ''' <summary>
    ''' Masses retained on 0.250, 0.150 and 0.075 mm are cumulative, and txtRet00425 is the total,
    ''' copied to txtRetPan. SS values are each fraction's share of that total. For total 100 and
    ''' retained 20, 50 and 80, they are 20, 30, 30 and 20. SM scales these by Pass0.425/Pass2. With
    ''' passing 90 and 60, Ratio is 0.6667, so SM is 33.33, 13.33, 20, 20 and 13.33, summing to 100.
    ''' With All, passing becomes 48, 30 and 12, and GM becomes 3 - 0.9 - 0.6 - 0.12 = 1.38.
    ''' </summary>
    Private Sub Recalc(ByVal All As Boolean)
        On Error GoTo L2

        ' Any missing retained mass clears every derived box instead of showing partial results.
        If txtRet00250.Text = "" Or txtRet00150.Text = "" Or txtRet00075.Text = "" Then
            ClearResults()
            Exit Sub
        End If

        Dim RetPan As Double = Val(txtRet00425.Text)
        ' A zero or non-numeric total leaves earlier results untouched and avoids dividing by
        ' zero.
        If RetPan = 0 Then Exit Sub
        txtRetPan.Text = txtRet00425.Text

        Dim Ret25 As Double = Val(txtRet00250.Text)
        Dim Ret15 As Double = Val(txtRet00150.Text)
        Dim Ret075 As Double = Val(txtRet00075.Text)

        Dim Pass2 As Double = Val(txtPass02000.Text) / 100
        Dim Pass04 As Double = Val(txtPass00425.Text) / 100

        Dim SS25 As Double = Ret25 / RetPan
        Dim SS15 As Double = (Ret15 - Ret25) / RetPan
        Dim SS075 As Double = (Ret075 - Ret15) / RetPan
        Dim SSPan As Double = (RetPan - Ret075) / RetPan


        txtSS00250.Text = Math.Round(100 * SS25, 2)
        txtSS00150.Text = Math.Round(100 * SS15, 2)
        txtSS00075.Text = Math.Round(100 * SS075, 2)
        txtSSPan.Text = Math.Round(100 * SSPan, 2)

        Dim Ratio As Double

        ' Without both passing percentages only the SS values can be shown, and the SM, passing
        ' and GM boxes keep their old values.
        If Pass04 = 0 Or Pass2 = 0 Then GoTo L1

        Ratio = Pass04 / Pass2

        Dim SM425 As Double = 1 - Ratio
        Dim SM25 As Double = SS25 * Ratio
        Dim SM15 As Double = SS15 * Ratio
        Dim SM075 As Double = SS075 * Ratio
        Dim SMPan As Double = SSPan * Ratio

        txtSM00425.Text = Math.Round(100 * SM425, 2)
        txtSM00250.Text = Math.Round(100 * SM25, 2)
        txtSM00150.Text = Math.Round(100 * SM15, 2)
        txtSM00075.Text = Math.Round(100 * SM075, 2)
        txtSMPan.Text = Math.Round(100 * SMPan, 2)

        If Not All Then GoTo L1

        Dim Pass25 As Double = Pass04 * (1 - Ret25 / RetPan)
        Dim Pass15 As Double = Pass04 * (1 - Ret15 / RetPan)
        Dim Pass075 As Double = Pass04 * (1 - Ret075 / RetPan)

        txtPass00250.Text = Math.Round(100 * Pass25, 2)
        txtPass00150.Text = Math.Round(100 * Pass15, 2)
        txtPass00075.Text = Math.Round(100 * Pass075, 2)

        Dim GM As Double
        GM = 3.0 - Pass2 - Pass04 - Pass075
        txtGM.Text = VB6.Format(GM, "#0.00")

L1:     ErrMsg = ""
        Exit Sub

L2:     Hed = "Error in Sub Recalc in " & Me.Name.ToString
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L1
        Resume
    End Sub

    Public Sub ClearResults()
        txtSS00250.Text = ""
        txtSS00150.Text = ""
        txtSS00075.Text = ""
        txtSSPan.Text = ""
        txtSM00425.Text = ""
        txtSM00250.Text = ""
        txtSM00150.Text = ""
        txtSM00075.Text = ""
        txtSMPan.Text = ""
        txtPass00250.Text = ""
        txtPass00150.Text = ""
        txtPass00075.Text = ""
        txtGM.Text = ""
    End Sub

    Private Sub cmdGetSieve_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdGetSieve.Click
        Dim Pass2 As Double
        Dim Pass04 As Double

        SQL = "SELECT Pass02000 FROM Sieve WHERE SampleIX='" & Replace(txtSampleIX.Text, "'", "''") & "'"
        Pass2 = LookupValue(SQL, -1)

        SQL = "SELECT Pass00425 FROM Sieve WHERE SampleIX='" & Replace(txtSampleIX.Text, "'", "''") & "'"
        Pass04 = LookupValue(SQL, -1)


        If Pass2 = -1 And Pass04 = -1 Then
            Msg = "Sieve Analysis for SampleIX='" & txtSampleIX.Text & "' does not exist."
            Msg = Msg & vbLf & "Either enter a Sieve Analysis for this Sample and try again, or type in the adjacent values."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "No Sieve Analysis Values")
        ElseIf txtPass02000.Text = "" And txtPass00425.Text = "" Then
            txtPass02000.Text = Math.Round(Pass2, 2)
            txtPass00425.Text = Math.Round(Pass04, 2)
        ElseIf (Val(txtPass02000.Text) = Math.Round(Pass2, 2)) And (Val(txtPass00425.Text) = Math.Round(Pass04, 2)) Then
            Msg = "Your values are already correct."
            MsgBox(Msg, MsgBoxStyle.Information, "Got Sieve Analysis Values")
        Else
            Msg = ""
            ' Each mismatch line starts with a line feed and "and ". Mid(Msg, 6) strips those five
            ' characters from the first line, so the prompt reads "replace 85 with 90 for 2 mm
            ' sieve and ...".
            If Val(txtPass02000.Text) <> Math.Round(Pass2, 2) Then Msg = vbLf & "and " & txtPass02000.Text & " with " & Math.Round(Pass2, 2) & " for 2 mm sieve"
            If Val(txtPass00425.Text) <> Math.Round(Pass04, 2) Then Msg = Msg & vbLf & "and " & txtPass00425.Text & " with " & Math.Round(Pass04, 2) & " for 0.425 mm sieve"
            Msg = "Would you like to replace " & vbLf & Mid(Msg, 6) & "?"
            If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Replace Sieve Analysis Values?") Then
                txtPass02000.Text = Math.Round(Pass2, 2)
                txtPass00425.Text = Math.Round(Pass04, 2)
            End If
        End If
        ' Save is enabled and Recalc runs whatever branch was taken, including when no sieve data
        ' was found.
        BindNavSaveItem.Enabled = True
        Recalc(True)
    End Sub

    Private Sub frmTestMech_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Deactivate
        Call SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub cmdRecalculate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdRecalculate.Click
        Recalc(True)
        BindNavSaveItem.Enabled = True
    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub
    ''' <summary>
    ''' Starts from an empty Mech table, so only the rows chosen by gWhere are shown afterwards.
    ''' </summary>
    Public Sub LoadData()
        On Error GoTo L0

        fLoading = True
        Me.LabbieDataSet2.Mech.Clear()
        LoadDataExt()

        Exit Sub
L0:     ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData in " & Me.Name.ToString)
        Exit Sub

    End Sub

    ''' <summary>
    ''' Fills Mech with the rows that match gWhere, or with every row when gWhere is empty. It adds
    ''' to rows already loaded, which is why LoadData clears the table first when a fresh set is
    ''' wanted.
    ''' </summary>
    Public Sub LoadDataExt()
        On Error GoTo L1

        Msg = "Please copy (use Ctrl+Insert) and forward error message along with the Log file to the developers at support@labdesk.example"

        fLoading = True

        SQL = "SELECT * FROM Mech"
        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere

        Dim Adapter = New OleDbDataAdapter(SQL, ConStr)
        Adapter.Fill(Me.LabbieDataSet2.Mech)
        Adapter = Nothing
        fLoading = False


L0:     Exit Sub

L1:     ErrMsg = ErrorToString()
        ' Row errors in the data set are gathered before the message is shown.
        GetDataSetErrors(Me.LabbieDataSet2)
        MsgBox(ErrMsg & "" + vbLf + vbLf & "Error caused by data corruption. " & Msg, MsgBoxStyle.Exclamation, "Error in Sub LoadDataExt in " & Me.Name.ToString)
        Resume L0
        Resume

    End Sub

End Class
