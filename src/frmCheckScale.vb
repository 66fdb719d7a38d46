''' <summary>
''' A form that loads scale check records into a grid through a table adapter, lets the user add,
''' edit and save them, and shows a picture beside each of two weight readings that falls outside
''' its band. Grid edits, the two weight text boxes and new rows all set Dirty and enable the save
''' button, and a successful SaveAll clears both. New rows take their key, timestamp and checker
''' from column default values set in AddingNew. Closing the form runs SaveAsk, whose result can
''' cancel the close.
''' </summary>
Public Class frmCheckScale
    Dim instance As Data.DBConcurrencyException
    ''' <summary>
    ''' True after any edit or added row since loading or the last successful SaveAll; SaveAsk reads
    ''' it to decide whether to prompt.
    ''' </summary>
    Dim Dirty As Boolean

    Private Sub frmCheckScale_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        MDImain.mnuViewResetColumnWidths.Enabled = True
        SetWindowState(Me, 0, "", 1)
    End Sub

    Private Sub frmVScale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' The connection string is set before Fill so the adapter reads from the database
            ' named in ConStr.
            ScaleChecksTableAdapter.Connection.ConnectionString = ConStr
            ScaleChecksTableAdapter.Fill(Me.LabbieDataSet2.ScaleChecks)
        Catch ex As Exception
            ' A failed Fill leaves the table empty but the form still opens; the message shows the
            ' connection string and, when present, the inner exception.
            Msg = ex.Message + vbLf + "on" + vbLf + ConStr
            Msg = Msg + vbLf + vbLf + "No Data can be Shown!"
            If IsNothing(ex.InnerException) = False Then
                Msg = Msg + vbLf + vbLf + "Inner Exception: " + ex.InnerException.Message
                Msg = Msg + vbLf + "at: " + ex.InnerException.Source
            End If
            MsgBox(Msg, MsgBoxStyle.Critical, "ClientsTableAdapter.Fill failed")
        End Try

        ' The form starts clean whether or not the load succeeded.
        Dirty = False
        ScaleChecksBindingNavigatorSaveItem.Enabled = False

        dgvCheckScale.RowTemplate.Height = 18
        ' Rows are added with the navigator: Mono's grid takes a row the navigator adds while its current
        ' cell is on the grid's new-row line for one the user typed, removes it and fails in CancelEdit.
        dgvCheckScale.AllowUserToAddRows = False

        ' The same width list is used by ResetColumnWidths.
        SetColumnWidths(Me.Name, dgvCheckScale, "100,132,143,78,82,72,75,45,37,78")
    End Sub

    Private Sub ScaleChecksBindingSource_AddingNew(ByVal sender As Object, _
                                                   ByVal e As System.ComponentModel.AddingNewEventArgs) _
                                                   Handles ScaleChecksBindingSource.AddingNew
        ' Static keeps the value between calls on this form; zero means no key has been fetched
        ' yet.
        Static NewID As Long = 0

        'autonumber - get last CheckID, increase by 1
        If NewID = 0 Then
            ' The key is queried only for the first new row; later rows count up locally, so if
            ' NextKeyID returns 41 the next rows get 41, 42, 43. The defaults are set here, before
            ' the binding source builds the row, so the row takes them.
            NewID = NextKeyID("ScaleChecks", "CheckID", "")

            Me.LabbieDataSet2.ScaleChecks.CheckIDColumn.DefaultValue = NewID
            Me.LabbieDataSet2.ScaleChecks.DateTimeColumn.DefaultValue = Now()
            Me.LabbieDataSet2.ScaleChecks.CheckerColumn.DefaultValue = gUser
        Else
            ' The Checker default set on the first call stays on the column, so only the key and
            ' the time are refreshed here.
            NewID = NewID + 1

            Me.LabbieDataSet2.ScaleChecks.CheckIDColumn.DefaultValue = NewID
            Me.LabbieDataSet2.ScaleChecks.DateTimeColumn.DefaultValue = Now()
        End If

        Dirty = True
        ScaleChecksBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub ScaleChecksBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                          Handles ScaleChecksBindingNavigatorSaveItem.Click
        Call SaveAll()
    End Sub

    Private Sub SaveAll()
        Try
            ' Validate commits the focused control's edit and EndEdit pushes the current row into
            ' the table, so Update sees every change.
            Me.Validate()
            Me.ScaleChecksBindingSource.EndEdit()
            Me.ScaleChecksTableAdapter.Update(Me.LabbieDataSet2.ScaleChecks)

        Catch ex As Exception
            Msg = ex.Message + vbLf + "on " + ex.Source
            MsgBox(Msg, MsgBoxStyle.Critical, "ScaleChecksBindingNavigatorSaveItem_Click failed")
            ' Leaving early keeps Dirty True, which SaveAsk reads to tell that the save failed.
            Exit Sub
        End Try

        Dirty = False
        ScaleChecksBindingNavigatorSaveItem.Enabled = False
    End Sub

    Private Sub WeightATextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                             Handles WeightATextBox.TextChanged
        ' AndAlso keeps non-numeric or empty text from reaching the numeric comparison; 4994 shows
        ' the picture, 4995 through 5005 hide it.
        If IsNumeric(WeightATextBox.Text) AndAlso ((WeightATextBox.Text < 4995) Or (WeightATextBox.Text > 5005)) Then
            PBox1.Visible = True
        Else
            PBox1.Visible = False
        End If

        Dirty = True
        ScaleChecksBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub WeightBTextBox_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                             Handles WeightBTextBox.TextChanged
        ' Same test with a band of 9995 through 10005.
        If IsNumeric(WeightBTextBox.Text) AndAlso ((WeightBTextBox.Text < 9995) Or (WeightBTextBox.Text > 10005)) Then
            PBox2.Visible = True
        Else
            PBox2.Visible = False
        End If

        Dirty = True
        ScaleChecksBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub ScaleChecksDataGridView_CellValueChanged(ByVal sender As System.Object, _
                                                         ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                                                         Handles dgvCheckScale.CellValueChanged
        Dirty = True
        ScaleChecksBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub ScaleChecksDataGridView_RowValidated(ByVal sender As System.Object, _
                                                     ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                                                     Handles dgvCheckScale.RowValidated
    End Sub

    Private Sub ScaleChecksDataGridView_Scroll(ByVal sender As System.Object, _
                                               ByVal e As System.Windows.Forms.ScrollEventArgs) _
                                               Handles dgvCheckScale.Scroll
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Me.Name, dgvCheckScale)

        ' save as above, then close
        Try
            Me.Validate()
            Me.ScaleChecksBindingSource.EndEdit()
            Me.ScaleChecksTableAdapter.Update(Me.LabbieDataSet2.ScaleChecks)
        Catch ex As Exception
            Msg = ex.Message + vbLf + "on " + ex.Source
            MsgBox(Msg, MsgBoxStyle.Critical, "ScaleChecksBindingNavigatorSaveItem_Click failed")
        End Try
        ' Close raises FormClosing, which runs SaveAsk against Dirty.
        Me.Close()
        If Me.IsMdiContainer Then
            MDImain.mnuFileCloseForm.Enabled = False
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        SaveWindowState(Me, "", 1)
        SaveColumnWidths(Me.Name, dgvCheckScale)
        Me.Close()
        If Me.IsMdiContainer Then
            MDImain.mnuFileCloseForm.Enabled = False
        End If
    End Sub

    Private Sub frmVScale_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                      Handles Me.FormClosing
        ' A True result from SaveAsk keeps the form open.
        e.Cancel = SaveAsk("Closing the Form", True)
    End Sub

    ''' <summary>
    ''' Returns True only to stop the event: on Cancel, or on Yes when SaveAll failed and cancelling
    ''' is allowed. A clean form, No, or a successful save returns the default False; with CanCancel
    ''' False only Yes and No are offered and the result is always False.
    ''' </summary>
    Public Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean
        Dim Options As Integer
        If Dirty = True Then
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg = Msg + vbLf + "If you do not save, your changes will be lost!"
            If CanCancel = True Then
                Msg = Msg + vbLf + "(Cancel to stop " + [Event] + ")"
                Options = vbYesNoCancel
            Else
                Options = vbYesNo
            End If

            Select Case MsgBox(Msg, vbQuestion + Options, "Save Data Now?")
                Case vbYes
                    Call SaveAll()
                    If Dirty AndAlso CanCancel Then SaveAsk = True
                Case vbCancel  '... "No" is Discard Change
                    SaveAsk = True
            End Select
        End If
    End Function

    Private Sub cmdResetCols_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetCols.Click
        ResetColumnWidths()
    End Sub

    Public Sub ResetColumnWidths()
        ' "RESET" is passed in place of the form name.
        SetColumnWidths("RESET", dgvCheckScale, "100,132,143,78,82,72,75,45,37,78")
    End Sub

    Private Sub frmCheckScale_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' The reset menu item is enabled only while this form is active.
        MDImain.mnuViewResetColumnWidths.Enabled = False
        SaveWindowState(Me, "", 1)
    End Sub
End Class
