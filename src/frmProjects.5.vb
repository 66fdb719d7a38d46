' Manages the project form's price grid, contact and delivery options, duplicate-name checks and
' project merging. When a combo box selection is committed in the grid's first column, the row is
' filled from the PricesClientPrices table and stamped with the user and time. Duplicate checks
' run in a fixed order: FindRow rebuilds the shared Msg with one line per matching project, and
' ValidateProjectTxt then reads that Msg to decide whether a duplicate belongs to the same client.
' Merging moves invoices, batches and jobs to another project of the same client, then removes and
' saves the current project. Text comparisons throughout the file ignore case.
Option Compare Text

Partial Public Class frmProjects
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' An empty Item only warns and still lets the user leave the cell. A Rate that fails IsNumeric
    ''' sets e.Cancel, so focus stays in the cell until the user types a number (for example "12.5")
    ''' or presses ESC.
    ''' </summary>
    Private Sub DataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles dgvProjectPrice.CellValidating
        If dgvProjectPrice.Columns(e.ColumnIndex).Name = "PrIX" AndAlso String.IsNullOrEmpty(e.FormattedValue.ToString()) Then
            Msg = "'Item' must not be empty!"
            Msg += vbLf + "Press ESC to Delete the row if it is not wanted."
            MsgBox(Msg, MsgBoxStyle.Exclamation,
                   "Labbie error in Sub DataGridView_CellValidating")
        End If
        If dgvProjectPrice.Columns(e.ColumnIndex).Name = "Rate" AndAlso Not IsNumeric(e.FormattedValue.ToString()) Then
            Msg = "'Rate' must be a Number!"
            Msg += vbLf + "Press ESC to Delete the row if it is not wanted."
            MsgBox(Msg, MsgBoxStyle.Exclamation,
                   "Labbie error in Sub DataGridView_CellValidating")
            e.Cancel = True
        End If
    End Sub

    Private Sub DataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles dgvProjectPrice.EditingControlShowing
        ' The first column's editing control is cast to ComboBox, so any other control type there
        ' would throw. The grid reuses editing controls, so the handler is removed before it is
        ' added again; otherwise one selection would run the handler once for each earlier edit.
        If dgvProjectPrice.CurrentCell.ColumnIndex = 0 Then
            Dim comboBox As ComboBox = CType(e.Control, ComboBox)
            RemoveHandler comboBox.SelectionChangeCommitted, AddressOf Me.ComboBox_SelectedIndexChanged
            AddHandler comboBox.SelectionChangeCommitted, New EventHandler(AddressOf Me.ComboBox_SelectedIndexChanged)
        End If
    End Sub

    ''' <summary>
    ''' Runs only when the user commits a choice in the combo box, not when the value is set in
    ''' code. Cells 1 to 4 are taken by position, so reordering the grid's columns changes which
    ''' cells get filled.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
        comboBox1 = CType(sender, ComboBox)
        If dgvProjectPrice.CurrentCell.ColumnIndex = 0 Then
            Dim PrIXCell As DataGridViewCell = dgvProjectPrice.CurrentRow.Cells(1),
            TestCell As DataGridViewCell = dgvProjectPrice.CurrentRow.Cells(2),
            uCell As DataGridViewCell = dgvProjectPrice.CurrentRow.Cells(3),
            dCell As DataGridViewCell = dgvProjectPrice.CurrentRow.Cells(4)

            dv = New DataView(bDataSet.Tables("PricesClientPrices"))
            ' Single quotes are doubled so the value stays inside the quoted literal of the filter
            ' expression; for example, O'Neil becomes 'O''Neil'.
            dv.RowFilter = "PrIX = '" & Replace(Convert.ToString(comboBox1.SelectedValue), "'", "''") & "'"
            ' Only the first matching price row is used, and a DBNull column leaves its cell
            ' unchanged.
            If dv.Count > 0 AndAlso Not IsDBNull(dv(0).Item("Test")) Then TestCell.Value = dv(0).Item("Test").ToString
            If dv.Count > 0 AndAlso Not IsDBNull(dv(0).Item("Rate")) Then PrIXCell.Value = dv(0).Item("Rate").ToString
            ' The user and time are stamped even when no price row matched.
            uCell.Value = gUser
            dCell.Value = Now
            DataIsDirty(True)
            dgvProjectPrice.AllowUserToAddRows = True
        End If
    End Sub

    Private Sub DataGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProjectPrice.CellContentClick
        ' Ignore clicks that are not in our target column.
        If dgvProjectPrice.Columns(e.ColumnIndex).Name <> "Delete" Then Exit Sub
        Dim Msg As String = "Do you really want to Delete this Line?"
        ' The uncommitted new-row placeholder cannot be removed from the grid, so the method exits
        ' before asking.
        If dgvProjectPrice.CurrentRow.IsNewRow Then Exit Sub
        If vbYes = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delete Selected Bill Item?") Then
            dgvProjectPrice.Rows.Remove(dgvProjectPrice.CurrentRow)
            DataIsDirty(True)
        End If
    End Sub

    ''' <summary>
    ''' A single flag switches all editing controls on or off together.
    ''' </summary>
    Public Sub EnableControls(ByVal TrueFalse As Boolean)
        'Enable Site controls
        ScopeTextBox.Enabled = TrueFalse
        FeedbackTextBox.Enabled = TrueFalse
        StatusTextBox1.Enabled = TrueFalse
        chkActive.Enabled = TrueFalse
        grpSite.Enabled = TrueFalse
        dgvProjectPrice.Enabled = TrueFalse
        grpContacts.Enabled = TrueFalse
        cmdOK.Enabled = TrueFalse
        BindingNavigatorAddNewItem.Enabled = TrueFalse
        grpSamples.Enabled = TrueFalse
    End Sub

    Private Sub txtEmail_LostFocus(sender As Object, e As System.EventArgs) Handles txtEmail.LostFocus
        ' A blank address is accepted. Only a non-blank invalid address shows the message and
        ' sends focus back.
        If Not IsValidEmail(txtEmail.Text) And txtEmail.Text <> "" Then
            Msg = "Invalid Email format"
            MsgBox(Msg, MsgBoxStyle.Exclamation)
            txtEmail.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub chkEmailed_Click(sender As Object, e As System.EventArgs) Handles chkEmailed.Click
        ' The form is marked dirty before the check-state test, so unticking the box also counts
        ' as a change.
        DataIsDirty(True)
        If Not chkEmailed.Checked Then Exit Sub
        Msg = "Would you like to set unprinted " & vbLf
        Msg += "batches also to be e-mailed?"
        If vbYes = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Set unprinted batches to be e-mailed?") Then
            ' Only unprinted batches of this client and project are changed. Val reads the leading
            ' number of the project number, so "12abc" gives 12 and non-numeric text gives 0.
            SQL = "Update CubeBatches set [ResultByEMail?]=True WHERE [Printed?]=False AND ClientIX='"
            SQL += Replace(Convert.ToString(cboClient.SelectedValue), "'", "''") & "' AND ProjectNo=" & Val(txtProjectNo.Text)
            Ad.Execute(SQL)
        End If
        If txtEmail.Text = "" Then
            Msg = "Email address is blank for this project" & vbLf
            Msg += "Would you like to create one now?"
            If vbYes = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Create e-mail address?") Then txtEmail.Focus()
        End If
    End Sub

    Private Sub chkFaxed_Click(sender As Object, e As System.EventArgs) Handles chkFaxed.Click
        DataIsDirty(True)
        If Not chkFaxed.Checked Then Exit Sub
        Msg = "Would you like to set unprinted " & vbLf
        Msg += "batches also to be faxed?"
        If vbYes = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Set unprinted batches to be faxed?") Then
            ' Same batch update as the e-mail option, but for the fax flag.
            SQL = "Update CubeBatches set [ResultByFax?]=True WHERE [Printed?]=False AND ClientIX='"
            SQL += Replace(Convert.ToString(cboClient.SelectedValue), "'", "''") & "' AND ProjectNo=" & Val(txtProjectNo.Text)
            Ad.Execute(SQL)
        End If
        If txtFax.Text = "" Then
            Msg = "Fax is blank for this project" & vbLf
            Msg += "Would you like to create one now?"
            If vbYes = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Create fax number?") Then txtFax.Focus()
        End If
    End Sub

    Private Sub txtFax_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        Select Case e.KeyChar
            ' Blocked: space to apostrophe, * + , . / and everything from colon to 127. This
            ' leaves digits, parentheses and hyphen, control keys such as backspace (below 32),
            ' and characters above 127.
            Case " "c To "'"c, "*"c To ","c, "."c To "/"c, ":"c To ChrW(127) ' 32--39, 42--44, 46--47, 58--127
                e.Handled = True
        End Select
    End Sub

    Private Sub cmdClient_Click(sender As Object, e As System.EventArgs) Handles cmdClient.Click
        ' gAction passes the client key to frmClient only while the dialog is open, and is cleared
        ' once it closes.
        gAction = txtClientIX.Text
        frmClient.ShowDialog()
        gAction = ""
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        On Error GoTo Err_Handler

        ' Navigation stops and focus goes back to the project name whenever ValidateProjectTxt
        ' returns True.
        If ValidateProjectTxt() Then txtProject.Focus() : Exit Sub

        fLoading = True
        Me.ProjectsBindingSource.MoveNext()
        fLoading = False
Add_Handler:
        Exit Sub

Err_Handler:
        MsgBox(ErrorToString, MsgBoxStyle.Exclamation, "Error in Sub BindingNavigatorDeleteItem_Click in " & Name)
        Resume Add_Handler
        Resume
    End Sub

    Private Sub BindingNavigatorMoveLastItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        If ValidateProjectTxt() Then txtProject.Focus() : Exit Sub
        fLoading = True
        Me.ProjectsBindingSource.MoveLast()
        fLoading = False
    End Sub

    Private Sub ProjectTextBox_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtProject.Validating
        ' On a cancel result, the typed project name is cleared.
        If ActiveControl.Name = "ProjectTextBox" Or ActiveControl.Name = "cmdCancel" Then Exit Sub
        e.Cancel = ValidateProjectTxt()
        If e.Cancel Then txtProject.Text = ""
    End Sub

    Private Function ValidateProjectTxtOLD() As Boolean
        Dim DupPosition As Integer, OrigPosition As Integer
        OrigPosition = ProjectsBindingSource.Position
        DupPosition = FindRecord("ClientIX", "Project", cboClient.SelectedValue, txtProject.Text, ProjectsBindingSource, 2)
        If DupPosition <> -1 And DupPosition <> OrigPosition Then
            Msg = "Project '" & txtProject.Text & "' already exists for this Client!" & vbLf & "Keep this new one anyway?"
            If MsgBoxResult.No = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Duplicate Project Name?") Then Return True
        Else
            Return False
        End If
    End Function

    Private Function ValidateProjectTxt() As Boolean
        Dim RecCount As Integer, IntVar As Integer
        Dim ClientIX As String, ProjectNo As Integer
        Dim ReturnVal As Boolean = False
        ' With duplicate checking switched off, the method returns False at once.
        If chkCheckDups.Checked = False Then Return ReturnVal

        ClientIX = cboClient.SelectedValue
        ProjectNo = Val(txtProjectNo.Text)
        ' The filter matches the same project name on any record except the current one. For
        ' example, project Dam, client A1, number 5 gives Project='Dam' AND NOT (ClientIX='A1' AND
        ' ProjectNo=5).
        SQL = "Project='" & Replace(txtProject.Text, "'", "''")
        SQL = SQL & "' AND NOT (ClientIX='" & Replace(ClientIX, "'", "''") & "' AND ProjectNo=" & ProjectNo & ")"
        ' FindRow also rewrites Msg with the list of duplicates, which the steps below depend on.
        RecCount = FindRow(SQL)
        If RecCount = 0 Then Return ReturnVal

        Ms2 = Plural(RecCount, "Project", "") & " '" & txtProject.Text & "' already exist"
        ' With one match, the verb becomes "exists".
        If RecCount = 1 Then Ms2 += "s"
        Ms2 += "," & vbLf
        ' A nonzero InStr position means one of the listed duplicates belongs to this client. In
        ' that case the default button becomes Cancel.
        If InStr(Msg, "Client " & ClientIX & ":", vbTextCompare) Then
            If RecCount > 1 Then Ms2 += "some "
            Ms2 += "for this Client! (see below)" : IntVar = vbQuestion + vbOKCancel + vbDefaultButton2
        Else
            Ms2 += "for another Client! (see below)" : IntVar = vbQuestion + vbOKCancel
        End If
        Ms2 = Ms2 & vbLf & "Keep this one anyway? (Cancel to stop checking)"
        ' The summary is placed above the duplicate list that FindRow built.
        Msg = Ms2 + vbLf + Msg
        ' Returns True only when the user answers OK. Cancel also unticks chkCheckDups, so later
        ' calls return False without searching.
        Select Case MsgBox(Msg, IntVar, "Keep Duplicate Project Name?")
            Case MsgBoxResult.Ok : Return True
            Case MsgBoxResult.Cancel
                chkCheckDups.Checked = False
        End Select
        Return ReturnVal
    End Function

    ''' <summary>
    ''' Scans positions 0 to Count minus ToCount, so ToCount 2 leaves out the last item. It returns
    ''' the first position where ColumnName equals Field1 and ColumnName2 equals Field2, and an
    ''' empty Field2 matches any value. An empty Field1 or an exception gives -1. The status line
    ''' shows the outcome for the last item examined. Items are reached late-bound through their
    ''' row.
    ''' </summary>
    Private Function FindRecord(ColumnName As String, ColumnName2 As String, Field1 As String, Field2 As String, YourBindingsource As BindingSource, Optional ToCount As Integer = 1) As Integer
        Try
            If Field1 = "" Then Return -1
            Dim i As Integer = 0, z As Integer
            For i = 0 To YourBindingsource.Count - ToCount
                If YourBindingsource.Item(i).row(ColumnName).ToString = Field1 And (YourBindingsource.Item(i).row(ColumnName2).ToString = Field2 Or Field2 = "") Then
                    z = i
                    SetStatus("Found " & ColumnName & "=" & Field1 & " and " & ColumnName2 & "=" & Field2)
                    Exit For
                Else
                    z = -1
                    SetStatus("Could not Find " & ColumnName & "=" & Field1 & " and " & ColumnName2 & "=" & Field2)
                End If
            Next
            Return z
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Counts the rows of the Projects table that match a DataTable.Select filter. Each match adds
    ''' a line "Project No n for Client X: name" to Msg, with the client name looked up in Clients.
    ''' </summary>
    Private Function FindRow(Criteria As String) As Integer
        Msg = ""
        Dim DupCount As Integer = 0
        Dim drr() As DataRow = LabbieDataSet2.Projects.Select(Criteria)
        For Each dr In drr
            DupCount += 1
            Msg = Msg & vbLf & "Project No " & dr("ProjectNo") & " for Client " & dr("ClientIX")
            Msg = Msg & ": " & LookupString("SELECT Client FROM Clients WHERE ClientIX='" & Replace(dr("ClientIX").ToString, "'", "''") & "'")
        Next dr
        Return DupCount
    End Function

    Private Sub BindingNavigatorMerge_Click(sender As Object, e As System.EventArgs) Handles BindingNavigatorMerge.Click
        Dim ProjNo As Integer, DestNo As Integer, ClientIX As String
        Dim WhereClause As String
        On Error GoTo Err_Handler
        ' Merging needs a user level of at least 2.
        If gUsrLvl < 2 Then Msg = "Sorry, you must have a Security Level of 'Supervisor' or higher to Merge Projects!" : MsgBox(Msg, MsgBoxStyle.Critical, "cannot Merge Project!") : Exit Sub
        If ProjectsBindingSource.Count < 1 OrElse ProjectsBindingSource.Current Is Nothing Then Exit Sub
        ClientIX = txtClientIX.Text
        ' CInt throws on a non-numeric project number, and that error goes to Err_Handler.
        ProjNo = CInt(txtProjectNo.Text)
        Msg = "Into which Project No do you want to merge Project No " & ProjNo
        Msg = Msg & " for Client '" & ClientIX & "', with its"
        ' The same WHERE clause selects the source project's rows in every update below. For
        ' example, client A1 project 7 merged into 3 gives UPDATE Invoices SET ProjectNo=3 WHERE
        ' ClientIX='A1' AND ProjectNo=7.
        WhereClause = " WHERE ClientIX='" & Replace(ClientIX, "'", "''") & "' AND ProjectNo=" & ProjNo
        SQL = "SELECT Count(InvNo) FROM Invoices" & WhereClause
        J = LookupInt(SQL, 0)
        Msg = Msg + Statistics(WhereClause)
        tmp = InputBox(Msg, "Merge this one into which Project No. for same Client?", "", -1, -1)
        ' An empty reply, which is also what Cancel returns, ends the merge.
        If tmp = "" Then Exit Sub
        DestNo = Val(tmp)
        ' Val gives 0 for non-numeric input, so 0 stands for an unusable number here.
        If DestNo = 0 Then
            Msg = "Project No. must be numeric (2nd box from top, on right side of form)."
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Bad Project Number!")
            Exit Sub
        End If
        If DestNo = ProjNo Then
            Msg = "You can't merge a Project into itself!"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Bad Project Number!")
            Exit Sub
        End If
        SQL = "SELECT Project FROM Projects WHERE ClientIX='" & Replace(ClientIX, "'", "''") & "' AND ProjectNo=" & DestNo
        tmp = LookupString(SQL)
        ' An empty project name from the lookup is taken to mean that the client has no project
        ' with that number.
        If tmp = "" Then
            Msg = "Client '" & ClientIX & "' has no Project No.=" & DestNo
            Msg = Msg & vbLf & "(Project No. is the 2nd box from top, on right side of form:"
            Msg = Msg & vbLf & "Find the Project you want to merge into, get its No., then return to this one and merge)"
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Bad Project Number, or No Name!")
            Exit Sub
        End If
        Msg = "Project '" & txtProject.Text & "' for Client '" & txtClientIX.Text & "' will be removed."
        Msg = Msg & vbLf & "Its Contact information, Project information, and Billing rates will be lost."
        Msg = Msg & vbLf & "All its Jobs, Batches and Invoices will be Moved to Project"
        Msg = Msg & vbLf & tmp & "."
        Msg = Msg & vbLf
        Msg = Msg & vbLf & "Is this OK?"
        If vbYes <> MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Merge Project Now?") Then Exit Sub
        SQL = "UPDATE Invoices SET ProjectNo=" & DestNo & WhereClause
        Ad.Execute(SQL)
        SQL = "UPDATE CubeBatches SET ProjectNo=" & DestNo & WhereClause
        Ad.Execute(SQL)
        SQL = "UPDATE Jobs SET ProjectNo=" & DestNo & WhereClause
        ' A failure while moving jobs is ignored, so the merge still goes on to remove the source
        ' project.
        On Error Resume Next
        Ad.Execute(SQL)
        On Error GoTo Err_Handler
        ' The source project row is removed and saved at once; SaveProject marks the form clean
        ' only when nothing is left unsaved.
        ProjectsBindingSource.RemoveCurrent()
        SaveProject()
Add_Handler:
        Exit Sub

Err_Handler:
        MsgBox(ErrorToString, MsgBoxStyle.Exclamation, "Error in Sub BindingNavigatorDeleteItem_Click in " & Name)
        Resume Add_Handler
        Resume
    End Sub

    Private Sub cmdResetCols_Click(sender As Object, e As System.EventArgs) Handles cmdResetCols.Click
        ResetColumnWidths()
    End Sub

    Sub ResetColumnWidths()
        ' One width per grid column, applied in column order.
        SetColumnWidths("RESET", dgvProjectPrice, "194,70,72,73,121,27,100,150")
    End Sub

    Private Sub dgvProjectPrice_DataError(sender As Object, e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles dgvProjectPrice.DataError
        ' Count is a Static local, so it keeps increasing across calls and numbers each message
        ' sent to the status line.
        Static Count As Int32
        Dim Txt As String
        tmp = e.Exception.ToString()
        ' Invalid combo box values and null ClientIX errors go to the status line only. All other
        ' errors get a message box that explains the cause when the text shows a null or a
        ' uniqueness clash.
        If tmp.StartsWith("System.ArgumentException: DataGridViewComboBoxCell value is not valid.") Then
            Msg = tmp & "  ColumnIndex=" & e.ColumnIndex
            Count += 1
            Txt = Count & ": " & Msg
            SetStatus(Txt)
        ElseIf InStr(tmp, "'ClientIX' does not allow nulls", vbTextCompare) Then
            Count += 1
            Txt = Count & ": " & Parse(tmp, vbLf)
            SetStatus(Txt)
        Else
            Msg = "Please check your Data."
            If InStr(tmp, "Null", vbTextCompare) Then Msg = "You have left something blank."
            If InStr(tmp, "constrained to be unique", vbTextCompare) Then Msg = "This Price List item already exists in the list and cannot be saved."
            Msg = Msg & vbLf
            Msg = Msg & vbLf & "If you do not know how to fix this problem, please report it.  Details:"
            Msg = Msg & vbLf & Parse(tmp, vbLf)
            MsgBox(Msg, MsgBoxStyle.Exclamation, "Error in the Project Price Data Grid!")
        End If
        ' ErrMsg keeps the last message built here for use elsewhere.
        ErrMsg = Msg
    End Sub

    Private Sub cmdPriceList_Click(sender As Object, e As System.EventArgs) Handles cmdPriceList.Click
        frmPriceList.ShowDialog()
    End Sub

    Private Sub cmdAddPrices_Click(sender As Object, e As System.EventArgs) Handles cmdAddPrices.Click
        ' The duplicate check runs after the new prices have been added.
        AddPrices("Test Is Not Null")
        PricesCheckDups()
    End Sub

End Class
