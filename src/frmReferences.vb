' Maintains the program's reference-number formats for clients, projects, batches, cubes, cost
' centres and samples, working on the designer data set LabbieDataSet2. On load, table adapters
' fill Setup, Clients and RefNumbers. The first client's ClientIX and the first Setup row's
' ProjectRef are cached so each edit can preview a reference through RefFormat. Two in-memory
' lookup tables feed the grids' combo columns, and the tab-change handler keeps the radio buttons,
' the Next/Previous buttons and the shared RefNumbers filter in step. Save and OK commit the
' binding edits and write Setup and RefNumbers back. Option Compare Text makes every =, > and
' Select Case string test in this file ignore case.
Option Compare Text

Partial Public Class frmReferences


     ' Variables used by this form:
     '   bDataSet    Data set for dgcResetWhen1.DataCombo DataSource
     '----------------------------------------------------------

    Private CharacterMid As String
    Private replaced As String
    Private result As String
    Private Where1 As String
    Private Where2 As String
    Private Where As String
    Private Where3 As String
    Private FullClientName As String
    Private withoutParts As String
    Private labbieDataSet1 As New Labbie.LabbieDataSet2
    ''' <summary>
    ''' Cached at load and passed to RefFormat for every example, so previews always use the first
    ''' client and the first project reference rather than a chosen one.
    ''' </summary>
    Private GetProjectRef1 As String = ""
    Private GetClient As String = ""
    Private ProjectFormat As String
    ''' <summary>
    ''' ProjectRef from the first Setup row; it stays Nothing when Setup is empty, which leaves
    ''' txtProjectFormat blank.
    ''' </summary>
    Private GetProject As String
    Private p As String
    Private flag As Boolean = False

    Private Sub frmReferences_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDImain.mnuViewResetColumnWidths.Enabled = False
        ' Restores the saved size and position each time the form is activated; SaveWindowState in
        ' Cancel, OK and Deactivate stores it under the same arguments.
        Call SetWindowState(Me, FormWindowState.Normal, "", 1)
    End Sub

    Private Sub frmReferences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        System.Windows.Forms.Cursor.Current = Cursors.AppStarting
        ' Must run first: the two blocks below read row 0 of Clients and Setup, and both stay
        ' unset when their table is empty.
        Call LoadSetUpReferences()

        'If clients exist get the first client ix.
        If Me.LabbieDataSet2.Clients.Count <> 0 Then
            Me.GetClient = Me.LabbieDataSet2.Clients.Item(0).ClientIX
        End If


        'If project data exists then get the first project ref
        If Me.LabbieDataSet2.Setup.Count <> 0 Then
            Me.GetProject = Me.LabbieDataSet2.Setup.Item(0).ProjectRef
        End If

        ' Setting Text raises txtProjectFormat_TextChanged, which calls RefFormat with GetClient,
        ' so GetClient has to be assigned before this line.
        txtProjectFormat.Text = Me.GetProject


        ' Together with the digit-only KeyPress filter in txtNoOfChars, this limits each count to
        ' a single digit from 0 to 9.
        txtNoOfLetters.MaxLength = 1
        txtNoOfNumbers.MaxLength = 1

        'If not started from the menu select the appropriate Tabs
        If Tab > "" Then
            ' Tab 5 is the default when no page caption matches Tab. The loop has no Exit For, so
            ' if two pages share a caption the last one wins, and the match ignores case.
            tabReferences.SelectTab(5)
            For I = 0 To tabReferences.TabPages.Count - 1
                If Tab = tabReferences.TabPages(I).Text Then
                    tabReferences.SelectTab(I)
                End If
            Next
            ' Cleared so a later open from the menu falls through to the default tab.
            Tab = ""
        End If

        ' Adds the ResetList and CentresList tables to bDataSet. A second call on the same form
        ' would raise a duplicate table name error, which the error handler shows as a message.
        Call CustomizeDataGridCombos()
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub LoadSetUpReferences()
        SetupTableAdapter.Connection.ConnectionString = ConStr
        ' The connection string is set before each Fill so that all three tables read from the
        ' database named by ConStr.
        SetupTableAdapter.Fill(Me.LabbieDataSet2.Setup)

        ClientsTableAdapter.Connection.ConnectionString = ConStr
        ClientsTableAdapter.Fill(Me.LabbieDataSet2.Clients)

        RefNumbersTableAdapter.Connection.ConnectionString = ConStr
        RefNumbersTableAdapter.Fill(Me.LabbieDataSet2.RefNumbers)

    End Sub

    Private Sub frmReferences_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Set up help using the F1 key
        Dim KeyCode As Short = e.KeyCode
        ' Integer division by 65536 shifts the modifier bits down: Shift+F1 gives KeyData &H10070,
        ' so Shift becomes 1; Control gives 2 and Alt gives 4.
        Dim Shift As Short = e.KeyData \ 65536
        Select Case KeyCode
            Case Keys.F1 : Call ShowHelp(Me, "::/05.03 References.htm")
        End Select
    End Sub

    ''' <summary>
    ''' Holds the ResetList and CentresList lookup tables for the form's lifetime. The two reset
    ''' combo columns share one table, and the sample centre combo uses the other.
    ''' </summary>
    Private bDataSet As New DataSet

    Public Sub CustomizeDataGridCombos()
        On Error GoTo Err_CustomizeDataGridCombo

        'Setup Resetlist DataTable for DataGridViewComboBoxColumn dgcResetWhen(1/2)
        bDataSet.Tables.Add("ResetList")
        bDataSet.Tables.Item("ResetList").Columns.Add("ResetAt", Type.GetType("System.Byte"))
        bDataSet.Tables.Item("ResetList").Columns.Add("Period", Type.GetType("System.String"))
        ' Value and caption pairs. Each loop pass takes two tokens, giving the rows (1, Year), (2,
        ' Month) and (3, Never), and the loop ends only once Parse has consumed R.
        Dim R As String = "1,Year,2,Month,3,Never"
        Dim Arr(1) As Object, Sep As String
        bDataSet.Tables.Item("ResetList").BeginLoadData()
        While R > ""
            Arr(0) = Val(Parse(R, ","))
            Arr(1) = Parse(R, ",")
            ' With True, LoadDataRow accepts each row at once, so the lookup rows never count as
            ' pending changes. BeginLoadData and EndLoadData bracket the inserts.
            bDataSet.Tables.Item("ResetList").LoadDataRow(Arr, True)
        End While
        bDataSet.Tables.Item("ResetList").EndLoadData()

        'Setup the combobox Data manually as doing it thru the designer doesn't work.
        With dgcResetWhen1
            .DataSource = bDataSet.Tables.Item("ResetList")
            ' The grid cells store the byte ResetAt and show Period. A stored value outside 1 to 3
            ' has no matching row, and the grid reports it through DataError.
            .ValueMember = "ResetAt"
            .DisplayMember = "Period"
            .ToolTipText = "Reset Cost Centre numbering every?"
        End With

        With dgcResetWhen2
            .DataSource = bDataSet.Tables.Item("ResetList")
            .ValueMember = "ResetAt"
            .DisplayMember = "Period"
            .ToolTipText = "Reset Sample numbering every?"
        End With

        'Setup Centres DataTable for DataGridViewComboBoxColumn dgcInCentre
        bDataSet.Tables.Add("CentresList")
        bDataSet.Tables("CentresList").Columns.Add("RefID", Type.GetType("System.Int32"))
        bDataSet.Tables("CentresList").Columns.Add("RefName", Type.GetType("System.String"))

        With dgcInCentre
            .DataSource = bDataSet.Tables.Item("CentresList")
            .ValueMember = "RefID"
            .DisplayMember = "RefName"
            .ToolTipText = "Cost Centre for this Sample type?"
        End With

Exit_CustomizeDataGridCombo:
        Exit Sub

Err_CustomizeDataGridCombo:
        MsgBox(ErrorToString, MsgBoxStyle.Exclamation, "Error in Sub CustomizeDataGridCombo in " & Me.Name)
        ' Every error in this routine ends here, so a failure partway through leaves whichever
        ' combos were already set up.
        Resume Exit_CustomizeDataGridCombo:
    End Sub

    ''' <summary>
    ''' Rebuilds the centre choices for the Samples grid from RefNumbers rows whose InCentre is
    ''' null, which are the rows shown as cost centres. As a side effect it leaves
    ''' RefNumbersBindingSource filtered to those rows, so the caller must reapply its own filter
    ''' afterwards.
    ''' </summary>
    Public Sub RefreshDataGridCombo()
        Dim Arr(1) As Object
        bDataSet.Tables.Item("CentresList").Clear()
        bDataSet.Tables.Item("CentresList").BeginLoadData()
        RefNumbersBindingSource.Filter = "InCentre is Null"
        For i = 0 To RefNumbersBindingSource.Count - 1
            ' Item(i) is a DataRowView of the filtered view, so i counts only rows that pass the
            ' filter.
            Arr(0) = RefNumbersBindingSource.Item(i)("RefID")
            Arr(1) = RefNumbersBindingSource.Item(i)("RefName")
            bDataSet.Tables.Item("CentresList").LoadDataRow(Arr, True)
        Next
        bDataSet.Tables.Item("CentresList").EndLoadData()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Call SaveWindowState(Me, "", 1)
        ' Closes without calling SaveAll, so edits not yet saved are not written to the database.
        Me.Close()
    End Sub

    Private Sub txtNoOfChars(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNoOfLetters.KeyPress, txtNoOfNumbers.KeyPress
        Select Case e.KeyChar
            Case "0"c To "9"c 'Keep digits
                e.Handled = False
            ' Only printable characters from space to DEL are suppressed. Backspace and other
            ' control characters below space fall through untouched, so editing keys still work,
            ' and characters above 127 also pass.
            Case " "c To "/"c, ":"c To Chr(127) 'If not a digit, then 'beep'
                e.Handled = True
        End Select
    End Sub

    Private Sub txtProjectFormat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtProjectFormat.KeyPress
        Select Case e.KeyChar
            ' Other characters pass; spaces are blocked only from typing, and pasted text does not
            ' raise KeyPress.
            Case " "c 'Don't allow spaces in CCC & PPP codes
                e.Handled = True
        End Select
    End Sub

    Private Sub GetClientReference()
        Dim cc, cl As String
        If Not IsDBNull(LabbieDataSet2.Setup(0).ClientRefNoOfNumbers) Then
            cc = LabbieDataSet2.Setup(0).ClientRefNoOfNumbers
        End If
        If Not IsDBNull(LabbieDataSet2.Setup(0).ClientRefNoOfLetters) Then
            cl = LabbieDataSet2.Setup(0).ClientRefNoOfLetters
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Call SaveWindowState(Me, "", 1)
        ' SaveAll calls AcceptChanges only after both Updates succeed. If HasChanges is still true
        ' on the next line, a step failed and the form stays open with the edits intact.
        Call SaveAll()
        If Me.LabbieDataSet2.HasChanges() Then Exit Sub
        Me.Close()
        ' Runs after Close so the main window's menus reflect the saved setup.
        MDImain.CustomiseMenus()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Call SaveAll()
    End Sub

    Private Sub SaveAll()
        On Error GoTo Err_SaveAll

        ' EndEdit pushes the row still being edited into the data set. Without it, the current
        ' row's change would be missing from Update.
        SetUpBindingSource.EndEdit()
        SetupTableAdapter.Update(Me.LabbieDataSet2.Setup)

        RefNumbersBindingSource.EndEdit()
        RefNumbersTableAdapter.Update(Me.LabbieDataSet2.RefNumbers)

        ' Reached only when both Updates succeed. Any error jumps to the handler first, skipping
        ' the remaining Update and this line.
        Me.LabbieDataSet2.AcceptChanges()

Exit_SaveAll:
        Exit Sub

Err_SaveAll:
        Msg = ErrorToString()
        ' This error is dismissed without a message, but it still ends the save early, so
        ' HasChanges stays true and OK keeps the form open.
        If Msg = "Object reference not set to an instance of an object." Then 'Do not trap Objects - Fields normally left blank!
            Resume Exit_SaveAll
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub SaveAll in " & Me.Name)
        Resume Exit_SaveAll
    End Sub

    Private Sub txtProjectFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjectFormat.TextChanged
        If txtProjectFormat.Text = "" Then Exit Sub
        ' Index 0 is passed for the sequence number; the current date and the cached client make
        ' up the rest of the preview.
        txtProjectExample.Text = RefFormat(0, txtProjectFormat.Text, Date.Now, GetClient, "")
    End Sub

    Private Sub txtBatchFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBatchFormat.TextChanged
        ' The batch preview embeds the current project example text, so it is only as current as
        ' txtProjectExample.
        txtBatchExample.Text = RefFormat(1, txtBatchFormat.Text, Date.Now, GetClient, txtProjectExample.Text)

        tmp = ""
        For Pos As Integer = 1 To txtBatchFormat.Text.Length
            Select Case Mid(txtBatchFormat.Text, Pos, 1)
                Case "'" 'Allow text between ' ' marks
                    ' Pos is the 1-based position of the opening quote, and IndexOf is 0-based, so
                    ' the search starts just after it. For "'AB'C", the opening quote is at Pos 1
                    ' and I = 3, so Pos becomes 4 (the closing quote) and Next resumes at the C.
                    ' AB is skipped.
                    I = txtBatchFormat.Text.IndexOf("'", Pos)
                    If I > 0 Then 'If no closing ' assume format argument
                        Pos = I + 1
                    End If
                ' Only A, C, M, P and Y and non-letters pass. For example, "CCC/BB##" reports 'BB'.
                Case "B", "E", "D" To "L", "N", "O", "Q" To "X", "Z" 'Letters that are not format arguments
                    tmp = tmp & Mid(txtBatchFormat.Text, Pos, 1)
            End Select
        Next
        If tmp > "" Then tmp = "Character(s) not part of the formula: '" & tmp & "'"
        ' When every character is valid, tmp stays empty and is passed as is.
        StatusBarSet(tmp)

    End Sub

    Private Sub txtCubeFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCubeFormat.TextChanged
        ' No client or project is passed, so cube previews show only the date-based and numeric
        ' parts of the format.
        txtCubeExample.Text = RefFormat(0, txtCubeFormat.Text, Date.Now, "", "")
    End Sub

    Private Sub txtBatchFormat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBatchFormat.KeyPress
        Dim R As String
        Select Case e.KeyChar
            Case " "c
                e.Handled = True
            Case "C"c, "c"c
                ' String.Contains is case-sensitive and ignores Option Compare Text, so only an
                ' existing uppercase CCC blocks another C or c. For "CCC-##", typing c is
                ' rejected.
                If txtBatchFormat.Text.Contains("CCC") Then e.Handled = True
            Case "p"c, "P"c
                If txtBatchFormat.Text.Contains("PPP") Then e.Handled = True
        End Select
        R = txtBatchFormat.Text
    End Sub

    Private Sub txtCubeFormat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCubeFormat.KeyPress
        Select Case e.KeyChar
            Case " "c
                e.Handled = True
        End Select
    End Sub


    Private Sub tbSetUpReferences_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tabReferences.SelectedIndexChanged
        'Set the radio buttons in all tabs to last selected values
        If IsDBNull(grpProjectResetMode.Tag) Then
            rdoProjYear.Checked = False
            rdoProjMonth.Checked = False
            rdoProjNeverRes.Checked = False
        ElseIf grpProjectResetMode.Tag = 1 Then
            rdoProjYear.Checked = True
            rdoProjMonth.Checked = False
            rdoProjNeverRes.Checked = False
        ElseIf grpProjectResetMode.Tag = 2 Then
            rdoProjMonth.Checked = True
            rdoProjYear.Checked = False
            rdoProjNeverRes.Checked = False
        ElseIf grpProjectResetMode.Tag = 3 Then
            rdoProjNeverRes.Checked = True
            rdoProjYear.Checked = False
            rdoProjMonth.Checked = False
        Else
            rdoProjYear.Checked = False
            rdoProjMonth.Checked = False
            rdoProjNeverRes.Checked = False

        End If

        If IsDBNull(grpBatchResetMode.Tag) Then
            rdoBatYear.Checked = False
            rdoBatMonth.Checked = False
            rdoBatNever.Checked = False
        ElseIf grpBatchResetMode.Tag = 1 Then
            rdoBatYear.Checked = True
            rdoBatMonth.Checked = False
            rdoBatNever.Checked = False
        ElseIf grpBatchResetMode.Tag = 2 Then
            rdoBatMonth.Checked = True
            rdoBatYear.Checked = False
            rdoBatNever.Checked = False
        ElseIf grpBatchResetMode.Tag = 3 Then
            rdoBatNever.Checked = True
            rdoBatYear.Checked = False
            rdoBatMonth.Checked = False
        Else
            rdoBatYear.Checked = False
            rdoBatMonth.Checked = False
            rdoBatNever.Checked = False
        End If

        If IsDBNull(grpCubeResetMode.Tag) Then
            rdoCubeYear.Checked = False
            rdoCubeMonth.Checked = False
            rdoCubeNever.Checked = False
        ElseIf grpCubeResetMode.Tag = 1 Then
            rdoCubeYear.Checked = True
            rdoCubeMonth.Checked = False
            rdoCubeNever.Checked = False
        ElseIf grpCubeResetMode.Tag = 2 Then
            rdoCubeMonth.Checked = True
            rdoCubeYear.Checked = False
            rdoCubeNever.Checked = False
        ElseIf grpCubeResetMode.Tag = 3 Then
            rdoCubeNever.Checked = True
            rdoCubeYear.Checked = False
            rdoCubeMonth.Checked = False
        Else
            rdoCubeYear.Checked = False
            rdoCubeMonth.Checked = False
            rdoCubeNever.Checked = False
        End If
        ' One binding source is shared. The Samples tab shows RefNumbers rows that have an
        ' InCentre, and every other tab shows rows without one. RefreshDataGridCombo must run
        ' before the NOT Null filter because it resets the filter itself.
        If tabReferences.SelectedTab Is tabClient Then
            cmdPrevious.Enabled = False
            cmdNext.Enabled = True
        ElseIf tabReferences.SelectedTab Is tabSamples Then
            cmdNext.Enabled = False
            cmdPrevious.Enabled = True
            RefreshDataGridCombo()
            RefNumbersBindingSource.Filter = "InCentre is NOT Null"
        Else
            cmdPrevious.Enabled = True
            cmdNext.Enabled = True
            RefNumbersBindingSource.Filter = "InCentre is Null"
        End If

        If txtBatchFormat.Text = "" Then Exit Sub
        ' Recomputed on each tab change so the batch preview picks up any project example edited
        ' on another tab. Date.Today carries no time of day, unlike the Date.Now used while
        ' typing.
        txtBatchExample.Text = RefFormat(1, txtBatchFormat.Text, Date.Today, GetClient, txtProjectExample.Text)

    End Sub

    Private Sub rdoBatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoBatYear.Click, rdoBatMonth.Click, rdoBatNever.Click
        If rdoBatYear.Checked Then
            ' Stored in the group Tag so the tab-change handler can restore the choice after
            ' switching tabs.
            grpBatchResetMode.Tag = 1 '"Y"
        ElseIf rdoBatMonth.Checked Then
            grpBatchResetMode.Tag = 2 '"M"
        ElseIf rdoBatNever.Checked Then
            grpBatchResetMode.Tag = 3 '"0"
        Else
            ' 0 is reached only when no button in the group is checked, and it makes the
            ' tab-change handler clear the group.
            grpBatchResetMode.Tag = 0 '" "
        End If
    End Sub

    Private Sub rdoCube_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoCubeYear.Click, rdoCubeMonth.Click, rdoCubeNever.Click
        If rdoCubeYear.Checked Then
            grpCubeResetMode.Tag = 1 '"Y"
        ElseIf rdoCubeMonth.Checked Then
            grpCubeResetMode.Tag = 2 '"M"
        ElseIf rdoCubeNever.Checked Then
            grpCubeResetMode.Tag = 3 '"0"
        Else
            grpCubeResetMode.Tag = 0 '" "
        End If
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        Dim Hlp As String = "::/05.03 References.htm"
        ' Matched against tab captions, not names, and ignoring case. An unknown caption shows
        ' diagnostics but still opens the base topic without an anchor.
        Select Case tabReferences.SelectedTab.Text
            Case "Client"
                Hlp = Hlp & "#ClientRef"
            Case "Project"
                Hlp = Hlp & "#ProjectRef"
            Case "Batch"
                Hlp = Hlp & "#CubeBatchRef"
            Case "Cube"
                Hlp = Hlp & "#CubeRef"
            Case "Cost Centres"
                Hlp = Hlp & "#CostCentresRef"
            Case "Samples"
                Hlp = Hlp & "#SampleRef"
            Case Else
                Msg = "Unknown Tab! Name: " & tabReferences.SelectedTab.Name
                Msg = Msg & vbLf & "Text: " & tabReferences.SelectedTab.Text
                Msg = Msg & vbLf & "Index: " & tabReferences.SelectedIndex
                Msg = Msg & vbLf & "(Press Ctrl+Insert to copy this message to the Clipboard)"
                MsgBox(Msg, MsgBoxStyle.Exclamation, "Labbie Program Error in Sub cmdHelp_Click in " & Me.Name & "!")

        End Select
        Call ShowHelp(Me, Hlp)
    End Sub

    ''' <summary>
    ''' Steps through the fixed order Client, Project, Batch, Cube, Cost Centres, Samples. Setting
    ''' SelectedTab also raises SelectedIndexChanged, which sets both buttons again; on Samples a
    ''' click changes nothing.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        If tabReferences.SelectedTab Is tabClient Then
            cmdPrevious.Enabled = True
            tabReferences.SelectedTab = tabProject
        ElseIf tabReferences.SelectedTab Is tabProject Then
            tabReferences.SelectedTab = tabBatch
        ElseIf tabReferences.SelectedTab Is tabBatch Then
            tabReferences.SelectedTab = tabCube
        ElseIf tabReferences.SelectedTab Is tabCube Then
            tabReferences.SelectedTab = tabCostCentres
        ElseIf tabReferences.SelectedTab Is tabCostCentres Then
            tabReferences.SelectedTab = tabSamples
            cmdNext.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Mirror of cmdNext_Click. On Client a click changes nothing.
    ''' </summary>
    Private Sub cmdPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrevious.Click
        If tabReferences.SelectedTab Is tabSamples Then
            cmdNext.Enabled = True
            tabReferences.SelectedTab = tabCostCentres
        ElseIf tabReferences.SelectedTab Is tabCostCentres Then
            tabReferences.SelectedTab = tabCube
        ElseIf tabReferences.SelectedTab Is tabCube Then
            tabReferences.SelectedTab = tabBatch
        ElseIf tabReferences.SelectedTab Is tabBatch Then
            tabReferences.SelectedTab = tabProject
        ElseIf tabReferences.SelectedTab Is tabProject Then
            tabReferences.SelectedTab = tabClient
            cmdPrevious.Enabled = False
        End If
    End Sub

    Private Sub frmReferences_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        ' Saves the window state whenever focus leaves the form, not only on close.
        Call SaveWindowState(Me, "", 1)
    End Sub


    Private Sub dgvCostCentres_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCostCentres.CellValueChanged
        On Error GoTo Err_dgvCostCentres_CellValueChange

        ' Only the column headed "Format" triggers a preview. The value is read from CurrentRow,
        ' the row being edited.
        If dgvCostCentres.Columns(e.ColumnIndex).HeaderText <> "Format" Then Exit Sub 'Do nothing
        If IsDBNull(dgvCostCentres.CurrentRow.Cells(e.ColumnIndex).Value) Then Exit Sub ' If Format is null - do nothing
        Dim fmt As String = dgvCostCentres.CurrentRow.Cells(e.ColumnIndex).Value  ' Get the last cell value changed
        If fmt = "" Then Exit Sub  ' If Format is non existant - do nothing
        Dim R As New Random
        Dim I As Integer = R.Next
        ' R.Next returns a non-negative Integer, and its 2nd to 4th digits become a sample
        ' sequence number: 10567 gives "056", and so 56. A one-digit value leaves tmp empty, CInt
        ' then fails, and the error handler shows the message.
        tmp = Mid(I.ToString, 2, 3)
        txtCentreExample.Text = RefFormat(CInt(tmp), fmt, Date.Now, GetClient, GetProject)

Exit_dgvCostCentres_CellValueChange:
        Exit Sub


Err_dgvCostCentres_CellValueChange:
        Msg = ErrorToString()
        If Msg = "Object reference not set to an instance of an object." Then 'Do not trap Objects - Fields normally left blank!
            Resume Exit_dgvCostCentres_CellValueChange:

        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub dgvCostCentres_CellValueChanged in " & Me.Name)
        Resume Exit_dgvCostCentres_CellValueChange:
    End Sub

    Private Sub dgvCostCentres_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCostCentres.RowEnter
        On Error GoTo Err_dgvCostCentres_RowEnter

        ' Column index 2 is taken as the Format column here, unlike the header-text test in
        ' CellValueChanged. e.RowIndex names the row being entered.
        If IsDBNull(dgvCostCentres.Rows(e.RowIndex).Cells(2).Value) Then Exit Sub  ' If Format is null - do nothing
        Dim fmt As String = dgvCostCentres.Rows(e.RowIndex).Cells(2).Value  ' Get the cell value changed

        If fmt = "" Then Exit Sub  ' If Format is non existant - do nothing
        Dim R As New Random
        Dim I As Integer = R.Next
        tmp = Mid(I.ToString, 2, 3)
        txtCentreExample.Text = RefFormat(CInt(tmp), fmt, Date.Now, GetClient, GetProject)

Exit_dgvCostCentres_RowEnter:
        Exit Sub

Err_dgvCostCentres_RowEnter:
        Msg = ErrorToString()
        If Msg = "Object reference not set to an instance of an object." Then 'Do not trap Objects - Fields normally left blank!
            Resume Exit_dgvCostCentres_RowEnter:
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub dgvCostCentres_RowEnter in " & Me.Name)
        Resume Exit_dgvCostCentres_RowEnter:
    End Sub

    Private Sub dgvSamples_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSamples.CellValueChanged
        On Error GoTo Err_dgvSamples_CellValueChange

        ' Same preview logic as the cost centre grid, with the result shown in the sample example
        ' box.
        If dgvSamples.Columns(e.ColumnIndex).HeaderText <> "Format" Then Exit Sub 'Do nothing
        If IsDBNull(dgvSamples.CurrentRow.Cells(e.ColumnIndex).Value) Then Exit Sub ' If Format is null - do nothing
        Dim fmt As String = dgvSamples.CurrentRow.Cells(e.ColumnIndex).Value  ' Get the last cell value changed
        If fmt = "" Then Exit Sub  ' If Format is non existant - do nothing
        Dim R As New Random
        Dim I As Integer = R.Next
        tmp = Mid(I.ToString, 2, 3)
        txtSampleExample.Text = RefFormat(CInt(tmp), fmt, Date.Now, GetClient, GetProject)

Exit_dgvSamples_CellValueChange:
        Exit Sub


Err_dgvSamples_CellValueChange:
        Msg = ErrorToString()
        If Msg = "Object reference not set to an instance of an object." Then 'Do not trap Objects - Fields normally left blank!
            Resume Exit_dgvSamples_CellValueChange:

        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub dgvSamples_CellValueChanged in " & Me.Name)
        Resume Exit_dgvSamples_CellValueChange:
    End Sub

    Private Sub dgvSamples_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSamples.RowEnter
        On Error GoTo Err_dgvSamples_RowEnter

        ' Same as dgvCostCentres_RowEnter: column 2 holds the format, and a random sequence number
        ' is drawn for the preview.
        If IsDBNull(dgvSamples.Rows(e.RowIndex).Cells(2).Value) Then Exit Sub  ' If Format is null - do nothing
        Dim fmt As String = dgvSamples.Rows(e.RowIndex).Cells(2).Value  ' Get the cell value changed

        If fmt = "" Then Exit Sub  ' If Format is non existant - do nothing
        Dim R As New Random
        Dim I As Integer = R.Next
        tmp = Mid(I.ToString, 2, 3)
        txtSampleExample.Text = RefFormat(CInt(tmp), fmt, Date.Now, GetClient, GetProject)

Exit_dgvSamples_RowEnter:
        Exit Sub

Err_dgvSamples_RowEnter:
        Msg = ErrorToString()
        If Msg = "Object reference not set to an instance of an object." Then 'Do not trap Objects - Fields normally left blank!
            Resume Exit_dgvSamples_RowEnter:
        End If
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in Sub dgvSamples_RowEnter in " & Me.Name)
        Resume Exit_dgvSamples_RowEnter:
    End Sub
    Private Sub dgvCostCentres_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvCostCentres.DataError
        ' Handling this event replaces the grid's default error dialog. The message adds the
        ' column header and the rejected cell value.
        Msg = e.Exception.Message
        Msg = Msg & vbLf & dgvCostCentres.Columns(e.ColumnIndex).HeaderText
        Msg = Msg & " Value=" & dgvCostCentres.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        ' Matched on the exception's message text, so the hint appears only when that exact text
        ' comes back.
        If e.Exception.Message = "Input string was not in a correct format." Then
            Msg = Msg + vbLf + "Data must be Numeric"
        End If

        ' Focus moves to the Help button before and after the message box.
        cmdHelp.Focus()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Cost Centres Data Grid Error trapped in Sub dgvCostCentres_DataError")
        cmdHelp.Focus()
    End Sub

    Private Sub dgvSamples_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvSamples.DataError
        ' Same handling as dgvCostCentres_DataError, applied to the Samples grid.
        Msg = e.Exception.Message
        Msg = Msg & vbLf & dgvSamples.Columns(e.ColumnIndex).HeaderText
        Msg = Msg & " Value=" & dgvSamples.Rows(e.RowIndex).Cells(e.ColumnIndex).Value
        If e.Exception.Message = "Input string was not in a correct format." Then
            Msg = Msg + vbLf + "Data must be Numeric"
        End If

        cmdHelp.Focus()
        MsgBox(Msg, MsgBoxStyle.Exclamation, "Samples Data Grid Error trapped in Sub dgvSamples_DataError")
        cmdHelp.Focus()
    End Sub
End Class
