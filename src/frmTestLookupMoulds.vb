''' <summary>
''' Edits the LookupMoulds table in a grid through a typed table adapter and dataset. On load it
''' probes the table with a MIN query while errors are ignored. If the error text says the table
''' cannot be found, it offers to create the table. Either way it then points the adapter at ConStr
''' and fills the dataset. OK writes pending edits and closes only if none remain; Cancel closes
''' without writing. Import runs a modal import dialog and then refills the grid; module-level
''' ErrMsg tells each error handler which step was running.
''' </summary>
Public Class frmTestLookupMoulds

    Private Sub frmTestLookupMoulds_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        SetWindowState(Me)
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Cursor.Current = Cursors.AppStarting

        ErrMsg = "Starting Form"
        SQL = "SELECT MIN([MouldNo]) FROM LookupMoulds"
        Msg = LookupString(SQL)

        ' This must come before the On Error GoTo line below, because any On Error statement
        ' clears Err, and the probe's error message would then be lost; with no error the text is
        ' empty and InStr returns 0.
        Msg = ErrorToString
        On Error GoTo err_here
        ' The match is case-insensitive because of CompareMethod.Text, so only this message
        ' fragment decides whether the table is offered for creation.
        If InStr(Msg, "cannot find the input table", CompareMethod.Text) <> 0 Then
            Msg = "The 'Lookup Moulds' Table does not exist yet."
            Msg = Msg & vbLf & "Create it now?"
            Msg = Msg & vbLf & "(Click Cancel to close the Form)"
            If MsgBox(Msg, vbOKCancel + vbQuestion, "Create Table for this Form?") = vbCancel Then
                Me.Close()
                ' Jumping to exit_here skips the Fill, which would fail against a table that does
                ' not exist.
                GoTo exit_here
            Else
                ' MouldNo is the primary key, so a duplicate mould number is rejected when the
                ' table adapter writes its rows.
                SQL = "CREATE TABLE LookupMoulds" _
                    & " ([MouldNo] Text(8), PRIMARY KEY (MouldNo)" _
                    & ", [Mass] Integer" _
                    & ", [Volume] Integer" _
                    & ")"
                StatusBarSet(SQL)
                Ad.Execute(SQL)

            End If
        End If
        ErrMsg = "Conecting LookupMouldsTableAdapter with " & ConStr
        ' The connection string is set before every Fill, here and after an import, so the adapter
        ' always uses ConStr.
        LookupMouldsTableAdapter.Connection.ConnectionString = ConStr

        ErrMsg = "LookupMouldsTableAdapter.Fill"
        Me.LookupMouldsTableAdapter.Fill(Me.LabbieDataSet2.LookupMoulds)

        ErrMsg = "Final Settings"
        SetColumnWidths(Me.Name, dgvMoulds, "68,72,88")

exit_here:
        On Error Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub

err_here:
        Hed = gProgNam & " Error in Sub Form_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        ' Abort leaves through the cleanup block, Retry runs the failing line again, and Ignore
        ' carries on at the line after it.
        Select Case MsgBox(Msg, vbAbortRetryIgnore + vbQuestion, Hed)
            Case MsgBoxResult.Abort
                Resume exit_here
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub
    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
1:
        On Error Resume Next
        ' Errors from disposing are ignored because of the Resume Next above.
        Me.Dispose()
        Exit Sub
E1:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub Form_Closing in " & Me.Name)
        Resume 1
    End Sub
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        SaveDataChanges()
        ' GetChanges returns Nothing only when every edit was written, so a failed save keeps the
        ' form open and the edits kept.
        If Me.LabbieDataSet2.LookupMoulds.GetChanges() IsNot Nothing Then Exit Sub

        SaveColumnWidths(Me.Name, dgvMoulds)
        BindNavSaveItem.Enabled = False

        SaveWindowState(Me)
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' SaveDataChanges is not called here, so grid edits are never passed to the adapter's
        ' Update.
        SaveColumnWidths(Me.Name, dgvMoulds)

        SaveWindowState(Me)
        Me.Close()
    End Sub

    Private Sub BindNavSaveItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BindNavSaveItem.Click
        SaveDataChanges()
    End Sub
    Private Sub SaveDataChanges()
        On Error GoTo err_here
        ' Validate and EndEdit push the cell and row still being edited into the DataTable;
        ' otherwise Update would not send that row.
        Me.Validate()
        Me.LookupMouldsBindingSource.EndEdit()
        Me.LookupMouldsTableAdapter.Update(Me.LabbieDataSet2.LookupMoulds)

exit_here:
        On Error Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub

err_here:
        Hed = gProgNam & " Error in Sub SaveDataChanges in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        Select Case MsgBox(Msg, vbAbortRetryIgnore + vbQuestion, Hed)
            Case MsgBoxResult.Abort
                Resume exit_here
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select
    End Sub

    Private Sub frmTestLookupMoulds_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' This pairs with SetWindowState in the Activated handler.
        SaveWindowState(Me)
    End Sub

    Private Sub cmdImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImport.Click
        On Error GoTo err_here

        ErrMsg = "Opening Modal Import form"
        gWhere = "LookupMoulds"
        ' ShowDialog blocks until the import dialog closes, so the refill below runs only after
        ' that dialog is done; gWhere is set beforehand so the dialog can read it.
        frmImport.ShowDialog()

        ErrMsg = "Conecting LookupMouldsTableAdapter with " & ConStr
        LookupMouldsTableAdapter.Connection.ConnectionString = ConStr

        ErrMsg = "LookupMouldsTableAdapter.Fill"
        Me.LookupMouldsTableAdapter.Fill(Me.LabbieDataSet2.LookupMoulds)

        ErrMsg = "Final Settings"

exit_here:
        On Error Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub

err_here:
        Hed = gProgNam & " Error in Sub cmdImport_Click in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        Select Case MsgBox(Msg, vbAbortRetryIgnore + vbQuestion, Hed)
            Case MsgBoxResult.Abort
                Resume exit_here
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select

    End Sub

End Class
