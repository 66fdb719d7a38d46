' Lets the user browse, add, edit and delete client records held in the Clients table and bound to
' the form's controls through ClientsBindingSource. Loading fills the Clients and Setup tables and
' locks every field; Edit or Add New unlocks them, and each successful save locks them again. Any
' text change passes through ValidateClients, which enables Save and OK only while both the name
' and the code are filled in. Save, OK, delete and the closing prompt all end in SaveClientData,
' which writes deleted, added and modified rows in that order. A new client's code is built from
' the first letters of its name plus a running number.
Option Compare Text
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

''' <summary>
''' Dirty is set on edits and cleared after load and save; fAddNewClient must be set before the form
''' loads to open on a new row prefilled with the shared tmp text.
''' </summary>
Public Class frmClient
    Dim Dirty As Boolean
    Public fAddNewClient As Boolean

    Private Sub frmClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Cursor.Current = Cursors.AppStarting

        ' Fields are locked before any data arrives, so a failed fill still leaves a read-only
        ' form.
        ClientDataReadOnly()

        Try
            Me.ClientsTableAdapter.Connection.ConnectionString = ConStr
            ' Setup must be filled too, because txtClient_LostFocus reads its first row for the
            ' code lengths.
            Me.ClientsTableAdapter.Fill(Me.LabbieDataSet2.Clients)
            Me.SetupTableAdapter.Connection.ConnectionString = ConStr
            Me.SetupTableAdapter.Fill(Me.LabbieDataSet2.Setup)
            BuildAutoCompleteList()
            If fAddNewClient Then
                Me.ClientsBindingSource.AddNew()
                Me.txtClient.Text = tmp
            End If
            ' An empty table gets one blank row so the bound controls have something to edit.
            If Me.ClientsBindingSource.Count = 0 Then
                Me.ClientsBindingSource.AddNew()
            End If
        Catch ex As Exception
            Msg = ex.Message & vbLf & "on" & vbLf & ConStr
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "ClientsTableAdapter.Fill failed")
        End Try
        ' These resets run whether or not the fills succeeded, so Save and OK start disabled in
        ' both cases.
        Dirty = False
        Me.ClientsBindingNavigatorSaveItem.Enabled = False
        cmdOK.Enabled = False
        ' Rows added from here on start with Active ticked unless the user clears it.
        Me.LabbieDataSet2.Clients._Active_Column.DefaultValue = True

        SetWindowState(Me, FormWindowState.Normal, "", 1)
        Cursor.Current = Cursors.Default
    End Sub

    Sub ClientDataReadOnly()
        Me.txtClient.ReadOnly = True
        Me.txtClientIX.ReadOnly = True
        Me.ContactTextBox1.ReadOnly = True
        Me.EmailTextBox1.ReadOnly = True
        Me.Physical1TextBox1.ReadOnly = True
        Me.Physical2TextBox1.ReadOnly = True
        Me.Physical3TextBox1.ReadOnly = True
        Me.PhysicalCityTextBox1.ReadOnly = True
        Me.Postal1TextBox1.ReadOnly = True
        Me.Postal2TextBox1.ReadOnly = True
        Me.PostcodeTextBox1.ReadOnly = True
        Me.PostOfficeTextBox1.ReadOnly = True
        Me.TelTextBox1.ReadOnly = True
        Me.FaxTextBox1.ReadOnly = True
        Me.CellTextBox1.ReadOnly = True
        ' The check boxes have no read-only mode, so they are locked by disabling them instead.
        Me.chkActive.Enabled = False
        Me.chkBlocked.Enabled = False
        Me.chkVATable.Enabled = False
        Me.VATNumTextBox1.ReadOnly = True
        Me.PastelAccTextBox1.ReadOnly = True
        Me.DiscountRateTextBox1.ReadOnly = True
        Me.CreditLimitTextBox1.ReadOnly = True
        Me.CreditStatusTextBox1.ReadOnly = True
        Me.txtNotes.ReadOnly = True
        ' Edit is the way back out of this state; ActivateClientData reverses every setting made
        ' here.
        Me.cmdEdit.Enabled = True
    End Sub

    Sub ActivateClientData()
        Me.txtClient.ReadOnly = False
        Me.txtClientIX.ReadOnly = False
        Me.ContactTextBox1.ReadOnly = False
        Me.EmailTextBox1.ReadOnly = False
        Me.Physical1TextBox1.ReadOnly = False
        Me.Physical2TextBox1.ReadOnly = False
        Me.Physical3TextBox1.ReadOnly = False
        Me.PhysicalCityTextBox1.ReadOnly = False
        Me.Postal1TextBox1.ReadOnly = False
        Me.Postal2TextBox1.ReadOnly = False
        Me.PostcodeTextBox1.ReadOnly = False
        Me.PostOfficeTextBox1.ReadOnly = False
        Me.TelTextBox1.ReadOnly = False
        Me.FaxTextBox1.ReadOnly = False
        Me.CellTextBox1.ReadOnly = False
        Me.chkActive.Enabled = True
        Me.chkBlocked.Enabled = True
        Me.chkVATable.Enabled = True
        Me.VATNumTextBox1.ReadOnly = False
        Me.PastelAccTextBox1.ReadOnly = False
        Me.DiscountRateTextBox1.ReadOnly = False
        Me.CreditLimitTextBox1.ReadOnly = False
        Me.CreditStatusTextBox1.ReadOnly = False
        Me.txtNotes.ReadOnly = False
        Me.cmdEdit.Enabled = False
    End Sub

    Private Sub frmClient_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Dim ClientPos As Integer
        ' With Option Compare Text the name tests below ignore case, and gAction > "" is true for
        ' any non-empty value.
        tmp = MDImain.ActiveMdiChild.Name.ToString

        If tmp = "frmCubeReceive" Or tmp = "frmProjects" Or tmp = "frmInvoice" Or tmp = "frmInvoiceSummary" Or tmp = "frmSampleRegister" Then
            If gAction > "" Then
                ' gAction holds a ClientIX to jump to; Find returns -1 when no row has that code.
                ClientPos = Me.ClientsBindingSource.Find("ClientIX", gAction)
                Me.ClientsBindingSource.Position = ClientPos
            End If
        Else
            ClientsBindingSource.Position = 0
        End If

        MDImain.mnuViewResetColumnWidths.Enabled = False

        SetWindowState(Me, FormWindowState.Normal, "", 1)
    End Sub

    Private Sub ClientsBindingNavigatorSaveItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClientsBindingNavigatorSaveItem.Click
        ' Pushes pending control edits into the row so HasChanges can see them.
        ' (Mono's EndEdit does not copy the bound boxes into the row.)
        WriteBoundValues(ClientsBindingSource)
        Me.ClientsBindingSource.EndEdit()
        If Me.LabbieDataSet2.HasChanges() Then
            SaveClientData()
        End If
    End Sub

    ''' <summary>
    ''' Writes the whole Clients table with one adapter call; ErrMsg records the step in progress so
    ''' the error box can name it.
    ''' </summary>
    Private Sub SaveAll()
        Try
            ErrMsg = "Me.Validate"
            Me.Validate()
            ErrMsg = "Me.ClientsBindingSource.EndEdit()"
            Me.ClientsBindingSource.EndEdit()
            ErrMsg = "Me.UsersTableAdapter.Update(Me.LabbieDataSet2.Clients)"
            Me.ClientsTableAdapter.Update(Me.LabbieDataSet2.Clients)
            ClientDataReadOnly()
        Catch ex As Exception
            Msg = ex.Message & vbLf & "on" & vbLf & ErrMsg
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "Update failed")
        End Try
        ' Dirty and the buttons are reset even after a failed update.
        Dirty = False
        Me.ClientsBindingNavigatorSaveItem.Enabled = False
        cmdOK.Enabled = False
    End Sub

    Private Sub txtClient_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.LostFocus
        Dim ClientIX As String
        Dim NumsIX As String

        ' A code is only generated once a name exists and the code box is still empty, so an
        ' existing code is never replaced.
        If Me.txtClient.Text > "" Then
            If Len(txtClientIX.Text) = 0 Then
                tmp = txtClient.Text
                ' The first Setup row supplies the digit count as the first argument and the
                ' letter count as the second, matching SearchClientIX's Numbers and Characters.
                ClientIX = Me.LabbieDataSet2.Setup.Item(0).ClientRefNoOfNumbers
                NumsIX = Me.LabbieDataSet2.Setup.Item(0).ClientRefNoOfLetters
                SearchClientIX(ClientIX, NumsIX, tmp)
                chkActive.CheckState = System.Windows.Forms.CheckState.Checked
            End If
            Dirty = True
        End If
    End Sub

    Private Sub frmClient_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Validating
        ' When the form validates with no code, one is taken from NextKeyIX using the client name,
        ' and the client is marked active.
        If Len(txtClientIX.Text) = 0 Then
            tmp = txtClient.Text
            tmp = NextKeyIX("Clients", "ClientIX", 5, 3, tmp)
            txtClientIX.Text = tmp
            chkActive.CheckState = System.Windows.Forms.CheckState.Checked
        End If
        Dirty = True
    End Sub

    Private Sub frmClient_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error GoTo L1

        ' The flag is cleared so a later load of the same instance does not add another new row.
        Me.fAddNewClient = False
        tmp = txtClientIX.Text
        If Me.ClientsBindingNavigatorSaveItem.Enabled Then
            Me.Cursor = Cursors.Default
            ' SaveAsk returns True only when the user picks Cancel, which sets e.Cancel and keeps
            ' the form open.
            e.Cancel = SaveAsk("Closing the Form", True)
        Else
            Me.Dispose()
            Me.Close()
            Me.ClientsBindingNavigatorSaveItem.Enabled = False
            Exit Sub
        End If
L0:
        Exit Sub
L1:
        ' ErrorToString gives the text of the current error; Resume L0 leaves through the normal
        ' exit.
        ErrMsg = ErrorToString() & vbLf & ErrMsg
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub frmClient_FormClosing in " & Me.Name)
        Resume L0
        Resume
    End Sub

    ''' <summary>
    ''' Returns False unless CanCancel is True and the user chooses Cancel; Yes saves through
    ''' SaveClientData, and No returns without saving.
    ''' </summary>
    Public Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean
        If Me.ClientsBindingNavigatorSaveItem.Enabled Then
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg = Msg & vbLf & "If you do not save, your changes will be lost!"
            If CanCancel Then
                Msg = Msg & vbLf & "(Cancel to stop " & [Event] & ")"
                Select Case MsgBox(Msg, MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question, "Save Data Now?")
                    Case MsgBoxResult.Yes
                        SaveClientData()
                    Case MsgBoxResult.Cancel
                        Return True
                End Select
            Else
                Select Case MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Save Data Now?")
                    Case MsgBoxResult.Yes
                        SaveClientData()
                End Select
            End If
        End If
    End Function

    ''' <summary>
    ''' Runs for the bound text boxes' ModifiedChanged events and for clicks on Active and VATable.
    ''' </summary>
    Private Sub ChangedText(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClient.ModifiedChanged, EmailTextBox1.ModifiedChanged, Physical2TextBox1.ModifiedChanged, PhysicalCityTextBox1.ModifiedChanged, VATNumTextBox1.ModifiedChanged, Postal2TextBox1.ModifiedChanged, PostcodeTextBox1.ModifiedChanged, FaxTextBox1.ModifiedChanged, CellTextBox1.ModifiedChanged, ContactTextBox1.ModifiedChanged, Physical1TextBox1.ModifiedChanged, Physical3TextBox1.ModifiedChanged, Postal1TextBox1.ModifiedChanged, PostOfficeTextBox1.ModifiedChanged, TelTextBox1.ModifiedChanged, txtClientIX.ModifiedChanged, DiscountRateTextBox1.ModifiedChanged, CreditLimitTextBox1.ModifiedChanged, CreditStatusTextBox1.ModifiedChanged, chkActive.Click, chkVATable.Click
        ValidateClients()
        Dirty = True
        On Error Resume Next
        ' Clearing Modified re-arms ModifiedChanged for the next edit; the check boxes have no
        ' such property, so the late-bound set fails and On Error Resume Next skips it.
        sender.modified = False
    End Sub

    Private Sub SaveClientData()
        Dim ClientRows As LabbieDataSet2.ClientsDataTable
        Dim ClientAddRows As LabbieDataSet2.ClientsDataTable
        Dim ClientChangeRows As LabbieDataSet2.ClientsDataTable
        Dim Row As DataRow
        Dim RowMsg As String

        On Error GoTo L1
        ErrMsg = "Validating before saving Clients"
        Me.Validate()
        ErrMsg = "ClientsBindingSource.EndEdit before saving Clients"
        Me.ClientsBindingSource.EndEdit()
        ErrMsg = "Create delClients before saving Clients"
        ' GetChanges returns Nothing when no row is in the given state, hence the checks before
        ' each update.
        ClientRows = Me.LabbieDataSet2.Clients.GetChanges(DataRowState.Deleted)
        ErrMsg = "Create newClients before saving Clients"
        ClientAddRows = Me.LabbieDataSet2.Clients.GetChanges(DataRowState.Added)
        ErrMsg = "Create modClients before saving Clients"
        ClientChangeRows = Me.LabbieDataSet2.Clients.GetChanges(DataRowState.Modified)

        ' Deleted rows go first, then added, then modified, each through its own adapter call.
        ErrMsg = "Update deleted Clients"
        If Not ClientRows Is Nothing Then
            Me.ClientsTableAdapter.Update(ClientRows)
        End If
        ErrMsg = "Update New Clients"
        If Not ClientAddRows Is Nothing Then
            Me.ClientsTableAdapter.Update(ClientAddRows)
        End If
        ErrMsg = "Update modified Clients"
        If Not ClientChangeRows Is Nothing Then
            Me.ClientsTableAdapter.Update(ClientChangeRows)
            For Each Row In ClientChangeRows
                RowMsg = "Updating " & Row!ClientIX & " " & Row!Client
                StatusBarSet(RowMsg)
                Me.ClientsTableAdapter.Update(Row)
            Next
        End If
        ErrMsg = "LabbieDataSet2.AcceptChanges"
        ' AcceptChanges runs only after every update has passed, so a failed save leaves the rows
        ' marked as changed for another attempt.
        Me.LabbieDataSet2.AcceptChanges()

        Me.ClientsBindingNavigatorSaveItem.Enabled = False
        cmdOK.Enabled = False
        MsgBox("Update Successful!", MsgBoxStyle.Information, "Clients saved")
        ClientDataReadOnly()
' Both success and Abort end here, where the three change tables are disposed.
L0:
        On Error Resume Next
        If Not ClientRows Is Nothing Then ClientRows.Dispose()
        If Not ClientAddRows Is Nothing Then ClientAddRows.Dispose()
        If Not ClientChangeRows Is Nothing Then ClientChangeRows.Dispose()
        Exit Sub

L1:
        Msg = "Data cannot be Saved!" & vbLf
        Msg = Msg & vbLf & ErrorToString() & vbLf & "on " & ErrMsg
        ' This extra text is added only for the cascading-operation error, which names the
        ' Projects relation.
        If InStr(ErrorToString(), "Cannot perform cascading operation", CompareMethod.Text) Then
            Msg = Msg & vbLf
            Msg = Msg & vbLf & "Programmer must fix Labbie Database by setting Cascade Update ON between Projects and the above table."
            Msg = Msg & vbLf & "Please report this PROGRAM ERROR to support@vendor.example!"
            Msg = Msg & vbLf & "(Press Ctrl+Insert to put this message on the Clipboard)"
        End If
        ' Abort leaves through cleanup, Retry repeats the failing statement, and Ignore carries on
        ' with the statement after it.
        Select Case MsgBox(Msg, vbExclamation + vbAbortRetryIgnore, "Error in Sub SaveAll in " & Me.Name)
            Case MsgBoxResult.Abort : Resume L0
            Case MsgBoxResult.Retry : Resume
            Case MsgBoxResult.Ignore : Resume Next
        End Select
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        SaveWindowState(Me, "", 1)
        ' CancelEdit drops only the pending edit on the current row; changes already ended in the
        ' dataset are not written.
        Me.ClientsBindingSource.CancelEdit()
        Me.Dispose()
        Me.Close()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SaveWindowState(Me, "", 1)
        Try
            ' WriteBoundValues and EndEdit can raise the two exceptions below, for a duplicate
            ' code or an empty code.
            WriteBoundValues(ClientsBindingSource)
            Me.ClientsBindingSource.EndEdit()
            If Me.LabbieDataSet2.HasChanges() Then
                SaveClientData()
            End If
        Catch ex As ConstraintException
            Msg = "[" & txtClientIX.Text & "] is already present." & vbLf
            Msg = Msg & "Click OK to close the form without saving or" & vbLf
            Msg = Msg & "Click Cancel to continue"
            ' OK throws away the pending edit and lets the form close; Cancel leaves the form open
            ' for correction.
            If MsgBoxResult.Ok = MsgBox(Msg, vbCritical + MsgBoxStyle.OkCancel) Then
                Me.ClientsBindingSource.CancelEdit()
            Else
                Exit Sub
            End If
        Catch ex As NoNullAllowedException
            Msg = "Column [ClientIX] does not allow nulls" & vbLf
            Msg = Msg & "Click OK to close the form without saving or" & vbLf
            Msg = Msg & "Click Cancel to continue"
            If MsgBoxResult.Ok = MsgBox(Msg, vbCritical + MsgBoxStyle.OkCancel) Then
                Me.ClientsBindingSource.CancelEdit()
            Else
                Exit Sub
            End If
        End Try

        ' Closing raises FormClosing, which asks about saving if the Save button is still enabled.
        Me.Close()
        ' Cancel in the closing prompt keeps the form open with its edits.
        If Me.Visible And Me.DialogResult = DialogResult.None Then Exit Sub
        Me.Dispose()
        Me.ClientsBindingNavigatorSaveItem.Enabled = False
    End Sub

    Private Sub ValidateClients()
        ' Save and OK are enabled only while both name and code are non-empty.
        If Me.txtClient.Text = "" Or Me.txtClientIX.Text = "" Then
            Me.ClientsBindingNavigatorSaveItem.Enabled = False
            Me.cmdOK.Enabled = False
        Else
            Me.ClientsBindingNavigatorSaveItem.Enabled = True
            Me.cmdOK.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds a code of Characters letters and Numbers digits: with Numbers 3, Characters 3 and
    ''' name "Acme", oldVal is "ACM", newVal is "ACM001" and the LIKE pattern is 'ACM___'.
    ''' </summary>
    Private Sub SearchClientIX(ByVal Numbers As Long, ByVal Characters As Long, ByVal ClientIX As String)
        Dim oldVal As String
        Dim newVal As String
        Dim MaxVal, NumberString, FormatString As String
        Dim Base As Double = 1

        ' Create the format string to obtain the appropriate minimum number
        'of places. For example, if numIndex = 5, formatString = "00000".
        NumberString = "_________"
        ' The pattern holds at most nine underscores, one for each digit position matched.
        NumberString = Strings.Left(NumberString, Numbers)
        FormatString = Strings.Left("0000000000", Numbers)
        ' Create the number part of the ClientIX, using all Zeros, by
        ' calling the Format function on the Base variable, which is
        ' defined to an integer value. The formatString variable
        ' determines the string returned by the Format function.
        oldVal = UCase(Strings.Left(ClientIX & "000000000", Characters)) ' minimally 3 char
        ' Base is 1, so newVal ends in 1 padded to Numbers digits.
        newVal = oldVal & Base.ToString(FormatString)

        SQL = "SELECT Max(" & Trim("ClientIX") & ") FROM Clients"
        SQL = SQL & " WHERE ClientIX LIKE '" & Replace(oldVal, "'", "''") & NumberString & "'"
        MaxVal = LookupString(SQL)

        ' If the last generated number is not nothing, increment it. Otherwise, start
        'the numbering at 1.
        Dim maxID As Long = Val(Mid(MaxVal, Characters + 1))
        Dim NextNum As String = VB6.Format(maxID + 1, Strings.Left("000000000000", Numbers))
        ' When no code with this prefix exists yet, the first number is used.
        If MaxVal = "" Then
            txtClientIX.Text = newVal
        Else
            txtClientIX.Text = oldVal & NextNum ' Return the next ID.
        End If
    End Sub

    Private Sub SaveAskClient()
        If Me.ClientsBindingNavigatorSaveItem.Enabled Then
            ' Only No closes the form here; Yes and Cancel both leave it as it is.
            If MsgBoxResult.No = MsgBox("Do you want to save changes?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question) Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        DisableAddNew()
    End Sub

    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        DisableAddNew()
    End Sub

    Private Sub DisableAddNew()
        ' And binds before Or, so the test comes down to an empty code: a row with a name but no
        ' code is removed as well.
        If Me.txtClient.Text = vbNullString And Me.txtClientIX.Text = vbNullString Or Me.txtClientIX.Text = vbNullString Then
            Me.ClientsBindingSource.RemoveCurrent()
        End If
    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' An unfinished row without a code is dropped before another one is added and the fields
        ' are unlocked.
        DisableAddNew()
        ActivateClientData()
    End Sub

    Private Sub ClientsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles ClientsBindingSource.ListChanged
        ' Mono's BindingSource stays on the current row when Add New adds one: go to the new row, as .NET does.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then ClientsBindingSource.Position = e.NewIndex
    End Sub

    Private Sub BindingNavigatorSearchItem_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorSearchItem.KeyDown
        If e.KeyCode = Keys.Enter Then
            FindClient()
        End If
    End Sub

    Private Sub FindClient()
        ' An empty name box triggers a reload from the database and a rebuilt suggestion list
        ' before the search.
        If Me.txtClient.Text = "" Then
            Me.ClientsTableAdapter.Connection.ConnectionString = ConStr
            Me.ClientsTableAdapter.Fill(Me.LabbieDataSet2.Clients)
            BuildAutoCompleteList()
            Dim pos As Integer
            ' The search matches the whole client name typed in the navigator box; Find returns -1
            ' when nothing matches.
            pos = Me.ClientsBindingSource.Find("Client", Me.BindingNavigatorSearchItem.Text)
            Me.ClientsBindingSource.Position = pos
            ClientDataReadOnly()
        Else
            Dim pos As Integer
            pos = Me.ClientsBindingSource.Find("Client", Me.BindingNavigatorSearchItem.Text)
            Me.ClientsBindingSource.Position = pos
            ClientDataReadOnly()
        End If
    End Sub

    Private Sub BuildAutoCompleteList()
        Dim MyStringCollection As AutoCompleteStringCollection = New AutoCompleteStringCollection()
        ' Every loaded row's name is offered as a suggestion in the navigator's search box.
        For Each Row As LabbieDataSet2.ClientsRow In LabbieDataSet2.Clients
            MyStringCollection.Add(Row.Client)
        Next
        Me.BindingNavigatorSearchItem.AutoCompleteCustomSource = MyStringCollection
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        On Error GoTo L1
        ' Levels below 3 may not delete clients.
        If gUsrLvl < 3 Then
            Msg = "Sorry, you must have a Security Level of 'Owner' or higher to delete Clients!"
            MsgBox(Msg, MsgBoxStyle.Critical, "cannot Delete Client!")
            Exit Sub
        End If
        If Me.ClientsBindingSource.Count > 0 Then
            If Not Me.ClientsBindingSource.Current Is Nothing Then
                Dim ClientIX As String, Where As String
                Dim Nr As Long
                ' The code in the text box is used for both the invoice count and the Where
                ' clause; quotes are doubled so the SQL literal stays valid.
                ClientIX = txtClientIX.Text
                Msg = "Client '" & ClientIX & "' will be deleted, together with its"
                Where = " WHERE ClientIX='" & Replace(ClientIX, "'", "''") & "'"
                ' QueryColumn's first value is the client's invoice count; any non-zero count
                ' counts as True below.
                Nr = QueryColumn("SELECT Count(*) FROM Invoices WHERE ClientIX=?", ClientIX)(0)
                Msg = Msg & Statistics(Where)
                Msg = Msg & vbLf
                Msg = Msg & vbLf & "Do you really want to delete this Client?"
                If MsgBoxResult.Yes = MsgBox(Msg, MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delete Client '" & txtClient.Text & "'?") Then
                    If Nr Then
                        ' Invoice items are deleted before their invoices, because the join that
                        ' picks them needs the invoice rows.
                        SQL = "DELETE InvoiceItems.* FROM Invoices INNER JOIN InvoiceItems ON Invoices.InvNo = InvoiceItems.InvNo" & Where
                        Ad.Execute(SQL)
                        SQL = "DELETE * FROM Invoices" & Where
                        Ad.Execute(SQL)
                    End If
                    ' The removed row is written to the database at once through SaveClientData.
                    Me.ClientsBindingSource.RemoveCurrent()
                    SaveClientData()
                    cmdOK.Enabled = False
                End If
            End If
        End If
L0:
        Exit Sub
L1:
        MsgBox(ErrorToString(), MsgBoxStyle.Exclamation, "Error in Sub BindingNavigatorDeleteItem_Click in " & Me.Name)
        Resume L0
        Resume
    End Sub

    Private Sub EnableControls(ByVal TrueFalse As Boolean)
        ' Toggles the fields, the three groups of address and phone boxes, and both save buttons
        ' together.
        Me.txtClientIX.Enabled = TrueFalse
        Me.ContactTextBox1.Enabled = TrueFalse
        Me.EmailTextBox1.Enabled = TrueFalse
        Me.chkBlocked.Enabled = TrueFalse
        Me.grpTelNumbers.Enabled = TrueFalse
        Me.grpAddress.Enabled = TrueFalse
        Me.grpPostalAddress.Enabled = TrueFalse
        Me.grpGeneral.Enabled = TrueFalse
        Me.cmdOK.Enabled = TrueFalse
        Me.ClientsBindingNavigatorSaveItem.Enabled = TrueFalse
    End Sub

    Private Sub frmClient_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        ' The window layout is stored each time the form loses focus, not only when it closes.
        SaveWindowState(Me, "", 1)
    End Sub

    Private Sub cmdStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStats.Click
        Dim ClientIX As String = Me.txtClientIX.Text
        ' Statistics receives the same quote-doubled Where clause used when deleting.
        Dim where As String = " WHERE ClientIX='" & Replace(ClientIX, "'", "''") & "'"
        Msg = "Client '" & ClientIX & "' has"
        Msg = Msg & Statistics(where)
        MsgBox(Msg, MsgBoxStyle.Information, "Client Statistics")
    End Sub

    Private Sub chkBlocked_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBlocked.CheckedChanged

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        ActivateClientData()
    End Sub

End Class
