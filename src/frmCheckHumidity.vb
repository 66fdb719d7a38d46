' Shows and edits the CubeHumidity table through a data-bound form, filling it and the Users table
' from ConStr at load. A Dirty flag, set by adding, deleting, key-field edits and humidity
' entries, always moves together with the Save button's Enabled state. After load, only a
' successful SaveAll clears both. New rows get sequential HumID defaults starting from NextKeyID,
' with today's date and gUser as checker. On closing, SaveAsk reads Dirty to offer a save, and it
' keeps the form open on Cancel or on a failed save.
Option Compare Text
Imports System.Data.OleDb
Public Class frmCheckHumidity
    Dim Dirty As Boolean    ' flags if Data has changed and not saved

    Private Sub frmCheckHumidity_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        MDImain.mnuViewResetColumnWidths.Enabled = False
        modCommon.SetWindowState(Me, FormWindowState.Normal, "", 1)       ' Size and Position from "Last" State
    End Sub

    ' CubeHumidity
    Private Sub frmCHumidity_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FollowAddNew(CubeHumidityBindingSource)
        Try
            Me.UsersTableAdapter.Connection.ConnectionString = ConStr
            Me.UsersTableAdapter.Fill(Me.LabbieDataSet2.Users)

            Me.CubeHumidityTableAdapter.Connection.ConnectionString = ConStr
            Me.CubeHumidityTableAdapter.Fill(Me.LabbieDataSet2.CubeHumidity)

        Catch ex As System.Exception
            Msg = ex.Message & vbLf & "on" & vbLf & ConStr
            Msg = Msg & vbLf & vbLf & "No Data can be Shown!"
            If Not IsNothing(ex.InnerException) Then
                Msg = Msg & vbLf & vbLf & "Inner Exception: " & ex.InnerException.Message
                Msg = Msg & vbLf & "at: " & ex.InnerException.Source
            End If
            MsgBox(Msg, vbCritical, "ClientsTableAdapter.Fill failed")
        End Try

        ' Reset after the fills so the form opens with nothing marked unsaved, even when a fill
        ' failed.
        Dirty = False
        CubeHumidityBindingNavigatorSaveItem.Enabled = False
    End Sub

    Private Sub CubeHumidityBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CubeHumidityBindingNavigatorSaveItem.Click
        SaveAll()
    End Sub

    Private Sub SaveAll()
        Try
            ' Validate pushes pending control edits into the binding and EndEdit commits the
            ' current row, so Update sees them; skipping either can leave the last typed value
            ' unsaved.
            Me.Validate()
            CubeHumidityBindingSource.EndEdit()
            Me.CubeHumidityTableAdapter.Update(Me.LabbieDataSet2.CubeHumidity)

        Catch ex As System.Exception
            Msg = ex.Message & vbLf & "on " & ex.Source
            MsgBox(Msg, MsgBoxStyle.Critical, "CubeHumidityBindingNavigatorSaveItem_Click failed")
            ' Leaving here keeps Dirty True, which SaveAsk reads as a failed save.
            Exit Sub
        End Try

        Dirty = False
        CubeHumidityBindingNavigatorSaveItem.Enabled = False
    End Sub

    Private Sub CubeHumidityBindingSource_AddingNew(ByVal sender As Object, ByVal e As System.ComponentModel.AddingNewEventArgs) Handles CubeHumidityBindingSource.AddingNew
        ' Static keeps the counter for this form instance across adds; zero means no key has been
        ' fetched yet.
        Static Start As Long = 0
        If Start = 0 Then
            ' Only the first add asks NextKeyID; later adds count on locally, e.g. 120 then 121,
            ' 122. The date and checker defaults stay on their columns, so they are set just once.
            Start = NextKeyID("CubeHumidity", "HumID", "")
            With Me.LabbieDataSet2
                .CubeHumidity.HumIDColumn.DefaultValue = Start
                .CubeHumidity.DateTimeColumn.DefaultValue = Today
                .CubeHumidity.CheckerColumn.DefaultValue = gUser
            End With
        Else
            Start = Start + 1
            Me.LabbieDataSet2.CubeHumidity.HumIDColumn.DefaultValue = Start
        End If

        Dirty = True
        CubeHumidityBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub HumidityTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HumidityTextBox.TextChanged
        ' The stripped text goes back into the box only when it differs, as Mono raises TextChanged
        ' again for every write.
        Dim Stripped As String = MakeNumeric((Me.HumidityTextBox.Text))
        If Stripped <> Me.HumidityTextBox.Text Then Me.HumidityTextBox.Text = Stripped

        If IsNumeric(Me.HumidityTextBox.Text) Then
            ' Readable values below 95 show red, e.g. 94.5; 95 and above show white. Non-numeric
            ' text turns yellow and does not mark the data changed.
            If Val(Me.HumidityTextBox.Text) < 95 Then
                Me.HumidityTextBox.BackColor = Color.Red
                Me.HumidityTextBox.ForeColor = Color.White
            Else
                Me.HumidityTextBox.BackColor = Color.White
                Me.HumidityTextBox.ForeColor = Color.Black
            End If
            Dirty = True
            CubeHumidityBindingNavigatorSaveItem.Enabled = True
        Else
            Me.HumidityTextBox.BackColor = Color.Yellow
            Me.HumidityTextBox.ForeColor = Color.Black
        End If
    End Sub

    Function MakeNumeric(ByRef Txt As String) As String
        ' Only spaces and apostrophes are removed; other characters stay and are caught by
        ' IsNumeric in the caller.
        Txt = Replace(Txt, " ", "")
        Txt = Replace(Txt, "'", "")
        Return Txt
    End Function

    ''' <summary>
    ''' Returns True when the user picks Cancel, or picks Yes and the save fails while Cancel is
    ''' offered; with no changes, on No, or on a Yes that saves, it returns False.
    ''' </summary>
    Function SaveAsk(ByVal [Event] As String, ByVal CanCancel As Boolean) As Boolean
        If Dirty Then
            Msg = "Save Modified Data before " & [Event] & "?"
            Msg = Msg & vbLf & "If you do not save, your changes will be lost!"
            Dim MBstyle As Integer
            If CanCancel Then
                Msg = Msg & vbLf & "(Cancel to stop " & [Event] & ")"
                MBstyle = vbYesNoCancel
            Else
                MBstyle = vbYesNo
            End If
            Select Case MsgBox(Msg, MBstyle + vbExclamation, "Save Data Now?")
                Case MsgBoxResult.Yes
                    SaveAll()
                    ' SaveAll leaves Dirty True only when it failed; without Cancel the failure is
                    ' passed over and False is returned.
                    If Dirty AndAlso CanCancel Then Return True
                Case MsgBoxResult.Cancel
                    Return True
            End Select
        End If
    End Function

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dirty = True
        CubeHumidityBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub ChangedText(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        HumIDTextBox.ModifiedChanged, SerialNoTextBox.ModifiedChanged, ChamberTextBox.ModifiedChanged
        Dirty = True
        CubeHumidityBindingNavigatorSaveItem.Enabled = True
    End Sub

    Private Sub frmCHumidity_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' True cancels the close, keeping unsaved edits on screen.
        e.Cancel = SaveAsk("Closing the Form", True)
    End Sub

    Private Sub frmCheckHumidity_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' keep here for re-Open!
        MDImain.mnuViewResetColumnWidths.Enabled = False
        ' Pairs with SetWindowState in Activated, which restores this saved size and position.
        modCommon.SaveWindowState(Me, "", 1)
    End Sub
End Class
