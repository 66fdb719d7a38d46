''' <summary>
''' A Windows form that shows the Dictionary table in a grid, fills it through a table adapter when
''' loaded and writes edits back when the navigator's save button is clicked. Window state is
''' restored on activation and saved on deactivation through shared helpers, and grid column widths
''' are restored on load and saved on closing. Each step first sets the shared ErrMsg, so the error
''' box names the step that failed. The connection string has to be set before Fill runs.
''' </summary>
Public Class frmDictionary

    Private Sub frmDictionary_Activated(ByVal sender As Object, _
                              ByVal e As System.EventArgs) _
                              Handles Me.Activated
        SetWindowState(Me, FormWindowState.Normal, "", 1)

    End Sub

    Private Sub frmDictionary_Load(ByVal sender As Object, _
                              ByVal e As System.EventArgs) _
                              Handles MyBase.Load

        On Error GoTo HandleErr

        ErrMsg = "Conecting " & "DictionaryTableAdapter" & " with " & ConStr
        ' Assigned before Fill, so the fill and later updates use the database named by ConStr.
        DictionaryTableAdapter.Connection.ConnectionString = ConStr

        ErrMsg = "DictionaryTableAdapter.Fill"
        Me.DictionaryTableAdapter.Fill(Me.LabbieDataSet2.Dictionary)

        ErrMsg = "Final Settings"
        ' Widths are given as one comma-separated list, one entry per grid column.
        SetColumnWidths(Me.Name, dgvDictionary, "150,150")
ExitHere:

        On Error Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub
HandleErr:
        Hed = gProgNam & " Error in Sub frmTestLookupTins_Load in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        ' Abort goes to cleanup, Retry runs the failing statement again, and Ignore carries on
        ' with the statement after it.
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort
                Resume ExitHere
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                Resume Next
        End Select

    End Sub

    Private Sub Form_Closing(ByVal sender As Object, _
                             ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                             Handles Me.FormClosing
        On Error GoTo HandleErr
        SaveColumnWidths(Me.Name, dgvDictionary)

ExitHere:
        On Error Resume Next
        ' Reached after an error too, so the form is disposed even if saving the widths failed.
        Me.Dispose()
        Exit Sub

HandleErr:
        ErrMsg = ErrorToString()
        MsgBox(ErrMsg, MsgBoxStyle.Exclamation, "Error in Sub Form_Closing in " & Me.Name)
        Resume ExitHere
        Resume

    End Sub

    Private Sub BindNavSaveItem_Click(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
                                      Handles BindNavSaveItem.Click
        SaveDataChanges()
    End Sub


    Private Sub SaveDataChanges()

        On Error GoTo HandleErr
        ErrMsg = "Validate()"
        ' Validate and EndEdit commit the cell still being edited to the data table; without them
        ' that last edit would miss the Update.
        Me.Validate()

        ErrMsg = "DictionaryBindingSource.EndEdit()"
        Me.DictionaryBindingSource.EndEdit()

        ErrMsg = "DictionaryTableAdapter.Update(LabbieDataSet2.Dictionary)"
        Me.DictionaryTableAdapter.Update(Me.LabbieDataSet2.Dictionary)

        StatusBarSet("Saved Dictionary")

ExitHere:
        On Error Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub

HandleErr:
        Hed = gProgNam & " Error in Sub SaveDataChanges in " & Me.Name
        Msg = ErrorToString() & vbLf & ErrMsg
        Select Case MsgBox(Msg, MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Question, Hed)
            Case MsgBoxResult.Abort
                Resume ExitHere
            Case MsgBoxResult.Retry
                Resume
            Case MsgBoxResult.Ignore
                ' Ignoring a failed Update skips the status message, so "Saved Dictionary" appears
                ' only after Update returns without error.
                If ErrMsg = "DictionaryTableAdapter.Update(LabbieDataSet2.Dictionary)" Then Resume ExitHere
                Resume Next
        End Select
    End Sub


    Private Sub frmDictionary_Deactivate(ByVal sender As Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles Me.Deactivate
        ' Uses the same two arguments as SetWindowState in Activated, so the state saved here is
        ' the one restored there.
        SaveWindowState(Me, "", 1)

    End Sub
End Class
