' Records one asphalt binder test per sample: four entered masses give the binder mass and binder
' percentage, and the rows are saved through a typed dataset table adapter. Load clears the
' AsphaltBinder table, starts a blank row, and fills the tester list and a list of recent
' job-type-4 samples that have no binder row yet. Choosing or typing a sample in cboSampleGoTo
' does one of three things: it moves to a row already in the table, it pulls the saved row from
' the database through gWhere and LoadDataExt, or it starts a new row with that number. fLoading
' is raised during loads, saves and closes so that SelectedIndexChanged ignores combo changes made
' by code. Calculated stops a recalculation each time focus leaves a field that was not edited.
Option Compare Text
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Public Class frmAsphaltBinder
    ''' <summary>
    ''' True while code is filling or changing bound data; cboSampleGoTo_SelectedIndexChanged exits
    ''' while it is set.
    ''' </summary>
    Dim fLoading As Boolean
    ''' <summary>
    ''' Cleared by any edit of an input mass and set by Calculate, so Data_Leave recalculates only
    ''' after a change.
    ''' </summary>
    Dim Calculated As Boolean = False
    Dim Method As Integer
    ''' <summary>
    ''' Passed to the window-state helpers and shown in the caption; on close it also sets the
    ''' suffix of the InUse registry key, which is added only when above 1.
    ''' </summary>
    Dim myFormNo As Integer = 0

    Private Sub form_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        SetWindowState(Me, FormWindowState.Normal, "", myFormNo)
        Me.Text = Parse(Me.Text, ":") & ": " & CStr(myFormNo) & " - " & txtSampleIX.Text
        ' Enables the main search button and points the shared search globals at this form's
        ' tests.
        MDImain.tsbSearch.Enabled = True
        gSearch = "Search " & Me.Text
        gSearchType = "Tests" 'Set the search sub-type
        ' Activation ends any loading phase, so combo selections made by the user from here on are
        ' handled.
        fLoading = False
    End Sub

    Private Sub form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo L1
        ' ErrMsg is set before each stage so the error handler can report which stage failed.
        ErrMsg = "Loading data"
        AsphaltBinderTableAdapter.Connection.ConnectionString = ConStr
        Me.LabbieDataSet2.AsphaltBinder.Clear()

        ErrMsg = "Setting Default Values"
        SQL = "SELECT DISTINCT Tester FROM AsphaltSieve"
        ' Offers only testers seen in AsphaltSieve within the last 91 days, as an Access # date
        ' literal.
        SQL = SQL & " WHERE TestDate>#" & VB6.Format(Today.AddDays(-91), "dd mmm yyyy") & "#"
        SQL = SQL & " ORDER BY Tester"
        SetComboDataList(cboTester, SQL)

        ErrMsg = "Adding Default Record"
        ' Starts a blank pending row so the form opens ready for entry; its SampleIX is empty,
        ' which the CancelEdit checks elsewhere rely on.
        AsphaltBinderBindingSource.AddNew()
        ' Raised before the sample list is filled and its selection cleared, so the
        ' SelectedIndexChanged events that this raises are ignored.
        fLoading = True
        SQL = "SELECT Samples.SampleIX FROM Jobs"
        SQL = SQL & " INNER JOIN (Samples LEFT JOIN AsphaltBinder ON Samples.SampleIX = AsphaltBinder.SampleIX)"
        SQL = SQL & " ON Jobs.JobID = Samples.JobID WHERE ((AsphaltBinder.SampleIX) Is Null)"
        ' The LEFT JOIN with Is Null keeps only samples with no AsphaltBinder row yet, limited to
        ' job type 4 and samples made in the last two months.
        SQL = SQL & " AND ((Samples.DateMade)> #" & VB6.Format(Today.AddMonths(-2), "yyyy-mm-dd") & "#) AND ((Jobs.JobType)=4)"
        SQL = SQL & " ORDER BY Samples.SampleIX"
        SetComboDataList(cboSampleGoTo, SQL)
        cboSampleGoTo.SelectedIndex = -1
        ' The tester defaults to the value saved at the last close, falling back to gUser.
        cboTester.Text = GetSetting("Labbie", Me.Name, "Tester", gUser)
        ' Save stays off until a field is edited or Calculate runs.
        BindNavSaveItem.Enabled = False

L0:
        ErrMsg = ""
        fLoading = False
        Cursor.Current = Cursors.Default
        Exit Sub
L1:
        Hed = "Error in Sub form_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, vbExclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub form_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        On Error GoTo L1
        gReportType = ""
        ' Remembers a non-empty tester name for the next time the form loads.
        If cboTester.Text > "" Then SaveSetting("Labbie", Me.Name, "Tester", cboTester.Text)
L0:
        ErrMsg = ""
        Exit Sub
L1:
        Hed = "Error in Sub form_Closing in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        fLoading = True
        ' Drops a pending row that never received a sample number before the form closes.
        If txtSampleIX.Text = "" Then AsphaltBinderBindingSource.CancelEdit()
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If SaveAllOK() Then
            fLoading = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only after the table adapter update succeeds. It returns False if the user goes
    ''' back to enter a sample number or if any step fails. Every path resets fLoading to False at
    ''' L1.
    ''' </summary>
    Function SaveAllOK() As Boolean
        On Error GoTo L2
        Dim Ans As MsgBoxResult
        fLoading = True

        ErrMsg = "Starting Function SaveAllOK"
        If txtSampleIX.Text = "" Then
            Msg = "No Sample Number!"
            Msg = Msg & vbLf & "Do you want to Cancel the Save so that you can choose a Sample Number? "
            Msg = Msg & vbLf & "Click 'No' to lose this Sample's data, and save anything else."
            Ans = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                "Cancel Save due to lack of Sample Number?")
            If Ans = MsgBoxResult.Yes Then
                SaveAllOK = False
                ' Skips the update, so nothing is saved and the caller keeps the form open.
                GoTo L1
            Else
                ' The user chose No, so the unnumbered row is discarded and any other changed rows
                ' are still saved below.
                AsphaltBinderBindingSource.CancelEdit()
            End If
        End If
        ' Pushes the focused control's text into its binding before the row edit is ended.
        Me.Validate()

        ErrMsg = "SieveBindingSource.EndEdit"
        ' Runs before EndEdit so that whatever it writes is part of the committed row.
        WriteBoundValues(AsphaltBinderBindingSource)
        AsphaltBinderBindingSource.EndEdit()

        ErrMsg = "SieveTableAdapter.Update"
        ' Update writes every changed row in the table, not only the current one.
        AsphaltBinderTableAdapter.Update(Me.LabbieDataSet2.AsphaltBinder)

        SaveAllOK = True
L1:
        ErrMsg = ""
        fLoading = False
        Exit Function
L2:

        Hed = "Failed to Save - Function SaveAllOK in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        SaveAllOK = False
        Resume L1
        Resume
    End Function

    Private Sub BindNavSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindNavSaveItem.Click
        If SaveAllOK() Then BindNavSaveItem.Enabled = False
    End Sub

    Private Sub BindingNavigatorMove(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click, _
        BindingNavigatorMoveFirstItem.Click, BindingNavigatorMovePreviousItem.Click
        ' Discards an unnumbered pending row when these navigator buttons are clicked.
        If txtSampleIX.Text = "" Then AsphaltBinderBindingSource.CancelEdit()
    End Sub

    Private Sub cboSampleGoTo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSampleGoTo.KeyDown
        Dim Ans As MsgBoxResult
        Dim SampleNo As String
        Dim sResult As String

        On Error GoTo L1
        ' Down arrow joins the keyboard chain that continues through the txtSampleIX and cboTester
        ' handlers.
        If e.KeyCode = Keys.Down Then
            cboTester.Focus()
            Exit Sub
        End If

        If e.KeyCode <> Keys.Enter Then Exit Sub
        Dim iPosition As Integer
        ' Find searches only rows already in the dataset table; -1 means the sample is not loaded.
        iPosition = AsphaltBinderBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        If iPosition = -1 Then 'No match
            SampleNo = cboSampleGoTo.Text
            ' Typing the sample already shown does nothing.
            If SampleNo = txtSampleIX.Text Then Exit Sub
            SQL = "SELECT SampleIX FROM Samples"
            ' Single quotes are doubled so that a number such as O'B becomes the literal 'O''B'.
            SQL = SQL & " WHERE SampleIX='" & Replace(SampleNo, "'", "''") & "'"
            tmp = LookupString(SQL)
            ' An empty lookup result is treated as an unregistered sample.
            If tmp = "" Then
                Msg = "Sample " & SampleNo & " is not Registered.  Please check your typing."
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Can't Go To Sample: It does not exist.")
            Else
                SQL = "SELECT SampleIX from AsphaltBinder WHERE SampleIX='" & Replace(SampleNo, "'", "''") & "'"
                tmp = LookupString(SQL)
                If tmp = "" Then
                    Msg = "No Asphalt Binder result has been saved for Sample " & SampleNo & " as yet."
                    Msg = Msg & " Would You like to enter the Data now?"
                    Ans = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                    "Enter Test Results?")
                    If Ans = MsgBoxResult.Yes Then
                        ' A row that already has a sample gets a new row started after it; an
                        ' unnumbered current row is reused instead.
                        If txtSampleIX.Text > "" Then
                            AddNewRow(AsphaltBinderBindingSource)
                        End If
                        txtSampleIX.Text = SampleNo
                        sResult = "Added New AsphaltBinder for Sample " & SampleNo
                        StatusBarSet(sResult)
                    End If
                Else
                    ' The blank row is dropped, the saved row is appended to the table without
                    ' clearing it, and Find then locates that row so the form can move to it.
                    If txtSampleIX.Text = "" Then AsphaltBinderBindingSource.CancelEdit()
                    ' gWhere is a shared global that LoadDataExt reads when it builds its query.
                    gWhere = "SampleIX='" & Replace(SampleNo, "'", "''") & "'"
                    LoadDataExt()
                    sResult = "Loaded Existing AsphaltBinder for Sample " & SampleNo & " from Database."
                    StatusBarSet(sResult)
                    Dim Position As Integer
                    Position = AsphaltBinderBindingSource.Find("SampleIX", SampleNo)
                    AsphaltBinderBindingSource.Position = Position
                End If
            End If
        Else
            If txtSampleIX.Text = "" Then AsphaltBinderBindingSource.CancelEdit()
            AsphaltBinderBindingSource.Position = iPosition
        End If
L0:
        Exit Sub
L1:
        Hed = "Error in Sub cboSampleGoTo_KeyDown in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub cboSampleGoTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSampleGoTo.SelectedIndexChanged
        On Error GoTo L1
        ' Ignores selection changes made while the list is filled or rows are loaded or saved.
        If fLoading Then Exit Sub
        If cboSampleGoTo.Text = "" Then Exit Sub
        Dim iPosition As Integer
        iPosition = AsphaltBinderBindingSource.Find("SampleIX", cboSampleGoTo.Text)
        If iPosition = -1 Then 'No match
            ' The tester is kept across AddNewRow and put back afterwards, so a tester already
            ' chosen carries over to the new row.
            tmp = cboTester.Text
            If txtSampleIX.Text > "" Then AddNewRow(AsphaltBinderBindingSource)
            txtSampleIX.Text = cboSampleGoTo.Text
            If tmp > "" Then cboTester.Text = tmp
            MsgBox("Added New Test for Sample " & txtSampleIX.Text, MsgBoxStyle.Information, _
            "New Asphalt Binder Test.")
        Else
            If txtSampleIX.Text = "" Then AsphaltBinderBindingSource.CancelEdit()
            AsphaltBinderBindingSource.Position = iPosition
        End If
L0:
        Exit Sub
L1:
        Hed = "Error in Sub cboSampleGoTo_SelectedIndexChanged in " & Me.Name
        Msg = ErrorToString()
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub SieveBindingSource_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs)
        Msg = e.Exception.ToString()
        Msg = Msg & vbLf & "on Sample " & txtSampleIX.Text
        MsgBox(Msg, vbInformation, "SieveBindingSource_DataError")
    End Sub

    Private Sub Data_ModifiedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassSampA.ModifiedChanged, _
        txtMassSampB.ModifiedChanged, txtMassTubeC.ModifiedChanged, txtTube.ModifiedChanged, txtMassTubeD.ModifiedChanged
        ' ModifiedChanged fires when Modified becomes True; setting it back to False lets the next
        ' edit raise the event again.
        BindNavSaveItem.Enabled = True
        sender.modified = False
    End Sub

    Private Sub Data_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassSampA.TextChanged, _
        txtMassSampB.TextChanged, txtMassTubeC.TextChanged, txtTube.TextChanged, txtMassTubeD.TextChanged
        ' Any edit of an input mass marks the results as stale.
        Calculated = False
    End Sub

    Private Sub Data_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMassSampA.Leave, _
        txtMassSampB.Leave, txtMassTubeC.Leave, txtTube.Leave, txtMassTubeD.Leave
        If Calculated Then Exit Sub
        Calculate()
    End Sub

    Private Sub cmdRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecalc.Click
        Calculate()
    End Sub

    ''' <summary>
    ''' Each step reads the rounded text of the step before it. Example: A=1200, B=1100, C=50, D=62
    ''' gives E=12, X=1112, Y=88 and a binder content of 88/1200*100 = 7.333. Val reads blank or
    ''' non-numeric text as 0.
    ''' </summary>
    Sub Calculate()
        Dim Mass(11) As Double
        Dim Percent(11) As Double
        On Error GoTo L1
        txtMassMatE.Text = Math.Round(Val(txtMassTubeD.Text) - Val(txtMassTubeC.Text), 3).ToString 'e = d - c
        txtMassSampX.Text = Math.Round(Val(txtMassSampB.Text) + Val(txtMassMatE.Text), 3).ToString 'x = b + e
        txtMassBinderY.Text = Math.Round(Val(txtMassSampA.Text) - Val(txtMassSampX.Text), 3).ToString 'y = a - x
        ' A zero or blank mass A leaves the percentage blank instead of dividing by zero.
        If Val(txtMassSampA.Text) <> 0 Then
            txtPercBinder.Text = Math.Round(Val(txtMassBinderY.Text) / Val(txtMassSampA.Text) * 100, 3).ToString '%Binder = y / a * 100
        Else
            txtPercBinder.Text = ""
        End If
        Calculated = True
        ' The derived fields changed, so the record can be saved.
        BindNavSaveItem.Enabled = True
L0:
        Exit Sub
L1:
        Hed = "Error in Sub Calculate in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    Private Sub form_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        ' Stores the window state that SetWindowState restores when the form is activated again.
        SaveWindowState(Me, "", myFormNo)
    End Sub

    Private Sub txt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSampleIX.KeyPress, txtTube.KeyPress, _
        txtMassSampA.KeyPress, txtMassSampB.KeyPress, txtMassTubeC.KeyPress, txtMassTubeD.KeyPress, cboSampleGoTo.KeyPress, cboTester.KeyPress, dtpTested.KeyPress
        ' Chr(13) is Enter; marking it handled stops the beep, while the KeyDown handlers move
        ' focus.
        If e.KeyChar = Chr(13) Then
            'Supresses beeping when press 'Enter' key
            e.Handled = True
        End If
    End Sub

    Private Sub txtSampleIX_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSampleIX.KeyDown
        If e.KeyCode = Keys.Up Then cboSampleGoTo.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then cboTester.Focus()
    End Sub

    Private Sub cboTester_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTester.KeyDown
        If e.KeyCode = Keys.Up Then txtSampleIX.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then dtpTested.Focus()
    End Sub

    ''' <summary>
    ''' Only Enter moves on from the date picker, because its arrow keys change the date.
    ''' </summary>
    Private Sub dtpTested_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpTested.KeyDown
        If e.KeyCode = Keys.Up Then cboTester.Focus()
        If e.KeyCode = Keys.Enter Then txtMassSampA.Focus()
    End Sub

    Private Sub txtMassSampA_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMassSampA.KeyDown
        If e.KeyCode = Keys.Up Then dtpTested.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then txtMassSampB.Focus()
    End Sub
    Private Sub txtMassSampB_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMassSampB.KeyDown
        If e.KeyCode = Keys.Up Then txtMassSampA.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then txtTube.Focus()
    End Sub
    Private Sub txtTube_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTube.KeyDown
        If e.KeyCode = Keys.Up Then txtMassSampB.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then txtMassTubeC.Focus()
    End Sub

    Private Sub txtMassTubeC_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMassTubeC.KeyDown
        If e.KeyCode = Keys.Up Then txtTube.Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then txtMassTubeD.Focus()
    End Sub

    Private Sub txtMassTubeD_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMassTubeD.KeyDown
        If e.KeyCode = Keys.Up Then txtMassTubeC.Focus()
        ' The last input field moves focus to Recalc and calculates at once.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then cmdRecalc.Focus() : Calculate()
    End Sub

    Private Sub frmAsphaltBinder_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        On Error GoTo L1
        ' Removes the InUse registry value; the key is the form name, with myFormNo appended only
        ' when it is above 1.
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
L0:
        ErrMsg = ""
        Exit Sub
L1:
        Hed = "Error in Sub frmAsphaltBinder_FormClosed in " & Me.Name
        Msg = ErrorToString()
        ' On error 5 the message also names the registry key and value involved.
        If Err.Number = 5 Then Msg = Msg + vbLf + "Labbie " + Me.Name & myFormNo & " InUse"
        MsgBox(Msg, MsgBoxStyle.Exclamation, Hed)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Clears the table first, so the query results replace its contents instead of being added to
    ''' them.
    ''' </summary>
    Sub LoadData()
        On Error GoTo L0
        fLoading = True
        Me.LabbieDataSet2.AsphaltBinder.Clear()
        LoadDataExt()
L1:
        Exit Sub
L0:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadData")
        Resume L1
        Resume
    End Sub

    ''' <summary>
    ''' Fills the AsphaltBinder table from a SELECT filtered by gWhere; with gWhere empty it loads
    ''' every row. Fill adds to whatever the table already holds, and fLoading is reset on both the
    ''' success path and the error path.
    ''' </summary>
    Sub LoadDataExt()
        On Error GoTo L1
        fLoading = True
        SQL = "SELECT * FROM AsphaltBinder"
        ' gWhere is inserted as it stands, so callers must double any quotes themselves, as
        ' cboSampleGoTo_KeyDown does.
        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere

        Dim DBAdapter As New System.Data.OleDb.OleDbDataAdapter(SQL, ConStr)
        DBAdapter.Fill(Me.LabbieDataSet2.AsphaltBinder)
        DBAdapter = Nothing

L0:
        fLoading = False
        Exit Sub
L1:
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub LoadDataExt in " & Me.Name)
        Resume L0
        Resume
    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        ' Keeps the caption in step with the sample number, using the same expression as
        ' form_Activated.
        Me.Text = Parse(Me.Text, ":") & ": " & CStr(myFormNo) & " - " & txtSampleIX.Text
    End Sub
End Class
