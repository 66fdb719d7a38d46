' Event handlers for the projects form: they delete projects, mirror the order and payment option
' buttons into their group Tags, move a project between clients with renumbering, and handle
' navigation, adding, OK and Cancel. State is shared through module-level fields: fLoading makes
' text and client handlers exit early while the binding source moves, fAddNewClient marks a
' freshly added row, and ClientIX holds the client that was selected before the user changed it.
' Handlers that commit a row call WriteBoundValues before EndEdit on both binding sources. Option
' Compare Text makes every string comparison here, including "> """ tests and client-code
' inequality, case-insensitive.
Option Compare Text

#Region " frmProjects data and functionality "

Imports System.ComponentModel


Partial Public Class frmProjects
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Only users with gUsrLvl of 3 or more may delete. The confirmation shows counts of invoices,
    ''' cube batches, cubes and tested cubes for the current client and project number. Only
    ''' invoices and their items are deleted by SQL here; the batch and cube counts are
    ''' informational.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        On Error GoTo eSub
        If gUsrLvl < 3 Then
            Msg = "Sorry, you must have a Security Level of 'Owner' or higher to delete Projects!"
            MsgBox(Msg, vbExclamation, "cannot Delete Project!")
            Exit Sub
        End If

        If ProjectsBindingSource.Count > 0 Then
            If Not ProjectsBindingSource.Current Is Nothing Then
                tmp = txtClientIX.Text
                Msg = "Project No " & txtProjectNo.Text
                Msg = Msg & " for Client '" & tmp & "' will be deleted, together with its"
                ' SQ1 is the shared WHERE clause for every count and delete below. Apostrophes are
                ' doubled, so a client O'Neil becomes 'O''Neil'. Val gives 0 for an empty or
                ' non-numeric project number, so the clause then matches ProjectNo=0.
                SQ1 = " WHERE ClientIX='" & Replace(tmp, "'", "''") & "' AND ProjectNo=" & Val(txtProjectNo.Text)
                SQL = "SELECT Count(InvNo) FROM Invoices" & SQ1
                J = LookupInt(SQL, 0)
                Msg = Msg & vbCr & Plural(J, "Invoice", "") & ", and "
                SQL = "SELECT Count(ProjectNo) FROM CubeBatches" & SQ1
                Msg = Msg & Plural(LookupInt(SQL, 0), "Cube Batch", "Cube Batches") & " containing"
                SQL = "SELECT Count(Cubes.CubeIX) FROM CubeBatches INNER JOIN Cubes ON CubeBatches.BatchID = Cubes.BatchID" & SQ1
                Msg = Msg & vbCr & Plural(LookupInt(SQL, 0), "Cube", "") & ", of which "
                ' The cube count query already ends with SQ1, so appending this condition
                ' restricts the same join to cubes that have a Load value, i.e. tested ones.
                SQL = SQL & "  AND Cubes.Load Is Not Null"
                I = LookupInt(SQL, 0)
                Msg = Msg & I & " have been tested."
                Msg = Msg & vbCr & "Do you really want to delete this Project?"
                response = MsgBox(Msg, vbQuestion + vbYesNo, "Delete Project '" & txtProject.Text & "'?")
                If response = MsgBoxResult.Yes Then
                    ' J still holds the invoice count from above, so the delete statements are
                    ' skipped when the project has no invoices.
                    If J <> 0 Then
                        ' Invoice items go first because they are found through the join to
                        ' Invoices; deleting the invoices first would leave these items
                        ' unreachable by this query.
                        SQL = "DELETE InvoiceItems.* FROM Invoices INNER JOIN InvoiceItems ON Invoices.InvNo = InvoiceItems.InvNo" & SQ1
                        Ad.Execute(SQL)
                        SQL = "DELETE * FROM Invoices" & SQ1
                        Ad.Execute(SQL)
                    End If
                    ' The project row leaves the binding source only after the invoice SQL has
                    ' run, and SaveProject follows immediately.
                    ProjectsBindingSource.RemoveCurrent()
                    SaveProject()
                End If
            End If
        End If

Ex:     Exit Sub
' On any runtime error the message names this sub and form, and Resume Ex clears the error and
' leaves through Exit Sub.
eSub:   MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub BindingNavigatorDeleteItem_Click in " & Name)
        Resume Ex
        Resume
    End Sub


    Private Sub StoreMthsNumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoreMthsNumericUpDown.ValueChanged
        DataIsDirty(True)
    End Sub


    Private Sub optOrderMethod_Click(ByVal sender As Object, ByVal e As EventArgs) Handles optOrderMethod2.Click, optOrderMethod1.Click
        ' Tag stores the choice as 1 or 2, or 0 when neither button is checked; CurrentChanged
        ' reads it back to set the buttons when the row changes.
        If optOrderMethod1.Checked Then grpOrderMethod.Tag = 1 Else If optOrderMethod2.Checked Then grpOrderMethod.Tag = 2 Else grpOrderMethod.Tag = 0
        DataIsDirty(True)
    End Sub


    Private Sub optPayMethod_Click(ByVal sender As Object, ByVal e As EventArgs) Handles optPayMethod2.Click, optPayMethod1.Click
        ' Same scheme as the order method: 1 or 2 for the checked button, 0 for none.
        If optPayMethod1.Checked Then grpPayMethod.Tag = 1 Else If optPayMethod2.Checked Then grpPayMethod.Tag = 2 Else grpPayMethod.Tag = 0
        DataIsDirty(True)
    End Sub


    Private Sub ProjectsBindingSource_AddingNew(ByVal sender As System.Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles ProjectsBindingSource.AddingNew
        ' A new row sets fAddNewClient, which lets cboClient_LostFocus offer to create a client.
        ' The navigation handlers clear it. Controls stay disabled until a name is typed.
        fAddNewClient = True
        EnableControls(False)
    End Sub


    ''' <summary>
    ''' Runs on every row change and once when the form is first shown, so the buttons always
    ''' reflect the Tag of the current row.
    ''' </summary>
    Private Sub CurrentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ProjectsBindingSource.CurrentChanged, Me.Shown
        ' A DBNull Tag, like any value other than 1 or 2, clears both buttons.
        If IsDBNull(grpOrderMethod.Tag) Then
            optOrderMethod1.Checked = False
            optOrderMethod2.Checked = False
        Else
            ' The other button is cleared before the chosen one is checked, so both are never left
            ' checked together.
            If grpOrderMethod.Tag = 1 Then
                optOrderMethod2.Checked = False
                optOrderMethod1.Checked = True
            ElseIf grpOrderMethod.Tag = 2 Then
                optOrderMethod1.Checked = False
                optOrderMethod2.Checked = True
            Else
                optOrderMethod1.Checked = False
                optOrderMethod2.Checked = False
            End If
        End If

        If IsDBNull(grpPayMethod.Tag) Then
            optPayMethod1.Checked = False
            optPayMethod2.Checked = False
        Else
            'Can't do if n2.Checked = (grpPayMethod.Tag = 2) as the two don'e toggle together
            If grpPayMethod.Tag = 1 Then
                optPayMethod2.Checked = False
                optPayMethod1.Checked = True
            ElseIf grpPayMethod.Tag = 2 Then
                optPayMethod1.Checked = False
                optPayMethod2.Checked = True
            Else
                optPayMethod1.Checked = False
                optPayMethod2.Checked = False
            End If
        End If
    End Sub


    Private Sub txtProject_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProject.LostFocus
        ' Commits only when a name and a client are present; with Option Compare Text, "> """ is
        ' true for any non-empty string.
        If (txtProject.Text > "") And (cboClient.SelectedValue > "") Then
            ' A number is assigned before writing the bound values so the new row gets it.
            If txtProjectNo.Text = "" Then NextProjectNo()
            WriteBoundValues(ProjectsBindingSource)
            ProjectsBindingSource.EndEdit()
            ProjectPricesBindingSource.EndEdit()
        End If
    End Sub


    ''' <summary>
    ''' One handler serves every text box and the three check boxes, so any edit to them marks the
    ''' data dirty.
    ''' </summary>
    Private Sub ChangedText(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CommentTextBox.ModifiedChanged, ScopeTextBox.ModifiedChanged, StatusTextBox1.ModifiedChanged, FeedbackTextBox.ModifiedChanged, _
          txtProjectRef.ModifiedChanged, txtProjectNo.ModifiedChanged, txtClientIX.ModifiedChanged, _
         txtEmail.ModifiedChanged, txtFax.ModifiedChanged, KmTextBox.ModifiedChanged, DirectionsTextBox.ModifiedChanged, _
          ContactNameTextBox.ModifiedChanged, ContactTelTextBox.ModifiedChanged, ContactCellTextBox.ModifiedChanged, _
          Physical1TextBox.ModifiedChanged, Physical2TextBox.ModifiedChanged, Physical3TextBox.ModifiedChanged, _
          PhysicalCityTextBox.ModifiedChanged, MskTxtTravelTime.ModifiedChanged, _
          chkFaxed.Click, chkPrinted.Click, chkCollected.Click
        DataIsDirty(True)

        ' Check boxes arrive through Click and have no Modified property, so the late-bound
        ' assignment fails for them, and Resume Next ignores that failure.
        On Error Resume Next
        ' Resetting Modified lets the next edit raise ModifiedChanged again.
        sender.modified = False
    End Sub


    Private Sub ProjectTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtProject.TextChanged
        ' Skipped while navigating so loading a row's name neither toggles controls nor marks the
        ' data dirty.
        If fLoading Then Exit Sub
        If txtProject.Text = "" Then EnableControls(False) Else EnableControls(True)
        DataIsDirty(True)
    End Sub


    Private Sub ValidateProjects()
        ' Saving is allowed only when both the project name and the client index box have text.
        If (txtProject.Text = "") Or (txtClientIX.Text = "") Then
            BindNavSaveItem.Enabled = False
        Else
            BindNavSaveItem.Enabled = True
        End If
    End Sub


    Private Sub SearchProjects()
        Dim aRecord As LabbieDataSet2.ProjectsRow
        ' Every row of the Projects table is scanned; name and client are compared
        ' case-insensitively. On a match the name is cleared and focus returns to it.
        For Each aRecord In LabbieDataSet2.Projects
            With aRecord
                If (aRecord.Project = txtProject.Text) And (aRecord.ClientIX = txtClientIX.Text) Then
                    MsgBox("Project " & txtProject.Text & " is already set in the Database for client '" & cboClient.Text & "'", MsgBoxStyle.Information)
                    txtProject.Focus()
                    txtProject.Text = ""
                End If
            End With
        Next aRecord
    End Sub


    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        ' When ValidateProjectTxt returns True the move is abandoned and focus goes back to the
        ' name box.
        If ValidateProjectTxt() Then txtProject.Focus() : Exit Sub

        ' fLoading stays True through the move so the text and client handlers exit early;
        ' DisableProjectsAddNew resets it.
        fLoading = True
        ProjectsBindingSource.MovePrevious()
        fAddNewClient = False
        DisableProjectsAddNew()
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        If ValidateProjectTxt() Then txtProject.Focus() : Exit Sub

        fLoading = True
        ProjectsBindingSource.MoveFirst()
        fAddNewClient = False
        DisableProjectsAddNew()
    End Sub


    Private Sub DisableProjectsAddNew()
        'This is a fudge to get rid of extraneous last rows added after 
        'clicking either Previous or More or there may be unwanted 'New' rows

        Try
            ' Comparing a String with Nothing also matches "", so a current row lacking a client
            ' index or name is removed.
            If txtClientIX.Text = Nothing Or txtProject.Text = Nothing Then
                ProjectsBindingSource.RemoveCurrent()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Labbie error in Sub DisableProjectsAddNew")
        End Try

        ' Reached even after an exception, because the Try catches it, so fLoading is always
        ' cleared.
        fLoading = False
    End Sub


    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        On Error GoTo eSub
        ' Cleared first so that handlers raised while the new row is set up run normally.
        fLoading = False
        If ValidateProjectTxt() Then txtProject.Focus() : Exit Sub
        ' Nothing is added while no client is selected. Otherwise pending edits are committed and
        ' saved if Save is enabled, and an incomplete current row is removed before the new row is
        ' added.
        If Not IsNothing(cboClient.SelectedValue) Then
            Validate()
            ProjectsBindingSource.EndEdit()
            ProjectPricesBindingSource.EndEdit()
            If BindNavSaveItem.Enabled Then SaveAll()
            DisableProjectsAddNew()
            ' Focus goes to the client combo so the client is entered first for the new row.
            cboClient.Focus()

            ProjectsBindingSource.AddNew()
            ' Mono's BindingSource stays on the current row when it adds one: go to the new row, as .NET does.
            ProjectsBindingSource.Position = ProjectsBindingSource.Count - 1
        End If

Ex:     Exit Sub
eSub:   MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub BindingNavigatorAddNewItem_Click in " & Name)
        Resume Ex
        Resume
    End Sub


    Private Sub cboClient_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.Enter
        Debug.Print("cboClient_Enter " & cboClient.SelectedValue)
    End Sub


    Private Sub cboClient_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cboClient.GotFocus
        ' Records the client before the user changes it; SelectedIndexChanged and
        ' SelectionChangeCommitted compare the new selection against this value.
        ClientIX = cboClient.SelectedValue
        Debug.Print("cboClient_GotFocus " & cboClient.SelectedValue)
    End Sub

    Private Sub cboClient_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cboClient.LostFocus
        Debug.Print("cboClient.LostFocus " & cboClient.SelectedValue)

        ' SelectedValue is Nothing when the typed text matches no client in the list.
        If IsNothing(cboClient.SelectedValue) Then
            tmp = cboClient.Text

            ' A new client is offered only for a newly added project row and only when some text
            ' was typed.
            If ((tmp > "") And fAddNewClient) Then
                Msg = "Do you want to enter a new CLIENT " & vbLf & Chr(34) & tmp & Chr(34) & " ?"

                response = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Labbie Message")

                If response = MsgBoxResult.Yes Then
                    frmClient.fAddNewClient = True
                    ' The client form is shown modally in add mode. After it closes, Clients is
                    ' refilled so the new client is in the list, and the typed text is set again
                    ' to select it.
                    frmClient.ShowDialog()
                    frmClient.Activate()

                    ClientsTableAdapter.Fill(LabbieDataSet2.Clients)

                    cboClient.Text = tmp
                    cboClient.Focus()

                    If txtProjectNo.Text = "" Then NextProjectNo()

                    ' The reference is derived from the highest existing project reference. Tags
                    ' "A#" and "A0" increment it alphanumerically; otherwise its numeric value is
                    ' formatted, and Val gives 0 for a non-numeric reference.
                    Dim oRef As String = RefMaxProject(ProjNoStart, ProjNoEnd, Total, ProjectFormat, cboClient.SelectedValue, ProjMask)

                    If (ProjTag = "A#") Or (ProjTag = "A0") Then
                        txtProjectRef.Text = IncrementAlphaNumeric(oRef, ProjectFormat, ProjNum, Date.Now, cboClient.SelectedValue, "")
                    Else
                        txtProjectRef.Text = RefFormat(Val(oRef), ProjectFormat, Date.Now, cboClient.SelectedValue, "")
                    End If
                Else
                    ' Declining clears the typed text and keeps focus on the combo.
                    cboClient.Text = ""
                    cboClient.Focus()
                End If
            End If
        End If
    End Sub


    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles cboClient.SelectedIndexChanged
        ' cli is the previously recorded client and cn the new selection; pn is 0 when the number
        ' box is empty.
        Dim cli As String = ClientIX
        Dim cn As String = sender.selectedvalue
        Dim pn As Integer = Val(txtProjectNo.Text)
        Dim ect As Integer

        On Error GoTo eSub

        'if you change ClientIX then the default Project No should change
        Debug.Print("cboClient.SelectedIndexChanged " & cli & "->" & cn)

        ' Exiting here also skips the update of ClientIX at the end, so programmatic selections
        ' while loading do not replace the recorded client.
        If fLoading Then Exit Sub

        If (cli > "") And (cn > "") Then
            If cli <> cn Then
                Hed = "Change Client for Project? (SelectedIndexChanged)"
                Msg = "Do you really want to change this Project"
                Msg = Msg & vbCr & "from Client " & cli
                Msg = Msg & vbCr & "to Client     " & cn & " ?"
                ' If the current number is already taken under the new client, the next number is
                ' offered. For example, if the new client's highest number is 7 and 3 is taken,
                ' ect becomes 8. If the number is free, ect stays 0 and the number is kept.
                SQL = "SELECT COUNT(ProjectNo) FROM Projects WHERE ClientIX='" & Replace(cn, "'", "''") & "' AND ProjectNo=" & pn
                ect = LookupInt(SQL, 0)

                If ect <> 0 Then
                    ect = 1 + LookupInt("SELECT MAX(ProjectNo) FROM Projects WHERE ClientIX='" & Replace(cn, "'", "''") & "'", 0)
                    Msg = Msg & vbCr & "and Project Number from " & pn
                    Msg = Msg & "to " & ect & " ?"
                End If

                ' DefaultButton2 makes Cancel the default. Cancelling exits before ClientIX is
                ' updated, so ClientIX keeps the old client.
                response = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.DefaultButton2, Hed)
                If response = MsgBoxResult.Cancel Then Exit Sub

                txtClientIX.Text = cn
                ' Any non-zero ect counts as True here, so the number changes only when a clash
                ' was found.
                If ect Then txtProjectNo.Text = ect
                Msg = gUser & " changed Client from " & cli & " to " & cn & " for Project: " & txtProject.Text
                LogSetStatus(0, Msg, 0)
                DataIsDirty(True)
            End If
        End If
        ClientIX = cn

Ex:     Exit Sub
eSub:   MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub cboClient_SelectedIndexChanged in " & Name)
        Resume Ex
        Resume
    End Sub


    Private Sub cboClient_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cboClient.Click
        On Error GoTo eSub

        Debug.Print("cboClient.Click " & cboClient.SelectedValue)

Ex:     Exit Sub
eSub:   MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub cboClient_SelectedIndexChanged in " & Name)
        Resume Ex
        Resume
    End Sub


    ''' <summary>
    ''' Raised only when the user commits a choice in the combo. It confirms the move, renumbers on
    ''' a clash, fills in a missing number and reference, and commits once the row is complete.
    ''' </summary>
    Private Sub cboClient_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectionChangeCommitted
        Dim ClientS As String
        Dim mpn As Integer
        Dim newPN As Integer
        Dim oRef As String

        On Error GoTo eSub

        Debug.Print("cboClient_SelectionChangeCommitted " & cboClient.SelectedValue)

        If (ClientIX > "") And (cboClient.SelectedValue > "") Then
            If ClientIX <> cboClient.SelectedValue Then
                Hed = "Move Project?  (SelectionChangeCommitted)"
                Msg = "Do you really want to move this Project"
                Msg = Msg & vbCr & "from Client " & ClientIX
                ClientS = ClientIX
                Msg = Msg & vbCr & "to Client     " & cboClient.SelectedValue & " ?"

                ' mpn is non-zero when the current number already exists under the newly chosen
                ' client; then newPN comes from NextKeyID for that client.
                SQL = "SELECT Count(ProjectNo) FROM Projects WHERE ClientIX='" & Replace(cboClient.SelectedValue, "'", "''") & "' AND ProjectNo=" & Val(txtProjectNo.Text)
                mpn = LookupInt(SQL, 0)
                If mpn Then
                    Hed = "Move Project and change Project Number? (SelectionChangeCommitted)"
                    Msg = Msg & vbCr & vbCr & "Project Number " & txtProjectNo.Text
                    Msg = Msg & " is already used by Client " & cboClient.SelectedValue & "."
                    newPN = NextKeyID("Projects", "ProjectNo", "ClientIX='" & Replace(cboClient.SelectedValue, "'", "''") & "'")
                    Msg = Msg & vbCr & "Use " & newPN & " (next number) instead?"
                End If
                Msg = Msg & vbCr & "(Save Immediately!)"

                response = MsgBox(Msg, MsgBoxStyle.Question + MsgBoxStyle.OkCancel, Hed)
                If response = MsgBoxResult.Cancel Then
                    ' The previous client is restored with fLoading set, so SelectedIndexChanged
                    ' exits early instead of asking again.
                    fLoading = True
                    cboClient.SelectedValue = ClientS
                    fLoading = False
                Else
                    ' newPN is non-zero only when a clash was found. In that branch the number,
                    ' ClientIX and the client index box are all updated before Save and OK are
                    ' enabled.
                    If newPN Then
                        Msg = gUser & " moved ProjectNo from " & ClientS & "." & txtProjectNo.Text
                        Msg = Msg & " to " & cboClient.SelectedValue & "." & newPN & " (" & txtProject.Text & ")"
                        LogSetStatus(0, Msg, 0)
                        txtProjectNo.Text = newPN

                        ClientIX = cboClient.SelectedValue
                        txtClientIX.Text = cboClient.SelectedValue

                        BindNavSaveItem.Enabled = True
                        cmdOK.Enabled = True
                    Else
                        ' Without a clash only the move is logged; ClientIX is not updated in this
                        ' branch.
                        Msg = gUser & " moved ProjectNo from Client " & ClientS
                        Msg = Msg & " to " & cboClient.SelectedValue & " (" & txtProject.Text & ")"
                        LogSetStatus(0, Msg, 0)
                        txtClientIX.Refresh()

                        BindNavSaveItem.Enabled = True
                        cmdOK.Enabled = True
                    End If
                End If
            End If
        End If

        ' These defaults apply whether or not a move happened, filling only an empty number or
        ' reference, with the same tag rule as in cboClient_LostFocus.
        If txtProjectNo.Text = "" Then NextProjectNo()
        If txtProjectRef.Text = "" Then
            oRef = RefMaxProject(ProjNoStart, ProjNoEnd, Total, ProjectFormat, cboClient.SelectedValue, ProjMask)
            If (ProjTag = "A#") Or (ProjTag = "A0") Then
                txtProjectRef.Text = IncrementAlphaNumeric(oRef, ProjectFormat, ProjNum, Date.Now, cboClient.SelectedValue, "")
            Else
                txtProjectRef.Text = RefFormat(Val(oRef), ProjectFormat, Date.Now, cboClient.SelectedValue, "")
            End If
        End If

        ' Edits are committed only once the name, client and number are all present.
        ' (Mono's EndEdit does not copy the bound boxes, some filled here by code, into the row.)
        If (txtProject.Text > "") And (cboClient.SelectedValue > "") And (txtProjectNo.Text > "") Then
            WriteBoundValues(ProjectsBindingSource)
            ProjectsBindingSource.EndEdit()
            ProjectPricesBindingSource.EndEdit()
            EnableControls(True)
        Else
            EnableControls(False)
        End If

Ex:     Exit Sub
eSub:   MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub cboClient_SelectionChangeCommitted in " & Name)
        Resume Ex
        Resume
    End Sub


    Private Sub FillBy1ToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Reloads the Projects table through FillBy1 and shows any exception message instead
            ' of raising it.
            ProjectsTableAdapter.FillBy1(LabbieDataSet2.Projects)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Window state and grid column widths are stored before pending client and project edits
        ' are discarded and the form is closed.
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Name, dgvProjectPrice)
        ClientsBindingSource.CancelEdit()
        ProjectsBindingSource.CancelEdit()
        Close()
        Dispose()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Name, dgvProjectPrice)
        ' SaveAll runs only when the Save button is enabled, which is the handlers' signal that
        ' there is something valid to save.
        If BindNavSaveItem.Enabled Then SaveAll()
        ' A save that failed keeps the form open with its changes; otherwise the dirty flag is
        ' cleared after saving and before the form closes.
        If BindNavSaveItem.Enabled AndAlso LabbieDataSet2.HasChanges Then Exit Sub
        DataIsDirty(False)
        Close()
        Dispose()
    End Sub

    Private Sub DataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvProjectPrice.CellEndEdit
        ' Any finished cell edit in the price grid marks the data dirty.
        DataIsDirty(True)
    End Sub


End Class

#End Region
