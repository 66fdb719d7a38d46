' Shows and edits bath temperature check records, filling the users and temperature tables from
' the shared connection string on load and writing changes back through the table adapter. Edit
' events throughout the form set the Dirty flag and enable the save button. A successful save
' clears both. On close, SaveAsk reads Dirty to offer a save, and it can cancel closing when the
' user cancels or the save fails.
Option Compare Text

Public Class frmCheckBTemp
  ''' <summary>
  ''' Set by the edit handlers and cleared only after a completed load or save. SaveAsk reads it to
  ''' decide whether to prompt.
  ''' </summary>
  Dim Dirty As Boolean

  Private Sub frmCheckBTemp_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    MDImain.mnuViewResetColumnWidths.Enabled = False
    Call SetWindowState(Me, Windows.Forms.FormWindowState.Normal, "", 1)
  End Sub

  Private Sub frmBathTemp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    FollowAddNew(CubeBathTempsBindingSource)
    Try
      Me.UsersTableAdapter.Connection.ConnectionString = ConStr
      Me.UsersTableAdapter.Fill(Me.LabbieDataSet2.Users)
      Me.CubeBathTempsTableAdapter.Connection.ConnectionString = ConStr
      Me.CubeBathTempsTableAdapter.Fill(Me.LabbieDataSet2.CubeBathTemps)

    Catch ex As Exception
      Msg = ex.Message & vbLf & "on" & vbLf & ConStr
      Msg &= vbLf & vbLf & "No Data can be Shown!"
      If Not IsNothing(ex.InnerException) Then
        Msg &= vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
        Msg &= vbLf & "at: " & ex.InnerException.Source
      End If
      MsgBox(Msg, MsgBoxStyle.Critical, "ClientsTableAdapter.Fill failed")
    End Try

    ' Filling the bound controls can raise the TextChanged handler, which marks the form dirty, so
    ' the flag is reset after loading.
    Dirty = False
    Me.BindingNavigatorSaveItem.Enabled = False
  End Sub

  Private Sub CubeBathTempsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorSaveItem.Click
    SaveAll()
  End Sub

  ''' <summary>
  ''' Validate pushes pending control edits into the binding first. A blank TempID gets the next key
  ''' before EndEdit commits the row. On any exception, Dirty stays True, which SaveAsk treats as a
  ''' failed save.
  ''' </summary>
  Private Sub SaveAll()
    Try
      Me.Validate()
      If txtTempID.Text = "" Then txtTempID.Text = NextKeyID("CubeBathTemps", "TempID", "")
      Me.CubeBathTempsBindingSource.EndEdit()
      Me.CubeBathTempsTableAdapter.Update(Me.LabbieDataSet2.CubeBathTemps)

    Catch ex As Exception
      Msg = ex.Message & vbLf & "on " & ex.Source
      MsgBox(Msg, MsgBoxStyle.Critical, "CubeBathTempsBindingNavigatorSaveItem_Click failed")
      Exit Sub
    End Try

    Dirty = False
    Me.BindingNavigatorSaveItem.Enabled = False
  End Sub

  Private Sub TempTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TempTextBox.TextChanged
    ' An empty box changes neither the colours nor the dirty state.
    If TempTextBox.Text = "" Then Exit Sub

    ' Val reads the leading number, so the accepted range is 22 to 25 inclusive: "21.5" shows red,
    ' "25" shows white, and non-numeric text reads as 0 and shows red.
    If Val(TempTextBox.Text) < 22 Or Val(TempTextBox.Text) > 25 Then
      TempTextBox.BackColor = Color.Red
      TempTextBox.ForeColor = Color.White
    Else
      TempTextBox.BackColor = Color.White
      TempTextBox.ForeColor = Color.Black
    End If

    Me.BindingNavigatorSaveItem.Enabled = True
    Dirty = True
  End Sub

  Private Sub CubeBathTempsBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles CubeBathTempsBindingSource.AddingNew
    ' The Static value survives between new rows. The first row asks NextKeyID for a key, for
    ' example 41, and sets the date and checker defaults once. Later rows count up locally to 42,
    ' 43 and so on without querying again.
    Static NewID As Long
    If NewID = 0 Then
      NewID = NextKeyID("CubeBathTemps", "TempID", "")
      Me.LabbieDataSet2.CubeBathTemps.TempIDColumn.DefaultValue = NewID
      Me.LabbieDataSet2.CubeBathTemps.DateTimeColumn.DefaultValue = Today
      Me.LabbieDataSet2.CubeBathTemps.CheckerColumn.DefaultValue = gUser
    Else
      NewID += 1
      Me.LabbieDataSet2.CubeBathTemps.TempIDColumn.DefaultValue = NewID
    End If

    Me.BindingNavigatorSaveItem.Enabled = True
    Dirty = True
  End Sub

  Private Sub frmBathTemp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    e.Cancel = SaveAsk("Closing the Form")
  End Sub

  ''' <summary>
  ''' A True result means the caller should stop its action. It returns False when nothing is dirty,
  ''' when the user answers No, or when the save succeeds.
  ''' </summary>
  Function SaveAsk(ByVal [Event] As String, Optional ByVal CanCancel As Boolean = True) As Boolean
    If Dirty Then
      Msg = "Save Modified Data before " & [Event] & "?"
      Msg &= vbLf & "If you do not save, your changes will be lost!"

      Dim Ans As Integer
      If CanCancel Then
        Msg &= vbLf & "(Cancel to stop " & [Event] & ")"
        ' This holds the button style, which is added to the Question icon flag below.
        Ans = MsgBoxStyle.YesNoCancel
      Else
        Ans = MsgBoxStyle.YesNo
      End If
      Select Case MsgBox(Msg, Ans + MsgBoxStyle.Question, "Save Data Now?")
        Case MsgBoxResult.Yes
          SaveAll()
          ' Dirty still being True means SaveAll failed. When cancelling isn't allowed, a failed
          ' save still returns False.
          If Dirty AndAlso CanCancel Then Return True
        Case MsgBoxResult.Cancel
          Return True
      End Select
    End If
  End Function

  ''' <summary>
  ''' Merely entering the picker counts as an edit, even if no value changes.
  ''' </summary>
  Private Sub DateTimeDateTimePicker_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimeDateTimePicker.Enter
    Dirty = True
    BindingNavigatorSaveItem.Enabled = True
  End Sub

  Private Sub cboChecker_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChecker.Enter
    Dirty = True
    BindingNavigatorSaveItem.Enabled = True
  End Sub

  ''' <summary>
  ''' Removing a row is kept in the dataset only, so it counts as unsaved until SaveAll updates the
  ''' table.
  ''' </summary>
  Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
    Dirty = True
    BindingNavigatorSaveItem.Enabled = True
  End Sub

  Private Sub ChangedText(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
          txtTempID.ModifiedChanged, BathTextBox.ModifiedChanged, SerialNoTextBox.ModifiedChanged
    Dirty = True
    Me.BindingNavigatorSaveItem.Enabled = True
  End Sub

  Private Sub frmCheckBTemp_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
    MDImain.mnuViewResetColumnWidths.Enabled = False
    Call SaveWindowState(Me, "", 1)
  End Sub

End Class
