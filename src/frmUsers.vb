Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Public Class frmUsers

    ''' <summary>
    ''' Set True by ChangedText and cleared after the first successful fill and after each
    ''' successful save. SaveAsk reads it to decide whether to ask before closing.
    ''' </summary>
    Dim Dirty As Boolean
    Dim conn As OleDbConnection
    Dim LoadCombo As OleDbDataAdapter
    Dim SetCubeRpt As New DataSet
    Dim oledbCmdBuilder As OleDbCommandBuilder
    Dim strConn As String

    ''' <summary>
    ''' Fills the combo lists, then keeps trying to fill the Users table until it succeeds, the user
    ''' picks Ignore, or the user gives up. The fields start read-only until Edit or Add New is
    ''' pressed.
    ''' </summary>
    Private Sub frmUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim MyCombo As String
        Dim Goto_Label As Long

        Cursor.Current = Cursors.AppStarting
        ' Mono's bindings as .NET's (SetWindowState does this for the other forms).
        FormatBindings(Me) : CheckStateBindings(Me)
        FollowAddNew(UsersBindingSource)

        Call ReadOnlyAll()

        ' Zero is not the value of any of the message box buttons tested below, so the loop runs
        ' at least once and repeats until a fill succeeds or a button ends it.
        Goto_Label = 0

        'Set the pop-up list of permitted Users Levels

        MyCombo = "User," _
            & "Full User," _
            & "Supervisor," _
            & "Owner," _
            & "Developer," _
            & "Administrator"
        ' The lists are comma-separated, so the order of the names sets the item positions the
        ' combo helpers use.
        Call modSetCombo.SetComboListInt(cboLevels, MyCombo, False)

        MyCombo = "No LetterHead,Custom LetterHead"

        Call modSetCombo.SetComboListByte(cboDefReport, MyCombo)

        MyCombo = "No Notifications,Failure & Delay,Success Only,All Notifications"

        Call modSetCombo.SetComboListByte(cboNotification, MyCombo)

        MyCombo = "No LetterHead,Custom LetterHead"
        Call modSetCombo.SetComboListByte(cboElectronic, MyCombo)

        MyCombo = "No LetterHead,Custom LetterHead"
        Call modSetCombo.SetComboListByte(cboPrinted, MyCombo)

        MyCombo = "No LetterHead,Custom LetterHead"
        Call modSetCombo.SetComboListByte(cboFileCopy, MyCombo)

        MyCombo = "E-mail to fax,Win XP Fax service"
        Call modSetCombo.SetComboListByte(cboFaxPrinter, MyCombo)

        MyCombo = "<None>,Receive Cubes,Cube Crushing Diary,Enter Cube Crushing Results,Approve Cube Results,Invoicing,Receive Soil Samples,Receive Asphalt Samples,Receive Other Samples"
        Call modSetCombo.SetComboListInt(cboStartUpForm, MyCombo, False)

        ' tmp holds the connection string being tried. FindUsers later uses it again for its
        ' refill, so it must hold the last string tried when the loop ends.
        tmp = ConStr
        Do
            Try
                Me.UsersTableAdapter.Connection.ConnectionString = tmp        'Set ConnectionString
                Me.UsersTableAdapter.Fill(Me.LabbieDataSet2.Users)
                Call BuildAutoCompleteList()
                Msg = "Connection established:" & vbLf & tmp
                ' Setting vbIgnore on success is what ends the loop. ConStr is updated only here,
                ' so a string that failed is never kept as ConStr.
                Goto_Label = vbIgnore
                ConStr = tmp

                With Me.LabbieDataSet2.Users
                    .UserIDColumn.AutoIncrement = True
                    .UserIDColumn.AutoIncrementStep = 1
                    ' New rows get their UserID from this seed and then count up by one, so each
                    ' row added on this form gets the next number after the seed.
                    I = NextKeyID("Users", "UserID")
                    .UserIDColumn.AutoIncrementSeed = I
                    ._AddCvrSheet_Column.DefaultValue = True
                End With

            Catch ex As Exception
                Msg = ex.Message & vbLf & "on" & vbLf & tmp
                ' MsgBox returns the button pressed. Abort closes the form, Retry asks for a new
                ' string, and Ignore leaves the loop with the table possibly unfilled.
                Goto_Label = MsgBox(Msg, vbAbortRetryIgnore + vbCritical, "UsersTableAdapter.Fill failed")
            End Try

            If Goto_Label = vbAbort Then
                Me.Close()
                Exit Sub
            End If
            If Goto_Label = vbRetry Then
                tmp = InputBox("New Me.UsersTableAdapter.Connection.ConnectionString?", _
                        "Change Connection", ConStr)
                ' InputBox returns an empty string when cancelled or left blank, and either case
                ' closes the form instead of retrying.
                If tmp = "" Then
                    Me.Close()
                    Exit Sub
                End If
            End If

        Loop Until Goto_Label = vbIgnore    'Repeat Loop until ConnectionString is correct or ignored

        ' Clears Dirty before the user edits anything, so closing at once does not prompt to save.
        Dirty = False
        UsersBindingNavigatorSaveItem.Enabled = False
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Saves, then locks the fields again. cmdOK saves but leaves them editable.
    ''' </summary>
    Private Sub UsersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersBindingNavigatorSaveItem.Click
        Call SaveAll()
        Call ReadOnlyAll()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Call SaveAll()
    End Sub
    ''' <summary>
    ''' Commits pending edits and writes them to the database, then reloads the table. ErrMsg is
    ''' moved forward before each step so a failure message names the step that threw.
    ''' </summary>
    Private Sub SaveAll()
        Try
            ErrMsg = "Storing combo box field"
            ErrMsg = "Me.Validate"
            ' Validate raises the controls' Validating events first, so Combo_Validating can
            ' restore a dropped combo selection before the values are written to the row.
            Me.Validate()
            ErrMsg = "Me.UsersBindingSource.EndEdit()"
            WriteBoundValues(Me.UsersBindingSource)   ' Mono's EndEdit leaves the boxes' values out
            Me.UsersBindingSource.EndEdit()
            ErrMsg = "Me.UsersTableAdapter.Update(Me.LabbieDataSet2.Users)"
            Me.UsersTableAdapter.Update(Me.LabbieDataSet2.Users)
            ' Reloading after Update brings back the rows as stored, and MoveLast then shows the
            ' last row.
            Me.UsersTableAdapter.Fill(Me.LabbieDataSet2.Users)
            Me.UsersBindingSource.MoveLast()

        Catch ex As Exception
            Msg = ex.Message & vbLf & "on" & vbLf & ErrMsg
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "Saved failed")
            ' Leaving here skips the reset below, so Dirty stays True and the save button stays
            ' on, and closing will still ask to save.
            Exit Sub
        End Try

        Dirty = False
        UsersBindingNavigatorSaveItem.Enabled = False

    End Sub

    ''' <summary>
    ''' Handles cmdClose. Me.Close raises FormClosing, so unsaved changes still get the save prompt.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click

        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub frmUsers_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' SaveAsk returns True only when Cancel is pressed, and that True cancels the close.
        e.Cancel = SaveAsk("Closing the Form", True)

    End Sub
    ''' <summary>
    ''' Returns True only when the data is dirty, CanCancel is True and the user presses Cancel. Yes
    ''' saves, No discards, and both return the default False. With CanCancel False only Yes and No
    ''' are offered, so the result is always False.
    ''' </summary>
    Public Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean

        Dim ButtonPressed As MsgBoxResult
        Dim YesNo As Integer
        If Dirty Then
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg = Msg & vbLf & "If you do not save, your changes will be lost!"
            If CanCancel Then
                Msg = Msg & vbLf & "(Cancel to stop " & [Event] & ")"
                YesNo = vbYesNoCancel
            Else
                YesNo = vbYesNo
            End If
            ButtonPressed = MsgBox(Msg, YesNo + vbQuestion, "Save Data Now?")
            Select Case ButtonPressed

                Case MsgBoxResult.Yes
                    Call SaveAll()

                Case MsgBoxResult.Cancel
                    SaveAsk = True
                    Exit Function
            End Select
        End If

    End Function

    ''' <summary>
    ''' Any of these events marks the form dirty and enables Save. For the combo boxes and the check
    ''' box a Click is enough, even if the value does not change.
    ''' </summary>
    Private Sub ChangedText(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserNameTextBox.ModifiedChanged, UserIDTextBox.ModifiedChanged, cboDefReport.Click, PasswordTextBox.ModifiedChanged, cboLevels.Click, _
            txtSenderAdd.ModifiedChanged, txtCC.ModifiedChanged, txtBCC.ModifiedChanged, rchEmailSig.ModifiedChanged, txtSupplierDomain.ModifiedChanged, txtSignaturetxt.ModifiedChanged, _
            cboNotification.Click, cboPrinted.Click, cboFaxPrinter.Click, cboElectronic.Click, cboFileCopy.Click, cboStartUpForm.Click, chkSupCvrSheet.Click

        UsersBindingNavigatorSaveItem.Enabled = True
        Dirty = True

    End Sub

    ''' <summary>
    ''' Reads the whole file as bytes into the Signature column of the current row. With no current
    ''' row nothing happens. Any read error is shown to the user and logged.
    ''' </summary>
    Private Sub ImportImage(ByVal filename As String)
        Dim userrow As LabbieDataSet2.UsersRow

        Try

            If Me.UsersBindingSource.Current IsNot Nothing Then

                Dim drv As DataRowView = CType(Me.UsersBindingSource.Current, DataRowView)
                userrow = CType(drv.Row, LabbieDataSet2.UsersRow)

                userrow.Signature = My.Computer.FileSystem.ReadAllBytes(filename)
                ' ResetCurrentItem makes the controls bound to the current row read it again, so
                ' the new signature shows at once.
                Me.UsersBindingSource.ResetCurrentItem()
            End If

        Catch ex As Exception
            MsgBox(String.Format("There was a problem loading the image: {0}", ex.Message))
            My.Application.Log.WriteException(ex)
        End Try

    End Sub

    ''' <summary>
    ''' FileOk is raised only when a file is accepted in the dialog, so cancelling it imports
    ''' nothing.
    ''' </summary>
    Private Sub cmdImportImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportImage.Click

        OpenFileDialog1.ShowDialog()

    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

        ImportImage(OpenFileDialog1.FileName)

    End Sub
    ''' <summary>
    ''' Turns on or off the signature group, OK and Save together. Validatetxt and Add New use it to
    ''' block saving a user without a password and a level.
    ''' </summary>
    Private Sub EnableControls(ByVal TrueFalse As Boolean)

        grpSignature.Enabled = TrueFalse
        cmdOK.Enabled = TrueFalse
        UsersBindingNavigatorSaveItem.Enabled = TrueFalse

    End Sub

    Private Sub PasswordTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasswordTextBox.TextChanged

        Call Validatetxt()

    End Sub

    ''' <summary>
    ''' A new row starts with empty fields, so the controls stay off until Validatetxt finds both a
    ''' password and a level.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ActivateAll()
        EnableControls(False)   'disable until Password and Level are entered
    End Sub

    Private Sub LevelComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLevels.SelectedIndexChanged

        Call Validatetxt()

    End Sub

    Private Sub Combo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboLevels.Validating, cboStartUpForm.Validating, cboDefReport.Validating, cboNotification.Validating, cboFaxPrinter.Validating, cboFileCopy.Validating, cboPrinted.Validating, cboElectronic.Validating
        ' Mono's combo box drops its item when a key (Return too) is pressed in its text, which still names
        ' the item: pick the item of the text again, as Windows does, before the binding stores it.
        Dim cbo As ComboBox = sender, n As Integer = cbo.FindStringExact(cbo.Text)
        ' For example, if the text is "Supervisor" and no item is selected, FindStringExact
        ' returns 2 and that item is selected again. If the text matches no item, n is -1 and
        ' nothing changes.
        If cbo.SelectedIndex = -1 And n >= 0 Then cbo.SelectedIndex = n
    End Sub

    Private Sub Validatetxt()


        ' Or evaluates both tests, and either empty value disables saving.
        If Me.PasswordTextBox.Text = "" Or Me.cboLevels.Text = "" Then
            EnableControls(False)
            Exit Sub
        End If

        EnableControls(True)

    End Sub

    Private Sub txtSenderAdd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSenderAdd.LostFocus

        ' Any non-empty string compares greater than "", so an empty address is allowed and only a
        ' filled-in, badly formed one is rejected. Focus sends the cursor back to the box.
        If Not IsValidEmail(txtSenderAdd.Text) And txtSenderAdd.Text > "" Then
            Msg = "Invalid Email format"
            MsgBox(Msg, vbCritical)
            txtSenderAdd.Focus()
        End If

    End Sub

    Private Sub cmdFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFormat.Click

        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            rchEmailSig.SelectionFont = FontDialog1.Font
        End If

    End Sub

    Private Sub cboFaxPrinter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFaxPrinter.SelectedIndexChanged

    End Sub

    Private Sub cboFaxPrinter_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFaxPrinter.SelectionChangeCommitted

    End Sub

    Private Sub UsersBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UsersBindingSource.CurrentChanged

    End Sub


    Private Sub txtSupplierDomain_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSupplierDomain.LostFocus

        If InStr(txtSupplierDomain.Text, ".") = 0 Then
            Msg = "This does not look like a valid domain for an e-mail address!"
            Msg = Msg + vbLf & "e-mail-to-Fax Server domain should contain at least one full stop."
            Msg = Msg + vbLf & "e.g.: cyberfax.co.za"
            MsgBox(Msg, vbExclamation, "Error in e-mail-to-Fax Server domain!")
        ElseIf InStr(txtSupplierDomain.Text, "@") <> 0 Then
            Msg = "e-mail-to-Fax Server domain must not contain an '@' sign."
            Msg = Msg + vbLf & "Use the part of the e-mail address AFTER the @"
            Msg = Msg + vbLf & "e.g.: faxwhiz.com"
            MsgBox(Msg, vbExclamation, "Error in e-mail-to-Fax Server domain!")
        End If


    End Sub

    ''' <summary>
    ''' Unlocks every editable field and shows OK. It is the mirror of ReadOnlyAll, and Edit is
    ''' disabled while editing.
    ''' </summary>
    Sub ActivateAll()
        UserNameTextBox.ReadOnly = False
        PasswordTextBox.ReadOnly = False
        cboLevels.Enabled = True
        cboStartUpForm.Enabled = True

        txtSenderAdd.ReadOnly = False

        txtCC.ReadOnly = False
        txtBCC.ReadOnly = False

        cboNotification.Enabled = True
        rchEmailSig.ReadOnly = False

        cboPrinted.Enabled = True
        cboFaxPrinter.Enabled = True
        cboElectronic.Enabled = True
        cboDefReport.Enabled = True
        cboFileCopy.Enabled = True

        txtSupplierDomain.ReadOnly = False
        chkSupCvrSheet.Enabled = True

        PictureBox1.Enabled = True
        txtSignaturetxt.ReadOnly = False

        cmdOK.Enabled = True
        cmdOK.Visible = True

        btnEdit.Enabled = False

        txtSignaturetxt.ReadOnly = False
        cmdFormat.Enabled = True
        cmdImportImage.Enabled = True

    End Sub
    ''' <summary>
    ''' Locks every field and hides OK, leaving only Edit to unlock them again.
    ''' </summary>
    Sub ReadOnlyAll()

        UserNameTextBox.ReadOnly = True
        PasswordTextBox.ReadOnly = True
        cboLevels.Enabled = False
        cboStartUpForm.Enabled = False

        txtSenderAdd.ReadOnly = True

        txtCC.ReadOnly = True
        txtBCC.ReadOnly = True

        cboNotification.Enabled = False
        rchEmailSig.ReadOnly = True

        cboPrinted.Enabled = False
        cboFaxPrinter.Enabled = False
        cboElectronic.Enabled = False
        cboDefReport.Enabled = False
        cboFileCopy.Enabled = False

        txtSupplierDomain.ReadOnly = True
        chkSupCvrSheet.Enabled = False

        PictureBox1.Enabled = False
        txtSignaturetxt.ReadOnly = True

        cmdOK.Enabled = False
        cmdOK.Visible = False

        btnEdit.Enabled = True
        txtSignaturetxt.ReadOnly = True
        cmdFormat.Enabled = False
        cmdImportImage.Enabled = False
    End Sub

    ''' <summary>
    ''' When the user name box is empty, the table is first refilled from tmp and the suggestions
    ''' rebuilt. Either way it moves to the row whose UserName matches the search box and locks the
    ''' fields.
    ''' </summary>
    Private Sub FindUsers()

        If UserNameTextBox.Text = "" Then
            UsersTableAdapter.Connection.ConnectionString = tmp
            UsersTableAdapter.Fill(Me.LabbieDataSet2.Users)
            Call BuildAutoCompleteList()

            ' Find matches the search text against the UserName column and returns -1 when no row
            ' matches.
            Dim indx As Integer = Me.UsersBindingSource.Find("UserName", Me.BindingNavigatorSearch.Text)

            Me.UsersBindingSource.Position = indx
            Call ReadOnlyAll()
            Exit Sub
        End If

        Dim aindx As Integer = Me.UsersBindingSource.Find("UserName", Me.BindingNavigatorSearch.Text)

        Me.UsersBindingSource.Position = aindx
        Call ReadOnlyAll()

    End Sub

    Private Sub BindingNavigatorSearch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BindingNavigatorSearch.KeyDown

        ' Only the Enter key starts a search, so typing in the box just uses the suggestions.
        If e.KeyCode = Keys.Enter Then FindUsers()

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Call ActivateAll()
    End Sub

    ''' <summary>
    ''' Replaces the search box suggestions with the user names of the rows now loaded. It is called
    ''' after each fill so the list matches the table.
    ''' </summary>
    Public Sub BuildAutoCompleteList()

        Dim coll As New AutoCompleteStringCollection

        For Each orow As LabbieDataSet2.UsersRow In LabbieDataSet2.Users
            coll.Add(orow.UserName)
        Next
        Me.BindingNavigatorSearch.AutoCompleteCustomSource = coll

    End Sub

End Class
