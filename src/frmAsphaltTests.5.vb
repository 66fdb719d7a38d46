' Handles keyboard navigation and editing state for the asphalt tests form. Up moves focus back
' and Down or Enter moves it forward through the Marshall briquette columns, the mould and mass
' rows, the Rice and ITS fields and the equipment serial boxes. Ten briquette columns share one
' handler that works out its target from the sender's name; the mass rows share another that walks
' a fixed array; the rest are wired one by one. The form also toggles the edit lock, removes its
' InUse setting on close and reloads the AsphaltTests table while fLoading is set. The caption
' follows the sample number and the form's instance number.
Option Compare Text

Partial Public Class frmAsphaltTests
    Inherits System.Windows.Forms.Form

    'Control for Loading Operations to Suppress Change Events

    'Added to handle multiple instances of Monitor

    Private Sub chkGroup16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkGroup16.KeyDown
        ' Up returns to the last submerged mass box, the same target the shared handler gives the
        ' other group-1 checkboxes.
        If e.KeyCode = Keys.Up Then
            txtMassSubm6.Focus()
        End If
        ' Down and Enter go to the height box of whichever group is checked for briquette 6,
        ' preferring this group when both are.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            If chkGroup16.Checked Then
                txtHeight16.Focus()
            ElseIf chkGroup26.Checked Then
                txtHeight26.Focus() 'just in case when both were checked
            Else
                chkGroup22.Focus()
            End If
        End If
    End Sub

    Private Sub txtHeight16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHeight16.KeyDown
        If e.KeyCode = Keys.Up Then
            chkGroup16.Focus() 'return up to same screen
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            txtSDial16.Focus() 'Next goes to the Stability 1 group on same screen
        End If
    End Sub

    Private Sub txtSDial16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSDial16.KeyDown
        If e.KeyCode = Keys.Up Then
            txtHeight16.Focus() 'return up to same screen
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            txtLoadKN16.Focus() 'next goes to the Stability 1 group on the same screen
        End If
    End Sub

    Private Sub txtLoadKN16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLoadKN16.KeyDown
        If e.KeyCode = Keys.Up Then
            txtSDial16.Focus() 'return up to same screen
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            txtFlow16.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Up goes to txtStab16, which Down from txtLoadKN16 passes over, so that box is reached only
    ''' upward.
    ''' </summary>
    Private Sub txtFlow16_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFlow16.KeyDown
        If e.KeyCode = Keys.Up Then
            txtStab16.Focus() 'return up to same screen
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            chkGroup22.Focus() 'this goes to the next of 16mm checkbox
        End If
    End Sub

    Private Sub chkGroup26_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles chkGroup26.KeyDown
        If e.KeyCode = Keys.Up Then
            chkGroup16.Focus()
        End If
        ' Down goes to this group's height if checked, otherwise to group 1's, and with neither
        ' checked straight to the calculate button.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            If chkGroup26.Checked Then
                txtHeight26.Focus()
            ElseIf chkGroup16.Checked Then
                txtHeight16.Focus() 'just in case both are checked
            Else
                cmdCalcMarshall.Focus() 'just in case nothing is checked - Not likely
            End If
        End If
    End Sub

    Private Sub txtHeight26_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHeight26.KeyDown
        If e.KeyCode = Keys.Up Then
            chkGroup26.Focus() 'return up to same screen
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            txtSDial26.Focus() 'Next goes to the Stability 1 group on same screen
        End If
    End Sub

    Private Sub txtSDial26_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSDial26.KeyDown
        If e.KeyCode = Keys.Up Then
            txtHeight26.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            txtLoadKN26.Focus()
        End If
    End Sub

    Private Sub txtLoadKN26_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLoadKN26.KeyDown
        If e.KeyCode = Keys.Up Then
            txtSDial26.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            txtFlow26.Focus()
        End If
    End Sub

    Private Sub txtFlow26_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtFlow26.KeyDown
        If e.KeyCode = Keys.Up Then
            txtStab26.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            ' The calculate button is where the Marshall columns end when moving down.
            cmdCalcMarshall.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Briquettes 1 to 5 of both groups move as the 16 and 26 handlers above: down the column,
    ''' and on from the Flow box (or from a box whose briquette is in neither group) to the next checkbox.
    ''' </summary>
    Private Sub Marshall_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles _
        chkGroup11.KeyDown, chkGroup12.KeyDown, chkGroup13.KeyDown, chkGroup14.KeyDown, chkGroup15.KeyDown, _
        txtHeight11.KeyDown, txtHeight12.KeyDown, txtHeight13.KeyDown, txtHeight14.KeyDown, txtHeight15.KeyDown, _
        txtSDial11.KeyDown, txtSDial12.KeyDown, txtSDial13.KeyDown, txtSDial14.KeyDown, txtSDial15.KeyDown, _
        txtLoadKN11.KeyDown, txtLoadKN12.KeyDown, txtLoadKN13.KeyDown, txtLoadKN14.KeyDown, txtLoadKN15.KeyDown, _
        txtFlow11.KeyDown, txtFlow12.KeyDown, txtFlow13.KeyDown, txtFlow14.KeyDown, txtFlow15.KeyDown, _
        chkGroup21.KeyDown, chkGroup22.KeyDown, chkGroup23.KeyDown, chkGroup24.KeyDown, chkGroup25.KeyDown, _
        txtHeight21.KeyDown, txtHeight22.KeyDown, txtHeight23.KeyDown, txtHeight24.KeyDown, txtHeight25.KeyDown, _
        txtSDial21.KeyDown, txtSDial22.KeyDown, txtSDial23.KeyDown, txtSDial24.KeyDown, txtSDial25.KeyDown, _
        txtLoadKN21.KeyDown, txtLoadKN22.KeyDown, txtLoadKN23.KeyDown, txtLoadKN24.KeyDown, txtLoadKN25.KeyDown, _
        txtFlow21.KeyDown, txtFlow22.KeyDown, txtFlow23.KeyDown, txtFlow24.KeyDown, txtFlow25.KeyDown
        ' F finds a control by name in any nested container and returns it as Object, so Focus and
        ' Checked are resolved late; a name with no match gives an empty array, and indexing it
        ' raises an exception.
        Dim F = Function(n As String) CObj(Me.Controls.Find(n, True)(0))
        ' The last two characters of the sender's name give the group digit g and the briquette
        ' digit k: for txtLoadKN23, gk is "23", g is 2 and k is 3. This works only because every
        ' handled name ends in exactly two digits.
        Dim gk As String = Strings.Right(sender.Name, 2), g As Integer = Val(Strings.Left(gk, 1)), k As Integer = Val(Strings.Right(gk, 1))
        ' Order down one briquette column, so i is 0 for a checkbox through 4 for Flow.
        Dim Rows() As String = {"chkGroup", "txtHeight", "txtSDial", "txtLoadKN", "txtFlow"}
        ' Strips the two digits and finds the prefix in Rows; every handled name has one of these
        ' prefixes, so i is never -1.
        Dim i As Integer = Array.IndexOf(Rows, Strings.Left(sender.Name, Len(sender.Name) - 2))
        ' From a checkbox, Up goes to the submerged mass of the same briquette for group 1, or to
        ' the group-1 checkbox for group 2 (chkGroup23 to chkGroup13). From Flow it goes to the
        ' txtStab box, which is not in Rows. Otherwise it goes to the row above, e.g. txtSDial14
        ' to txtHeight14.
        If e.KeyCode = Keys.Up Then
            F(If(i = 0, If(g = 1, "txtMassSubm" & k, "chkGroup1" & k), If(i = 4, "txtStab" & gk, Rows(i - 1) & gk))).Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            ' Flow, or a checkbox whose briquette has neither group checked, moves on to the next
            ' checkbox of the same group: txtFlow15 goes to chkGroup16, and chkGroup21 with 11 and
            ' 21 both clear goes to chkGroup22. Since k runs 1 to 5, k + 1 is at most 6.
            If i = 4 Or (i = 0 And Not F("chkGroup1" & k).Checked And Not F("chkGroup2" & k).Checked) Then
                F("chkGroup" & g & (k + 1)).Focus()
            ElseIf i = 0 Then
                ' At least one group is checked here. Focus goes to this group's height if the
                ' sender is checked, else to the other group's, since 3 - g turns 1 into 2 and 2
                ' into 1: an unchecked chkGroup22 with chkGroup12 checked gives txtHeight12.
                F("txtHeight" & If(sender.Checked, g, 3 - g) & k).Focus()
            Else
                ' Rows 1 to 3 step down the same column, e.g. txtLoadKN21 to txtFlow21.
                F(Rows(i + 1) & gk).Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The date and the mould and mass rows move in the form's tab order, from the tester list to
    ''' the first checkbox.
    ''' </summary>
    Private Sub Masses_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dtpTested.KeyDown, _
        txtSerialMould1.KeyDown, txtSerialMould2.KeyDown, txtSerialMould3.KeyDown, txtSerialMould4.KeyDown, txtSerialMould5.KeyDown, txtSerialMould6.KeyDown, _
        txtMassDry1.KeyDown, txtMassDry2.KeyDown, txtMassDry3.KeyDown, txtMassDry4.KeyDown, TxtMassDry5.KeyDown, txtMassDry6.KeyDown, _
        txtMassWet1.KeyDown, txtMassWet2.KeyDown, txtMassWet3.KeyDown, txtMassWet4.KeyDown, txtMassWet5.KeyDown, txtMassWet6.KeyDown, _
        txtMassSubm1.KeyDown, txtMassSubm2.KeyDown, txtMassSubm3.KeyDown, txtMassSubm4.KeyDown, txtMassSubm5.KeyDown, txtMassSubm6.KeyDown
        ' cboTesterBRD and chkGroup11 sit at the ends only as targets and do not raise this
        ' handler, so a sender's index lies between 1 and 25 and both neighbours stay in bounds.
        ' Handling a control at either end would need a further end entry.
        Dim Order() As Control = {cboTesterBRD, dtpTested, _
            txtSerialMould1, txtSerialMould2, txtSerialMould3, txtSerialMould4, txtSerialMould5, txtSerialMould6, _
            txtMassDry1, txtMassDry2, txtMassDry3, txtMassDry4, TxtMassDry5, txtMassDry6, _
            txtMassWet1, txtMassWet2, txtMassWet3, txtMassWet4, txtMassWet5, txtMassWet6, _
            txtMassSubm1, txtMassSubm2, txtMassSubm3, txtMassSubm4, txtMassSubm5, txtMassSubm6, chkGroup11}
        ' Matches the sender object itself, so the array must hold the same control instances that
        ' the Handles clause lists.
        Dim i As Integer = Array.IndexOf(Order, sender)
        ' Up from dtpTested reaches cboTesterBRD, and Down from txtMassSubm6 reaches chkGroup11.
        If e.KeyCode = Keys.Up Then Order(i - 1).Focus()
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then Order(i + 1).Focus()
    End Sub

    Private Sub cboTesterRice_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTesterRice.KeyDown
        ' Only Down and Enter act here; Up leaves focus on the list.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'moves down to MassA
            txtMassA.Focus()
        End If
    End Sub

    Private Sub txtMassA_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMassA.KeyDown
        If e.KeyCode = Keys.Up Then 'moves up to Tester List
            cboTesterRice.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'moves down to MassB
            txtMassB.Focus()
        End If
    End Sub

    Private Sub txtMassB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMassB.KeyDown
        If e.KeyCode = Keys.Up Then 'moves up to MassA
            txtMassA.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'moves down to MassC
            txtMassC.Focus()
        End If
    End Sub

    Private Sub txtMassC_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMassC.KeyDown
        If e.KeyCode = Keys.Up Then 'moves up to MassB
            txtMassB.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'moves down to MassD
            txtMassD.Focus()
        End If
    End Sub

    Private Sub txtMassD_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMassD.KeyDown
        If e.KeyCode = Keys.Up Then
            txtMassC.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then
            ' The last Rice mass leads into the ITS tester list.
            cboTesterITS.Focus()
        End If
    End Sub

    Private Sub cboTesterITS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTesterITS.KeyDown
        If e.KeyCode = Keys.Up Then 'moves up to MassD
            txtMassD.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'moves down to LoadP
            txtLoadP.Focus()
        End If
    End Sub

    Private Sub txtLoadP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLoadP.KeyDown
        If e.KeyCode = Keys.Up Then 'moves up to cboTesterITS
            cboTesterITS.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'moves down to Length
            txtLength.Focus()
        End If
    End Sub

    Private Sub txtLength_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLength.KeyDown
        If e.KeyCode = Keys.Up Then 'moves up to LoadP
            txtLoadP.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'moves down to Diam
            txtDiam.Focus()
        End If
    End Sub

    Private Sub txtDiam_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDiam.KeyDown
        If e.KeyCode = Keys.Up Then 'moves up to Length
            txtLength.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'moves down to txtITS
            txtITS.Focus()
        End If
    End Sub

    Private Sub txtITS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtITS.KeyDown
        If e.KeyCode = Keys.Up Then 'to txtDiam
            txtDiam.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'to SerialScale
            ' txtITS leads into the equipment serial boxes.
            txtSerialScale.Focus()
        End If
    End Sub

    Private Sub txtSerialScale_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSerialScale.KeyDown
        ' Up from the first serial box returns to txtITS, while Down from txtSerialBath25 wraps
        ' back here, so Down alone cycles through the serial boxes.
        If e.KeyCode = Keys.Up Then 'to txtITS
            txtITS.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'to SerialHammer
            txtSerialHammer.Focus()
        End If
    End Sub

    Private Sub txtSerialHammer_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSerialHammer.KeyDown
        If e.KeyCode = Keys.Up Then 'to txtSerialScale
            txtSerialScale.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'to txtSerialVernier
            txtSerialVernier.Focus()
        End If
    End Sub

    Private Sub txtSerialVernier_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSerialVernier.KeyDown
        If e.KeyCode = Keys.Up Then 'to txtSerialHammer
            txtSerialHammer.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'to txtSerialPress
            txtSerialPress.Focus()
        End If
    End Sub

    Private Sub txtSerialPress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSerialPress.KeyDown
        If e.KeyCode = Keys.Up Then 'to txtSerialVernier
            txtSerialVernier.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'to txtSerialMarshall
            txtSerialMarshall.Focus()
        End If
    End Sub

    Private Sub txtSerialMarshall_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSerialMarshall.KeyDown
        If e.KeyCode = Keys.Up Then 'to txtSerialPress
            txtSerialPress.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'to txtSerialITS
            txtSerialITS.Focus()
        End If
    End Sub

    Private Sub txtSerialITS_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSerialITS.KeyDown
        If e.KeyCode = Keys.Up Then 'to txtSerialMarshall
            txtSerialMarshall.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'to txtSerialBath60
            txtSerialBath60.Focus()
        End If
    End Sub

    Private Sub txtSerialBath60_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSerialBath60.KeyDown
        If e.KeyCode = Keys.Up Then 'to txtSerialITS
            txtSerialITS.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'to txtSerialBath25
            txtSerialBath25.Focus()
        End If
    End Sub

    Private Sub txtSerialBath25_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSerialBath25.KeyDown
        If e.KeyCode = Keys.Up Then 'to txtSerialBath60
            txtSerialBath60.Focus()
        End If
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Enter Then 'to txtSerialScale
            ' Wraps to the first serial box.
            txtSerialScale.Focus()
        End If
    End Sub

    Private Sub tsbEditData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEditData.Click
        ' Check to get focus back if special case
        If txtSampleIX.Text = "" And tsbEditData.Checked Then
            ' A checked button means the form is locked, since LockEditControls sets Checked to
            ' the lock state. With no sample loaded, the click is refused before it can unlock,
            ' and the user is sent to the sample list.
            cboSampleGoTo.Focus()
            Msg = "Choose a Sample Number to Enter or Edit from the 'Go to Sample Number' List."
            MsgBox(Msg, vbExclamation, "There is no Sample Number!")
            Exit Sub
        End If

        ' Passes the opposite of the current state, so a locked form unlocks and an unlocked one
        ' locks.
        LockEditControls(Not tsbEditData.Checked)
    End Sub

    Public Sub LockEditControls(ByVal fLocked As Boolean)
        ' A Static local keeps its value per form instance between calls and starts False, so the
        ' form is taken as unlocked before the first call, and a first call with False does
        ' nothing.
        Static fLockedControl As Boolean = False
        ' Asking for the state already set returns at once, so LockFormControls runs only on a
        ' real change.
        If fLockedControl = fLocked Then Exit Sub
        LockFormControls(Me, fLocked)
        tsbEditData.Checked = fLocked
        ' The caption names what the next click will do: a locked form offers Edit Data and an
        ' unlocked one Lock Data.
        If fLocked Then tsbEditData.Text = "Edit Data" Else tsbEditData.Text = "Lock Data"
        fLockedControl = fLocked
    End Sub

    Private Sub frmAsphaltTests_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Added to handle multiple instances of Monitor
        On Error GoTo HandleErr
        ' Deletes InUse under Labbie in a section named after the form, with the instance number
        ' appended from 2 up (frmAsphaltTests2 for myFormNo 2, no suffix for 1), matching the key
        ' this instance is kept under.
        DeleteSetting("Labbie", Me.Name & IIf(myFormNo > 1, myFormNo, ""), "InUse")
ExitProc:   Exit Sub

' Puts the runtime error text in front of whatever ErrMsg already holds, then leaves through
' ExitProc.
HandleErr:  ErrMsg = ErrorToString() & vbLf & ErrMsg
            MsgBox(ErrMsg, vbExclamation, "Error in Sub frmAsphaltTests_FormClosed in " & Me.Name)
            Resume ExitProc
            Resume
    End Sub

    Public Sub LoadData()
        On Error GoTo HandleErr
        ' Set before Clear so that change events raised while the table empties see a load in
        ' progress.
        fLoading = True
        ' LoadDataExt does not clear the table, so clearing here makes LoadData a full reload
        ' rather than an added fill.
        LabbieDataSet2.AsphaltTests.Clear()
        LoadDataExt()
ExitProc:   Exit Sub

' Replaces ErrMsg instead of prepending to it as the other handlers do.
HandleErr:  ErrMsg = ErrorToString()
            MsgBox(ErrMsg, vbExclamation, "Error in Sub LoadData in " & Me.Name)
            Resume ExitProc
            Resume
    End Sub

    Public Sub LoadDataExt() 'This is separated to set fLoading = True to Block Change Events to Database
        Dim MyAdapter As OleDb.OleDbDataAdapter

        On Error GoTo HandleErr

        ' Set again so that a direct call, not only one through LoadData, also blocks change
        ' events.
        fLoading = True

        ' Build the SQL statement for the Adapter
        SQL = "SELECT * FROM AsphaltTests"
        ' gWhere is added as raw SQL text; under Option Compare Text, > "" holds for any non-empty
        ' string, so an empty filter selects the whole table.
        If gWhere > "" Then SQL = SQL & " WHERE " & gWhere

        ' Use Local Data Adapter
        MyAdapter = New OleDb.OleDbDataAdapter(SQL, ConStr)
        ' Fill adds the selected rows to the typed table that the form's bound controls read.
        MyAdapter.Fill(LabbieDataSet2.AsphaltTests)

        ' Cleanup
        MyAdapter = Nothing

        ' Reached only when the fill succeeds; on an error the handler jumps to ExitProc, and
        ' fLoading stays True.
        fLoading = False

ExitProc:   Exit Sub

HandleErr:  ErrMsg = ErrorToString() & vbLf & ErrMsg
            ' The title says LoadData because LoadDataExt reports under the name of its usual
            ' caller.
            MsgBox(ErrMsg, vbExclamation, "Error in Sub LoadData in " & Me.Name)
            Resume ExitProc
            Resume
    End Sub

    Private Sub txtSampleIX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSampleIX.TextChanged
        ' Rebuilds the caption from whatever Parse returns for the current caption and ":",
        ' followed by ": ", the form number, " - " and the sample index, so every change to the
        ' sample box updates the title.
        Me.Text = Parse(Me.Text, ":") & ": " & myFormNo & " - " & txtSampleIX.Text
    End Sub
End Class
