' Shows and edits the cube press check records in a grid bound to a table adapter, loaded on Load
' and written back by SaveAll or cmdOK. The Dirty flag and the navigator's Save button move
' together: cell edits, added rows and deletes set them, and only a successful save or the load
' clears them. When the form closes, SaveAsk reads Dirty to decide whether to offer a save, and it
' can cancel the close. New rows get their key, time and checker from column defaults set in
' AddingNew. The eleven reading boxes each show a warning picture when their value is more than
' 10% away from its nominal load step.
Imports System.Data.SqlClient
Public Class frmCheckPress
    ''' <summary>
    ''' Set by cell edits, added rows and the delete button, and cleared at load and after a
    ''' successful SaveAll; SaveAsk relies on it to tell whether there is anything to lose.
    ''' </summary>
    Dim Dirty As Boolean

    Private Sub frmCheckPress_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The reset-widths menu item only applies while this form is active; Deactivate disables
        ' it again.
        MDImain.mnuViewResetColumnWidths.Enabled = True
        modCommon.SetWindowState(Me, FormWindowState.Normal, "", 1)
    End Sub
    Private Sub frmVCPress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection string is set before Fill so the adapter reads from the database that
            ' modDatabase names, not from a design-time connection.
            Me.CubePressChecksTableAdapter.Connection.ConnectionString = modDatabase.ConStr
            Me.CubePressChecksTableAdapter.Fill(Me.LabbieDataSet2.CubePressChecks)

        Catch ex As System.Exception
            Msg = ex.Message & vbLf & "on" & vbLf & modDatabase.ConStr

            Msg &= vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then 'KEY to see error clearly!
                Msg &= vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg &= vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "ClientsTableAdapter.Fill failed")
        End Try
        ' The second date picker stays hidden until the first one changes value.
        DatePicker1.Visible = False
        DatePicker2.Visible = False
        lblDatePick.Visible = False
        Dirty = False
        ' Nothing is modified yet, so saving is offered only after the first change.
        CubePressChecksBindingNavigatorSaveItem.Enabled = False
        dgvDataGrid.RowTemplate.Height = 18
        ' Rows are added with the navigator: Mono's grid takes a row the navigator adds while its current
        ' cell is on the grid's new-row line for one the user typed, removes it and fails in CancelEdit.
        dgvDataGrid.AllowUserToAddRows = False
        ' One width per grid column, fourteen in all; ResetColumnWidths passes the same list, so
        ' change both together.
        SetColumnWidths(Me.Name, dgvDataGrid, "123,85,54,53,55,53,53,52,48,54,52,54,60,65")
    End Sub

    Private Sub CubePressChecksBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CubePressChecksBindingNavigatorSaveItem.Click
        SaveAll()
    End Sub
    Private Sub SaveAll()
        Try
            ' The order matters: Validate commits the grid's cell edit, EndEdit moves the pending
            ' row into the table, and only then does Update have every change to send.
            Me.Validate() 'to write the changes to the data table 
            CubePressChecksBindingSource.EndEdit() 'to write the changes to the data source (the dataset)
            Me.CubePressChecksTableAdapter.GetData()
            Me.CubePressChecksTableAdapter.Update(Me.LabbieDataSet2.CubePressChecks) 'to write the changes to the actual database
        Catch ex As Exception
            Msg = ex.Message & vbLf & "on " & ex.Source
            MsgBox(Msg, MsgBoxStyle.Critical, "mnuTFail2_Click failed")
            ' Leaving here keeps Dirty True, which is how SaveAsk learns that the save failed.
            Exit Sub
        End Try
        Dirty = False
        CubePressChecksBindingNavigatorSaveItem.Enabled = False
    End Sub


    Private Sub DatePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatePicker1.ValueChanged
        DatePicker2.Visible = True
        DatePicker2.Enabled = True
    End Sub

    Private Sub DatePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatePicker2.ValueChanged
    End Sub

    Private Sub CubePressChecksBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles CubePressChecksBindingSource.AddingNew
        ' Static, so it survives between calls on this form instance; the first added row gets its
        ' key from the database and later rows count up from it.
        Static Key As Long

        ' If NextKeyID gives 57, the first new row gets CheckID 57, and the next rows in this form
        ' instance get 58, 59 and so on without asking again.
        If Key = 0 Then 'count checks in table only at start of insert-record
            Key = modCommon.NextKeyID("CubePressChecks", "CheckID", "") 'use new function for single, 1 key field
            Me.LabbieDataSet2.CubePressChecks.CheckIDColumn.DefaultValue = Key
            Me.LabbieDataSet2.CubePressChecks.DateTimeColumn.DefaultValue = Now
            ' The checker default is only set here; it stays on the column for later rows because
            ' DefaultValue is not cleared.
            Me.LabbieDataSet2.CubePressChecks.CheckerColumn.DefaultValue = gUser
        Else
            Key = Key + 1
            Me.LabbieDataSet2.CubePressChecks.CheckIDColumn.DefaultValue = Key 'next key
            ' The time is refreshed for each new row so every record carries the moment it was
            ' added.
            Me.LabbieDataSet2.CubePressChecks.DateTimeColumn.DefaultValue = Now
        End If
        Dirty = True
        CubePressChecksBindingNavigatorSaveItem.Enabled = True
    End Sub


    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'Save the changes and close the form
        SaveWindowState(Me, "", 1)
        ' Window state and column widths are stored before the save, so they are kept even if the
        ' save fails and the form stays open.
        SaveColumnWidths(Me.Name, dgvDataGrid)
        Try
            Me.Validate() 'to write the changes to the data table 
            CubePressChecksBindingSource.EndEdit() 'to write the changes to the data source (the dataset)
            Me.CubePressChecksTableAdapter.GetData()
            Me.CubePressChecksTableAdapter.Update(Me.LabbieDataSet2.CubePressChecks) 'to write the changes to the actual database
            ' Close raises FormClosing, where SaveAsk still runs with whatever value Dirty holds.
            Close()
        Catch ex As Exception
            Msg = ex.Message & vbLf & "on " & ex.Source
            MsgBox(Msg, MsgBoxStyle.Critical, "cmdOK_Click failed")
        End Try
    End Sub
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        'Close the form and discard changes
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Me.Name, dgvDataGrid)
        ' Changes are not saved here, but FormClosing still offers to save them when Dirty is set.
        Me.Close()
    End Sub

    Private Sub dgdDataGrid_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvDataGrid.CellValueChanged
        Dirty = True
        CubePressChecksBindingNavigatorSaveItem.Enabled = True
    End Sub
    Private Sub dgdDataGrid_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvDataGrid.CellEndEdit

    End Sub

    ''' <summary>
    ''' The text is compared to numbers, so Visual Basic converts it before testing the limits.
    ''' </summary>
    Private Sub txt1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt1.TextChanged
        ' Flags the 100 kN step when the reading is outside 100 ± 10%. The limits are strict, so
        ' 90 and 110 themselves are not flagged; nor is a reading not yet entered.
        If txt1.Text > "" AndAlso (txt1.Text < 90 Or txt1.Text > 110) Then
            PBox1.Visible = True
        Else
            PBox1.Visible = False
        End If
    End Sub
    Private Sub txt2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt2.TextChanged
        ' Same rule as txt1 with a nominal 200: 200 × 0.9 = 180 and 200 × 1.1 = 220, so only
        ' readings below 180 or above 220 show PBox2.
        If txt2.Text > "" AndAlso (txt2.Text < 180 Or txt2.Text > 220) Then
            PBox2.Visible = True
        Else
            PBox2.Visible = False
        End If
    End Sub
    Private Sub txt3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt3.TextChanged
        If txt3.Text > "" AndAlso (txt3.Text < 270 Or txt3.Text > 330) Then
            PBox3.Visible = True
        Else
            PBox3.Visible = False
        End If
    End Sub
    Private Sub txt4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt4.TextChanged
        If txt4.Text > "" AndAlso (txt4.Text < 360 Or txt4.Text > 440) Then
            PBox4.Visible = True
        Else
            PBox4.Visible = False
        End If
    End Sub
    Private Sub txt5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt5.TextChanged
        If txt5.Text > "" AndAlso (txt5.Text < 450 Or txt5.Text > 550) Then
            PBox5.Visible = True
        Else
            PBox5.Visible = False
        End If
    End Sub
    Private Sub txt6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt6.TextChanged
        If txt6.Text > "" AndAlso (txt6.Text < 540 Or txt6.Text > 660) Then
            PBox6.Visible = True
        Else
            PBox6.Visible = False
        End If
    End Sub
    Private Sub txt7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt7.TextChanged
        ' Nominal 700, giving limits 630 and 770; each box from txt1 to txt11 uses its step number
        ' times 100 as the nominal.
        If txt7.Text > "" AndAlso (txt7.Text < 630 Or txt7.Text > 770) Then
            PBox7.Visible = True
        Else
            PBox7.Visible = False
        End If
    End Sub
    Private Sub txt8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt8.TextChanged
        If txt8.Text > "" AndAlso (txt8.Text < 720 Or txt8.Text > 880) Then
            PBox8.Visible = True
        Else
            PBox8.Visible = False
        End If
    End Sub
    Private Sub txt9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt9.TextChanged
        If txt9.Text > "" AndAlso (txt9.Text < 810 Or txt9.Text > 990) Then
            PBox9.Visible = True
        Else
            PBox9.Visible = False
        End If
    End Sub
    Private Sub txt10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt10.TextChanged
        If txt10.Text > "" AndAlso (txt10.Text < 900 Or txt10.Text > 1100) Then
            PBox10.Visible = True
        Else
            PBox10.Visible = False
        End If
    End Sub
    Private Sub txt11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt11.TextChanged
        ' Nominal 1100: 1100 × 0.9 = 990 and 1100 × 1.1 = 1210.
        If txt11.Text > "" AndAlso (txt11.Text < 990 Or txt11.Text > 1210) Then
            PBox11.Visible = True
        Else
            PBox11.Visible = False
        End If
    End Sub

    Private Sub frmVCPress_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Setting Cancel to True keeps the form open, either because the user chose Cancel or
        ' because the save they asked for failed.
        e.Cancel = SaveAsk("Closing the Form", True)
    End Sub
    ''' <summary>
    ''' Returns True when the user picks Cancel, or picks Yes and the save fails while Cancel is
    ''' offered. Otherwise Yes saves and No discards, and both let the close go on. When nothing
    ''' is modified, it returns False without asking.
    ''' </summary>
    Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean
        ' The default result of the function is False, so when nothing was changed the close goes
        ' on without a prompt.
        If Dirty Then 'ask to save
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg &= vbLf & "If you do not save, your changes will be lost!"
            Dim Buttons As Integer
            If CanCancel = True Then
                ' The Cancel line is added to the message only when a Cancel button is actually
                ' offered.
                Msg &= vbLf & "(Cancel to stop " & [Event] & ")" 'optional additiona line for message
                Buttons = MsgBoxStyle.YesNoCancel
            Else
                Buttons = MsgBoxStyle.YesNo 'without "Cancel"
            End If

            Select Case MsgBox(Msg, MsgBoxStyle.Question + Buttons, "Save Data Now?")
                Case MsgBoxResult.Yes
                    SaveAll()
                    ' SaveAll leaves Dirty True only when its save failed, so a failed save stops
                    ' the close here; without Cancel the close goes on and the changes are lost.
                    If Dirty AndAlso CanCancel Then SaveAsk = True
                ' No returns False, so the close goes on and the unsaved rows are discarded with
                ' the form.
                Case MsgBoxResult.No

                Case MsgBoxResult.Cancel
                    SaveAsk = True
            End Select
        End If
    End Function


    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' A delete only changes the dataset, so the save button must be enabled for the removal to
        ' reach the database.
        Dirty = True
        CubePressChecksBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub dgvDataGrid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvDataGrid.CellContentClick

    End Sub

    Private Sub cmdResetCols_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetCols.Click
        Call ResetColumnWidths()
    End Sub

    Sub ResetColumnWidths()
        ' "RESET" replaces the form name that Load passes, with the same default width list.
        SetColumnWidths("RESET", dgvDataGrid, "123,85,54,53,55,53,53,52,48,54,52,54,60,65")
    End Sub

    Private Sub frmCheckPress_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        MDImain.mnuViewResetColumnWidths.Enabled = False
        ' The window state is saved each time the form loses focus, not only when it closes.
        SaveWindowState(Me, "", 1)
    End Sub

End Class
